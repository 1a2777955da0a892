''' <summary>
''' Tests for the typed dataset Database1DataSet and its Fonts table, covering both ways of adding
''' rows, lookup by the SrNo key, editing and null flags, removal, row events, several serialization
''' round trips, clone and copy, and rejected input. TwoFonts builds a two-row fixture, and
''' AssertTwoFonts checks that same content afterwards, so each round-trip test only has to build,
''' convert back and reuse the check. Every test creates its own dataset, so tests share no state.
''' </summary>
Public Class Database1DataSetTests

    ''' <summary>
    ''' Fixture values that the assertions depend on: SrNo 1 is Arial at size 12, and SrNo 2 is
    ''' Courier New at size 10.5.
    ''' </summary>
    Private Shared Function TwoFonts() As Database1DataSet
        Dim ds As New Database1DataSet()
        ds.Fonts.AddFontsRow("Arial", 12D, 1D)
        ds.Fonts.AddFontsRow("Courier New", 10.5D, 2D)
        Return ds
    End Function

    ''' <summary>
    ''' Rows are looked up by key rather than by position, so the check holds even if a round trip
    ''' reorders the rows.
    ''' </summary>
    Private Shared Sub AssertTwoFonts(ByVal fonts As Database1DataSet.FontsDataTable)
        Assert.Equal(2, fonts.Count)
        Assert.Equal("Arial", fonts.FindBySrNo(1D).FontName)
        Assert.Equal(10.5D, fonts.FindBySrNo(2D).Size)
    End Sub

    <Fact>
    Public Sub AddFonts()
        Dim ds As New Database1DataSet()
        Dim added = ds.Fonts.AddFontsRow("Arial", 12D, 1D)
        Dim row = ds.Fonts.NewFontsRow()
        row.FontName = "Courier New"
        row.Size = 10.5D
        row.SrNo = 2D
        ' This overload inserts the prebuilt row object itself, which the identity check at index
        ' 1 below confirms.
        ds.Fonts.AddFontsRow(row)
        ' A row added through the table stays in the Added state until its changes are accepted.
        Assert.Equal(DataRowState.Added, added.RowState)
        Assert.Same(row, ds.Fonts(1))
        AssertTwoFonts(ds.Fonts)
    End Sub

    <Fact>
    Public Sub FindAndList()
        Dim ds = TwoFonts()
        Assert.Equal("Courier New", ds.Fonts.FindBySrNo(2D).FontName)
        ' A key with no matching row gives Nothing rather than an exception.
        Assert.Null(ds.Fonts.FindBySrNo(3D))
        Assert.Equal("Arial", ds.Fonts(0).FontName)
        Dim names As New List(Of String)
        For Each row As Database1DataSet.FontsRow In ds.Fonts
            names.Add(row.FontName)
        Next
        ' Enumerating the table yields rows in insertion order.
        Assert.Equal({"Arial", "Courier New"}, names)
    End Sub

    <Fact>
    Public Sub EditFieldsAndNulls()
        Dim row = TwoFonts().Fonts.FindBySrNo(1D)
        row.FontName = "Verdana"
        row.Size = 14D
        Assert.Equal("Verdana", row.FontName)
        Assert.Equal(14D, row.Size)
        ' After values are assigned, both null checks are false; the two Set…Null calls then make
        ' both true.
        Assert.False(row.IsFontNameNull() Or row.IsSizeNull())
        row.SetFontNameNull()
        row.SetSizeNull()
        Assert.True(row.IsFontNameNull() And row.IsSizeNull())
    End Sub

    <Fact>
    Public Sub RemoveFont()
        Dim ds = TwoFonts()
        ds.Fonts.RemoveFontsRow(ds.Fonts.FindBySrNo(1D))
        Assert.Null(ds.Fonts.FindBySrNo(1D))
        Assert.Equal(1, ds.Fonts.Count)
    End Sub

    <Fact>
    Public Sub RowChangeEvents()
        Dim ds As New Database1DataSet()
        Dim seen As New List(Of String)
        Dim rows As New List(Of Database1DataSet.FontsRow)
        ' Each handler records the event name with its action, and also the row it carried, so
        ' order and identity can be checked together.
        Dim log = Sub(name As String, e As Database1DataSet.FontsRowChangeEvent)
                      seen.Add(name & " " & e.Action.ToString())
                      rows.Add(e.Row)
                  End Sub
        AddHandler ds.Fonts.FontsRowChanging, Sub(s, e) log("Changing", e)
        AddHandler ds.Fonts.FontsRowChanged, Sub(s, e) log("Changed", e)
        AddHandler ds.Fonts.FontsRowDeleting, Sub(s, e) log("Deleting", e)
        AddHandler ds.Fonts.FontsRowDeleted, Sub(s, e) log("Deleted", e)
        Dim row = ds.Fonts.AddFontsRow("Arial", 12D, 1D)
        row.Size = 14D
        row.Delete()
        ' For the add, the field change and the Delete call, each raises its "ing" event before
        ' its "ed" event.
        Assert.Equal({"Changing Add", "Changed Add", "Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.All(rows, Sub(r) Assert.Same(row, r))
    End Sub

    <Fact>
    Public Sub WriteXmlAndReadXml()
        Dim xml As New StringWriter()
        ' WriteSchema embeds the schema, so ReadXml into a fresh dataset rebuilds the typed
        ' columns and the key used by FindBySrNo.
        TwoFonts().WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim loaded As New Database1DataSet()
        loaded.ReadXml(New StringReader(xml.ToString()))
        AssertTwoFonts(loaded.Fonts)
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripOfDataSet(ByVal mode As SchemaSerializationMode)
        Dim ds = TwoFonts()
        ' Both schema modes must round trip; the Assert.Same check then confirms the typed Fonts
        ' property is bound to the deserialized table.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(Database1DataSet))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, ds)
        Dim loaded = CType(serializer.Deserialize(New StringReader(xml.ToString())), Database1DataSet)
        AssertTwoFonts(loaded.Fonts)
        Assert.Same(loaded.Tables("Fonts"), loaded.Fonts)
    End Sub

    <Fact>
    Public Sub XmlSerializerRoundTripOfTable()
        ' A standalone table with no dataset must also serialize and deserialize on its own.
        Dim table As New Database1DataSet.FontsDataTable()
        table.AddFontsRow("Arial", 12D, 1D)
        table.AddFontsRow("Courier New", 10.5D, 2D)
        Dim serializer As New XmlSerializer(GetType(Database1DataSet.FontsDataTable))
        Dim xml As New StringWriter()
        serializer.Serialize(xml, table)
        AssertTwoFonts(CType(serializer.Deserialize(New StringReader(xml.ToString())), Database1DataSet.FontsDataTable))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub FormatterSerialization(ByVal mode As SchemaSerializationMode)
        Dim ds = TwoFonts()
        ds.SchemaSerializationMode = mode
        Dim context As New StreamingContext(StreamingContextStates.All)
        Dim info As New SerializationInfo(GetType(Database1DataSet), New FormatterConverter())
        ds.GetObjectData(info, context)
        ' The NonPublic flag lets Activator reach the constructor taking SerializationInfo and
        ' StreamingContext, which is the path a formatter takes.
        Dim loaded = CType(Activator.CreateInstance(GetType(Database1DataSet), Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, New Object() {info, context}, Nothing), Database1DataSet)
        AssertTwoFonts(loaded.Fonts)
        Assert.Same(loaded.Tables("Fonts"), loaded.Fonts)
    End Sub

    <Fact>
    Public Sub CloneAndCopy()
        Dim ds = TwoFonts()
        Dim cln = CType(ds.Clone(), Database1DataSet)
        ' Clone copies the schema only, so it has no rows but keeps the 50-character MaxLength.
        Assert.Equal(0, cln.Fonts.Count)
        Assert.Equal(50, cln.Fonts.FontNameColumn.MaxLength)
        AssertTwoFonts(CType(ds.Copy(), Database1DataSet).Fonts)
        ' A cloned table still has its typed column properties bound to its own columns, so its
        ' key lookup works.
        Dim table = CType(ds.Fonts.Clone(), Database1DataSet.FontsDataTable)
        Assert.Same(table.Columns("SrNo"), table.SrNoColumn)
        table.AddFontsRow("Arial", 12D, 1D)
        Assert.Equal("Arial", table.FindBySrNo(1D).FontName)
    End Sub

    <Fact>
    Public Sub ErrorPaths()
        Dim ds = TwoFonts()
        ' A duplicate SrNo 1 violates the key constraint.
        Assert.Throws(Of ConstraintException)(Function() ds.Fonts.AddFontsRow("Verdana", 9D, 1D))
        ' 51 characters is one more than the FontName MaxLength of 50.
        Assert.Throws(Of ArgumentException)(Function() ds.Fonts.AddFontsRow(New String("x"c, 51), 9D, 3D))
        Dim row = ds.Fonts.NewFontsRow()
        row.FontName = "Verdana"
        ' Only FontName is set, so the table rejects the row for its other unset columns.
        Assert.Throws(Of NoNullAllowedException)(Sub() ds.Fonts.AddFontsRow(row))
        ds.Fonts(0).SetSizeNull()
        ' Reading the typed Size of a null field throws rather than returning a default.
        Assert.Throws(Of StrongTypingException)(Function() ds.Fonts(0).Size)
        ds.Tables.Remove("Fonts")
        ' Once the table is removed from Tables, the typed Fonts property returns Nothing.
        Assert.Null(ds.Fonts)
    End Sub
End Class
