''' <summary>Each heart beat is logged; a failing server is counted and every fifth failure mailed.</summary>
<TestFixture>
Public Class HeartBeatTests

    <Test>
    Public Sub BeatIsLogged()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Start()
            ' Only the beat matters here; the mail fields of the row are used by the failure test
            ' below.
            svc.Settings.HeartBeat.AddHeartBeatRow(60, "ops@example.test", "127.0.0.1", "interlude@example.test", "Heart beat failure", "The server did not answer")
            svc.Settings.HeartBeatSites.AddHeartBeatSitesRow(symphony.Url, StandIn.SAK, "")
            svc.Start()
            svc.WaitFor("HEARTBEAT SCANNER WAITING FOR NEXT SCAN")
            ' Exactly one beat event follows the first scan, and it records the site's URL.
            Dim beats = symphony.Data.Tables("EVENTS").Select("COMMENTS = 'SERVER HEART BEAT HAS BEEN PERFORMED'")
            Assert.AreEqual(1, beats.Length)
            Assert.AreEqual(symphony.Url, beats(0)("URL"))
        End Using
    End Sub

    ''' <summary>A refused access key fails every beat; failed beats are retried every 25 seconds.</summary>
    <Test>
    Public Sub EveryFifthFailureIsMailedToEachRecipient()
        Using symphony As New StandIn, smtp As New SmtpServer, svc As New ServiceHost
            symphony.Start()
            ' Two recipients separated by a semicolon; each must get its own mail, awaited at 216
            ' and 220.
            svc.Settings.HeartBeat.AddHeartBeatRow(60, "ops@example.test;admin@example.test", "127.0.0.1", "interlude@example.test", "Heart beat failure", "The server did not answer")
            svc.Settings.HeartBeatSites.AddHeartBeatSitesRow(symphony.Url, "WRONG-SAK", "")
            svc.Start()
            Dim failure As String = "HEARTBEAT SCANNER ACCESS DENIED: INVALID SYMPHONY ACCESS KEY (SAK)"
            ' Counting is done under SyncLock on the message list, since the service adds to it
            ' while the test reads.
            Dim failures As Func(Of Integer) = Function()
                                                   SyncLock svc.Messages
                                                       Return svc.Messages.Where(Function(m) m.Contains(failure)).Count
                                                   End SyncLock
                                               End Function
            ServiceHost.WaitUntil(Function() failures() = 4, "four failed beats", 120)
            Assert.AreEqual(0, smtp.Messages.Count)
            ' The body must hold the row's text, the failing URL and the denial reason in mixed
            ' case.
            Dim mail As String = smtp.WaitFor("To: ops@example.test", 60)
            StringAssert.Contains("The server did not answer", mail)
            StringAssert.Contains(symphony.Url, mail)
            StringAssert.Contains("Access denied: invalid Symphony access key (SAK)", mail)
            smtp.WaitFor("To: admin@example.test")
            ServiceHost.WaitUntil(Function() failures() = 5, "the fifth failed beat")
            ' Exactly two messages after the fifth failure: one per recipient and none for the
            ' earlier four.
            Assert.AreEqual(2, smtp.Messages.Count)
        End Using
    End Sub

End Class
