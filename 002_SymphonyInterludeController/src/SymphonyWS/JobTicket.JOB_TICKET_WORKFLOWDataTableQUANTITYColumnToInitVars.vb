' Gives typed access to the job ticket workflow table: one property per column, a typed row
' indexer and count, row-change events, two ways to add rows, lookup by ID, enumeration and
' cloning. InitVars fills the private column fields by looking up each column by name, and every
' ...Column property simply returns the field it set, so the properties are only meaningful after
' InitVars has run against the table's current columns. The value-list add overload relies on the
' same column order that InitVars walks: ID first, then RGUID through ISDLY. Clone depends on
' CreateInstance to produce a table of this type and then calls InitVars so the copy's fields
' point at the copy's own columns.
Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_WORKFLOWDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the field bound in InitVars, so it is Nothing until InitVars has run, or if no
        ''' column named QUANTITY exists. Passing this object to a row's indexer, as in
        ''' row(table.QUANTITYColumn), reads the value without a lookup by name. In the value-list
        ''' add overload QUANTITY sits at array index 27, matching its place in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        ''' <summary>
        ''' SLIDE01 through SLIDE03 are three consecutive Decimal columns. They sit at array indexes
        ''' 28 to 30 in the value-list add overload, directly after QUANTITY, and keep that same
        ''' order in InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIDE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIDE02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSLIDE03
            End Get
        End Property
        
        ''' <summary>
        ''' COMMENTS is a String column. If Nothing is passed for it in the value-list add overload,
        ''' the row keeps the column's default value instead of storing an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        ''' <summary>
        ''' CREATED and UPDATED are Date columns. Because the add overload takes them as Date rather
        ''' than a nullable type, a row built through that overload always receives a concrete date
        ''' for both and never DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED_BY
            End Get
        End Property
        
        ''' <summary>
        ''' PASSED and ROW_TYPE are String columns at array indexes 36 and 37 of the add overload.
        ''' Like every field here, each holds whatever InitVars found under that exact column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PASSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROW_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROW_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIDESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSIDES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PAPER_TYPESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAPER_TYPES
            End Get
        End Property
        
        ''' <summary>
        ''' LEVELGUID is typed as a String column in the add overload, unlike RGUID, which is passed
        ''' as a System.Guid. Callers therefore supply its text form themselves.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LEVELGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLEVELGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCE_RQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE_RQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSON_RQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSON_RQ
            End Get
        End Property
        
        ''' <summary>
        ''' The thirteen Boolean flag columns run from RESOURCE_RQ to ISDLY and occupy the last
        ''' thirteen slots of the value-list array, indexes 41 to 53. Inserting a new column
        ''' anywhere in that run shifts every later index, so the InitVars order and the array order
        ''' have to move together.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISMANUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISMANUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISMETEREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISMETERED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISCOLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISCOLOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISSCHEDULEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISSCHEDULED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROLLOVERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROLLOVER
            End Get
        End Property
        
        ''' <summary>
        ''' BILLABLE and BILLED are separate Boolean columns with no link enforced in this code.
        ''' Setting one never changes the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBILLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISQAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISQA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMC_SLIDESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMC_SLIDES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISREQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISREQUIRED
            End Get
        End Property
        
        ''' <summary>
        ''' ISDLY is the last column bound in InitVars and the last value in the add array, at index
        ''' 53. That makes 54 columns in all, counting ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISDLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISDLY
            End Get
        End Property
        
        ''' <summary>
        ''' Counts everything in the Rows collection, and that includes rows marked Deleted until
        ''' changes are accepted. Browsable(False) keeps this property out of designer property
        ''' grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes the Rows collection by position. An index outside 0 to Count minus 1 makes
        ''' DataRowCollection throw, and the cast raises InvalidCastException if the stored row is
        ''' not a JOB_TICKET_WORKFLOWRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_WORKFLOWRow
            Get
                Return CType(Me.Rows(index),JOB_TICKET_WORKFLOWRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four row events use the typed handler delegate, so subscribers receive the typed
        ''' row. Visual Basic lets RaiseEvent be used only inside the declaring class, so outside
        ''' code can subscribe to these events but cannot raise them.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowChanging As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowChanged As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowDeleting As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowDeleted As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already built, normally one obtained from this table's NewRow.
        ''' Rows.Add throws if the row belongs to another table or is already in this one, and
        ''' throws when a constraint such as a duplicate primary key or a disallowed null is
        ''' violated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKET_WORKFLOWRow(ByVal row As JOB_TICKET_WORKFLOWRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and attaches a row in one call, returning the attached row. Most
        ''' parameters are value types, so this overload cannot put DBNull into those columns. Only
        ''' a String argument of Nothing leaves its column at the default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOB_TICKET_WORKFLOWRow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal SITE As String,  _
                    ByVal JOB_NO As String,  _
                    ByVal JOB_SUB_NO As String,  _
                    ByVal STEP_NO As String,  _
                    ByVal STEP_NAME As String,  _
                    ByVal SCHEDULED As Date,  _
                    ByVal STARTED As Date,  _
                    ByVal COMPLETED As Date,  _
                    ByVal COST_CODE As String,  _
                    ByVal UNIT_COST As Decimal,  _
                    ByVal UNIT_COST_B As Decimal,  _
                    ByVal UNIT_COST_C As Decimal,  _
                    ByVal UNIT_COST_D As Decimal,  _
                    ByVal UNIT_COST_E As Decimal,  _
                    ByVal UNIT_COST_F As Decimal,  _
                    ByVal PROCESS_RATE As Decimal,  _
                    ByVal PROCESS_METHOD As Short,  _
                    ByVal RESOURCE As String,  _
                    ByVal START_METER As Integer,  _
                    ByVal END_METER As Integer,  _
                    ByVal WASTE_METER As Integer,  _
                    ByVal PERSONNEL As String,  _
                    ByVal EST_HRS As Decimal,  _
                    ByVal EST_QTY As Decimal,  _
                    ByVal HOURS As Decimal,  _
                    ByVal QUANTITY As Decimal,  _
                    ByVal SLIDE01 As Decimal,  _
                    ByVal SLIDE02 As Decimal,  _
                    ByVal SLIDE03 As Decimal,  _
                    ByVal COMMENTS As String,  _
                    ByVal CREATED As Date,  _
                    ByVal CREATED_BY As String,  _
                    ByVal UPDATED As Date,  _
                    ByVal UPDATED_BY As String,  _
                    ByVal PASSED As String,  _
                    ByVal ROW_TYPE As String,  _
                    ByVal SIDES As Short,  _
                    ByVal PAPER_TYPES As String,  _
                    ByVal LEVELGUID As String,  _
                    ByVal RESOURCE_RQ As Boolean,  _
                    ByVal PERSON_RQ As Boolean,  _
                    ByVal ISMANUAL As Boolean,  _
                    ByVal ISMETERED As Boolean,  _
                    ByVal ISCOLOR As Boolean,  _
                    ByVal ISSCHEDULED As Boolean,  _
                    ByVal ROLLOVER As Boolean,  _
                    ByVal BILLABLE As Boolean,  _
                    ByVal BILLED As Boolean,  _
                    ByVal ISQA As Boolean,  _
                    ByVal SMC_SLIDES As Boolean,  _
                    ByVal ISREQUIRED As Boolean,  _
                    ByVal ISDLY As Boolean) As JOB_TICKET_WORKFLOWRow
            ' NewRow gives a detached row with the table's default values already filled in. It is
            ' not part of Rows until the Add below.
            Dim rowJOB_TICKET_WORKFLOWRow As JOB_TICKET_WORKFLOWRow = CType(Me.NewRow,JOB_TICKET_WORKFLOWRow)
            ' The array is positional and must match the table's column order exactly: 54 entries,
            ' with index 0 for ID, 1 for RGUID and 27 for QUANTITY. The leading Nothing keeps ID's
            ' default value, since ItemArray skips null entries; that lets an auto-increment key,
            ' if the column has one, generate its own value.
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, STEP_NO, STEP_NAME, SCHEDULED, STARTED, COMPLETED, COST_CODE, UNIT_COST, UNIT_COST_B, UNIT_COST_C, UNIT_COST_D, UNIT_COST_E, UNIT_COST_F, PROCESS_RATE, PROCESS_METHOD, RESOURCE, START_METER, END_METER, WASTE_METER, PERSONNEL, EST_HRS, EST_QTY, HOURS, QUANTITY, SLIDE01, SLIDE02, SLIDE03, COMMENTS, CREATED, CREATED_BY, UPDATED, UPDATED_BY, PASSED, ROW_TYPE, SIDES, PAPER_TYPES, LEVELGUID, RESOURCE_RQ, PERSON_RQ, ISMANUAL, ISMETERED, ISCOLOR, ISSCHEDULED, ROLLOVER, BILLABLE, BILLED, ISQA, SMC_SLIDES, ISREQUIRED, ISDLY}
            ' ItemArray checks each value against its column's type while the row is still
            ' detached. Too many values, or a value that cannot convert, throws here, before the
            ' row ever touches the table.
            rowJOB_TICKET_WORKFLOWRow.ItemArray = columnValuesArray
            ' Constraint and key checks happen at this point. If Add throws, the row is left
            ' filled but detached and the table is unchanged.
            Me.Rows.Add(rowJOB_TICKET_WORKFLOWRow)
            Return rowJOB_TICKET_WORKFLOWRow
        End Function
        
        ''' <summary>
        ''' Uses the table's primary key, which Rows.Find requires. Without a primary key it throws
        ''' MissingPrimaryKeyException. The one-element key array means the key must consist of a
        ''' single column, the ID value here. When no row matches, Find returns Nothing and the cast
        ''' passes Nothing through.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_WORKFLOWRow
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_WORKFLOWRow)
        End Function
        
        ''' <summary>
        ''' Hands out the Rows enumerator, so For Each over the table yields rows typed as Object,
        ''' Deleted rows included. The method is Overridable, so a subclass may change what is
        ''' enumerated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema but not the data, and builds the new table through
        ''' CreateInstance, which is why the CType to this type succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOB_TICKET_WORKFLOWDataTable = CType(MyBase.Clone,JOB_TICKET_WORKFLOWDataTable)
            ' Without this call the copy's column fields would not be bound to the copy's own
            ' column objects, and every ...Column property on the clone would be unreliable.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls this whenever it needs a fresh table of the same kind, as in Clone.
        ''' Returning a plain DataTable here would make the cast in Clone fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOB_TICKET_WORKFLOWDataTable()
        End Function
        
        ''' <summary>
        ''' Binds every column field by name from the base Columns collection. A name that is not
        ''' present yields Nothing for that field, with no error. This must run after the columns
        ''' exist and again whenever the table's column objects are replaced, as Clone does. It is
        ''' Friend, so code in the same assembly can call it, including the enclosing dataset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
            Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
            Me.columnSCHEDULED = MyBase.Columns("SCHEDULED")
            Me.columnSTARTED = MyBase.Columns("STARTED")
            Me.columnCOMPLETED = MyBase.Columns("COMPLETED")
            Me.columnCOST_CODE = MyBase.Columns("COST_CODE")
            Me.columnUNIT_COST = MyBase.Columns("UNIT_COST")
            Me.columnUNIT_COST_B = MyBase.Columns("UNIT_COST_B")
            Me.columnUNIT_COST_C = MyBase.Columns("UNIT_COST_C")
            Me.columnUNIT_COST_D = MyBase.Columns("UNIT_COST_D")
            Me.columnUNIT_COST_E = MyBase.Columns("UNIT_COST_E")
            Me.columnUNIT_COST_F = MyBase.Columns("UNIT_COST_F")
            Me.columnPROCESS_RATE = MyBase.Columns("PROCESS_RATE")
            Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
            Me.columnRESOURCE = MyBase.Columns("RESOURCE")
            Me.columnSTART_METER = MyBase.Columns("START_METER")
            Me.columnEND_METER = MyBase.Columns("END_METER")
            Me.columnWASTE_METER = MyBase.Columns("WASTE_METER")
            Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
            Me.columnEST_HRS = MyBase.Columns("EST_HRS")
            Me.columnEST_QTY = MyBase.Columns("EST_QTY")
            Me.columnHOURS = MyBase.Columns("HOURS")
            ' QUANTITY is the 28th lookup, index 27. Keeping this order aligned with the value
            ' array in the add overload is what places each argument in the intended column.
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnSLIDE01 = MyBase.Columns("SLIDE01")
            Me.columnSLIDE02 = MyBase.Columns("SLIDE02")
            Me.columnSLIDE03 = MyBase.Columns("SLIDE03")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnCREATED = MyBase.Columns("CREATED")
            Me.columnCREATED_BY = MyBase.Columns("CREATED_BY")
            Me.columnUPDATED = MyBase.Columns("UPDATED")
            Me.columnUPDATED_BY = MyBase.Columns("UPDATED_BY")
            Me.columnPASSED = MyBase.Columns("PASSED")
            Me.columnROW_TYPE = MyBase.Columns("ROW_TYPE")
            Me.columnSIDES = MyBase.Columns("SIDES")
            Me.columnPAPER_TYPES = MyBase.Columns("PAPER_TYPES")
            Me.columnLEVELGUID = MyBase.Columns("LEVELGUID")
            Me.columnRESOURCE_RQ = MyBase.Columns("RESOURCE_RQ")
            Me.columnPERSON_RQ = MyBase.Columns("PERSON_RQ")
            Me.columnISMANUAL = MyBase.Columns("ISMANUAL")
            Me.columnISMETERED = MyBase.Columns("ISMETERED")
            Me.columnISCOLOR = MyBase.Columns("ISCOLOR")
            Me.columnISSCHEDULED = MyBase.Columns("ISSCHEDULED")
            Me.columnROLLOVER = MyBase.Columns("ROLLOVER")
            Me.columnBILLABLE = MyBase.Columns("BILLABLE")
            Me.columnBILLED = MyBase.Columns("BILLED")
            Me.columnISQA = MyBase.Columns("ISQA")
            Me.columnSMC_SLIDES = MyBase.Columns("SMC_SLIDES")
            Me.columnISREQUIRED = MyBase.Columns("ISREQUIRED")
            ' ISDLY is the final binding. Any column added to the table needs a field, a lookup
            ' line here, a property and a matching slot in the value array.
            Me.columnISDLY = MyBase.Columns("ISDLY")
        End Sub
        
    End Class
    
End Class
End Namespace
