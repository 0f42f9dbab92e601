''' <summary>
''' Casts a model to a drawing to receive its events, and after each rebuild runs
''' Passungstabelle.Main with the stored application and document; Init must run first to set those
''' fields.
''' </summary>
Public Class DrawingEventHandler
    Inherits DocumentEventHandler
    Dim WithEvents IDrawing As SolidWorks.Interop.sldworks.DrawingDoc

    Public Overrides Function Init(ByVal sw As SolidWorks.Interop.sldworks.SldWorks, addin As SwAddin, ByVal model As SolidWorks.Interop.sldworks.ModelDoc2) As Boolean
        userAddin = addin
        IDrawing = CType(model, SolidWorks.Interop.sldworks.DrawingDoc)
        iDocument = model
        iSwApp = sw
    End Function

    Public Function DrawingDoc_DestroyNotify() As Integer Handles IDrawing.DestroyNotify
        DetachEventHandlers()
    End Function

    Public Function DrawingDoc_RegenPostNotify() As Integer Handles IDrawing.RegenPostNotify
        ' A new instance is made on every rebuild, so nothing carries over between runs.
        Dim Instance As New Passungstabelle
        Instance.Main(iSwApp, iDocument)
        Return 0
    End Function

    Public Overrides Sub DetachEventHandlers()
        ' Clearing the WithEvents field drops its Handles subscriptions.
        IDrawing = Nothing
        MyBase.DetachEventHandlers()
    End Sub
End Class
