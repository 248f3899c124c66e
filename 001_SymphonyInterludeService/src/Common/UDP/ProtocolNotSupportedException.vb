Namespace Common.UDP
Public Class ProtocolNotSupportedException
    Inherits System.Exception
    ''' <summary>
    ''' Supplies a fixed unsupported-protocol message; the other constructor passes a caller's
    ''' message through unchanged.
    ''' </summary>
    Public Sub New()
        MyBase.New("The protocol selected is not supported.")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
End Namespace
