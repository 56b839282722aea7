''' <summary>
''' Exercises the typed DataSet20 and its four tables under xUnit: auto-numbered keys and Find
''' lookups, typed property reads and empty fields, row events, XML and binary round trips, copies
''' and clones, and column limits. Most tests start from Filled and compare through ItemArray, whose
''' order is the key column followed by the Add...Row arguments. The theories repeat one check per
''' schema serialization mode or per table name.
''' </summary>
Public Class DataSet20Tests

    ' One row in each table; every field has a value of its own, so a swapped column shows.
    Private Shared Function Filled() As DataSet20
        Dim ds As New DataSet20()
        ds.T_Alumnos.AddT_AlumnosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "Marta", "01/03/2026")
        ds.T_Inventario.AddT_InventarioRow("2026", "Algebra", "Baldor", "Norma", "12", "Matematica", "LIB-7", "Bachillerato", "3", "B", "Marta", "02/03/2026")
        ds.T_Prestamos.AddT_PrestamosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Pedro", "03/03/2026")
        ds.T_Entregas.AddT_EntregasRow("2026", "Ana Ruiz", "Bachillerato", "3", "B", "RNE-1", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Luisa", "20/11/2026")
        Return ds
    End Function

    ''' <summary>
    ''' Looks up each table of expected by name in actual and compares the row counts first. It then
    ''' compares the rows pairwise by position, so rows must come back in the same order, and tables
    ''' present only in actual are not checked.
    ''' </summary>
    Private Shared Sub AssertSameRows(expected As DataSet20, actual As DataSet20)
        For Each table As DataTable In expected.Tables
            Assert.Equal(table.Rows.Count, actual.Tables(table.TableName).Rows.Count)
            For i = 0 To table.Rows.Count - 1
                ' ItemArray includes the key column, so a renumbered key fails here just as a
                ' changed text does.
                Assert.Equal(table.Rows(i).ItemArray, actual.Tables(table.TableName).Rows(i).ItemArray)
            Next
        Next
    End Sub

    <Fact>
    Public Sub StudentRegisterNumbersFindsChangesAndRemoves()
        Dim ds As New DataSet20()
        Dim first = ds.T_Alumnos.AddT_AlumnosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "Marta", "01/03/2026")
        Dim second = ds.T_Alumnos.AddT_AlumnosRow("2025", "Luis Paz", "RNE-2", "Basica", "8", "A", "Jorge", "05/03/2026")
        ' Keys start at 0 and step by 1, so the second row gets 1, and FindByNo_Registro(1)
        ' returns that same object.
        Assert.Equal(0, first.No_Registro)
        Dim found = ds.T_Alumnos.FindByNo_Registro(1)
        Assert.Same(second, found)
        ' The key comes first, then the eight Add arguments in the order they were passed. The
        ' next assert checks each typed property against its own position.
        Dim expected = New Object() {1, "2025", "Luis Paz", "RNE-2", "Basica", "8", "A", "Jorge", "05/03/2026"}
        Assert.Equal(expected, found.ItemArray)
        Assert.Equal(expected, New Object() {found.No_Registro, found.Anio_Electivo, found.Nombre_del_Alumno, found.RNE_del_Alumno, found.Modalidad, found.Curso, found.Seccion, found.Registrado_por, found.Fecha_de_Registro})
        ' A typed setter writes into the row itself, so a new lookup by key sees the changed
        ' value.
        found.Curso = "9"
        Assert.Equal("9", ds.T_Alumnos.FindByNo_Registro(1).Curso)
        ' After removal the key no longer resolves, and the row added first is still at index 0.
        ds.T_Alumnos.RemoveT_AlumnosRow(found)
        Assert.Null(ds.T_Alumnos.FindByNo_Registro(1))
        Assert.Same(first, ds.T_Alumnos(0))
    End Sub

    <Fact>
    Public Sub InventoryKeepsEachBookField()
        Dim table = Filled().T_Inventario
        ' Key 99 was never assigned, so Find returns Nothing rather than throwing.
        Assert.Null(table.FindByNo_Registro(99))
        Dim book = table.FindByNo_Registro(0)
        ' Thirteen values: the key, then the twelve Add arguments.
        Dim expected = New Object() {0, "2026", "Algebra", "Baldor", "Norma", "12", "Matematica", "LIB-7", "Bachillerato", "3", "B", "Marta", "02/03/2026"}
        Assert.Equal(expected, book.ItemArray)
        Assert.Equal(expected, New Object() {book.No_Registro, book.Anio_Electivo, book.Nombre_del_Libro, book.Nombre_del_Autor, book.Editorial, book.Cantidad, book.Materia, book.Codigo_del_Libro, book.Modalidad, book.Curso, book.Seccion, book.Registrado_por, book.Fecha_de_Registro})
    End Sub

    <Fact>
    Public Sub LoanKeepsEachField()
        Dim table = Filled().T_Prestamos
        Assert.Null(table.FindByNo_Prestamo(99))
        Dim loan = table.FindByNo_Prestamo(0)
        Dim expected = New Object() {0, "2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Pedro", "03/03/2026"}
        Assert.Equal(expected, loan.ItemArray)
        Assert.Equal(expected, New Object() {loan.No_Prestamo, loan.Anio_Electivo, loan.Nombre_del_Alumno, loan.RNE_del_Alumno, loan.Modalidad, loan.Curso, loan.Seccion, loan.Codigo_del_Libro, loan.Nombre_del_Libro, loan.Nombre_del_Autor, loan.Editorial, loan.Materia, loan.Entregado_por, loan.Fecha_de_Prestamo})
    End Sub

    <Fact>
    Public Sub ReturnKeepsEachFieldInItsOwnOrder()
        Dim table = Filled().T_Entregas
        Assert.Null(table.FindByNo_Entrega(99))
        Dim back = table.FindByNo_Entrega(0)
        ' Unlike T_Prestamos, T_Entregas places RNE_del_Alumno after Seccion, and AddT_EntregasRow
        ' takes its arguments in that same order.
        Dim expected = New Object() {0, "2026", "Ana Ruiz", "Bachillerato", "3", "B", "RNE-1", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Luisa", "20/11/2026"}
        Assert.Equal(expected, back.ItemArray)
        Assert.Equal(expected, New Object() {back.No_Entrega, back.Anio_Electivo, back.Nombre_del_Alumno, back.Modalidad, back.Curso, back.Seccion, back.RNE_del_Alumno, back.Codigo_del_Libro, back.Nombre_del_Libro, back.Nombre_del_Autor, back.Editorial, back.Materia, back.Recibido_por, back.Fecha_de_Entrega})
    End Sub

    ''' <summary>
    ''' Runs a typed getter that must meet DBNull and checks both the exception type and that the
    ''' message names the column and the table.
    ''' </summary>
    Private Shared Sub AssertEmpty(read As Func(Of String), column As String, table As String)
        Dim e = Assert.Throws(Of StrongTypingException)(Sub() read())
        Assert.Equal($"The value for column '{column}' in table '{table}' is DBNull.", e.Message)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreNullAndRefuseTypedReads()
        Dim ds As New DataSet20()
        ' Fields not set before adding stay DBNull. Here only the name is set, so the RNE field
        ' reports empty while the name does not.
        Dim student = ds.T_Alumnos.NewT_AlumnosRow()
        student.Nombre_del_Alumno = "Ana Ruiz"
        ds.T_Alumnos.AddT_AlumnosRow(student)
        Assert.True(student.IsRNE_del_AlumnoNull())
        Assert.False(student.IsNombre_del_AlumnoNull())
        ' Clearing a field that held a value makes the typed getter throw, instead of returning
        ' Nothing or an empty string.
        student.SetNombre_del_AlumnoNull()
        Assert.True(student.IsNombre_del_AlumnoNull())
        AssertEmpty(Function() student.Nombre_del_Alumno, "Nombre_del_Alumno", "T_Alumnos")

        Dim book = ds.T_Inventario.NewT_InventarioRow()
        ds.T_Inventario.AddT_InventarioRow(book)
        Assert.True(book.IsCantidadNull())
        AssertEmpty(Function() book.Cantidad, "Cantidad", "T_Inventario")

        Dim loan = ds.T_Prestamos.NewT_PrestamosRow()
        loan.Entregado_por = "Pedro"
        ds.T_Prestamos.AddT_PrestamosRow(loan)
        ' The clear also works on a row already in its table, not only on a detached one.
        loan.SetEntregado_porNull()
        Assert.True(loan.IsEntregado_porNull())
        AssertEmpty(Function() loan.Entregado_por, "Entregado_por", "T_Prestamos")

        Dim back = ds.T_Entregas.NewT_EntregasRow()
        ds.T_Entregas.AddT_EntregasRow(back)
        Assert.True(back.IsRecibido_porNull())
        AssertEmpty(Function() back.Recibido_por, "Recibido_por", "T_Entregas")
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRow()
        Dim ds As New DataSet20()
        Dim seen As New List(Of Tuple(Of String, DataRow, DataRowAction))
        ' Each handler casts e.Row to DataRow so the recorded tuples compare by reference with the
        ' typed rows below.
        AddHandler ds.T_Alumnos.T_AlumnosRowChanged, Sub(s, e) seen.Add(Tuple.Create("changed", CType(e.Row, DataRow), e.Action))
        AddHandler ds.T_Alumnos.T_AlumnosRowDeleting, Sub(s, e) seen.Add(Tuple.Create("deleting", CType(e.Row, DataRow), e.Action))
        AddHandler ds.T_Alumnos.T_AlumnosRowDeleted, Sub(s, e) seen.Add(Tuple.Create("deleted", CType(e.Row, DataRow), e.Action))
        AddHandler ds.T_Inventario.T_InventarioRowChanged, Sub(s, e) seen.Add(Tuple.Create("changed", CType(e.Row, DataRow), e.Action))
        AddHandler ds.T_Prestamos.T_PrestamosRowDeleting, Sub(s, e) seen.Add(Tuple.Create("deleting", CType(e.Row, DataRow), e.Action))
        AddHandler ds.T_Entregas.T_EntregasRowDeleted, Sub(s, e) seen.Add(Tuple.Create("deleted", CType(e.Row, DataRow), e.Action))

        Dim student = ds.T_Alumnos.AddT_AlumnosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "Marta", "01/03/2026")
        ds.T_Alumnos.RemoveT_AlumnosRow(student)
        Dim book = ds.T_Inventario.NewT_InventarioRow()
        ds.T_Inventario.AddT_InventarioRow(book)
        Dim loan = ds.T_Prestamos.NewT_PrestamosRow()
        ds.T_Prestamos.AddT_PrestamosRow(loan)
        ds.T_Prestamos.RemoveT_PrestamosRow(loan)
        Dim back = ds.T_Entregas.NewT_EntregasRow()
        ds.T_Entregas.AddT_EntregasRow(back)
        ds.T_Entregas.RemoveT_EntregasRow(back)

        ' Adding raises Changed with Add, and removing raises Deleting then Deleted with Delete.
        ' Events with no handler leave no entry, so the adds of the T_Prestamos and T_Entregas
        ' rows, and the T_Entregas row's Deleting, are absent. That leaves six entries in this
        ' order.
        Assert.Equal({Tuple.Create("changed", CType(student, DataRow), DataRowAction.Add),
                      Tuple.Create("deleting", CType(student, DataRow), DataRowAction.Delete),
                      Tuple.Create("deleted", CType(student, DataRow), DataRowAction.Delete),
                      Tuple.Create("changed", CType(book, DataRow), DataRowAction.Add),
                      Tuple.Create("deleting", CType(loan, DataRow), DataRowAction.Delete),
                      Tuple.Create("deleted", CType(back, DataRow), DataRowAction.Delete)}, seen)
    End Sub

    <Fact>
    Public Sub XmlFileWithSchemaReadsBackEveryTable()
        Dim ds = Filled()
        Dim path = IO.Path.GetTempFileName()
        Try
            ds.WriteXml(path, XmlWriteMode.WriteSchema)
            Dim back As New DataSet20()
            ' Reading into a new DataSet20 proves the file alone carries every row.
            back.ReadXml(path)
            AssertSameRows(ds, back)
            Assert.Equal("Luisa", back.T_Entregas.FindByNo_Entrega(0).Recibido_por)
        Finally
            ' Runs whether or not an assertion failed, so the temp file is always removed.
            File.Delete(path)
        End Try
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsTheDataSet(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ' The mode is set before serializing. Both InlineData cases must restore the same rows.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(DataSet20))
        Dim text As New StringWriter()
        serializer.Serialize(text, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet20)
        AssertSameRows(ds, back)
        Assert.Equal("Pedro", back.T_Prestamos.FindByNo_Prestamo(0).Entregado_por)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripsAStandAloneTable()
        Dim table As New DataSet20.T_InventarioDataTable()
        table.AddT_InventarioRow("2026", "Algebra", "Baldor", "Norma", "12", "Matematica", "LIB-7", "Bachillerato", "3", "B", "Marta", "02/03/2026")
        Dim serializer As New XmlSerializer(GetType(DataSet20.T_InventarioDataTable))
        Dim text As New StringWriter()
        serializer.Serialize(text, table)
        ' The table is serialized on its own, outside any DataSet, and its key still comes back as
        ' 0.
        Dim back = CType(serializer.Deserialize(New StringReader(text.ToString())), DataSet20.T_InventarioDataTable)
        Assert.Equal("12", back.FindByNo_Registro(0).Cantidad)
    End Sub

    <Fact>
    Public Sub CopiesKeepTheirTypedTables()
        Dim ds = Filled()
        ' No AcceptChanges has run, so every row of Filled is still Added. GetChanges therefore
        ' returns all of them, as a DataSet20 with typed tables.
        Dim changes = CType(ds.GetChanges(), DataSet20)
        Assert.Equal("Norma", changes.T_Inventario.FindByNo_Registro(0).Editorial)
        Dim copy = CType(ds.Copy(), DataSet20)
        AssertSameRows(ds, copy)
        Assert.Equal("RNE-1", copy.T_Alumnos.FindByNo_Registro(0).RNE_del_Alumno)

        ' Clone copies the schema without rows. A loan added to it still gets a key and can be
        ' found through that key.
        Dim clone = CType(ds.Clone(), DataSet20)
        Assert.Equal(0, clone.T_Prestamos.Count)
        Dim loan = clone.T_Prestamos.AddT_PrestamosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Pedro", "03/03/2026")
        Assert.Equal("LIB-7", clone.T_Prestamos.FindByNo_Prestamo(loan.No_Prestamo).Codigo_del_Libro)

        Dim tableClone = CType(ds.T_Entregas.Clone(), DataSet20.T_EntregasDataTable)
        ' The cloned table's typed column properties point at its own columns, not at the source
        ' table's.
        Assert.Same(tableClone.Columns("Recibido_por"), tableClone.Recibido_porColumn)
        Dim back = tableClone.AddT_EntregasRow("2026", "Ana Ruiz", "Bachillerato", "3", "B", "RNE-1", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Luisa", "20/11/2026")
        Assert.Equal("Luisa", tableClone.FindByNo_Entrega(back.No_Entrega).Recibido_por)
    End Sub

    Private Shared Function BinaryRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, value)
        ' Serialize leaves the stream at its end, so it is rewound for Deserialize to read from
        ' the start.
        stream.Position = 0
        Return CType(formatter.Deserialize(stream), T)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripsTheDataSet(mode As SchemaSerializationMode)
        Dim ds = Filled()
        ds.SchemaSerializationMode = mode
        Dim back = BinaryRoundTrip(ds)
        AssertSameRows(ds, back)
        Assert.Equal("Baldor", back.T_Inventario.FindByNo_Registro(0).Nombre_del_Autor)
    End Sub

    <Fact>
    Public Sub BinaryFormatterRoundTripsATypedTable()
        Dim back = BinaryRoundTrip(Filled().T_Alumnos)
        Assert.Equal("Ana Ruiz", back.FindByNo_Registro(0).Nombre_del_Alumno)
    End Sub

    <Theory>
    <InlineData("T_Alumnos")>
    <InlineData("T_Inventario")>
    <InlineData("T_Prestamos")>
    <InlineData("T_Entregas")>
    Public Sub KeyIsReadOnlyAndUniqueAndTextsStopAt255(name As String)
        Dim table = Filled().Tables(name)
        Dim row = table.Rows(0)
        ' Column 0 is the key in every table. It is read-only, so assigning to it throws. It is
        ' also unique, so a new row given key 0 collides with the row from Filled.
        Assert.Throws(Of ReadOnlyException)(Sub() row(0) = 5)
        Assert.Throws(Of ConstraintException)(Sub() table.Rows.Add(0))
        For Each column As DataColumn In table.Columns
            ' Skipping the key, each other column refuses 256 characters with ArgumentException
            ' and accepts 255.
            If column.Ordinal > 0 Then
                Assert.Throws(Of ArgumentException)(Sub() row(column) = New String("x"c, 256))
                row(column) = New String("x"c, 255)
            End If
        Next
    End Sub
End Class
