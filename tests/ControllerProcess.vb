Imports System.Threading

''' <summary>
''' Runs Symphony.Interlude.Controller.exe as its user does, from a program folder (a ServiceHost
''' copy), through its own copy of the Mono runtime (README: one running copy only), on the test
''' run's display with its tray host, and clicks its tray menu with xdotool. The service the
''' controller starts is found through mono-service's lock file, as the ServiceController stand-in
''' finds it.
''' </summary>
Public Class ControllerProcess
    Implements IDisposable

    Public Const LockFile As String = "/tmp/Symphony.Interlude.Service.exe.lock"
    Public ReadOnly Folder As String
    Public ReadOnly Controller As Process

    ''' <summary>Menu items' distance from the top of Mono's menu window, in the order modMain adds them.</summary>
    Private Shared ReadOnly Items As New Dictionary(Of String, Integer) From {
        {"Stop", 13}, {"Start", 70}, {"Status", 95}, {"Settings", 114}, {"About", 133}, {"Exit", 152}}

    Public Sub New(folder As String)
        Me.Folder = folder
        Shell("cp /usr/bin/mono-sgen symphony-interlude-controller")
        Controller = StartCopy()
        ServiceHost.WaitUntil(Function() TrayIconShown(), "the tray icon", 60)
    End Sub

    ''' <summary>Starts a copy of the controller (the README's start command).</summary>
    Public Function StartCopy() As Process
        Dim psi As New ProcessStartInfo(Path.Combine(Folder, "symphony-interlude-controller"), "Symphony.Interlude.Controller.exe")
        psi.WorkingDirectory = Folder
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.EnvironmentVariables("MONO_EVENTLOG_TYPE") = "local:" & Path.Combine(Folder, "eventlog")
        Return Process.Start(psi)
    End Function

    Private Function Shell(command As String) As String
        Dim psi As New ProcessStartInfo("bash", "-c """ & command.Replace("""", "\""") & """")
        psi.WorkingDirectory = Folder
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            Dim text As String = p.StandardOutput.ReadToEnd
            p.WaitForExit()
            Return text.Trim
        End Using
    End Function

    ''' <summary>The tray host's panel holds an icon (it is two pixels wide when empty).</summary>
    Public Function TrayIconShown() As Boolean
        Return Val(Shell("eval $(xdotool getwindowgeometry --shell $(xdotool search --name '^panel$' | head -1)); echo $WIDTH")) > 10
    End Function

    ''' <summary>Right-clicks the tray icon and clicks the menu item.</summary>
    Public Sub Menu(item As String)
        Shell("eval $(xdotool getwindowgeometry --shell $(xdotool search --name '^panel$' | head -1)); xdotool mousemove $((X+WIDTH-12)) $((Y+HEIGHT/2)) click 3")
        Dim menuWindow As String = ""
        ServiceHost.WaitUntil(Function()
                                  menuWindow = Shell("xdotool search --onlyvisible --name 'Menu PopUp' | head -1")
                                  Return menuWindow.Length > 0
                              End Function, "the tray menu", 20)
        Shell(String.Format("eval $(xdotool getwindowgeometry --shell {0}); xdotool mousemove $((X+30)) $((Y+{1})) click 1", menuWindow, Items(item)))
        ServiceHost.WaitUntil(Function() Shell("xdotool search --onlyvisible --name 'Menu PopUp'").Length = 0, "the tray menu to close", 20)
    End Sub

    ''' <summary>The running service's process id from mono-service's lock file, else 0.</summary>
    Public Shared Function ServicePid() As Integer
        If Not File.Exists(LockFile) Then Return 0
        Dim pid As Integer = CInt(Val(File.ReadAllText(LockFile)))
        If pid > 0 AndAlso Directory.Exists("/proc/" & pid) Then Return pid
        Return 0
    End Function

    ''' <summary>Stops a service left running, as the stand-in's Stop does (SIGTERM to the lock's PID).</summary>
    Public Shared Sub StopService()
        Dim pid As Integer = ServicePid()
        If pid = 0 Then Return
        Process.Start("kill", "-TERM " & pid).WaitForExit()
        Dim until As DateTime = Now.AddSeconds(30)
        Do While ServicePid() > 0 AndAlso Now < until
            Thread.Sleep(200)
        Loop
        If ServicePid() > 0 Then Process.Start("kill", "-KILL " & pid).WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Controller.HasExited Then Controller.Kill()
        Controller.WaitForExit()
        StopService()
    End Sub

    ''' <summary>For a test that runs the service itself: stops it at the end.</summary>
    Public Class ServiceCleanUp
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            StopService()
        End Sub
    End Class
End Class
