' Stands in for the parts of the generated typed DataSet ProjTicket (TypedDataSetGenerator output) that
' none of the ProjTicket*.vb pieces hold: row-change delegates and event argument classes, GetEnumerator,
' missing Row classes and Row constructors, missing column fields and column properties, table
' constructors, row events, InitVars/InitClass where a table lacks them, the PROJECT_NOTES and PROJECT_TYPES tables.
' Written in the generated pattern of the neighbouring pieces, only what the build asks for.
Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class ProjTicket
    
    ''' <summary>
    ''' Handlers of this type receive the sender as a plain Object and a PROJECTSRowChangeEvent that
    ''' carries both the affected PROJECTSRow and the DataRowAction, so a handler can read the typed
    ''' row directly instead of casting a general DataRowChangeEventArgs.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECTSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECTSRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_CATEGORIES row handlers. The second parameter is the typed argument
    ''' class declared further down, which exposes the row as PROJECT_CATEGORIESRow, so handler code
    ''' can reach that row class's members without a cast.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_CATEGORIESRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_CATEGORIESRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_FIELDS row handlers. It pairs the sender with a
    ''' PROJECT_FIELDSRowChangeEvent, and a method attached through AddHandler must match these two
    ''' parameter types exactly.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_FIELDSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_FIELDSRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_INFO row handlers, built the same way as the delegates around it:
    ''' sender first, then the typed row-change argument that carries the row and the action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_INFORowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_INFORowChangeEvent)
    
    ''' <summary>
    ''' PROJECT_WORKFLOWDataTable declares its four row events with this delegate type, so every
    ''' handler attached to PROJECT_WORKFLOWRowChanging, Changed, Deleting or Deleted must take an
    ''' Object and a PROJECT_WORKFLOWRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_WORKFLOWRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_WORKFLOWRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_OPTIONS row handlers. The argument type fixes the row to
    ''' PROJECT_OPTIONSRow, so a handler written for another table's rows will not bind to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_OPTIONSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_OPTIONSRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_AUDITS row handlers, pairing the sender with a
    ''' PROJECT_AUDITSRowChangeEvent that holds the affected row and what was done to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_AUDITSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_AUDITSRowChangeEvent)
    
    ''' <summary>
    ''' Signature for PROJECT_TASKS row handlers. Like the other delegates, it lives inside
    ''' ProjTicket, so outside code names it as ProjTicket.PROJECT_TASKSRowChangeEventHandler.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PROJECT_TASKSRowChangeEventHandler(ByVal sender As Object, ByVal e As PROJECT_TASKSRowChangeEvent)
    
    Partial Public Class PROJECT_CATEGORIESDataTable
        
        ''' <summary>
        ''' Hands out the enumerator of the table's own DataRowCollection, so a For Each over the
        ''' table visits exactly the rows in Rows, in collection order. That includes rows whose
        ''' RowState is Deleted, which stay in Rows until AcceptChanges. Items come back typed as
        ''' Object, so a loop variable declared as a row type is converted at run time. The
        ''' Implements clause only compiles where the class lists IEnumerable among its interfaces.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Delegating to Rows rather than keeping a separate list keeps enumeration in step
            ' with every Add and Remove on the table. An empty table yields an enumerator whose
            ' first MoveNext returns False, so the loop body never runs.
            Return Me.Rows.GetEnumerator
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PROJECT_NOTESDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Creates a table named PROJECT_NOTES with an empty Columns collection. This constructor
        ''' adds no columns and sets no column fields, so rows added before any caller defines
        ''' columns carry no values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is the key under which a DataSet holds the table in its Tables collection
            ' and the element name used when the data is written as XML. Readers and writers of
            ' the data depend on this exact literal.
            Me.TableName = "PROJECT_NOTES"
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings, not columns or rows, from an existing table. Every
        ''' comparison below reads table.DataSet, so the source table must already belong to a
        ''' DataSet. A detached table makes the first comparison throw NullReferenceException before
        ''' anything is copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive is copied only when the source table overrides its DataSet's value. An
            ' untouched table keeps following whatever DataSet it later joins instead of being
            ' pinned to a fixed value. Example: source False with DataSet False is skipped, while
            ' source True with DataSet False is copied as True.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name. Two separate CultureInfo objects that both
            ' print as the same name count as equal, and the new table then keeps inheriting. Only
            ' a real difference, such as a table locale unlike its DataSet's, is copied. Locale
            ' drives string comparison and sorting inside the table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' The Namespace rule is the same as for case and locale: copy only an override. The
            ' namespace decides which XML namespace the table's element is written in, so pinning
            ' it needlessly would stop it tracking the DataSet.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison to the DataSet.
            ' MinimumCapacity only pre-sizes row storage; a table may still hold more rows than
            ' this number.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Has an empty body because this class holds no column fields to rebind, so calling it at
        ''' any point leaves the table unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class PROJECT_TYPESDataTable
        Inherits Global.System.Data.DataTable
        
        ''' <summary>
        ''' Creates a table named PROJECT_TYPES that starts with no columns. Like the notes table,
        ''' it depends on some other caller to define its shape before rows can hold data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The literal becomes the table's key inside a DataSet. Adding a second table with the
            ' same name and namespace to one DataSet fails with DuplicateNameException.
            Me.TableName = "PROJECT_TYPES"
        End Sub
        
        ''' <summary>
        ''' Copy constructor for PROJECT_TYPES. It carries over the name and the settings that
        ''' differ from the source's DataSet, and brings no columns, rows or constraints. It has the
        ''' same precondition: table.DataSet must not be Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' This copies case sensitivity only when it differs from the DataSet, so an inherited
            ' value stays inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' This compares locales by name and copies only a real override. A source whose locale
            ' matches its DataSet leaves this table following its own DataSet.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' A namespace equal to the DataSet's is left unset, so XML output keeps following the
            ' DataSet's namespace.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix is the XML prefix for the table's namespace and is copied as is.
            ' MinimumCapacity follows it with no condition.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Does nothing, since no column fields exist here to bind. Any caller that runs InitVars
        ''' after loading a schema gets no column references from this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECT_OPTIONSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning table, filled once in the constructor. Row code can then
        ''' reach PROJECT_OPTIONSDataTable members without casting Me.Table on every access.
        ''' </summary>
        Private tablePROJECT_OPTIONS As PROJECT_OPTIONSDataTable
        
        ''' <summary>
        ''' This constructor is Friend and takes a DataRowBuilder, which has no public constructor.
        ''' Rows are therefore obtained from the table's NewRow machinery, never with New from
        ''' outside the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' CType checks the owner's type at run time. If Me.Table is not a
            ' PROJECT_OPTIONSDataTable or a subclass of it, the cast throws InvalidCastException
            ' and the row is never created.
            Me.tablePROJECT_OPTIONS = CType(Me.Table,PROJECT_OPTIONSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECT_AUDITSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Caches the owning table as PROJECT_AUDITSDataTable, so later code reads the table's
        ''' typed members without a cast.
        ''' </summary>
        Private tablePROJECT_AUDITS As PROJECT_AUDITSDataTable
        
        ''' <summary>
        ''' Rows of this type come only from a DataRowBuilder supplied by the DataTable machinery,
        ''' which is why the constructor is Friend.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast runs once per row. A row built for any table that is not a
            ' PROJECT_AUDITSDataTable fails here with InvalidCastException.
            Me.tablePROJECT_AUDITS = CType(Me.Table,PROJECT_AUDITSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECT_TASKSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed link from a task row back to its PROJECT_TASKSDataTable. It is set in the
        ''' constructor and not reassigned in this file.
        ''' </summary>
        Private tablePROJECT_TASKS As PROJECT_TASKSDataTable
        
        ''' <summary>
        ''' This constructor builds a PROJECT_TASKS row from the builder the table passes in, so the
        ''' row is tied to that table from the start.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is already set by MyBase.New(rb), which is why the base call must come
            ' first. Swapping the two lines would cast a table that has not been assigned yet.
            Me.tablePROJECT_TASKS = CType(Me.Table,PROJECT_TASKSDataTable)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECTSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' An instance describes exactly one row change. Row and action are captured once in the
        ''' constructor and exposed only through read-only properties, so a handler cannot retarget
        ''' the argument it received. Nothing checks the row, so Nothing passed in comes back out as
        ''' Nothing.
        ''' </summary>
        Private eventRow As PROJECTSRow
        
        ''' <summary>
        ''' Holds a System.Data.DataRowAction such as Add, Change, Delete, Commit or Rollback. The
        ''' constructor does not validate it, so a numeric value outside the defined members passes
        ''' through unchanged.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores its two arguments as given. The EventArgs base constructor adds no state, so the
        ''' row and the action are the whole content of the event.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECTSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the same row reference that was passed in, not a copy. Writing through it
        ''' changes the live row in its table, and that can raise further row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECTSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets a handler branch on what happened. For example, when the action is Delete, reading
        ''' current column values of the row throws DeletedRowInaccessibleException, so handlers
        ''' usually test Action before touching the row's data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_CATEGORIESRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row captured at construction. PROJECT_CATEGORIESRow handlers see the row itself, so its
        ''' values reflect any edits made after the event was created.
        ''' </summary>
        Private eventRow As PROJECT_CATEGORIESRow
        
        ''' <summary>
        ''' The action paired with the row. Together they tell a handler whether the categories row
        ''' was added, changed, deleted, committed or rolled back.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Fixes both values for the life of the argument, and no setter exists to change them
        ''' later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_CATEGORIESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the categories row that raised the change, with no cast from DataRow
        ''' needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_CATEGORIESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' A handler can compare this with DataRowAction.Add to tell a newly inserted category from
        ''' an edited one, whose RowState would then usually be Modified.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_FIELDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The PROJECT_FIELDS row this argument describes, stored once and never replaced.
        ''' </summary>
        Private eventRow As PROJECT_FIELDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds the argument from a fields row and an action, in that order, mirroring the
        ''' argument classes for the other tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_FIELDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored PROJECT_FIELDSRow reference exactly as handed to the constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_FIELDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The reported DataRowAction. On Rollback the row has just returned to its original
        ''' values, so a handler reading it sees the restored data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_INFORowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The PROJECT_INFO row the event concerns. The field is private, so the read-only Row
        ''' property is the only way to read it.
        ''' </summary>
        Private eventRow As PROJECT_INFORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures the PROJECT_INFO row and action. A handler holding this object always reads the
        ''' same pair, however many handlers are attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_INFORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Hands back the stored PROJECT_INFORow without a copy or a lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_INFORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Exposes the action so handlers for PROJECT_INFO can treat Change and Delete differently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_WORKFLOWRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The workflow row carried by the events declared on PROJECT_WORKFLOWDataTable.
        ''' </summary>
        Private eventRow As PROJECT_WORKFLOWRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Paired with PROJECT_WORKFLOWRowChangeEventHandler, this is the second parameter every
        ''' workflow row handler receives.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_WORKFLOWRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The workflow row the change applies to. It is the live row, so its values at read time
        ''' may differ from those at the moment the event was built.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_WORKFLOWRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Workflow handlers attached to both a Deleting and a Deleted event can use this value to
        ''' confirm a Delete action before reading row data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_OPTIONSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The options row for this event, set once and read through the Row property.
        ''' </summary>
        Private eventRow As PROJECT_OPTIONSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the options row and action with no validation of either argument.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_OPTIONSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed PROJECT_OPTIONSRow access for handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_OPTIONSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action recorded for the options row. Commit follows an AcceptChanges on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_AUDITSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The audit row this event concerns, kept as given.
        ''' </summary>
        Private eventRow As PROJECT_AUDITSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Builds an immutable description of one change to an audit row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_AUDITSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the audit row reference that was stored at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_AUDITSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the DataRowAction recorded at construction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PROJECT_TASKSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The task row described by this argument, readable through the Row property only.
        ''' </summary>
        Private eventRow As PROJECT_TASKSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Captures a PROJECT_TASKS row and its action. This is the last of the argument classes
        ''' and follows the same pattern as the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PROJECT_TASKSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed access to the task row with no cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PROJECT_TASKSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reports what happened to the task row, so a handler can skip actions it does not care
        ''' about.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class PROJECT_FIELDSDataTable
        
        ''' <summary>
        ''' Each column field caches one DataColumn of this table, so code can index rows by column
        ''' object instead of by name. Every field stays Nothing until something assigns it, and
        ''' none is assigned in the copy constructor below.
        ''' </summary>
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnPJFGUID As Global.System.Data.DataColumn
        
        Private columnFIELD As Global.System.Data.DataColumn
        
        Private columnPROMPT As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnDTYPE As Global.System.Data.DataColumn
        
        Private columnTOOLTIP As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Fields such as MINLEN and MAXLEN hold column objects only. What values those columns
        ''' accept is set by whatever code creates them, not by these declarations.
        ''' </summary>
        Private columnMINLEN As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnLABEL_WIDTH As Global.System.Data.DataColumn
        
        Private columnLABEL_HEIGHT As Global.System.Data.DataColumn
        
        Private columnFIELD_WIDTH As Global.System.Data.DataColumn
        
        Private columnFIELD_HEIGHT As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnXPOS As Global.System.Data.DataColumn
        
        Private columnYPOS As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnVALIDATE_RULE As Global.System.Data.DataColumn
        
        Private columnDEFAULT_VALUE As Global.System.Data.DataColumn
        
        Private columnENABLED As Global.System.Data.DataColumn
        
        Private columnREQUIRED As Global.System.Data.DataColumn
        
        Private columnZERO_ALLOWED As Global.System.Data.DataColumn
        
        Private columnVALIDATE As Global.System.Data.DataColumn
        
        Private columnINTERNAL_USE As Global.System.Data.DataColumn
        
        Private columnCAN_DUPLICATE As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a PROJECT_FIELDS table and its columns. BeginInit and EndInit bracket InitClass,
        ''' so the table treats the column creation as one initialization step rather than a series
        ''' of separate edits.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECT_FIELDS"
            ' BeginInit puts the table into initialization mode, which holds back DataTable setup
            ' work until EndInit runs.
            Me.BeginInit
            ' Column creation happens here, between the two init calls. Moving it after EndInit
            ' would build the columns outside initialization mode.
            Me.InitClass
            ' EndInit leaves initialization mode and completes any setup BeginInit held back.
            ' Every call to BeginInit needs this matching call.
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This copy constructor does not call InitClass, so the columns and column fields are not
        ''' created here. Until something assigns the fields, each column property below returns
        ''' Nothing. The source table must belong to a DataSet, since every comparison dereferences
        ''' table.DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity is copied only when the source overrides its DataSet, so the value
            ' otherwise keeps following the DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locale is carried over only when its name differs from the DataSet's locale name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Namespace is copied only as an override, just as in the other copy constructors.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' These two settings are copied with no condition attached.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The column properties return the cached DataColumn without any lookup. They are Nothing
        ''' when the fields have not been assigned, and passing Nothing as a column index to a
        ''' DataRow then fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROMPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROMPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOOLTIPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOOLTIP
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached MINLEN column object. The property does not read or enforce any
        ''' length itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MINLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMINLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAXLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAXLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LABEL_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLABEL_HEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_WIDTHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_WIDTH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELD_HEIGHTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD_HEIGHT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LISTVALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLISTVALUE
            End Get
        End Property
        
        ''' <summary>
        ''' RGUIDColumn and the two GUID column properties after it return cached references. Using
        ''' them instead of the string "RGUID" avoids a name lookup on every row access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRJGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRJGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJFGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJFGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFIELD
            End Get
        End Property
        
        ''' <summary>
        ''' SORDER, XPOS and YPOS each return their cached column. These are plain field reads, so
        ''' they never throw, even when the field is Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
    End Class
    
    Partial Public Class PROJECT_WORKFLOWDataTable
        
        ''' <summary>
        ''' Column caches for the workflow table, one per column. Like the fields table, they remain
        ''' Nothing on a table built by the copy constructor until they are assigned.
        ''' </summary>
        Private columnISQA As Global.System.Data.DataColumn
        
        Private columnISDLY As Global.System.Data.DataColumn
        
        Private columnBILLABLE As Global.System.Data.DataColumn
        
        Private columnBILLED As Global.System.Data.DataColumn
        
        Private columnRQ_TIME As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnSTEP_NO As Global.System.Data.DataColumn
        
        Private columnSTEP_NAME As Global.System.Data.DataColumn
        
        Private columnSCHEDULED As Global.System.Data.DataColumn
        
        Private columnSTARTED As Global.System.Data.DataColumn
        
        Private columnCOMPLETED As Global.System.Data.DataColumn
        
        Private columnCOST_CODE As Global.System.Data.DataColumn
        
        Private columnUNIT_COST As Global.System.Data.DataColumn
        
        Private columnPERSONNEL As Global.System.Data.DataColumn
        
        Private columnEST_HRS As Global.System.Data.DataColumn
        
        Private columnEST_QTY As Global.System.Data.DataColumn
        
        Private columnHOURS As Global.System.Data.DataColumn
        
        Private columnQUANTITY As Global.System.Data.DataColumn
        
        Private columnPROCESS_METHOD As Global.System.Data.DataColumn
        
        Private columnCOMMENTS As Global.System.Data.DataColumn
        
        Private columnUPDATED As Global.System.Data.DataColumn
        
        Private columnUPDATED_BY As Global.System.Data.DataColumn
        
        Private columnPASSED As Global.System.Data.DataColumn
        
        Private columnLEVELGUID As Global.System.Data.DataColumn
        
        Private columnENABLED As Global.System.Data.DataColumn
        
        Private columnREQUIRED As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a PROJECT_WORKFLOW table with its columns inside one BeginInit/EndInit pair, so
        ''' column setup counts as a single initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECT_WORKFLOW"
            Me.BeginInit
            ' InitClass must run between BeginInit and EndInit. It defines the columns that the
            ' properties below expose.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only name and settings from an existing table, and table.DataSet must not be
        ''' Nothing. Column fields are not set here, so each column property returns Nothing until
        ''' something assigns it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Copied only when the source's case rule differs from its DataSet's.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Copied only when the locale names differ.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' Copied only when the namespaces differ.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Returns the cached PROCESS_METHOD column. It is a plain field read with no lookup by
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCESS_METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCESS_METHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached UPDATED column reference exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PASSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LEVELGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLEVELGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENABLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUIRED
            End Get
        End Property
        
        ''' <summary>
        ''' The ISQA through RQ_TIME properties follow the same rule: each returns its field, or
        ''' Nothing if that field has not been set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISQAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISQA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISDLYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISDLY
            End Get
        End Property
        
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
        Public ReadOnly Property RQ_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRQ_TIME
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the cached STEP_NO column. Any ordering by step uses whatever type the column
        ''' was created with, not anything in this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSONNELColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPERSONNEL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCHEDULEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCHEDULED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STARTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTARTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPLETEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLETED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COST_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOST_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EST_HRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_HRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EST_QTYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEST_QTY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HOURSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHOURS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QUANTITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        ''' <summary>
        ''' Raised before a workflow row change. Only code inside this class can raise it with
        ''' RaiseEvent, and RaiseEvent does nothing when no handler is attached, so an unsubscribed
        ''' event costs nothing. Handlers attach through AddHandler with a
        ''' PROJECT_WORKFLOWRowChangeEventHandler.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_WORKFLOWRowChanging As PROJECT_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' The after-change counterpart of PROJECT_WORKFLOWRowChanging. By the time its handlers
        ''' run, the row already holds the new values.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_WORKFLOWRowChanged As PROJECT_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Raised ahead of a workflow row deletion. While it runs, the row's current values can
        ''' still be read.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_WORKFLOWRowDeleting As PROJECT_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after a workflow row is deleted. Reading current values of a deleted row throws
        ''' DeletedRowInaccessibleException, so handlers should check Action or read the Original
        ''' version.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_WORKFLOWRowDeleted As PROJECT_WORKFLOWRowChangeEventHandler
    End Class
    
    Partial Public Class PROJECT_WORKFLOWRow
        
        ''' <summary>
        ''' Creates a workflow row from the builder the table passes in and keeps a typed reference
        ''' to that table. The constructor is Friend, so callers get rows from the table instead of
        ''' creating them with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This runs after MyBase.New(rb) has attached the row to its table. The CType throws
            ' InvalidCastException when the table is not a PROJECT_WORKFLOWDataTable.
            Me.tablePROJECT_WORKFLOW = CType(Me.Table,PROJECT_WORKFLOWDataTable)
        End Sub
    End Class
    
    Partial Public Class PROJECT_CATEGORIESDataTable
        
        ''' <summary>
        ''' Copies name, prefix, capacity and any overridden DataSet-level settings from an existing
        ''' categories table. It creates no columns, so the column fields stay Nothing until
        ''' InitVars or InitClass sets them. table.DataSet must be non-null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' This copies the case rule only when it differs from the DataSet's, leaving an
            ' inherited value inherited.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' This copies the locale only when its name differs from the DataSet's locale name.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            ' This copies the namespace only when it differs from the DataSet's.
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied with no condition.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The ten column properties of this table return the fields that InitClass fills and
        ''' InitVars rebinds. Each one is Nothing until one of those two methods has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PRJGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRJGUID
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the PJCGUID column, a System.Guid column according to InitClass below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJCGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJCGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        ''' <summary>
        ''' SORDER, XPOS and YPOS return Int16 columns, as created in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        ''' <summary>
        ''' ENABLED, REQUIRED and INTERNAL_USE return Boolean columns that, like all columns here,
        ''' also accept DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENABLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property REQUIREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUIRED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INTERNAL_USEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINTERNAL_USE
            End Get
        End Property
        
        ''' <summary>
        ''' Rebinds every column field by name to a column already in the Columns collection. It
        ''' supports tables whose columns were added some other way, for instance by the copy
        ''' constructor path. A name not present returns Nothing, and that field then stays Nothing.
        ''' The ten names here must match those used in InitClass exactly, or a rebound field would
        ''' point at nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' The lookup goes through MyBase.Columns, so it sees whatever columns the table holds
            ' right now, whichever way they were added.
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnPRJGUID = MyBase.Columns("PRJGUID")
            Me.columnPJCGUID = MyBase.Columns("PJCGUID")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnSORDER = MyBase.Columns("SORDER")
            Me.columnXPOS = MyBase.Columns("XPOS")
            Me.columnYPOS = MyBase.Columns("YPOS")
            Me.columnENABLED = MyBase.Columns("ENABLED")
            Me.columnREQUIRED = MyBase.Columns("REQUIRED")
            ' This is the last of the ten lookups. After it runs, each of the ten column
            ' properties above returns a column if the table has one by that name.
            Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
        End Sub
        
        ''' <summary>
        ''' Creates the ten category columns, adds them in a fixed order and stores each in its
        ''' field. It must run only on a table that lacks these names, since adding a second column
        ''' with an existing name throws DuplicateNameException. The resulting ordinals are RGUID 0,
        ''' PRJGUID 1, PJCGUID 2, CATEGORY 3, SORDER 4, XPOS 5, YPOS 6, ENABLED 7, REQUIRED 8 and
        ''' INTERNAL_USE 9.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is built with a name, a data type, no expression (so it stores values
            ' rather than computing them) and MappingType.Element, which writes the value as a
            ' child element in XML. A GUID column of a new row holds DBNull, not Guid.Empty, until
            ' it is set.
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            ' The field is assigned before Add, so the cached reference and the collection entry
            ' are the same object. Any setting later made through RGUIDColumn affects the live
            ' column.
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnPRJGUID = New Global.System.Data.DataColumn("PRJGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRJGUID)
            ' PJCGUID is the third Guid column. The three Guid columns stand apart from one
            ' another, and no relation or key among them is set up here.
            Me.columnPJCGUID = New Global.System.Data.DataColumn("PJCGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPJCGUID)
            ' CATEGORY stores String values with no length limit set here. An empty string and
            ' DBNull are stored as different values.
            Me.columnCATEGORY = New Global.System.Data.DataColumn("CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            ' SORDER, XPOS and YPOS are Int16 columns, so values must fit between -32768 and
            ' 32767. Storing 40000 in SORDER fails with an ArgumentException from the row, while
            ' 300 is stored unchanged.
            Me.columnSORDER = New Global.System.Data.DataColumn("SORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORDER)
            Me.columnXPOS = New Global.System.Data.DataColumn("XPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXPOS)
            Me.columnYPOS = New Global.System.Data.DataColumn("YPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYPOS)
            ' The three Boolean columns allow DBNull by default, so a row can hold True, False or
            ' no value. Code reading them directly must handle DBNull before converting.
            Me.columnENABLED = New Global.System.Data.DataColumn("ENABLED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENABLED)
            Me.columnREQUIRED = New Global.System.Data.DataColumn("REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUIRED)
            Me.columnINTERNAL_USE = New Global.System.Data.DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            ' This Add comes last, so INTERNAL_USE has the highest ordinal, 9. Inserting a column
            ' earlier in this sequence shifts every later ordinal, and any access by index would
            ' then read the wrong column.
            MyBase.Columns.Add(Me.columnINTERNAL_USE)
        End Sub
    End Class
    
End Class
End Namespace
