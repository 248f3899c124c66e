' Stands in for Zalrano.Lea.Controls.UIClasses.RandomPassword, the maker's password generator
' used for password resets.
Imports System.Security.Cryptography

Namespace Zalrano.Lea.Controls.UIClasses

    Public Class RandomPassword

        Private Const PASSWORD_CHARS As String = "abcdefghijkmnopqrstuvwxyzABCDEFGHJKLMNPQRSTUVWXYZ23456789"

        ''' <summary>
        ''' Returns a password of the given length, each character drawn at random.
        ''' </summary>
        Public Shared Function Generate(ByVal length As Integer) As String
            Dim bytes(length - 1) As Byte
            Using rng As New RNGCryptoServiceProvider
                rng.GetBytes(bytes)
            End Using
            Dim sb As New System.Text.StringBuilder(length)
            For Each b As Byte In bytes
                sb.Append(PASSWORD_CHARS(b Mod PASSWORD_CHARS.Length))
            Next
            Return sb.ToString
        End Function

    End Class

End Namespace
