''' <summary>
''' Das Add-In, das SolidWorks erzeugt: jede Zeichnung bekommt einen DrawingEventHandler
''' </summary>
<Guid("5C0E2D1A-8B47-4F3E-9D6A-2E7B1C4F9A30"), ComVisible(True)>
Public Class SwAddin
    Implements ISwAddin

    ''' <summary>
    ''' WithEvents lets the Handles clause below subscribe to the application's events; setting it
    ''' to Nothing in DisconnectFromSW unsubscribes.
    ''' </summary>
    Dim WithEvents iSwApp As SldWorks
    ''' <summary>
    ''' Maps each drawing's ModelDoc2 to its handler; the key check keeps a drawing from getting a
    ''' second handler.
    ''' </summary>
    Dim openDocs As New Hashtable

    Public Function ConnectToSW(ByVal ThisSW As Object, ByVal Cookie As Integer) As Boolean Implements ISwAddin.ConnectToSW
        iSwApp = CType(ThisSW, SldWorks)
        ' Drawings already open at connect time get their handlers here.
        AttachEventsToAllDocuments()
        Return True
    End Function

    Public Function DisconnectFromSW() As Boolean Implements ISwAddin.DisconnectFromSW
        ' The values are copied first because each DetachEventHandlers calls
        ' DetachModelEventHandler, which removes from openDocs, and a Hashtable cannot change
        ' while it is being enumerated.
        For Each handler As DocumentEventHandler In New ArrayList(openDocs.Values)
            handler.DetachEventHandlers()
        Next
        iSwApp = Nothing
        Return True
    End Function

    Function SldWorks_DocumentLoadNotify2(ByVal docTitle As String, ByVal docPath As String) As Integer Handles iSwApp.DocumentLoadNotify2
        ' Every load rescans all open documents rather than just the one loaded; the key check in
        ' AttachEventsToAllDocuments skips those already handled.
        AttachEventsToAllDocuments()
        Return 0
    End Function

    Sub AttachEventsToAllDocuments()
        Dim model As ModelDoc2 = iSwApp.GetFirstDocument()
        While model IsNot Nothing
            ' Only drawings get a handler; parts and assemblies are passed over.
            If model.GetType() = swDocumentTypes_e.swDocDRAWING AndAlso Not openDocs.Contains(model) Then
                Dim handler As New DrawingEventHandler
                handler.Init(iSwApp, Me, model)
                openDocs.Add(model, handler)
            End If
            model = model.GetNext()
        End While
    End Sub

    Public Sub DetachModelEventHandler(ByVal model As ModelDoc2)
        openDocs.Remove(model)
    End Sub

    <ComRegisterFunction()>
    Public Shared Sub RegisterFunction(ByVal t As Type)
        ' The GUID attribute on this class supplies t.GUID, so the keys are named after the
        ' add-in's class ID.
        Using addinKey As RegistryKey = Registry.LocalMachine.CreateSubKey("SOFTWARE\SolidWorks\Addins\{" & t.GUID.ToString() & "}")
            addinKey.SetValue(Nothing, 1)
            addinKey.SetValue("Description", "Schreibt die Passungstabelle auf jedes Blatt einer Zeichnung")
            addinKey.SetValue("Title", "Passungstabellen")
        End Using
        Using startupKey As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\SolidWorks\AddInsStartup\{" & t.GUID.ToString() & "}")
            startupKey.SetValue(Nothing, 1)
        End Using
    End Sub

    <ComUnregisterFunction()>
    Public Shared Sub UnregisterFunction(ByVal t As Type)
        ' False means a key that is already missing is not an error.
        Registry.LocalMachine.DeleteSubKey("SOFTWARE\SolidWorks\Addins\{" & t.GUID.ToString() & "}", False)
        Registry.CurrentUser.DeleteSubKey("Software\SolidWorks\AddInsStartup\{" & t.GUID.ToString() & "}", False)
    End Sub
End Class
