' Process helpers: InstanceExist compares each running process's main module path with the given
' executable, ignoring case, and returns True once a second match is found. Execute starts a
' program directly without the shell and swallows any launch failure.
Imports System.ServiceProcess

Namespace Common.Application

Public Class Instance

    Public Shared Function InstanceExist(ByVal executable As String) As Boolean
        Dim count As Long = 0
        Dim processes() As Process

        Try
            processes = Process.GetProcesses()
        Catch ex As Exception
            Return False
        End Try

        For Each p As Process In processes
            If p IsNot Nothing Then
                Try
                    ' Processes whose MainModule cannot be read are skipped. A single match, such
                    ' as the calling process itself, yields False.
                    If p.MainModule.FileName.ToLower.Equals(executable.ToLower) Then
                        count += 1
                        If count > 1 Then Exit For
                    End If
                Catch ex As Exception
                End Try
            End If
        Next

        Return count > 1
    End Function

    Public Shared Sub Execute(ByVal pstrApplicationName As String)
        Try
            Dim psi As New ProcessStartInfo
            psi.FileName = pstrApplicationName
            psi.CreateNoWindow = False
            psi.UseShellExecute = False
            Process.Start(psi)
        Catch ex As Exception
        End Try
    End Sub

End Class

End Namespace
