''' <summary>
''' Basisklasse der Ereignisbehandlung eines Dokuments
''' </summary>
Public MustInherit Class DocumentEventHandler
    Protected iDocument As ModelDoc2
    Protected iSwApp As SldWorks
    Protected userAddin As SwAddin

    Public MustOverride Function Init(ByVal sw As SldWorks, addin As SwAddin, ByVal model As ModelDoc2) As Boolean

    ''' <summary>
    ''' Meldet das Dokument beim Add-In ab
    ''' </summary>
    Public Overridable Sub DetachEventHandlers()
        userAddin.DetachModelEventHandler(iDocument)
    End Sub
End Class
