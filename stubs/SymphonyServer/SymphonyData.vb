' Stand-in for the Symphony server: its database. The tables and column types are defined below;
' the rows live in a plain DataSet XML file (SymphonyServer.Data.xml, no inline schema) that a test
' or a try can fill, and every change an operation makes is written back to that file.
' Each call checks its access key against SAKS; the error of the last call made with a key is
' kept per key for GetLastError (empty when that call succeeded).
Imports System.Xml

Public Module SymphonyData

    Public Data As DataSet
    Private dataFile As String
    Private ReadOnly lastErrors As New Dictionary(Of String, String)

    Public Sub Load(ByVal fileName As String)
        dataFile = fileName
        Data = New DataSet("SymphonyData")
        AddTable("SAKS", "SAK", "NAME")
        AddTable("SETTINGS", "NAME", "VALUE")
        AddTable("SITES", "SITE", "ACTIVE:Boolean", "MAIL_SERVER", "MAIL_FROM", "DEFAULT_SUBJECT", "DEFAULT_MESSAGE", "DEFAULT_SIGNATURE")
        AddTable("TRANS_LOG", "ID:Int32", "TRANID", "TRAN_SITE", "TRAN_SERVICE", "TRAN_OWNER", "TRAN_ROW", "TRAN_TYPE", "TRAN_QUEUED:DateTime", "ATTEMPTS:Int32")
        AddTable("EVENTS", "ID:Int32", "SITE", "USER", "URL", "COMMENTS", "ELAPSED:Int32", "LOGGED:DateTime")
        AddTable("USERS", "USER", "SITE", "FIRST_NAME", "LAST_NAME", "EMAIL", "PASSWORD", "RGUID")
        AddTable("NOTIFICATIONS", "SITE", "TRAN_TYPE", "SUBJECT", "MESSAGE", "FEEDBACK_MESSAGE", "FEEDBACK_URL")
        AddTable("JOB_TICKETS", "RGUID", "SITE", "JOB_NO:Int32", "JOB_SUB_NO:Int32", "JOB_TYPE", "STATUS", "REQUESTOR_EMAIL", "BIGHAND_ID",
                 "GCS_JOB_ID", "COST_ESTIMATE:Decimal", "COST_FINAL:Decimal", "DUE_DATE", "COMPLETED_DATE", "PAYMENT_DATE", "NOTES",
                 "COST_CENTER", "COMPANY_CODE", "PROJECT_CODE", "CREATED:DateTime", "ARCHIVED:DateTime")
        AddTable("JOB_TICKET_FIELDS", "JOB_RGUID", "TABLE", "FIELD", "VALUE")
        AddTable("JOB_TICKET_ATTACHMENTS", "RGUID", "SITE", "JOB_NO:Int32", "JOB_SUB_NO:Int32", "FILE_LOCATION", "FILE_NAME")
        AddTable("FEEDBACK", "RGUID", "SITE", "JOB_NO:Int32", "COMMENTS", "ARCHIVED:DateTime")
        AddTable("PROJECTS", "RGUID", "SITE", "PROJECT_NAME", "ARCHIVED:DateTime")
        AddTable("JOB_TICKET_QC", "RGUID", "SITE", "JOB_NO:Int32", "RESULT", "ARCHIVED:DateTime")
        AddTable("JOB_TYPES", "SITE", "JOB_TYPE", "DISPLAY_NAME", "TITLE", "DESCRIPTION", "ENABLED:Boolean")
        AddTable("JOB_TEMPLATES", "SITE", "JOB_TYPE", "TABLE", "FIELD", "PROMPT", "FIELD_TYPE", "VALUE")
        AddTable("NOTIFICATION_EMAILS", "SITE", "METHOD", "FULL_NAME", "EMAIL")
        AddTable("GCS_REQUEST_TYPES", "ID:Int32", "GCSID:Int32", "GCSRequestType", "VendorJobType", "VendorSite")
        AddTable("GCS_MAPPED_FIELDS", "ID:Int32", "GCSField", "VendorField")
        AddTable("GCS_MAPPED_STATUS", "ID:Int32", "StatusID:Int32", "Status", "VendorStatus")
        AddTable("GCS_JOBS", "JobId:Int32", "JobStatus:Int32", "CostCenter", "CompanyCode", "ProjectCode", "CostEstimate:Decimal", "CostFinal:Decimal",
                 "VendorJobId", "JobPaymentDate", "DeliveryDateEstimate", "DeliveryDateActual", "VendorNotes")
        AddTable("FILES", "NAME", "DATA:Byte[]")
        For Each key As String In {"TRANS_LOG", "EVENTS"}
            Data.Tables(key).Columns("ID").AutoIncrement = True
            Data.Tables(key).Columns("ID").AutoIncrementSeed = 1
        Next
        Data.Tables("TRANS_LOG").Columns("ATTEMPTS").DefaultValue = 0

        Data.ReadXml(fileName, XmlReadMode.IgnoreSchema)
        Data.AcceptChanges()
    End Sub

    ''' <summary>Columns are "NAME" (a string) or "NAME:Type" with a System type name.</summary>
    Private Sub AddTable(ByVal name As String, ByVal ParamArray columns() As String)
        Dim table As DataTable = Data.Tables.Add(name)
        For Each column As String In columns
            Dim parts() As String = column.Split(":"c)
            table.Columns.Add(parts(0), If(parts.Length > 1, Type.GetType("System." & parts(1)), GetType(String)))
        Next
    End Sub

    Public Sub SaveChanges()
        If Not Data.HasChanges() Then Exit Sub
        Data.AcceptChanges()
        ' Written beside it and renamed over it, so a reader never sees a half-written file.
        Data.WriteXml(dataFile & ".new", XmlWriteMode.IgnoreSchema)
        File.Replace(dataFile & ".new", dataFile, Nothing)
    End Sub

    Public Sub RejectChanges()
        Data.RejectChanges()
    End Sub

    ''' <summary>True when the key is in SAKS; otherwise the call is refused and its error kept.</summary>
    Public Function CheckKey(ByVal sak As String) As Boolean
        If sak Is Nothing OrElse Data.Tables("SAKS").Select("SAK = " & Q(sak)).Length = 0 Then
            SetLastError(If(sak, ""), "Access denied: invalid Symphony access key (SAK)")
            Return False
        End If
        SetLastError(sak, "")
        Return True
    End Function

    ''' <summary>Keeps the error for GetLastError and gives Nothing (False, 0) as the call's answer.</summary>
    Public Function Fail(ByVal sak As String, ByVal message As String) As Object
        SetLastError(sak, message)
        Return Nothing
    End Function

    Public Sub SetLastError(ByVal sak As String, ByVal message As String)
        lastErrors(sak) = message
    End Sub

    Public Function LastError(ByVal sak As String) As String
        Dim message As String = ""
        lastErrors.TryGetValue(If(sak, ""), message)
        Return message
    End Function

    ''' <summary>A value for a DataRow: Nothing (an element missing from the request) becomes DBNull.</summary>
    Public Function Value(ByVal x As Object) As Object
        Return If(x Is Nothing, DBNull.Value, x)
    End Function

    ''' <summary>A value quoted for a DataTable.Select filter.</summary>
    Public Function Q(ByVal value As Object) As String
        Return "'" & value.ToString().Replace("'", "''") & "'"
    End Function

    Public Function Rows(ByVal table As String, ByVal filter As String, Optional ByVal sort As String = "") As DataRow()
        Return Data.Tables(table).Select(filter, sort)
    End Function

    ''' <summary>A DataSet holding a copy of the given rows of one table, as the web methods return.</summary>
    Public Function ResultSet(ByVal table As String, ByVal found As IEnumerable(Of DataRow)) As DataSet
        Dim result As New DataSet("NewDataSet")
        Dim copy As DataTable = Data.Tables(table).Clone()
        For Each row As DataRow In found
            copy.ImportRow(row)
        Next
        result.Tables.Add(copy)
        Return result
    End Function

    Public Sub LogEvent(ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elapsed As Integer)
        Dim row As DataRow = Data.Tables("EVENTS").NewRow()
        row("SITE") = Value(site)
        row("USER") = Value(user)
        row("URL") = Value(url)
        row("COMMENTS") = Value(comments)
        row("ELAPSED") = elapsed
        row("LOGGED") = Now
        Data.Tables("EVENTS").Rows.Add(row)
    End Sub

End Module
