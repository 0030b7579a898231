' The rules under the jobs, checked on every table and column of DataSet11.
Public Class RulesTests

    ''' <summary>
    ''' For every string column of every table, a blank row must report null, throw a
    ''' StrongTypingException with a fixed message on read, accept a value and become null again;
    ''' columns are reached by name through late-bound CallByName.
    ''' </summary>
    <Fact>
    Public Sub EveryEmptyFieldIsSeenSetAndNamedWhenRead()
        Dim ds As New DataSet11()
        Dim vistas = 0
        For Each t As DataTable In ds.Tables
            Dim fila = t.NewRow()
            t.Rows.Add(fila)
            For Each c As DataColumn In t.Columns
                ' Non-string columns, such as the keys, are skipped.
                If c.DataType IsNot GetType(String) Then Continue For
                Assert.True(CallByName(fila, $"Is{c.ColumnName}Null", CallType.Method))
                Dim ex = Assert.Throws(Of StrongTypingException)(Function() CallByName(fila, c.ColumnName, CallType.Get))
                Assert.Equal($"The value for column '{c.ColumnName}' in table '{t.TableName}' is DBNull.", ex.Message)
                CallByName(fila, c.ColumnName, CallType.Let, "2026-2027")
                Assert.False(CallByName(fila, $"Is{c.ColumnName}Null", CallType.Method))
                Assert.Equal("2026-2027", CStr(CallByName(fila, c.ColumnName, CallType.Get)))
                CallByName(fila, $"Set{c.ColumnName}Null", CallType.Method)
                Assert.True(CallByName(fila, $"Is{c.ColumnName}Null", CallType.Method))
                vistas += 1
            Next
        Next
        ' 8 + 12 + 13 + 13 = 46 string columns, the same counts as the fields each Add method
        ' takes, so a missed column fails here.
        Assert.Equal(8 + 12 + 13 + 13, vistas)
    End Sub

    <Fact>
    Public Sub KeyColumnsArePrimaryAndReadOnly()
        Dim ds = Llenar()
        Dim claves As (DataTable, String)() = {(ds.T_Alumnos, "No_Registro"), (ds.T_Inventario, "No_Registro"), (ds.T_Prestamos, "No_Prestamo"), (ds.T_Entregas, "No_Entrega")}
        For Each clave In claves
            Dim t = clave.Item1
            Assert.Equal(clave.Item2, t.PrimaryKey.Single().ColumnName)
            ' With keys 0 and 1 taken, row 1 refuses a new key, and NewRow already holds the next
            ' value, 2; a detached row accepts key 0, but adding it breaks the primary key.
            Assert.Throws(Of ReadOnlyException)(Sub() t.Rows(1)(clave.Item2) = 7)
            Assert.Equal(1, CInt(CallByName(t.Rows(1), clave.Item2, CallType.Get)))
            Dim repetida = t.NewRow()
            Assert.Equal(2, CInt(repetida(clave.Item2)))
            repetida(clave.Item2) = 0
            Assert.Throws(Of ConstraintException)(Sub() t.Rows.Add(repetida))
        Next
        ' The typed key property is read-only too.
        Assert.Throws(Of ReadOnlyException)(Sub() ds.T_Alumnos(0).No_Registro = 5)
    End Sub

    <Fact>
    Public Sub TextFieldsTakeAtMost255Characters()
        Dim ds = Llenar()
        Dim vistas = 0
        For Each t As DataTable In ds.Tables
            Dim fila = t.Rows(0)
            For Each c As DataColumn In t.Columns
                If c.DataType IsNot GetType(String) Then Continue For
                ' 255 characters are accepted, and 256 are rejected with the old value kept; using
                ' ñ shows that the limit counts characters, not bytes.
                fila(c) = New String("ñ"c, 255)
                Assert.Throws(Of ArgumentException)(Sub() fila(c) = New String("ñ"c, 256))
                Assert.Equal(New String("ñ"c, 255), CStr(fila(c)))
                vistas += 1
            Next
        Next
        Assert.Equal(8 + 12 + 13 + 13, vistas)
    End Sub

End Class
