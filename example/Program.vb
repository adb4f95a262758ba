''' <summary>
''' Builds a typed data set with two customers and fetches one by key. It then saves the set, schema
''' included, to an XML file in the temp folder, loads it into a new set and prints each row.
''' </summary>
Module Program
    Sub Main()
        Dim baza As New BazaDataSet()
        baza.tblKupci.AddtblKupciRow("Ana", "Horvat", "Ilica 1, Zagreb", New Date(2024, 3, 1), 1250.5D)
        baza.tblKupci.AddtblKupciRow("Marko", "Kovač", "Riva 5, Split", New Date(2024, 5, 20), 830D)
        ' IDs are assigned from 0 in insertion order, so ID 1 is the second row added.
        Dim kupac As BazaDataSet.tblKupciRow = baza.tblKupci.FindByID(1)
        Console.WriteLine("Found ID 1: {0} {1}", kupac.Ime, kupac.Prezime)

        Dim datoteka As String = IO.Path.Combine(IO.Path.GetTempPath(), "BazaDataSet.xml")
        baza.WriteXml(datoteka, XmlWriteMode.WriteSchema)
        Dim procitano As New BazaDataSet()
        procitano.ReadXml(datoteka)
        Console.WriteLine("Read back from {0}:", datoteka)
        For Each red As BazaDataSet.tblKupciRow In procitano.tblKupci
            Console.WriteLine("{0}: {1} {2}, {3}, {4:yyyy-MM-dd}, {5}", red.ID, red.Ime, red.Prezime, red.Adresa, red.Datum, red.Iznos)
        Next
    End Sub
End Module
