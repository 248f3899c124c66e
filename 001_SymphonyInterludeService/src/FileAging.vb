Imports System.Security.Cryptography

Public Class FileAging
    Inherits Symphony.Interlude.Service.Common.BaseInterface

    ''' <summary>
    ''' The thread running Aging_Scanner; StartScannerThread replaces it, and StopScannerThread
    ''' aborts and clears it.
    ''' </summary>
    Private WorkerThread As Threading.Thread = Nothing
    ''' <summary>
    ''' The root folder to clean; it is scanned every cycle but is never deleted itself.
    ''' </summary>
    Private mvarDirectory As String = ""
    ''' <summary>
    ''' Age limit in whole days: with 30, a file 31 days old is deleted and one 30 days old is kept.
    ''' </summary>
    Private mvarRetain As Integer = 30
    ''' <summary>
    ''' When True, subfolders are scanned recursively, and empty old ones are removed.
    ''' </summary>
    Private mvarIncludeSub As Boolean = False

    Public Property Directory() As String
        Get
            Return mvarDirectory
        End Get
        Set(ByVal value As String)
            mvarDirectory = value
        End Set
    End Property
    Public Property Retain() As Integer
        Get
            Return mvarRetain
        End Get
        Set(ByVal value As Integer)
            mvarRetain = value
        End Set
    End Property
    Public Property IncludeSub() As Boolean
        Get
            Return mvarIncludeSub
        End Get
        Set(ByVal value As Boolean)
            mvarIncludeSub = value
        End Set
    End Property
    ''' <summary>
    ''' Waits up to 60 seconds for the thread to finish on its own, checking every 55 ms, then
    ''' aborts it regardless.
    ''' </summary>
    Private Sub StopScannerThread()
        UpdateStatus("Stopping file aging scanner", "")
        If Not (WorkerThread Is Nothing) Then
            Dim tmrStart As DateTime = Now
            Do While DateDiff(DateInterval.Second, tmrStart, Now) < 60
                If WorkerThread.ThreadState = Threading.ThreadState.Stopped Then
                    Exit Do
                End If
                System.Threading.Thread.Sleep(55)
            Loop
            WorkerThread.Abort()
            WorkerThread = Nothing
        End If
        UpdateStatus("Stopped file aging scanner", "")

    End Sub
    Private Sub StartScannerThread()
        Dim strMyThreadName As String = mvarServiceName.Replace(" ", "_") & "_NOTIFICATION_SCANNER" & mvarSite
        UpdateStatus("Starting file aging scanner", "")

        If Not (WorkerThread Is Nothing) Then
            WorkerThread.Abort()
        End If
        WorkerThread = New Threading.Thread(AddressOf Aging_Scanner)
        WorkerThread.Name = strMyThreadName
        WorkerThread.Start()

    End Sub

    ''' <summary>
    ''' Thread body: after a one-second delay it cleans the folder tree, then waits Interval * 60
    ''' minutes, and repeats until Stop clears IsRunning. A blank folder raises an error each cycle
    ''' without ending the loop.
    ''' </summary>
    Private Sub Aging_Scanner()
        Try

            Try

                System.Threading.Thread.Sleep(1000)
                UpdateStatus("Notification Scanner", "Running Notification Scanner")

                IsRunning = True
                Do While IsRunning

                    If mvarDirectory.Trim.Length = 0 Then
                        RaiseOnError("File aging Scanner", "Target folder required")
                    ElseIf Not IsPaused Then
                        UpdateStatus("File Aging Scanner", "checking target folder")
                        CheckFileAge(mvarDirectory)
                        UpdateStatus("File Aging Scanner", "target folder checked")
                    End If
                    Dim tmrLast As DateTime = Now
                    Dim tmrNext As DateTime = Now.AddHours(mvarInterval)
                    UpdateStatus("File Aging Scanner", "waiting for next scan at " & tmrNext.ToString("MM/dd/yyyy hh:mm:ss ttt"))
                    ' Checking every 500 ms lets Stop end the wait within about half a second.
                    Do While DateDiff(DateInterval.Minute, tmrLast, Now) < Interval * 60 AndAlso IsRunning
                        System.Threading.Thread.Sleep(500)

                    Loop
                Loop
                UpdateStatus("File Aging Scanner", "Stopped")

            Catch ex As System.Threading.ThreadAbortException

            Catch exp As Exception
                ' Any exception other than an abort ends the scanner loop; an abort from
                ' StopScannerThread is caught silently above.
                RaiseOnError("File Aging Scanner", exp.ToString)
            End Try
        Finally
            IsRunning = False
            IsPaused = False
            UpdateStatus("File Aging Scanner", "Stopped")
        End Try
    End Sub

    ''' <summary>
    ''' Depth-first: subfolders are handled before this folder's own files, so a child emptied in
    ''' this pass can be deleted, and the parent's emptiness check then reflects that.
    ''' </summary>
    Private Sub CheckFileAge(ByVal path As String)
        Dim strFolders() As String
        Try
            strFolders = IO.Directory.GetDirectories(path)
            If mvarIncludeSub AndAlso strFolders.Length > 0 Then
                For Each fld As String In strFolders
                    CheckFileAge(fld)
                Next
            End If
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' If the folder cannot be listed, its files are not checked either.
            UpdateStatus("File Aging Scanner", ex.Message)
            Exit Sub
        End Try
        Try
            Dim intDeleted As Integer = 0
            Dim strFiles() As String = IO.Directory.GetFiles(path, "*.*")
            Dim strsub() As String
            For Each fle As String In strFiles
                Dim dtCreated As DateTime = IO.File.GetCreationTime(fle)
                ' Age is measured from the creation time, not the last write.
                If DateDiff(DateInterval.Day, dtCreated, Now) > mvarRetain Then
                    IO.File.Delete(fle)
                    UpdateStatus("File Aging Scanner", String.Format("DELETED FILE {0}", fle))
                    intDeleted += 1
                End If
            Next
            ' The root is excluded; a subfolder is deleted only when it has no files or folders
            ' left and was itself created more than Retain days ago.
            If Not path.Equals(mvarDirectory) Then
                strFiles = IO.Directory.GetFiles(path, "*.*")
                strsub = IO.Directory.GetDirectories(path)
                If strFiles.Length = 0 AndAlso strsub.Length = 0 Then
                    Dim dtCreated As DateTime = IO.Directory.GetCreationTime(path)
                    If DateDiff(DateInterval.Day, dtCreated, Now) > mvarRetain Then
                        System.IO.Directory.Delete(path)
                        UpdateStatus("File Aging Scanner", String.Format("DELETED FOLDER {0}", path))
                    End If
                End If
            End If
        Catch ex As Exception When TypeOf ex Is IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' An I/O or access error skips the rest of this folder's files; other exception types
            ' propagate to Aging_Scanner.
            UpdateStatus("File Aging Scanner", ex.Message)
            Exit Sub
        End Try

        Try
            GC.Collect()
        Catch ex As Exception

        End Try
    End Sub

    Public Overrides Sub Start()
        StartScannerThread()
    End Sub
    Public Overrides Sub [Stop]()
        IsRunning = False
        UpdateStatus("Stopping", "")
        StopScannerThread()
        UpdateStatus("Stopped", "")
    End Sub

End Class
