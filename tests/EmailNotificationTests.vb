Imports System.Security.Cryptography
Imports System.Text.RegularExpressions

''' <summary>The e-mail transactions of each active site are mailed, logged and dropped.</summary>
<TestFixture>
Public Class EmailNotificationTests

    <Test>
    Public Sub PasswordResetAndNoticeAreMailedLoggedAndDropped()
        Using symphony As New StandIn, smtp As New SmtpServer, svc As New ServiceHost
            symphony.Start()
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN")

            Dim reset As String = smtp.WaitFor("Your new password is")
            StringAssert.Contains("To: jdoe@example.test", reset)
            Dim password As String = Regex.Match(reset, "Your new password is '(.+?)'").Groups(1).Value
            Dim notice As String = smtp.WaitFor("Your Symphony job ticket has been completed.")
            StringAssert.Contains("To: requestor@example.test", notice)
            StringAssert.Contains("http://symphony.example.test/feedback", notice)

            Dim data As DataSet = symphony.Data
            Dim hash As String = BitConverter.ToString(SHA1.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(password))).Replace("-", "")
            Assert.AreEqual(hash, data.Tables("USERS").Select("USER = 'jdoe'")(0)("PASSWORD"))
            Assert.AreEqual(0, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'EMAIL'").Length)
            Dim events = data.Tables("EVENTS").Rows.Cast(Of DataRow).Select(Function(r) r("COMMENTS").ToString).ToList
            CollectionAssert.IsSubsetOf({"Sent PWDRESET notice to jdoe@example.test", "Sent COMPLETED notice to requestor@example.test for job # 1001"}, events)
        End Using
    End Sub

    <Test>
    Public Sub SiteWithoutFromAddressIsReportedAndLeftAlone()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Edit(Sub(ds) ds.Tables("SITES").Select("SITE = 'MAIN'")(0)("MAIL_FROM") = "")
            symphony.Start()
            svc.Settings.EmailNotifications.AddEmailNotificationsRow(60, symphony.Url, StandIn.SAK, "MAIN")
            svc.Start()
            svc.WaitFor("SITE (MAIN) IS NOT CONFIGURED CORRECTLY, MISSING ""FROM"" ADDRESS")
            svc.WaitFor("NOTIFICATION SCANNER WAITING FOR NEXT SCAN")
            StringAssert.Contains("SITE (MAIN) IS NOT CONFIGURED CORRECTLY, MISSING ""FROM"" ADDRESS", svc.EventLog)
            Assert.AreEqual(2, symphony.Data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'EMAIL'").Length)
        End Using
    End Sub

End Class
