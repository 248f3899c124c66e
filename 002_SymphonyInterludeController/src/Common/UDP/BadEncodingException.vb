' Exception raised when a selected text encoding is not valid, carrying either a fixed message or
' one from the caller.
Option Strict On
Option Explicit On

Namespace Common.UDP
    Public Class BadEncodingException
        Inherits System.Exception

        ''' <summary>
        ''' Default Constructor
        ''' </summary>
        Public Sub New()
            ' Fixed text used when no message is given.
            MyBase.New("The encoding type selected is not valid.")
        End Sub

        ''' <summary>
        ''' Custom Constructor
        ''' </summary>
        Public Sub New(ByVal Message As String)
            MyBase.New(Message)
        End Sub

    End Class
End Namespace
