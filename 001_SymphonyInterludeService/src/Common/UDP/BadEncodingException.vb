Namespace Common.UDP
Public Class BadEncodingException
    Inherits System.Exception
    ''' <summary>
    ''' Supplies a fixed invalid-encoding message; the other constructor passes a caller's message
    ''' through unchanged.
    ''' </summary>
    Public Sub New()
        MyBase.New("The encoding type selected is not valid.")
    End Sub
    Public Sub New(ByVal Message As String)
        MyBase.New(Message)
    End Sub
End Class
End Namespace
