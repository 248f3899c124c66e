Imports System.Text
Imports Zalrano.Lea.Controls.UIClasses
Imports Symphony.Interlude.Service.Common

''' <summary>
''' Runs every database read and write for job tickets, users, personnel, the transaction log and
''' notifications. Each statement is built as text and sent through SupportFunctions using the one
''' connection string held here.
''' </summary>
Public Class SymphonyCommunication
    Private mvarServiceName As String
    ''' <summary>
    ''' Starts empty and is handed unchanged to every SupportFunctions call, so ConnectionString
    ''' must be set before any query method runs.
    ''' </summary>
    Private mvarConString As String = ""
    ''' <summary>
    ''' Message from the latest failure. The four transaction-list methods clear it on entry and set
    ''' it when no DataSet comes back, and CreateJob sets it from a caught exception. The other
    ''' methods never touch it, so a stale message can remain after their calls.
    ''' </summary>
    Private mvarError As String

    Public Property ConnectionString() As String
        Get
            Return mvarConString
        End Get
        Set(ByVal value As String)
            mvarConString = value
        End Set
    End Property

    Public Property ServiceName() As String
        Get
            Return mvarServiceName
        End Get
        Set(ByVal value As String)
            mvarServiceName = value
        End Set
    End Property

    Public ReadOnly Property [Error]() As String
        Get
            Return mvarError
        End Get
    End Property

    ''' <summary>
    ''' Doubles each single quote so the text stays inside the single-quoted literals the queries
    ''' build, e.g. O'Neil becomes O''Neil. Nothing is returned as Nothing, which String.Format
    ''' writes as an empty string, giving ''.
    ''' </summary>
    Private Shared Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return Nothing
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Counts job tickets with this site and queue value. Val turns the returned count into a
    ''' number; a result with no leading digits reads as 0, which reports the job as not valid.
    ''' </summary>
    Public Function IsValidJob(ByVal site As String, ByVal nqueue As String) As Boolean
        Dim sSql As String = String.Format("select count(id) from job_tickets where SITE='{0}' and NQUEUE='{1}'", SqlText(site), SqlText(nqueue))
        Return Val(SupportFunctions.GetQueryValue(mvarConString, sSql)) > 0
    End Function

    ''' <summary>
    ''' Same count test, keyed by site, job number and sub-number instead of the queue value.
    ''' </summary>
    Public Function IsValidJob(ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String) As Boolean
        Dim sSql As String = String.Format("select count(id) from job_tickets where SITE='{0}' and JOB_NO='{1}' and JOB_SUB_NO='{2}'", SqlText(site), SqlText(job_no), SqlText(job_sub_no))
        Return Val(SupportFunctions.GetQueryValue(mvarConString, sSql)) > 0
    End Function

    ''' <summary>
    ''' Deletes the transaction-log row whose TRANID matches; the result of ExecuteScalar is ignored
    ''' here.
    ''' </summary>
    Public Sub DropTransaction(ByVal rowid As String)
        Dim sSql As String = String.Format("DELETE FROM TRANS_LOG WHERE TRANID='{0}'", SqlText(rowid))
        SupportFunctions.ExecuteScalar(mvarConString, sSql)
    End Sub

    ''' <summary>
    ''' Returns queued transaction-log entries owned by JOB_TICKETS for one service and site as a
    ''' typed Transactions table. An empty result gives an empty table, while a missing DataSet
    ''' gives Nothing with Error set, so callers must check for Nothing before reading rows.
    ''' </summary>
    Public Function GetListOfJobTransactions(ByVal site As String, ByVal SyncType As String) As dsSymphony.TransactionsDataTable
        Dim oDS As DataSet
        Dim sSql As String
        Dim RowData As System.Data.DataRow
        Dim oData As dsSymphony.TransactionsDataTable = New dsSymphony.TransactionsDataTable
        Dim oRow As dsSymphony.TransactionsRow
        Dim sOSClientCode As String

        sOSClientCode = "OLIVER"
        mvarError = ""

        ' TOP 1000 caps one batch and ORDER BY TRAN_QUEUED hands back the oldest entries first.
        ' NOLOCK reads without waiting for locks held by writers, so rows still being written can
        ' appear.
        sSql = String.Format("SELECT TOP 1000 * FROM TRANS_LOG WITH (NOLOCK) WHERE TRAN_SERVICE='{0}' AND TRAN_SITE='{1}' AND TRAN_OWNER='JOB_TICKETS' ORDER BY TRAN_QUEUED", SqlText(SyncType), SqlText(site))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        If Not oDS Is Nothing Then
            ' Only the first table is read. ToString turns DBNull into an empty string, so null
            ' columns become empty text rather than errors.
            For Each RowData In oDS.Tables(0).Rows
                oRow = oData.NewRow
                oRow.TransactionID = RowData("TRANID").ToString
                oRow.Site = RowData("TRAN_SITE").ToString
                oRow.Owner = RowData("TRAN_OWNER").ToString
                oRow.Service = RowData("TRAN_SERVICE").ToString
                oRow.TransactionRow = RowData("TRAN_ROW").ToString
                oRow.TransactionType = RowData("TRAN_TYPE").ToString
                ' Queued is kept as text from the column's ToString, so a date value is written in
                ' the current culture's format.
                oRow.Queued = RowData("TRAN_QUEUED").ToString

                oData.Rows.Add(oRow)
            Next
        Else
            mvarError = "Error trying to retrieve transactions"
            oData = Nothing
        End If

        GetListOfJobTransactions = oData
    End Function

    ''' <summary>
    ''' Identical to the job version except the owner filter is USERS.
    ''' </summary>
    Public Function GetListOfUserTransactions(ByVal site As String, ByVal SyncType As String) As dsSymphony.TransactionsDataTable
        Dim oDS As DataSet
        Dim sSql As String
        Dim RowData As System.Data.DataRow
        Dim oData As dsSymphony.TransactionsDataTable = New dsSymphony.TransactionsDataTable
        Dim oRow As dsSymphony.TransactionsRow

        mvarError = ""

        sSql = String.Format("SELECT TOP 1000 * FROM TRANS_LOG WITH (NOLOCK) WHERE TRAN_SERVICE='{0}' AND TRAN_SITE='{1}' AND TRAN_OWNER='USERS' ORDER BY TRAN_QUEUED", SqlText(SyncType), SqlText(site))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        If Not oDS Is Nothing Then
            For Each RowData In oDS.Tables(0).Rows
                oRow = oData.NewRow
                oRow.TransactionID = RowData("TRANID").ToString
                oRow.Site = RowData("TRAN_SITE").ToString
                oRow.Owner = RowData("TRAN_OWNER").ToString
                oRow.Service = RowData("TRAN_SERVICE").ToString
                oRow.TransactionRow = RowData("TRAN_ROW").ToString
                oRow.TransactionType = RowData("TRAN_TYPE").ToString
                oRow.Queued = RowData("TRAN_QUEUED").ToString

                oData.Rows.Add(oRow)
            Next
        Else
            mvarError = "Error trying to retrieve transactions"
            oData = Nothing
        End If

        GetListOfUserTransactions = oData
    End Function

    ''' <summary>
    ''' Identical to the job version except the owner filter is PERSONNEL.
    ''' </summary>
    Public Function GetListOfPersonnelTransactions(ByVal site As String, ByVal SyncType As String) As dsSymphony.TransactionsDataTable
        Dim oDS As DataSet
        Dim sSql As String
        Dim RowData As System.Data.DataRow
        Dim oData As dsSymphony.TransactionsDataTable = New dsSymphony.TransactionsDataTable
        Dim oRow As dsSymphony.TransactionsRow

        mvarError = ""

        sSql = String.Format("SELECT TOP 1000 * FROM TRANS_LOG WITH (NOLOCK) WHERE TRAN_SERVICE='{0}' AND TRAN_SITE='{1}' AND TRAN_OWNER='PERSONNEL' ORDER BY TRAN_QUEUED", SqlText(SyncType), SqlText(site))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        If Not oDS Is Nothing Then
            For Each RowData In oDS.Tables(0).Rows
                oRow = oData.NewRow
                oRow.TransactionID = RowData("TRANID").ToString
                oRow.Site = RowData("TRAN_SITE").ToString
                oRow.Owner = RowData("TRAN_OWNER").ToString
                oRow.Service = RowData("TRAN_SERVICE").ToString
                oRow.TransactionRow = RowData("TRAN_ROW").ToString
                oRow.TransactionType = RowData("TRAN_TYPE").ToString
                oRow.Queued = RowData("TRAN_QUEUED").ToString

                oData.Rows.Add(oRow)
            Next
        Else
            mvarError = "Error trying to retrieve transactions"
            oData = Nothing
        End If

        GetListOfPersonnelTransactions = oData
    End Function

    ''' <summary>
    ''' Narrows the log by transaction type and a caller-chosen owner as well as service and site;
    ''' the result and Error handling match the other list methods.
    ''' </summary>
    Public Function GetListSpecificTransactions(ByVal site As String, ByVal SyncType As String, ByVal tranowner As String, ByVal TranType As String) As dsSymphony.TransactionsDataTable
        Dim oDS As DataSet
        Dim sSql As String
        Dim RowData As System.Data.DataRow
        Dim oData As dsSymphony.TransactionsDataTable = New dsSymphony.TransactionsDataTable
        Dim oRow As dsSymphony.TransactionsRow

        mvarError = ""

        ' Maps COMPLETION and CANCELLATION to COMPLETED and CANCELLED before querying. The test
        ' trims but the kept value does not, so ' COMPLETION ' becomes 'COMPLETED' while
        ' 'COMPLETED ' keeps its space. TranType must not be Nothing because Trim is called on it.
        If TranType.Trim.Equals("COMPLETION") Then TranType = "COMPLETED"
        If TranType.Trim.Equals("CANCELLATION") Then TranType = "CANCELLED"

        sSql = String.Format("SELECT TOP 1000 * FROM TRANS_LOG WITH (NOLOCK) WHERE TRAN_SERVICE='{0}' AND TRAN_SITE='{1}' AND TRAN_TYPE='{2}' AND TRAN_OWNER='{3}' ORDER BY TRAN_QUEUED", SqlText(SyncType), SqlText(site), SqlText(TranType), SqlText(tranowner))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        If Not oDS Is Nothing Then
            For Each RowData In oDS.Tables(0).Rows
                oRow = oData.NewRow
                oRow.TransactionID = RowData("TRANID").ToString
                oRow.Site = RowData("TRAN_SITE").ToString
                oRow.Owner = RowData("TRAN_OWNER").ToString
                oRow.Service = RowData("TRAN_SERVICE").ToString
                oRow.TransactionRow = RowData("TRAN_ROW").ToString
                oRow.TransactionType = RowData("TRAN_TYPE").ToString
                oRow.Queued = RowData("TRAN_QUEUED").ToString

                oData.Rows.Add(oRow)
            Next
        Else
            mvarError = "Error trying to retrieve transactions"
            oData = Nothing
        End If

        GetListSpecificTransactions = oData
    End Function

    'job no
    'sub job n/a
    'queue no (key)
    'status
    'instructions
    'comments
    'due
    'completed
    'updated
    'updated by
    'last action by
    'action date

    Public Function GetThisJob(ByVal rguid As String) As DataSet
        Dim oDS As DataSet
        Dim sSql As String

        ' One batch with two SELECTs yields two tables. Tables(0) holds the job row with a
        ' computed OWNER column from a database function placed ahead of all job columns.
        ' Tables(1) holds its option rows matched on site, job number and sub-number. Whatever
        ' ExecuteQuery returns, including Nothing, is passed back unchecked.
        sSql = String.Format("SELECT [OWNER]=dbo.fn_GetOliverUUID(J.OWNER), J.* FROM JOB_TICKETS J (NOLOCK) WHERE J.RGUID = '{0}';" & _
        "SELECT JO.* FROM JOB_TICKET_OPTIONS JO (NOLOCK) JOIN JOB_TICKETS J (NOLOCK) ON J.SITE=JO.SITE AND J.JOB_NO=JO.JOB_NO AND J.JOB_SUB_NO=JO.JOB_SUB_NO WHERE J.RGUID = '{0}'", SqlText(rguid))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        GetThisJob = oDS
    End Function

    Public Function GetStatusForThisJob(ByVal rguid As String) As DataSet
        Dim oDS As DataSet
        Dim sSql As String

        ' Returns one table with the job's key and status fields. OWNER is computed from
        ' UPDATED_BY and APPROVER from ACCEPTED_BY through the same database function.
        sSql = String.Format("SELECT J.JOB_NO, J.JOB_SUB_NO, J.NQUEUE, J.STATUS, " & _
        "[OWNER]=dbo.fn_GetOliverUUID(J.UPDATED_BY), " & _
        "[APPROVER]=dbo.fn_GetOliverUUID(J.ACCEPTED_BY), J.FINAL_STATUS, J.COMPLETED " & _
        "FROM JOB_TICKETS J (NOLOCK) WHERE J.RGUID = '{0}';", SqlText(rguid))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        GetStatusForThisJob = oDS
    End Function

    ''' <summary>
    ''' Creates a ticket in one SQL transaction and returns its number as job-sub, e.g.
    ''' '0000000042-000'. It returns an empty string with Error set when the batch or the read of
    ''' its result fails. nqueue is an Integer, so it goes into the statement without SqlText.
    ''' </summary>
    Public Function CreateJob(ByVal site As String, ByVal nqueue As Integer, ByVal status As String, ByVal job_title As String, _
    ByVal instructions As String, ByVal comments As String, _
    ByVal requested As String, ByVal requested_by As String, ByVal owner As String, _
    ByVal due As String, ByVal created As String, ByVal created_by As String) As String

        Dim sJobNumber As String
        Dim sSql As StringBuilder = New StringBuilder
        Dim oDS As DataSet

        ' The whole batch is sent as one text. Each step is followed by an @@error test that rolls
        ' back and returns, which skips the final JOB_NO select, so a failed step leaves no JOB_NO
        ' row for the Try below to read.
        sSql.Append("declare @JOB_NO int" & ControlChars.CrLf)
        sSql.Append("declare @JOB_NO_STR varchar(20)" & ControlChars.CrLf)
        sSql.Append("declare @JOB_SUB_NO varchar(3)" & ControlChars.CrLf)
        sSql.Append("begin tran NEW_JOB_TICKET" & ControlChars.CrLf)
        ' HOLDLOCK keeps the lock taken on JOB_NUMBERS until the transaction commits or rolls
        ' back, rather than releasing it right after the read.
        sSql.AppendFormat("set @JOB_NO = (select NEXT_TO_USE from JOB_NUMBERS (HOLDLOCK) ){0}", ControlChars.CrLf)
        sSql.Append("if @@error<>0 " & ControlChars.CrLf)
        sSql.Append("begin" & ControlChars.CrLf)
        sSql.Append("   rollback tran NEW_JOB_TICKET" & ControlChars.CrLf)
        sSql.Append("   return" & ControlChars.CrLf)
        sSql.Append("end" & ControlChars.CrLf)
        sSql.Append("set @JOB_SUB_NO='000'" & ControlChars.CrLf)
        ' An empty JOB_NUMBERS table yields NULL; numbering then starts at 1 and a counter row
        ' holding 2 is created. Otherwise the stored value is used and bumped by one. That update
        ' has no WHERE, so it treats the table as a single counter row.
        sSql.Append("if @JOB_NO is null " & ControlChars.CrLf)
        sSql.Append("begin" & ControlChars.CrLf)
        sSql.Append("   set @JOB_NO = 1" & ControlChars.CrLf)
        sSql.AppendFormat("   insert into JOB_NUMBERS (NEXT_TO_USE) values (@JOB_NO + 1){0}", ControlChars.CrLf)
        sSql.Append("end " & ControlChars.CrLf)
        sSql.Append("else" & ControlChars.CrLf)
        sSql.AppendFormat("   update JOB_NUMBERS set NEXT_TO_USE = @JOB_NO + 1 {0}", ControlChars.CrLf)
        sSql.Append("if @@error<>0 " & ControlChars.CrLf)
        sSql.Append("begin" & ControlChars.CrLf)
        sSql.Append("   rollback tran NEW_JOB_TICKET" & ControlChars.CrLf)
        sSql.Append("   return" & ControlChars.CrLf)
        sSql.Append("end" & ControlChars.CrLf)
        ' Left-pads the number with zeros to 10 characters, e.g. 42 becomes '0000000042', the form
        ' stored in JOB_NO and the header rows.
        sSql.AppendFormat("set @JOB_NO_STR = right('0000000000' + convert(varchar(10), @JOB_NO),10){0}", ControlChars.CrLf)
        ' Copies the site's DTP header template rows from SITE_JOB_HEADERS into JOB_TICKET_HEADERS
        ' under the new job number; a site with no template rows copies none and the batch
        ' continues.
        sSql.Append("INSERT INTO JOB_TICKET_HEADERS (JOB_NO,JOB_SUB_NO,SITE,FIELD,PROMPT,METHOD,DTYPE,MAXLEN,SORDER,XPOS,YPOS,LISTVALUE,REQUIRED,VALIDATE,TOOLTIP)")
        sSql.Append(ControlChars.CrLf)
        sSql.Append("SELECT @JOB_NO_STR,@JOB_SUB_NO,SITE,FIELD,PROMPT,METHOD,DTYPE,MAXLEN,SORDER,XPOS,YPOS,LISTVALUE,REQUIRED,VALIDATE,TOOLTIP FROM SITE_JOB_HEADERS ")
        sSql.AppendFormat(" WHERE SITE='{0}' AND JOB_TYPE='DTP'", SqlText(site))
        sSql.Append(ControlChars.CrLf)
        sSql.Append("if @@error<>0 " & ControlChars.CrLf)
        sSql.Append("begin" & ControlChars.CrLf)
        sSql.Append("   rollback tran NEW_JOB_TICKET" & ControlChars.CrLf)
        sSql.Append("   return" & ControlChars.CrLf)
        sSql.Append("end" & ControlChars.CrLf)

        sSql.Append("insert into JOB_TICKETS")
        sSql.Append("       (JOB_NO,JOB_SUB_NO,SITE,PARENT_SITE,JOB_TYPE,STATUS,JOB_TITLE,INSTRUCTIONS,COMMENTS,CREATED,CREATED_BY,OWNER,REQUESTED_DATE,REQUESTED_BY,DUE_DATE, ORIG_DUE_DATE,NQUEUE,OLIVER,TRACK_WORKFLOW) values ")
        ' Site fills both SITE and PARENT_SITE, and due fills both DUE_DATE and ORIG_DUE_DATE; the
        ' last two columns are fixed at 1.
        sSql.AppendFormat(" (@JOB_NO_STR,@JOB_SUB_NO,'{0}','{0}','DTP','{1}','{2}','{3}','{4}','{5}','{6}','{7}','{8}', '{9}','{10}','{10}','{11}',1,1)", _
            SqlText(site), SqlText(status), SqlText(job_title), SqlText(instructions), SqlText(comments), SqlText(created), SqlText(created_by), SqlText(owner), SqlText(requested), SqlText(requested_by), SqlText(due), nqueue)
        sSql.Append("if @@error<>0 " & ControlChars.CrLf)
        sSql.Append("begin" & ControlChars.CrLf)
        sSql.Append("   rollback tran NEW_JOB_TICKET" & ControlChars.CrLf)
        sSql.Append("   return" & ControlChars.CrLf)
        sSql.Append("end" & ControlChars.CrLf)
        ' The JOB_NO result is selected before the commit and is the only result set in the batch,
        ' so it arrives as Tables(0).
        sSql.Append("select @JOB_NO_STR + '-' + @JOB_SUB_NO as JOB_NO" & ControlChars.CrLf)
        sSql.Append("commit tran NEW_JOB_TICKET" & ControlChars.CrLf)

        ' Any exception, including a missing result table or row, is caught; its message goes to
        ' Error and the empty string is returned.
        Try
            oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql.ToString)
            sJobNumber = CStr(oDS.Tables(0).Rows(0)("JOB_NO"))
        Catch ex As Exception
            mvarError = ex.Message
            sJobNumber = ""
        End Try

        Return sJobNumber
    End Function

    ''' <summary>
    ''' Overwrites the status, text, date and audit fields of the ticket matching site, job number
    ''' and sub-number. COMPLETED becomes NULL when completed is blank or contains '1900'; any other
    ''' value is stored quoted. The remaining fields are always quoted, so an empty argument stores
    ''' '' rather than NULL. completed must not be Nothing because Trim is called.
    ''' </summary>
    Public Function UpdateJob(ByVal site As String, ByVal jobno As String, ByVal jobsubno As String, ByVal status As String, ByVal instructions As String, ByVal comments As String, ByVal due As String, ByVal completed As String, ByVal updated As String, _
    ByVal updated_by As String, ByVal accepted As String, ByVal accepted_by As String) As Boolean

        Dim sSQL As StringBuilder = New StringBuilder

        sSQL.Append("UPDATE JOB_TICKETS SET")
        sSQL.AppendFormat(" STATUS='{0}'", SqlText(status))
        sSQL.AppendFormat(",INSTRUCTIONS='{0}'", SqlText(instructions))
        sSQL.AppendFormat(",COMMENTS='{0}'", SqlText(comments))
        sSQL.AppendFormat(",DUE_DATE='{0}'", SqlText(due))
        sSQL.AppendFormat(",COMPLETED={0}", IIf(completed.Trim.Length > 0 AndAlso Not completed.IndexOf("1900") >= 0, "'" & SqlText(completed) & "'", "NULL"))
        sSQL.AppendFormat(",UPDATED='{0}'", SqlText(updated))
        sSQL.AppendFormat(",UPDATED_BY='{0}'", SqlText(updated_by))
        sSQL.AppendFormat(",ACCEPTED_DATE='{0}'", SqlText(accepted))
        sSQL.AppendFormat(",ACCEPTED_BY='{0}'", SqlText(accepted_by))
        sSQL.AppendFormat(" WHERE SITE='{0}' AND JOB_NO='{1}' AND JOB_SUB_NO='{2}'", SqlText(site), SqlText(jobno), SqlText(jobsubno))

        Return SupportFunctions.ExecuteScalar(mvarConString, sSQL.ToString)
    End Function

    ''' <summary>
    ''' Same update as above, but it selects rows by site and queue value, so every ticket sharing
    ''' that pair is changed.
    ''' </summary>
    Public Function UpdateJob(ByVal site As String, ByVal nqueue As String, ByVal status As String, ByVal instructions As String, ByVal comments As String, ByVal due As String, ByVal completed As String, ByVal updated As String, _
    ByVal updated_by As String, ByVal accepted As String, ByVal accepted_by As String) As Boolean

        Dim sSQL As StringBuilder = New StringBuilder

        sSQL.Append("UPDATE JOB_TICKETS SET")
        sSQL.AppendFormat(" STATUS='{0}'", SqlText(status))
        sSQL.AppendFormat(",INSTRUCTIONS='{0}'", SqlText(instructions))
        sSQL.AppendFormat(",COMMENTS='{0}'", SqlText(comments))
        sSQL.AppendFormat(",DUE_DATE='{0}'", SqlText(due))
        sSQL.AppendFormat(",COMPLETED={0}", IIf(completed.Trim.Length > 0 AndAlso Not completed.IndexOf("1900") >= 0, "'" & SqlText(completed) & "'", "NULL"))
        sSQL.AppendFormat(",UPDATED='{0}'", SqlText(updated))
        sSQL.AppendFormat(",UPDATED_BY='{0}'", SqlText(updated_by))
        sSQL.AppendFormat(",ACCEPTED_DATE='{0}'", SqlText(accepted))
        sSQL.AppendFormat(",ACCEPTED_BY='{0}'", SqlText(accepted_by))
        sSQL.AppendFormat(" WHERE SITE='{0}' AND NQUEUE='{1}'", SqlText(site), SqlText(nqueue))

        Return SupportFunctions.ExecuteScalar(mvarConString, sSQL.ToString)
    End Function

    Public Function GetThisUser(ByVal site As String, ByVal rguid As String) As DataSet
        Dim oDS As DataSet
        Dim sSql As String

        ' Returns the user with a ROLE column. The join needs a USER_SITES row for the same site
        ' and user, and both the user's own SITE and the requested site must match, so a user
        ' filed under another site returns no row.
        sSql = String.Format("SELECT U.*, US.ROLE FROM USERS U WITH (NOLOCK) JOIN USER_SITES US WITH (NOLOCK) ON U.SITE=US.SITE AND U.[USER]=US.[USER] WHERE U.RGUID = '{0}' AND US.SITE='{1}';", SqlText(rguid), SqlText(site))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        GetThisUser = oDS
    End Function


    Public Function GetThisPersonnel(ByVal rguid As String) As DataSet
        Dim oDS As DataSet
        Dim sSql As String

        ' Returns the personnel row with this RGUID as the first table, or whatever ExecuteQuery
        ' returns when the query fails.
        sSql = String.Format("SELECT P.* FROM PERSONNEL P WITH (NOLOCK) WHERE P.RGUID='{0}' ;", SqlText(rguid))
        oDS = SupportFunctions.ExecuteQuery(mvarConString, sSql)

        GetThisPersonnel = oDS
    End Function


