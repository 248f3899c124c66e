Imports System.Security.Cryptography
Imports System.Net

Public Class EmailNotifications
    Inherits Symphony.Interlude.Service.Common.BaseInterface

    Private NotificationThread As Threading.Thread = Nothing
    Private WithEvents mail As Symphony.Interlude.Service.Communications.SMTPClient.SMTP
    ''' <summary>
    ''' One scan pass: it lists active sites from the web service, loads each site's mail settings,
    ''' then works through that site's queued EMAIL transactions. A transaction is dropped from the
    ''' queue only when every message it produced was sent, so a failed one is retried on a later
    ''' pass.
    ''' </summary>
    Private Sub CheckForNotifications()
        Dim strResponse As String = ""
        Dim strDestination As String = ""
        Dim strFrom As String = ""
        Dim strSubject As String = ""
        Dim strMessage As String = ""
        Dim strSignature As String = ""
        Dim dsSymphony As DataSet = Nothing
        Dim bValid As Boolean = False

        Dim oCookies As New System.Net.CookieContainer
        ' The callback is set on ServicePointManager, so it governs certificate checks for all
        ' HTTPS requests in the process, not only this client.
        System.Net.ServicePointManager.ServerCertificateValidationCallback = _
        New System.Net.Security.RemoteCertificateValidationCallback(AddressOf ValidateCertificate)
        Dim Symphony As SymphonyWS.SymphonyWebService = New SymphonyWS.SymphonyWebService
        ' The shared cookie container lets cookies set by one web-service call be sent back on
        ' later calls in the same pass.
        Symphony.CookieContainer = oCookies
        ' A slash is appended only when missing, so repeating this each pass leaves the field
        ' unchanged after the first; a host ending in "app" becomes "app/" and the service address
        ' becomes "app/Web Services/SymphonyWebService.asmx".
        mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
        Symphony.Url = Me.mvarHostURL.Trim & "Web Services/SymphonyWebService.asmx"
        Try
            ' A Nothing result means the service reported a failure, whose text GetLastError
            ' returns; that or an exception ends the whole pass before any site is touched.
            dsSymphony = Symphony.GetActiveSites(mvarSAK)
            If dsSymphony Is Nothing Then
                UpdateStatus("Notification Scanner", String.Format("1a) {0}", Symphony.GetLastError(mvarSAK)))
                Exit Sub
            End If
        Catch ex As Exception
            UpdateStatus("Notification Scanner", String.Format("1) {0} {1}", ex.Message, ex.StackTrace))
            Exit Sub
        End Try
        For Each dr As DataRow In dsSymphony.Tables(0).Rows
            Try
                ' mvarSite is shared state: GetListOfEmailTransactions and the LogEvent calls
                ' below read it, so it must hold the current site before they run, and it keeps
                ' the last site's value after the loop.
                mvarSite = dr.Item("SITE")
                Dim dsSite As DataSet = Symphony.GetSiteInfo(mvarSAK, mvarSite)
                ' MAIL_SERVER may be empty, in which case the Mail overload without a server
                ' argument is used below.
                strResponse = dsSite.Tables(0).Rows(0).Item("MAIL_SERVER").ToString
                ' Square brackets in the stored sender become angle brackets, so "Support [box]"
                ' is sent as "Support <box>".
                strFrom = dsSite.Tables(0).Rows(0).Item("MAIL_FROM").ToString.Replace("[", "<").Replace("]", ">")
                strSubject = dsSite.Tables(0).Rows(0).Item("DEFAULT_SUBJECT").ToString
                strMessage = dsSite.Tables(0).Rows(0).Item("DEFAULT_MESSAGE").ToString
                strSignature = dsSite.Tables(0).Rows(0).Item("DEFAULT_SIGNATURE").ToString
                ' A site with no settings row, or with a missing column, throws above and is
                ' skipped through the catch; a blank sender also skips it.
                bValid = True
                If strFrom.Trim.Length = 0 Then
                    bValid = False
                    RaiseOnError("Notification Scanner", String.Format("Site ({0}) is not configured correctly, missing ""from"" address", mvarSite))
                End If
            Catch ex As Exception

                UpdateStatus("Notification Scanner", String.Format("2) {0} {1} {2}", mvarSite, ex.Message, ex.StackTrace))
                bValid = False
            End Try
            If bValid Then
                Try
                    UpdateStatus("Notification Scanner", "checking for email notification request")
                    ' Nothing means the transaction log could not be read, which is reported
                    ' differently from an empty list.
                    Dim dt As dsSymphony.TransactionsDataTable = GetListOfEmailTransactions(Symphony)
                    If Not dt Is Nothing Then
                        If dt.Rows.Count > 0 Then
                            For Each drTrans As dsSymphony.TransactionsRow In dt.Rows
                                Try
                                    ' The type is trimmed and upper-cased first, so "pwdreset "
                                    ' also takes the password branch; every other type goes to the
                                    ' job-notice branch.
                                    Select Case drTrans.TransactionType.Trim.ToUpper
                                        Case "PWDRESET"
                                            ' Stays True unless a send fails; if no rows come
                                            ' back, or all have a blank email, the transaction is
                                            ' still dropped below.
                                            Dim bValidEvent As Boolean = True
                                            ' ResetUserPassword has already stored the new
                                            ' passwords for users with an email before any mail is
                                            ' sent here.
                                            Dim dtPWD As dsSymphony.PasswordResetDataTable = ResetUserPassword(Symphony, drTrans.TransactionID)
                                            If Not dtPWD Is Nothing Then
                                                For Each drReset As dsSymphony.PasswordResetRow In dtPWD.Rows
                                                    ' Rows with a blank email did not get a new password
                                                    ' stored in ResetUserPassword, and they get no mail.
                                                    If drReset.Email.Trim.Length > 0 Then
                                                        Dim strBody As New System.Text.StringBuilder
                                                        UpdateStatus("Notification Scanner", String.Format("sending password reset to {0}", drReset.Email))
                                                        strBody.AppendFormat("{0}", strMessage)
                                                        strBody.Append(vbCrLf)
                                                        strBody.Append(vbCrLf)
                                                        strBody.AppendFormat("Password reset processed for {0} {1}", drReset.FIRST_NAME, drReset.Last_Name)
                                                        strBody.Append(vbCrLf)

                                                        strBody.AppendFormat("{0},", drReset.FIRST_NAME)
                                                        strBody.Append(vbCrLf)
                                                        strBody.AppendFormat("   Your request for a new password has been processed.  Your new password is '{0}'.", drReset.PWD)
                                                        strBody.Append(vbCrLf)

                                                        If strSignature.Trim.Length > 0 Then
                                                            strBody.Append(vbCrLf)
                                                            strBody.Append(strSignature.ToString)
                                                            strBody.Append(vbCrLf)
                                                        End If
                                                        ' This local client is not the WithEvents field, so
                                                        ' its server responses are not relayed to the status
                                                        ' log.
                                                        Dim sendmail As New Symphony.Interlude.Service.Communications.SMTPClient.SMTP()
                                                        Dim bMessage As Boolean = False
                                                        If strResponse.Trim.Length > 0 Then
                                                            bMessage = sendmail.Mail(strResponse, drReset.Email, strFrom, strSubject, strBody.ToString)
                                                        Else
                                                            bMessage = sendmail.Mail(drReset.Email, strFrom, strSubject, strBody.ToString)
                                                        End If
                                                        If bMessage Then
                                                            Symphony.LogEvent(mvarSAK, mvarSite, "INTERLUDE", "SYMPHONY.INTERLUDE.SERVICE", String.Format("Sent {0} notice to {1}", drTrans.TransactionType, drReset.Email.ToString), 0)
                                                        Else
                                                            Symphony.LogEvent(mvarSAK, mvarSite, "INTERLUDE", "SYMPHONY.INTERLUDE.SERVICE", String.Format("Unable to sent {0} notice to {1}", drTrans.TransactionType, drReset.Email.ToString), 0)
                                                            bValidEvent = False
                                                        End If
                                                        sendmail.Dispose()
                                                    End If
                                                Next
                                            End If
                                            ' After a failed send the transaction stays queued,
                                            ' and the next pass runs ResetUserPassword again,
                                            ' which generates and stores yet another password.
                                            If bValidEvent Then
                                                Symphony.DropTransaction(mvarSAK, drTrans.TransactionID)
                                            End If
                                        Case Else

                                            Dim bValidEvent As Boolean = True
                                            ' Notices are looked up by the transaction's row
                                            ' reference and type; each returned row carries its
                                            ' own destination, sender, subject, server and message
                                            ' text.
                                            Dim dsNotice As DataSet = Symphony.GetEmailNotification(mvarSAK, drTrans.TransactionRow, drTrans.TransactionType)
                                            If Not dsNotice Is Nothing Then
                                                If dsNotice.Tables.Count > 0 Then
                                                    For Each drNotice As DataRow In dsNotice.Tables(0).Rows
                                                        Dim strBody As New System.Text.StringBuilder
                                                        UpdateStatus("Notification Scanner", String.Format("sending {0} notice to {1} for job #{2}", drTrans.TransactionType, drNotice("DESTINATION").ToString, drNotice("JOB_NO").ToString))
                                                        strBody.AppendFormat("{0}", drNotice("MESSAGE").ToString)
                                                        ' Equals is an exact, case-sensitive comparison on
                                                        ' the untrimmed type, unlike the Select above, and
                                                        ' the feedback text is added only when a feedback
                                                        ' URL is present.
                                                        If drTrans.TransactionType.Equals("COMPLETED") AndAlso drNotice("FEEDBACK_URL").ToString.Trim.Length > 0 Then
                                                            strBody.Append(vbCrLf)
                                                            strBody.Append(drNotice("FEEDBACK_MESSAGE").ToString.Trim)
                                                            strBody.Append(vbCrLf)
                                                            strBody.Append(drNotice("FEEDBACK_URL").ToString.Trim)
                                                        End If
                                                        strBody.Append(vbCrLf)
                                                        If strSignature.Trim.Length > 0 Then
                                                            strBody.Append(vbCrLf)
                                                            strBody.Append(strSignature.ToString)
                                                            strBody.Append(vbCrLf)
                                                        End If
                                                        strBody.Append(vbCrLf)
                                                        mail = New Symphony.Interlude.Service.Communications.SMTPClient.SMTP
                                                        Dim bMessage As Boolean = False
                                                        ' Unlike the reset branch, the server and sender
                                                        ' come from the notice row, not from the site
                                                        ' settings read earlier.
                                                        If drNotice("MAIL_SERVER").ToString.Trim.Length > 0 Then
                                                            bMessage = mail.Mail(drNotice("MAIL_SERVER").ToString, drNotice("DESTINATION").ToString, drNotice("MAIL_FROM").ToString, drNotice("SUBJECT").ToString, strBody.ToString)
                                                        Else
                                                            bMessage = mail.Mail(drNotice("DESTINATION").ToString, drNotice("MAIL_FROM").ToString, drNotice("SUBJECT").ToString, strBody.ToString)
                                                        End If
                                                        ' An attempt is recorded for each notice row,
                                                        ' whether or not the send succeeded.
                                                        Symphony.RecordEmailNotificationAttempt(mvarSAK.ToString, drTrans.TransactionID)
                                                        If bMessage Then
                                                            Symphony.LogEvent(mvarSAK, mvarSite, "INTERLUDE", "SYMPHONY.INTERLUDE.SERVICE", String.Format("Sent {0} notice to {1} for job # {2}", drTrans.TransactionType, drNotice("DESTINATION").ToString, drNotice("JOB_NO").ToString), 0)
                                                        Else
                                                            Symphony.LogEvent(mvarSAK, mvarSite, "INTERLUDE", "SYMPHONY.INTERLUDE.SERVICE", String.Format("Unable to send {0} notice to {1} for job # {2}", drTrans.TransactionType, drNotice("DESTINATION").ToString, drNotice("JOB_NO").ToString), 0)
                                                            bValidEvent = False
                                                        End If
                                                        mail.Dispose()
                                                    Next
                                                End If
                                            End If
                                            ' Any failed send keeps the transaction queued, so all
                                            ' of its notices, including those already sent, are
                                            ' processed again on the next pass.
                                            If bValidEvent Then
                                                Symphony.DropTransaction(mvarSAK, drTrans.TransactionID)
                                            End If
                                    End Select
                                Catch ex As Exception
                                    ' An exception here abandons only this transaction, without
                                    ' dropping it; the loop moves on to the next one.
                                    UpdateStatus("Notification Scanner", String.Format("3) {0} {1}", ex.Message, ex.StackTrace))
                                End Try
                            Next
                        Else
                            UpdateStatus("Notification Scanner", "No email notifications to process at this time")
                        End If
                    Else
                        UpdateStatus("Notification Scanner", "Unabled to access symphony database")
                    End If
                Catch ex As Exception
                    UpdateStatus("Notification Scanner", String.Format("4) {0} {1}", ex.Message, ex.StackTrace))
                End Try
            End If
        Next
        Try
            System.GC.Collect()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Removes the TRANS_LOG row whose TRANID matches id; single quotes are doubled so the value
    ''' stays inside the SQL string literal, e.g. O'Neil becomes O''Neil.
    ''' </summary>
    Private Sub DeleteBill(ByRef symws As SymphonyWS.SymphonyWebService, ByVal id As String)
        Dim query As New System.Text.StringBuilder
        query.Append("DELETE FROM TRANS_LOG WHERE TRANID = ")
        query.AppendFormat(" '{0}'", id.Replace("'", "''"))
        symws.ExecuteScalar(mvarSAK, SymphonyWS.Databases.JOBS, query.ToString, TimeZone.CurrentTimeZone.StandardName)

    End Sub

    ''' <summary>
    ''' Thread body: after a one-second start delay it scans, then waits Interval seconds, and
    ''' repeats until Stop clears IsRunning. A missing host URL, mvarSAK or site raises an error
    ''' each cycle, but the loop keeps running so a later setting can take effect.
    ''' </summary>
    Private Sub Notification_Scanner()
        Try

            Try
                System.Threading.Thread.Sleep(1000)
                UpdateStatus("Notification Scanner", "Running Notification Scanner")
                IsRunning = True
                Do While IsRunning
                    If Me.mvarHostURL.Trim.Length = 0 Then
                        RaiseOnError("Notification Scanner", "Symphony Web Service URL not provided")
                    ElseIf Me.mvarSAK.Trim.Length = 0 Then
                        RaiseOnError("Notification Scanner", "Symphony SAK for URL not provided")
                    ElseIf Me.mvarSite.Trim.Length = 0 Then
                        RaiseOnError("Notification Scanner", "A Symphony site for the URL is required")
                    ElseIf Not IsPaused Then
                        CheckForNotifications()
                    End If
                    Dim tmrLast As DateTime = Now
                    ' mvarInterval counts seconds here; with 300 the next scan is announced five
                    ' minutes ahead.
                    Dim tmrNext As DateTime = Now.AddSeconds(mvarInterval)
                    UpdateStatus("Notification Scanner", "waiting for next scan at " & tmrNext.ToString("MM/dd/yyyy hh:mm:ss ttt"))
                    ' Polling every 55 ms instead of sleeping through the whole interval lets Stop
                    ' end the wait almost at once.
                    Do While DateDiff(DateInterval.Second, tmrLast, Now) < Interval AndAlso IsRunning
                        System.Threading.Thread.Sleep(55)
                    Loop
                Loop
                UpdateStatus("Notification Scanner", "Stopped")

            Catch ex As System.Threading.ThreadAbortException
                RaiseOnError("Notification Scanner", ex.ToString)
            Catch exp As Exception
                RaiseOnError("Notification Scanner", exp.ToString)
            End Try
        Finally
            ' Runs however the thread ended, so a later Start begins with both flags cleared.
            IsRunning = False
            IsPaused = False
            UpdateStatus("Notification Scanner", "Stopped")
        End Try
    End Sub

    ''' <summary>
    ''' Gives the scanner up to 60 seconds to leave its loop on its own, checking every 55 ms, then
    ''' calls Abort either way and forgets the thread; Stop clears IsRunning before calling this.
    ''' </summary>
    Private Sub StopScannerThread()
        UpdateStatus("Stopping notification scanner", "")
        If Not (NotificationThread Is Nothing) Then
            Dim tmrStop As DateTime = Now
            Do While DateDiff(DateInterval.Second, tmrStop, Now) < 60
                If NotificationThread.ThreadState = Threading.ThreadState.Stopped Then
                    Exit Do
                End If
                System.Threading.Thread.Sleep(55)
            Loop
            NotificationThread.Abort()
            NotificationThread = Nothing
        End If
        UpdateStatus("Stopped notification scanner", "")
    End Sub
    Private Sub StartScannerThread()
        ' For example, service "Interlude Svc" and site "A1" give the thread name
        ' "Interlude_Svc_NOTIFICATION_SCANNERA1".
        Dim strMyThreadName As String = mvarServiceName.Replace(" ", "_") & "_NOTIFICATION_SCANNER" & mvarSite
        UpdateStatus("Starting notification scanner", "")
        ' Any earlier scanner is aborted before the new thread starts.
        If Not (NotificationThread Is Nothing) Then
            NotificationThread.Abort()
        End If
        NotificationThread = New Threading.Thread(AddressOf Notification_Scanner)
        NotificationThread.Name = strMyThreadName
        NotificationThread.Start()
    End Sub

    ''' <summary>
    ''' Finds the users linked to a queued transaction by joining users.rguid to trans_log.tran_row,
    ''' gives each a new password from RandomPassword.Generate(8), and returns them so the caller
    ''' can email the plain password; it returns Nothing when the query returns Nothing or finds no
    ''' user.
    ''' </summary>
    Private Function ResetUserPassword(ByRef symws As SymphonyWS.SymphonyWebService, ByVal RowGuid As String) As dsSymphony.PasswordResetDataTable
        Dim query As New System.Text.StringBuilder
        query.Append("select ")
        query.Append(" UID = u.[user],")
        query.Append(" u.first_name,")
        query.Append(" u.last_name, ")
        query.Append(" u.email, ")
        query.Append(" u.RGUID ")
        query.Append(" from ")
        query.Append("      users u with (nolock) ")
        query.Append("      join trans_log t with (nolock) on u.rguid=t.tran_row ")
        ' Quotes are doubled; a Nothing RowGuid is passed through unchanged and formats as an
        ' empty string.
        query.AppendFormat(" where t.tranid='{0}' ", If(RowGuid Is Nothing, RowGuid, RowGuid.Replace("'", "''")))
        Dim ds As DataSet = symws.ExecuteQuery(mvarSAK, SymphonyWS.Databases.JOBS, query.ToString, TimeZone.CurrentTimeZone.StandardName)

        If Not ds Is Nothing Then
            If ds.Tables(0).Rows.Count > 0 Then
                Dim dataset As New dsSymphony.PasswordResetDataTable
                For Each dr As DataRow In ds.Tables(0).Rows
                    Dim newRow As dsSymphony.PasswordResetRow = dataset.NewRow
                    newRow.UID = dr.Item("UID").ToString
                    newRow.PWD = Zalrano.Lea.Controls.UIClasses.RandomPassword.Generate(8)
                    newRow.FIRST_NAME = dr.Item("FIRST_NAME").ToString
                    newRow.Last_Name = dr.Item("LAST_NAME").ToString
                    newRow.Email = dr.Item("EMAIL").ToString
                    newRow.RGUID = dr.Item("RGUID").ToString
                    dataset.AddPasswordResetRow(newRow)
                    ' Only users with an email get the new password stored, hashed in the database
                    ' by dbo.fn_SHA1str; the others keep their old password but still appear in
                    ' the returned table.
                    If newRow.Email.Trim.Length > 0 Then
                        symws.ExecuteScalar(mvarSAK, SymphonyWS.Databases.JOBS, String.Format("update users set PASSWORD=dbo.fn_SHA1str('{0}') where [USER]='{1}'", newRow.PWD.Replace("'", "''"), newRow.UID.Replace("'", "''")), TimeZone.CurrentTimeZone.StandardName)
                    End If
                Next
                Return dataset
            End If
        End If
        Return Nothing
    End Function



    ''' <summary>
    ''' Copies the site's EMAIL transaction-log rows into a typed table, converting each column to a
    ''' string. It returns Nothing only when the service returns Nothing, and an empty table when
    ''' the log has no rows.
    ''' </summary>
    Private Function GetListOfEmailTransactions(ByRef symws As SymphonyWS.SymphonyWebService) As dsSymphony.TransactionsDataTable
        Dim ds As DataSet
        Dim dataset As dsSymphony.TransactionsDataTable
        dataset = New dsSymphony.TransactionsDataTable
        ' Reads mvarSite, so the caller must set it first.
        ds = symws.GetTransactionLogForSite(mvarSAK, mvarSite, "EMAIL")
        If Not ds Is Nothing Then
            For Each dr As DataRow In ds.Tables(0).Rows
                Dim newRow As dsSymphony.TransactionsRow = dataset.NewRow
                newRow.TransactionID = dr.Item("TRANID").ToString
                newRow.Site = dr.Item("TRAN_SITE").ToString
                newRow.Owner = dr.Item("TRAN_OWNER").ToString
                newRow.Service = dr.Item("TRAN_SERVICE").ToString
                newRow.TransactionRow = dr.Item("TRAN_ROW").ToString
                newRow.TransactionType = dr.Item("TRAN_TYPE").ToString
                newRow.Queued = dr.Item("TRAN_QUEUED").ToString
                newRow.Attempts = dr.Item("ATTEMPTS").ToString
                dataset.Rows.Add(newRow)
            Next
        Else
            dataset = Nothing
        End If
        Return dataset
    End Function

    Public Overrides Sub Start()
        StartScannerThread()
    End Sub
    ''' <summary>
    ''' Clearing IsRunning first lets both the scan loop and its wait loop exit at their next check,
    ''' before StopScannerThread starts its 60-second wait.
    ''' </summary>
    Public Overrides Sub [Stop]()
        IsRunning = False
        UpdateStatus("Stopping", "")
        StopScannerThread()
        UpdateStatus("Stopped", "")
    End Sub

    ''' <summary>
    ''' Relays each server response from the client held in the mail field to the status log.
    ''' </summary>
    Private Sub mail_ResponseReceived(ByVal sender As Object, ByVal args As Symphony.Interlude.Service.Communications.SMTPClient.SMTPArgument) Handles mail.ResponseReceived
        UpdateStatus("Notification Scanner", args.Message)
    End Sub
End Class
