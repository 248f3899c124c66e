' Runs as a Windows service that, on start, reads an XML settings file beside the executable and
' starts one background job for each configured row in several settings tables. Each job is wired
' to OnError and OnStatusChanged, which write to the Windows event log and echo the text as a UDP
' packet to a listener on the local machine. Started jobs are kept in JobThreads so that OnStop
' can reach them. Missing or incomplete configuration is logged, broadcast and then thrown, which
' makes the start fail.
Imports System.IO
Imports System.ServiceProcess
Imports System.Environment
Imports System.Windows.Forms
Imports Symphony.Interlude.Service.Common
Public Class UniInterfaceService
	Inherits System.ServiceProcess.ServiceBase

	' The main entry point for the process
	<MTAThread()> _
	Shared Sub Main()
		Dim ServicesToRun() As System.ServiceProcess.ServiceBase

		' More than one user Service may run within the same process. To add
		' another service to this process, change the following line to
		' create a second service object.
		ServicesToRun = New System.ServiceProcess.ServiceBase() {New UniInterfaceService}

		' Run blocks and hands control to the Service Control Manager, which then calls OnStart
		' and OnStop on this instance.
		System.ServiceProcess.ServiceBase.Run(ServicesToRun)
	End Sub

	'Required by the Component Designer
	Private components As System.ComponentModel.IContainer

	Public Sub New()
		MyBase.New()

		'This call is required by the Component Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	'UserService overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	' Required by the Component Designer
	' NOTE: The following procedure is required by the Component Designer
	' It can be modified using the Component Designer.  Do not modify it
	' using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		'
		' UserService
		'
		Me.CanHandlePowerEvent = True
		Me.CanShutdown = True
		Me.ServiceName = "Symphony Interlude Service"
	End Sub

	''' <summary>
	''' Every started job is added here, whatever its type. The job variable is untyped, reused for
	''' each job, and cast with CType before every member access.
	''' </summary>
	Dim JobThreads As New ArrayList
	Dim job
	''' <summary>
	''' This is the local UDP port that status and error packets are sent to.
	''' </summary>
	Dim myPort As Integer = 8999

	Private ServerSettings As New dsSettings
	''' <summary>
	''' Each ImportFiles row rebuilds this string in turn, so after OnStart it holds the string for
	''' the last such row.
	''' </summary>
	Private ConStringSym As String = ""
	Private ConstringOlv As String = ""
	Private Sub SendUDPPacket(ByVal message As String)
		Try
			' A new Sender is created for each message. If encoding or sending fails, the text
			' still reaches the event log, marked as an error.
			Dim sender As New Symphony.Interlude.Service.Common.UDP.Sender
			sender.Protocol = System.Net.Sockets.ProtocolType.Udp
			sender.ClientAddress = System.Net.IPAddress.Parse("127.0.0.1")
			sender.ClientPort = myPort
			sender.Encode = Symphony.Interlude.Service.Common.UDP.EncodingType.ASCII
			sender.SendMessage(message)
		Catch ex As Exception
			LogEvent(message, True)
		End Try
	End Sub
	Private Sub OnError(ByVal sender As Object, ByVal e As System.Exception)
		LogEvent(e.Message.ToUpper + Chr(13) + Chr(10) + e.StackTrace, True)
		' The event log entry keeps the stack trace on separate lines, but the UDP text is
		' flattened to one line: each CR becomes a space and each LF is dropped, so "a" CR LF "b"
		' arrives as "a b".
		SendUDPPacket(e.Message.ToUpper + " " + e.ToString.Replace(Chr(13), " ").Replace(Chr(10), ""))
	End Sub

	Private Sub OnStatusChanged(ByVal sender As Object, ByVal s As BaseInterface.StatusInfo)
		LogEvent(s.Message.ToUpper, False)
		SendUDPPacket(s.Message.ToUpper)
	End Sub

	Protected Overrides Sub OnStart(ByVal args() As String)

		' Add code here to start your service. This method should set things
		' in motion so your service can do its work.
		Dim Oki As Boolean = False
		' Application.StartupPath is the folder of the service executable, so the settings file
		' must sit beside it. If the file is missing, the Else branch fails the start.
		Dim xmlPath As String = Application.StartupPath() + "\Symphony.Interlude.Settings.XML"
		If File.Exists(xmlPath) Then

			' ReadSchema applies the schema embedded in the file when loading the typed dsSettings
			' tables.
			ServerSettings.ReadXml(xmlPath, XmlReadMode.ReadSchema)
			Dim Row As dsSettings.ArchivesRow
			Dim Row1 As dsSettings.EmailNotificationsRow
			Dim Row2 As dsSettings.ImportFilesRow
			Dim Row3 As dsSettings.FileAgingRow
			Dim Row4 As dsSettings.IntegrationSiteInfoRow
			Dim Rows5 As dsSettings.IntegrationFieldMappingDataTable
			Dim Row5 As dsSettings.IntegrationFieldMappingRow
			Dim Row6 As dsSettings.IntegrationFieldMappingRow
			Dim Rows As dsSettings.HeartBeatRow
			Dim Row7 As dsSettings.HeartBeatSitesRow
			' Oki records whether at least one section produced work. If it is still False at the
			' end, the start is failed below.
			If ServerSettings.Archives.Rows.Count > 0 Then
				For Each Row In ServerSettings.Archives.Rows
					' A single row with a blank URL or access key throws and stops the whole
					' start, while jobs started from earlier rows stay in JobThreads.
					If Row.WSURL.Trim.Length = 0 OrElse Row.WSSAK.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (EM)!")
						SendUDPPacket("* Service has not been configured properly (EM)!")
						Throw New Exception("Service has not been configured properly (EM)!")
					End If
					job = New ArchiverClass
					AddHandler CType(job, ArchiverClass).OnError, AddressOf OnError
					AddHandler CType(job, ArchiverClass).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, ArchiverClass).HostURL = Row.WSURL
					CType(job, ArchiverClass).ServerAccessKey = Row.WSSAK
					CType(job, ArchiverClass).ConnectionString = ConStringSym
					CType(job, ArchiverClass).Interval = Row.ScanRate
					CType(job, ArchiverClass).ServiceName = ServiceName
					CType(job, ArchiverClass).Start()
					JobThreads.Add(job)
					Oki = True
				Next
			End If
			If ServerSettings.EmailNotifications.Rows.Count > 0 Then
				For Each Row1 In ServerSettings.EmailNotifications.Rows
					If Row1.WSURL.Trim.Length = 0 OrElse Row1.WSSAK.Trim.Length = 0 OrElse Row1.Site.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (EM)!")
						SendUDPPacket("* Service has not been configured properly (EM)!")
						Throw New Exception("Service has not been configured properly (EM)!")
					End If
					job = New EmailNotifications
					AddHandler CType(job, EmailNotifications).OnError, AddressOf OnError
					AddHandler CType(job, EmailNotifications).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, EmailNotifications).HostURL = Row1.WSURL
					CType(job, EmailNotifications).ServerAccessKey = Row1.WSSAK
					CType(job, EmailNotifications).ConnectionString = ConStringSym
					CType(job, EmailNotifications).Site = Row1.Site
					CType(job, EmailNotifications).Interval = Row1.ScanRate
					CType(job, EmailNotifications).ServiceName = ServiceName
					CType(job, EmailNotifications).Start()
					JobThreads.Add(job)
					Oki = True
				Next
			End If
			If ServerSettings.ImportFiles.Rows.Count > 0 Then
				Oki = True
				For Each Row2 In ServerSettings.ImportFiles.Rows
					If Row2.SQL_Server.Trim.Length = 0 OrElse Row2.SQL_Database.Trim.Length = 0 OrElse Row2.SQL_Account.Trim.Length = 0 OrElse Row2.SQL_Password.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (DB)!")
						SendUDPPacket("* Service has not been configured properly (DB)!")
						Throw New Exception("Service has not been configured properly (DB)!")
					End If
					' Each row overwrites ConStringSym with its own server and credentials before
					' the watcher copies it, so each watcher gets the string built from its own
					' row.
					ConStringSym = String.Format("data source={0};initial catalog={1};user id={2};password={3};persist security info=True;workstation id=APPSERVER;packet size=4096;max pool size=1000;application name={4}", _
					Row2.SQL_Server, Row2.SQL_Database, Row2.SQL_Account, Row2.SQL_Password, "SYMPHONY.INTERLUDE")

					job = New DataFeedWatcher
					AddHandler CType(job, DataFeedWatcher).OnError, AddressOf OnError
					AddHandler CType(job, DataFeedWatcher).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, DataFeedWatcher).ConnectionString = ConStringSym
					CType(job, DataFeedWatcher).Site = Row2.Site
					CType(job, DataFeedWatcher).ServiceName = ServiceName
					CType(job, DataFeedWatcher).Path = Row2.SourcePath
					CType(job, DataFeedWatcher).Method = Row2.Method
					CType(job, DataFeedWatcher).Start()
					JobThreads.Add(job)
				Next
			End If
			If ServerSettings.FileAging.Rows.Count > 0 Then
				Oki = True
				For Each Row3 In ServerSettings.FileAging.Rows
					If Row3.Directory.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (FA)!")
						SendUDPPacket("* Service has not been configured properly (FA)!")
						Throw New Exception("Service has not been configured properly (FA)!")
					End If
					job = New FileAging
					AddHandler CType(job, FileAging).OnError, AddressOf OnError
					AddHandler CType(job, FileAging).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, FileAging).ServiceName = ServiceName
					CType(job, FileAging).Directory = Row3.Directory
					' Interval and Retain go through Convert.ToInt32. A value that cannot be read
					' as a number throws here and fails the start.
					CType(job, FileAging).Interval = Convert.ToInt32(Row3.Interval)
					CType(job, FileAging).IncludeSub = Row3.IncludeSub
					CType(job, FileAging).Retain = Convert.ToInt32(Row3.Retain)
					CType(job, FileAging).Start()
					JobThreads.Add(job)
				Next
			End If

			If ServerSettings.IntegrationSiteInfo.Rows.Count > 0 Then

				For Each Row4 In ServerSettings.IntegrationSiteInfo.Rows
					' The match is case-sensitive. For RENRILIO, Site and Job_Type are overwritten
					' before validation, so those columns may be blank in the file.
					If Row4.Method.Equals("RENRILIO") Then
						Row4.Site = "RENRILIO GCS"
						Row4.Job_Type = "RENRILIO"
					End If
					' Unlike the other sections, an incomplete integration row is only logged and
					' skipped, so one bad site does not stop the others. A skipped row does not
					' set Oki.
					If Row4.Site.Trim.Length = 0 OrElse Row4.Method.Trim.Length = 0 OrElse Row4.Job_Type.Trim.Length = 0 OrElse Row4.WSURL.Trim.Length = 0 OrElse Row4.WSSAK.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (SIS)!")
						SendUDPPacket("* Service has not been configured properly (SIS)!")
						Continue For
					End If
					job = New IntegrationThread
					AddHandler CType(job, IntegrationThread).OnError, AddressOf OnError
					AddHandler CType(job, IntegrationThread).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, IntegrationThread).ServiceName = ServiceName

					CType(job, IntegrationThread).Site = Row4.Site
					CType(job, IntegrationThread).Method = Row4.Method
					CType(job, IntegrationThread).JobType = Row4.Job_Type
					CType(job, IntegrationThread).HostURL = Row4.WSURL
					CType(job, IntegrationThread).ServerAccessKey = Row4.WSSAK

					CType(job, IntegrationThread).InputPath = Row4.Input_Path
					CType(job, IntegrationThread).OutputPath = Row4.Output_Path
					' The interval is fixed at 60 here and is not read from the row.
					CType(job, IntegrationThread).Interval = 60

					CType(job, IntegrationThread).MailServer = Row4.Mail_Server
					CType(job, IntegrationThread).MailFrom = Row4.Mail_From
					CType(job, IntegrationThread).MailSubject = Row4.Mail_Subject
					CType(job, IntegrationThread).MailBody = Row4.Mail_Body
					CType(job, IntegrationThread).TZOffSet = Row4.TZOFFSET

					Select Case Row4.Method
						Case "BIGHAND"
							Rows5 = New dsSettings.IntegrationFieldMappingDataTable
							' The filter keeps only the mapping rows whose SISID matches this
							' site, inserted as a quoted string literal. The matching rows are
							' copied into a new table, so the job receives rows of a separate
							' table rather than rows of the shared settings dataset.
							ServerSettings.IntegrationFieldMapping.DefaultView.RowFilter = String.Format("SISID  ='{0}'", Row4.SISID)
							For Each Row5 In ServerSettings.IntegrationFieldMapping.Select(ServerSettings.IntegrationFieldMapping.DefaultView.RowFilter)
								Row6 = Rows5.NewRow
								Row6.SISID = Row5.SISID
								Row6.Field = Row5.Field
								Row6.Mapping = Row5.Mapping
								Rows5.Rows.Add(Row6)
							Next
							CType(job, IntegrationThread).Fields = Rows5
					End Select
					CType(job, IntegrationThread).Start()
					JobThreads.Add(job)
					Oki = True
				Next
			End If
			If ServerSettings.HeartBeatSites.Rows.Count > 0 AndAlso ServerSettings.HeartBeat.Rows.Count > 0 Then
				' Only the first HeartBeat row is used, and its mail settings and scan rate are
				' shared by every heartbeat site.
				Rows = ServerSettings.HeartBeat.Rows(0)
				For Each Row7 In ServerSettings.HeartBeatSites.Rows
					If Rows.Mail_From.Length = 0 OrElse Rows.Mail_From.Length = 0 OrElse Row7.WSURL.Trim.Length = 0 OrElse Row7.WSSAK.Trim.Length = 0 Then
						LogEvent("Service has not been configured properly (HB)!")
						SendUDPPacket("* Service has not been configured properly (HB)!")
						Throw New Exception("Service has not been configured properly (HB)!")
					End If
					job = New HeartBeatScanner
					AddHandler CType(job, HeartBeatScanner).OnError, AddressOf OnError
					AddHandler CType(job, HeartBeatScanner).OnStatusChanged, AddressOf OnStatusChanged

					CType(job, HeartBeatScanner).HostURL = Row7.WSURL
					CType(job, HeartBeatScanner).ServerAccessKey = Row7.WSSAK
					CType(job, HeartBeatScanner).Interval = Rows.ScanRate
					CType(job, HeartBeatScanner).ServiceName = ServiceName
					CType(job, HeartBeatScanner).MailServer = Rows.Mail_Server
					CType(job, HeartBeatScanner).MailFrom = Rows.Mail_From
					CType(job, HeartBeatScanner).MailSubject = Rows.Mail_Subject
					CType(job, HeartBeatScanner).MailBody = Rows.Mail_Body

					' The trailing semicolon is written back into the row, so later iterations
					' find it already there. Split then yields a final empty entry: "a;b" becomes
					' "a;b;" and splits into "a", "b" and "".
					If Not Rows.Emails.Trim.EndsWith(";") Then
						Rows.Emails = Rows.Emails.Trim & ";"
					End If
					CType(job, HeartBeatScanner).ToEmails = Rows.Emails.Split(CChar(";"))
					CType(job, HeartBeatScanner).Start()
					JobThreads.Add(job)
					Oki = True
				Next
			End If
			If Not Oki Then
				LogEvent("Service has not been configured properly!")
				SendUDPPacket("* Service has not been configured properly!")
				Throw New Exception("Service has not been configured properly!")
			End If
		Else
            LogEvent("Service has not been configured properly!")
            ' The path that was looked for is appended directly after the UDP text, to show where
            ' the file was expected.
            SendUDPPacket("* Service has not been configured properly!" + xmlPath)
			Throw New Exception("Service has not been configured properly!")
		End If

		Try
			' Any exception from the forced collection is swallowed, so it cannot fail an
			' otherwise completed start.
			GC.Collect()
		Catch ex As Exception

		End Try
	End Sub

	Protected Overrides Sub OnStop()

		' Add code here to perform any tear-down necessary to stop your service.
		For Each job As Object In JobThreads
			' Only EmailNotifications jobs are stopped and unhooked here. The End statement below
			' then terminates the whole process, and every other job ends with it.
			If TypeOf job Is EmailNotifications Then
				CType(job, EmailNotifications).Stop()
				RemoveHandler CType(job, EmailNotifications).OnStatusChanged, AddressOf OnStatusChanged
				RemoveHandler CType(job, EmailNotifications).OnError, AddressOf OnError
			End If
		Next
		End
	End Sub
	''' <summary>
	''' This overload writes an Information entry.
	''' </summary>
	Private Sub LogEvent(ByVal message As String)
        LogEvent(message, False)
	End Sub
	Private Sub LogEvent(ByVal message As String, ByVal err As Boolean)
		' ServiceName is used as the event source, with event ID and category 0. The err flag
		' chooses Error or Information as the entry type.
		System.Diagnostics.EventLog.WriteEntry(ServiceName, message, CInt(IIf(err, EventLogEntryType.Error, EventLogEntryType.Information)), 0, CType(0, Short))
	End Sub

End Class
