' What the program's forms do with DataSet11: register, lend, deliver, save and load again.
Module Program

    Sub Main(args As String())
        ' The path comes from the first argument when one is given, otherwise libros.xml, which is
        ' relative and so lands in the current working directory.
        Dim archivo = If(args.Length > 0, args(0), "libros.xml")
        Dim ds As New DataSet11()

        ' Each Add call takes the fields in the typed table's column order and returns the new
        ' row, so maria and libro can feed the loan and delivery below; dates are kept as
        ' day/month/year text.
        Dim maria = ds.T_Alumnos.AddT_AlumnosRow("2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "Ana", "15/12/2026")
        ds.T_Alumnos.AddT_AlumnosRow("2026-2027", "José Ñúñez", "RNE-1002", "General", "5to", "B", "Ana", "15/12/2026")
        Dim libro = ds.T_Inventario.AddT_InventarioRow("2026-2027", "Matemática 4", "Luis Pérez", "Santillana", "30", "Matemática", "MAT-04-001", "General", "4to", "A", "Ana", "15/12/2026")
        ds.T_Inventario.AddT_InventarioRow("2026-2027", "Lengua 5", "Rosa Díaz", "SM", "25", "Lengua", "LEN-05-002", "General", "5to", "B", "Ana", "15/12/2026")

        ' Student and book fields are copied by value into the loan; here RNE comes third, while
        ' the delivery call below puts it after Seccion.
        Dim prestamo = ds.T_Prestamos.AddT_PrestamosRow(maria.Anio_Electivo, maria.Nombre_del_Alumno, maria.RNE_del_Alumno, maria.Modalidad, maria.Curso, maria.Seccion,
                                                        libro.Codigo_del_Libro, libro.Nombre_del_Libro, libro.Nombre_del_Autor, libro.Editorial, libro.Materia, "Ana", "15/12/2026")
        ds.T_Entregas.AddT_EntregasRow(maria.Anio_Electivo, maria.Nombre_del_Alumno, maria.Modalidad, maria.Curso, maria.Seccion, maria.RNE_del_Alumno,
                                       libro.Codigo_del_Libro, libro.Nombre_del_Libro, libro.Nombre_del_Autor, libro.Editorial, libro.Materia, "Ana", "20/06/2027")

        ' The key was assigned when the row was added, so it is read back from the returned row
        ' before looking the loan up again.
        Dim hallado = ds.T_Prestamos.FindByNo_Prestamo(prestamo.No_Prestamo)
        Console.WriteLine("Préstamo {0}: {1} ({2}) a {3}, el {4}", hallado.No_Prestamo, hallado.Nombre_del_Libro, hallado.Codigo_del_Libro, hallado.Nombre_del_Alumno, hallado.Fecha_de_Prestamo)

        Console.WriteLine("Alumnos:")
        For Each a As DataSet11.T_AlumnosRow In ds.T_Alumnos
            Console.WriteLine("  {0} {1} {2} {3}-{4}", a.No_Registro, a.Nombre_del_Alumno, a.RNE_del_Alumno, a.Curso, a.Seccion)
        Next
        Console.WriteLine("Inventario:")
        For Each l As DataSet11.T_InventarioRow In ds.T_Inventario
            Console.WriteLine("  {0} {1} {2}, cantidad {3}", l.No_Registro, l.Codigo_del_Libro, l.Nombre_del_Libro, l.Cantidad)
        Next
        Console.WriteLine("Préstamos:")
        For Each p As DataSet11.T_PrestamosRow In ds.T_Prestamos
            Console.WriteLine("  {0} {1} a {2}, entregado por {3} el {4}", p.No_Prestamo, p.Codigo_del_Libro, p.Nombre_del_Alumno, p.Entregado_por, p.Fecha_de_Prestamo)
        Next
        Console.WriteLine("Entregas:")
        For Each e As DataSet11.T_EntregasRow In ds.T_Entregas
            Console.WriteLine("  {0} {1} de {2}, recibido por {3} el {4}", e.No_Entrega, e.Codigo_del_Libro, e.Nombre_del_Alumno, e.Recibido_por, e.Fecha_de_Entrega)
        Next

        ' WriteSchema puts the schema in the file ahead of the rows; the reload into an empty
        ' DataSet11 then prints one count per table, 2 students, 2 books, 1 loan and 1 delivery as
        ' added above.
        ds.WriteXml(archivo, XmlWriteMode.WriteSchema)
        Dim leido As New DataSet11()
        leido.ReadXml(archivo)
        Console.WriteLine("Leído de {0}:", archivo)
        For Each t As DataTable In leido.Tables
            Console.WriteLine("  {0}: {1} filas", t.TableName, t.Rows.Count)
        Next
    End Sub

End Module
