''' <summary>
''' Checks that a typed data set of map groups, maps and their child rows keeps its shape under
''' every way it can be saved and loaded. Build makes one fixed sample set, and AssertBuilt checks
''' every parent link and row order against it. Each test makes a fresh set, so no test sees
''' another's changes. Saved XML text with or without an inline schema, binary and XML formatter
''' output, and XmlSerializer output all have to give back the same rows. Other tests cover key
''' lookups, cascading deletes, key checks when constraints are switched on, and Clone.
''' </summary>
Public Class PelvaNoDetailsTests
    ''' <summary>A group with two maps: the first with two converters, a script and a holder of two files</summary>
    Private Shared Function Build() As PelvaNoDetails
        Dim details As New PelvaNoDetails()
        Dim group = details.MapsTables.AddMapsTablesRow()
        Dim first = details.MapTable.AddMapTableRow("first", group)
        details.MapTable.AddMapTableRow("second", group)
        ' The full overload sets every column, and the two Nothing values leave those columns
        ' null. This converter's spec is a file.
        details.autoInstall.AddautoInstallRow("A>B", "a.tec", True, "Legacy_to_Unicode", "SIL.tec", "", "", Nothing, Nothing, first)
        ' This row sets only some columns, so the rest keep the table defaults. The round-trip
        ' test expects these to come out as IsConverterSpecAFile false and processType DontKnow.
        Dim converter = details.autoInstall.NewautoInstallRow()
        converter.mappingName = "A>B"
        converter.converterSpec = "b.tec"
        converter.conversionType = "Legacy_to_Unicode"
        converter.implementType = "SIL.tec"
        ' Setting the parent link before adding the row ties the converter to the first map, just
        ' as the overload's last argument does.
        converter.MapTableRow = first
        details.autoInstall.AddautoInstallRow(converter)
        details.scriptInstall.AddscriptInstallRow("a.cct", "A>B", "SIL.cc", "Legacy_to_Unicode", Nothing, False, Nothing, first)
        ' The holder row carries only its link to the map. The files hang from the holder, not
        ' from the map directly.
        Dim holder = details.FilesToInstall.AddFilesToInstallRow(first)
        details.FileToInstall.AddFileToInstallRow("a.tec", holder)
        details.FileToInstall.AddFileToInstallRow("a.map", holder)
        Return details
    End Function

    Private Shared Function Written(ByVal details As PelvaNoDetails, ByVal mode As XmlWriteMode) As String
        Dim writer As New StringWriter()
        details.WriteXml(writer, mode)
        Return writer.ToString()
    End Function

    Private Shared Function Read(ByVal xml As String) As PelvaNoDetails
        Dim details As New PelvaNoDetails()
        details.ReadXml(New StringReader(xml))
        Return details
    End Function

    ''' <summary>Each row is tied to its parent as Build made it</summary>
    Private Shared Sub AssertBuilt(ByVal details As PelvaNoDetails)
        Dim maps = details.MapsTables(0).GetMapTableRows()
        ' The lists are compared in order, so child rows must come back in the order Build added
        ' them.
        Assert.Equal({"first", "second"}, maps.Select(Function(m) m.description))
        Dim first = maps(0)
        Assert.Equal({"a.tec", "b.tec"}, first.GetautoInstallRows().Select(Function(c) c.converterSpec))
        Assert.Equal("a.cct", first.GetscriptInstallRows().Single().filename)
        Dim files = first.GetFilesToInstallRows().Single().GetFileToInstallRows()
        Assert.Equal({"a.tec", "a.map"}, files.Select(Function(f) f.filename))
        ' Walks back up two levels from a file to its map, so the links are checked from the child
        ' side as well.
        Assert.Same(first, files(0).FilesToInstallRow.MapTableRow)
        Assert.Empty(maps(1).GetautoInstallRows())
        Assert.Empty(maps(1).GetFilesToInstallRows())
    End Sub

    <Fact>
    Public Sub WrittenSetReadsBackWithItsNestingAndDefaults()
        Dim xml = Written(Build(), XmlWriteMode.IgnoreSchema)
        ' Defaults are written out as attributes even for columns Build never set. The ">" in the
        ' mapping name is escaped as &gt;.
        Assert.Contains("processType=""DontKnow"" sampleData=""Test Data""", xml)
        Assert.Contains("<autoInstall mappingName=""A&gt;B"" converterSpec=""b.tec"" IsConverterSpecAFile=""false""", xml)
        Dim details = Read(xml)
        AssertBuilt(details)
        ' The string "true" in the XML must read back as the Boolean True.
        Assert.True(details.autoInstall(0).IsConverterSpecAFile)
        Assert.Equal("DontKnow", details.autoInstall(1).processType)
        Assert.Equal("Test Data", details.scriptInstall(0).sampleData)
    End Sub

    <Fact>
    Public Sub InlineSchemaReadsBackThroughTheTypedTables()
        ' With WriteSchema the schema is embedded ahead of the data, and the rows still have to
        ' load into the typed tables.
        Dim details = Read(Written(Build(), XmlWriteMode.WriteSchema))
        AssertBuilt(details)
        Assert.Equal(2, details.MapTable.Count)
    End Sub

    <Fact>
    Public Sub FindByKey()
        Dim details = Build()
        ' Both converters share the name A>B, so only converterSpec tells them apart. An unknown
        ' key gives Nothing instead of throwing.
        Assert.Equal("b.tec", details.autoInstall.FindBymappingNameconverterSpec("A>B", "b.tec").converterSpec)
        Assert.Null(details.autoInstall.FindBymappingNameconverterSpec("B>A", "b.tec"))
        Assert.Equal("A>B", details.scriptInstall.FindByfilename("a.cct").mappingName)
        Assert.Null(details.scriptInstall.FindByfilename("b.cct"))
    End Sub

    <Fact>
    Public Sub RemovingAMapOrGroupTakesItsRowsAlong()
        Dim details = Build()
        ' Deleting the first map cascades to its converters and script and to its holder, and
        ' through the holder to both files.
        details.MapTable.RemoveMapTableRow(details.MapTable(0))
        Assert.Equal(1, details.MapTable.Count)
        Assert.Equal(0, details.autoInstall.Count)
        Assert.Equal(0, details.scriptInstall.Count)
        Assert.Equal(0, details.FilesToInstall.Count)
        Assert.Equal(0, details.FileToInstall.Count)
        details.MapsTables.RemoveMapsTablesRow(details.MapsTables(0))
        Assert.Equal(0, details.MapTable.Count)
    End Sub

    <Fact>
    Public Sub EnforcingConstraintsRejectsDuplicateKeys()
        Dim details = Build()
        Dim first = details.MapTable(0)
        ' Adding the row succeeds while constraints are off. Switching them on checks every row
        ' and throws for the repeated A>B and a.tec pair.
        details.autoInstall.AddautoInstallRow("A>B", "a.tec", False, "Legacy_to_Unicode", "SIL.tec", "", "", Nothing, Nothing, first)
        Assert.Throws(Of ConstraintException)(Sub() details.EnforceConstraints = True)

        details = Build()
        ' The filename a.cct is the script key on its own. Using a different map and mapping name
        ' does not stop the duplicate.
        details.scriptInstall.AddscriptInstallRow("a.cct", "B>A", "SIL.cc", Nothing, Nothing, False, Nothing, details.MapTable(1))
        Assert.Throws(Of ConstraintException)(Sub() details.EnforceConstraints = True)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml)>
    <InlineData(SerializationFormat.Binary)>
    Public Sub BinarySerializationGivesBackTheTypedSet(ByVal format As SerializationFormat)
        Dim details = Build()
        ' RemotingFormat picks how the set's content is laid out inside the formatter stream, and
        ' both settings must give back the typed set.
        details.RemotingFormat = format
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim stream As New MemoryStream()
        formatter.Serialize(stream, details)
        stream.Position = 0
        AssertBuilt(CType(formatter.Deserialize(stream), PelvaNoDetails))
    End Sub

    <Fact>
    Public Sub XmlSerializerAndCloneGiveBackTheTypedSet()
        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(PelvaNoDetails))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, Build())
        AssertBuilt(CType(serializer.Deserialize(New StringReader(writer.ToString())), PelvaNoDetails))

        ' Clone copies the structure but not the rows. Looking a table up by name must return the
        ' same typed object as the property.
        Dim clone = CType(Build().Clone(), PelvaNoDetails)
        Assert.Equal(0, clone.MapTable.Count)
        Assert.IsType(Of PelvaNoDetails.FileToInstallDataTable)(clone.Tables("FileToInstall"))
        Assert.Same(clone.Tables("FileToInstall"), clone.FileToInstall)
    End Sub
End Class
