' One test for each job of JOBS.md, through DataSet11 as a form would use it.
Public Class JobsTests

    ''' <summary>
    ''' Adds a student both by passing every field and by filling a row from NewT_AlumnosRow, then
    ''' edits, lists and removes, checking each step through the typed table.
    ''' </summary>
    <Fact>
    Public Sub RegistersStudents()
        Dim t = New DataSet11().T_Alumnos
        Dim maria = t.AddT_AlumnosRow("2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "Ana", "15/12/2026")
        ' A row from NewT_AlumnosRow stays outside the table until it is passed to
        ' AddT_AlumnosRow; the fields not set here are left null.
        Dim jose = t.NewT_AlumnosRow()
        jose.Anio_Electivo = "2026-2027"
        jose.Nombre_del_Alumno = "José Ñúñez"
        jose.RNE_del_Alumno = "RNE-1002"
        t.AddT_AlumnosRow(jose)
        ' Keys are given in the order rows are added, starting at 0, whichever way the row was
        ' added.
        Assert.Equal({0, 1}, {maria.No_Registro, jose.No_Registro})
        Dim r = t.FindByNo_Registro(0)
        Assert.Equal({"2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "Ana", "15/12/2026"},
                     {r.Anio_Electivo, r.Nombre_del_Alumno, r.RNE_del_Alumno, r.Modalidad, r.Curso, r.Seccion, r.Registrado_por, r.Fecha_de_Registro})
        ' FindByNo_Registro returns the stored row itself, so the change shows up through the
        ' positional indexer t(0).
        r.Curso = "5to"
        Assert.Equal("5to", t(0).Curso)
        Dim nombres As New List(Of String)
        For Each a As DataSet11.T_AlumnosRow In t
            nombres.Add(a.Nombre_del_Alumno)
        Next
        Assert.Equal({"María Fernández", "José Ñúñez"}, nombres)
        ' After the key-0 row is removed, José moves to position 0 but keeps key 1, so keys are
        ' not renumbered, and looking up the missing key gives Nothing.
        t.RemoveT_AlumnosRow(maria)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByNo_Registro(0))
        Assert.Same(jose, t.FindByNo_Registro(1))
    End Sub

    ''' <summary>
    ''' Same steps as for students, on the inventory; Cantidad is text, so quantities are written
    ''' and compared as strings such as "30".
    ''' </summary>
    <Fact>
    Public Sub KeepsTheBookInventory()
        Dim t = New DataSet11().T_Inventario
        Dim mat = t.AddT_InventarioRow("2026-2027", "Matemática 4", "Luis Pérez", "Santillana", "30", "Matemática", "MAT-04-001", "General", "4to", "A", "Ana", "15/12/2026")
        Dim len = t.NewT_InventarioRow()
        len.Codigo_del_Libro = "LEN-05-002"
        len.Cantidad = "25"
        t.AddT_InventarioRow(len)
        Dim r = t.FindByNo_Registro(0)
        Assert.Equal({"2026-2027", "Matemática 4", "Luis Pérez", "Santillana", "30", "Matemática", "MAT-04-001", "General", "4to", "A", "Ana", "15/12/2026"},
                     {r.Anio_Electivo, r.Nombre_del_Libro, r.Nombre_del_Autor, r.Editorial, r.Cantidad, r.Materia, r.Codigo_del_Libro, r.Modalidad, r.Curso, r.Seccion, r.Registrado_por, r.Fecha_de_Registro})
        r.Cantidad = "29"
        Assert.Equal("29", t(0).Cantidad)
        Dim codigos As New List(Of String)
        For Each l As DataSet11.T_InventarioRow In t
            codigos.Add(l.Codigo_del_Libro)
        Next
        Assert.Equal({"MAT-04-001", "LEN-05-002"}, codigos)
        t.RemoveT_InventarioRow(mat)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByNo_Registro(0))
        Assert.Same(len, t.FindByNo_Registro(1))
    End Sub

    ''' <summary>
    ''' Same steps for loans, whose key column is No_Prestamo; the second loan has only a student
    ''' and a lender set.
    ''' </summary>
    <Fact>
    Public Sub RecordsLoans()
        Dim t = New DataSet11().T_Prestamos
        Dim p1 = t.AddT_PrestamosRow("2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "15/12/2026")
        Dim p2 = t.NewT_PrestamosRow()
        p2.Nombre_del_Alumno = "José Ñúñez"
        p2.Entregado_por = "Ana"
        t.AddT_PrestamosRow(p2)
        Dim r = t.FindByNo_Prestamo(0)
        Assert.Equal({"2026-2027", "María Fernández", "RNE-1001", "General", "4to", "A", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "15/12/2026"},
                     {r.Anio_Electivo, r.Nombre_del_Alumno, r.RNE_del_Alumno, r.Modalidad, r.Curso, r.Seccion, r.Codigo_del_Libro, r.Nombre_del_Libro, r.Nombre_del_Autor, r.Editorial, r.Materia, r.Entregado_por, r.Fecha_de_Prestamo})
        r.Fecha_de_Prestamo = "16/12/2026"
        Assert.Equal("16/12/2026", t(0).Fecha_de_Prestamo)
        Dim alumnos As New List(Of String)
        For Each p As DataSet11.T_PrestamosRow In t
            alumnos.Add(p.Nombre_del_Alumno)
        Next
        Assert.Equal({"María Fernández", "José Ñúñez"}, alumnos)
        t.RemoveT_PrestamosRow(p1)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByNo_Prestamo(0))
        Assert.Same(p2, t.FindByNo_Prestamo(1))
    End Sub

    ''' <summary>
    ''' Same steps for deliveries; unlike loans, the delivery columns put RNE_del_Alumno after
    ''' Seccion, as the expected array shows.
    ''' </summary>
    <Fact>
    Public Sub RecordsDeliveries()
        Dim t = New DataSet11().T_Entregas
        Dim e1 = t.AddT_EntregasRow("2026-2027", "María Fernández", "General", "4to", "A", "RNE-1001", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "20/06/2027")
        Dim e2 = t.NewT_EntregasRow()
        e2.Nombre_del_Alumno = "José Ñúñez"
        e2.Recibido_por = "Ana"
        t.AddT_EntregasRow(e2)
        Dim r = t.FindByNo_Entrega(0)
        Assert.Equal({"2026-2027", "María Fernández", "General", "4to", "A", "RNE-1001", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "20/06/2027"},
                     {r.Anio_Electivo, r.Nombre_del_Alumno, r.Modalidad, r.Curso, r.Seccion, r.RNE_del_Alumno, r.Codigo_del_Libro, r.Nombre_del_Libro, r.Nombre_del_Autor, r.Editorial, r.Materia, r.Recibido_por, r.Fecha_de_Entrega})
        r.Recibido_por = "Luis"
        Assert.Equal("Luis", t(0).Recibido_por)
        Dim alumnos As New List(Of String)
        For Each e As DataSet11.T_EntregasRow In t
            alumnos.Add(e.Nombre_del_Alumno)
        Next
        Assert.Equal({"María Fernández", "José Ñúñez"}, alumnos)
        t.RemoveT_EntregasRow(e1)
        Assert.Equal(1, t.Count)
        Assert.Null(t.FindByNo_Entrega(0))
        Assert.Same(e2, t.FindByNo_Entrega(1))
    End Sub

    ''' <summary>
    ''' Uses Llenar's second student, whose Modalidad was given as Nothing, and sets one field null
    ''' in each of the other tables.
    ''' </summary>
    <Fact>
    Public Sub EmptyFieldsAreSeenAndSet()
        Dim ds = Llenar()
        Dim jose = ds.T_Alumnos(1)
        Assert.True(jose.IsModalidadNull())
        Assert.False(jose.IsCursoNull())
        jose.SetCursoNull()
        Assert.True(jose.IsCursoNull())
        ' Reading a null field through its typed property throws instead of returning Nothing, and
        ' the message names both column and table, so callers must check IsCursoNull first.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() jose.Curso)
        Assert.Contains("'Curso' in table 'T_Alumnos'", ex.Message)
        Dim libro = ds.T_Inventario(0)
        libro.SetCantidadNull()
        Assert.True(libro.IsCantidadNull())
        Dim prestamo = ds.T_Prestamos(0)
        prestamo.SetEntregado_porNull()
        Assert.True(prestamo.IsEntregado_porNull())
        Dim entrega = ds.T_Entregas(0)
        entrega.SetRecibido_porNull()
        Assert.True(entrega.IsRecibido_porNull())
        ' Clearing one field leaves the other fields of the same row untouched.
        Assert.False(entrega.IsFecha_de_EntregaNull())
    End Sub

    ''' <summary>
    ''' Registers all sixteen typed row handlers, then adds, changes and deletes one row per table
    ''' and expects six events for each, in that order, carrying the same row object each time.
    ''' </summary>
    <Fact>
    Public Sub RowEventsGiveTheTypedRowAndAction()
        Dim ds As New DataSet11()
        Dim visto As New List(Of (String, DataRowAction, DataRow))
        AddHandler ds.T_Alumnos.T_AlumnosRowChanging, Sub(s, e) visto.Add(("Changing", e.Action, e.Row))
        AddHandler ds.T_Alumnos.T_AlumnosRowChanged, Sub(s, e) visto.Add(("Changed", e.Action, e.Row))
        AddHandler ds.T_Alumnos.T_AlumnosRowDeleting, Sub(s, e) visto.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.T_Alumnos.T_AlumnosRowDeleted, Sub(s, e) visto.Add(("Deleted", e.Action, e.Row))
        AddHandler ds.T_Inventario.T_InventarioRowChanging, Sub(s, e) visto.Add(("Changing", e.Action, e.Row))
        AddHandler ds.T_Inventario.T_InventarioRowChanged, Sub(s, e) visto.Add(("Changed", e.Action, e.Row))
        AddHandler ds.T_Inventario.T_InventarioRowDeleting, Sub(s, e) visto.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.T_Inventario.T_InventarioRowDeleted, Sub(s, e) visto.Add(("Deleted", e.Action, e.Row))
        AddHandler ds.T_Prestamos.T_PrestamosRowChanging, Sub(s, e) visto.Add(("Changing", e.Action, e.Row))
        AddHandler ds.T_Prestamos.T_PrestamosRowChanged, Sub(s, e) visto.Add(("Changed", e.Action, e.Row))
        AddHandler ds.T_Prestamos.T_PrestamosRowDeleting, Sub(s, e) visto.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.T_Prestamos.T_PrestamosRowDeleted, Sub(s, e) visto.Add(("Deleted", e.Action, e.Row))
        AddHandler ds.T_Entregas.T_EntregasRowChanging, Sub(s, e) visto.Add(("Changing", e.Action, e.Row))
        AddHandler ds.T_Entregas.T_EntregasRowChanged, Sub(s, e) visto.Add(("Changed", e.Action, e.Row))
        AddHandler ds.T_Entregas.T_EntregasRowDeleting, Sub(s, e) visto.Add(("Deleting", e.Action, e.Row))
        AddHandler ds.T_Entregas.T_EntregasRowDeleted, Sub(s, e) visto.Add(("Deleted", e.Action, e.Row))
        Dim filas As DataRow() = {ds.T_Alumnos.NewT_AlumnosRow(), ds.T_Inventario.NewT_InventarioRow(), ds.T_Prestamos.NewT_PrestamosRow(), ds.T_Entregas.NewT_EntregasRow()}
        Dim esperado As New List(Of (String, DataRowAction, DataRow))
        For Each fila In filas
            ' The row is added through the plain Rows collection and its column set by name,
            ' showing that the typed events fire for untyped access too.
            fila.Table.Rows.Add(fila)
            fila("Anio_Electivo") = "2027-2028"
            ' The row was never accepted, so Delete removes it from the table outright, yet
            ' Deleting and Deleted are still raised with the Delete action.
            fila.Delete()
            esperado.AddRange({("Changing", DataRowAction.Add, fila), ("Changed", DataRowAction.Add, fila),
                               ("Changing", DataRowAction.Change, fila), ("Changed", DataRowAction.Change, fila),
                               ("Deleting", DataRowAction.Delete, fila), ("Deleted", DataRowAction.Delete, fila)})
        Next
        ' Four tables times six events gives 24 entries; a handler firing for another table's row
        ' would break the expected order.
        Assert.Equal(esperado, visto)
    End Sub

    ''' <summary>
    ''' Writes Llenar's data with its schema to a temporary file, loads it into a fresh DataSet11
    ''' and checks it with Comprobar; Finally removes the file even when an assertion fails.
    ''' </summary>
    <Fact>
    Public Sub SavesToAndLoadsFromAnXmlFile()
        Dim archivo = Path.GetTempFileName()
        Try
            Llenar().WriteXml(archivo, XmlWriteMode.WriteSchema)
            Dim ds As New DataSet11()
            ds.ReadXml(archivo)
            Comprobar(ds)
        Finally
            File.Delete(archivo)
        End Try
    End Sub

    <Fact>
    Public Sub ExchangesThroughXmlSerializer()
        Dim texto As New StringWriter()
        ' The serializer is built for the typed class, so Deserialize gives back a DataSet11 that
        ' Comprobar can read through its typed tables.
        Dim serializador As New XmlSerializer(GetType(DataSet11))
        serializador.Serialize(texto, Llenar())
        Comprobar(CType(serializador.Deserialize(New StringReader(texto.ToString())), DataSet11))

        ' A typed table can also be made and serialized on its own, outside any DataSet11, and its
        ' key still starts at 0.
        Dim tabla As New DataSet11.T_InventarioDataTable()
        tabla.AddT_InventarioRow("2026-2027", "Matemática 4", "Luis Pérez", "Santillana", "30", "Matemática", "MAT-04-001", "General", "4to", "A", "Ana", "15/12/2026")
        texto = New StringWriter()
        serializador = New XmlSerializer(GetType(DataSet11.T_InventarioDataTable))
        serializador.Serialize(texto, tabla)
        Dim leida = CType(serializador.Deserialize(New StringReader(texto.ToString())), DataSet11.T_InventarioDataTable)
        Assert.Equal("MAT-04-001", leida.FindByNo_Registro(0).Codigo_del_Libro)
    End Sub

    ''' <summary>
    ''' Runs once with the schema written into the binary stream and once without, where the schema
    ''' comes from the typed DataSet11 itself on reading.
    ''' </summary>
    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub ExchangesThroughBinarySerialization(modo As SchemaSerializationMode)
        Dim ds = Llenar()
        ds.SchemaSerializationMode = modo
        Dim flujo As New MemoryStream()
