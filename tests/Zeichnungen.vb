' Die Tests schreiben Setup.xml neben das Add-In; sie laufen deshalb nacheinander.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Zeichnungen für die Tests: SolidWorks (der Platzhalter) mit verbundenem Add-In
''' </summary>
Module Zeichnungen
    ' Setup.xml neben dem Add-In ersetzt die eingebaute
    ReadOnly SetupDatei As String = Path.Combine(Path.GetDirectoryName(GetType(SwAddin).Assembly.Location), "Setup.xml")

    ' Zwei gleiche Bohrungspassungen in zwei Zonen, eine Wellenpassung, ein Maß ohne Passung; Blatt2 ohne Passung
    Friend ReadOnly Beispiel As String() = {"sheet;Blatt1;C:\Vorlagen\Standard.slddrt;420;297;8;6", "view;V1",
        "dim;<MOD-DIAM>;25;;g6;-0.020;-0.007;200;150", "dim;<MOD-DIAM>;10;H7;;0;0.015;120;200", "dim;;50;;;0;0;250;60",
        "view;V2", "dim;<MOD-DIAM>;10;H7;;0;0.015;300;80",
        "sheet;Blatt2;A4.slddrt;210;297;4;6", "view;V3", "dim;;30;;;0;0;100;100"}

    Function Datei(ByVal ParamArray zeilen As String()) As String
        Dim name As String = Path.GetTempFileName()
        File.WriteAllLines(name, zeilen)
        Return name
    End Function

    Function Öffne(ByVal swApp As SldWorks, ByVal ParamArray zeilen As String()) As DrawingDoc
        Return swApp.OpenDoc6(Datei(zeilen), swDocumentTypes_e.swDocDRAWING, 0, "", 0, 0)
    End Function

    Function Verbunden() As SldWorks
        Dim swApp As New SldWorks
        Call New SwAddin().ConnectToSW(swApp, 1)
        Return swApp
    End Function

    Function Tabellen(ByVal zeichnung As DrawingDoc, ByVal blatt As String) As TableAnnotation()
        Return CType(zeichnung.Sheet(blatt).GetTableAnnotations(), Object()).Cast(Of TableAnnotation)().ToArray()
    End Function

    ' Die Zellen einer Tabelle, Zeile für Zeile mit " | " verbunden
    Function Zellen(ByVal tabelle As TableAnnotation) As String()
        Return Enumerable.Range(0, tabelle.RowCount).Select(Function(z) String.Join(" | ", Enumerable.Range(0, tabelle.ColumnCount).Select(Function(s) tabelle.Text(z, s)))).ToArray()
    End Function

    ' Das eingebaute Setup, geändert; Nothing: ohne Setup.xml neben dem Add-In
    Sub MitSetup(ByVal ändere As Action(Of XDocument))
        If ändere Is Nothing Then
            File.Delete(SetupDatei)
        Else
            Dim setup As XDocument = XDocument.Parse(My.Resources.Setup)
            ändere(setup)
            setup.Save(SetupDatei)
        End If
    End Sub
End Module
