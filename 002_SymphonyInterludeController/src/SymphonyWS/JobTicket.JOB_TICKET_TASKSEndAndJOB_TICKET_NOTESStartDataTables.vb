' Defines two typed tables nested in the JobTicket DataSet: a task table with its column setup,
' row factory, change events and XML schema provider, and a notes table with its constructors,
' column accessors, row helpers and key lookup. InitClass builds the columns on a fresh table.
' InitVars re-binds the cached column fields by name whenever columns already exist, as after
' Clone or deserialization, so the typed Column properties keep referring to the live columns.
' Base DataTable notifications are re-raised as typed events carrying the typed row.
' GetTypedTableSchema describes the table for XML serialization and registers the containing
' DataSet's schema in the supplied set unless a byte-identical copy is already there.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKET_TASKSDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Raised by the OnRowChanging override below after the base handlers have run;
            ''' handlers get the typed row and the DataRowAction, so they need no cast of their own.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowChanging As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowChanged As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowDeleting As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TASKSRowDeleted As JOB_TICKET_TASKSRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                Dim cln As JOB_TICKET_TASKSDataTable = CType(MyBase.Clone,JOB_TICKET_TASKSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                ' The base class calls this whenever it needs a new empty table of the same kind,
                ' as in Clone and Copy, so the derived type is kept instead of falling back to a
                ' plain DataTable.
                Return New JOB_TICKET_TASKSDataTable()
            End Function
            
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
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New DataColumn("SITE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnJOPTGUID = New DataColumn("JOPTGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOPTGUID)
                Me.columnSTEP_NO = New DataColumn("STEP_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NO)
                Me.columnSTEP_NAME = New DataColumn("STEP_NAME", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NAME)
                Me.columnSTEP_COST_CODE = New DataColumn("STEP_COST_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_COST_CODE)
                ' PROCESS_RATE holds Decimal values and PROCESS_METHOD holds Int16, so assigning a
                ' value outside the Int16 range (above 32767) fails on conversion.
                Me.columnPROCESS_RATE = New DataColumn("PROCESS_RATE", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_RATE)
                Me.columnPROCESS_METHOD = New DataColumn("PROCESS_METHOD", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_METHOD)
                ' These Boolean columns accept DBNull, because SITE is the only column below that
                ' is marked non-nullable.
                Me.columnENABLED = New DataColumn("ENABLED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnENABLED)
                Me.columnRQ_PERSONNEL = New DataColumn("RQ_PERSONNEL", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_PERSONNEL)
                Me.columnRQ_RESOURCE = New DataColumn("RQ_RESOURCE", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_RESOURCE)
                Me.columnISREQUIRED = New DataColumn("ISREQUIRED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISREQUIRED)
                Me.columnISMANUAL = New DataColumn("ISMANUAL", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISMANUAL)
                Me.columnISSCHEDULED = New DataColumn("ISSCHEDULED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSCHEDULED)
                Me.columnISMETERED = New DataColumn("ISMETERED", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISMETERED)
                Me.columnISCOLOR = New DataColumn("ISCOLOR", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISCOLOR)
                Me.columnISQA = New DataColumn("ISQA", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISQA)
                Me.columnISDLY = New DataColumn("ISDLY", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISDLY)
                Me.columnALWAYS_ADD = New DataColumn("ALWAYS_ADD", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALWAYS_ADD)
                Me.columnSMC_SLIDES = New DataColumn("SMC_SLIDES", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSMC_SLIDES)
                ' SITE is the only task column that rejects DBNull; adding a row whose SITE was
                ' never set raises a NoNullAllowedException.
                Me.columnSITE.AllowDBNull = false
                ' MaxLength applies only to the string columns. Assigning a longer value throws;
                ' for example, a JOB_SUB_NO of "1234" has four characters and exceeds the limit of
                ' 3. The Guid, Decimal, Int16 and Boolean columns have no length limit.
                Me.columnSITE.MaxLength = 50
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnSTEP_NO.MaxLength = 5
                Me.columnSTEP_NAME.MaxLength = 50
                Me.columnSTEP_COST_CODE.MaxLength = 10
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_TASKSRow() As JOB_TICKET_TASKSRow
                ' NewRow routes through NewRowFromBuilder, so the cast always succeeds. The
                ' returned row is detached until it is added to Rows.
                Return CType(Me.NewRow,JOB_TICKET_TASKSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                ' The base table calls this for every row it creates, which guarantees that every
                ' row in the table is a JOB_TICKET_TASKSRow, the assumption behind the casts in
                ' the event overrides.
                Return New JOB_TICKET_TASKSRow(builder)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                ' Used by the base class when it creates arrays of rows, so those arrays hold the
                ' typed row type.
                Return GetType(JOB_TICKET_TASKSRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                ' The base call comes first, so subscribers to the untyped RowChanged event are
                ' notified before the typed event fires.
                MyBase.OnRowChanged(e)
                RaiseEvent JOB_TICKET_TASKSRowChanged(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                ' Runs before the change is committed, unlike OnRowChanged, so typed handlers see
                ' the row while the change is still pending.
                MyBase.OnRowChanging(e)
                RaiseEvent JOB_TICKET_TASKSRowChanging(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                ' By the time this fires the row is in the Deleted state, so handlers that read
                ' its current column values will get an error.
                MyBase.OnRowDeleted(e)
                RaiseEvent JOB_TICKET_TASKSRowDeleted(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                ' Fires while the row can still be read, before it is marked Deleted.
                MyBase.OnRowDeleting(e)
                RaiseEvent JOB_TICKET_TASKSRowDeleting(Me, New JOB_TICKET_TASKSRowChangeEvent(CType(e.Row,JOB_TICKET_TASKSRow), e.Action))
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_TASKSRow(ByVal row As JOB_TICKET_TASKSRow)
                ' Rows.Remove takes the row out of the table entirely, unlike DataRow.Delete,
                ' which only marks it Deleted. A removed row therefore never appears in GetChanges
                ' or in a later update as a deletion.
                Me.Rows.Remove(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway JobTicket instance supplies the namespace value and the serializable
                ' schema used below.
                Dim ds As JobTicket = New JobTicket()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' XmlSchemaAny expresses an unbounded maxOccurs as Decimal.MaxValue.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs stays at its default of 1, so exactly one diffgram element is
                ' expected.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                ' Lets a schema consumer map this complex type back to the typed table class.
                attribute2.FixedValue = "JOB_TICKET_TASKSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' The byte comparison runs only when xs already holds a schema in the DataSet's
                ' target namespace; otherwise the schema is added straight away at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1, and each candidate schema
                        ' in the same namespace is serialized into s2 so the two can be compared
                        ' byte by byte.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes before the next
                            ' one is written.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Schemas of different lengths are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Advances both streams in step while the bytes agree. For two
                                ' equal 500-byte schemas the loop stops with s1 at position 500.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' When s1 has been read to its end, the candidate counts as
                                ' identical, and the method returns without adding a duplicate
                                ' schema to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit path, including the
                        ' early Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate matched, so the DataSet
                ' schema is added to the set.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class JOB_TICKET_NOTESDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Column fields are cached by InitVars (and by InitClass on a new table). ID is column
            ''' 0, which is why the positional add below passes Nothing first.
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
                ' BeginInit and EndInit bracket the column setup, so initialization work the table
                ' defers, such as constraint handling, is finished only after all columns are in
                ' place.
                MyBase.New
                Me.TableName = "JOB_TICKET_NOTES"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string names, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
                ' The base constructor restores the columns and rows from the serialized data, so
                ' only InitVars runs here; calling InitClass would try to add the columns a second
                ' time.
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property IDColumn() As DataColumn
                Get
                    ' Returns the cached field, which is Nothing if InitVars has not bound a
                    ' column named ID.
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
            Public ReadOnly Property COMMENTSColumn() As DataColumn
                Get
                    Return Me.columnCOMMENTS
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
            Public ReadOnly Property CREATEDColumn() As DataColumn
                Get
                    Return Me.columnCREATED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
             System.ComponentModel.Browsable(false)>  _
            Public ReadOnly Property Count() As Integer
                Get
                    Return Me.Rows.Count
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_NOTESRow
                Get
                    ' An index outside 0 to Count - 1 throws from Rows. The cast relies on every
                    ' row in this table being a JOB_TICKET_NOTESRow.
                    Return CType(Me.Rows(index),JOB_TICKET_NOTESRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the base row events, raised with the typed row when rows
            ''' change or are deleted.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_NOTESRowChanging As JOB_TICKET_NOTESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_NOTESRowChanged As JOB_TICKET_NOTESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_NOTESRowDeleting As JOB_TICKET_NOTESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_NOTESRowDeleted As JOB_TICKET_NOTESRowChangeEventHandler
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddJOB_TICKET_NOTESRow(ByVal row As JOB_TICKET_NOTESRow)
                ' The row must be detached and created by this table; adding a row that already
                ' belongs to a table throws.
                Me.Rows.Add(row)
            End Sub
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddJOB_TICKET_NOTESRow(ByVal RGUID As System.Guid, ByVal SITE As String, ByVal JOB_NO As String, ByVal JOB_SUB_NO As String, ByVal COMMENTS As String, ByVal CREATED_BY As String, ByVal CREATED As Date) As JOB_TICKET_NOTESRow
                Dim rowJOB_TICKET_NOTESRow As JOB_TICKET_NOTESRow = CType(Me.NewRow,JOB_TICKET_NOTESRow)
                ' Values must follow the column order ID, RGUID, SITE, JOB_NO, JOB_SUB_NO,
                ' COMMENTS, CREATED_BY, CREATED. A Nothing entry in ItemArray leaves that column
                ' at the value the column itself supplies, so ID is never taken from the caller.
                ' For example, a call with (g, "S1", "J100", "001", "text", "someone", now)
                ' produces {Nothing, g, "S1", "J100", "001", "text", "someone", now}.
                Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, COMMENTS, CREATED_BY, CREATED}
                rowJOB_TICKET_NOTESRow.ItemArray = columnValuesArray
                ' Adding the row raises the changing and changed events and applies the table's
                ' constraints, so a failing constraint throws here and the row is not added.
                Me.Rows.Add(rowJOB_TICKET_NOTESRow)
                Return rowJOB_TICKET_NOTESRow
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_NOTESRow
                ' Rows.Find searches on the table's primary key and returns Nothing when no row
                ' has that ID. It throws if the table has no primary key defined.
                Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_NOTESRow)
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                ' Enumerates the raw Rows collection, so For Each yields Object items that must be
                ' cast to JOB_TICKET_NOTESRow.
                Return Me.Rows.GetEnumerator
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As DataTable
                ' Same pattern as the task table: the base Clone builds the instance through
                ' CreateInstance, and InitVars binds the clone's column fields to the clone's own
                ' columns.
                Dim cln As JOB_TICKET_NOTESDataTable = CType(MyBase.Clone,JOB_TICKET_NOTESDataTable)
                cln.InitVars
                Return cln
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As DataTable
                Return New JOB_TICKET_NOTESDataTable()
            End Function
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnSITE = MyBase.Columns("SITE")
                Me.columnJOB_NO = MyBase.Columns("JOB_NO")
                Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
                Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
                Me.columnCREATED_BY = MyBase.Columns("CREATED_BY")
                Me.columnCREATED = MyBase.Columns("CREATED")
            End Sub
            
        End Class
        
    End Class
    
End Namespace
