''' <summary>
''' Builds a typed title data set with two rows and round-trips it through XmlSerializer, then
''' prints each restored title. The first row gets every column through the positional add method.
''' The second starts as a new row with only Cod, Titulo and PrcVta1 set, so its other columns stay
''' null.
''' </summary>
Module Program

    Sub Main()
        Dim ds As New TITULOSFALTALPC3DataSet()
        Dim hoy As Date = Date.Today

        ' A title with all 38 values.
        ds.TITULOSFALTALPC3.AddTITULOSFALTALPC3Row("0001", "Rayuela", "Julio Cortazar", 1, "Sudamericana", 2, "Distribuidora", 3, "Novela", 4,
            12.5F, 7.25F, "9789500", "779500", hoy, "ISBNG", 0, 1, 0, CByte(1), 32, hoy, 1, 1, 0, "", 600,
            CByte(1), "Edicion de bolsillo", CShort(2), hoy, hoy, CByte(1), "ADM", hoy, CByte(0), CShort(3), False)

        ' A title with only Cod, Titulo and PrcVta1; the author stays empty.
        Dim row = ds.TITULOSFALTALPC3.NewTITULOSFALTALPC3Row()
        row.Cod = "0002"
        row.Titulo = "Ficciones"
        row.PrcVta1 = 9.9F
        ds.TITULOSFALTALPC3.AddTITULOSFALTALPC3Row(row)

        Dim serializer As New XmlSerializer(GetType(TITULOSFALTALPC3DataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Console.WriteLine(writer.ToString())

        Dim back = CType(serializer.Deserialize(New StringReader(writer.ToString())), TITULOSFALTALPC3DataSet)
        For Each titulo As TITULOSFALTALPC3DataSet.TITULOSFALTALPC3Row In back.TITULOSFALTALPC3
            ' The typed getter throws on an empty field, so the second title's missing author is
            ' checked with IsAutorNull before Autor is read.
            Dim autor As String = If(titulo.IsAutorNull(), "(sin autor)", titulo.Autor)
            Console.WriteLine("{0}  {1}  {2}  {3}", titulo.Cod, titulo.Titulo, titulo.PrcVta1, autor)
        Next
    End Sub

End Module
