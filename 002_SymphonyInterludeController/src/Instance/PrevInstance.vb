' Reports whether another process runs from the same executable file, comparing main-module paths
' case-insensitively, then disposes each Process object obtained.
Option Strict On
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices
Imports System
Imports System.Diagnostics


Namespace Instance
Public Class PrevInstance

    Public Shared Function InstanceExist() As Boolean
        Dim Total As Long = 0
        Dim Processes() As Process
        Try
            Processes = Process.GetProcesses
        Catch ex As Exception
            ' If the process list cannot be read, no other instance is reported.
            Return False
        End Try

        Using Current As Process = Process.GetCurrentProcess
            For Each Proc As Process In Processes
                If Not Proc Is Nothing Then
                    Try
                        ' Unreadable processes throw and are skipped; the current process matches
                        ' itself, so a second match means another instance.
                        If Proc.MainModule.FileName.ToLower = Current.MainModule.FileName.ToLower Then
                            Total += 1
                            If Total > 1 Then Exit For
                        End If
                    Catch ex As Exception

                    End Try
                End If

            Next
        End Using

        For Each Proc As Process In Processes
            If Not Proc Is Nothing Then Proc.Dispose()
        Next

        Return Total > 1

    End Function
End Class
End Namespace
