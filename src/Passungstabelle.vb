''' <summary>
''' Schreibt beim Neuaufbau einer Zeichnung auf jedes Blatt die Passungstabelle: eine Zeile je Maß und Passung,
''' gestaltet nach Setup.xml
''' </summary>
Public Class Passungstabelle
    ' Die Spalten, wie Setup.xml sie nennt (TabSpalte…, BreiteSpalte…, Übersetzung)
    Private Shared ReadOnly SpaltenNamen As String() = {"Maß", "Passung", "MaßePassung", "Toleranz", "Abmaß", "AbmaßToleranzMitte", "VorbearbeitungsAbmaße", "VorbearbeitungsToleranzMitte", "Anzahl", "Zone"}
    ''' <summary>
    ''' The order must match swBOMConfigurationAnchorType_e: index plus one is the anchor type, so
    ''' "ObenRechts" gives 2 (TopRight); an unknown name gives IndexOf -1 and so 0.
    ''' </summary>
    Private Shared ReadOnly Anker As String() = {"ObenLinks", "ObenRechts", "UntenLinks", "UntenRechts"}
    ''' <summary>
    ''' The annotation name marks the table this class writes, so LöscheTabelle deletes only that
    ''' table before a new one is placed.
    ''' </summary>
    Private Const TabellenName As String = "Passungstabelle"

    Private swApp As SldWorks
    Private ReadOnly Setup As New Data
    ''' <summary>
    ''' Set by LeseSetup; every rounded figure uses it, and Math.Round throws unless it lies between
    ''' 0 and 15.
    ''' </summary>
    Private Nachkommastellen As Integer
    ''' <summary>
    ''' A machining allowance in millimetres, the same unit as the deviations that NeueZeile
    ''' computes.
    ''' </summary>
    Private Zugabe As Decimal

    ''' <summary>
    ''' Setup is read first; then, per sheet: choose the format, resolve the header language,
    ''' collect the rows, delete the old table, and write a new one only when there are rows, so a
    ''' sheet without fits is left with no table.
    ''' </summary>
    Public Sub Main(ByVal swApp As SldWorks, ByVal model As ModelDoc2)
        Me.swApp = swApp
        If Not LeseSetup() Then Return
        Dim zeichnung As DrawingDoc = CType(model, DrawingDoc)
        For Each blattName As String In zeichnung.GetSheetNames()
            Dim blatt As Sheet = zeichnung.Sheet(blattName)
            Dim format As DataRow = WähleFormat(blatt)
            ' Each format is expected to hold one Tabelle row with one TabellenAttribute row; only
            ' the first of each is used.
            Dim attribute As DataRow = format.GetChildRows("Format_Tabelle")(0).GetChildRows("Tabelle_TabellenAttribute")(0)
            Dim titel As Dictionary(Of String, String) = Überschriften(attribute("HeaderLanguage").ToString())
            If titel Is Nothing Then
                Warne("HeaderLanguage """ & attribute("HeaderLanguage").ToString() & """ ist weder eine Sprache noch eine Sprachkombination.")
                ' Only this sheet is skipped, and its old table stays because LöscheTabelle is not
                ' reached.
                Continue For
            End If
            Dim zeilen As List(Of Passungstabelle_Zeile) = SammleZeilen(blatt)
            ' The old table is removed on every rebuild, even when no rows follow, so tables never
            ' stack up.
            LöscheTabelle(model, blatt)
            If zeilen.Count > 0 Then SchreibeTabelle(zeichnung, blatt, format, attribute, titel, zeilen)
        Next
    End Sub

    Private Sub Warne(ByVal text As String)
        swApp.SendMsgToUser2("Passungstabelle, Setup.xml: " & text, swMessageBoxIcon_e.swMbWarning, swMessageBoxBtn_e.swMbOk)
    End Sub

    ''' <summary>
    ''' Liest Setup.xml neben dem Add-In, sonst die eingebaute, geprüft gegen das Schema
    ''' </summary>
    Private Function LeseSetup() As Boolean
        ' Setup.xml is looked for in the add-in assembly's folder; if it is missing, the embedded
        ' resource is read instead, and both are validated against the same embedded schema.
        Dim datei As String = Path.Combine(Path.GetDirectoryName(GetType(Passungstabelle).Assembly.Location), "Setup.xml")
        Dim einstellungen As New XmlReaderSettings With {.ValidationType = ValidationType.Schema}
        ' With Nothing as the namespace, the schema's own target namespace is used.
        einstellungen.Schemas.Add(Nothing, XmlReader.Create(New StringReader(My.Resources.Setup_Schema)))
        Try
            Using leser As XmlReader = XmlReader.Create(New StringReader(If(File.Exists(datei), File.ReadAllText(datei), My.Resources.Setup)), einstellungen)
                Setup.ReadXml(leser)
            End Using
        Catch ex As Exception When TypeOf ex Is XmlException OrElse TypeOf ex Is XmlSchemaException
            Warne(ex.Message)
            Return False
        End Try
        Dim generell As DataRow = Setup.GenerelleAttribute(0)
        ' Val reads the leading number with "." as the decimal separator whatever the culture, and
        ' gives 0 for empty or non-numeric text.
        Nachkommastellen = CInt(Val(generell("Nachkommastellen").ToString()))
        Zugabe = CDec(Val(generell("Vorbearbeitungszugabe").ToString()))
        Return True
    End Function

    ''' <summary>
    ''' Das Format, dessen Name das Blattformat des Blatts trägt, sonst das erste
    ''' </summary>
    Private Function WähleFormat(ByVal blatt As Sheet) As DataRow
        ' Backslashes become slashes so that only the file name is left on any platform:
        ' "C:\Formate\A3.slddrt" gives "A3", which is compared with each FormatAttribute Name,
        ' ignoring case.
        Dim blattformat As String = Path.GetFileNameWithoutExtension(blatt.GetTemplateName().Replace("\"c, "/"c))
        For Each format As DataRow In Setup.FormatAttribute
            ' The match is a FormatAttribute row, so its parent Format row is returned.
            If String.Equals(format("Name").ToString(), blattformat, StringComparison.OrdinalIgnoreCase) Then Return format.GetParentRow("Format_FormatAttribute")
        Next
        ' Setup must hold at least one Format for this fallback.
        Return Setup.Format(0)
    End Function

    ''' <summary>
    ''' Die Überschrift jeder Spalte in einer Sprache oder, zweizeilig, in einer Sprachkombination; Nothing, wenn es keine von beiden gibt
    ''' </summary>
    Private Function Überschriften(ByVal sprache As String) As Dictionary(Of String, String)
        Dim sprachen As String() = {sprache}
        ' A language takes precedence over a combination of the same name.
        If Not Setup.Sprache.Any(Function(s) s("Name").ToString() = sprache) Then
            Dim kombination As DataRow = Setup.Sprachkombination.FirstOrDefault(Function(k) k("Name").ToString() = sprache)
            If kombination Is Nothing Then Return Nothing
            sprachen = {kombination("Sprache1").ToString(), kombination("Sprache2").ToString()}
        End If
        ' Each column maps to its text in every chosen language, joined by vbLf, so a combination
        ' gives a two-line header. A missing translation yields Nothing, which String.Join treats
        ' as an empty string.
        Return SpaltenNamen.ToDictionary(Function(spalte) spalte, Function(spalte) String.Join(vbLf, sprachen.Select(
            Function(s) Setup.Übersetzung.Where(Function(ü) ü("Spalte").ToString() = spalte AndAlso ü("Sprache").ToString() = s).Select(Function(ü) ü("Text").ToString()).FirstOrDefault())))
    End Function

    ''' <summary>
    ''' Eine Zeile je Maß mit Passung auf dem Blatt; gleiche Zeilen werden gezählt und ihre Zonen gesammelt
    ''' </summary>
    Private Function SammleZeilen(ByVal blatt As Sheet) As List(Of Passungstabelle_Zeile)
        Dim zeilen As New List(Of Passungstabelle_Zeile)
        For Each ansicht As View In blatt.GetViews()
            For Each bemaßung As DisplayDimension In ansicht.GetDisplayDimensions()
                ' Only the three fit types produce a row; all other dimensions are skipped.
                Select Case bemaßung.GetDimension2(0).Tolerance.Type
                    Case swTolType_e.swTolFIT, swTolType_e.swTolFITWITHTOL, swTolType_e.swTolFITTOLONLY
                        Dim zeile As Passungstabelle_Zeile = NeueZeile(bemaßung)
                        Dim position As Double() = bemaßung.GetAnnotation().GetPosition()
                        Dim zone As String = blatt.GetDrawingZone(position(0), position(1))
                        ' Duplicates are found through Passungstabelle_Zeile's equality, and the
                        ' new row has no Anzahl or Zone yet when it is compared.
                        Dim i As Integer = zeilen.IndexOf(zeile)
                        If i < 0 Then
                            zeile.Zeile("Anzahl") = "1"
                            zeile.Zeile("Zone") = zone
                            zeilen.Add(zeile)
                        Else
                            Dim gleiche As Dictionary(Of String, String) = zeilen(i).Zeile
                            gleiche("Anzahl") = (CInt(gleiche("Anzahl")) + 1).ToString()
                            ' The zone list stays free of repeats: two equal dimensions in "B3"
                            ' give Anzahl "2" and Zone "B3", and a third in "C1" makes it "B3,
                            ' C1".
                            If Not gleiche("Zone").Split({", "}, StringSplitOptions.None).Contains(zone) Then gleiche("Zone") &= ", " & zone
                        End If
                End Select
            Next
        Next
        ' The order comes from Passungstabelle_Zeile's own comparison.
        zeilen.Sort()
        Return zeilen
    End Function

    Private Function NeueZeile(ByVal bemaßung As DisplayDimension) As Passungstabelle_Zeile
        Dim maß As Dimension = bemaßung.GetDimension2(0)
        Dim toleranz As DimensionTolerance = maß.Tolerance
        Dim bohrung As String = toleranz.GetHoleFitValue()
        Dim welle As String = toleranz.GetShaftFitValue()
        ' Both fit values give "H7/g6"; if only one is set, concatenation leaves just that one,
        ' such as "H7".
        Dim passung As String = If(bohrung <> "" AndAlso welle <> "", bohrung & "/" & welle, bohrung & welle)
        ' Dezimal gerechnet, damit gleiche Toleranzen in jeder Spalte gleich gerundet werden
        Dim o As Decimal = CDec(toleranz.GetMaxValue()) * 1000
        Dim u As Decimal = CDec(toleranz.GetMinValue()) * 1000
        ' Vorbearbeitet wird eine Bohrung (Passung groß geschrieben) kleiner, eine Welle größer
        Dim z As Decimal = If(Char.IsUpper(passung, 0), -Zugabe, Zugabe)
        Dim zeile As New Passungstabelle_Zeile With {.Prefix = bemaßung.GetText(swDimensionTextParts_e.swDimensionTextPrefix).Replace("<MOD-DIAM>", "Ø")}
        ' SystemValue is in metres, so 0.02 gives "20"; this Double rounding is to even, unlike
        ' the away-from-zero rounding in Zahl.
        zeile.Zeile("Maß") = Math.Round(maß.SystemValue * 1000, Nachkommastellen).ToString()
        zeile.Zeile("Passung") = passung
        ' For example, the prefix "Ø", the size "20" and the fit "H7" give "Ø20 H7".
        zeile.Zeile("MaßePassung") = zeile.Prefix & zeile.Zeile("Maß") & " " & passung
        ' The tolerance width: with o 0.021 and u 0 and three decimals, it is "0.021".
        zeile.Zeile("Toleranz") = Zahl(o - u)
        zeile.Zeile("Abmaß") = Abmaße(o, u)
        zeile.Zeile("AbmaßToleranzMitte") = ToleranzMitte(o, u)
        zeile.Zeile("VorbearbeitungsAbmaße") = Abmaße(o + z, u + z)
        zeile.Zeile("VorbearbeitungsToleranzMitte") = ToleranzMitte(o + z, u + z)
        Return zeile
    End Function

    Private Function Zahl(ByVal wert As Decimal) As String
        ' Rounds half away from zero and pads to the fixed number of decimals: 0.0105 with three
        ' decimals gives "0.011", and 0 gives "0.000".
        Return Math.Round(wert, Nachkommastellen, MidpointRounding.AwayFromZero).ToString("F" & Nachkommastellen)
    End Function

    Private Function MitVorzeichen(ByVal wert As Decimal) As String
        ' The "+" depends on the rounded value, so 0.0004 with three decimals prints "0.000"
        ' rather than "+0.000"; negatives get their "-" from Zahl.
        Return If(Math.Round(wert, Nachkommastellen, MidpointRounding.AwayFromZero) > 0, "+", "") & Zahl(wert)
    End Function

    Private Function Abmaße(ByVal o As Decimal, ByVal u As Decimal) As String
        ' With o 0.025 and u 0 and three decimals, this gives "+0.025 / 0.000".
        Return MitVorzeichen(o) & " / " & MitVorzeichen(u)
    End Function

    Private Function ToleranzMitte(ByVal o As Decimal, ByVal u As Decimal) As String
        ' The midpoint and half-width of the tolerance: o 0.025 and u 0 give a midpoint of 0.0125,
        ' rounded away from zero, so "+0.013 ±0.013".
        Return MitVorzeichen((o + u) / 2) & " ±" & Zahl((o - u) / 2)
    End Function

    Private Sub LöscheTabelle(ByVal model As ModelDoc2, ByVal blatt As Sheet)
        For Each tabelle As TableAnnotation In blatt.GetTableAnnotations()
            Dim annotation As Annotation = tabelle.GetAnnotation()
            If annotation.GetName() = TabellenName Then
                ' AppendFlag False clears any earlier selection, so EditDelete removes only this
                ' table; every table with this name on the sheet is deleted.
                annotation.Select3(False, Nothing)
                model.EditDelete()
            End If
        Next
    End Sub

    Private Sub SchreibeTabelle(ByVal zeichnung As DrawingDoc, ByVal blatt As Sheet, ByVal format As DataRow, ByVal attribute As DataRow, ByVal titel As Dictionary(Of String, String), ByVal zeilen As List(Of Passungstabelle_Zeile))
        Dim ort As DataRow = format.GetChildRows("Format_FormatAttribute")(0)
        ' Gezeigt werden die Spalten mit einem Platz (TabSpalte…), in dessen Reihenfolge; leer oder 0: nicht gezeigt
        Dim spalten As String() = SpaltenNamen.Where(Function(s) Val(attribute("TabSpalte" & s).ToString()) > 0).OrderBy(Function(s) Val(attribute("TabSpalte" & s).ToString())).ToArray()
        Dim oben As Boolean = attribute("HeaderOben").ToString() = "True"
        ' If both flags are set, the top header wins.
        Dim unten As Boolean = Not oben AndAlso attribute("HeaderUnten").ToString() = "True"
        Dim kopf As Integer = If(oben OrElse unten, 1, 0)
        ' A bottom header follows the data rows; this index matters only when kopf is 1.
        Dim kopfZeile As Integer = If(oben, 0, zeilen.Count)
        ' InsertTableAnnotation2 places the table on the active sheet, so this sheet must be
        ' activated first.
        zeichnung.ActivateSheet(blatt.GetName())
        ' X and Y in Setup are in millimetres and are converted to metres; the row count is the
        ' data rows plus one for a header.
        Dim tabelle As TableAnnotation = zeichnung.InsertTableAnnotation2(False, Val(ort("X").ToString()) / 1000, Val(ort("Y").ToString()) / 1000, Array.IndexOf(Anker, ort("Anker").ToString()) + 1, "", zeilen.Count + kopf, spalten.Length)
        ' The name lets LöscheTabelle find this table on the next rebuild.
        tabelle.GetAnnotation().SetName(TabellenName)
        tabelle.SetHeader(If(oben, swTableHeaderPosition_e.swTableHeader_Top, If(unten, swTableHeaderPosition_e.swTableHeader_Bottom, swTableHeaderPosition_e.swTableHeader_None)), kopf)
        For spalte As Integer = 0 To spalten.Length - 1
            If kopf = 1 Then tabelle.Text(kopfZeile, spalte) = titel(spalten(spalte))
            For i As Integer = 0 To zeilen.Count - 1
                ' Under a top header, data rows shift down by one; the Maß column gets the prefix
                ' put in front, for example "Ø" and "20".
                tabelle.Text(If(oben, i + 1, i), spalte) = If(spalten(spalte) = "Maß", zeilen(i).Prefix, "") & zeilen(i).Zeile(spalten(spalte))
            Next
            ' Widths in Setup are in millimetres; with automatic widths, the widths are left
            ' unset.
            If attribute("SpaltenBreiteAutomatisch").ToString() <> "True" Then tabelle.SetColumnWidth(spalte, Val(attribute("BreiteSpalte" & spalten(spalte)).ToString()) / 1000, 0)
        Next
        For zeile As Integer = 0 To tabelle.RowCount - 1
            ' The header row takes the …KopfZeile attributes and every other row the …Zeile ones.
            SetzeTextformat(tabelle, zeile, attribute, If(kopf = 1 AndAlso zeile = kopfZeile, "KopfZeile", "Zeile"))
        Next
        For Each linienart As DataRow In Setup.Linienart
            ' Linienart maps a name to a numeric weight; a name without a match leaves the weight
            ' as it was.
            If linienart("Name").ToString() = attribute("RasterStrichStärke").ToString() Then tabelle.GridLineWeight = CInt(linienart("Wert"))
            If linienart("Name").ToString() = attribute("RahmenStrichStärke").ToString() Then tabelle.BorderLineWeight = CInt(linienart("Wert"))
        Next
        ' SolidWorks färbt nur die ganze Tabelle, keine einzelne Zelle
        If attribute("FarbeZeile").ToString() <> "" Then tabelle.GetAnnotation().Color = ColorTranslator.ToWin32(ColorTranslator.FromHtml(attribute("FarbeZeile").ToString()))
    End Sub

    ''' <summary>
    ''' Setzt Schrift, Höhe (mm) und Auszeichnung einer Tabellenzeile aus den Attributen …Zeile oder …KopfZeile
    ''' </summary>
    Private Sub SetzeTextformat(ByVal tabelle As TableAnnotation, ByVal zeile As Integer, ByVal attribute As DataRow, ByVal art As String)
        For spalte As Integer = 0 To tabelle.ColumnCount - 1
            ' Starting from the cell's current format keeps font and height when their attributes
            ' are empty. The four style flags are always overwritten, and anything but "True"
            ' turns them off.
            Dim format As TextFormat = tabelle.GetCellTextFormat(zeile, spalte)
            If attribute("Schriftart" & art).ToString() <> "" Then format.TypeFaceName = attribute("Schriftart" & art).ToString()
            ' "3.5" (mm) becomes a character height of 0.0035 m.
            If attribute("Texthöhe" & art).ToString() <> "" Then format.CharHeight = Val(attribute("Texthöhe" & art).ToString()) / 1000
            format.Bold = attribute("Fett" & art).ToString() = "True"
            format.Italic = attribute("Kursiv" & art).ToString() = "True"
            format.Underline = attribute("Unterstrichen" & art).ToString() = "True"
            format.Strikeout = attribute("Durchgestrichen" & art).ToString() = "True"
            ' UseDoc False applies the given format instead of the document default.
            tabelle.SetCellTextFormat(zeile, spalte, False, format)
        Next
    End Sub
End Class
