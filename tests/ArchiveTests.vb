''' <summary>Archive requests are archived by owner and dropped, with start and end events.</summary>
<TestFixture>
Public Class ArchiveTests

    <Test>
    Public Sub RequestsAreArchivedByOwnerAndDropped()
        Using symphony As New StandIn, svc As New ServiceHost
            symphony.Start()
            svc.Settings.Archives.AddArchivesRow(60, symphony.Url, StandIn.SAK)
            svc.Start()
            svc.WaitFor("ARCHIVE JOB WAITING TO RUN AGAIN")
            Dim data As DataSet = symphony.Data
            Assert.AreEqual(0, data.Tables("TRANS_LOG").Select("TRAN_SERVICE = 'ARCHIVE'").Length)
            For Each owner As String In {"FEEDBACK", "JOB_TICKET_QC", "PROJECTS"}
                Assert.IsFalse(IsDBNull(data.Tables(owner).Rows(0)("ARCHIVED")), owner)
            Next
            Assert.AreEqual(1, data.Tables("JOB_TICKETS").Select("JOB_NO = 1004 AND ARCHIVED IS NOT NULL").Length)
            Dim events = data.Tables("EVENTS").Rows.Cast(Of DataRow).Select(Function(r) r("COMMENTS").ToString).ToList
            CollectionAssert.IsSubsetOf({"Archive Job Started", "Archive Job Completed"}, events)
        End Using
    End Sub

    ''' <summary>
    ''' A URL typed without its scheme fails in the proxy with an exception that is no web service
    ''' error: the job reports it and runs on, and the service stays up.
    ''' </summary>
    <Test>
    Public Sub AnUnexpectedErrorIsReportedAndTheJobRunsOn()
        Using svc As New ServiceHost
            svc.Settings.Archives.AddArchivesRow(60, "localhost:8090", StandIn.SAK)
            svc.Start()
            svc.WaitFor("ARCHIVE JOB WAITING TO RUN AGAIN")
            StringAssert.Contains("ARCHIVE JOB", svc.WaitFor("EXCEPTION"))
            Assert.IsFalse(svc.HasExited)
        End Using
    End Sub

End Class
