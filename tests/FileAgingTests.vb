''' <summary>Job 5: file aging deletes files and emptied sub-folders older than Retain days.</summary>
<TestFixture>
Public Class FileAgingTests

    <Test>
    Public Sub OldFilesAndEmptiedFoldersGoNewerOnesStay()
        Using svc As New ServiceHost
            Dim root As String = Path.Combine(svc.Folder, "aging")
            Dim oldSub As String = Path.Combine(root, "old")
            Directory.CreateDirectory(oldSub)
            Dim oldFile As String = Path.Combine(root, "old.txt")
            Dim newFile As String = Path.Combine(root, "new.txt")
            File.WriteAllText(oldFile, "old")
            File.WriteAllText(newFile, "new")
            ' Mono takes a file's creation time from the older of its change and write times; the
            ' old sub-folder is empty already, since deleting a file in it would make it new again.
            File.SetLastWriteTime(oldFile, Now.AddDays(-40))
            Directory.SetLastWriteTime(oldSub, Now.AddDays(-40))
            svc.Settings.FileAging.AddFileAgingRow(root, 1, True, 30)
            svc.Start()
            svc.WaitFor("DELETED FILE " & oldFile)
            svc.WaitFor("DELETED FOLDER " & oldSub)
            Assert.IsFalse(File.Exists(oldFile))
            Assert.IsFalse(Directory.Exists(oldSub))
            Assert.IsTrue(File.Exists(newFile))
        End Using
    End Sub

End Class
