' Sample data shared by the tests that save, send or copy a whole DataSet11.
Module Datos

    ''' <summary>
    ''' Builds two rows in each of the four tables; every test that passes its result to Comprobar
    ''' relies on these exact values and on the order they are added.
    ''' </summary>
    Function Llenar() As DataSet11
        Dim ds As New DataSet11()
        ds.T_Alumnos.AddT_AlumnosRow("2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "Ana", "15/12/2026")
        ' Modalidad is passed as Nothing so Comprobar can check that an empty field survives a
        ' save, send or copy as null.
        ds.T_Alumnos.AddT_AlumnosRow("2026-2027", "José Ñúñez", "RNE-1002", Nothing, "5to", "B", "Ana", "15/12/2026")
        ds.T_Inventario.AddT_InventarioRow("2026-2027", "Matemática 4", "Luis Pérez", "Santillana", "30", "Matemática", "MAT-04-001", "General", "4to", "A", "Ana", "15/12/2026")
        ds.T_Inventario.AddT_InventarioRow("2026-2027", "Lengua 5", "Rosa Díaz", "SM", "25", "Lengua", "LEN-05-002", "General", "5to", "B", "Ana", "15/12/2026")
        ds.T_Prestamos.AddT_PrestamosRow("2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "15/12/2026")
        ' A date different from the first loan's lets Comprobar confirm that key 1 still points at
        ' the second loan.
        ds.T_Prestamos.AddT_PrestamosRow("2026-2027", "José Ñúñez", "RNE-1002", "General", "5to", "B", "LEN-05-002", "Lengua 5", "Rosa Díaz", "SM", "Lengua", "Ana", "16/12/2026")
        ds.T_Entregas.AddT_EntregasRow("2026-2027", "María Fernández", "General", "4to", "A", "RNE-1001", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "20/06/2027")
        ds.T_Entregas.AddT_EntregasRow("2026-2027", "José Ñúñez", "General", "5to", "B", "RNE-1002", "LEN-05-002", "Lengua 5", "Rosa Díaz", "SM", "Lengua", "Ana", "21/06/2027")
        Return ds
    End Function

    ' What Llenar put in, read back through the typed tables of ds.
    Sub Comprobar(ds As DataSet11)
        Assert.Equal({2, 2, 2, 2}, {ds.T_Alumnos.Count, ds.T_Inventario.Count, ds.T_Prestamos.Count, ds.T_Entregas.Count})
        ' Keys start at 0 in each table, so key 1 is the second row added, José, whose name also
        ' checks that accented letters come back intact.
        Dim jose = ds.T_Alumnos.FindByNo_Registro(1)
        Assert.Equal("José Ñúñez", jose.Nombre_del_Alumno)
        Assert.True(jose.IsModalidadNull())
        Assert.Equal("LEN-05-002", ds.T_Inventario.FindByNo_Registro(1).Codigo_del_Libro)
        Assert.Equal("16/12/2026", ds.T_Prestamos.FindByNo_Prestamo(1).Fecha_de_Prestamo)
        Assert.Equal("RNE-1001", ds.T_Entregas.FindByNo_Entrega(0).RNE_del_Alumno)
    End Sub

End Module
