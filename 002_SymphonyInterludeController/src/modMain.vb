' Runs a system-tray monitor that controls the Windows service named by ServiceName. Main builds
' the tray icon and its context menu, starts a UDP listener, and then starts a one-second timer.
' Each timer tick calls GetServiceStatus, which refreshes the service controller, swaps the icon
' and tooltip, and enables only the menu items that fit the current state. The menu handlers ask
' the controller to start, stop, pause or continue the service, and the next poll shows the
' outcome. The shared fields mvarStatus and mvarError remember the last state and the last error,
' so balloons appear on changes rather than on every tick.
Imports System.Timers
Imports System.IO
Imports System.ServiceProcess
Imports System.Text
Imports System.Reflection

Public Module modMain

    ''' <summary>
    ''' The values act as indexes into mvarContextMenu.MenuItems, so their order must match the Add
    ''' order in CreateMenu (Stop=0 through Exit=8). Seperator holds index 4 for the "-" item, and
    ''' adding or moving a menu item without changing this enum would enable the wrong entries.
    ''' </summary>
    Private Enum MenuItemsEnum
        [Stop]
        Paused
        [Continue]
        Start
        Seperator
        Status_Monitor
        Settings
        About
        [Exit]
    End Enum

    ''' <summary>
    ''' Both Main and GetServiceStatus use this name to look up the service, so it must match the
    ''' installed service's name.
    ''' </summary>
    Private Const ServiceName As String = "Symphony Interlude Service"

    Private mvarNotifyIcon As System.Windows.Forms.NotifyIcon
    Private WithEvents mvarContextMenu As System.Windows.Forms.ContextMenu
    Private WithEvents mvarTimer As System.Timers.Timer
    Private WithEvents listener As New Controller.Common.UDP.Receiver
    Private mvarServiceController As System.ServiceProcess.ServiceController
    ''' <summary>
    ''' Holds the last state seen: "Paused", "Running", "Stopped" or "Pending". It starts empty,
    ''' which lets the first Stopped poll pass without a balloon, and listener_OnReceive reads it to
    ''' mute messages while paused.
    ''' </summary>
    Private mvarStatus As String = ""
    ''' <summary>
    ''' Holds the last error message shown. GetServiceStatus compares new errors against it so that
    ''' a failure repeating every second raises only one balloon.
    ''' </summary>
    Private mvarError As String = ""
    Private ballon As New Symphony.Interlude.Controller.NotifyBalloon.NotifyIcon
    ''' <summary>
    ''' Main assigns this to listener.ClientPort before it calls listener.Start.
    ''' </summary>
    Private myPort As Integer = 8999
    ''' <summary>
    ''' Keeps a single status window; frmStatus_OnIsClosed sets it back to Nothing so the next
    ''' StatusBox call creates a new one.
    ''' </summary>
    Private WithEvents frmStatus As FormStatus
    Private IconPaused As Icon
    Private IconStopped As Icon
    Private IconRunning As Icon

    ''' <summary>
    ''' Polls once per second. SynchronizingObject is a control created on the UI thread, so Elapsed
    ''' and GetServiceStatus run on the UI thread.
    ''' </summary>
    Private Sub SetUpTimer()
        Try
            mvarTimer = New Timer
            With mvarTimer
                .AutoReset = True
                .Interval = 1000
                .SynchronizingObject = CreateSyncObject()
                .Start()
            End With
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Reading Handle forces the control's window handle to be created on the calling thread, which
    ''' is Main's UI thread. Timer callbacks are marshalled to that thread, so the access is needed
    ''' even though the local variable is never used.
    ''' </summary>
    Private Function CreateSyncObject() As System.ComponentModel.ISynchronizeInvoke
        Dim sync As New System.Windows.Forms.Control
        Dim handle As IntPtr = sync.Handle
        Return sync
    End Function

    ''' <summary>
    ''' The items must be added in exactly the MenuItemsEnum order, and mvarContextMenu must already
    ''' exist, which Main ensures before it calls this.
    ''' </summary>
    Private Sub CreateMenu()
        Try
            With mvarContextMenu
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Stop", New System.EventHandler(AddressOf StopService)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Pause", New System.EventHandler(AddressOf PauseService)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Continue", New System.EventHandler(AddressOf ContinueService)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Start", New System.EventHandler(AddressOf StartService)))
                .MenuItems.Add("-")
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Status", New System.EventHandler(AddressOf StatusBox)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Settings", New System.EventHandler(AddressOf SettingsBox)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("About", New System.EventHandler(AddressOf AboutBox)))
                .MenuItems.Add(New System.Windows.Forms.MenuItem("Exit", New System.EventHandler(AddressOf ExitController)))
            End With
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Refresh is needed because ServiceController caches Status; without it every poll would
    ''' report the state read on the first call.
    ''' </summary>
    Private Sub GetServiceStatus()
        Try
            If mvarServiceController Is Nothing Then
                mvarServiceController = New System.ServiceProcess.ServiceController(ServiceName)
            Else
                mvarServiceController.Refresh()
            End If
            Select Case mvarServiceController.Status
                Case ServiceProcess.ServiceControllerStatus.Paused
                    ' A balloon appears only on a change of state. Going from Running to Paused
                    ' shows it once, and later polls skip it because mvarStatus is already
                    ' "Paused".
                    If Not mvarStatus.Equals("Paused") Then
                        ballon.ShowBalloon(Application.ProductName, "Service as been paused", 3000)
                        UpdateStatusWindow("Service as been paused")
                    End If
                    mvarStatus = "Paused"
                    mvarNotifyIcon.Icon = IconPaused
                    mvarNotifyIcon.Text = Application.ProductName & " - Paused"
                    mvarContextMenu.MenuItems(MenuItemsEnum.Stop).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Paused).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Continue).Enabled = True
                    mvarContextMenu.MenuItems(MenuItemsEnum.Start).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Settings).Enabled = True
                Case ServiceProcess.ServiceControllerStatus.Running
                    If Not mvarStatus.Equals("Running") Then
                        ballon.ShowBalloon(Application.ProductName, "Service is running", 3000)
                        UpdateStatusWindow("Service is running")
                    End If
                    mvarStatus = "Running"
                    mvarNotifyIcon.Icon = IconRunning
                    mvarNotifyIcon.Text = Application.ProductName & " - Running"
                    mvarContextMenu.MenuItems(MenuItemsEnum.Stop).Enabled = True
                    mvarContextMenu.MenuItems(MenuItemsEnum.Paused).Enabled = True
                    mvarContextMenu.MenuItems(MenuItemsEnum.Continue).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Start).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Settings).Enabled = False
                Case ServiceProcess.ServiceControllerStatus.Stopped
                    ' At startup mvarStatus is empty, so a service that is already stopped shows
                    ' no balloon. A change from Running to Stopped does show one.
                    If Not mvarStatus.Equals("Stopped") AndAlso mvarStatus.Trim.Length > 0 Then
                        'initial condition is the stopped condition
                        ballon.ShowBalloon(Application.ProductName, "Service has been stopped", 3000)
                        UpdateStatusWindow("Service as been stopped")
                    End If
                    mvarStatus = "Stopped"
                    mvarNotifyIcon.Icon = IconStopped
                    mvarNotifyIcon.Text = Application.ProductName & " - Stopped"
                    mvarContextMenu.MenuItems(MenuItemsEnum.Stop).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Paused).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Continue).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Start).Enabled = True
                    mvarContextMenu.MenuItems(MenuItemsEnum.Settings).Enabled = True
                ' This branch has no change check, so the status window gets "Service is pending"
                ' on every tick while a transition lasts. All action items stay disabled until a
                ' settled state arrives.
                Case ServiceProcess.ServiceControllerStatus.ContinuePending, ServiceProcess.ServiceControllerStatus.PausePending, ServiceProcess.ServiceControllerStatus.StartPending, ServiceProcess.ServiceControllerStatus.StopPending
                    mvarStatus = "Pending"
                    UpdateStatusWindow("Service is pending")
                    mvarNotifyIcon.Icon = IconPaused
                    mvarNotifyIcon.Text = Application.ProductName & " - Pending"
                    mvarContextMenu.MenuItems(MenuItemsEnum.Stop).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Paused).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Continue).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Start).Enabled = False
                    mvarContextMenu.MenuItems(MenuItemsEnum.Settings).Enabled = False
            End Select
            ' This runs after the Select and overrides it, so a service without pause support
            ' never offers Pause or Continue, even when it is running.
            If Not mvarServiceController.CanPauseAndContinue Then
                mvarContextMenu.MenuItems(MenuItemsEnum.Paused).Enabled = False
                mvarContextMenu.MenuItems(MenuItemsEnum.Continue).Enabled = False
            End If
            ' Rewrites the tooltip from mvarStatus, so it matches the branch that just ran.
            mvarNotifyIcon.Text = String.Format("{0} - {1}", Application.ProductName, mvarStatus)

        Catch ex As Exception
            ' Shows the first error of a run, and any error that differs from the last one; an
            ' identical message repeated by later polls stays silent.
            If mvarError.Trim.Length = 0 OrElse Not mvarError.Equals(ex.Message) Then
                ballon.ShowBalloon(Application.ProductName, ex.Message)
                mvarError = ex.Message
            End If
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Acts only when the service is Running and reports CanStop; otherwise the click does nothing.
    ''' The new state is picked up by the next timer poll, not here.
    ''' </summary>
    Private Sub StopService(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If mvarServiceController Is Nothing Then
                ballon.ShowBalloon(Application.ProductName, "Unable to communicate with service")
            End If
            If mvarServiceController.Status = ServiceProcess.ServiceControllerStatus.Running Then
                If mvarServiceController.CanStop Then
                    mvarServiceController.Stop()
                End If
            End If
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Pause is requested for any state other than Paused. The menu enabling in GetServiceStatus
    ''' normally limits this to the Running state.
    ''' </summary>
    Private Sub PauseService(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If mvarServiceController Is Nothing Then
                ballon.ShowBalloon(Application.ProductName, "Unable to communicate with service")
            End If
            If mvarServiceController.Status <> ServiceProcess.ServiceControllerStatus.Paused Then
                If mvarServiceController.CanPauseAndContinue Then
                    mvarServiceController.Pause()
                End If
            End If
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Continue is requested only from Paused and only when the service supports pause and
    ''' continue.
    ''' </summary>
    Private Sub ContinueService(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If mvarServiceController Is Nothing Then
                ballon.ShowBalloon(Application.ProductName, "Unable to communicate with service")
            End If
            If mvarServiceController.Status = ServiceProcess.ServiceControllerStatus.Paused Then
                If mvarServiceController.CanPauseAndContinue Then
                    mvarServiceController.Continue()
                End If
            End If
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' The settings XML must exist beside this executable. If it is missing, a balloon is shown and
    ''' the start is never attempted.
    ''' </summary>
    Private Sub StartService(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim xmlPath As String = String.Format("{0}\{1}", Application.StartupPath, "Symphony.Interlude.Settings.XML")
            If Not File.Exists(xmlPath) Then
                ballon.ShowBalloon(Application.ProductName, String.Format("Service has not been configured properly! {0}", xmlPath), 3000)
            Else
                If mvarServiceController Is Nothing Then
                    ballon.ShowBalloon(Application.ProductName, "Unable to communicate with service")
                End If
                ' Start is requested only from Stopped; in any other state the click does nothing.
                If mvarServiceController.Status = ServiceProcess.ServiceControllerStatus.Stopped Then
                    mvarServiceController.Start()
                End If
            End If
        Catch ex As Exception
            ballon.ShowBalloon(Application.ProductName, ex.Message)
            mvarError = ex.Message
        End Try
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Each click opens a new settings form, unlike StatusBox, which reuses a single window.
    ''' </summary>
    Private Sub SettingsBox(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim form As FormSettings = New FormSettings
        form.Show()
        GarbageCollect()
    End Sub

    Private Sub StatusBox(ByVal sender As Object, ByVal e As System.EventArgs)
        If frmStatus Is Nothing Then
            frmStatus = New FormStatus
        End If
        frmStatus.Show()
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Reads the version details from the service executable, which must sit in the same folder as
    ''' this program.
    ''' </summary>
    Private Sub AboutBox(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Message As New StringBuilder
        Dim value As String = String.Format("{0}\{1}", Application.StartupPath, "Symphony.Interlude.Service.exe")
        Dim info As FileVersionInfo = FileVersionInfo.GetVersionInfo(value)
        Message.AppendFormat("Service Name: {0}", info.ProductName)
        Message.Append(Environment.NewLine)
        Message.AppendFormat("Filename: {0}", info.FileName)
        Message.Append(Environment.NewLine)
        Message.AppendFormat("Version: {0}", info.ProductVersion)
        Message.Append(Environment.NewLine)
        Message.Append(info.LegalCopyright)
        Message.Append(Environment.NewLine)
        ballon.ShowBalloon(Application.ProductName, Message.ToString, 3000)
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' The listener and timer stop first so that no tick or message touches the icon after it is
    ''' disposed. Setting Visible to False removes the tray icon before disposal. End then ends the
    ''' process on both the normal and the error path.
    ''' </summary>
    Private Sub ExitController(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            listener.Stop()
            mvarTimer.Stop()
            mvarTimer.Dispose()
            mvarNotifyIcon.Visible = False
            mvarNotifyIcon.Dispose()
            mvarServiceController.Dispose()
            Application.Exit()
            End
        Catch ex As Exception
            Application.Exit()
            End
        End Try
    End Sub

    ''' <summary>
    ''' Through the timer's SynchronizingObject, this runs on the UI thread, so GetServiceStatus can
    ''' update the icon and menu directly.
    ''' </summary>
    Public Sub mvarTimer_Elapsed(ByVal sender As Object, ByVal e As Timers.ElapsedEventArgs) Handles mvarTimer.Elapsed
        GetServiceStatus()
    End Sub

    ''' <summary>
    ''' Manifest resource names carry a namespace prefix, so the match is a case-insensitive suffix
    ''' test. The first match wins, and Nothing is returned when no name ends with the text.
    ''' </summary>
    Private Function GetResourceStream(ByVal resource As String) As Stream
        Dim myAssembly As Assembly = Assembly.GetExecutingAssembly()
        Dim names() As String = myAssembly.GetManifestResourceNames()
        For Each name As String In names
            If name.ToUpper().EndsWith(resource.ToUpper().Trim()) Then
                Return myAssembly.GetManifestResourceStream(name)
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads the embedded image as a Bitmap and wraps its HICON handle as an Icon for the tray.
    ''' </summary>
    Private Function GetResourceIcon(ByVal ico As String) As Icon
        Dim bmp As Bitmap = CType(Bitmap.FromStream(GetResourceStream(ico)), Bitmap)
        Return Icon.FromHandle(bmp.GetHicon())
    End Function

    ''' <summary>
    ''' Received messages are ignored while the service is Paused. For example, the message "* Done"
    ''' raises a balloon reading "Done", while the status window still gets the full "* Done".
    ''' </summary>
    Private Sub listener_OnReceive(ByVal sender As Object, ByVal e As System.EventArgs) Handles listener.AfterReceive
        If Not mvarStatus.Equals("Paused") Then
            If listener.Message.StartsWith("*") Then
                ballon.ShowBalloon(Application.ProductName, listener.Message.Substring(1).Trim, 3000)
            End If
            UpdateStatusWindow(listener.Message)
        End If
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Does nothing when no status window is open; any error the form raises is swallowed so it
    ''' cannot disturb polling or message handling.
    ''' </summary>
    Private Sub UpdateStatusWindow(ByVal status As String)
        If Not frmStatus Is Nothing Then
            Try
                frmStatus.AddStatusInfo(status)
            Catch ex As Exception
                'just ignore this error
            End Try
        End If
        GarbageCollect()
    End Sub

    ''' <summary>
    ''' Exits at once when the user session ends, without the cleanup in ExitController.
    ''' </summary>
    Private Sub ShutDownDetected(ByVal sender As Object, ByVal arg As Microsoft.Win32.SessionEndedEventArgs)
        Application.Exit()
        End
    End Sub

    ''' <summary>
    ''' Only the first running instance continues; a second copy exits immediately.
    ''' </summary>
    Public Sub Main()
        If Instance.PrevInstance.InstanceExist Then
            Application.Exit()
            End
        End If

        ' If the controller cannot be created, it stays Nothing and Main returns without showing
        ' any interface.
        Try
            mvarServiceController = New System.ServiceProcess.ServiceController(ServiceName)
        Catch ex As Exception
        End Try

        AddHandler Microsoft.Win32.SystemEvents.SessionEnded, AddressOf ShutDownDetected
        If Not mvarServiceController Is Nothing Then
            ' The icons must be loaded before the NotifyIcon is created, because it uses
            ' IconStopped as its starting icon.
            IconPaused = GetResourceIcon("WLIconPaused.ico")
            IconStopped = GetResourceIcon("WLIconStopped.ico")
            IconRunning = GetResourceIcon("WLIconRunning.ico")

            'setup notify icon
            mvarNotifyIcon = New System.Windows.Forms.NotifyIcon
            With mvarNotifyIcon
                .Icon = IconStopped
                ' The icon stays hidden until its context menu is attached below.
                .Visible = False
                .Text = String.Format("{0} Monitor", System.Windows.Forms.Application.ProductName)
            End With

            'Populate context menu
            mvarContextMenu = New System.Windows.Forms.ContextMenu
            CreateMenu()
            mvarNotifyIcon.ContextMenu = mvarContextMenu

            'Display the NotifyIcon
            mvarNotifyIcon.Visible = True

            listener.ClientPort = myPort
            listener.Start()

            'Set up timer to check the service status
            Call SetUpTimer()

            ' Runs a message loop with no main form. It keeps the tray icon and timer callbacks
            ' alive until Application.Exit is called.
            Application.Run()
        End If
    End Sub

    ''' <summary>
    ''' Forces a full garbage collection; the handlers in this module call it after their work. Any
    ''' exception from the collector is ignored.
    ''' </summary>
    Public Sub GarbageCollect()
        Try
            System.GC.Collect()
        Catch ex As Exception
            'ignore
        End Try
    End Sub

    ''' <summary>
    ''' Dropping the reference lets StatusBox create a new form next time, and it stops
    ''' UpdateStatusWindow from writing to a closed window.
    ''' </summary>
    Private Sub frmStatus_OnIsClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles frmStatus.OnIsClosed
        frmStatus = Nothing
        GarbageCollect()
    End Sub
End Module
