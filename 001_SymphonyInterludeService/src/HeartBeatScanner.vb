Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports Symphony.Interlude.Service.Common
Imports Symphony.Interlude.Service.SymphonyWS
Imports Symphony.Interlude.Service.Communications

''' <summary>
''' Runs a background heartbeat against a Symphony web service, one ExecuteQuery followed by one
''' LogEvent per cycle, and raises status and error events for the outcome. Start creates a named
''' worker thread running HeartBeat_Scanner, which loops while IsRunning and calls
''' CheckForHeartBeats on each pass unless the URL or SAK is blank or the scanner is paused.
''' CheckForHeartBeats reduces every kind of failure to one error string, increments or resets the
''' shared FailureCount and hands the error to SendEmail. FailureCount drives both the email
''' throttling and the shorter retry wait. Stop clears IsRunning first so the loop can exit on its
''' own before the thread is aborted.
''' </summary>
Public Class HeartBeatScanner
	Inherits BaseInterface
	Dim HeartBeatThread As Threading.Thread = Nothing
	Dim mvarMailServer As String = ""
	Dim mvarMailFrom As String = ""
	Dim mvarMailSubject As String = ""
	Dim mvarMailBody As String = ""
	Dim mvarToEmails() As String
	''' <summary>
	''' Counts consecutive failed heartbeats and is reset to zero by the first success, so after the
	''' fifth failure in a row it reads 5.
	''' </summary>
	Private FailureCount As Integer = 0
	Public Property MailServer() As String
		Get
			Return mvarMailServer
		End Get
		Set
			mvarMailServer = Value
		End Set
	End Property
	Public Property MailFrom() As String
		Get
			Return mvarMailFrom
		End Get
		Set
			mvarMailFrom = Value
		End Set
	End Property
	Public Property MailSubject() As String
		Get
			Return mvarMailSubject
		End Get
		Set
			mvarMailSubject = Value
		End Set
	End Property
	Public Property MailBody() As String
		Get
			Return mvarMailBody
		End Get
		Set
			' A blank body is replaced by a default text, so the first line of each alert email is
			' never empty.
			If Value.Trim.Length = 0 Then Value = "Symphony Interlude Heart Beat Failure"
			mvarMailBody = Value
		End Set
	End Property
	Public Property ToEmails() As String()
		Get
			Return mvarToEmails
		End Get
		Set(value As String())
			mvarToEmails = value
		End Set
	End Property
	Private Sub SendEmail(ByVal mssg As String)
		Dim msg As String = String.Format("{0} {1} URL for Instance: {2} {3} {4}", mvarMailBody, vbCrLf, Me.mvarHostURL, vbCrLf, mssg.ToString)
		' Sends only when the failure count is a positive multiple of five, so a run of 12
		' failures mails every recipient on the 5th and 10th failures only. Blank addresses are
		' skipped, and each message gets its own SMTP client, which is disposed even if sending
		' throws.
		If FailureCount > 0 AndAlso FailureCount Mod 5 = 0 Then
			For Each toEmail As String In mvarToEmails
				If toEmail.Trim.Length > 0 Then
					Dim smtp As New SMTPClient.SMTP
					Try
						If mvarMailServer.Trim.Length > 0 Then
							smtp.Mail(mvarMailServer, toEmail, mvarMailFrom, mvarMailSubject, msg)
						Else
							' With no mail server set, the overload without a server argument is
							' used.
							smtp.Mail(toEmail, mvarMailFrom, mvarMailSubject, msg)
						End If
					Finally
						smtp.Dispose()
					End Try
				End If
			Next
		End If
	End Sub
	Private Function GetTheError(ByRef symws As SymphonyWebService) As String
		Dim lastError As String = ""
		Try
			lastError = symws.GetLastError(Me.mvarSAK)
		Catch ex As Exception
			lastError = ex.Message
			' An exception message is kept only when it contains the null-reference text, and any
			' other exception yields an empty string, which callers treat as no error.
			If lastError.Trim.Length > 0 AndAlso lastError.IndexOf("Object reference not set to an instance of an object") < 0 Then lastError = ""
		End Try
		Return lastError
	End Function
	Private Sub CheckForHeartBeats()
		Dim heartbeatError As String = ""
		Dim heartbeatErrored As Boolean = False
		Dim responseTime As Integer = 0
		'Set cookie container
		Dim cookieJar As New CookieContainer
		ServicePointManager.ServerCertificateValidationCallback =
				 New RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
		'Create web service reference
		Dim symws As New SymphonyWebService
		' Appends a slash only when one is missing, so repeated heartbeats do not keep lengthening
		' the stored URL.
		mvarHostURL &= IIf(mvarHostURL.EndsWith("/"), "", "/")
		symws.Url = mvarHostURL.Trim & "Web Services/SymphonyWebService.asmx"
		'Optional- Use a Pre-initialized CookieContainer
		symws.CookieContainer = cookieJar
		symws.Timeout = 120000
		Dim ds As DataSet
		Dim TickCount As DateTime
		Try
			TickCount = Now
			ds = symws.ExecuteQuery(Me.mvarSAK, Databases.JOBS, "SELECT TOP 5 * FROM EVENTS WITH (NOLOCK)", TimeZone.CurrentTimeZone.StandardName)
			If ds Is Nothing Then
				heartbeatError = GetTheError(symws)
				If heartbeatError.Trim.Length = 0 Then heartbeatError = "Did not received a response from the server"
				heartbeatErrored = True
			End If
			If Not heartbeatErrored Then
				' Ticks are 100-nanosecond units, so dividing by 10000 gives milliseconds: a 2.5
				' second call is 25,000,000 ticks, or 2500 ms. Anything over 60000 ms is treated
				' as a failure.
				responseTime = CInt((Now.Ticks - TickCount.Ticks) / 10000)
				If responseTime > 60000 Then
					heartbeatError = String.Format("The server took over 60 seconds to respond to the heart beat request, response time {0} ms", responseTime)
					heartbeatErrored = True
				End If
				If Not heartbeatErrored Then
					symws.LogEvent(Me.mvarSAK, "*", "ADMIN", Me.mvarHostURL, "SERVER HEART BEAT HAS BEEN PERFORMED", responseTime)
					'Look to see if any errors occurred
					heartbeatError = GetTheError(symws)
					' The service's last error is checked after logging, so a logging problem that
					' did not throw still counts as a failed heartbeat.
					If heartbeatError.Trim.Length > 0 Then heartbeatErrored = True
				End If
			End If
		Catch ex As Exception
			heartbeatError = ex.Message
			heartbeatErrored = True
		End Try
		' Any failure path, whether a null result, a slow reply, a reported error or an exception,
		' ends here. An email failure is raised as an error, so status is still updated.
		If heartbeatErrored Then
			FailureCount += 1
			Try
				SendEmail(heartbeatError & "")
			Catch ex As Exception
				RaiseOnError("Heartbeat Scanner", ex.Message)
			End Try
			UpdateStatus("Heartbeat Scanner", String.Format("{0} ({1})", heartbeatError, mvarHostURL))
		Else
			FailureCount = 0
		End If
		Try
			GC.Collect()
		Catch ex As Exception

		End Try
	End Sub
	Private Sub HeartBeat_Scanner()
		Try
			Dim nextDate As DateTime
			Dim thisDate As DateTime
			Dim thisInterval As Integer
			Try
				Threading.Thread.Sleep(1000)
				UpdateStatus("HeartBeat Scanner", "Running HeartBeat Scanner")
				Me.IsRunning = True
				Do While IsRunning
					If mvarHostURL.Trim.Length = 0 Then
						RaiseOnError("HeartBeat Scanner", "Symphony Web Service URL not provided")
					ElseIf mvarSAK.Trim.Length = 0 Then
						RaiseOnError("HeartBeat Scanner", "Symphony SAK for URL not provided")
					ElseIf Not IsPaused Then
						UpdateStatus("HeartBeat Scanner", String.Format("Sending heart beat to {0}", mvarHostURL))
						CheckForHeartBeats()
					End If
					' After any failure the next attempt comes 25 seconds later instead of after
					' the configured Interval, which is also read in seconds.
					If FailureCount > 0 Then
						thisInterval = 25
					Else
						thisInterval = Interval
					End If
					thisDate = Now
					nextDate = Now.AddSeconds(thisInterval)
					UpdateStatus("HeartBeat Scanner", String.Format("waiting for next scan at {0:MM/dd/yyyy hh:mm:ss ttt} ({1})", nextDate, mvarHostURL))
					' The wait is polled every 55 ms and rechecks IsRunning, so clearing it ends
					' the wait almost at once.
					Do While DateDiff(DateInterval.Second, thisDate, Now) < thisInterval AndAlso IsRunning
						Threading.Thread.Sleep(55)
					Loop
				Loop
				UpdateStatus("HeartBeat Scanner", "Stopped")
			Catch ex As Threading.ThreadAbortException
				RaiseOnError("HeartBeat Scanner", ex.ToString)
			Catch ex As Exception
				RaiseOnError("HeartBeat Scanner", ex.ToString)
			End Try
		Finally
			IsRunning = False
			IsPaused = False
			UpdateStatus("HeartBeat Scanner", "Stopped")
		End Try
	End Sub
	''' <summary>
	''' Gives the worker up to 60 seconds to reach the Stopped state, then calls Abort on it and
	''' clears the reference.
	''' </summary>
	Private Sub StopScannerThread()
		UpdateStatus("Stopping HeartBeat scanner", "")
		If HeartBeatThread IsNot Nothing Then
			Dim ThreadKill As DateTime = Now
			Do While DateDiff(DateInterval.Second, ThreadKill, Now) < 60
				If HeartBeatThread.ThreadState = Threading.ThreadState.Stopped Then Exit Do
				Threading.Thread.Sleep(55)
			Loop
			HeartBeatThread.Abort()
			HeartBeatThread = Nothing
		End If
		UpdateStatus("Stopped HeartBeat scanner", "")
	End Sub
	Private Sub StartScannerThread()
		' Spaces in the service name become underscores, and the site is appended to the thread
		' name.
		Dim ThreadName As String = mvarServiceName.Replace(" ", "_") & "_HeartBeat_SCANNER" & mvarSite
		UpdateStatus("Starting HeartBeat scanner", "")
		If HeartBeatThread IsNot Nothing Then
			HeartBeatThread.Abort()
		End If
		HeartBeatThread = New Threading.Thread(AddressOf HeartBeat_Scanner)
		HeartBeatThread.Name = ThreadName
		HeartBeatThread.Start()
	End Sub
	Public Overrides Sub Start()
		StartScannerThread()
	End Sub
	''' <summary>
	''' IsRunning is cleared before the stop wait, letting the loop finish normally instead of being
	''' aborted.
	''' </summary>
	Public Overrides Sub [Stop]()
		IsRunning = False
		UpdateStatus("Stopping", "")
		StopScannerThread()
		UpdateStatus("Stopped", "")
	End Sub
End Class
