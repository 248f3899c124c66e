' Stand-in for the Symphony server: the operations of SymphonyIntegrationService.asmx that the
' project calls, one method per operation with the proxy's parameters in the proxy's order,
' answered from the data in SymphonyData. Items and the GCS data set are made as instances of the
' proxy's own classes (found beside the proxy class) and filled late-bound; a returned list
' becomes the proxy's typed array in SoapDispatcher. A wrong access key (SAK) is refused: the
' call answers Nothing/False/0 and GetLastError tells why.
' Files for the chunked transfers are rows of FILES: an upload is stored under
' "<DestKey>\<FileName>", a download reads the name the caller gives (FILE_LOCATION & FILE_NAME).
Public Class SymphonyIntegrationServiceStandIn

    Private ReadOnly proxyType As Type

    Public Sub New(ByVal proxyType As Type)
        Me.proxyType = proxyType
    End Sub

    Private Function NewItem(ByVal className As String) As Object
        Return Activator.CreateInstance(proxyType.Assembly.GetType(proxyType.Namespace & "." & className, True))
    End Function

    Public Function GetTransactionList(ByVal sak As String, ByVal site As String, ByVal service As String, ByVal trantype As String, ByVal tzStandardName As String) As List(Of Object)
        If Not CheckKey(sak) Then Return Nothing
        Dim filter As String = "TRAN_SERVICE = " & Q(service) & " AND TRAN_TYPE = " & Q(trantype)
        If site <> "*" Then filter &= " AND TRAN_SITE = " & Q(site)
        Dim items As New List(Of Object)
        For Each row As DataRow In Rows("TRANS_LOG", filter, "TRAN_QUEUED")
            Dim item As Object = NewItem("TransactionItem")
            item.ID = row("ID")
            item.TRANID = New Guid(row("TRANID").ToString())
            item.TRAN_SITE = row("TRAN_SITE").ToString()
            item.TRAN_SERVICE = row("TRAN_SERVICE").ToString()
            item.TRAN_OWNER = row("TRAN_OWNER").ToString()
            item.TRAN_ROW = New Guid(row("TRAN_ROW").ToString())
            item.TRAN_TYPE = row("TRAN_TYPE").ToString()
            item.TRAN_QUEUED = row("TRAN_QUEUED")
            items.Add(item)
        Next
        Return items
    End Function

    ''' <summary>The job ticket or attachment row the transaction points at.</summary>
    Public Function GetTransactionRecord(ByVal sak As String, ByVal site As String, ByVal tran As Object) As DataSet
        If Not CheckKey(sak) Then Return Nothing
        Dim owner As String = tran.TRAN_OWNER
        If owner <> "JOB_TICKETS" AndAlso owner <> "JOB_TICKET_ATTACHMENTS" Then Return Fail(sak, "No records for transaction owner " & owner)
        Return ResultSet(owner, Rows(owner, "RGUID = " & Q(tran.TRAN_ROW) & " AND SITE = " & Q(site)))
    End Function

    Public Sub DeleteTransactionRecord(ByVal sak As String, ByVal site As String, ByVal tran As Object)
        If Not CheckKey(sak) Then Exit Sub
        Dim found() As DataRow = Rows("TRANS_LOG", "TRANID = " & Q(tran.TRANID) & " AND TRAN_SITE = " & Q(site))
        If found.Length = 0 Then
            Fail(sak, "No transaction " & tran.TRANID.ToString() & " at site " & site)
        Else
            found(0).Delete()
        End If
    End Sub

    Public Function GetBigHandID(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobsubno As String) As String
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("JOB_TICKETS", "SITE = " & Q(site) & " AND JOB_NO = " & Q(jobno) & " AND JOB_SUB_NO = " & Q(jobsubno))
        If found.Length = 0 Then Return Fail(sak, String.Format("No job {0}-{1} at site {2}", jobno, jobsubno, site))
        Return found(0)("BIGHAND_ID").ToString()
    End Function

    Public Function GetMaxRequestLength(ByVal sak As String) As Long
        If Not CheckKey(sak) Then Return 0
        Return CLng(Rows("SETTINGS", "NAME = 'MaxRequestLength'")(0)("VALUE"))
    End Function

    Public Function GetFileSize(ByVal sak As String, ByVal filename As String) As Long
        If Not CheckKey(sak) Then Return 0
        Dim found() As DataRow = Rows("FILES", "NAME = " & Q(filename))
        If found.Length = 0 Then Return Fail(sak, "No file " & filename)
        Return CType(found(0)("DATA"), Byte()).Length
    End Function

    Public Function RetrieveChuckAttachedFile(ByVal sak As String, ByVal filename As String, ByVal numbytes As Long, ByVal offset As Long) As Byte()
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("FILES", "NAME = " & Q(filename))
        If found.Length = 0 Then Return Fail(sak, "No file " & filename)
        Dim content() As Byte = found(0)("DATA")
        If offset > content.Length Then Return Fail(sak, String.Format("Offset {0} is past the end of {1}", offset, filename))
        Dim chunk(CInt(Math.Min(numbytes, content.Length - offset)) - 1) As Byte
        Array.Copy(content, offset, chunk, 0, chunk.Length)
        Return chunk
    End Function

    ''' <summary>Writes the chunk at its offset; offset 0 starts the file anew.</summary>
    Public Function AppendChunkToClientFile(ByVal Sak As String, ByVal DestKey As String, ByVal FileName As String, ByVal buffer() As Byte, ByVal Offset As Long) As Boolean
        If Not CheckKey(Sak) Then Return False
        Dim name As String = DestKey & "\" & FileName
        Dim found() As DataRow = Rows("FILES", "NAME = " & Q(name))
        Dim content() As Byte = If(found.Length = 0 OrElse Offset = 0, New Byte() {}, CType(found(0)("DATA"), Byte()))
        If Offset > content.Length Then Return Fail(Sak, String.Format("Offset {0} is past the end of {1}", Offset, name))
        Dim written(CInt(Math.Max(content.Length, Offset + buffer.Length)) - 1) As Byte
        Array.Copy(content, written, content.Length)
        Array.Copy(buffer, 0, written, Offset, buffer.Length)
        If found.Length = 0 Then
            Data.Tables("FILES").Rows.Add(name, written)
        Else
            found(0)("DATA") = written
        End If
        Return True
    End Function

    Public Function GetJobTemplateHeaders(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As List(Of Object)
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("JOB_TEMPLATES", "SITE = " & Q(site) & " AND JOB_TYPE = " & Q(jobtype))
        If found.Length = 0 Then Return Fail(sak, String.Format("No job template for job type {0} at site {1}", jobtype, site))
        Dim items As New List(Of Object)
        For Each row As DataRow In found
            Dim item As Object = NewItem("JobHeaderInfoItem")
            item.Table = row("TABLE").ToString()
            item.Field = row("FIELD").ToString()
            item.Prompt = row("PROMPT").ToString()
            item.FieldType = row("FIELD_TYPE").ToString()
            item.Value = row("VALUE").ToString()
            items.Add(item)
        Next
        Return items
    End Function

    Public Function GetJobTypes(ByVal sak As String, ByVal site As String) As List(Of Object)
        If Not CheckKey(sak) Then Return Nothing
        Dim items As New List(Of Object)
        For Each row As DataRow In Rows("JOB_TYPES", "SITE = " & Q(site), "JOB_TYPE")
            Dim item As Object = NewItem("JobTypeItem")
            item.JobType = row("JOB_TYPE").ToString()
            item.DisplayName = row("DISPLAY_NAME").ToString()
            item.Title = row("TITLE").ToString()
            item.Description = row("DESCRIPTION").ToString()
            item.Enabled = row("ENABLED")
            items.Add(item)
        Next
        Return items
    End Function

    ''' <summary>
    ''' Adds a job ticket with the site's next job number and gives that number. Fields of table
    ''' JOB_TICKETS fill its columns of that name; the others are kept in JOB_TICKET_FIELDS.
    ''' </summary>
    Public Function CreateJobTicket(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal fields As Object, ByVal tzoffset As String) As String
        If Not CheckKey(sak) Then Return Nothing
        If Rows("JOB_TYPES", "SITE = " & Q(site) & " AND JOB_TYPE = " & Q(jobtype) & " AND ENABLED = True").Length = 0 Then
            Return Fail(sak, String.Format("Job type {0} is not enabled at site {1}", jobtype, site))
        End If
        Dim jobs As DataTable = Data.Tables("JOB_TICKETS")
        Dim lastNo As Object = jobs.Compute("MAX(JOB_NO)", "SITE = " & Q(site))
        Dim job As DataRow = jobs.NewRow()
        job("RGUID") = Guid.NewGuid().ToString()
        job("SITE") = site
        job("JOB_NO") = If(IsDBNull(lastNo), 1, CInt(lastNo) + 1)
        job("JOB_SUB_NO") = 0
        job("JOB_TYPE") = jobtype
        job("STATUS") = "NEW"
        job("CREATED") = Now
        If fields IsNot Nothing Then
            For Each field As Object In fields
                If String.Equals(field.Table, "JOB_TICKETS", StringComparison.OrdinalIgnoreCase) AndAlso jobs.Columns.Contains(field.Field) Then
                    job(field.Field) = Value(field.Value)
                Else
                    Data.Tables("JOB_TICKET_FIELDS").Rows.Add(job("RGUID"), Value(field.Table), Value(field.Field), Value(field.Value))
                End If
            Next
        End If
        jobs.Rows.Add(job)
        Return job("JOB_NO").ToString()
    End Function

    Public Function GetNotifactionEmails(ByVal sak As String, ByVal site As String, ByVal service As String) As List(Of Object)
        If Not CheckKey(sak) Then Return Nothing
        Dim items As New List(Of Object)
        For Each row As DataRow In Rows("NOTIFICATION_EMAILS", "SITE = " & Q(site) & " AND METHOD = " & Q(service))
            Dim item As Object = NewItem("NotificationItem")
            item.SITE = row("SITE").ToString()
            item.METHOD = row("METHOD").ToString()
            item.FULL_NAME = row("FULL_NAME").ToString()
            item.EMAIL = row("EMAIL").ToString()
            items.Add(item)
        Next
        Return items
    End Function

    Public Function GetGCSMapping(ByVal sak As String) As Object
        If Not CheckKey(sak) Then Return Nothing
        Dim mapping As DataSet = NewItem("GCS")
        CopyRows(Data.Tables("GCS_REQUEST_TYPES"), mapping.Tables("RequestTypes"))
        CopyRows(Data.Tables("GCS_MAPPED_FIELDS"), mapping.Tables("MappedFields"))
        CopyRows(Data.Tables("GCS_MAPPED_STATUS"), mapping.Tables("MappedStatus"))
        mapping.AcceptChanges()
        Return mapping
    End Function

    Private Sub CopyRows(ByVal source As DataTable, ByVal target As DataTable)
        For Each row As DataRow In source.Rows
            Dim copy As DataRow = target.NewRow()
            For Each column As DataColumn In target.Columns
                copy(column.ColumnName) = row(column.ColumnName)
            Next
            target.Rows.Add(copy)
        Next
    End Sub

    ''' <summary>The Symphony job ticket of the transaction, as the vendor record GCS is sent.</summary>
    Public Function GetGCSJobFromSymphony(ByVal sak As String, ByVal tranrow As String) As Object
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("JOB_TICKETS", "RGUID = " & Q(tranrow) & " AND GCS_JOB_ID IS NOT NULL")
        If found.Length = 0 Then Return Fail(sak, "No GCS job ticket " & tranrow)
        Dim job As DataRow = found(0)
        Dim record As Object = NewItem("GCSVendorRecord")
        record.JobId = job("GCS_JOB_ID").ToString()
        record.CostEstimate = If(IsDBNull(job("COST_ESTIMATE")), 0D, job("COST_ESTIMATE"))
        record.CostFinal = If(IsDBNull(job("COST_FINAL")), 0D, job("COST_FINAL"))
        record.JobStatus = job("STATUS").ToString()
        record.VendorJobId = job("JOB_NO").ToString()
        record.DeliveryDateEstimate = job("DUE_DATE").ToString()
        record.DeliveryDateActual = job("COMPLETED_DATE").ToString()
        record.VendorNotes = job("NOTES").ToString()
        record.JobPaymentDate = job("PAYMENT_DATE").ToString()
        Return record
    End Function

    Public Function SelectGCSJobData(ByVal sak As String, ByVal jobid As Integer) As Object
        If Not CheckKey(sak) Then Return Nothing
        Dim found() As DataRow = Rows("GCS_JOBS", "JobId = " & jobid)
        If found.Length = 0 Then Return Fail(sak, "No GCS job " & jobid)
        Dim record As Object = NewItem("GCSJobRecord")
        record.JobId = found(0)("JobId").ToString()
        record.JobStatus = found(0)("JobStatus")
        record.CostCenter = found(0)("CostCenter").ToString()
        record.CompanyCode = found(0)("CompanyCode").ToString()
        record.ProjectCode = found(0)("ProjectCode").ToString()
        Return record
    End Function

    Public Function UpdateGCSJobInSymphony(ByVal sak As String, ByVal jobstatus As String, ByVal tranrow As String, ByVal costcenter As String, ByVal companycode As String, ByVal projectcode As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim found() As DataRow = Rows("JOB_TICKETS", "RGUID = " & Q(tranrow))
        If found.Length = 0 Then Return Fail(sak, "No job ticket " & tranrow)
        found(0)("STATUS") = Value(jobstatus)
        found(0)("COST_CENTER") = Value(costcenter)
        found(0)("COMPANY_CODE") = Value(companycode)
        found(0)("PROJECT_CODE") = Value(projectcode)
        Return True
    End Function

    Public Function UpdateGCSVendor(ByVal sak As String, ByVal jobid As Integer, ByVal costestimate As Decimal, ByVal costfinal As Decimal, ByVal jobstatus As Integer, ByVal vendorjobid As String, ByVal jobpaymentdate As String, ByVal deliverydateestimate As String, ByVal deliverydateactual As String, ByVal vendornotes As String) As Boolean
        If Not CheckKey(sak) Then Return False
        Dim found() As DataRow = Rows("GCS_JOBS", "JobId = " & jobid)
        If found.Length = 0 Then Return Fail(sak, "No GCS job " & jobid)
        found(0)("JobStatus") = jobstatus
        found(0)("CostEstimate") = costestimate
        found(0)("CostFinal") = costfinal
        found(0)("VendorJobId") = Value(vendorjobid)
        found(0)("JobPaymentDate") = Value(jobpaymentdate)
        found(0)("DeliveryDateEstimate") = Value(deliverydateestimate)
        found(0)("DeliveryDateActual") = Value(deliverydateactual)
        found(0)("VendorNotes") = Value(vendornotes)
        Return True
    End Function

    Public Sub LogEvent(ByVal sak As String, ByVal site As String, ByVal message As String)
        If Not CheckKey(sak) Then Exit Sub
        SymphonyData.LogEvent(site, "INTERLUDE", "SymphonyIntegrationService.asmx", message, 0)
    End Sub

    Public Function GetLastError(ByVal sak As String) As String
        Return LastError(sak)
    End Function

End Class
