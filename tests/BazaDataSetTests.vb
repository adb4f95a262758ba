''' <summary>
''' Exercises the generated customer data set with xUnit: numbering and key lookup, typed change
''' events, null handling, column constraints, and round trips through XML, XmlSerializer,
''' Clone/Copy and BinaryFormatter. Each test starts from NewBaza, a fresh set holding two rows with
''' IDs 0 and 1. AssertSameCustomers checks a round-tripped set against that seed data.
''' </summary>
Public Class BazaDataSetTests

    ''' <summary>
    ''' Rows are auto-numbered, so Ana gets ID 0 and Marko gets ID 1, and the other tests rely on
    ''' these values.
    ''' </summary>
    Private Shared Function NewBaza() As BazaDataSet
        Dim baza As New BazaDataSet()
        baza.tblKupci.AddtblKupciRow("Ana", "Horvat", "Ilica 1", New Date(2024, 3, 1), 1250.5D)
        baza.tblKupci.AddtblKupciRow("Marko", "Kovač", "Riva 5", New Date(2024, 5, 20), 830D)
        Return baza
    End Function

    <Fact>
    Public Sub RecordsCustomersWithIdsTheTableNumbers()
        Dim baza As BazaDataSet = NewBaza()
        ' A row built by NewtblKupciRow joins the table only when passed to AddtblKupciRow, and
        ' its ID, checked at the end, shows numbering continues at 2 after the two seeded rows.
        Dim red As BazaDataSet.tblKupciRow = baza.tblKupci.NewtblKupciRow()
        red.Ime = "Iva"
        red.Iznos = 10D
        baza.tblKupci.AddtblKupciRow(red)

        Assert.Equal(3, baza.tblKupci.Count)
        Assert.Equal("Marko", baza.tblKupci(1).Ime)
        Dim ids As New List(Of Integer)
        For Each kupac As BazaDataSet.tblKupciRow In baza.tblKupci
            ids.Add(kupac.ID)
        Next
        ' Enumeration follows insertion order, so the IDs come out as 0, 1, 2.
        Assert.Equal({0, 1, 2}, ids)
        Assert.Equal(2, red.ID)
    End Sub

    <Fact>
    Public Sub FindsCustomerById()
        Dim baza As BazaDataSet = NewBaza()
        Assert.Equal("Kovač", baza.tblKupci.FindByID(1).Prezime)
        ' A key that was never assigned yields Nothing rather than an exception.
        Assert.Null(baza.tblKupci.FindByID(7))
    End Sub

    <Fact>
    Public Sub ChangesAndRemovesCustomerWithTypedEvents()
        Dim baza As BazaDataSet = NewBaza()
        Dim kupac As BazaDataSet.tblKupciRow = baza.tblKupci.FindByID(0)
        Dim seen As New List(Of String)
        ' Builds one handler per event name, and each handler also asserts that the event carries
        ' the same row object that was found.
        Dim zapis = Function(dogadaj As String) New BazaDataSet.tblKupciRowChangeEventHandler(
            Sub(sender, e)
                Assert.Same(kupac, e.Row)
                seen.Add(dogadaj & " " & e.Action.ToString())
            End Sub)
        AddHandler baza.tblKupci.tblKupciRowChanging, zapis("Changing")
        AddHandler baza.tblKupci.tblKupciRowChanged, zapis("Changed")
        AddHandler baza.tblKupci.tblKupciRowDeleting, zapis("Deleting")
        AddHandler baza.tblKupci.tblKupciRowDeleted, zapis("Deleted")

        kupac.Iznos = 99D
        Assert.Equal(99D, baza.tblKupci.FindByID(0).Iznos)
        baza.tblKupci.RemovetblKupciRow(kupac)

        ' Setting one field raises Changing then Changed with action Change, and removal raises
        ' Deleting then Deleted with action Delete.
        Assert.Equal({"Changing Change", "Changed Change", "Deleting Delete", "Deleted Delete"}, seen)
        Assert.Equal(1, baza.tblKupci.Count)
        Assert.Null(baza.tblKupci.FindByID(0))
    End Sub

    <Fact>
    Public Sub BlankFieldsAreReportedAndThrowWhenRead()
        Dim kupac As BazaDataSet.tblKupciRow = NewBaza().tblKupci(0)
        ' CallByName reaches each of the five nullable properties by name, exercising its
        ' Is...Null test, its Set...Null setter and its getter.
        For Each stupac As String In {"Ime", "Prezime", "Adresa", "Datum", "Iznos"}
            Assert.False(CallByName(kupac, "Is" & stupac & "Null", CallType.Method))
            CallByName(kupac, "Set" & stupac & "Null", CallType.Method)
            Assert.True(CallByName(kupac, "Is" & stupac & "Null", CallType.Method))
            ' Reading a nulled field raises StrongTypingException, whose message names the column
            ' in quotes.
            Dim greska = Assert.Throws(Of StrongTypingException)(Function() CallByName(kupac, stupac, CallType.Get))
            Assert.Contains("'" & stupac & "'", greska.Message)
        Next
    End Sub

    <Fact>
    Public Sub TableRefusesDuplicateIdLongTextAndNullId()
        Dim kupci As BazaDataSet.tblKupciDataTable = NewBaza().tblKupci
        Dim dupli As BazaDataSet.tblKupciRow = kupci.NewtblKupciRow()
        ' ID 0 already belongs to Ana, so adding this row breaks the unique key.
        dupli.ID = 0
        Assert.Throws(Of ConstraintException)(Sub() kupci.AddtblKupciRow(dupli))
        Dim dugo As New String("x"c, 51)
        Assert.Throws(Of ArgumentException)(Sub() kupci(0).Ime = dugo)
        Assert.Throws(Of ArgumentException)(Sub() kupci(0).Prezime = dugo)
        Assert.Throws(Of ArgumentException)(Sub() kupci(0).Adresa = dugo)
        ' Exactly 50 characters is accepted, so 51 is the first rejected length.
        kupci(0).Ime = New String("x"c, 50)
        ' The raw indexer bypasses the typed property to show that the ID column itself disallows
        ' nulls.
        Assert.Throws(Of NoNullAllowedException)(Sub() kupci(0)(kupci.IDColumn) = DBNull.Value)
    End Sub

    Private Shared Sub AssertSameCustomers(procitano As BazaDataSet)
        Assert.Equal(2, procitano.tblKupci.Count)
        Dim kupac As BazaDataSet.tblKupciRow = procitano.tblKupci.FindByID(1)
        Assert.Equal("Kovač", kupac.Prezime)
        Assert.Equal(New Date(2024, 5, 20), kupac.Datum)
        Assert.Equal(830D, kupac.Iznos)
    End Sub

    <Fact>
    Public Sub SavesAndLoadsAsXml()
        Dim tok As New IO.MemoryStream()
        NewBaza().WriteXml(tok, XmlWriteMode.WriteSchema)
        ' The stream must be rewound before reading, or ReadXml would start at its end.
        tok.Position = 0
        Dim procitano As New BazaDataSet()
        procitano.ReadXml(tok)
        AssertSameCustomers(procitano)

        Dim serializer As New Xml.Serialization.XmlSerializer(GetType(BazaDataSet))
        Dim pisac As New IO.StringWriter()
        serializer.Serialize(pisac, NewBaza())
        AssertSameCustomers(CType(serializer.Deserialize(New IO.StringReader(pisac.ToString())), BazaDataSet))
    End Sub

    <Fact>
    Public Sub CloneIsEmptyAndCopyKeepsTypedRows()
        Dim baza As BazaDataSet = NewBaza()
        ' Clone copies only the structure, so the clone starts empty yet still hands out typed
        ' rows that FindByID returns by identity, while Copy also brings the data.
        Dim klon As BazaDataSet = CType(baza.Clone(), BazaDataSet)
        Assert.Equal(0, klon.tblKupci.Count)
        Dim red As BazaDataSet.tblKupciRow = klon.tblKupci.AddtblKupciRow("Iva", "Babić", "Korzo 2", Date.Today, 1D)
        Assert.Same(red, klon.tblKupci.FindByID(red.ID))
        AssertSameCustomers(CType(baza.Copy(), BazaDataSet))
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub BinaryFormatterRoundTripKeepsTypedSet(mode As SchemaSerializationMode)
        Dim baza As BazaDataSet = NewBaza()
        ' Both modes must deserialize back to a typed BazaDataSet holding the same rows.
        baza.SchemaSerializationMode = mode
        Dim formatter As New Runtime.Serialization.Formatters.Binary.BinaryFormatter()
        Dim tok As New IO.MemoryStream()
        formatter.Serialize(tok, baza)
        tok.Position = 0
        AssertSameCustomers(CType(formatter.Deserialize(tok), BazaDataSet))
    End Sub

    <Theory>
    <InlineData(GetType(BazaDataSet))>
    <InlineData(GetType(BazaDataSet.tblKupciDataTable))>
    Public Sub WebServiceSchemaImportsSetNamespace(tip As Type)
        Dim schemas As New Xml.Serialization.XmlSchemas()
        Dim exporter As New Xml.Serialization.XmlSchemaExporter(schemas)
        ' Mapping the type through the reflection importer and schema exporter, as web-service
        ' tooling does, must emit an import of the set's own schema namespace.
        exporter.ExportTypeMapping(New Xml.Serialization.XmlReflectionImporter().ImportTypeMapping(tip))
        Dim pisac As New IO.StringWriter()
        For Each schema As Xml.Schema.XmlSchema In schemas
            schema.Write(pisac)
        Next
        Dim tekst As String = pisac.ToString()
        Assert.Contains("<xs:import namespace=""http://tempuri.org/BazaDataSet.xsd"" />", tekst)
        ' Only the table type's schema pins the element name with a fixed attribute.
        Assert.Equal(tip Is GetType(BazaDataSet.tblKupciDataTable), tekst.Contains("fixed=""tblKupciDataTable"""))
    End Sub
End Class
