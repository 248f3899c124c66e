''' <summary>Job 4: a CYVITRA TIMEKEEPER.TXT written into the watched folder is queued and read.</summary>
<TestFixture>
Public Class DataFeedWatcherTests

    ''' <summary>
    ''' Mono 6.8's FileSystemWatcher raises Changed for the file but never wakes WaitForChanged (its
    ''' inotify back end), and its managed back end (MONO_MANAGED_WATCHER) gives wrong paths, so the
    ''' watcher thread never starts the file processor here: see README, "Limits under Mono".
    ''' </summary>
    <Test, Ignore("Mono 6.8: FileSystemWatcher.WaitForChanged never returns (README, Limits under Mono)")>
    Public Sub TimekeeperFileIsQueuedAndRead()
        Using svc As New ServiceHost
            Dim folder As String = Path.Combine(svc.Folder, "feed")
            Directory.CreateDirectory(folder)
            svc.Settings.ImportFiles.AddImportFilesRow("CYVITRA", "MAIN", "sqlhost", "SYMPHONY", "secret", "interlude", "", "", folder)
            svc.Start()
            svc.WaitFor("DATAFEED SCANNER WATCHER IS RUNNING")
            Dim feed As String = Path.Combine(folder, "TIMEKEEPER.TXT")
            File.WriteAllText(feed, "TKID|NAME|RATE" & vbLf & "1001|Jane Doe|250" & vbLf)
            svc.WaitFor("PROCESSING " & feed)
            svc.WaitFor("DATAFEED SCANNER FILE PROCESSER IS STOPPED")
            Assert.IsFalse(svc.Messages.Any(Function(m) m.Contains("EXCEPTION")), String.Join(vbLf, svc.Messages))
        End Using
    End Sub

End Class