#Disable Warning SYSLIB0011
        ' SYSLIB0011 flags BinaryFormatter as obsolete; the directives around these lines keep
        ' that warning out of the build.
        Dim formato As New BinaryFormatter()
        formato.Serialize(flujo, ds)
        ' The stream must be rewound after writing, or Deserialize would start at the end and find
        ' nothing to read.
        flujo.Position = 0
        Comprobar(CType(formato.Deserialize(flujo), DataSet11))
#Enable Warning SYSLIB0011
    End Sub

    ''' <summary>
    ''' Copy brings schema and rows, Clone only the schema; in both, each typed property must point
    ''' at the same table that the Tables collection holds.
    ''' </summary>
    <Fact>
    Public Sub CopiesAndClones()
        Dim ds = Llenar()
        Dim copia = CType(ds.Copy(), DataSet11)
        Comprobar(copia)
        Assert.Same(copia.Tables("T_Prestamos"), copia.T_Prestamos)
        Dim clon = CType(ds.Clone(), DataSet11)
        Assert.Same(clon.Tables("T_Entregas"), clon.T_Entregas)
        Assert.Equal(0, clon.T_Entregas.Count)
        ' Adding to the clone leaves the original's two deliveries as they were.
        clon.T_Entregas.AddT_EntregasRow("2026-2027", "María Fernández", "General", "4to", "A", "RNE-1001", "MAT-04-001", "Matemática 4", "Luis Pérez", "Santillana", "Matemática", "Ana", "20/06/2027")
        Assert.Equal(2, ds.T_Entregas.Count)
        ' The typed property follows the Tables collection, so removing the table there makes
        ' T_Alumnos Nothing in the clone only.
        clon.Tables.Remove(clon.T_Alumnos)
        Assert.Null(clon.T_Alumnos)
        Assert.NotNull(ds.T_Alumnos)
    End Sub

End Class
