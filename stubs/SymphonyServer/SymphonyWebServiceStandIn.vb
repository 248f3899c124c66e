' Stand-in for the Symphony server: the operations of SymphonyWebService.asmx that the project
' calls, one method per operation with the proxy's parameters in the proxy's order, answered from
' the data in SymphonyData. A wrong access key (SAK) is refused: the call answers Nothing/False
' and GetLastError tells why.
'
' ExecuteQuery and ExecuteScalar receive SQL written for SQL Server. Only the statements the
' project sends are answered, from the data:
'   SELECT [TOP n] * FROM EVENTS|TRANS_LOG|USERS [WITH (NOLOCK)] [WHERE ...] [ORDER BY ...]
'   the password-reset SELECT of users joined to trans_log on tran_row for one tranid
'   DELETE FROM EVENTS|TRANS_LOG|USERS WHERE ...
'   UPDATE users SET PASSWORD=dbo.fn_SHA1str('...') WHERE ...  (stores the SHA-1 of the text, hex)
' WHERE and ORDER BY are handed to DataTable.Select, so only what it understands works there.
' Other SQL is not run: the call fails and GetLastError says so.
Imports System.Security.Cryptography
Imports System.Text
Imports System.Text.RegularExpressions

Public Class SymphonyWebServiceStandIn

    Private Const Options As RegexOptions = RegexOptions.IgnoreCase Or RegexOptions.Singleline
    Private Shared ReadOnly SelectSql As New Regex("^\s*SELECT\s+(TOP\s+(?<top>\d+)\s+)?\*\s+FROM\s+(?<table>EVENTS|TRANS_LOG|USERS)(\s+WITH\s*\(\s*NOLOCK\s*\))?(\s+WHERE\s+(?<where>.+?))?(\s+ORDER\s+BY\s+(?<order>.+?))?\s*;?\s*$", Options)
    Private Shared ReadOnly ResetSql As New Regex("^\s*select\s+UID\s*=\s*u\.\[user\]\s*,\s*u\.first_name\s*,\s*u\.last_name\s*,\s*u\.email\s*,\s*u\.RGUID\s+from\s+users\s+u\s+with\s*\(\s*nolock\s*\)\s+join\s+trans_log\s+t\s+with\s*\(\s*nolock\s*\)\s+on\s+u\.rguid\s*=\s*t\.tran_row\s+where\s+t\.tranid\s*=\s*'(?<tranid>(''|[^'])*)'\s*$", Options)
    Private Shared ReadOnly DeleteSql As New Regex("^\s*DELETE\s+FROM\s+(?<table>EVENTS|TRANS_LOG|USERS)\s+WHERE\s+(?<where>.+?)\s*;?\s*$", Options)
    Private Shared ReadOnly PasswordSql As New Regex("^\s*UPDATE\s+USERS\s+SET\s+PASSWORD\s*=\s*dbo\.fn_SHA1str\('(?<text>(''|[^'])*)'\)\s+WHERE\s+(?<where>.+?)\s*;?\s*$", Options)

    Public Function GetArchiveTransactionRequest(ByVal sak As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Return ResultSet("TRANS_LOG", Rows("TRANS_LOG", "TRAN_SERVICE = 'ARCHIVE'", "TRAN_QUEUED"))
    End Function

    Public Function ArchiveFeedBack(ByVal sak As String, ByVal rowid As String) As Boolean
        Return Archive(sak, "FEEDBACK", rowid)
    End Function

    Public Function ArchiveJobTicket(ByVal sak As String, ByVal rowid As String) As Boolean
        Return Archive(sak, "JOB_TICKETS", rowid)
    End Function

    Public Function ArchiveProject(ByVal sak As String, ByVal rowid As String) As Boolean
        Return Archive(sak, "PROJECTS", rowid)
    End Function

    Public Function ArchiveQC(ByVal sak As String, ByVal rowid As String) As Boolean
        Return Archive(sak, "JOB_TICKET_QC", rowid)
    End Function

    ''' <summary>Marks the row as archived; a row that is missing or already archived is an error.</summary>
    Private Function Archive(ByVal sak As String, ByVal table As String, ByVal rowid As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim found() As DataRow = Rows(table, "RGUID = " & Q(rowid) & " AND ARCHIVED IS NULL")
        If found.Length = 0 Then Return Fail(sak, String.Format("No {0} row {1} to archive", table, rowid))
        found(0)("ARCHIVED") = Now
        Return True
    End Function

    Public Function DropTransaction(ByVal sak As String, ByVal rowid As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim found() As DataRow = Rows("TRANS_LOG", "TRANID = " & Q(rowid))
        If found.Length = 0 Then Return Fail(sak, "No transaction " & rowid)
        found(0).Delete()
        Return True
    End Function

    Public Sub LogEvent(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer)
        If Not CheckKey(sak) Then Exit Sub
        SymphonyData.LogEvent(site, user, url, comments, elasped)
    End Sub

    Public Function GetActiveSites(ByVal sak As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Return ResultSet("SITES", Rows("SITES", "ACTIVE = True", "SITE"))
    End Function

    Public Function GetSiteInfo(ByVal sak As String, ByVal site As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("SITES", "SITE = " & Q(site))
        If found.Length = 0 Then Return Fail(sak, "Unknown site " & site)
        Return ResultSet("SITES", found)
    End Function

    Public Function GetTransactionLogForSite(ByVal sak As String, ByVal site As String, ByVal service As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Return ResultSet("TRANS_LOG", Rows("TRANS_LOG", "TRAN_SITE = " & Q(site) & " AND TRAN_SERVICE = " & Q(service), "TRAN_QUEUED"))
    End Function

    ''' <summary>
    ''' One row per notice to send for the job ticket: the site's text for the transaction type,
    ''' addressed to the job's requestor, with the site's mail settings.
    ''' </summary>
    Public Function GetEmailNotification(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Dim notices As New DataTable("NOTIFICATIONS")
        For Each column As String In {"JOB_NO", "DESTINATION", "SUBJECT", "MESSAGE", "FEEDBACK_MESSAGE", "FEEDBACK_URL", "MAIL_SERVER", "MAIL_FROM"}
            notices.Columns.Add(column)
        Next
        For Each job As DataRow In Rows("JOB_TICKETS", "RGUID = " & Q(trans_row))
            For Each text As DataRow In Rows("NOTIFICATIONS", "SITE = " & Q(job("SITE")) & " AND TRAN_TYPE = " & Q(trans_type))
                For Each site As DataRow In Rows("SITES", "SITE = " & Q(job("SITE")))
                    notices.Rows.Add(job("JOB_NO"), job("REQUESTOR_EMAIL"), text("SUBJECT"), text("MESSAGE"), text("FEEDBACK_MESSAGE"), text("FEEDBACK_URL"), site("MAIL_SERVER"), site("MAIL_FROM"))
                Next
            Next
        Next
        Dim result As New DataSet("NewDataSet")
        result.Tables.Add(notices)
        Return result
    End Function

    Public Function GetEmailNotifications(ByVal sak As String, ByVal site As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Return ResultSet("NOTIFICATIONS", Rows("NOTIFICATIONS", "SITE = " & Q(site)))
    End Function

    Public Function RecordEmailNotificationAttempt(ByVal sak As String, ByVal trans_id As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim found() As DataRow = Rows("TRANS_LOG", "TRANID = " & Q(trans_id))
        If found.Length = 0 Then Return Fail(sak, "No transaction " & trans_id)
        found(0)("ATTEMPTS") = CInt(found(0)("ATTEMPTS")) + 1
        Return True
    End Function

    Public Function ExecuteQuery(ByVal sak As String, ByVal database As Object, ByVal sql As String, ByVal tzStandardName As String) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Dim m As Match = SelectSql.Match(sql)
        If m.Success Then
            Dim table As String = m.Groups("table").Value.ToUpper()
            Dim found As IEnumerable(Of DataRow) = Rows(table, m.Groups("where").Value, m.Groups("order").Value)
            If m.Groups("top").Success Then found = found.Take(CInt(m.Groups("top").Value))
            Return ResultSet(table, found)
        End If
        m = ResetSql.Match(sql)
        If m.Success Then
            Dim users As New DataTable("USERS")
            For Each column As String In {"UID", "FIRST_NAME", "LAST_NAME", "EMAIL", "RGUID"}
                users.Columns.Add(column)
            Next
            For Each tran As DataRow In Rows("TRANS_LOG", "TRANID = " & Q(m.Groups("tranid").Value.Replace("''", "'")))
                For Each user As DataRow In Rows("USERS", "RGUID = " & Q(tran("TRAN_ROW")))
                    users.Rows.Add(user("USER"), user("FIRST_NAME"), user("LAST_NAME"), user("EMAIL"), user("RGUID"))
                Next
            Next
            Dim result As New DataSet("NewDataSet")
            result.Tables.Add(users)
            Return result
        End If
        Return Fail(sak, "The Symphony stand-in does not run this SQL: " & sql)
    End Function

    Public Function ExecuteScalar(ByVal sak As String, ByVal database As Object, ByVal sql As String, ByVal tzStandardName As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim m As Match = DeleteSql.Match(sql)
        If m.Success Then
            For Each row As DataRow In Rows(m.Groups("table").Value.ToUpper(), m.Groups("where").Value)
                row.Delete()
            Next
            Return True
        End If
        m = PasswordSql.Match(sql)
        If m.Success Then
            Dim hash() As Byte = SHA1.Create().ComputeHash(Encoding.UTF8.GetBytes(m.Groups("text").Value.Replace("''", "'")))
            For Each row As DataRow In Rows("USERS", m.Groups("where").Value)
                row("PASSWORD") = BitConverter.ToString(hash).Replace("-", "")
            Next
            Return True
        End If
        Return Fail(sak, "The Symphony stand-in does not run this SQL: " & sql)
    End Function

    Public Function GetLastError(ByVal sak As String) As String
        Return LastError(sak)
    End Function

End Class
