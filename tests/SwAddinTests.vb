''' <summary>
''' Checks the add-in inside a SolidWorks session. Drawings opened before or after connecting get
''' their table on rebuild. Closed drawings and a disconnected add-in leave rebuilds unchanged.
''' Registration writes its registry keys and unregistration removes them.
''' </summary>
Public Class SwAddinTests
    <Fact>
    Sub JedeZeichnungSchreibtBeimNeuaufbauIhreTabelle()
        Dim swApp As New SldWorks
        Dim vorher As DrawingDoc = Öffne(swApp, Beispiel)
        Call New SwAddin().ConnectToSW(swApp, 1)
        ' A part opened in between must not stop later drawings from being handled.
        swApp.OpenDoc6("Teil.sldprt", swDocumentTypes_e.swDocPART, 0, "", 0, 0)
        Dim nachher As DrawingDoc = Öffne(swApp, Beispiel)
        vorher.ForceRebuild3(False)
        nachher.ForceRebuild3(False)
        Assert.Single(Tabellen(vorher, "Blatt1"))
        Assert.Single(Tabellen(nachher, "Blatt1"))
    End Sub

    <Fact>
    Sub NachSchließenUndTrennenÄndertEinNeuaufbauNichts()
        Dim swApp As New SldWorks
        Dim addin As New SwAddin
        addin.ConnectToSW(swApp, 1)
        Dim geschlossen As DrawingDoc = Öffne(swApp, Beispiel)
        Dim getrennt As DrawingDoc = Öffne(swApp, Beispiel)
        ' Once the drawing is closed by its title, the add-in must ignore it; getrennt is ignored
        ' only after disconnecting.
        swApp.CloseDoc(geschlossen.GetTitle())
        geschlossen.ForceRebuild3(False)
        Assert.Empty(Tabellen(geschlossen, "Blatt1"))
        addin.DisconnectFromSW()
        getrennt.ForceRebuild3(False)
        Assert.Empty(Tabellen(getrennt, "Blatt1"))
    End Sub

    <Fact>
    Sub RegistrierenSchreibtDieSchlüsselUndAbmeldenEntferntSie()
        ' Both paths are built from the class GUID, one under LocalMachine and one under
        ' CurrentUser.
        Dim addins As String = "SOFTWARE\SolidWorks\Addins\{" & GetType(SwAddin).GUID.ToString() & "}"
        Dim start As String = "Software\SolidWorks\AddInsStartup\{" & GetType(SwAddin).GUID.ToString() & "}"
        SwAddin.RegisterFunction(GetType(SwAddin))
        Using schlüssel As RegistryKey = Registry.LocalMachine.OpenSubKey(addins)
            Assert.Equal(1, schlüssel.GetValue(Nothing))
            Assert.Equal("Passungstabellen", schlüssel.GetValue("Title"))
        End Using
        Using schlüssel As RegistryKey = Registry.CurrentUser.OpenSubKey(start)
            Assert.Equal(1, schlüssel.GetValue(Nothing))
        End Using
        SwAddin.UnregisterFunction(GetType(SwAddin))
        ' OpenSubKey returns Nothing for a missing key, so these asserts prove both keys were
        ' deleted.
        Assert.Null(Registry.LocalMachine.OpenSubKey(addins))
        Assert.Null(Registry.CurrentUser.OpenSubKey(start))
    End Sub
End Class
