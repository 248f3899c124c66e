Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Symphony.Interlude.Controller

''' <summary>
''' The tray program. Polling and the status window run through modMain's
''' own members, joined as Main joins them (without its message loop and without showing the icon);
''' the menu, one running copy, About and Exit through the controller run as a program.
''' </summary>
<TestFixture, Apartment(ApartmentState.STA)>
Public Class ControllerTrayTests

    ''' <summary>
    ''' modMain's members are Shared and not public, so every lookup below uses these flags.
    ''' </summary>
    Private Const Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Static

    ''' <summary>A modMain variable (WithEvents ones through their property, so Handles hooks up).</summary>
    Private Shared Sub SetMember(name As String, value As Object)
        Dim p As PropertyInfo = GetType(modMain).GetProperty(name, Flags)
        ' If neither a property nor a field has this name, GetField returns Nothing and the call
        ' throws.
        If p IsNot Nothing Then p.SetValue(Nothing, value) Else GetType(modMain).GetField(name, Flags).SetValue(Nothing, value)
    End Sub

    Private Shared Function Member(name As String) As Object
        Dim p As PropertyInfo = GetType(modMain).GetProperty(name, Flags)
        If p IsNot Nothing Then Return p.GetValue(Nothing)
        Return GetType(modMain).GetField(name, Flags).GetValue(Nothing)
    End Function

    Private Shared Function Run(name As String, ParamArray args() As Object) As Object
        ' The method is looked up by name alone and invoked with no target, since module members
        ' are Shared. Menu handlers get Nothing and EventArgs.Empty as their sender and event
        ' arguments.
        Return GetType(modMain).GetMethod(name, Flags).Invoke(Nothing, args)
    End Function

    ''' <summary>The tray icon and its menu as Main sets them up.</summary>
    Private Shared Sub SetUpTray()
        ' For "Paused", for example, IconPaused receives the WLIconPaused.ico resource. The tray
        ' test later compares the shown icon against these same objects.
        For Each state As String In {"Paused", "Stopped", "Running"}
            SetMember("Icon" & state, Run("GetResourceIcon", "WLIcon" & state & ".ico"))
        Next
        ' The NotifyIcon is never made visible. Only its Text and Icon are read.
        SetMember("mvarNotifyIcon", New NotifyIcon)
        SetMember("mvarContextMenu", New ContextMenu)
        Run("CreateMenu")
        ' modMain's state outlives each test in this process, so the status starts from an empty
        ' string every time.
        SetMember("mvarStatus", "")
    End Sub

    ''' <summary>Runs the service from the folder as the ServiceController stand-in does (its lock file).</summary>
    Private Shared Sub StartService(svc As ServiceHost)
        svc.Settings.WriteXml(Path.Combine(svc.Folder, "Symphony.Interlude.Settings.XML"), XmlWriteMode.WriteSchema)
        ' A lock file whose process no longer exists is removed before mono-service is given the
        ' same lock path.
        If File.Exists(ControllerProcess.LockFile) AndAlso ControllerProcess.ServicePid() = 0 Then File.Delete(ControllerProcess.LockFile)
        ' The lock path is the one ControllerProcess.ServicePid reads, so the tests and the tray
        ' code find this service through it.
        Dim psi As New ProcessStartInfo("mono", "./mono-service.exe -l:" & ControllerProcess.LockFile & " -d:. Symphony.Interlude.Service.exe")
        psi.WorkingDirectory = svc.Folder
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_EVENTLOG_TYPE") = "local:" & svc.EventLogFolder
        ' Dispose releases only the Process handle; the service keeps running until ServiceCleanUp
        ' stops it.
        Process.Start(psi).Dispose()
    End Sub

    Private Shared Function Text() As String
        ' Appending "" turns a Nothing tooltip into an empty string, so EndsWith never meets
        ' Nothing.
        Return DirectCast(Member("mvarNotifyIcon"), NotifyIcon).Text & ""
    End Function

    ''' <summary>Which of Stop, Pause, Continue, Start, Settings are enabled, in that order.</summary>
    Private Shared Function Enabled() As Boolean()
        Dim items As Menu.MenuItemCollection = DirectCast(Member("mvarContextMenu"), ContextMenu).MenuItems
        ' Items 4 and 5 are skipped, so index 6 is Settings.
        Return {items(0).Enabled, items(1).Enabled, items(2).Enabled, items(3).Enabled, items(6).Enabled}
    End Function

    <Test>
    Public Sub TrayIconTooltipAndMenuFollowTheServiceEachSecond()
        Using symphony As New StandIn, svc As New ServiceHost, service As New ControllerProcess.ServiceCleanUp
            symphony.Start()
            svc.Settings.Archives.AddArchivesRow(60, symphony.Url, StandIn.SAK)
            SetUpTray()
            Run("SetUpTimer")
            Try
                ' PumpUntil calls DoEvents between checks, so work the timer hands to this thread
                ' keeps running. With no service running, only Start and Settings are enabled.
                ControllerDialogs.PumpUntil(Function() Text.EndsWith(" - Stopped"), "the stopped state")
                Assert.AreSame(Member("IconStopped"), DirectCast(Member("mvarNotifyIcon"), NotifyIcon).Icon)
                Assert.AreEqual({False, False, False, True, True}, Enabled)

                StartService(svc)
                ControllerDialogs.PumpUntil(Function() Text.EndsWith(" - Running"), "the running state")
                Assert.AreSame(Member("IconRunning"), DirectCast(Member("mvarNotifyIcon"), NotifyIcon).Icon)
                ' The service can't pause (CanPauseAndContinue False), so Pause and Continue stay off.
                Assert.AreEqual({True, False, False, False, False}, Enabled)

                ' Stop through the menu's handler.
                Run("StopService", Nothing, EventArgs.Empty)
                ' The Stopped text must follow the Stop handler, and the lock must no longer name
                ' a live process.
                ControllerDialogs.PumpUntil(Function() Text.EndsWith(" - Stopped"), "the stopped state after Stop")
                Assert.AreEqual(0, ControllerProcess.ServicePid)
                Assert.AreEqual({False, False, False, True, True}, Enabled)
            Finally
                ' The timer is disposed even when an assertion fails, so it stops polling into
                ' later tests.
                DirectCast(Member("mvarTimer"), Timers.Timer).Dispose()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub StatusWindowListsTheServicesMessages()
        Using symphony As New StandIn, svc As New ServiceHost, service As New ControllerProcess.ServiceCleanUp
            symphony.Start()
            svc.Settings.Archives.AddArchivesRow(60, symphony.Url, StandIn.SAK)
            SetUpTray()
            Dim listener As Controller.Common.UDP.Receiver = DirectCast(Member("listener"), Controller.Common.UDP.Receiver)
            ' The client port is set before Start.
            listener.ClientPort = 8999
            listener.Start()
            Try
                Run("StatusBox", Nothing, EventArgs.Empty)
                ' The handler stores the window in frmStatus, which is read only after it has run.
                Dim status As FormStatus = DirectCast(Member("frmStatus"), FormStatus)
                Dim list As ListView = ControllerDialogs.Find(Of ListView)(status, "lvStatus")
                StartService(svc)
                ' The second column holds the message text of each line the status window
                ' receives.
                ControllerDialogs.PumpUntil(Function() list.Items.Cast(Of ListViewItem).Any(Function(i) i.SubItems(1).Text.Contains("ARCHIVE JOB WAITING TO RUN AGAIN")), "the service's message in the status window")
                status.Close()
                Assert.IsNull(Member("frmStatus"), "closing lets the next click open a new window")
            Finally
                ' Stopping the listener in Finally releases its port even when the wait times out.
                listener.Stop()
            End Try
        End Using
    End Sub

    <Test>
    Public Sub MenuStartNeedsTheSettingsFileThenStartsAndStopsTheService()
        ' The controller runs as its own process, and construction returns only once its tray icon
        ' has appeared.
        Using symphony As New StandIn, svc As New ServiceHost, ctl As New ControllerProcess(svc.Folder)
            symphony.Start()
            ctl.Menu("Start")
            ' A missing start leaves nothing to wait for, so a fixed pause comes before the check.
            Thread.Sleep(3000)
            Assert.AreEqual(0, ControllerProcess.ServicePid, "no settings file: not started")

            svc.Settings.Archives.AddArchivesRow(60, symphony.Url, StandIn.SAK)
            svc.Settings.WriteXml(Path.Combine(svc.Folder, "Symphony.Interlude.Settings.XML"), XmlWriteMode.WriteSchema)
            ctl.Menu("Start")
            ServiceHost.WaitUntil(Function() ControllerProcess.ServicePid > 0, "the service to start")
            ' It runs from the controller's folder with the settings beside it: the archive job runs.
            ServiceHost.WaitUntil(Function() symphony.Data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'ARCHIVE'").Length = 0, "the archive job")
            Thread.Sleep(2000)
            ctl.Menu("Stop")
            ServiceHost.WaitUntil(Function() ControllerProcess.ServicePid = 0, "the service to stop")
            ' Stopping the service through the menu must leave the controller itself running.
            Assert.IsFalse(ctl.Controller.HasExited)
        End Using
    End Sub

    <Test>
    Public Sub OneCopyRunsAboutKeepsItAndExitEndsIt()
        Using symphony As New StandIn, svc As New ServiceHost, ctl As New ControllerProcess(svc.Folder)
            ' Another Mono program runs meanwhile; the controller keeps running.
            symphony.Start()
            Using second As Process = ctl.StartCopy()
                ' WaitForExit returns False if the copy is still running after 30 seconds.
                Assert.IsTrue(second.WaitForExit(30000), "a second copy exits at once")
            End Using
            Assert.IsFalse(ctl.Controller.HasExited)

            ' About reads the service's version beside it (shown only as a balloon, not here).
            Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(Path.Combine(svc.Folder, "Symphony.Interlude.Service.exe"))
            Assert.AreEqual("Symphony Interlude Service", info.ProductName)
            Assert.AreEqual(info.FileVersion, info.ProductVersion, "the version the project sets, nothing appended")
            ctl.Menu("About")
            Thread.Sleep(2000)
            Assert.IsFalse(ctl.Controller.HasExited)

            ctl.Menu("Exit")
            Assert.IsTrue(ctl.Controller.WaitForExit(30000), "Exit ends the program")
            ' The tray panel shrinks back to its empty width once the icon is removed.
            ServiceHost.WaitUntil(Function() Not ctl.TrayIconShown, "the tray icon to go", 20)
        End Using
    End Sub

End Class
