' Watches one folder for file writes, queues each changed file once, and hands queued files to a
' processing routine once they can be opened exclusively. Start launches a watcher thread that, on
' each pass, checks the connection string, path and method, arms the FileSystemWatcher, and starts
' a file-processing thread when none is alive. The Changed handler fills the shared queue and the
' processing thread drains it, both under SyncLock Me. Stop clears IsRunning first so both loops
' can end on their own, then waits for each thread before aborting it.
Imports System.IO
Imports System.Data.SqlClient
Imports Zalrano.Lea.Controls.UIControls
Imports System
Imports System.Threading

Public Class DataFeedWatcher
    Inherits Interlude.Service.Common.BaseInterface
    ''' <summary>
    ''' Runs EngageWatcherScanner and is replaced on every StartScannerThread call.
    ''' </summary>
    Private WatcherThread As Thread = Nothing
    ''' <summary>
    ''' Runs EngageFileScanner, which ends once the queue is empty; the watcher loop starts a new
    ''' one on its next pass.
    ''' </summary>
    Private FileThread As Thread = Nothing
    ''' <summary>
    ''' Holds FileSystemEventArgs, at most one per full path, shared between the Changed handler and
    ''' the processing thread.
    ''' </summary>
    Private fileQueue As New Queue()
    Private WithEvents FileWatcher As New IO.FileSystemWatcher()
    Private mvarPath As String = ""
    Private mvarMethod As String = ""
#Region "Properties"
    Public Property Path() As String
        Get
            Return mvarPath
        End Get
        Set(ByVal value As String)
            mvarPath = value
        End Set
    End Property
    Public Property Method() As String
        Get
            Return mvarMethod
        End Get
        Set(ByVal value As String)
            mvarMethod = value
        End Set
    End Property
#End Region
#Region "File Scanner"
    ''' <summary>
    ''' Repeats until IsRunning is cleared: validate settings, arm the watcher, ensure a file
    ''' thread, then idle for Interval seconds. A missing setting raises an error on every pass
    ''' instead of ending the loop.
    ''' </summary>
    Private Sub EngageWatcherScanner()
        Try
            Dim nextInterval As DateTime
            Dim started As DateTime
            UpdateStatus("Datafeed Scanner", "Watcher is running")
            IsRunning = True
            While IsRunning
                If mvarConString.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Symphony SQL Server connection string required")
                ElseIf mvarPath.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Source path is required")
                ElseIf mvarMethod.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Processing method is required")
                Else
                    FileWatcher.Path = mvarPath
                    FileWatcher.IncludeSubdirectories = False
                    FileWatcher.Filter = "*.*"
                    FileWatcher.EnableRaisingEvents = True
                    ' The watcher is reconfigured on every pass, so a changed Path takes effect on
                    ' the next pass.
                    FileWatcher.NotifyFilter = NotifyFilters.LastWrite Or NotifyFilters.LastAccess
                    ' Waits briefly for a change so a cleared IsRunning is still seen.
                    FileWatcher.WaitForChanged(WatcherChangeTypes.Changed, 55)
                    ' A new file thread is created only after the previous one has finished, so at
                    ' most one thread drains the queue.
                    If FileThread Is Nothing OrElse Not FileThread.IsAlive Then
                        ' For example, service "Symphony Interlude" with site "2" gives the thread
                        ' name "Symphony_Interlude_DATAFEED_FILE_SCANNER2".
                        Dim name As String = mvarServiceName.Replace(" ", "_") & "_DATAFEED_FILE_SCANNER" & mvarSite
                        FileThread = New Thread(AddressOf EngageFileScanner)
                        FileThread.Name = name
                        FileThread.Start()
                    End If
                End If
                started = Now()
                nextInterval = Now.AddSeconds(mvarInterval)
                ' Sleeping in 55 ms slices lets a cleared IsRunning end the wait early. DateDiff
                ' counts whole-second boundaries, so with Interval 30 the idle lasts between 29
                ' and 30 seconds.
                While DateDiff(DateInterval.Second, started, Now()) < Interval AndAlso IsRunning
                    Thread.Sleep(55)
                End While
            End While
            UpdateStatus("Datafeed Scanner", "Watcher is stopped")
        Catch ex As Threading.ThreadAbortException
        Catch ex As Exception
            RaiseOnError("Datafeed Scanner", ex.ToString)
        Finally
            ' Runs on every exit path, including an abort, so the flags never report running after
            ' the loop has ended.
            IsRunning = False
            IsPaused = False
            UpdateStatus("Datafeed Scanner", "Watcher is stopped")
        End Try
    End Sub
    ''' <summary>
    ''' Exits as soon as the queue is empty or a setting is missing. Any items left in the queue are
    ''' picked up when the watcher starts a new thread.
    ''' </summary>
    Private Sub EngageFileScanner()
        Try
            UpdateStatus("Datafeed Scanner", "File processer is running")
            Thread.Sleep(100)
            While IsRunning And fileQueue.Count > 0
                If mvarConString.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Symphony SQL Server connection string required")
                    Exit While
                ElseIf mvarPath.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Source path is required")
                    Exit While
                ElseIf mvarMethod.Trim.Length = 0 Then
                    RaiseOnError("Datafeed Scanner", "Processing method is required")
                    Exit While
                Else
                    Dim startTime As DateTime
                    SyncLock Me
                        Dim e As FileSystemEventArgs = DirectCast(fileQueue.Dequeue, FileSystemEventArgs)
                        If CanLockFile(e.FullPath) Then
                            UpdateStatus("Datafeed Scanner", String.Format("Processing {0}", e.FullPath))
                            ProcessTheFile(e.FullPath, e.Name)
                        Else
                            ' A file still held by another process goes to the back of the queue,
                            ' so it is retried after the others, every 100 ms while running.
                            fileQueue.Enqueue(e)
                        End If
                    End SyncLock
                    startTime = Now()
                End If
                Thread.Sleep(100)
            End While
            UpdateStatus("Datafeed Scanner", "File processer is stopped")
        Catch ex As Threading.ThreadAbortException
        Catch ex As Exception
            RaiseOnError("Datafeed Scanner", ex.ToString)
        Finally
            UpdateStatus("Datafeed Scanner", "File processer is stopped")
        End Try
    End Sub
    ''' <summary>
    ''' Opening for read with FileShare.None fails with IOException while any other handle is open,
    ''' which is taken to mean the file is still in use. Other exception types are not caught here.
    ''' </summary>
    Private Function CanLockFile(ByVal filename As String) As Boolean
        ' chek with the operating system if the file is locked by other process
        Try
            Dim fs As New FileStream(filename, FileMode.Open, FileAccess.Read, FileShare.None)
            fs.Close()
            Return True
        Catch ex As IOException
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Dispatches on the method and the bare file name. Only CYVITRA with TIMEKEEPER.TXT loads the
    ''' file into a CSVDataGrid, passing "|" to BindFile; every other combination returns without
    ''' doing anything.
    ''' </summary>
    Private Sub ProcessTheFile(ByVal filename As String, ByVal name As String)
        Dim dataTable As New CSVDataGrid
        ' Method and file name are compared trimmed and upper-cased, so "cyvitra" and
        ' "Timekeeper.txt" match.
        Select Case mvarMethod.Trim.ToUpper
            Case "CYVITRA"
                Select Case name.Trim.ToUpper
                    Case "TIMEKEEPER.TXT"
                        dataTable.Filename = filename
                        dataTable.BindFile("|")
                    Case "MATTER.TXT"
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Gives each thread up to 60 seconds to reach Stopped, then aborts it regardless and drops the
    ''' reference. This relies on IsRunning already being false.
    ''' </summary>
    Private Sub StopScannerThread()
        UpdateStatus("Stopping datafeed scanner", "")
        If WatcherThread IsNot Nothing Then
            Dim started As DateTime = Now()
            While DateDiff(DateInterval.Second, started, Now()) < 60
                If WatcherThread.ThreadState = ThreadState.Stopped Then Exit While
                Thread.Sleep(55)
            End While
            WatcherThread.Abort()
            WatcherThread = Nothing
        End If
        If FileThread IsNot Nothing Then
            Dim started As DateTime = Now()
            While DateDiff(DateInterval.Second, started, Now()) < 60
                If FileThread.ThreadState = ThreadState.Stopped Then Exit While
                Thread.Sleep(55)
            End While
            FileThread.Abort()
            FileThread = Nothing
        End If
        UpdateStatus("Stopped datafeed scanner", "")
    End Sub
    Private Sub StartScannerThread()
        Dim name As String = mvarServiceName.Replace(" ", "_") & "_DATAFEED_SCANNER" & mvarSite
        UpdateStatus("Starting Datafeed Scanner", "")
        ' Aborting any previous watcher before creating the new one keeps only one watcher loop.
        If Not WatcherThread Is Nothing Then WatcherThread.Abort()
        WatcherThread = New Thread(AddressOf EngageWatcherScanner)
        WatcherThread.Name = name
        WatcherThread.Start()
    End Sub
#End Region
    Public Overrides Sub Start()
        StartScannerThread()
    End Sub
    Public Overrides Sub [Stop]()
        ' Must be cleared before StopScannerThread so that both loops can exit on their own within
        ' the 60-second wait.
        IsRunning = False
        UpdateStatus("Stopping", "")
        StopScannerThread()
        UpdateStatus("Stopped", "")
    End Sub
    ''' <summary>
    ''' Handles Changed events only. Files that cannot yet be opened exclusively are skipped, and a
    ''' later write raises another event. A path already in the queue is not added again, so
    ''' repeated writes to one file queue it only once.
    ''' </summary>
    Private Sub FileWatcher_Changed(ByVal sender As Object, ByVal e As System.IO.FileSystemEventArgs) Handles FileWatcher.Changed
        If e.ChangeType = WatcherChangeTypes.Changed OrElse e.ChangeType = WatcherChangeTypes.Created Then
            If CanLockFile(e.FullPath) Then
                SyncLock Me
                    Dim bExists As Boolean = False
                    If fileQueue.Count > 0 Then
                        For Each fe As FileSystemEventArgs In fileQueue
                            If fe.FullPath = e.FullPath Then
                                bExists = True
                                Exit For
                            End If
                        Next
                        If Not bExists Then fileQueue.Enqueue(e)
                    Else
                        fileQueue.Enqueue(e)
                    End If
                End SyncLock
            End If
        End If
    End Sub
End Class
