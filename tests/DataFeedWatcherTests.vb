''' <summary>CYVITRA files written into the watched folder are queued and read.</summary>
<TestFixture>
Public Class DataFeedWatcherTests

    ''' <summary>
    ''' The watcher looks for a change once an interval (60 seconds): a file written after its first
    ''' pass, whose file processor found nothing, is read by a new file processor at the next.
    ''' </summary>
    <Test>
    Public Sub TimekeeperFileIsQueuedAndRead()
        Using svc As New ServiceHost
            Dim folder As String = Path.Combine(svc.Folder, "feed")
            Directory.CreateDirectory(folder)
            svc.Settings.ImportFiles.AddImportFilesRow("CYVITRA", "MAIN", "sqlhost", "SYMPHONY", "secret", "interlude", "", "", folder)
            svc.Start()
            svc.WaitFor("DATAFEED SCANNER FILE PROCESSER IS STOPPED")
            Dim feed As String = Path.Combine(folder, "TIMEKEEPER.TXT")
            File.WriteAllText(feed, "TKID|NAME|RATE" & vbLf & "1001|Jane Doe|250" & vbLf)
            ' A change seen while the writer still holds the file is not queued; the closed
            ' file's new time is a change the watcher takes.
            File.SetLastWriteTime(feed, Now)
            svc.WaitFor("PROCESSING " & feed, 90)
            Assert.IsFalse(svc.Messages.Any(Function(m) m.Contains("EXCEPTION")), String.Join(vbLf, svc.Messages))
        End Using
    End Sub

End Class
