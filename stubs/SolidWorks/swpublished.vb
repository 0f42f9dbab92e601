' Stand-in for SolidWorks' interop assembly SolidWorks.Interop.swpublished: the interface that SolidWorks
' calls on an add-in.
Namespace SolidWorks.Interop.swpublished

    Public Interface ISwAddin
        Function ConnectToSW(ByVal ThisSW As Object, ByVal Cookie As Integer) As Boolean
        Function DisconnectFromSW() As Boolean
    End Interface
End Namespace
