' Exception raised when a selected protocol is not supported. The parameterless constructor
' supplies a fixed message, and the other passes the caller's message through.
Option Strict On
Option Explicit On

Namespace Common.UDP
    Public Class ProtocolNotSupportedException
        Inherits System.Exception

        ''' <summary>
        ''' Default Constructor
        ''' </summary>
        Public Sub New()
            MyBase.New("The protocol selected is not supported.")
        End Sub

        ''' <summary>
        ''' Custom Constructor
        ''' </summary>
        Public Sub New(ByVal Message As String)
            MyBase.New(Message)
        End Sub

    End Class
End Namespace
