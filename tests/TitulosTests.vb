''' <summary>
''' xUnit tests for the typed data set: adding rows, null checks and the exception on an empty
''' field, row events, cloning, XmlSerializer and BinaryFormatter round trips, and schema export.
''' AddTitle is the shared fixture that fills every column and ties the date columns to Alta.
''' XmlRoundTrip and FormatterRoundTrip serialize in memory and read the result back, so each
''' round-trip test checks restored values against what AddTitle wrote.
''' </summary>
Public Class TitulosTests

    Private Shared ReadOnly Alta As New Date(2024, 3, 15)

    ''' <summary>
    ''' Arguments follow column order, and the distinct numbers show a misplaced one: dePeso must
    ''' read back 8 and nUbi 17.
    ''' </summary>
    Private Shared Function AddTitle(ds As TITULOSFALTALPC3DataSet, cod As String) As TITULOSFALTALPC3DataSet.TITULOSFALTALPC3Row
        Return ds.TITULOSFALTALPC3.AddTITULOSFALTALPC3Row(cod, "Rayuela", "Cortazar", 1, "Sudamericana", 2, "Dist", 3, "Novela", 4,
            12.5F, 7.25F, "9789500", "779500", Alta, "ISBNG", 5, 6, 7, CByte(8), 9, Alta.AddYears(-1), 10, 11, 12, "Parte", 320,
            CByte(13), "Comentario", CShort(14), Alta.AddDays(1), Alta.AddDays(2), CByte(15), "OPE", Alta.AddDays(3), CByte(16), CShort(17), True)
    End Function

    <Fact>
    Public Sub AddsTitlesAndReadsThemBackTyped()
        Dim ds As New TITULOSFALTALPC3DataSet()
        Dim first = AddTitle(ds, "A1")
        Dim second = ds.TITULOSFALTALPC3.NewTITULOSFALTALPC3Row()
        second.Cod = "B2"
        ds.TITULOSFALTALPC3.AddTITULOSFALTALPC3Row(second)

        Assert.Equal(2, ds.TITULOSFALTALPC3.Count)
        Dim row = ds.TITULOSFALTALPC3(0)
        ' Add returns the row object it stores, so index 0 is that same instance.
        Assert.Same(first, row)
        Assert.Equal("Rayuela", row.Titulo)
        Assert.Equal(12.5F, row.PrcVta1)
        Assert.Equal(7.25F, row.PrcComp)
        Assert.Equal(Alta, row.FAlta)
        Assert.Equal(CByte(8), row.dePeso)
        Assert.Equal(CShort(17), row.nUbi)
        Assert.True(row.MIG)
        Assert.Equal("OPE", row.OpeGr)
        Dim cods As New List(Of String)
        For Each r As TITULOSFALTALPC3DataSet.TITULOSFALTALPC3Row In ds.TITULOSFALTALPC3
            cods.Add(r.Cod)
        Next
        ' Enumeration keeps insertion order: the full row A1, then the bare row B2.
        Assert.Equal({"A1", "B2"}, cods)
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreReportedAndRefuseTypedReads()
        Dim ds As New TITULOSFALTALPC3DataSet()
        Dim row = AddTitle(ds, "A1")
        Assert.False(row.IsPrcVta1Null())
        ' Setting the field to null flips IsPrcVta1Null from false to true.
        row.SetPrcVta1Null()
        Assert.True(row.IsPrcVta1Null())
        ' The getter wraps the failed cast of the stored null in a StrongTypingException whose
        ' message names both column and table.
        Dim ex = Assert.Throws(Of StrongTypingException)(Function() row.PrcVta1)
        Assert.Contains("'PrcVta1'", ex.Message)
        Assert.Contains("'TITULOSFALTALPC3'", ex.Message)
        Assert.IsType(Of InvalidCastException)(ex.InnerException)
    End Sub

    <Fact>
    Public Sub RowEventsCarryTypedRowAndAction()
        Dim ds As New TITULOSFALTALPC3DataSet()
        Dim table = ds.TITULOSFALTALPC3
        Dim seen As New List(Of String)
        AddHandler table.TITULOSFALTALPC3RowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & e.Row.Cod)
        AddHandler table.TITULOSFALTALPC3RowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & e.Row.Cod)
        AddHandler table.TITULOSFALTALPC3RowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString())
        AddHandler table.TITULOSFALTALPC3RowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString())
        Dim row = AddTitle(ds, "A1")
        ' Accepting the added row, then clearing the list, leaves only the edit and delete events
        ' to check.
        row.AcceptChanges()
        seen.Clear()
        row.Cod = "A2"
        row.Delete()
        ' Both change events report the new Cod A2 through the typed e.Row, and the delete pair
        ' follows in order.
        Assert.Equal({"Changing Change A2", "Changed Change A2", "Deleting Delete", "Deleted Delete"}, seen)
        seen.Clear()
        ' A fresh add reports Add in Changing, then Changed.
        AddTitle(ds, "B1")
        Assert.Equal({"Changing Add B1", "Changed Add B1"}, seen)
    End Sub

    <Fact>
    Public Sub ClonesAreTypedAndEmpty()
        Dim ds As New TITULOSFALTALPC3DataSet()
        ' Setting ExcludeSchema lets the clone check show that Clone carries the mode over.
        ds.SchemaSerializationMode = SchemaSerializationMode.ExcludeSchema
        AddTitle(ds, "A1")
        Dim cln = Assert.IsType(Of TITULOSFALTALPC3DataSet)(ds.Clone())
        Assert.Equal(SchemaSerializationMode.ExcludeSchema, cln.SchemaSerializationMode)
        ' Clone copies structure only, and the copy accepts new typed rows.
        Assert.Equal(0, cln.TITULOSFALTALPC3.Count)
        AddTitle(cln, "C1")
        Assert.Equal("Cortazar", cln.TITULOSFALTALPC3(0).Autor)
        ' Cloning the table alone still yields the typed table, and its CodColumn is the same
        ' object as the column found by name.
        Dim table = Assert.IsType(Of TITULOSFALTALPC3DataSet.TITULOSFALTALPC3DataTable)(ds.TITULOSFALTALPC3.Clone())
        table.AddTITULOSFALTALPC3Row(table.NewTITULOSFALTALPC3Row())
        ' A blank new row leaves Cod null.
        Assert.True(table(0).IsCodNull())
        Assert.Same(table.CodColumn, table.Columns("Cod"))
    End Sub

    Private Shared Function XmlRoundTrip(ds As TITULOSFALTALPC3DataSet) As TITULOSFALTALPC3DataSet
        Dim serializer As New XmlSerializer(GetType(TITULOSFALTALPC3DataSet))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Return CType(serializer.Deserialize(New StringReader(writer.ToString())), TITULOSFALTALPC3DataSet)
    End Function

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripKeepsValuesAndEmptyFields(mode As SchemaSerializationMode)
        Dim ds As New TITULOSFALTALPC3DataSet()
        ds.SchemaSerializationMode = mode
        AddTitle(ds, "A1")
        ' Nulling B1's author checks that an empty field is still empty after the XML round trip.
        AddTitle(ds, "B1").SetAutorNull()
        Dim back = XmlRoundTrip(ds)
        Assert.Equal(2, back.TITULOSFALTALPC3.Count)
        Dim first = back.TITULOSFALTALPC3(0)
        Assert.Equal("A1", first.Cod)
        Assert.Equal("Cortazar", first.Autor)
        Assert.Equal(12.5F, first.PrcVta1)
        Assert.Equal(Alta, first.FAlta)
        Assert.True(first.MIG)
        Assert.True(back.TITULOSFALTALPC3(1).IsAutorNull())
    End Sub

    <Fact>
    Public Sub ExportsSchemaOnceForServiceContracts()
        Dim xs As New XmlSchemaSet()
        ' The returned type's first sequence item is an any element in the data set's namespace,
        ' and the schema is added to the set.
        Dim dsType = TITULOSFALTALPC3DataSet.GetTypedDataSetSchema(xs)
        Assert.Equal("http://tempuri.org/TITULOSFALTALPC3DataSet.xsd", CType(CType(dsType.Particle, XmlSchemaSequence).Items(0), XmlSchemaAny).Namespace)
        Assert.Equal(1, xs.Schemas("http://tempuri.org/TITULOSFALTALPC3DataSet.xsd").Count)
        Dim tableType = TITULOSFALTALPC3DataSet.TITULOSFALTALPC3DataTable.GetTypedTableSchema(xs)
        ' Asking again for the table and data set schemas must not add a second copy, so the count
        ' stays 1.
        TITULOSFALTALPC3DataSet.GetTypedDataSetSchema(xs)
        Assert.Equal(1, xs.Schemas("http://tempuri.org/TITULOSFALTALPC3DataSet.xsd").Count)
        ' Fixed attributes name the namespace and the typed table class.
        Dim attributes = tableType.Attributes.Cast(Of XmlSchemaAttribute)().ToDictionary(Function(a) a.Name, Function(a) a.FixedValue)
        Assert.Equal("http://tempuri.org/TITULOSFALTALPC3DataSet.xsd", attributes("namespace"))
        Assert.Equal("TITULOSFALTALPC3DataTable", attributes("tableTypeName"))
    End Sub

#Disable Warning SYSLIB0011
    Private Shared Function FormatterRoundTrip(Of T)(value As T) As T
        Dim formatter As New BinaryFormatter()
        Using stream As New MemoryStream()
            formatter.Serialize(stream, value)
            ' Rewinding to the start is needed because Deserialize reads from the current
            ' position, which is at the end after writing.
            stream.Position = 0
            Return CType(formatter.Deserialize(stream), T)
        End Using
    End Function
#Enable Warning SYSLIB0011

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterRoundTripKeepsTypedRows(mode As SchemaSerializationMode)
        Dim ds As New TITULOSFALTALPC3DataSet()
        ds.SchemaSerializationMode = mode
        AddTitle(ds, "A1").SetAutorNull()
        ' The restored object is still the typed class, so typed getters and AddTitle work on it;
        ' adding B1 makes 2 rows.
        Dim back = Assert.IsType(Of TITULOSFALTALPC3DataSet)(FormatterRoundTrip(ds))
        Assert.Equal("A1", back.TITULOSFALTALPC3(0).Cod)
        Assert.Equal(12.5F, back.TITULOSFALTALPC3(0).PrcVta1)
        Assert.True(back.TITULOSFALTALPC3(0).IsAutorNull())
        AddTitle(back, "B1")
        Assert.Equal(2, back.TITULOSFALTALPC3.Count)
    End Sub

    <Fact>
    Public Sub FormatterRoundTripOfTableAlone()
        Dim ds As New TITULOSFALTALPC3DataSet()
        AddTitle(ds, "A1")
        Dim back = Assert.IsType(Of TITULOSFALTALPC3DataSet.TITULOSFALTALPC3DataTable)(FormatterRoundTrip(ds.TITULOSFALTALPC3))
        Assert.Equal(Alta, back(0).FAlta)
        ' The typed column properties point to the restored columns, not to stale ones.
        Assert.Same(back.CodColumn, back.Columns("Cod"))
    End Sub
End Class
