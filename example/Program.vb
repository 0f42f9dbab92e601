''' <summary>
''' Spielt den Teil von SolidWorks: lädt das Add-In, öffnet jede genannte Zeichnung, baut sie neu auf,
''' zeigt die Passungstabelle jedes Blatts, schließt die Zeichnung und trennt das Add-In
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim swApp As New SldWorks
        Dim addin As New SwAddin
        ' Connecting first matters: ConnectToSW subscribes to DocumentLoadNotify2, so each
        ' OpenDoc6 below rescans the open documents and gives the new drawing its handler before
        ' it is rebuilt.
        addin.ConnectToSW(swApp, 1)
        For Each datei As String In args
            Dim zeichnung As DrawingDoc = swApp.OpenDoc6(datei, swDocumentTypes_e.swDocDRAWING, 0, "", 0, 0)
            ' The rebuild comes before the sheets are read, so the tables printed below are the
            ' ones on the sheets after the drawing's RegenPostNotify has been handled.
            zeichnung.ForceRebuild3(False)
            For Each name As String In zeichnung.GetSheetNames()
                Console.WriteLine("== " & zeichnung.GetTitle() & ", " & name)
                For Each tabelle As TableAnnotation In zeichnung.Sheet(name).GetTableAnnotations()
                    Zeige(tabelle)
                Next
            Next
            ' Closing by title removes the drawing from the documents that the add-in scans on
            ' later loads.
            swApp.CloseDoc(zeichnung.GetTitle())
        Next
        ' Each handler still registered is detached before the add-in lets go of SldWorks.
        addin.DisconnectFromSW()
    End Sub

    Sub Zeige(ByVal tabelle As TableAnnotation)
        ' The same index range serves for every row's cells and for the column widths.
        Dim spalten = Enumerable.Range(0, tabelle.ColumnCount)
        For Each zeile As Integer In Enumerable.Range(0, tabelle.RowCount)
            ' Cells can hold two lines (a header in a language combination is joined with vbLf),
            ' so line breaks print as " / " to keep one table row per console line.
            Console.WriteLine(String.Join(" | ", spalten.Select(Function(s) tabelle.Text(zeile, s).Replace(vbLf, " / "))))
        Next
        Dim kopf As swTableHeaderPosition_e = tabelle.GetHeaderStyle()
        Dim annotation As Annotation = tabelle.GetAnnotation()
        Dim ort As Double() = annotation.GetPosition()
        ' The anchor number is cast to the enum so its name is printed; the position comes in
        ' metres and Mm turns it into millimetres.
        Console.WriteLine("Kopfzeile: " & kopf.ToString() & "; Anker: " & CType(tabelle.AnchorType, swBOMConfigurationAnchorType_e).ToString() & " bei " & Mm(ort(0)) & " / " & Mm(ort(1)) & " mm")
        Console.WriteLine("Spaltenbreiten (mm): " & String.Join(", ", spalten.Select(Function(s) Mm(tabelle.GetColumnWidth(s)))))
        Console.WriteLine("Strichstärke Rahmen: " & tabelle.BorderLineWeight & "; Raster: " & tabelle.GridLineWeight & "; Farbe: " & annotation.Color)
        ' A top header is row 0 and a bottom header is the last row; only column 0 is shown
        ' because SetzeTextformat gives every cell of a row the same format.
        If kopf <> swTableHeaderPosition_e.swTableHeader_None Then Zeige("Kopfzeile", tabelle.GetCellTextFormat(If(kopf = swTableHeaderPosition_e.swTableHeader_Top, 0, tabelle.RowCount - 1), 0))
        ' The first data row is row 1 under a top header, otherwise row 0.
        Zeige("Zeile", tabelle.GetCellTextFormat(If(kopf = swTableHeaderPosition_e.swTableHeader_Top, 1, 0), 0))
    End Sub

    Sub Zeige(ByVal art As String, ByVal format As TextFormat)
        Console.WriteLine("Textformat " & art & ": " & format.TypeFaceName & " " & Mm(format.CharHeight) & " mm" & If(format.Bold, " fett", "") & If(format.Italic, " kursiv", "") & If(format.Underline, " unterstrichen", "") & If(format.Strikeout, " durchgestrichen", ""))
    End Sub

    Function Mm(ByVal meter As Double) As String
        ' Metres to millimetres with at most three decimals and no trailing zeros: 0.0035 gives
        ' "3.5" and 0.02 gives "20", with the current culture's decimal separator.
        Return (meter * 1000).ToString("0.###")
    End Function
End Module
