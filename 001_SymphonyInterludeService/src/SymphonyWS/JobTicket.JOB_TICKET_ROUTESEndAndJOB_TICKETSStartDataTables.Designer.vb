Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_ROUTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_ROUTESRowDeleting As JOB_TICKET_ROUTESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_ROUTESRowDeleted As JOB_TICKET_ROUTESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKET_ROUTESRow(ByVal row As JOB_TICKET_ROUTESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOB_TICKET_ROUTESRow(ByVal RGUID As System.Guid, ByVal JOB_NO As String, ByVal JOB_SUB_NO As String, ByVal SITE As String, ByVal PARENT_SITE As String, ByVal PRJGUID As String, ByVal MSGID As String, ByVal INVOICED As Date, ByVal INVOICE_NO As String, ByVal INVOICE_AMT As Decimal, ByVal STATUS As String, ByVal FINAL_STATUS As String, ByVal VENDOR_INVOICE_NO As String, ByVal VENDED_TO As String, ByVal VENDED_COST As Decimal, ByVal VENDED_READY As String, ByVal SCHEDULED As Date, ByVal STARTED As Date, ByVal COMPLETED As Date, ByVal COMPLETED_BY As String, ByVal CREATED As Date, ByVal CREATED_BY As String, ByVal UPDATED As Date, ByVal UPDATED_BY As String, ByVal ACCEPTED As Date, ByVal ACCEPTED_BY As String, ByVal QA_DATE As Date, ByVal QA_PASSED As String, ByVal QA_BY As String, ByVal BILLABLE As Boolean, ByVal BILLED As Boolean, ByVal NOT_BILLABLE As Boolean, ByVal DEADLINE As Date, ByVal PERSONNEL As String, ByVal RESOURCE As String) As JOB_TICKET_ROUTESRow
            Dim rowJOB_TICKET_ROUTESRow As JOB_TICKET_ROUTESRow = CType(Me.NewRow,JOB_TICKET_ROUTESRow)
            Dim columnValuesArray() As Object = New Object() {RGUID, JOB_NO, JOB_SUB_NO, SITE, PARENT_SITE, PRJGUID, MSGID, INVOICED, INVOICE_NO, INVOICE_AMT, STATUS, FINAL_STATUS, VENDOR_INVOICE_NO, VENDED_TO, VENDED_COST, VENDED_READY, SCHEDULED, STARTED, COMPLETED, COMPLETED_BY, CREATED, CREATED_BY, UPDATED, UPDATED_BY, ACCEPTED, ACCEPTED_BY, QA_DATE, QA_PASSED, QA_BY, BILLABLE, BILLED, NOT_BILLABLE, DEADLINE, PERSONNEL, RESOURCE}
            rowJOB_TICKET_ROUTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOB_TICKET_ROUTESRow)
            Return rowJOB_TICKET_ROUTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOB_TICKET_ROUTESDataTable = CType(MyBase.Clone,JOB_TICKET_ROUTESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOB_TICKET_ROUTESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnPARENT_SITE = MyBase.Columns("PARENT_SITE")
            Me.columnPRJGUID = MyBase.Columns("PRJGUID")
            Me.columnMSGID = MyBase.Columns("MSGID")
            Me.columnINVOICED = MyBase.Columns("INVOICED")
            Me.columnINVOICE_NO = MyBase.Columns("INVOICE_NO")
            Me.columnINVOICE_AMT = MyBase.Columns("INVOICE_AMT")
            Me.columnSTATUS = MyBase.Columns("STATUS")
            Me.columnFINAL_STATUS = MyBase.Columns("FINAL_STATUS")
            Me.columnVENDOR_INVOICE_NO = MyBase.Columns("VENDOR_INVOICE_NO")
            Me.columnVENDED_TO = MyBase.Columns("VENDED_TO")
            Me.columnVENDED_COST = MyBase.Columns("VENDED_COST")
            Me.columnVENDED_READY = MyBase.Columns("VENDED_READY")
            Me.columnSCHEDULED = MyBase.Columns("SCHEDULED")
            Me.columnSTARTED = MyBase.Columns("STARTED")
            Me.columnCOMPLETED = MyBase.Columns("COMPLETED")
            Me.columnCOMPLETED_BY = MyBase.Columns("COMPLETED_BY")
            Me.columnCREATED = MyBase.Columns("CREATED")
            Me.columnCREATED_BY = MyBase.Columns("CREATED_BY")
            Me.columnUPDATED = MyBase.Columns("UPDATED")
            Me.columnUPDATED_BY = MyBase.Columns("UPDATED_BY")
            Me.columnACCEPTED = MyBase.Columns("ACCEPTED")
            Me.columnACCEPTED_BY = MyBase.Columns("ACCEPTED_BY")
            Me.columnQA_DATE = MyBase.Columns("QA_DATE")
            Me.columnQA_PASSED = MyBase.Columns("QA_PASSED")
            Me.columnQA_BY = MyBase.Columns("QA_BY")
            Me.columnBILLABLE = MyBase.Columns("BILLABLE")
            Me.columnBILLED = MyBase.Columns("BILLED")
            Me.columnNOT_BILLABLE = MyBase.Columns("NOT_BILLABLE")
            Me.columnDEADLINE = MyBase.Columns("DEADLINE")
            Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
            Me.columnRESOURCE = MyBase.Columns("RESOURCE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            Me.columnPARENT_SITE = New Global.System.Data.DataColumn("PARENT_SITE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_SITE)
            Me.columnPRJGUID = New Global.System.Data.DataColumn("PRJGUID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRJGUID)
            Me.columnMSGID = New Global.System.Data.DataColumn("MSGID", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMSGID)
            Me.columnINVOICED = New Global.System.Data.DataColumn("INVOICED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICED)
            Me.columnINVOICE_NO = New Global.System.Data.DataColumn("INVOICE_NO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_NO)
            Me.columnINVOICE_AMT = New Global.System.Data.DataColumn("INVOICE_AMT", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_AMT)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATUS)
            Me.columnFINAL_STATUS = New Global.System.Data.DataColumn("FINAL_STATUS", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFINAL_STATUS)
            Me.columnVENDOR_INVOICE_NO = New Global.System.Data.DataColumn("VENDOR_INVOICE_NO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDOR_INVOICE_NO)
            Me.columnVENDED_TO = New Global.System.Data.DataColumn("VENDED_TO", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDED_TO)
            Me.columnVENDED_COST = New Global.System.Data.DataColumn("VENDED_COST", GetType(Global.System.Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDED_COST)
            Me.columnVENDED_READY = New Global.System.Data.DataColumn("VENDED_READY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDED_READY)
            Me.columnSCHEDULED = New Global.System.Data.DataColumn("SCHEDULED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULED)
            Me.columnSTARTED = New Global.System.Data.DataColumn("STARTED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTARTED)
            Me.columnCOMPLETED = New Global.System.Data.DataColumn("COMPLETED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLETED)
            Me.columnCOMPLETED_BY = New Global.System.Data.DataColumn("COMPLETED_BY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLETED_BY)
            Me.columnCREATED = New Global.System.Data.DataColumn("CREATED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED)
            Me.columnCREATED_BY = New Global.System.Data.DataColumn("CREATED_BY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_BY)
            Me.columnUPDATED = New Global.System.Data.DataColumn("UPDATED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED)
            Me.columnUPDATED_BY = New Global.System.Data.DataColumn("UPDATED_BY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED_BY)
            Me.columnACCEPTED = New Global.System.Data.DataColumn("ACCEPTED", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCEPTED)
            Me.columnACCEPTED_BY = New Global.System.Data.DataColumn("ACCEPTED_BY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCEPTED_BY)
            Me.columnQA_DATE = New Global.System.Data.DataColumn("QA_DATE", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQA_DATE)
            Me.columnQA_PASSED = New Global.System.Data.DataColumn("QA_PASSED", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQA_PASSED)
            Me.columnQA_BY = New Global.System.Data.DataColumn("QA_BY", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQA_BY)
            Me.columnBILLABLE = New Global.System.Data.DataColumn("BILLABLE", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLABLE)
            Me.columnBILLED = New Global.System.Data.DataColumn("BILLED", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLED)
            Me.columnNOT_BILLABLE = New Global.System.Data.DataColumn("NOT_BILLABLE", GetType(Global.System.Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOT_BILLABLE)
            Me.columnDEADLINE = New Global.System.Data.DataColumn("DEADLINE", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEADLINE)
            Me.columnPERSONNEL = New Global.System.Data.DataColumn("PERSONNEL", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONNEL)
            Me.columnRESOURCE = New Global.System.Data.DataColumn("RESOURCE", GetType(Global.System.String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESOURCE)
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnSITE.MaxLength = 10
            Me.columnPARENT_SITE.MaxLength = 10
            Me.columnPRJGUID.MaxLength = 255
            Me.columnMSGID.MaxLength = 255
            Me.columnINVOICE_NO.MaxLength = 55
            Me.columnSTATUS.MaxLength = 30
            Me.columnFINAL_STATUS.MaxLength = 30
            Me.columnVENDOR_INVOICE_NO.MaxLength = 55
            Me.columnVENDED_TO.MaxLength = 30
            Me.columnVENDED_READY.MaxLength = 55
            Me.columnCOMPLETED_BY.MaxLength = 50
            Me.columnCREATED_BY.MaxLength = 50
            Me.columnUPDATED_BY.MaxLength = 50
            Me.columnACCEPTED_BY.MaxLength = 50
            Me.columnQA_PASSED.MaxLength = 1
            Me.columnQA_BY.MaxLength = 50
            Me.columnPERSONNEL.MaxLength = 50
            Me.columnRESOURCE.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_ROUTESRow() As JOB_TICKET_ROUTESRow
            Return CType(Me.NewRow,JOB_TICKET_ROUTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOB_TICKET_ROUTESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOB_TICKET_ROUTESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOB_TICKET_ROUTESRowChangedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_ROUTESRowChanged(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOB_TICKET_ROUTESRowChangingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_ROUTESRowChanging(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOB_TICKET_ROUTESRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_ROUTESRowDeleted(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOB_TICKET_ROUTESRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_ROUTESRowDeleting(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJOB_TICKET_ROUTESRow(ByVal row As JOB_TICKET_ROUTESRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JobTicket = New JobTicket()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_ROUTESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JOB_TICKETSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnORIG_JOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_TITLE As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT As Global.System.Data.DataColumn
        
        Private columnREQUESTED_DATE As Global.System.Data.DataColumn
        
        Private columnREQUESTED_TIME As Global.System.Data.DataColumn
        
        Private columnREQUESTED_BY As Global.System.Data.DataColumn
        
        Private columnORIG_DUE_DATE As Global.System.Data.DataColumn
        
        Private columnORIG_DUE_TIME As Global.System.Data.DataColumn
        
        Private columnDUE_DATE As Global.System.Data.DataColumn
        
        Private columnDUE_TIME As Global.System.Data.DataColumn
        
        Private columnNO_SETS As Global.System.Data.DataColumn
        
        Private columnNO_ORIGINALS As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnCUSTOMER As Global.System.Data.DataColumn
        
        Private columnCLIENT As Global.System.Data.DataColumn
        
        Private columnPSJOBNO As Global.System.Data.DataColumn
        
        Private columnMATTER As Global.System.Data.DataColumn
        
        Private columnSHIP_TRACKING_NO As Global.System.Data.DataColumn
        
        Private columnSHIP_VIA As Global.System.Data.DataColumn
        
        Private columnSHIP_COST As Global.System.Data.DataColumn
        
        Private columnSHIPPED As Global.System.Data.DataColumn
        
        Private columnNQUEUE As Global.System.Data.DataColumn
        
        Private columnNQ_METER_CNT As Global.System.Data.DataColumn
        
        Private columnACCT_EXEC As Global.System.Data.DataColumn
        
        Private columnGRADE As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnLAST_STEP As Global.System.Data.DataColumn
        
        Private columnOWNER As Global.System.Data.DataColumn
        
        Private columnINSTRUCTIONS As Global.System.Data.DataColumn
        
        Private columnAPPROVED_BY As Global.System.Data.DataColumn
        
        Private columnCONTACT As Global.System.Data.DataColumn
        
        Private columnPHONE As Global.System.Data.DataColumn
        
        Private columnPHONE_EXT As Global.System.Data.DataColumn
        
        Private columnEMAIL As Global.System.Data.DataColumn
        
        Private columnFILEPATH As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnSETUP_TIME As Global.System.Data.DataColumn
        
        Private columnCLEANUP_TIME As Global.System.Data.DataColumn
        
        Private columnPPM As Global.System.Data.DataColumn
        
        Private columnCPP As Global.System.Data.DataColumn
        
        Private columnPLU As Global.System.Data.DataColumn
        
        Private columnRATE As Global.System.Data.DataColumn
        
        Private columnSHIFT As Global.System.Data.DataColumn
        
        Private columnSTART_METER As Global.System.Data.DataColumn
        
        Private columnEND_METER As Global.System.Data.DataColumn
        
        Private columnWASTE_METER As Global.System.Data.DataColumn
        
        Private columnESTIMATED_HOURS As Global.System.Data.DataColumn
        
        Private columnORIG_ESTIMATED_HOURS As Global.System.Data.DataColumn
        
        Private columnBATES_NO1 As Global.System.Data.DataColumn
        
        Private columnBATES_NO2 As Global.System.Data.DataColumn
        
        Private columnDEPT001 As Global.System.Data.DataColumn
        
        Private columnDPT001 As Global.System.Data.DataColumn
        
        Private columnGRP001 As Global.System.Data.DataColumn
        
        Private columnDPT002 As Global.System.Data.DataColumn
        
        Private columnGRP002 As Global.System.Data.DataColumn
        
        Private columnCOUNTRY As Global.System.Data.DataColumn
        
        Private columnCLOSED As Global.System.Data.DataColumn
        
        Private columnVAT_RATE As Global.System.Data.DataColumn
        
        Private columnNON_PRODUCTION As Global.System.Data.DataColumn
        
        Private columnVOUCHER As Global.System.Data.DataColumn
        
        Private columnSHIPPING_CHARGE As Global.System.Data.DataColumn
        
        Private columnSEND_EMAIL As Global.System.Data.DataColumn
        
        Private columnTRACK_WORKFLOW As Global.System.Data.DataColumn
        
        Private columnBOSS As Global.System.Data.DataColumn
        
        Private columnVENDED As Global.System.Data.DataColumn
        
        Private columnRUSH As Global.System.Data.DataColumn
        
        Private columnNOTIFY As Global.System.Data.DataColumn
        
        Private columnOLIVER As Global.System.Data.DataColumn
        
        Private columnbnQUEUE As Global.System.Data.DataColumn
        
        Private columnPRIORITY As Global.System.Data.DataColumn
        
        Private columnDELIVER As Global.System.Data.DataColumn
        
        Private columnBLN01 As Global.System.Data.DataColumn
        
        Private columnBLN02 As Global.System.Data.DataColumn
        
        Private columnBLN03 As Global.System.Data.DataColumn
        
        Private columnBLN04 As Global.System.Data.DataColumn
        
        Private columnBLN05 As Global.System.Data.DataColumn
        
        Private columnROUTED As Global.System.Data.DataColumn
        
        Private columnREVISED As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnAUDIT_DATE As Global.System.Data.DataColumn
        
        Private columnROUTE_LIMITED As Global.System.Data.DataColumn
        
        Private columnISRESERVATION As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowChanging As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowChanged As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowDeleting As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKETSRowDeleted As JOB_TICKETSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOB_TICKETS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Shared columnREQUESTED_DATE_defaultValue As Date = Global.System.DateTime.Parse("1900-01-01T00:00:00")
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Shared columnORIG_DUE_DATE_defaultValue As Date = Global.System.DateTime.Parse("1900-01-01T00:00:00")
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Shared columnDUE_DATE_defaultValue As Date = Global.System.DateTime.Parse("1900-01-01T00:00:00")
        
    End Class
    
End Class
End Namespace
