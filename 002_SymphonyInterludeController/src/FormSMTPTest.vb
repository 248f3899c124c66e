''' <summary>
''' Sends one test email and shows the SMTP replies as they arrive. Callers set the write-only
''' properties before showing the form. OnLoad starts Timer1, and its tick checks that both
''' addresses are present, then calls the client's Mail. Each ResponseReceived event goes through
''' SetSTMPResponseReceived, which adds a timed row to ListView1 on the form's own thread. Whether
''' the send succeeds, fails or an address is missing, the status stays up for two seconds and the
''' form closes itself.
''' </summary>
Public Class FormSMTPTest
	Private mvarMailServer As String = ""
	Private mvarFromAddress As String = ""
	Private mvarToAddress As String = ""
	Private mvarSubject As String = ""
	Private mvarMessage As String = ""
	Public WriteOnly Property MailServer() As String
		Set(ByVal value As String)
			mvarMailServer = value
		End Set
	End Property
	Public WriteOnly Property MailFrom() As String
		Set(ByVal value As String)
			mvarFromAddress = value
		End Set
	End Property
	Public WriteOnly Property MailTo() As String
		Set(ByVal value As String)
			mvarToAddress = value
		End Set
	End Property
	Public WriteOnly Property Subject() As String
		Set(ByVal value As String)
			mvarSubject = value
		End Set
	End Property
	Public WriteOnly Property Message() As String
		Set(ByVal value As String)
			mvarMessage = value
		End Set
	End Property

	Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
		MyBase.OnLoad(e)
		LabelStatus.Text = "Preparing to send"
		' Sending is left to the timer because OnLoad runs before the form is displayed; this way
		' the window is on screen first.
		Timer1.Enabled = True
	End Sub

	Public Delegate Sub SetSTMPResponseReceivedCallback(ByVal mssg As String)
	Private Sub SetSTMPResponseReceived(ByVal mssg As String)
		Try
			' The event may be raised on another thread. In that case the method calls itself
			' again through Invoke with the same message, so the list is only touched on the
			' thread that owns it.
			If ListView1.InvokeRequired Then
				Dim d As New SetSTMPResponseReceivedCallback(AddressOf SetSTMPResponseReceived)
				Me.Invoke(d, New Object() {mssg})
			Else
				Dim nitem As ListViewItem = ListView1.Items.Add(Now.ToShortTimeString())
				nitem.SubItems.Add(mssg)
				nitem.EnsureVisible()
                ListView1.Refresh()
                Threading.Thread.Sleep(55)
			End If
		Catch ex As Exception

		End Try
	End Sub
	Private Sub SMTP_ResponseReceived(ByVal sender As Object, ByVal e As Symphony.Interlude.Service.Communications.SMTPClient.SMTPArgument)
        SetSTMPResponseReceived(e.Message)
	End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim objClient As New Symphony.Interlude.Service.Communications.SMTPClient.SMTP
		Dim fStatus As Boolean

		' The timer is disabled first, so this runs once and the mail is sent only once.
		Timer1.Enabled = False
		ListView1.Items.Clear()
		AddHandler objClient.ResponseReceived, AddressOf SMTP_ResponseReceived
		If mvarFromAddress.Trim.Length = 0 Then
			LabelStatus.Text = "From email address required"
			LabelStatus.Refresh()
			Threading.Thread.Sleep(2000)
			Me.Close()
			Exit Sub
		End If
		If mvarToAddress.Trim.Length = 0 Then
			LabelStatus.Text = "To email address required"
			LabelStatus.Refresh()
			Threading.Thread.Sleep(2000)
			Me.Close()
			Exit Sub
		End If

		LabelStatus.Text = "Sending test message"
		LabelStatus.Refresh()

		' A blank server selects the four-argument Mail overload, which is given no server.
		' Otherwise the server goes first.
		If mvarMailServer.Trim.Length = 0 Then
			fStatus = objClient.Mail(mvarToAddress, mvarFromAddress, mvarSubject, mvarMessage)
		Else
			fStatus = objClient.Mail(mvarMailServer, mvarToAddress, mvarFromAddress, mvarSubject, mvarMessage)
		End If

		If fStatus Then
			LabelStatus.Text = "Message sent"
		Else
			LabelStatus.Text = "Failed to send messege"
		End If
		LabelStatus.Refresh()
		' Under Mono, Refresh alone doesn't reach the screen before the pause.
		Application.DoEvents()
		Threading.Thread.Sleep(2000)

		' The handler stays attached until after the pause, so replies keep reaching the list
		' while the result is shown.
		RemoveHandler objClient.ResponseReceived, AddressOf SMTP_ResponseReceived
		Me.Close()

	End Sub
End Class
