' Stands in for System.ServiceProcess.ServiceController of the framework's System.ServiceProcess.dll
' (the Windows service control manager), which throws NotImplementedException under Mono on Linux.
' Only the members modMain calls. The service runs under Mono's mono-service from the controller's
' own folder, where a copy of mono-service.exe sits beside Symphony.Interlude.Service.exe, so the
' service's Application.StartupPath is that folder. mono-service writes its PID into the lock file
' and deletes the file when it ends normally; it stops the service on SIGTERM, pauses it on SIGUSR1
' and continues it on SIGUSR2 (the last two only for a service that can pause and continue).
Imports System.Runtime.InteropServices

Namespace System.ServiceProcess
    Public Class ServiceController
        Implements IDisposable

        <DllImport("libc", EntryPoint:="kill")>
        Private Shared Function SysKill(ByVal pid As Integer, ByVal sig As Integer) As Integer
        End Function

        Private Const SIGTERM As Integer = 15
        Private Const SIGUSR1 As Integer = 10
        Private Const SIGUSR2 As Integer = 12

        ''' <summary>
        ''' The assembly mono-service runs, and its default lock file (/tmp/<assembly>.lock), so a
        ''' service started by hand with mono-service is seen here too.
        ''' </summary>
        Private Const ServiceAssembly As String = "Symphony.Interlude.Service.exe"
        Private Const LockFile As String = "/tmp/" & ServiceAssembly & ".lock"

        Private mvarName As String
        ''' <summary>
        ''' Set by Pause and cleared by Continue: mono-service keeps no paused state that can be read.
        ''' </summary>
        Private mvarPaused As Boolean = False

        Public Sub New(ByVal name As String)
            mvarName = name
        End Sub

        ''' <summary>
        ''' Running while the lock file holds the PID of a live process, Paused when Pause was sent
        ''' to it, otherwise Stopped.
        ''' </summary>
        Public ReadOnly Property Status() As ServiceControllerStatus
            Get
                If ServicePid() = 0 Then
                    mvarPaused = False
                    Return ServiceControllerStatus.Stopped
                End If
                If mvarPaused Then
                    Return ServiceControllerStatus.Paused
                End If
                Return ServiceControllerStatus.Running
            End Get
        End Property

        ''' <summary>
        ''' mono-service stops the service on SIGTERM (OnStop).
        ''' </summary>
        Public ReadOnly Property CanStop() As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' The service (UniInterfaceService) leaves ServiceBase.CanPauseAndContinue at its default,
        ''' False, so the service control manager would report False, and mono-service ignores
        ''' SIGUSR1/SIGUSR2 for it.
        ''' </summary>
        Public ReadOnly Property CanPauseAndContinue() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Status is read from the lock file on every call, so there is nothing to refresh.
        ''' </summary>
        Public Sub Refresh()
        End Sub

        ''' <summary>
        ''' Runs `mono ./mono-service.exe -l:LOCKFILE -d:FOLDER Symphony.Interlude.Service.exe` from
        ''' the controller's folder and returns without waiting.
        ''' </summary>
        Public Sub Start()
            ' mono-service creates the lock file exclusively and refuses to start while it exists.
            ' A service that ends without mono-service's clean-up (UniInterfaceService.OnStop ends
            ' with End) leaves it behind with a dead PID, so that file is removed first.
            If ServicePid() = 0 AndAlso File.Exists(LockFile) Then
                File.Delete(LockFile)
            End If
            Dim folder As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c)
            Dim info As New ProcessStartInfo("mono", String.Format("./mono-service.exe -l:{0} -d:{1} {2}", LockFile, folder, ServiceAssembly))
            info.WorkingDirectory = folder
            info.UseShellExecute = False
            Process.Start(info).Dispose()
            mvarPaused = False
        End Sub

        Public Sub [Stop]()
            Signal(SIGTERM)
        End Sub

        Public Sub Pause()
            Signal(SIGUSR1)
            mvarPaused = True
        End Sub

        Public Sub [Continue]()
            Signal(SIGUSR2)
            mvarPaused = False
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        ' kill(0, ...) would signal the controller's own process group, so only a live PID is
        ' signalled.
        Private Sub Signal(ByVal sig As Integer)
            Dim pid As Integer = ServicePid()
            If pid > 0 Then
                SysKill(pid, sig)
            End If
        End Sub

        ''' <summary>
        ''' The PID in the lock file when that process is alive, else 0. Mono reaps the child it
        ''' started, so an ended service leaves no /proc entry.
        ''' </summary>
        Private Function ServicePid() As Integer
            Dim pid As Integer = 0
            If Not File.Exists(LockFile) Then Return 0
            If Not Integer.TryParse(File.ReadAllText(LockFile).Trim, pid) Then Return 0
            If pid <= 0 OrElse Not Directory.Exists("/proc/" & pid) Then Return 0
            Return pid
        End Function
    End Class
End Namespace
