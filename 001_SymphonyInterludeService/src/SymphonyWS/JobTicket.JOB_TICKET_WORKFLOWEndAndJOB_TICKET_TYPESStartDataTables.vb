' Defines two strongly typed DataTable classes nested in the JobTicket DataSet: the closing
' members of the JOB_TICKET_WORKFLOW table and the opening members of the JOB_TICKET_TYPES table.
' Both tables re-raise the base DataTable row events as typed events that carry their own row
' classes. This works because NewRowFromBuilder makes every row the table creates an instance of
' the typed row class. JOB_TICKET_TYPES keeps one private field per DataColumn: InitClass creates
' those columns at construction, and InitVars re-reads them by name after deserialization or
' Clone, so both must use the same names. The column order set in InitClass is also the order
' AddJOB_TICKET_TYPESRow uses for its value array, and GetTypedTableSchema adds the DataSet schema
' to a schema set only when no byte-identical copy is already there.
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
Partial Public Class JobTicket
    Inherits DataSet
    
    Partial Public Class JOB_TICKET_WORKFLOWDataTable
        Inherits DataTable
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table holds, for instance when it builds
        ''' typed row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(JOB_TICKET_WORKFLOWRow)
        End Function
        
        ''' <summary>
        ''' MyBase.OnRowChanged runs the base handlers first. The typed event fires afterwards, and
        ''' only when something is subscribed, which is checked through the hidden delegate field VB
        ''' keeps for the event; otherwise no event-args object is built. The cast of e.Row holds
        ''' for rows this table created, since they are of the typed row class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOB_TICKET_WORKFLOWRowChangedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_WORKFLOWRowChanged(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before a change is applied; an exception thrown by a handler here
        ''' propagates to the code that made the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOB_TICKET_WORKFLOWRowChangingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_WORKFLOWRowChanging(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after a row is deleted, when the row is in the Deleted state; reading its current
        ''' column values then throws, so handlers must read the Original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOB_TICKET_WORKFLOWRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_WORKFLOWRowDeleted(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row still holds readable current values.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.JOB_TICKET_WORKFLOWRowDeletingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_WORKFLOWRowDeleting(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once, as Delete followed by
        ''' AcceptChanges would, so no pending delete is left for a later update to send; call the
        ''' row's Delete method when the deletion has to be tracked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJOB_TICKET_WORKFLOWRow(ByVal row As JOB_TICKET_WORKFLOWRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the schema type XmlSerializer uses for this table through a schema provider. The
        ''' type holds a sequence of lax any elements from the XML Schema namespace (zero or more)
        ''' followed by one required diffgram element, plus fixed namespace and tableTypeName
        ''' attributes. The DataSet's own schema is added to xs only when xs does not already hold a
        ''' byte-identical copy under the same target namespace, so repeated calls do not register
        ''' it twice.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh JobTicket supplies the namespace for the fixed attribute and the full
            ' DataSet schema that is compared below.
            Dim ds As JobTicket = New JobTicket()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue marks the particle as unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MaxOccurs keeps its default of one, so exactly one diffgram element is expected.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_WORKFLOWDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already has schemas for this target namespace, each one is serialized and
            ' compared with dsSchema; an identical one means the schema is already registered, so
            ' type is returned without adding a duplicate.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' dsSchema is written once. s2 is cleared with SetLength(0) for every
                    ' candidate, so its length reflects only the current schema.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of unequal length cannot match, so the byte loop runs only for
                        ' same-length pairs. Both positions are rewound because Write left them at
                        ' the end.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte or at the end of s1, and
                            ' reaching the end means every byte matched. Example: two 500-byte
                            ' streams that differ at byte index 120 stop with s1.Position at 121,
                            ' which is not 500, so the next candidate is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams whether the method returns inside the
                    ' loop, falls through or throws.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when xs has no schema for the namespace or when none matched byte for byte,
            ' so each distinct schema content is added once.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JOB_TICKET_TYPESDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set by InitClass when the table is built and set again by InitVars
        ''' after deserialization or Clone; the column properties below return these fields
        ''' directly.
        ''' </summary>
        Private columnID As DataColumn
        
        Private columnRGUID As DataColumn
        
        Private columnSITE As DataColumn
        
        Private columnJOB_TYPE As DataColumn
        
        Private columnJOB_NO As DataColumn
        
        Private columnJOB_SUB_NO As DataColumn
        
        Private columnDISPLAY_CODE As DataColumn
        
        Private columnDESCRIPTION As DataColumn
        
        Private columnTITLE As DataColumn
        
        ''' <summary>
        ''' NON_PRODUCTION is stored as Int16, unlike the Boolean columns that follow it.
        ''' </summary>
        Private columnNON_PRODUCTION As DataColumn
        
        Private columnENABLED As DataColumn
        
        Private columnAUTOCLOSE As DataColumn
        
        Private columnTRACK_WORKFLOW As DataColumn
        
        Private columnNQUEUE As DataColumn
        
        Private columnOLIVER As DataColumn
        
        Private columnNO_DOUBLE_DIP As DataColumn
        
        ''' <summary>
        ''' Sets TableName before InitClass runs. BeginInit and EndInit bracket the column and
        ''' constraint setup, so the table finishes initialising in one step.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOB_TICKET_TYPES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. CaseSensitive, Locale and Namespace
        ''' are copied only when they differ from the source table's DataSet, so values the source
        ''' only inherits stay inherited here. The source table must belong to a DataSet, because
        ''' its DataSet property is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString.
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
        ''' Deserialization constructor: the base restores columns and rows, and InitVars then binds
        ''' the column fields to them by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, which is Nothing if InitVars found no
        ''' column of that name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_TYPEColumn() As DataColumn
            Get
                Return Me.columnJOB_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DISPLAY_CODEColumn() As DataColumn
            Get
                Return Me.columnDISPLAY_CODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DESCRIPTIONColumn() As DataColumn
            Get
                Return Me.columnDESCRIPTION
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NON_PRODUCTIONColumn() As DataColumn
            Get
                Return Me.columnNON_PRODUCTION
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
        Public ReadOnly Property AUTOCLOSEColumn() As DataColumn
            Get
                Return Me.columnAUTOCLOSE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TRACK_WORKFLOWColumn() As DataColumn
            Get
                Return Me.columnTRACK_WORKFLOW
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NQUEUEColumn() As DataColumn
            Get
                Return Me.columnNQUEUE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OLIVERColumn() As DataColumn
            Get
                Return Me.columnOLIVER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_DOUBLE_DIPColumn() As DataColumn
            Get
                Return Me.columnNO_DOUBLE_DIP
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been accepted.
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
        ''' Casts the row at a zero-based index; an index outside 0 to Count-1 throws from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_TYPESRow
            Get
                Return CType(Me.Rows(index),JOB_TICKET_TYPESRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed events raised by the OnRow overrides below, carrying the affected
        ''' JOB_TICKET_TYPESRow and the action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_TYPESRowChanging As JOB_TICKET_TYPESRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_TYPESRowChanged As JOB_TICKET_TYPESRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_TYPESRowDeleting As JOB_TICKET_TYPESRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_TYPESRowDeleted As JOB_TICKET_TYPESRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row made by NewJOB_TICKET_TYPESRow. Rows.Add throws if the row already belongs to
        ''' a table or breaks the unique ID key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKET_TYPESRow(ByVal row As JOB_TICKET_TYPESRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values go into ItemArray in InitClass column
        ''' order, so a new column must take the same position in both places.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOB_TICKET_TYPESRow( _
                    ByVal RGUID As Guid,  _
                    ByVal SITE As String,  _
                    ByVal JOB_TYPE As String,  _
                    ByVal JOB_NO As String,  _
                    ByVal JOB_SUB_NO As String,  _
                    ByVal DISPLAY_CODE As String,  _
                    ByVal DESCRIPTION As String,  _
                    ByVal TITLE As String,  _
                    ByVal NON_PRODUCTION As Short,  _
                    ByVal ENABLED As Boolean,  _
                    ByVal AUTOCLOSE As Boolean,  _
                    ByVal TRACK_WORKFLOW As Boolean,  _
                    ByVal NQUEUE As Boolean,  _
                    ByVal OLIVER As Boolean,  _
                    ByVal NO_DOUBLE_DIP As Boolean) As JOB_TICKET_TYPESRow
            Dim rowJOB_TICKET_TYPESRow As JOB_TICKET_TYPESRow = CType(Me.NewRow,JOB_TICKET_TYPESRow)
            ' Nothing in the ID slot keeps the auto-increment value that NewRow assigned. A string
            ' longer than its column's MaxLength, such as an 11-character SITE, makes the
            ' ItemArray assignment throw.
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_TYPE, JOB_NO, JOB_SUB_NO, DISPLAY_CODE, DESCRIPTION, TITLE, NON_PRODUCTION, ENABLED, AUTOCLOSE, TRACK_WORKFLOW, NQUEUE, OLIVER, NO_DOUBLE_DIP}
            rowJOB_TICKET_TYPESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOB_TICKET_TYPESRow)
            Return rowJOB_TICKET_TYPESRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the ID primary key defined in InitClass and returns Nothing when no
        ''' row has that ID. Example: the first row added in memory gets ID -1, so FindByID(-1)
        ''' returns it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_TYPESRow
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_TYPESRow)
        End Function
        
        ''' <summary>
        ''' Lets For Each over the table walk Rows directly. Items come back as Object and must be
        ''' cast to JOB_TICKET_TYPESRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' MyBase.Clone builds the copy through CreateInstance and copies the schema without rows.
        ''' InitVars then rebinds the copy's column fields to the columns the copy actually holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As JOB_TICKET_TYPESDataTable = CType(MyBase.Clone,JOB_TICKET_TYPESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Used by the base class whenever it needs a new table of this same type, as in Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New JOB_TICKET_TYPESDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A name missing from Columns leaves that field
        ''' Nothing, so these names must match InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_TYPE = MyBase.Columns("JOB_TYPE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnDISPLAY_CODE = MyBase.Columns("DISPLAY_CODE")
            Me.columnDESCRIPTION = MyBase.Columns("DESCRIPTION")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnNON_PRODUCTION = MyBase.Columns("NON_PRODUCTION")
            Me.columnENABLED = MyBase.Columns("ENABLED")
            Me.columnAUTOCLOSE = MyBase.Columns("AUTOCLOSE")
            Me.columnTRACK_WORKFLOW = MyBase.Columns("TRACK_WORKFLOW")
            Me.columnNQUEUE = MyBase.Columns("NQUEUE")
            Me.columnOLIVER = MyBase.Columns("OLIVER")
            Me.columnNO_DOUBLE_DIP = MyBase.Columns("NO_DOUBLE_DIP")
        End Sub
        
        ''' <summary>
        ''' Builds the sixteen columns in the order ItemArray follows, then sets the key and the
        ''' per-column limits.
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
            Me.columnJOB_TYPE = New DataColumn("JOB_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TYPE)
            Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnDISPLAY_CODE = New DataColumn("DISPLAY_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISPLAY_CODE)
            Me.columnDESCRIPTION = New DataColumn("DESCRIPTION", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDESCRIPTION)
            Me.columnTITLE = New DataColumn("TITLE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnNON_PRODUCTION = New DataColumn("NON_PRODUCTION", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNON_PRODUCTION)
            Me.columnENABLED = New DataColumn("ENABLED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENABLED)
            Me.columnAUTOCLOSE = New DataColumn("AUTOCLOSE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUTOCLOSE)
            Me.columnTRACK_WORKFLOW = New DataColumn("TRACK_WORKFLOW", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRACK_WORKFLOW)
            Me.columnNQUEUE = New DataColumn("NQUEUE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNQUEUE)
            Me.columnOLIVER = New DataColumn("OLIVER", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOLIVER)
            Me.columnNO_DOUBLE_DIP = New DataColumn("NO_DOUBLE_DIP", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_DOUBLE_DIP)
            ' The last argument makes this constraint the primary key, which FindByID and
            ' Rows.Find depend on.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            ' A seed of -1 and a step of -1 give new rows the IDs -1, -2, -3 and so on, all below
            ' zero, so they cannot clash with any positive ID already held in the table.
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            ' ReadOnly blocks changes to ID once a row is in the table; AutoIncrement supplies the
            ' value instead.
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' MaxLength applies only to the string columns. Assigning a longer string, for example
            ' 11 characters to SITE or 4 to JOB_SUB_NO, throws.
            Me.columnSITE.MaxLength = 10
            Me.columnJOB_TYPE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnDISPLAY_CODE.MaxLength = 10
            Me.columnDESCRIPTION.MaxLength = 80
            Me.columnTITLE.MaxLength = 30
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that holds defaults and an auto-increment ID; the row joins the
        ''' table only when it is passed to AddJOB_TICKET_TYPESRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_TYPESRow() As JOB_TICKET_TYPESRow
            Return CType(Me.NewRow,JOB_TICKET_TYPESRow)
        End Function
        
        ''' <summary>
        ''' Called by the base NewRow, so every row of this table is a JOB_TICKET_TYPESRow; this is
        ''' what keeps the casts in the event overrides and row accessors valid.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New JOB_TICKET_TYPESRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(JOB_TICKET_TYPESRow)
        End Function
        
        ''' <summary>
        ''' As in the workflow table, base handlers run first and the typed event is raised only
        ''' when it has subscribers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.JOB_TICKET_TYPESRowChangedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_TYPESRowChanged(Me, New JOB_TICKET_TYPESRowChangeEvent(CType(e.Row,JOB_TICKET_TYPESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before a proposed change is applied; an exception from a handler propagates to
        ''' the code making the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.JOB_TICKET_TYPESRowChangingEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_TYPESRowChanging(Me, New JOB_TICKET_TYPESRowChangeEvent(CType(e.Row,JOB_TICKET_TYPESRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion, when the row's current values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.JOB_TICKET_TYPESRowDeletedEvent) Is Nothing) Then
                RaiseEvent JOB_TICKET_TYPESRowDeleted(Me, New JOB_TICKET_TYPESRowChangeEvent(CType(e.Row,JOB_TICKET_TYPESRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
End Namespace
