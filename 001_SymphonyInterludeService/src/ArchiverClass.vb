' Runs a background loop that asks the Symphony web service for queued archive transactions, sends
' each one to the archive call that matches its owner, and then drops it from the queue. Start and
' Stop replace the base versions without calling them. They create or abort the inherited
' JobThread through StartArchivingThread and StopArchivingThread. The worker and the stop code
' share IsRunning: ArchiveJobs sets it on entry and loops while it holds, pausing mvarInterval
' seconds between passes. Errors from a pass go out through RaiseOnError.
Imports System.Threading
Imports System.Security.Cryptography.X509Certificates
Imports System.Net.Security

Imports System.Text
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Data.SqlClient
Imports Symphony.Interlude.Service.Common

Public Class ArchiverClass
    Inherits BaseInterface
    Private dtBefore As DateTime

    ''' <summary>
    ''' Alias for the inherited Site property, so it reads and writes the same mvarSite that
    ''' prefixes every status and error message.
    ''' </summary>
    Property siteName() As String
        Get

            Return Site
        End Get
        Set(ByVal value As String)
            Site = value
        End Set
    End Property

    Private Sub StartArchivingThread()
        ' Joins the service name (spaces turned to underscores), the suffix and the site with no
        ' separator, so "Interlude Svc" at site "HQ" gives "Interlude_Svc_ARCHIVE_SCANNERHQ";
        ' ServiceName must be set first, since Replace on Nothing throws.
        Dim ensure As String = mvarServiceName.Replace(" ", "_") & "_ARCHIVE_SCANNER" & mvarSite
        UpdateStatus("Starting Archive Scanner", "")

        If JobThread IsNot Nothing Then JobThread.Abort()

        JobThread = New Thread(AddressOf ArchiveJobs)
        JobThread.Name = ensure
        JobThread.Start()

    End Sub
    Private Sub StopArchivingThread()
        UpdateStatus("Stopping Archive Scanner", "")
        If JobThread IsNot Nothing Then
            ' Clearing IsRunning ends the worker's interval wait within about 100 ms. The loop
            ' below then polls every 55 ms for up to 60 seconds and forces an Abort, which
            ' ArchiveJobs reports as Stopped.
            IsRunning = False
            Dim dt As DateTime = Now
            Do While DateDiff(DateInterval.Second, dt, Now) < 60
                If JobThread.ThreadState = Threading.ThreadState.Stopped Then Exit Do
                Thread.Sleep(55)
            Loop
            JobThread.Abort()
            JobThread = Nothing
        End If

        UpdateStatus("Stopped Archive Scanner", "")

    End Sub
    Private Sub VerifyArchiveTables()
        Dim sbCheckEDITables As New StringBuilder
        sbCheckEDITables.Append("exec MS")
    End Sub

    Private Sub ArchiveJobs()
        ' One cookie container is shared by every proxy built in the loop, so service cookies
        ' carry over between passes.
        Dim cc As New Net.CookieContainer
        Dim logtime As Integer = 0
        Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate

        If mvarSite.Trim.Length = 0 Then
            mvarSite = mvarHostURL
        End If

        Try
            UpdateStatus("ARCHIVE JOB", "Archive Scanner Running")
            IsRunning = True

            While IsRunning = True
                Try
                    Dim symws As New SymphonyWS.SymphonyWebService
                    symws.CookieContainer = cc
                    ' The slash is added only when missing, so repeating this on each pass never
                    ' stacks slashes before the service path.
                    mvarHostURL = mvarHostURL & IIf(mvarHostURL.EndsWith("/"), "", "/")
                    symws.Url = mvarHostURL.Trim & "Web Services/SymphonyWebService.asmx"
                    symws.Timeout = 60000

                    ' If the table is Nothing or empty, nothing is queued and no start or
                    ' completion event is logged for that pass.
                    Dim dtArchive As dsSymphony.TransactionsDataTable = GetListOfArchiveTransactions(symws)

                    If dtArchive IsNot Nothing AndAlso dtArchive.Rows.Count > 0 Then
                        Dim t As DateTime = Now
                        logtime = 0
                        symws.LogEvent(mvarSAK, "*", "SYSTEM", "SYMPHONY INTERLUDE SERVICE", "Archive Job Started", logtime)

                        For Each row As dsSymphony.TransactionsRow In dtArchive.Rows

                            Try
                                ' Owners are compared trimmed and upper-cased; an owner outside
                                ' the four cases gets no archive call but still reaches
                                ' DropTransaction.
                                Select Case row.Owner.Trim.ToUpper
                                    Case "FEEDBACK"
                                        symws.ArchiveFeedBack(mvarSAK, row.TransactionRow)
                                    Case "JOB_TICKETS"
                                        symws.ArchiveJobTicket(mvarSAK, row.TransactionRow)
                                    Case "PROJECTS"
                                        symws.ArchiveProject(mvarSAK, row.TransactionRow)
                                    Case "JOB_TICKET_QC"
                                        symws.ArchiveQC(mvarSAK, row.TransactionRow)
                                End Select
                                ' Reached only after the archive call returns, so a row whose
                                ' archive call throws stays queued for a later pass.
                                symws.DropTransaction(mvarSAK, row.TransactionID)
                            Catch ex As Exception
                                UpdateStatus("Notification Scanner", String.Format("3) {0} {1}", ex.Message, ex.StackTrace))
                            End Try
                            Thread.Sleep(250)
                        Next
                        ' Ticks are 100 ns units, so dividing by 10,000 gives milliseconds:
                        ' 25,000,000 ticks becomes 2500.
                        logtime = CInt(CDbl(Now.Ticks - t.Ticks) / 10000.0) 'toatal up all the millisecs of all the loops
                        symws.LogEvent(mvarSAK, "*", "SYSTEM", "SYMPHONY INTERLUDE SERVICE", "Archive Job Completed", logtime)
                    End If
                Catch ex As SoapException
                    RaiseOnError("ARCHIVE JOB", ex.ToString)
                Catch ex As System.Net.WebException
                    RaiseOnError("ARCHIVE JOB", ex.ToString)

                Catch ex As System.Data.SqlClient.SqlException
                    RaiseOnError("ARCHIVE JOB", ex.ToString)
                Catch ex As Exception When Not TypeOf ex Is Threading.ThreadAbortException
                    RaiseOnError("ARCHIVE JOB", ex.ToString)
                End Try

                Dim dtStart As DateTime = Now
                UpdateStatus("ARCHIVE JOB", String.Format("Waiting to run again on {0} ", DateAdd(DateInterval.Second, mvarInterval, Now)))

                ' The 100 ms steps let Stop cut the wait short; an interval of zero or less skips
                ' it.
                Do While DateDiff(DateInterval.Second, dtStart, Now) < mvarInterval AndAlso IsRunning = True
                    Thread.Sleep(100)
                Loop
            End While
        Catch ex As Threading.ThreadAbortException
            UpdateStatus("ARCHIVE JOB", "Stopped")
        Finally
            IsRunning = False
            IsPaused = False
        End Try

    End Sub


    ''' <summary>
    ''' Copies the first table of the service DataSet into a typed table, converting each field with
    ''' ToString, so DBNull becomes an empty string; returns Nothing when no DataSet comes back.
    ''' </summary>
    Private Function GetListOfArchiveTransactions(ByRef symws As SymphonyWS.SymphonyWebService) As dsSymphony.TransactionsDataTable
        Dim ds As DataSet
        Dim dt As New dsSymphony.TransactionsDataTable

        ds = symws.GetArchiveTransactionRequest(mvarSAK)

        If ds IsNot Nothing Then
            For Each row As DataRow In ds.Tables(0).Rows
                Dim irow As dsSymphony.TransactionsRow = dt.NewRow
                irow.TransactionID = row.Item("TRANID").ToString
                irow.Site = row.Item("TRAN_SITE").ToString
                irow.Owner = row.Item("TRAN_OWNER").ToString
                irow.Service = row.Item("TRAN_SERVICE").ToString
                irow.TransactionRow = row.Item("TRAN_ROW").ToString
                irow.TransactionType = row.Item("TRAN_TYPE").ToString
                irow.Queued = row.Item("TRAN_QUEUED").ToString
                dt.Rows.Add(irow)
            Next
        Else
            dt = Nothing
        End If
        Return dt
    End Function



    Public Overrides Sub [Start]()
        StartArchivingThread()
    End Sub

    Public Overrides Sub [Stop]()
        StopArchivingThread()
    End Sub

End Class
