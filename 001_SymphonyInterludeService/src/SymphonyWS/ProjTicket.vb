' Defines two typed tables inside the ProjTicket dataset: PROJECTSDataTable, with 25 fixed columns
' of Guid, String, Date and Boolean values, and PROJECT_CATEGORIESDataTable, whose constructor and
' events are shown. For PROJECTSDataTable, InitClass builds the columns and their rules, and
' InitVars binds the private column fields to columns that already exist after deserialization or
' Clone. The column properties, FindByRGUID and the add methods all rely on those fields. Rows are
' created as PROJECTSRow through NewRowFromBuilder, which is why every cast to PROJECTSRow in the
' table succeeds. Base row events are re-raised as typed events, and GetTypedTableSchema supplies
' the XML schema that describes the table for web-service serialization.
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
        
        Partial Public Class PROJECTSDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Deserialization constructor: the base constructor rebuilds the columns and rows from
            ''' the serialized info, but the cached column fields start empty. InitVars must run
            ''' afterwards, or every column property and FindByRGUID would work with Nothing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns a field set by InitClass or InitVars, so it is valid
            ''' only after one of them has run on this instance; the returned column is the live
            ''' schema object, and changes to it affect the table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RGUIDColumn() As DataColumn
                Get
                    Return Me.columnRGUID
                End Get
            End Property
            
            ''' <summary>
            ''' PRJGUID is set to reject DBNull in InitClass, so a row cannot be added without it,
            ''' although it is not part of the key.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PRJGUIDColumn() As DataColumn
                Get
                    Return Me.columnPRJGUID
                End Get
            End Property
            
            ''' <summary>
            ''' InitClass limits SITE to 10 characters and leaves it nullable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property SITEColumn() As DataColumn
                Get
                    Return Me.columnSITE
                End Get
            End Property
            
            ''' <summary>
            ''' STATUS is one of the two non-nullable string columns, limited to 20 characters, so a
            ''' new row needs it before it is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STATUSColumn() As DataColumn
                Get
                    Return Me.columnSTATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property FINAL_STATUSColumn() As DataColumn
                Get
                    Return Me.columnFINAL_STATUS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROJECT_NOColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_NO
                End Get
            End Property
            
            ''' <summary>
            ''' PROJECT_REV holds at most 3 characters, the tightest string limit in this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROJECT_REVColumn() As DataColumn
                Get
                    Return Me.columnPROJECT_REV
                End Get
            End Property
            
            ''' <summary>
            ''' PERSONNEL allows up to 255 characters, the widest limit set here.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PERSONNELColumn() As DataColumn
                Get
                    Return Me.columnPERSONNEL
                End Get
            End Property
            
            ''' <summary>
            ''' The Date columns have no AllowDBNull setting, so a row may hold DBNull in them; only
            ''' the typed AddPROJECTSRow overload forces a value into each one.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CREATEDColumn() As DataColumn
                Get
                    Return Me.columnCREATED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CREATED_BYColumn() As DataColumn
                Get
                    Return Me.columnCREATED_BY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ACCEPTEDColumn() As DataColumn
                Get
                    Return Me.columnACCEPTED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ACCEPTED_BYColumn() As DataColumn
                Get
                    Return Me.columnACCEPTED_BY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STARTEDColumn() As DataColumn
                Get
                    Return Me.columnSTARTED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STARTED_BYColumn() As DataColumn
                Get
                    Return Me.columnSTARTED_BY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property COMPLETEDColumn() As DataColumn
                Get
                    Return Me.columnCOMPLETED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property COMPLETED_BYColumn() As DataColumn
                Get
                    Return Me.columnCOMPLETED_BY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UPDATEDColumn() As DataColumn
                Get
                    Return Me.columnUPDATED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UPDATED_BYColumn() As DataColumn
                Get
                    Return Me.columnUPDATED_BY
                End Get
            End Property
            
            ''' <summary>
            ''' The seven Boolean columns from ROUTED to RUSH have no null rule or default set here,
            ''' so a row built with NewPROJECTSRow keeps DBNull in them until a value is assigned.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ROUTEDColumn() As DataColumn
                Get
                    Return Me.columnROUTED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REVISEDColumn() As DataColumn
                Get
                    Return Me.columnREVISED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property BILLABLEColumn() As DataColumn
                Get
                    Return Me.columnBILLABLE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property BILLEDColumn() As DataColumn
                Get
                    Return Me.columnBILLED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property VATColumn() As DataColumn
                Get
                    Return Me.columnVAT
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PRIORITYColumn() As DataColumn
                Get
                    Return Me.columnPRIORITY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RUSHColumn() As DataColumn
                Get
                    Return Me.columnRUSH
                End Get
            End Property
            
            ''' <summary>
            ''' Hidden from designer property grids. Rows.Count also counts rows marked Deleted that
            ''' are still waiting for AcceptChanges, so it can be larger than the number of live
            ''' rows.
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
            ''' Zero-based positional access. An index outside 0 to Count-1 throws from the Rows
            ''' collection, and the cast holds because NewRowFromBuilder creates every row as
            ''' PROJECTSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECTSRow
                Get
                    Return CType(Me.Rows(index),PROJECTSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events are raised from the OnRow* overrides below, and each fires
            ''' only after the matching base DataTable event.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECTSRowChanging As PROJECTSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECTSRowChanged As PROJECTSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECTSRowDeleting As PROJECTSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECTSRowDeleted As PROJECTSRowChangeEventHandler
            
            ''' <summary>
            ''' The row must come from this table's NewPROJECTSRow and must not yet be attached.
            ''' Rows.Add throws if it belongs to another table, if RGUID repeats an existing key, or
            ''' if a non-nullable column is DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddPROJECTSRow(ByVal row As PROJECTSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and attaches a row in one call. Because the dates and flags are value
            ''' types, every Date and Boolean column receives a real value, and there is no way to
            ''' leave them DBNull through this overload.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddPROJECTSRow( _
                        ByVal RGUID As System.Guid,  _
                        ByVal PRJGUID As System.Guid,  _
                        ByVal SITE As String,  _
                        ByVal STATUS As String,  _
                        ByVal FINAL_STATUS As String,  _
                        ByVal PROJECT_NO As String,  _
                        ByVal PROJECT_REV As String,  _
                        ByVal PERSONNEL As String,  _
                        ByVal CREATED As Date,  _
                        ByVal CREATED_BY As String,  _
                        ByVal ACCEPTED As Date,  _
                        ByVal ACCEPTED_BY As String,  _
                        ByVal STARTED As Date,  _
                        ByVal STARTED_BY As String,  _
                        ByVal COMPLETED As Date,  _
                        ByVal COMPLETED_BY As String,  _
                        ByVal UPDATED As Date,  _
                        ByVal UPDATED_BY As String,  _
                        ByVal ROUTED As Boolean,  _
                        ByVal REVISED As Boolean,  _
                        ByVal BILLABLE As Boolean,  _
                        ByVal BILLED As Boolean,  _
                        ByVal VAT As Boolean,  _
                        ByVal PRIORITY As Boolean,  _
                        ByVal RUSH As Boolean) As PROJECTSRow
                Dim rowPROJECTSRow As PROJECTSRow = CType(Me.NewRow,PROJECTSRow)
                ' The array order must match the column order set by InitClass: position 0 is
                ' RGUID, 8 is CREATED, 18 is ROUTED and 24 is RUSH. If a column is reordered or
                ' inserted in InitClass without changing this array, values are silently stored in
                ' the wrong columns, or fail type conversion.
                Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, SITE, STATUS, FINAL_STATUS, PROJECT_NO, PROJECT_REV, PERSONNEL, CREATED, CREATED_BY, ACCEPTED, ACCEPTED_BY, STARTED, STARTED_BY, COMPLETED, COMPLETED_BY, UPDATED, UPDATED_BY, ROUTED, REVISED, BILLABLE, BILLED, VAT, PRIORITY, RUSH}
                ' Assigning ItemArray converts each value to its column's type and applies the
                ' column rules while the row is still detached, so a bad value fails before the
                ' table changes.
                rowPROJECTSRow.ItemArray = columnValuesArray
                ' The unique RGUID constraint is checked here, and a duplicate key throws instead
                ' of adding a second row.
                Me.Rows.Add(rowPROJECTSRow)
                Return rowPROJECTSRow
            End Function
            
            ''' <summary>
            ''' Rows.Find searches the primary key created by the UniqueConstraint in InitClass, so
            ''' the single key value is RGUID. It returns Nothing when no row matches, and callers
            ''' must check for that before using the result.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECTSRow
                Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECTSRow)
            End Function
            
            ''' <summary>
            ''' Lets For Each run over the table directly. The items are the same objects as in Rows
            ''' and are typed as Object, although each is a PROJECTSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone builds the copy through CreateInstance and copies the schema without
            ''' the rows. InitVars then points the copy's cached fields at the copy's own columns,
            ''' so its column properties do not refer to this table's columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As PROJECTSDataTable = CType(MyBase.Clone,PROJECTSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Used by the base class whenever it needs a blank table of the same kind, as Clone
            ''' does, so copies stay PROJECTSDataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New PROJECTSDataTable()
            End Function
            
            ''' <summary>
            ''' Binds the fields to columns that already exist, looking each one up by name. A name
            ''' missing from the collection leaves that field as Nothing without an error, so a
            ''' renamed column must be renamed here and in InitClass together.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnPRJGUID = MyBase.Columns("PRJGUID")
                Me.columnSITE = MyBase.Columns("SITE")
                Me.columnSTATUS = MyBase.Columns("STATUS")
                Me.columnFINAL_STATUS = MyBase.Columns("FINAL_STATUS")
                Me.columnPROJECT_NO = MyBase.Columns("PROJECT_NO")
                Me.columnPROJECT_REV = MyBase.Columns("PROJECT_REV")
                Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
                Me.columnCREATED = MyBase.Columns("CREATED")
                Me.columnCREATED_BY = MyBase.Columns("CREATED_BY")
                Me.columnACCEPTED = MyBase.Columns("ACCEPTED")
                Me.columnACCEPTED_BY = MyBase.Columns("ACCEPTED_BY")
                Me.columnSTARTED = MyBase.Columns("STARTED")
                Me.columnSTARTED_BY = MyBase.Columns("STARTED_BY")
                Me.columnCOMPLETED = MyBase.Columns("COMPLETED")
                Me.columnCOMPLETED_BY = MyBase.Columns("COMPLETED_BY")
                Me.columnUPDATED = MyBase.Columns("UPDATED")
                Me.columnUPDATED_BY = MyBase.Columns("UPDATED_BY")
                Me.columnROUTED = MyBase.Columns("ROUTED")
                Me.columnREVISED = MyBase.Columns("REVISED")
                Me.columnBILLABLE = MyBase.Columns("BILLABLE")
                Me.columnBILLED = MyBase.Columns("BILLED")
                Me.columnVAT = MyBase.Columns("VAT")
                Me.columnPRIORITY = MyBase.Columns("PRIORITY")
                Me.columnRUSH = MyBase.Columns("RUSH")
            End Sub
            
            ''' <summary>
            ''' Builds the schema for a new table. The order of Columns.Add sets each column's
            ''' ordinal, and AddPROJECTSRow relies on that order for its value array.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnPRJGUID = New DataColumn("PRJGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRJGUID)
                Me.columnSITE = New DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnSTATUS = New DataColumn("STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTATUS)
                Me.columnFINAL_STATUS = New DataColumn("FINAL_STATUS", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFINAL_STATUS)
                Me.columnPROJECT_NO = New DataColumn("PROJECT_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_NO)
                Me.columnPROJECT_REV = New DataColumn("PROJECT_REV", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROJECT_REV)
                Me.columnPERSONNEL = New DataColumn("PERSONNEL", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERSONNEL)
                Me.columnCREATED = New DataColumn("CREATED", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED)
                Me.columnCREATED_BY = New DataColumn("CREATED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCREATED_BY)
                Me.columnACCEPTED = New DataColumn("ACCEPTED", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCEPTED)
                Me.columnACCEPTED_BY = New DataColumn("ACCEPTED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnACCEPTED_BY)
                Me.columnSTARTED = New DataColumn("STARTED", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTARTED)
                Me.columnSTARTED_BY = New DataColumn("STARTED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTARTED_BY)
                Me.columnCOMPLETED = New DataColumn("COMPLETED", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLETED)
                Me.columnCOMPLETED_BY = New DataColumn("COMPLETED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLETED_BY)
                Me.columnUPDATED = New DataColumn("UPDATED", GetType(Date), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPDATED)
                Me.columnUPDATED_BY = New DataColumn("UPDATED_BY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUPDATED_BY)
                Me.columnROUTED = New DataColumn("ROUTED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROUTED)
                Me.columnREVISED = New DataColumn("REVISED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREVISED)
                Me.columnBILLABLE = New DataColumn("BILLABLE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBILLABLE)
                Me.columnBILLED = New DataColumn("BILLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnBILLED)
                Me.columnVAT = New DataColumn("VAT", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVAT)
                Me.columnPRIORITY = New DataColumn("PRIORITY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRIORITY)
                Me.columnRUSH = New DataColumn("RUSH", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRUSH)
                ' The final True makes this constraint the primary key on RGUID, which Rows.Find
                ' in FindByRGUID requires. Without it, FindByRGUID would throw rather than search.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRGUID}, true))
                ' RGUID and PRJGUID reject DBNull. RGUID also gets null rejection and uniqueness
                ' from its role as the key.
                Me.columnRGUID.AllowDBNull = false
                Me.columnRGUID.Unique = true
                Me.columnPRJGUID.AllowDBNull = false
                ' MaxLength applies only to the String columns. Columns not listed here have no
                ' length limit, and columns without AllowDBNull set to false accept DBNull.
                Me.columnSITE.MaxLength = 10
                Me.columnSTATUS.AllowDBNull = false
                Me.columnSTATUS.MaxLength = 20
                Me.columnFINAL_STATUS.MaxLength = 20
                Me.columnPROJECT_NO.MaxLength = 10
                Me.columnPROJECT_REV.MaxLength = 3
                Me.columnPERSONNEL.MaxLength = 255
                Me.columnCREATED_BY.MaxLength = 50
                Me.columnACCEPTED_BY.MaxLength = 50
                Me.columnSTARTED_BY.MaxLength = 50
                Me.columnCOMPLETED_BY.MaxLength = 50
                Me.columnUPDATED_BY.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached row with this table's schema. The caller fills it, including
            ''' RGUID, PRJGUID and STATUS, which reject DBNull, and then passes it to
            ''' AddPROJECTSRow. Until then it is not counted in Count or found by FindByRGUID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewPROJECTSRow() As PROJECTSRow
                Return CType(Me.NewRow,PROJECTSRow)
            End Function
            
            ''' <summary>
            ''' Called by the base class each time it creates a row, so every row in this table is a
            ''' PROJECTSRow, including rows loaded from XML or a data adapter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New PROJECTSRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the row class to the base table, matching the rows created in
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(PROJECTSRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so untyped RowChanged subscribers are notified before
            ''' typed PROJECTSRowChanged subscribers.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' PROJECTSRowChangedEvent is the hidden delegate field that Visual Basic declares
                ' for the event. Checking it skips building the typed event arguments when no
                ' handler is attached.
                If (Not (Me.PROJECTSRowChangedEvent) Is Nothing) Then
                    RaiseEvent PROJECTSRowChanged(Me, New PROJECTSRowChangeEvent(CType(e.Row,PROJECTSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' The same pattern applies before a change: the base RowChanging event fires first,
            ''' then the typed event wraps the same row and action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.PROJECTSRowChangingEvent) Is Nothing) Then
                    RaiseEvent PROJECTSRowChanging(Me, New PROJECTSRowChangeEvent(CType(e.Row,PROJECTSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after a row is marked deleted. The row object is still passed, but reading
            ''' its current values at this point may throw.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.PROJECTSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent PROJECTSRowDeleted(Me, New PROJECTSRowChangeEvent(CType(e.Row,PROJECTSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before deletion, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.PROJECTSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent PROJECTSRowDeleting(Me, New PROJECTSRowChangeEvent(CType(e.Row,PROJECTSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove detaches the row at once instead of marking it Deleted. Afterwards it is
            ''' neither in the table nor among its pending changes, and so it cannot be picked up as
            ''' a pending delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemovePROJECTSRow(ByVal row As PROJECTSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Schema provider for XML serialization. It describes the table as a sequence holding
            ''' an optional inline schema followed by a diffgram element, and it adds the whole
            ''' ProjTicket schema to xs only if an identical schema is not already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway ProjTicket supplies both the dataset namespace for the fixed
                ' attribute and the full dataset schema that is compared and registered below.
                Dim ds As ProjTicket = New ProjTicket()
                ' The first wildcard accepts zero or more elements from the XML Schema namespace
                ' and validates them laxly. This is the place for a schema written inline with the
                ' data.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard requires at least one element from the diffgram namespace,
                ' which carries the row data. MaxOccurs is left at its default here.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                ' The two fixed attributes record the dataset namespace and the table type name in
                ' the schema, so the table type can be identified from the schema alone.
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "PROJECTSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only a namespace already present in xs needs the duplicate check. Otherwise the
                ' schema is added directly at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once. Each candidate is then written into
                        ' s2 and compared against it byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is emptied before every candidate, so a longer earlier schema
                            ' cannot leave trailing bytes that distort the next comparison.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas with different byte lengths cannot be identical, so the byte
                            ' loop runs only when the lengths match.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' The loop advances both streams until the end or the first
                                ' unequal byte. For example, with two 500-byte schemas that first
                                ' differ at byte index 37, both reads of that byte consume it, the
                                ' loop stops with Position at 38, and the check below fails.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 means every byte matched. The schema is
                                ' already registered, so the type is returned without adding a
                                ' duplicate to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Finally closes both memory streams on every exit path, including the
                        ' early return when a match is found.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace is absent from xs or no candidate matched byte for
                ' byte, so the dataset schema is registered before the type is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class PROJECT_CATEGORIESDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' These cached column fields back the table's column access. They stay Nothing until
            ''' column setup assigns them.
            ''' </summary>
            Private columnRGUID As DataColumn
            
            Private columnPRJGUID As DataColumn
            
            Private columnPJCGUID As DataColumn
            
            Private columnCATEGORY As DataColumn
            
            Private columnSORDER As DataColumn
            
            Private columnXPOS As DataColumn
            
            Private columnYPOS As DataColumn
            
            Private columnENABLED As DataColumn
            
            Private columnREQUIRED As DataColumn
            
            Private columnINTERNAL_USE As DataColumn
            
            ''' <summary>
            ''' Builds a new, empty PROJECT_CATEGORIES table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                ' The table name is set before the schema is built. It is the name under which the
                ' table is found in the dataset and written to XML.
                Me.TableName = "PROJECT_CATEGORIES"
                ' InitClass runs between BeginInit and EndInit, so the table stays in its
                ' initializing state while its columns and rules are added.
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' As in PROJECTSDataTable, these events carry typed PROJECT_CATEGORIES rows wrapped
            ''' around the base row change events.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_CATEGORIESRowChanging As PROJECT_CATEGORIESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_CATEGORIESRowChanged As PROJECT_CATEGORIESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_CATEGORIESRowDeleting As PROJECT_CATEGORIESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_CATEGORIESRowDeleted As PROJECT_CATEGORIESRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
