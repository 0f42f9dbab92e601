''' <summary>
''' Reads the built-in Setup resource into the Data dataset, validating it against the built-in
''' schema, then follows the dataset's relations from the single Format row to check a few known
''' values.
''' </summary>
Public Class DataTests
    <Fact>
    Sub DasEingebauteSetupIstGültigUndSeineTabellenSindVerknüpft()
        Dim einstellungen As New XmlReaderSettings With {.ValidationType = ValidationType.Schema}
        einstellungen.Schemas.Add(Nothing, XmlReader.Create(New StringReader(My.Resources.Setup_Schema)))
        Dim setup As New Data
        ' With ValidationType.Schema, any schema violation throws here, so a broken resource fails
        ' before the asserts.
        setup.ReadXml(XmlReader.Create(New StringReader(My.Resources.Setup), einstellungen))
        Dim format As System.Data.DataRow = setup.Format.Single()
        Assert.Equal("Standard", format.GetChildRows("Format_FormatAttribute").Single()("Name"))
        Assert.Equal("1", format.GetChildRows("Format_Tabelle").Single().GetChildRows("Tabelle_TabellenAttribute").Single()("TabSpalteMaß"))
        Assert.Equal("Englisch", setup.Sprachkombination.Single()("Sprache2"))
        Assert.Equal(20, setup.Übersetzung.Count)
    End Sub
End Class
