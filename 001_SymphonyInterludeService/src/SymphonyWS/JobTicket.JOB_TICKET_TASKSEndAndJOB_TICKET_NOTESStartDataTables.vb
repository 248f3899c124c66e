' Defines the typed table of job ticket task rows and starts the typed table of job ticket notes,
' both nested in the JobTicket DataSet. For the task table, InitClass creates and adds each column
' in a fixed order and keeps it in a field. InitVars binds the same fields again by column name
' after a clone, and the column properties read those fields. Rows are built through NewRow, which
' calls NewRowFromBuilder so each row is a JOB_TICKET_TASKSRow, and the change hooks pass those
' rows on to typed events. GetTypedTableSchema builds the XML schema type used for serialization
' and adds the DataSet schema to the caller's set unless its byte comparison finds a match.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKET_TASKSDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each column property returns the field that InitClass or InitVars last assigned, so
            ''' it is Nothing until one of them has run, and after a clone it points at the clone's
            ''' column, not the source's.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property JOB_SUB_NOColumn() As DataColumn
                Get
                    Return Me.columnJOB_SUB_NO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property JOPTGUIDColumn() As DataColumn
                Get
                    Return Me.columnJOPTGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_NOColumn() As DataColumn
                Get
                    Return Me.columnSTEP_NO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_NAMEColumn() As DataColumn
                Get
                    Return Me.columnSTEP_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_COST_CODEColumn() As DataColumn
                Get
                    Return Me.columnSTEP_COST_CODE
                End Get
            End Property
            
            ''' <summary>
            ''' PROCESS_RATE is typed Decimal and PROCESS_METHOD is typed Short, so values set
            ''' through these columns must convert to those types or the assignment throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROCESS_RATEColumn() As DataColumn
                Get
                    Return Me.columnPROCESS_RATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROCESS_METHODColumn() As DataColumn
                Get
                    Return Me.columnPROCESS_METHOD
                End Get
            End Property
            
            ''' <summary>
            ''' ENABLED begins a run of Boolean flag columns that ends at SMC_SLIDES; none of them
            ''' sets AllowDBNull, so each can hold DBNull as well as True or False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ENABLEDColumn() As DataColumn
                Get
                    Return Me.columnENABLED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RQ_PERSONNELColumn() As DataColumn
                Get
                    Return Me.columnRQ_PERSONNEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RQ_RESOURCEColumn() As DataColumn
                Get
                    Return Me.columnRQ_RESOURCE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISREQUIREDColumn() As DataColumn
                Get
                    Return Me.columnISREQUIRED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISMANUALColumn() As DataColumn
                Get
                    Return Me.columnISMANUAL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISSCHEDULEDColumn() As DataColumn
                Get
                    Return Me.columnISSCHEDULED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISMETEREDColumn() As DataColumn
                Get
                    Return Me.columnISMETERED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISCOLORColumn() As DataColumn
                Get
                    Return Me.columnISCOLOR
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISQAColumn() As DataColumn
                Get
                    Return Me.columnISQA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISDLYColumn() As DataColumn
                Get
                    Return Me.columnISDLY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ALWAYS_ADDColumn() As DataColumn
                Get
                    Return Me.columnALWAYS_ADD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SMC_SLIDESColumn() As DataColumn
                Get
                    Return Me.columnSMC_SLIDES
                End Get
            End Property
            
            ''' <summary>
            ''' CUSTOM01 and METHOD01 are free String columns capped at 50 characters by InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CUSTOM01Column() As DataColumn
                Get
                    Return Me.columnCUSTOM01
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property METHOD01Column() As DataColumn
                Get
                    Return Me.columnMETHOD01
                End Get
            End Property
            
            ''' <summary>
            ''' Rows.Count also counts rows marked Deleted that have not yet been accepted, so the
            ''' result can be larger than the number of live rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            ''' <summary>
            ''' An index outside 0 to Count-1 throws, and the cast holds for any row this table
            ''' built, because NewRowFromBuilder only creates JOB_TICKET_TASKSRow instances.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_TASKSRow
                Get
                    Return CType(Me.Rows(index),JOB_TICKET_TASKSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' These four events are raised by the OnRow overrides below, only when a handler is
            ''' attached, and carry the row already cast to JOB_TICKET_TASKSRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowChanging As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowChanged As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowDeleting As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowDeleted As JOB_TICKET_TASKSRowChangeEventHandler
            
            ''' <summary>
            ''' The row must be detached, for example from NewJOB_TICKET_TASKSRow; adding a row that
            ''' already belongs to a table makes Rows.Add throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddJOB_TICKET_TASKSRow(ByVal row As JOB_TICKET_TASKSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and adds a row in one call; the parameter order must match the column
            ''' order fixed by InitClass, because the values are applied by position.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddJOB_TICKET_TASKSRow( _
                        ByVal RGUID As System.Guid,  _
                        ByVal SITE As String,  _
                        ByVal JOB_NO As String,  _
                        ByVal JOB_SUB_NO As String,  _
                        ByVal JOPTGUID As System.Guid,  _
                        ByVal STEP_NO As String,  _
                        ByVal STEP_NAME As String,  _
                        ByVal STEP_COST_CODE As String,  _
                        ByVal PROCESS_RATE As Decimal,  _
                        ByVal PROCESS_METHOD As Short,  _
                        ByVal ENABLED As Boolean,  _
                        ByVal RQ_PERSONNEL As Boolean,  _
                        ByVal RQ_RESOURCE As Boolean,  _
                        ByVal ISREQUIRED As Boolean,  _
                        ByVal ISMANUAL As Boolean,  _
                        ByVal ISSCHEDULED As Boolean,  _
                        ByVal ISMETERED As Boolean,  _
                        ByVal ISCOLOR As Boolean,  _
                        ByVal ISQA As Boolean,  _
                        ByVal ISDLY As Boolean,  _
                        ByVal ALWAYS_ADD As Boolean,  _
                        ByVal SMC_SLIDES As Boolean,  _
                        ByVal CUSTOM01 As String,  _
                        ByVal METHOD01 As String) As JOB_TICKET_TASKSRow
                Dim rowJOB_TICKET_TASKSRow As JOB_TICKET_TASKSRow = CType(Me.NewRow,JOB_TICKET_TASKSRow)
                ' The 24 values map one to one onto the 24 columns added in InitClass. For
                ' example, the ninth value, PROCESS_RATE, lands in the ninth column, PROCESS_RATE,
                ' so reordering either list silently moves data into the wrong column.
                Dim columnValuesArray() As Object = New Object() {RGUID, SITE, JOB_NO, JOB_SUB_NO, JOPTGUID, STEP_NO, STEP_NAME, STEP_COST_CODE, PROCESS_RATE, PROCESS_METHOD, ENABLED, RQ_PERSONNEL, RQ_RESOURCE, ISREQUIRED, ISMANUAL, ISSCHEDULED, ISMETERED, ISCOLOR, ISQA, ISDLY, ALWAYS_ADD, SMC_SLIDES, CUSTOM01, METHOD01}
                ' ItemArray is set before the row joins the table, so a value that breaks a column
                ' rule, such as a four-character JOB_SUB_NO against its MaxLength of 3, throws
                ' here and nothing is added.
                rowJOB_TICKET_TASKSRow.ItemArray = columnValuesArray
                ' Adding the row fires the changing and changed hooks with action Add, and a null
                ' SITE is rejected at this point because that column does not allow DBNull.
                Me.Rows.Add(rowJOB_TICKET_TASKSRow)
                Return rowJOB_TICKET_TASKSRow
            End Function
            
            ''' <summary>
            ''' Enumerates the underlying Rows collection, so callers receive JOB_TICKET_TASKSRow
            ''' objects, including rows marked Deleted whose current values cannot be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' The base Clone copies the schema into a new instance obtained from
                ' CreateInstance, which is why the cast to this class succeeds.
                Dim cln As JOB_TICKET_TASKSDataTable = CType(MyBase.Clone,JOB_TICKET_TASKSDataTable)
                ' Without this rebinding, the clone's column fields would stay unset or would not
                ' match its own columns, and its column properties would not return the clone's
                ' columns.
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this when it needs a new empty table of the same kind, for
            ''' example in Clone, so copies keep this typed class instead of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New JOB_TICKET_TASKSDataTable()
            End Function
            
            ''' <summary>
            ''' Looks each column up by its name in the base collection; a name with no matching
            ''' column leaves the field Nothing, so these names must match the ones InitClass uses.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnSITE = MyBase.Columns("SITE")
                Me.columnJOB_NO = MyBase.Columns("JOB_NO")
                Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
                Me.columnJOPTGUID = MyBase.Columns("JOPTGUID")
                Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
                Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
                Me.columnSTEP_COST_CODE = MyBase.Columns("STEP_COST_CODE")
                Me.columnPROCESS_RATE = MyBase.Columns("PROCESS_RATE")
                Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
                Me.columnENABLED = MyBase.Columns("ENABLED")
                Me.columnRQ_PERSONNEL = MyBase.Columns("RQ_PERSONNEL")
                Me.columnRQ_RESOURCE = MyBase.Columns("RQ_RESOURCE")
                Me.columnISREQUIRED = MyBase.Columns("ISREQUIRED")
                Me.columnISMANUAL = MyBase.Columns("ISMANUAL")
                Me.columnISSCHEDULED = MyBase.Columns("ISSCHEDULED")
                Me.columnISMETERED = MyBase.Columns("ISMETERED")
                Me.columnISCOLOR = MyBase.Columns("ISCOLOR")
                Me.columnISQA = MyBase.Columns("ISQA")
                Me.columnISDLY = MyBase.Columns("ISDLY")
                Me.columnALWAYS_ADD = MyBase.Columns("ALWAYS_ADD")
                Me.columnSMC_SLIDES = MyBase.Columns("SMC_SLIDES")
                Me.columnCUSTOM01 = MyBase.Columns("CUSTOM01")
                Me.columnMETHOD01 = MyBase.Columns("METHOD01")
            End Sub
            
            ''' <summary>
            ''' Each Add appends a column, so the order here sets the column ordinals that
            ''' AddJOB_TICKET_TASKSRow relies on when it assigns ItemArray.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' A Nothing expression makes every column a plain stored value rather than a
                ' computed one, and MappingType.Element writes each value as a child element in
                ' XML.
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnJOPTGUID = New DataColumn("JOPTGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOPTGUID)
                Me.columnSTEP_NO = New DataColumn("STEP_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NO)
                Me.columnSTEP_NAME = New DataColumn("STEP_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NAME)
                Me.columnSTEP_COST_CODE = New DataColumn("STEP_COST_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_COST_CODE)
                Me.columnPROCESS_RATE = New DataColumn("PROCESS_RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_RATE)
                Me.columnPROCESS_METHOD = New DataColumn("PROCESS_METHOD", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_METHOD)
                Me.columnENABLED = New DataColumn("ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnENABLED)
                Me.columnRQ_PERSONNEL = New DataColumn("RQ_PERSONNEL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_PERSONNEL)
                Me.columnRQ_RESOURCE = New DataColumn("RQ_RESOURCE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_RESOURCE)
                Me.columnISREQUIRED = New DataColumn("ISREQUIRED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISREQUIRED)
                Me.columnISMANUAL = New DataColumn("ISMANUAL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISMANUAL)
                Me.columnISSCHEDULED = New DataColumn("ISSCHEDULED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSCHEDULED)
                Me.columnISMETERED = New DataColumn("ISMETERED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISMETERED)
                Me.columnISCOLOR = New DataColumn("ISCOLOR", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISCOLOR)
                Me.columnISQA = New DataColumn("ISQA", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISQA)
                Me.columnISDLY = New DataColumn("ISDLY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISDLY)
                Me.columnALWAYS_ADD = New DataColumn("ALWAYS_ADD", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALWAYS_ADD)
                Me.columnSMC_SLIDES = New DataColumn("SMC_SLIDES", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSMC_SLIDES)
                Me.columnCUSTOM01 = New DataColumn("CUSTOM01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCUSTOM01)
                Me.columnMETHOD01 = New DataColumn("METHOD01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETHOD01)
                ' SITE is the only column declared non-nullable here; every other column,
                ' including both GUID columns, accepts DBNull.
                Me.columnSITE.AllowDBNull = false
                ' MaxLength only applies to the String columns. For example, STEP_NO allows up to
                ' 5 characters, so setting "12345" succeeds and setting "123456" throws.
                Me.columnSITE.MaxLength = 50
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnSTEP_NO.MaxLength = 5
                Me.columnSTEP_NAME.MaxLength = 50
                Me.columnSTEP_COST_CODE.MaxLength = 10
                Me.columnCUSTOM01.MaxLength = 50
                Me.columnMETHOD01.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema; it is not counted in Count or
            ''' raised in events until it is passed to AddJOB_TICKET_TASKSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_TASKSRow() As JOB_TICKET_TASKSRow
                Return CType(Me.NewRow,JOB_TICKET_TASKSRow)
            End Function
            
            ''' <summary>
            ''' The base NewRow calls this, which is what lets NewJOB_TICKET_TASKSRow and
            ''' AddJOB_TICKET_TASKSRow cast NewRow's result to JOB_TICKET_TASKSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New JOB_TICKET_TASKSRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class belongs to this table, matching the class
            ''' that NewRowFromBuilder creates.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(JOB_TICKET_TASKSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call runs first, so handlers attached to the plain RowChanged event see
                ' the change before handlers of the typed event.
                MyBase.OnRowChanged(e)
                ' The check skips building event arguments when no typed handler is attached;
                ' e.Action tells handlers whether the row was added, changed, committed or rolled
                ' back.
                If (Not (Me.JOB_TICKET_TASKSRowChangedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_TASKSRowChanged(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Raised before the change takes effect, so typed handlers still see the row's
                ' values from before the change.
                MyBase.OnRowChanging(e)
                If (Not (Me.JOB_TICKET_TASKSRowChangingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_TASKSRowChanging(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this runs the row is marked Deleted, so typed handlers must read its
                ' values through the Original version, because reading current values throws.
                MyBase.OnRowDeleted(e)
                If (Not (Me.JOB_TICKET_TASKSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_TASKSRowDeleted(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Raised while the row is still intact, so handlers here can still read its
                ' current values.
                MyBase.OnRowDeleting(e)
                If (Not (Me.JOB_TICKET_TASKSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_TASKSRowDeleting(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
                End If
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_TASKSRow(ByVal row As JOB_TICKET_TASKSRow)
                ' Rows.Remove takes the row out of the collection at once instead of marking it
                ' Deleted, so the removal is not kept as a pending deletion for a later update.
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table as a sequence of optional schema elements
            ''' followed by one diffgram element, adds fixed namespace and table type name
            ''' attributes, and makes sure the caller's schema set holds the DataSet schema.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As Xml.Schema.XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                Dim ds As JobTicket = New JobTicket()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                ' Elements from the XML Schema namespace may appear any number of times, including
                ' none, and are validated laxly, so an inline schema is optional.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear once; MaxOccurs is left at its default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed namespace comes from a freshly built JobTicket, so it reflects
                ' whatever namespace that DataSet's constructor assigns.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_TASKSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                ' Only when the set already holds a schema for the same target namespace is a byte
                ' comparison needed; otherwise the schema is added straight away.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The DataSet schema is written once into s1, while s2 is cleared and
                        ' refilled for each candidate schema so both streams can be compared from
                        ' position 0.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The length check skips the byte loop entirely for candidates of a
                            ' different size. For example, a 1200-byte s1 against a 1180-byte
                            ' candidate moves straight on to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Each pass reads one byte from each stream, so both positions
                                ' advance together; the loop stops when s1 reaches its end or a
                                ' read pair differs.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When the loop ends with s1 at its end, the candidate is taken as
                                ' already present and the type is returned without adding the
                                ' DataSet schema again.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Runs on every exit, including the early Return inside the loop, so both
                        ' memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with the target namespace exists or no candidate passed
                ' the comparison; the DataSet schema is added so the returned type can refer to
                ' it.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class JOB_TICKET_NOTESDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Fields for the notes table's eight columns, starting with ID; IDColumn and the other
            ''' column accessors read them, and they stay Nothing until InitClass or InitVars
            ''' assigns them.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnRGUID As DataColumn
            
            Private columnSITE As DataColumn
            
            Private columnJOB_NO As DataColumn
            
            Private columnJOB_SUB_NO As DataColumn
            
            Private columnCOMMENTS As DataColumn
            
            Private columnCREATED_BY As DataColumn
            
            Private columnCREATED As DataColumn
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before InitClass so the columns are created on a table
                ' that already has its final name.
                Me.TableName = "JOB_TICKET_NOTES"
                ' BeginInit and EndInit bracket InitClass so the base table can defer its
                ' initialization work until every column from InitClass is in place.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                ' Copies table-level settings only, not columns or rows; table.DataSet must not be
                ' Nothing, because each check below reads it.
                MyBase.New
                Me.TableName = table.TableName
                ' A setting is copied only when it differs from the owning DataSet's setting, so
                ' values the table inherits from its DataSet are left to be inherited. For
                ' example, a table with a French locale in a US-locale DataSet keeps its French
                ' locale, while a table matching its DataSet is left alone.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level counterpart to compare against.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
                ' The base constructor restores the columns and data from the serialization info,
                ' and InitVars then binds the column fields to those restored columns so IDColumn
                ' and the other accessors do not return Nothing.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    ' Returns the ID column field, which is Nothing until InitClass or InitVars
                    ' has bound it.
                    Return Me.columnID
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
