Imports System.Threading
Imports Symphony.Interlude.Controller

''' <summary>
''' Runs Symphony.Interlude.Service.exe as its user does: a copy of the program folder with the
''' settings file beside it, started by mono-service from that folder, listening to its UDP
''' messages on 127.0.0.1:8999 and its event log through Mono's local event log.
''' </summary>
Public Class ServiceHost
    Implements IDisposable

    Public Shared ReadOnly ProgramFolder As String = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "bin"))
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "interlude-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly Settings As New dsSettings
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Environment variables the service starts with, besides the test's own.</summary>
    Public ReadOnly Variables As New Dictionary(Of String, String)
    Private udp As UdpClient
    Private proc As Process

    Public Sub New()
        Directory.CreateDirectory(Folder)
        For Each f As String In Directory.GetFiles(ProgramFolder)
            If f.EndsWith(".exe") OrElse f.EndsWith(".dll") OrElse f.EndsWith(".config") Then File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        ' The installer's part: the service's event source is registered before it starts, so two
        ' jobs' first entries don't race to create it (Mono refuses the second).
        Directory.CreateDirectory(Path.Combine(EventLogFolder, "Application", "Symphony Interlude Service"))
    End Sub

    Public ReadOnly Property EventLogFolder As String
        Get
            Return Path.Combine(Folder, "eventlog")
        End Get
    End Property

    ''' <summary>Writes the settings file (unless told not to) and starts the service.</summary>
    Public Sub Start(Optional writeSettings As Boolean = True)
        If writeSettings Then Settings.WriteXml(Path.Combine(Folder, "Symphony.Interlude.Settings.XML"), XmlWriteMode.WriteSchema)
        udp = New UdpClient(New IPEndPoint(IPAddress.Loopback, 8999))
        Dim t As New Thread(AddressOf Listen) With {.IsBackground = True}
        t.Start()
        Dim psi As New ProcessStartInfo("mono", String.Format("./mono-service.exe -l:service.lock -d:. Symphony.Interlude.Service.exe"))
        psi.WorkingDirectory = Folder
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        psi.RedirectStandardError = True
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        psi.EnvironmentVariables("MONO_EVENTLOG_TYPE") = "local:" & EventLogFolder
        For Each v As KeyValuePair(Of String, String) In Variables
            psi.EnvironmentVariables(v.Key) = v.Value
        Next
        proc = Process.Start(psi)
        proc.BeginOutputReadLine()
        proc.BeginErrorReadLine()
    End Sub

    Private Sub Listen()
        Try
            Do
                Dim from As IPEndPoint = Nothing
                Dim text As String = System.Text.Encoding.ASCII.GetString(udp.Receive(from))
                SyncLock Messages
                    Messages.Add(text)
                End SyncLock
            Loop
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Waits for a UDP message that contains the text; fails the test when none comes.</summary>
    Public Function WaitFor(text As String, Optional seconds As Integer = 60) As String
        Dim until As DateTime = Now.AddSeconds(seconds)
        Do While Now < until
            SyncLock Messages
                For Each m As String In Messages
                    If m.IndexOf(text, StringComparison.OrdinalIgnoreCase) >= 0 Then Return m
                Next
            End SyncLock
            Thread.Sleep(100)
        Loop
        Assert.Fail("No UDP message with '{0}'; got:{1}{2}", text, vbLf, String.Join(vbLf, Messages.ToArray))
        Return Nothing
    End Function

    ''' <summary>Waits until the condition holds; fails the test when it doesn't in time.</summary>
    Public Shared Sub WaitUntil(condition As Func(Of Boolean), what As String, Optional seconds As Integer = 60)
        Dim until As DateTime = Now.AddSeconds(seconds)
        Do Until condition()
            If Now > until Then Assert.Fail("Timed out waiting for " & what)
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>Every event log entry the service wrote, as text.</summary>
    Public Function EventLog() As String
        If Not Directory.Exists(EventLogFolder) Then Return ""
        Dim sb As New System.Text.StringBuilder
        For Each f As String In Directory.GetFiles(EventLogFolder, "*.log", SearchOption.AllDirectories)
            sb.AppendLine(File.ReadAllText(f))
        Next
        Return sb.ToString
    End Function

    Public ReadOnly Property HasExited As Boolean
        Get
            Return proc.HasExited
        End Get
    End Property

    ''' <summary>Stop as the service manager does it: SIGTERM to the PID in the lock file.</summary>
    Public Sub [Stop]()
        If proc Is Nothing OrElse proc.HasExited Then Return
        Process.Start("kill", "-TERM " & proc.Id).WaitForExit()
        If Not proc.WaitForExit(30000) Then proc.Kill()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            [Stop]()
        Catch ex As Exception
        End Try
        If udp IsNot Nothing Then udp.Close()
        Try
            Directory.Delete(Folder, True)
        Catch ex As Exception
        End Try
    End Sub
End Class
