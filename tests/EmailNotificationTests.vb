Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

''' <summary>The e-mail transactions of each active site are mailed, logged and dropped.</summary>
<TestFixture>
Public Class EmailNotificationTests

    ''' <summary>
    ''' A site with both an active password reset and a completed-job notice queued must produce one
    ''' mail for each. It must also write an event comment for each and leave no EMAIL rows in
    ''' TRANS_LOG.
    ''' </summary>
    <Test>
    Public Sub PasswordResetAndNoticeAreMailedLoggedAndDropped()
        Using symphony As New StandIn, smtp As New SmtpServer, svc As New ServiceHost
            symphony.Start()
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN")

            Dim reset As String = smtp.WaitFor("Your new password is")
            StringAssert.Contains("To: jdoe@example.test", reset)
            ' The lazy group stops at the first closing single quote after the phrase, so the
            ' captured password is everything between the two quotes.
            Dim password As String = Regex.Match(reset, "Your new password is '(.+?)'").Groups(1).Value
            Dim notice As String = smtp.WaitFor("Your Symphony job ticket has been completed.")
            StringAssert.Contains("To: requestor@example.test", notice)
            StringAssert.Contains("http://symphony.example.test/feedback", notice)

            Dim data As DataSet = symphony.Data
            ' The stored value must be the SHA-1 of the mailed password's UTF-8 bytes, written as
            ' upper-case hex. BitConverter puts dashes between bytes, which are removed; bytes
            ' 0A-1B become "0A1B".
            Dim hash As String = BitConverter.ToString(SHA1.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(password))).Replace("-", "")
            Assert.AreEqual(hash, data.Tables("USERS").Select("USER = 'jdoe'")(0)("PASSWORD"))
            ' No EMAIL rows left shows that each sent transaction was dropped after mailing.
            Assert.AreEqual(0, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'EMAIL'").Length)
            Dim events = data.Tables("EVENTS").Rows.Cast(Of DataRow).Select(Function(r) r("COMMENTS").ToString).ToList
            ' IsSubsetOf lets EVENTS hold other comments as well; only these two must be present.
            CollectionAssert.IsSubsetOf({"Sent PWDRESET notice to jdoe@example.test", "Sent COMPLETED notice to requestor@example.test for job # 1001"}, events)
        End Using
    End Sub

    ''' <summary>
    ''' Under a French culture, to two recipients, with lines that start with a dot: the mail
    ''' reaches both, dated in English as mail headers must be, with its text whole.
    ''' </summary>
    <Test>
    Public Sub NoticeReachesEveryRecipientWholeAndDatedInEnglish()
        Using symphony As New StandIn, smtp As New SmtpServer, svc As New ServiceHost
            symphony.Edit(Sub(ds)
                              ' One field holds two comma-separated addresses, and both must
                              ' receive the same message.
                              ds.Tables("JOB_TICKETS").Select("JOB_NO = '1001'")(0)("REQUESTOR_EMAIL") = "requestor@example.test, second@example.test"
                              ' Lines made of a lone dot, and a line starting with a dot, test
                              ' SMTP dot-stuffing. A bare "." line ends the DATA section, so the
                              ' text must arrive with both dots and ".NET" intact.
                              ds.Tables("NOTIFICATIONS").Select("TRAN_TYPE = 'COMPLETED'")(0)("MESSAGE") = ".NET job done" & vbCrLf & "." & vbCrLf & "." & vbCrLf & "Your Symphony job ticket has been completed."
                          End Sub)
            symphony.Start()
            ' The service's LANG is set to a French culture, so a Date header built with
            ' culture-dependent formatting would carry French day and month names.
            svc.Variables("LANG") = "fr_FR.UTF-8"
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            Dim notice As String = smtp.WaitFor("Your Symphony job ticket has been completed.").Replace(vbCr, "")
            StringAssert.Contains("X-RcptTo: requestor@example.test, second@example.test", notice)
            StringAssert.Contains(vbLf & ".NET job done" & vbLf & "." & vbLf & "." & vbLf & "Your Symphony job ticket", notice)
            ' The pattern needs English day and month abbreviations and a +0000 offset on a line
            ' of its own ((?m)), so a localized or non-zero-offset date fails.
            StringAssert.IsMatch("(?m)^Date: (Mon|Tue|Wed|Thu|Fri|Sat|Sun), \d\d (Jan|Feb|Mar|Apr|May|Jun|Jul|Aug|Sep|Oct|Nov|Dec) \d{4} \d\d:\d\d:\d\d \+0000$", notice)
        End Using
    End Sub

    ''' <summary>
    ''' A mail server that takes the connection and never answers: each mail gives up after its
    ''' timeout, is logged as not sent, and its transaction stays for the next scan.
    ''' </summary>
    <Test>
    Public Sub UnsentMailIsLoggedAndItsTransactionKept()
        ' The listener accepts connections on loopback port 25, but nothing reads or replies, so
        ' each mail attempt waits until the service's client times out.
        Dim silent As New TcpListener(IPAddress.Loopback, 25)
        silent.Start()
        Try
            Using symphony As New StandIn, svc As New ServiceHost
                symphony.Start()
                svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
                svc.Start()
                ' The 150-second wait covers both mails running out their timeouts before the scan
                ' reaches its idle message.
                svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN", 150)
                Dim data As DataSet = symphony.Data
                Dim events = data.Tables("EVENTS").Rows.Cast(Of DataRow).Select(Function(r) r("COMMENTS").ToString).ToList
                CollectionAssert.IsSubsetOf({"Unable to sent PWDRESET notice to jdoe@example.test", "Unable to send COMPLETED notice to requestor@example.test for job # 1001"}, events)
                ' Two EMAIL rows remain, so the failed mails are kept for the next scan instead of
                ' being dropped.
                Assert.AreEqual(2, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'EMAIL'").Length)
            End Using
        Finally
            ' Stopping in Finally releases port 25 even when an assertion fails, so the port is
            ' not left held by this test.
            silent.Stop()
        End Try
    End Sub

    <Test>
    Public Sub SiteWithoutFromAddressIsReportedAndLeftAlone()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Edit(Sub(ds) ds.Tables("SITES").Select("SITE = 'MAIN'")(0)("MAIL_FROM") = "")
            symphony.Start()
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            svc.WaitFor("SITE (MAIN) IS NOT CONFIGURED CORRECTLY, MISSING ""FROM"" ADDRESS")
            ' The idle message after the error shows the scan finishes even though the site is
            ' skipped.
            svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN")
            StringAssert.Contains("SITE (MAIN) IS NOT CONFIGURED CORRECTLY, MISSING ""FROM"" ADDRESS", svc.EventLog)
            Assert.AreEqual(2, symphony.Data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'EMAIL'").Length)
        End Using
    End Sub

End Class
