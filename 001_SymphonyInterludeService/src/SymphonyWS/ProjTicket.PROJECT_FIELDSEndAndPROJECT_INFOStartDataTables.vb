' Defines part of the ProjTicket typed DataSet: the row-access, change-event and schema members of
' the PROJECT_FIELDSDataTable, and the opening of the PROJECT_INFODataTable. InitClass builds the
' PROJECT_FIELDS columns and their constraints and caches each column in a field. InitVars
' re-reads those fields by column name after Clone. NewRowFromBuilder makes every row a
' PROJECT_FIELDSRow, which is why the indexer, FindByRGUID and the event overrides can cast rows
' without checks. GetTypedTableSchema is the schema hook that XML serialization calls. It
' describes the table as DataSet-style content and registers the ProjTicket schema in the caller's
' set at most once per identical copy.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace SymphonyWS
    
    Partial Public Class ProjTicket
        Inherits DataSet
        
        Partial Public Class PROJECT_FIELDSDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Returns the cached VALIDATE_RULE column. This getter and the other column getters
            ''' below only read fields that InitClass or InitVars fills, so they return Nothing
            ''' until one of those has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property VALIDATE_RULEColumn() As DataColumn
                Get
                    Return Me.columnVALIDATE_RULE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property DEFAULT_VALUEColumn() As DataColumn
                Get
                    Return Me.columnDEFAULT_VALUE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ENABLEDColumn() As DataColumn
                Get
                    Return Me.columnENABLED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REQUIREDColumn() As DataColumn
                Get
                    Return Me.columnREQUIRED
                End Get
            End Property
            
            ''' <summary>
            ''' ZERO_ALLOWED is a Boolean column, and InitClass does not mark it non-nullable, so a
            ''' row's value can be DBNull as well as True or False; the same holds for the other
            ''' flag columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ZERO_ALLOWEDColumn() As DataColumn
                Get
                    Return Me.columnZERO_ALLOWED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property VALIDATEColumn() As DataColumn
                Get
                    Return Me.columnVALIDATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property INTERNAL_USEColumn() As DataColumn
                Get
                    Return Me.columnINTERNAL_USE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CAN_DUPLICATEColumn() As DataColumn
                Get
                    Return Me.columnCAN_DUPLICATE
                End Get
            End Property
            
            ''' <summary>
            ''' Mirrors Rows.Count, so deleted rows that are still in the collection are counted.
            ''' Browsable(false) keeps this property out of designer property grids.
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
            ''' Typed indexer over Rows. The cast cannot fail because NewRowFromBuilder creates
            ''' every row of this table. An index outside 0 to Count-1 throws from the underlying
            ''' DataRowCollection indexer.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECT_FIELDSRow
                Get
                    Return CType(Me.Rows(index),PROJECT_FIELDSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' This event and the three that follow are raised by the On… overrides further down,
            ''' after the base DataTable events, and carry the row already cast to
            ''' PROJECT_FIELDSRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_FIELDSRowChanging As PROJECT_FIELDSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_FIELDSRowChanged As PROJECT_FIELDSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_FIELDSRowDeleting As PROJECT_FIELDSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_FIELDSRowDeleted As PROJECT_FIELDSRowChangeEventHandler
            
            ''' <summary>
            ''' Attaches a row made by NewPROJECT_FIELDSRow. Rows.Add checks the table's constraints
            ''' at this point: a duplicate RGUID raises ConstraintException, and a DBNull in RGUID,
            ''' PRJGUID, PJFGUID, FIELD, SORDER, XPOS or YPOS raises NoNullAllowedException. A row
            ''' that belongs to another table is rejected with ArgumentException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddPROJECT_FIELDSRow(ByVal row As PROJECT_FIELDSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Builds, fills and attaches a row in one call. The parameters are positional and must
            ''' follow the column order that InitClass creates. For example, RGUID goes to index 0,
            ''' FIELD to index 3, SORDER to index 14 and CAN_DUPLICATE to index 25, so reordering
            ''' columns in InitClass without changing this method would put values into the wrong
            ''' columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddPROJECT_FIELDSRow(ByVal RGUID As System.Guid, ByVal PRJGUID As System.Guid, ByVal PJFGUID As System.Guid, ByVal FIELD As String, ByVal PROMPT As String, ByVal METHOD As String, ByVal DTYPE As String, ByVal TOOLTIP As String, ByVal MINLEN As Integer, ByVal MAXLEN As Integer, ByVal LABEL_WIDTH As Integer, ByVal LABEL_HEIGHT As Integer, ByVal FIELD_WIDTH As Integer, ByVal FIELD_HEIGHT As Integer, ByVal SORDER As Integer, ByVal XPOS As Integer, ByVal YPOS As Integer, ByVal LISTVALUE As String, ByVal VALIDATE_RULE As String, ByVal DEFAULT_VALUE As String, ByVal ENABLED As Boolean, ByVal REQUIRED As Boolean, ByVal ZERO_ALLOWED As Boolean, ByVal VALIDATE As Boolean, ByVal INTERNAL_USE As Boolean, ByVal CAN_DUPLICATE As Boolean) As PROJECT_FIELDSRow
                Dim rowPROJECT_FIELDSRow As PROJECT_FIELDSRow = CType(Me.NewRow,PROJECT_FIELDSRow)
                ' The array order is the contract with the column ordinals. Value-type parameters
                ' such as MINLEN are boxed here, so this overload can never store DBNull in the
                ' nullable Integer or Boolean columns.
                Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, PJFGUID, FIELD, PROMPT, METHOD, DTYPE, TOOLTIP, MINLEN, MAXLEN, LABEL_WIDTH, LABEL_HEIGHT, FIELD_WIDTH, FIELD_HEIGHT, SORDER, XPOS, YPOS, LISTVALUE, VALIDATE_RULE, DEFAULT_VALUE, ENABLED, REQUIRED, ZERO_ALLOWED, VALIDATE, INTERNAL_USE, CAN_DUPLICATE}
                ' Assigning ItemArray while the row is still detached already applies column types
                ' and MaxLength. A 51-character FIELD fails here, before Rows.Add runs the unique
                ' and not-null checks.
                rowPROJECT_FIELDSRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowPROJECT_FIELDSRow)
                Return rowPROJECT_FIELDSRow
            End Function
            
            ''' <summary>
            ''' Looks up a row through the table's primary key, which InitClass sets by adding
            ''' Constraint1 with isPrimaryKey true. Returns Nothing when no row has that RGUID. If
            ''' the key were removed, Rows.Find would throw instead of searching.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECT_FIELDSRow
                Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECT_FIELDSRow)
            End Function
            
            ''' <summary>
            ''' Enumerates Rows directly, so callers receive items typed as Object and must cast
            ''' each one to PROJECT_FIELDSRow themselves.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the schema into a new instance obtained through
            ''' CreateInstance. InitVars then points the cached column fields at the clone's own
            ''' Columns collection, so the typed getters on the clone return the clone's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As PROJECT_FIELDSDataTable = CType(MyBase.Clone,PROJECT_FIELDSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' The base class calls this whenever it needs a fresh table of the same kind, for
            ''' example during Clone. Returning the typed class is what keeps the CType in Clone
            ''' valid.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New PROJECT_FIELDSDataTable()
            End Function
            
            ''' <summary>
            ''' Rebinds every cached column field by name to a column that already exists in
            ''' Columns. A name that does not match leaves that field Nothing, so these strings must
            ''' match the names used in InitClass exactly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnPRJGUID = MyBase.Columns("PRJGUID")
                Me.columnPJFGUID = MyBase.Columns("PJFGUID")
                Me.columnFIELD = MyBase.Columns("FIELD")
                Me.columnPROMPT = MyBase.Columns("PROMPT")
                Me.columnMETHOD = MyBase.Columns("METHOD")
                Me.columnDTYPE = MyBase.Columns("DTYPE")
                Me.columnTOOLTIP = MyBase.Columns("TOOLTIP")
                Me.columnMINLEN = MyBase.Columns("MINLEN")
                Me.columnMAXLEN = MyBase.Columns("MAXLEN")
                Me.columnLABEL_WIDTH = MyBase.Columns("LABEL_WIDTH")
                Me.columnLABEL_HEIGHT = MyBase.Columns("LABEL_HEIGHT")
                Me.columnFIELD_WIDTH = MyBase.Columns("FIELD_WIDTH")
                Me.columnFIELD_HEIGHT = MyBase.Columns("FIELD_HEIGHT")
                Me.columnSORDER = MyBase.Columns("SORDER")
                Me.columnXPOS = MyBase.Columns("XPOS")
                Me.columnYPOS = MyBase.Columns("YPOS")
                Me.columnLISTVALUE = MyBase.Columns("LISTVALUE")
                Me.columnVALIDATE_RULE = MyBase.Columns("VALIDATE_RULE")
                Me.columnDEFAULT_VALUE = MyBase.Columns("DEFAULT_VALUE")
                Me.columnENABLED = MyBase.Columns("ENABLED")
                Me.columnREQUIRED = MyBase.Columns("REQUIRED")
                Me.columnZERO_ALLOWED = MyBase.Columns("ZERO_ALLOWED")
                Me.columnVALIDATE = MyBase.Columns("VALIDATE")
                Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
                Me.columnCAN_DUPLICATE = MyBase.Columns("CAN_DUPLICATE")
            End Sub
            
            ''' <summary>
            ''' Creates the 26 columns in a fixed order. That order sets each column's ordinal,
            ''' which AddPROJECT_FIELDSRow relies on through ItemArray. The constraints and length
            ''' limits are applied after all columns have been added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnPRJGUID = New DataColumn("PRJGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRJGUID)
                Me.columnPJFGUID = New DataColumn("PJFGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPJFGUID)
                Me.columnFIELD = New DataColumn("FIELD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD)
                Me.columnPROMPT = New DataColumn("PROMPT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROMPT)
                Me.columnMETHOD = New DataColumn("METHOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETHOD)
                Me.columnDTYPE = New DataColumn("DTYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDTYPE)
                Me.columnTOOLTIP = New DataColumn("TOOLTIP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTOOLTIP)
                Me.columnMINLEN = New DataColumn("MINLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMINLEN)
                Me.columnMAXLEN = New DataColumn("MAXLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMAXLEN)
                Me.columnLABEL_WIDTH = New DataColumn("LABEL_WIDTH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLABEL_WIDTH)
                Me.columnLABEL_HEIGHT = New DataColumn("LABEL_HEIGHT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLABEL_HEIGHT)
                Me.columnFIELD_WIDTH = New DataColumn("FIELD_WIDTH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD_WIDTH)
                Me.columnFIELD_HEIGHT = New DataColumn("FIELD_HEIGHT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD_HEIGHT)
                Me.columnSORDER = New DataColumn("SORDER", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSORDER)
                Me.columnXPOS = New DataColumn("XPOS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnXPOS)
                Me.columnYPOS = New DataColumn("YPOS", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYPOS)
                Me.columnLISTVALUE = New DataColumn("LISTVALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLISTVALUE)
                Me.columnVALIDATE_RULE = New DataColumn("VALIDATE_RULE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALIDATE_RULE)
                Me.columnDEFAULT_VALUE = New DataColumn("DEFAULT_VALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDEFAULT_VALUE)
                Me.columnENABLED = New DataColumn("ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnENABLED)
                Me.columnREQUIRED = New DataColumn("REQUIRED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUIRED)
                Me.columnZERO_ALLOWED = New DataColumn("ZERO_ALLOWED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnZERO_ALLOWED)
                Me.columnVALIDATE = New DataColumn("VALIDATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALIDATE)
                Me.columnINTERNAL_USE = New DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTERNAL_USE)
                Me.columnCAN_DUPLICATE = New DataColumn("CAN_DUPLICATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAN_DUPLICATE)
                ' The final argument true makes RGUID the table's PrimaryKey. FindByRGUID depends
                ' on this, and any second row with an existing RGUID is rejected with
                ' ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRGUID}, true))
                Me.columnRGUID.AllowDBNull = false
                Me.columnRGUID.Unique = true
                ' PRJGUID, PJFGUID and FIELD must hold values, while PROMPT, METHOD, DTYPE,
                ' TOOLTIP and the other string columns may be DBNull.
                Me.columnPRJGUID.AllowDBNull = false
                Me.columnPJFGUID.AllowDBNull = false
                Me.columnFIELD.AllowDBNull = false
                ' The MaxLength values are enforced when a value is assigned. For example, an
                ' 81-character PROMPT or TOOLTIP throws ArgumentException, while a 1024-character
                ' LISTVALUE or VALIDATE_RULE is accepted.
                Me.columnFIELD.MaxLength = 50
                Me.columnPROMPT.MaxLength = 80
                Me.columnMETHOD.MaxLength = 20
                Me.columnDTYPE.MaxLength = 20
                Me.columnTOOLTIP.MaxLength = 80
                ' Of the Integer columns, only SORDER, XPOS and YPOS are non-nullable; MINLEN,
                ' MAXLEN and the four size columns may be DBNull.
                Me.columnSORDER.AllowDBNull = false
                Me.columnXPOS.AllowDBNull = false
                Me.columnYPOS.AllowDBNull = false
                Me.columnLISTVALUE.MaxLength = 1024
                Me.columnVALIDATE_RULE.MaxLength = 1024
                Me.columnDEFAULT_VALUE.MaxLength = 255
            End Sub
            
            ''' <summary>
            ''' Returns a detached, typed row that is not yet part of Rows. It must be passed to
            ''' AddPROJECT_FIELDSRow before Count, the indexer or FindByRGUID can see it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewPROJECT_FIELDSRow() As PROJECT_FIELDSRow
                Return CType(Me.NewRow,PROJECT_FIELDSRow)
            End Function
            
            ''' <summary>
            ''' DataTable.NewRow calls this factory, so every row created for this table, including
            ''' rows loaded from data, is a PROJECT_FIELDSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New PROJECT_FIELDSRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base class which row type to use when it creates typed row arrays, for
            ''' example for Select results.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(PROJECT_FIELDSRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first and then raises the typed event.
            ''' PROJECT_FIELDSRowChangedEvent is the event's implicit backing delegate, and the
            ''' Nothing test skips building event arguments when nobody is subscribed.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.PROJECT_FIELDSRowChangedEvent) Is Nothing) Then
                    RaiseEvent PROJECT_FIELDSRowChanged(Me, New PROJECT_FIELDSRowChangeEvent(CType(e.Row,PROJECT_FIELDSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is committed. An exception thrown by a subscriber propagates
            ''' out of the call that made the change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.PROJECT_FIELDSRowChangingEvent) Is Nothing) Then
                    RaiseEvent PROJECT_FIELDSRowChanging(Me, New PROJECT_FIELDSRowChangeEvent(CType(e.Row,PROJECT_FIELDSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' By the time this runs the row is in the Deleted state, so handlers that read its
            ''' current column values get DeletedRowInaccessibleException; original values are still
            ''' readable through DataRowVersion.Original.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.PROJECT_FIELDSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent PROJECT_FIELDSRowDeleted(Me, New PROJECT_FIELDSRowChangeEvent(CType(e.Row,PROJECT_FIELDSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised while the row is still readable, before it is marked deleted.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.PROJECT_FIELDSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent PROJECT_FIELDSRowDeleting(Me, New PROJECT_FIELDSRowChangeEvent(CType(e.Row,PROJECT_FIELDSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ''' so the removal does not appear as a deleted row in GetChanges.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemovePROJECT_FIELDSRow(ByVal row As PROJECT_FIELDSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Builds the XML schema type for this table. It is a sequence of any number of XML
            ''' Schema elements followed by at least one DiffGram element, with fixed namespace and
            ''' tableTypeName attributes. As a side effect it adds the ProjTicket schema to xs
            ''' unless a byte-identical schema with the same target namespace is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' This ProjTicket instance is used only to supply its Namespace and its
                ' serializable schema.
                Dim ds As ProjTicket = New ProjTicket()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the first wildcard optional
                ' and unbounded; the DiffGram wildcard below keeps its default maximum of one
                ' occurrence and requires at least one.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "PROJECT_FIELDSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Schemas with the same target namespace are compared as serialized bytes, because
                ' two XmlSchema objects with equal content are still different instances.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' s1 holds the ProjTicket schema's bytes once; each candidate in the set
                        ' is written to s2 and compared against it.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Clears s2 so that bytes from the previous candidate do not remain
                            ' behind a shorter write.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Comparing lengths first skips byte-by-byte work. For example, a
                            ' 1200-byte candidate against a 1204-byte s1 is skipped at once.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step until the end of s1 or the first
                                ' byte that differs. If byte 40 differs, both ReadByte calls have
                                ' already run, so s1 stops at position 41, which is less than its
                                ' length.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Position equal to length means every byte matched, because the
                                ' loop only leaves early after reading a mismatched byte.
                                If (s1.Position = s1.Length) Then
                                    ' An identical schema is already in xs, so the method returns
                                    ' without adding another copy.
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block also runs on the early Return inside the loop, so both
                        ' streams are closed on every path.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when xs has no schema for the namespace or none of the schemas there
                ' matched byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class PROJECT_INFODataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Creates an empty PROJECT_INFO table. InitClass runs between BeginInit and EndInit,
            ''' so the schema setup is applied as a single initialization step.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "PROJECT_INFO"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies settings from an existing table. CaseSensitive, Locale and Namespace are
            ''' copied only when they differ from the owning DataSet's values, so matching settings
            ''' are left to follow the DataSet. The table must belong to a DataSet, because
            ''' table.DataSet is dereferenced, and Locale is compared by its culture name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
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
            
            ''' <summary>
            ''' Deserialization constructor. The base restores the columns from info, and InitVars
            ''' then rebinds the cached column fields to those restored columns by name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Column getters for PROJECT_INFO work like the PROJECT_FIELDS ones above: they return
            ''' the fields cached by InitClass or InitVars.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RGUIDColumn() As DataColumn
                Get
                    Return Me.columnRGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PRJGUIDColumn() As DataColumn
                Get
                    Return Me.columnPRJGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROJECT_NAMEColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REQUESTEDColumn() As DataColumn
                Get
                    Return Me.columnREQUESTED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REQUESTED_BYColumn() As DataColumn
                Get
                    Return Me.columnREQUESTED_BY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property DUEColumn() As DataColumn
                Get
                    Return Me.columnDUE
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
