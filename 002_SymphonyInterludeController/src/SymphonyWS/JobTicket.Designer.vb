Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_ROUTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnPARENT_SITE As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnMSGID As Global.System.Data.DataColumn
        
        Private columnINVOICED As Global.System.Data.DataColumn
        
        Private columnINVOICE_NO As Global.System.Data.DataColumn
        
        Private columnINVOICE_AMT As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnFINAL_STATUS As Global.System.Data.DataColumn
        
        Private columnVENDOR_INVOICE_NO As Global.System.Data.DataColumn
        
        Private columnVENDED_TO As Global.System.Data.DataColumn
        
        Private columnVENDED_COST As Global.System.Data.DataColumn
        
        Private columnVENDED_READY As Global.System.Data.DataColumn
        
        Private columnSCHEDULED As Global.System.Data.DataColumn
        
        Private columnSTARTED As Global.System.Data.DataColumn
        
        Private columnCOMPLETED As Global.System.Data.DataColumn
        
        Private columnCOMPLETED_BY As Global.System.Data.DataColumn
        
        Private columnCREATED As Global.System.Data.DataColumn
        
        Private columnCREATED_BY As Global.System.Data.DataColumn
        
        Private columnUPDATED As Global.System.Data.DataColumn
        
        Private columnUPDATED_BY As Global.System.Data.DataColumn
        
        Private columnACCEPTED As Global.System.Data.DataColumn
        
        Private columnACCEPTED_BY As Global.System.Data.DataColumn
        
        Private columnQA_DATE As Global.System.Data.DataColumn
        
        Private columnQA_PASSED As Global.System.Data.DataColumn
        
        Private columnQA_BY As Global.System.Data.DataColumn
        
        Private columnBILLABLE As Global.System.Data.DataColumn
        
        Private columnBILLED As Global.System.Data.DataColumn
        
        Private columnNOT_BILLABLE As Global.System.Data.DataColumn
        
        Private columnDEADLINE As Global.System.Data.DataColumn
        
        Private columnPERSONNEL As Global.System.Data.DataColumn
        
        Private columnRESOURCE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_ROUTESRow
            Get
                Return CType(Me.Rows(index),JOB_TICKET_ROUTESRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_ROUTESRowChanging As JOB_TICKET_ROUTESRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_ROUTESRowChanged As JOB_TICKET_ROUTESRowChangeEventHandler
        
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
        Public Overloads Function AddJOB_TICKET_ROUTESRow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal JOB_NO As String,  _
                    ByVal JOB_SUB_NO As String,  _
                    ByVal SITE As String,  _
                    ByVal PARENT_SITE As String,  _
                    ByVal PRJGUID As String,  _
                    ByVal MSGID As String,  _
                    ByVal INVOICED As Date,  _
                    ByVal INVOICE_NO As String,  _
                    ByVal INVOICE_AMT As Decimal,  _
                    ByVal STATUS As String,  _
                    ByVal FINAL_STATUS As String,  _
                    ByVal VENDOR_INVOICE_NO As String,  _
                    ByVal VENDED_TO As String,  _
                    ByVal VENDED_COST As Decimal,  _
                    ByVal VENDED_READY As String,  _
                    ByVal SCHEDULED As Date,  _
                    ByVal STARTED As Date,  _
                    ByVal COMPLETED As Date,  _
                    ByVal COMPLETED_BY As String,  _
                    ByVal CREATED As Date,  _
                    ByVal CREATED_BY As String,  _
                    ByVal UPDATED As Date,  _
                    ByVal UPDATED_BY As String,  _
                    ByVal ACCEPTED As Date,  _
                    ByVal ACCEPTED_BY As String,  _
                    ByVal QA_DATE As Date,  _
                    ByVal QA_PASSED As String,  _
                    ByVal QA_BY As String,  _
                    ByVal BILLABLE As Boolean,  _
                    ByVal BILLED As Boolean,  _
                    ByVal NOT_BILLABLE As Boolean,  _
                    ByVal DEADLINE As Date,  _
                    ByVal PERSONNEL As String,  _
                    ByVal RESOURCE As String) As JOB_TICKET_ROUTESRow
            Dim rowJOB_TICKET_ROUTESRow As JOB_TICKET_ROUTESRow = CType(Me.NewRow,JOB_TICKET_ROUTESRow)
            Dim columnValuesArray() As Object = New Object() {RGUID, JOB_NO, JOB_SUB_NO, SITE, PARENT_SITE, PRJGUID, MSGID, INVOICED, INVOICE_NO, INVOICE_AMT, STATUS, FINAL_STATUS, VENDOR_INVOICE_NO, VENDED_TO, VENDED_COST, VENDED_READY, SCHEDULED, STARTED, COMPLETED, COMPLETED_BY, CREATED, CREATED_BY, UPDATED, UPDATED_BY, ACCEPTED, ACCEPTED_BY, QA_DATE, QA_PASSED, QA_BY, BILLABLE, BILLED, NOT_BILLABLE, DEADLINE, PERSONNEL, RESOURCE}
            rowJOB_TICKET_ROUTESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOB_TICKET_ROUTESRow)
            Return rowJOB_TICKET_ROUTESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRGUID(ByVal RGUID As System.Guid) As JOB_TICKET_ROUTESRow
            Return CType(Me.Rows.Find(New Object() {RGUID}),JOB_TICKET_ROUTESRow)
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
            Me.columnRGUID = Me.Columns("RGUID")
            Me.columnJOB_NO = Me.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = Me.Columns("JOB_SUB_NO")
            Me.columnSITE = Me.Columns("SITE")
            Me.columnPARENT_SITE = Me.Columns("PARENT_SITE")
            Me.columnPRJGUID = Me.Columns("PRJGUID")
            Me.columnMSGID = Me.Columns("MSGID")
            Me.columnINVOICED = Me.Columns("INVOICED")
            Me.columnINVOICE_NO = Me.Columns("INVOICE_NO")
            Me.columnINVOICE_AMT = Me.Columns("INVOICE_AMT")
            Me.columnSTATUS = Me.Columns("STATUS")
            Me.columnFINAL_STATUS = Me.Columns("FINAL_STATUS")
            Me.columnVENDOR_INVOICE_NO = Me.Columns("VENDOR_INVOICE_NO")
            Me.columnVENDED_TO = Me.Columns("VENDED_TO")
            Me.columnVENDED_COST = Me.Columns("VENDED_COST")
            Me.columnVENDED_READY = Me.Columns("VENDED_READY")
            Me.columnSCHEDULED = Me.Columns("SCHEDULED")
            Me.columnSTARTED = Me.Columns("STARTED")
            Me.columnCOMPLETED = Me.Columns("COMPLETED")
            Me.columnCOMPLETED_BY = Me.Columns("COMPLETED_BY")
            Me.columnCREATED = Me.Columns("CREATED")
            Me.columnCREATED_BY = Me.Columns("CREATED_BY")
            Me.columnUPDATED = Me.Columns("UPDATED")
            Me.columnUPDATED_BY = Me.Columns("UPDATED_BY")
            Me.columnACCEPTED = Me.Columns("ACCEPTED")
            Me.columnACCEPTED_BY = Me.Columns("ACCEPTED_BY")
            Me.columnQA_DATE = Me.Columns("QA_DATE")
            Me.columnQA_PASSED = Me.Columns("QA_PASSED")
            Me.columnQA_BY = Me.Columns("QA_BY")
            Me.columnBILLABLE = Me.Columns("BILLABLE")
            Me.columnBILLED = Me.Columns("BILLED")
            Me.columnNOT_BILLABLE = Me.Columns("NOT_BILLABLE")
            Me.columnDEADLINE = Me.Columns("DEADLINE")
            Me.columnPERSONNEL = Me.Columns("PERSONNEL")
            Me.columnRESOURCE = Me.Columns("RESOURCE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRGUID)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSITE)
            Me.columnPARENT_SITE = New Global.System.Data.DataColumn("PARENT_SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPARENT_SITE)
            Me.columnPRJGUID = New Global.System.Data.DataColumn("PRJGUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPRJGUID)
            Me.columnMSGID = New Global.System.Data.DataColumn("MSGID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnMSGID)
            Me.columnINVOICED = New Global.System.Data.DataColumn("INVOICED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnINVOICED)
            Me.columnINVOICE_NO = New Global.System.Data.DataColumn("INVOICE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnINVOICE_NO)
            Me.columnINVOICE_AMT = New Global.System.Data.DataColumn("INVOICE_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnINVOICE_AMT)
            Me.columnSTATUS = New Global.System.Data.DataColumn("STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSTATUS)
            Me.columnFINAL_STATUS = New Global.System.Data.DataColumn("FINAL_STATUS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnFINAL_STATUS)
            Me.columnVENDOR_INVOICE_NO = New Global.System.Data.DataColumn("VENDOR_INVOICE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVENDOR_INVOICE_NO)
            Me.columnVENDED_TO = New Global.System.Data.DataColumn("VENDED_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVENDED_TO)
            Me.columnVENDED_COST = New Global.System.Data.DataColumn("VENDED_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVENDED_COST)
            Me.columnVENDED_READY = New Global.System.Data.DataColumn("VENDED_READY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnVENDED_READY)
            Me.columnSCHEDULED = New Global.System.Data.DataColumn("SCHEDULED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSCHEDULED)
            Me.columnSTARTED = New Global.System.Data.DataColumn("STARTED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnSTARTED)
            Me.columnCOMPLETED = New Global.System.Data.DataColumn("COMPLETED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOMPLETED)
            Me.columnCOMPLETED_BY = New Global.System.Data.DataColumn("COMPLETED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCOMPLETED_BY)
            Me.columnCREATED = New Global.System.Data.DataColumn("CREATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCREATED)
            Me.columnCREATED_BY = New Global.System.Data.DataColumn("CREATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnCREATED_BY)
            Me.columnUPDATED = New Global.System.Data.DataColumn("UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUPDATED)
            Me.columnUPDATED_BY = New Global.System.Data.DataColumn("UPDATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnUPDATED_BY)
            Me.columnACCEPTED = New Global.System.Data.DataColumn("ACCEPTED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnACCEPTED)
            Me.columnACCEPTED_BY = New Global.System.Data.DataColumn("ACCEPTED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnACCEPTED_BY)
            Me.columnQA_DATE = New Global.System.Data.DataColumn("QA_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQA_DATE)
            Me.columnQA_PASSED = New Global.System.Data.DataColumn("QA_PASSED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQA_PASSED)
            Me.columnQA_BY = New Global.System.Data.DataColumn("QA_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnQA_BY)
            Me.columnBILLABLE = New Global.System.Data.DataColumn("BILLABLE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBILLABLE)
            Me.columnBILLED = New Global.System.Data.DataColumn("BILLED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnBILLED)
            Me.columnNOT_BILLABLE = New Global.System.Data.DataColumn("NOT_BILLABLE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNOT_BILLABLE)
            Me.columnDEADLINE = New Global.System.Data.DataColumn("DEADLINE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDEADLINE)
            Me.columnPERSONNEL = New Global.System.Data.DataColumn("PERSONNEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPERSONNEL)
            Me.columnRESOURCE = New Global.System.Data.DataColumn("RESOURCE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnRESOURCE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRGUID}, true))
            Me.columnRGUID.AllowDBNull = false
            Me.columnRGUID.Unique = true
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
            RaiseEvent JOB_TICKET_ROUTESRowChanged(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOB_TICKET_ROUTESRowChanging(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOB_TICKET_ROUTESRowDeleted(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JOB_TICKET_ROUTESRowDeleting(Me, New JOB_TICKET_ROUTESRowChangeEvent(CType(e.Row,JOB_TICKET_ROUTESRow), e.Action))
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
    
End Class
End Namespace
