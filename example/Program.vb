''' <summary>
''' Fills a DataSet20 with sample rows in all four tables and saves it as XML, with its schema, to a
''' file in the temp folder. It then loads that file into a second, empty DataSet20 and prints each
''' table's rows from the loaded copy. Each typed Add...Row call takes the field values in column
''' order after the key column. The key column is numbered by the table itself, which is why no key
''' is passed in.
''' </summary>
Module Program
    Sub Main()
        Dim ds As New DataSet20()
        ds.T_Alumnos.AddT_AlumnosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "Marta", "01/03/2026")
        ds.T_Alumnos.AddT_AlumnosRow("2026", "Luis Paz", "RNE-2", "Basica", "8", "A", "Marta", "01/03/2026")
        ds.T_Inventario.AddT_InventarioRow("2026", "Algebra", "Baldor", "Norma", "12", "Matematica", "LIB-7", "Bachillerato", "3", "B", "Marta", "02/03/2026")
        ds.T_Prestamos.AddT_PrestamosRow("2026", "Ana Ruiz", "RNE-1", "Bachillerato", "3", "B", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Pedro", "03/03/2026")
        ds.T_Entregas.AddT_EntregasRow("2026", "Ana Ruiz", "Bachillerato", "3", "B", "RNE-1", "LIB-7", "Algebra", "Baldor", "Norma", "Matematica", "Luisa", "20/11/2026")

        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "BookProvider.Example.xml")
        ' WriteSchema puts the table definitions in the same file ahead of the data, the same way
        ' the file round-trip test writes it.
        ds.WriteXml(path, XmlWriteMode.WriteSchema)
        Dim back As New DataSet20()
        ' Reading into a fresh instance rather than the filled one means every value printed below
        ' comes from the file. Anything the XML dropped would surface here or in the loops.
        back.ReadXml(path)
        Console.WriteLine("Read back from " & path)

        Console.WriteLine("T_Alumnos")
        ' Keys are assigned from 0 in insertion order, so the two rows of this table print as 0
        ' and 1.
        For Each student As DataSet20.T_AlumnosRow In back.T_Alumnos
            Console.WriteLine($"  {student.No_Registro}: {student.Nombre_del_Alumno}, RNE {student.RNE_del_Alumno}, {student.Curso} {student.Seccion}")
        Next
        Console.WriteLine("T_Inventario")
        For Each book As DataSet20.T_InventarioRow In back.T_Inventario
            Console.WriteLine($"  {book.No_Registro}: {book.Codigo_del_Libro} {book.Nombre_del_Libro} ({book.Nombre_del_Autor}), {book.Cantidad} copies")
        Next
        Console.WriteLine("T_Prestamos")
        For Each loan As DataSet20.T_PrestamosRow In back.T_Prestamos
            Console.WriteLine($"  {loan.No_Prestamo}: {loan.Codigo_del_Libro} to {loan.Nombre_del_Alumno} on {loan.Fecha_de_Prestamo}, by {loan.Entregado_por}")
        Next
        Console.WriteLine("T_Entregas")
        For Each returned As DataSet20.T_EntregasRow In back.T_Entregas
            Console.WriteLine($"  {returned.No_Entrega}: {returned.Codigo_del_Libro} from {returned.Nombre_del_Alumno} on {returned.Fecha_de_Entrega}, by {returned.Recibido_por}")
        Next
    End Sub
End Module