#Region "Notifications"

    ''' <summary>
    ''' Builds one notification row per enabled notification address for the job's site whose method
    ''' equals the transaction's type, finding the job through the log's TRAN_ROW. It returns
    ''' Nothing both when the DataSet is missing and when nothing matches, and does not set Error.
    ''' </summary>
    Public Function GetNotificationRecordWithEmails(ByVal RowGuid As String) As dsSymphony.NotificationsDataTable
        Dim oDTable As dsSymphony.NotificationsDataTable = Nothing
        Dim oDRow As dsSymphony.NotificationsRow
        Dim oDS As DataSet
        Dim sb As StringBuilder = New StringBuilder
        Dim oRow As DataRow

        sb.Append("select ")
        sb.Append(" SENDTO = n.email,")
        sb.Append(" JOBNO = jt.job_no + '-' + jt.job_sub_no ,")
        sb.Append(" SOURCE = isnull(jt.CUSTOMER,'') ,")
        sb.Append(" CHARGECODE = isnull(jt.CLIENT,'') ,")
        sb.Append(" REQUESTED  = jt.requested_date,")
        sb.Append(" jt.REQUESTED_BY,")
        sb.Append(" DUE  = jt.DUE_DATE,")
        sb.Append(" JT.COMPLETED,")
        sb.Append(" JT.UPDATED,")
        sb.Append(" JT.UPDATED_BY,")
        sb.Append(" SLA      =dbo.fn_ClientSLA(JT.SITE,JT.JOB_TYPE,JT.NO_SETS,JT.NO_ORIGINALS,JT.RUSH), ")
        ' dateadd with 'n' adds minutes, so SLA_DATE is the requested date plus the SLA value in
        ' minutes; e.g. SLA 240 on a request at 09:00 gives 13:00.
        sb.Append(" SLA_DATE =dateadd(n,dbo.fn_ClientSLA(JT.SITE,JT.JOB_TYPE,JT.NO_SETS,JT.NO_ORIGINALS,JT.RUSH), requested_date)         ")
        sb.Append(" from ")

        sb.Append("  trans_log t with (nolock) ")
        sb.Append("  join job_tickets jt with (nolock) on jt.rguid=t.tran_row ")
        sb.Append("  join notifications n with (nolock) on n.site=jt.site and n.enabled=1 ")
        sb.AppendFormat(" where n.method = t.tran_type and t.tranid='{0}'; ", SqlText(RowGuid))

        oDS = SupportFunctions.ExecuteQuery(mvarConString, sb.ToString)

        If Not oDS Is Nothing AndAlso oDS.Tables(0).Rows.Count > 0 Then
            oDTable = New dsSymphony.NotificationsDataTable

            For Each oRow In oDS.Tables(0).Rows
                oDRow = oDTable.NewRow
                With oDRow
                    .SendTo = oRow("SENDTO").ToString
                    .JobNo = oRow("JOBNO").ToString
                    ' CDate throws on DBNull, so REQUESTED, DUE and UPDATED must be present in
                    ' every row, and CStr on UPDATED_BY needs it non-null too. SENDTO and the
                    ' other ToString columns tolerate nulls.
                    .Requested = CDate(oRow("REQUESTED"))
                    .Requested_By = oRow("REQUESTED_BY").ToString
                    .Source = oRow("SOURCE").ToString
                    .ChargeCode = oRow("CHARGECODE").ToString
                    .Due = CDate(oRow("DUE"))
                    ' SLA is read through its text with Val, so a NULL SLA reads as 0, and a NULL
                    ' SLA_DATE falls back to the due date.
                    .SLA = CDec(Val(oRow("SLA").ToString))
                    .SLA_Date = CDate(IIf(oRow("SLA_DATE") Is System.DBNull.Value, oRow("DUE"), oRow("SLA_DATE")))
                    ' Completed is assigned only when the column holds a value, leaving the row's
                    ' own default otherwise.
                    If Not TypeOf oRow("COMPLETED") Is DBNull Then .Completed = CStr(oRow("COMPLETED"))
                    .Updated = CDate(oRow("UPDATED"))
                    .Updated_By = CStr(oRow("UPDATED_BY"))
                End With
                oDTable.AddNotificationsRow(oDRow)
            Next
            Return oDTable
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as the version above, but it yields one row per matching transaction, addressed
    ''' to the ticket's own email column rather than notification addresses.
    ''' </summary>
    Public Function GetNotificationRecord(ByVal RowGuid As String) As dsSymphony.NotificationsDataTable
        Dim oDTable As dsSymphony.NotificationsDataTable = Nothing
        Dim oDRow As dsSymphony.NotificationsRow
        Dim oDS As DataSet
        Dim sb As StringBuilder = New StringBuilder
        Dim oRow As DataRow

        sb.Append("select ")
        sb.Append(" SENDTO = jt.email,")
        sb.Append(" JOBNO = jt.job_no + '-' + jt.job_sub_no ,")
        sb.Append(" SOURCE = isnull(jt.CUSTOMER,'') ,")
        sb.Append(" CHARGECODE = isnull(jt.CLIENT,'') ,")
        sb.Append(" REQUESTED  = jt.requested_date,")
        sb.Append(" jt.REQUESTED_BY,")
        sb.Append(" DUE  = jt.DUE_DATE,")
        sb.Append(" JT.COMPLETED,")
        sb.Append(" JT.UPDATED,")
        sb.Append(" JT.UPDATED_BY,")
        sb.Append(" SLA      =dbo.fn_ClientSLA(JT.SITE,JT.JOB_TYPE,JT.NO_SETS,JT.NO_ORIGINALS,JT.RUSH), ")
        sb.Append(" SLA_DATE =dateadd(n,dbo.fn_ClientSLA(JT.SITE,JT.JOB_TYPE,JT.NO_SETS,JT.NO_ORIGINALS,JT.RUSH), requested_date)         ")
        sb.Append(" from ")

        sb.Append("      job_tickets jt with (nolock) ")
        sb.Append("      join trans_log t with (nolock) on jt.rguid=t.tran_row ")
        sb.AppendFormat(" where t.tranid='{0}' ", SqlText(RowGuid))

        oDS = SupportFunctions.ExecuteQuery(mvarConString, sb.ToString)

        If Not oDS Is Nothing AndAlso oDS.Tables(0).Rows.Count > 0 Then
            oDTable = New dsSymphony.NotificationsDataTable

            For Each oRow In oDS.Tables(0).Rows
                oDRow = oDTable.NewRow
                With oDRow
                    .SendTo = oRow("SENDTO").ToString
                    .JobNo = oRow("JOBNO").ToString
                    .Requested = CDate(oRow("REQUESTED"))
                    .Requested_By = oRow("REQUESTED_BY").ToString
                    .Source = oRow("SOURCE").ToString
                    .ChargeCode = oRow("CHARGECODE").ToString
                    .Due = CDate(oRow("DUE"))
                    .SLA = CDec(Val(oRow("SLA").ToString))
                    .SLA_Date = CDate(IIf(oRow("SLA_DATE") Is System.DBNull.Value, oRow("DUE"), oRow("SLA_DATE")))
                    If Not TypeOf oRow("COMPLETED") Is DBNull Then .Completed = CStr(oRow("COMPLETED"))
                    .Updated = CDate(oRow("UPDATED"))
                    .Updated_By = CStr(oRow("UPDATED_BY"))
                End With
                oDTable.AddNotificationsRow(oDRow)
            Next
            Return oDTable
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' For the user the transaction points to, this passes 8 to RandomPassword.Generate and returns
    ''' the user's name, email and new password in plain text. The stored password is replaced by
    ''' the database function's hash only for users with an email, so a user without one gets a row
    ''' whose password was never saved. It returns Nothing when no user matches or the query fails.
    ''' </summary>
    Public Function ResetUserPassword(ByVal RowGuid As String) As dsSymphony.PasswordResetDataTable
        Dim oDTable As dsSymphony.PasswordResetDataTable = Nothing
        Dim oDRow As dsSymphony.PasswordResetRow
        Dim oDS As DataSet
        Dim sb As StringBuilder = New StringBuilder
        Dim oRow As DataRow

        sb.Append("select ")
        sb.Append(" UID = u.[user],")
        sb.Append(" u.first_name,")
        sb.Append(" u.last_name, ")
        sb.Append(" u.email, ")
        sb.Append(" u.RGUID ")
        sb.Append(" from ")

        sb.Append("      users u with (nolock) ")
        sb.Append("      join trans_log t with (nolock) on u.rguid=t.tran_row ")
        sb.AppendFormat(" where t.tranid='{0}' ", SqlText(RowGuid))

        oDS = SupportFunctions.ExecuteQuery(mvarConString, sb.ToString)

        If Not oDS Is Nothing AndAlso oDS.Tables(0).Rows.Count > 0 Then
            oDTable = New dsSymphony.PasswordResetDataTable


            For Each oRow In oDS.Tables(0).Rows
                oDRow = oDTable.NewRow
                With oDRow
                    .UID = oRow("UID").ToString
                    .PWD = RandomPassword.Generate(8)
                    .FIRST_NAME = oRow("FIRST_NAME").ToString
                    .Last_Name = oRow("LAST_NAME").ToString
                    .Email = oRow("EMAIL").ToString
                    .RGUID = oRow("RGUID").ToString

                End With
                oDTable.AddPasswordResetRow(oDRow)
                If oDRow.Email.Trim.Length > 0 Then
                    ' The update is keyed on the user name alone, so every USERS row with that
                    ' name, whatever its site, receives the new hash; its result is not checked.
                    SupportFunctions.ExecuteScalar(mvarConString, String.Format("update users set PASSWORD=dbo.fn_SHA1str('{0}') where [USER]='{1}'", SqlText(oDRow.PWD), SqlText(oDRow.UID)))
                End If

            Next
            Return oDTable
        End If
        Return Nothing
    End Function
#End Region

End Class
