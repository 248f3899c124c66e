''' <summary>File aging deletes files older than Retain days, and in sub-folders, with emptied
''' sub-folders, only when Include Subfolders is checked.</summary>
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
            ' Unchecked: only the folder's own files; a sub-folder's old file and an old empty one stay.
            Dim flat As String = Path.Combine(svc.Folder, "flat")
            Dim flatOld As String = Path.Combine(flat, "old.txt")
            Dim subOld As String = Path.Combine(flat, "sub", "old.txt")
            Dim flatEmpty As String = Path.Combine(flat, "emptyold")
            Directory.CreateDirectory(Path.GetDirectoryName(subOld))
            Directory.CreateDirectory(flatEmpty)
            File.WriteAllText(flatOld, "old")
            File.WriteAllText(subOld, "old")
            File.SetLastWriteTime(flatOld, Now.AddDays(-40))
            File.SetLastWriteTime(subOld, Now.AddDays(-40))
            Directory.SetLastWriteTime(flatEmpty, Now.AddDays(-40))
            ' An old file the service may not delete (immutable), in a sub-folder scanned first.
            Dim kept As String = Path.Combine(root, "kept", "old.txt")
            Directory.CreateDirectory(Path.GetDirectoryName(kept))
            File.WriteAllText(kept, "old")
            File.SetLastWriteTime(kept, Now.AddDays(-40))
            Process.Start("chattr", "+i " & kept).WaitForExit()
            Try
                svc.Settings.FileAging.AddFileAgingRow(root, 1, True, 30)
                svc.Settings.FileAging.AddFileAgingRow(flat, 1, False, 30)
                svc.Start()
                svc.WaitFor("DELETED FILE " & oldFile)
                svc.WaitFor("DELETED FOLDER " & oldSub)
                Assert.IsFalse(File.Exists(oldFile))
                Assert.IsFalse(Directory.Exists(oldSub))
                Assert.IsTrue(File.Exists(newFile))
                Assert.IsTrue(File.Exists(kept))
                ' Sub-folders are scanned before the folder's own files, so they would be gone by now.
                svc.WaitFor("DELETED FILE " & flatOld)
                Assert.IsTrue(File.Exists(subOld))
                Assert.IsTrue(Directory.Exists(flatEmpty))
            Finally
                Process.Start("chattr", "-i " & kept).WaitForExit()
            End Try
        End Using
    End Sub

End Class
