' Defines the typed table for job ticket workflow rows inside the JobTicket dataset. InitClass
' defines the fifty-four columns and the ID key, InitVars binds the cached column fields to
' existing columns by name, and the accessor properties and row helpers read those fields. The
' table's NewRow goes through NewRowFromBuilder, so the rows it creates are JOB_TICKET_WORKFLOWRow
' objects that callers fill and then append to Rows. The positional value array in the long
' AddJOB_TICKET_WORKFLOWRow overload depends on the column order set in InitClass, so the two must
' change together. Clone and CreateInstance keep copies of the table typed, and Clone rebinds the
' copy's column fields.
Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits DataSet
    
    Partial Public Class JOB_TICKET_WORKFLOWDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Returns the cached field rather than looking the column up by name, so it reflects
        ''' whatever InitClass or InitVars last assigned. Per InitClass this is a string column
        ''' limited to 50 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_BYColumn() As DataColumn
            Get
                Return Me.columnCREATED_BY
            End Get
        End Property
        
        ''' <summary>
        ''' Cached DateTime column. The long AddJOB_TICKET_WORKFLOWRow overload takes a non-nullable
        ''' Date for it, so passing Nothing there stores DateTime.MinValue rather than DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATEDColumn() As DataColumn
            Get
                Return Me.columnUPDATED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached string column limited to 50 characters. A longer value is rejected by the
        ''' DataColumn when it is assigned, not when the row is saved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATED_BYColumn() As DataColumn
            Get
                Return Me.columnUPDATED_BY
            End Get
        End Property
        
        ''' <summary>
        ''' Cached string column with MaxLength 1, so it holds at most one character. For example,
        ''' "Y" is accepted and "YES" raises an ArgumentException on assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PASSEDColumn() As DataColumn
            Get
                Return Me.columnPASSED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached string column with MaxLength 1, restricted the same way as the PASSED column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROW_TYPEColumn() As DataColumn
            Get
                Return Me.columnROW_TYPE
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Int16 column. The typed add overload passes a Short, so values outside -32768 to
        ''' 32767 fail at the call site before reaching the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SIDESColumn() As DataColumn
            Get
                Return Me.columnSIDES
            End Get
        End Property
        
        ''' <summary>
        ''' Cached string column limited to 50 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PAPER_TYPESColumn() As DataColumn
            Get
                Return Me.columnPAPER_TYPES
            End Get
        End Property
        
        ''' <summary>
        ''' Cached column typed as a string of up to 50 characters, not as System.Guid like RGUID.
        ''' Code comparing it with a Guid value must convert explicitly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LEVELGUIDColumn() As DataColumn
            Get
                Return Me.columnLEVELGUID
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column. Through the typed add overload it always receives True or False,
        ''' never DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCE_RQColumn() As DataColumn
            Get
                Return Me.columnRESOURCE_RQ
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column, filled the same way as RESOURCE_RQ.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSON_RQColumn() As DataColumn
            Get
                Return Me.columnPERSON_RQ
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISMANUALColumn() As DataColumn
            Get
                Return Me.columnISMANUAL
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISMETEREDColumn() As DataColumn
            Get
                Return Me.columnISMETERED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISCOLORColumn() As DataColumn
            Get
                Return Me.columnISCOLOR
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column. It is separate from the SCHEDULED date column, and nothing in
        ''' this table keeps the two consistent.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISSCHEDULEDColumn() As DataColumn
            Get
                Return Me.columnISSCHEDULED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROLLOVERColumn() As DataColumn
            Get
                Return Me.columnROLLOVER
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column. It is independent of BILLED, and no constraint here links the
        ''' two.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLABLEColumn() As DataColumn
            Get
                Return Me.columnBILLABLE
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BILLEDColumn() As DataColumn
            Get
                Return Me.columnBILLED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISQAColumn() As DataColumn
            Get
                Return Me.columnISQA
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column, separate from the three Decimal SLIDE01 to SLIDE03 columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMC_SLIDESColumn() As DataColumn
            Get
                Return Me.columnSMC_SLIDES
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISREQUIREDColumn() As DataColumn
            Get
                Return Me.columnISREQUIRED
            End Get
        End Property
        
        ''' <summary>
        ''' Cached Boolean column and the last column defined, so it is also the last element of the
        ''' value array in the long add overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISDLYColumn() As DataColumn
            Get
                Return Me.columnISDLY
            End Get
        End Property
        
        ''' <summary>
        ''' Hidden from designer property grids by Browsable(false). It counts every entry in Rows,
        ''' including rows marked Deleted whose deletion has not yet been accepted.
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
        ''' Default indexer that casts the untyped row at that position to the typed row. The cast
        ''' succeeds because NewRowFromBuilder only builds JOB_TICKET_WORKFLOWRow instances. An
        ''' index below zero or at or above Count raises an exception from the Rows collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_WORKFLOWRow
            Get
                Return CType(Me.Rows(index),JOB_TICKET_WORKFLOWRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Appends a row the caller has already filled. The row should come from
        ''' NewJOB_TICKET_WORKFLOWRow on this same table. Rows.Add rejects a row that belongs to
        ''' another table or is already in this one, and the unique key on ID is checked at this
        ''' point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKET_WORKFLOWRow(ByVal row As JOB_TICKET_WORKFLOWRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and appends a row in one call, returning it so the caller can read the
        ''' generated ID. Every parameter maps by position to a column, in the order InitClass adds
        ''' them. Value-type parameters cannot carry DBNull, so dates, decimals, meters and flags
        ''' always get a concrete value. A string argument of Nothing leaves that column at its
        ''' default instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            ' NewRow assigns the next auto-increment ID here, before any values are set. For
            ' example, on a fresh table with no earlier NewRow calls the first row gets -1 and the
            ' next -2. A row created but never added still uses up its number.
            Dim rowJOB_TICKET_WORKFLOWRow As JOB_TICKET_WORKFLOWRow = CType(Me.NewRow,JOB_TICKET_WORKFLOWRow)
            ' The leading Nothing stands in the ID slot. The other fifty-three entries must line
            ' up one-to-one with the columns from RGUID through ISDLY, or values land in the wrong
            ' columns or fail type conversion.
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, STEP_NO, STEP_NAME, SCHEDULED, STARTED, COMPLETED, COST_CODE, UNIT_COST, UNIT_COST_B, UNIT_COST_C, UNIT_COST_D, UNIT_COST_E, UNIT_COST_F, PROCESS_RATE, PROCESS_METHOD, RESOURCE, START_METER, END_METER, WASTE_METER, PERSONNEL, EST_HRS, EST_QTY, HOURS, QUANTITY, SLIDE01, SLIDE02, SLIDE03, COMMENTS, CREATED, CREATED_BY, UPDATED, UPDATED_BY, PASSED, ROW_TYPE, SIDES, PAPER_TYPES, LEVELGUID, RESOURCE_RQ, PERSON_RQ, ISMANUAL, ISMETERED, ISCOLOR, ISSCHEDULED, ROLLOVER, BILLABLE, BILLED, ISQA, SMC_SLIDES, ISREQUIRED, ISDLY}
            ' Setting ItemArray skips elements that are Nothing, so the ID from NewRow and the
            ' defaults of any Nothing strings survive. A string longer than its column's MaxLength
            ' throws here, before the row joins the table.
            rowJOB_TICKET_WORKFLOWRow.ItemArray = columnValuesArray
            ' The row only becomes visible through Count, Item and FindByID once this Add
            ' succeeds. A duplicate ID would make Add throw and leave the row detached.
            Me.Rows.Add(rowJOB_TICKET_WORKFLOWRow)
            Return rowJOB_TICKET_WORKFLOWRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key. ID becomes the key through the UniqueConstraint created
        ''' in InitClass with its primary-key flag set to true. Returns Nothing when no row has that
        ''' ID; for example, FindByID(-1) returns the first row created locally on a fresh table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_WORKFLOWRow
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_WORKFLOWRow)
        End Function
        
        ''' <summary>
        ''' Yields the untyped DataRow objects from Rows. A For Each loop declared with the typed
        ''' row as its variable casts each item, which succeeds for rows this table built.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Returns a typed, empty copy with the same schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the new table through CreateInstance, so this cast to the
            ' typed table succeeds.
            Dim cln As JOB_TICKET_WORKFLOWDataTable = CType(MyBase.Clone,JOB_TICKET_WORKFLOWDataTable)
            ' The clone's column fields must point at the clone's own DataColumn objects. Without
            ' this call, the typed accessors on the copy would not return the copy's columns.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever it needs a fresh table of this type, such as during
        ''' Clone. This keeps copies typed rather than becoming plain DataTable instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New JOB_TICKET_WORKFLOWDataTable
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by looking the column up by name in a column set that
        ''' already exists, as happens after Clone. A name missing from Columns leaves its field as
        ''' Nothing, and later use of that accessor then fails. The names here must match those used
        ''' in InitClass exactly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            Me.columnISDLY = MyBase.Columns("ISDLY")
        End Sub
        
        ''' <summary>
        ''' Builds the schema from nothing: it creates each column with its .NET type, adds them in
        ''' a fixed order that the long add overload's value array relies on, and then applies the
        ''' key and length rules. Adding, removing or reordering a column here means updating
        ''' InitVars and that value array too.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New DataColumn("ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnSITE = New DataColumn("SITE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnSTEP_NO = New DataColumn("STEP_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NO)
            Me.columnSTEP_NAME = New DataColumn("STEP_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NAME)
            Me.columnSCHEDULED = New DataColumn("SCHEDULED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULED)
            Me.columnSTARTED = New DataColumn("STARTED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTARTED)
            Me.columnCOMPLETED = New DataColumn("COMPLETED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLETED)
            Me.columnCOST_CODE = New DataColumn("COST_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_CODE)
            Me.columnUNIT_COST = New DataColumn("UNIT_COST", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST)
            Me.columnUNIT_COST_B = New DataColumn("UNIT_COST_B", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST_B)
            Me.columnUNIT_COST_C = New DataColumn("UNIT_COST_C", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST_C)
            Me.columnUNIT_COST_D = New DataColumn("UNIT_COST_D", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST_D)
            Me.columnUNIT_COST_E = New DataColumn("UNIT_COST_E", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST_E)
            Me.columnUNIT_COST_F = New DataColumn("UNIT_COST_F", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST_F)
            Me.columnPROCESS_RATE = New DataColumn("PROCESS_RATE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCESS_RATE)
            Me.columnPROCESS_METHOD = New DataColumn("PROCESS_METHOD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCESS_METHOD)
            Me.columnRESOURCE = New DataColumn("RESOURCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESOURCE)
            Me.columnSTART_METER = New DataColumn("START_METER", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTART_METER)
            Me.columnEND_METER = New DataColumn("END_METER", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEND_METER)
            Me.columnWASTE_METER = New DataColumn("WASTE_METER", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWASTE_METER)
            Me.columnPERSONNEL = New DataColumn("PERSONNEL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONNEL)
            Me.columnEST_HRS = New DataColumn("EST_HRS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_HRS)
            Me.columnEST_QTY = New DataColumn("EST_QTY", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_QTY)
            Me.columnHOURS = New DataColumn("HOURS", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOURS)
            Me.columnQUANTITY = New DataColumn("QUANTITY", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnSLIDE01 = New DataColumn("SLIDE01", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIDE01)
            Me.columnSLIDE02 = New DataColumn("SLIDE02", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIDE02)
            Me.columnSLIDE03 = New DataColumn("SLIDE03", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSLIDE03)
            Me.columnCOMMENTS = New DataColumn("COMMENTS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnCREATED = New DataColumn("CREATED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED)
            Me.columnCREATED_BY = New DataColumn("CREATED_BY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREATED_BY)
            Me.columnUPDATED = New DataColumn("UPDATED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED)
            Me.columnUPDATED_BY = New DataColumn("UPDATED_BY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED_BY)
            Me.columnPASSED = New DataColumn("PASSED", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSED)
            Me.columnROW_TYPE = New DataColumn("ROW_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROW_TYPE)
            Me.columnSIDES = New DataColumn("SIDES", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSIDES)
            Me.columnPAPER_TYPES = New DataColumn("PAPER_TYPES", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAPER_TYPES)
            Me.columnLEVELGUID = New DataColumn("LEVELGUID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLEVELGUID)
            Me.columnRESOURCE_RQ = New DataColumn("RESOURCE_RQ", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESOURCE_RQ)
            Me.columnPERSON_RQ = New DataColumn("PERSON_RQ", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSON_RQ)
            Me.columnISMANUAL = New DataColumn("ISMANUAL", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISMANUAL)
            Me.columnISMETERED = New DataColumn("ISMETERED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISMETERED)
            Me.columnISCOLOR = New DataColumn("ISCOLOR", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISCOLOR)
            Me.columnISSCHEDULED = New DataColumn("ISSCHEDULED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSCHEDULED)
            Me.columnROLLOVER = New DataColumn("ROLLOVER", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROLLOVER)
            Me.columnBILLABLE = New DataColumn("BILLABLE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLABLE)
            Me.columnBILLED = New DataColumn("BILLED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLED)
            Me.columnISQA = New DataColumn("ISQA", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISQA)
            Me.columnSMC_SLIDES = New DataColumn("SMC_SLIDES", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMC_SLIDES)
            Me.columnISREQUIRED = New DataColumn("ISREQUIRED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISREQUIRED)
            Me.columnISDLY = New DataColumn("ISDLY", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISDLY)
            ' The final True argument makes this constraint the table's primary key, which
            ' Rows.Find in FindByID needs.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
            ' Generated IDs count down from -1 (-1, -2, -3, ...). They are negative, so they never
            ' equal an ID of zero or above that is stored in the same table.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID can never be DBNull and cannot be changed once it is set. Unique repeats what the
            ' constraint above already enforces.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' Length limits apply to string columns only and are checked whenever a value is
            ' assigned. For example, an 11-character SITE or a 4-character JOB_SUB_NO throws an
            ' ArgumentException.
            Me.columnSITE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnSTEP_NO.MaxLength = 5
            Me.columnSTEP_NAME.MaxLength = 50
            Me.columnCOST_CODE.MaxLength = 50
            Me.columnRESOURCE.MaxLength = 50
            Me.columnPERSONNEL.MaxLength = 50
            ' COMMENTS allows up to 2048 characters, far more than the other string columns, which
            ' allow 50 or fewer.
            Me.columnCOMMENTS.MaxLength = 2048
            Me.columnCREATED_BY.MaxLength = 50
            Me.columnUPDATED_BY.MaxLength = 50
            ' PASSED and ROW_TYPE each take a single character, which the typed add overload does
            ' not check before it sets ItemArray.
            Me.columnPASSED.MaxLength = 1
            Me.columnROW_TYPE.MaxLength = 1
            Me.columnPAPER_TYPES.MaxLength = 50
            Me.columnLEVELGUID.MaxLength = 50
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row that already carries its generated ID and default values.
        ''' It does not appear in Rows until it is passed to the single-argument
        ''' AddJOB_TICKET_WORKFLOWRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_WORKFLOWRow() As JOB_TICKET_WORKFLOWRow
            Return CType(Me.NewRow,JOB_TICKET_WORKFLOWRow)
        End Function
        
        ''' <summary>
        ''' DataTable.NewRow calls this override to build each row. It is the reason the casts in
        ''' Item, FindByID, NewJOB_TICKET_WORKFLOWRow and the add overload succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New JOB_TICKET_WORKFLOWRow(builder)
        End Function
        
    End Class
    
End Class
End Namespace
