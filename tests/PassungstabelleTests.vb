''' <summary>
''' Opens drawings in a newly connected SolidWorks session, rebuilds them and reads back the fit
''' table the add-in writes for each sheet. Before each test, MitSetup either deletes Setup.xml next
''' to the add-in or writes a changed copy there. All tests share that file, so a test that writes
''' one removes it again in Finally.
''' </summary>
Public Class PassungstabelleTests
    Const Kopf As String = "Maß | Passung | Maß und Passung | Toleranz | Abmaße | Toleranzmitte | Vorbearbeitung | Vorbearbeitung Mitte | Anzahl | Zone"

    <Fact>
    Sub GleichePassungenWerdenGezähltUndNachGrößeSortiert()
        MitSetup(Nothing)
        Dim zeichnung As DrawingDoc = Öffne(Verbunden(), Beispiel)
        zeichnung.ForceRebuild3(False)
        ' The two Ø10 H7 dimensions merge into one row with Anzahl 2 and both zones. Rows run by
        ' size, and the 50 without a fit gets no row. Tolerance is upper minus lower: 0.015 − 0 =
        ' 0.015. The centre is their mean, 0.0075, shown rounded as +0.008 ±0.008.
        Assert.Equal({Kopf,
            "Ø10 | H7 | Ø10 H7 | 0.015 | +0.015 / 0.000 | +0.008 ±0.008 | -0.185 / -0.200 | -0.193 ±0.008 | 2 | B3, E6",
            "Ø25 | g6 | Ø25 g6 | 0.013 | -0.007 / -0.020 | -0.014 ±0.007 | +0.193 / +0.180 | +0.187 ±0.007 | 1 | C4"},
            Zellen(Tabellen(zeichnung, "Blatt1").Single()))
        Assert.Empty(Tabellen(zeichnung, "Blatt2"))
    End Sub

    <Fact>
    Sub EinZweiterNeuaufbauErsetztDieTabelle()
        MitSetup(Nothing)
        Dim zeichnung As DrawingDoc = Öffne(Verbunden(), Beispiel)
        zeichnung.ForceRebuild3(False)
        ' A second rebuild must replace the first table, not add another.
        zeichnung.ForceRebuild3(False)
        Assert.Single(Tabellen(zeichnung, "Blatt1"))
    End Sub

    <Fact>
    Sub EinEigenesSetupGestaltetDieTabelle()
        ' Copies the first format as a4, anchored bottom left. Every TabSpalte column is cleared,
        ' so only Zone and Maß remain, in that order, with a bilingual header at the bottom.
        MitSetup(Sub(setup)
                     Dim format As XElement = setup.Root.Element("Formate").Element("Format")
                     Dim a4 As New XElement(format)
                     a4.Element("FormatAttribute").SetAttributeValue("Name", "a4")
                     a4.Element("FormatAttribute").SetAttributeValue("Anker", "UntenLinks")
                     Dim attribute As XElement = a4.Element("Tabelle").Element("TabellenAttribute")
                     For Each spalte As XAttribute In attribute.Attributes().Where(Function(a) a.Name.LocalName.StartsWith("TabSpalte"))
                         spalte.Value = ""
                     Next
                     attribute.SetAttributeValue("TabSpalteZone", "1")
                     attribute.SetAttributeValue("TabSpalteMaß", "2")
                     attribute.SetAttributeValue("BreiteSpalteZone", "12")
                     attribute.SetAttributeValue("HeaderOben", "False")
                     attribute.SetAttributeValue("HeaderUnten", "True")
                     attribute.SetAttributeValue("HeaderLanguage", "Deutsch/Englisch")
                     format.AddAfterSelf(a4)
                 End Sub)
        Try
            ' The expected cells show that the a4 format, not Standard, is applied to this
            ' A4-template sheet; 8 h9 is a shaft fit.
            Dim zeichnung As DrawingDoc = Öffne(Verbunden(), "sheet;Blatt1;C:\Vorlagen\A4.SLDDRT;210;297;4;6", "view;V",
                "dim;<MOD-DIAM>;10;H7;;0;0.015;20;280", "dim;;8;;h9;-0.036;0;190;10")
            zeichnung.ForceRebuild3(False)
            Dim tabelle As TableAnnotation = Tabellen(zeichnung, "Blatt1").Single()
            ' Data rows are sorted so 8 comes before Ø10, and the header is the last row. Each
            ' header cell holds the German text, a line feed, then the English.
            Assert.Equal({"F4 | 8", "A1 | Ø10", "Zone" & vbLf & "Zone | Maß" & vbLf & "Size"}, Zellen(tabelle))
            Assert.Equal(swTableHeaderPosition_e.swTableHeader_Bottom, CType(tabelle.GetHeaderStyle(), swTableHeaderPosition_e))
            Assert.Equal(swBOMConfigurationAnchorType_e.swBOMConfigurationAnchor_BottomLeft, CType(tabelle.AnchorType, swBOMConfigurationAnchorType_e))
            ' BreiteSpalteZone 12 comes back as 0.012, a factor of 1000, compared to 6 decimals.
            Assert.Equal(0.012, tabelle.GetColumnWidth(0), 6)
            Assert.True(tabelle.GetCellTextFormat(2, 0).Bold)
            Assert.False(tabelle.GetCellTextFormat(0, 0).Bold)
        Finally
            ' Runs even when an assert fails, so later tests see the built-in setup.
            MitSetup(Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Both cases must be reported instead of applied: an extra attribute Unbekannt, or
    ''' HeaderLanguage set to Klingonisch.
    ''' </summary>
    <Theory>
    <InlineData("Unbekannt", "1")>
    <InlineData("HeaderLanguage", "Klingonisch")>
    Sub EinFehlerImSetupWirdGemeldetUndÄndertKeineTabelle(ByVal name As String, ByVal wert As String)
        MitSetup(Nothing)
        Dim zeichnung As DrawingDoc = Öffne(Verbunden(), Beispiel)
        zeichnung.ForceRebuild3(False)
        Dim vorher As TableAnnotation = Tabellen(zeichnung, "Blatt1").Single()
        MitSetup(Sub(setup) setup.Root.Element("Formate").Element("Format").Element("Tabelle").Element("TabellenAttribute").SetAttributeValue(name, wert))
        Dim konsole As TextWriter = Console.Out
        Dim meldung As New StringWriter
        ' The error is expected on the console, so output is captured here and restored in
        ' Finally.
        Console.SetOut(meldung)
        Try
            zeichnung.ForceRebuild3(False)
        Finally
            Console.SetOut(konsole)
            MitSetup(Nothing)
        End Try
        Assert.Contains("Setup.xml", meldung.ToString())
        ' Assert.Same proves the faulty setup left the previous table object in place. A normal
        ' rebuild replaces it instead.
        Assert.Same(vorher, Tabellen(zeichnung, "Blatt1").Single())
    End Sub
End Class
