' Supplies typed table support for the ProjTicket DataSet: an XML schema hook for the
' PROJECT_AUDITS table, and a full typed PROJECT_TASKS table with sixteen columns, typed row
' access and typed row events. A new PROJECT_TASKS table builds its columns in InitClass. A table
' restored from serialization or produced by Clone already has columns, so it only rebinds its
' cached column fields through InitVars. Rows are made through NewRow, which routes to
' NewRowFromBuilder so each row is a PROJECT_TASKSRow. Both GetTypedTableSchema functions return a
' complex type for their table and add the ProjTicket schema to the caller's schema set unless an
' identical copy is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class ProjTicket
        Inherits System.Data.DataSet
        
        Partial Public Class PROJECT_AUDITSDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Schema provider named by the XmlSchemaProvider attribute on the table class, called
            ''' when the table is described in XML schema. The returned complex type has a sequence
            ''' of any number of elements from the XML Schema namespace, then at least one diffgram
            ''' element. Two fixed attributes carry the ProjTicket namespace and this table's type
            ''' name. As a side effect, the ProjTicket schema is added to xs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway ProjTicket instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As ProjTicket = New ProjTicket()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part appear
                ' any number of times, including not at all.
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                ' Lax processing validates these elements where a matching declaration is known
                ' and otherwise accepts them unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MinOccurs 1 with the default MaxOccurs of 1 requires exactly one diffgram
                ' element after the schema part.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixing the namespace attribute to the DataSet's namespace ties the serialized
                ' table to this DataSet type.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "PROJECT_AUDITSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' The full ProjTicket schema is taken because the table's type names the DataSet
                ' schema, which xs must also hold.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Only when xs already has a schema for the same target namespace is a byte
                ' comparison needed; otherwise the schema is added straight away at the end.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is written once into s1 and reused as the reference
                        ' for every candidate.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 before each candidate keeps bytes from a longer
                            ' earlier candidate from being counted in this one's length.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Equal byte length is a cheap precheck; schemas of different lengths
                            ' are skipped without reading any bytes.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step until s1 is exhausted or a pair of
                                ' bytes differs; the loop body is empty because ReadByte does the
                                ' advancing.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' s1 having reached its end is treated as a match, so the existing
                                ' schema is kept and nothing is added to xs.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block closes both streams on every exit, including the early
                        ' Return inside the loop.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when the namespace was absent or no candidate compared equal, so the
                ' ProjTicket schema is added to xs.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Public Class PROJECT_TASKSDataTable
            Inherits System.Data.DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Cached references to this table's columns, used by the column properties and
            ''' AddPROJECT_TASKSRow. InitClass sets them for a new table, and InitVars sets them by
            ''' name when the columns already exist.
            ''' </summary>
            Private columnRGUID As System.Data.DataColumn
            
            Private columnPRJGUID As System.Data.DataColumn
            
            Private columnPJOGUID As System.Data.DataColumn
            
            Private columnSTEP_NO As System.Data.DataColumn
            
            Private columnSTEP_NAME As System.Data.DataColumn
            
            Private columnSTEP_COST_CODE As System.Data.DataColumn
            
            Private columnPROCESS_METHOD As System.Data.DataColumn
            
            Private columnPROCESS_RATE As System.Data.DataColumn
            
            Private columnCUSTOM01 As System.Data.DataColumn
            
            Private columnMETHOD01 As System.Data.DataColumn
            
            Private columnENABLED As System.Data.DataColumn
            
            Private columnREQUIRED As System.Data.DataColumn
            
            Private columnALWAYS_ADD As System.Data.DataColumn
            
            Private columnISQA As System.Data.DataColumn
            
            Private columnISDLY As System.Data.DataColumn
            
            Private columnRQ_TIME As System.Data.DataColumn
            
            ''' <summary>
            ''' Builds an empty table named PROJECT_TASKS. BeginInit and EndInit bracket InitClass
            ''' so the columns and the constraint are set up as one initialization.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "PROJECT_TASKS"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies only table-level settings from another table, not its columns or rows. The
            ''' source table must belong to a DataSet, since its DataSet's settings are read for the
            ''' comparisons.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As System.Data.DataTable)
                MyBase.New
                Me.TableName = table.TableName
                ' Each setting is copied only when the source table overrides its DataSet's value,
                ' so the new table otherwise keeps following whatever DataSet it joins.
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their string form, so two culture objects with the same
                ' name count as equal.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally because they have no
                ' DataSet-level value to inherit.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' Deserialization path: the base constructor restores the columns from info. InitVars
            ''' then points the cached fields at them, and InitClass is not run, so no columns are
            ''' duplicated.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the cached column. It is Nothing only if InitVars did
            ''' not find a column of that name.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RGUIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PRJGUIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPRJGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PJOGUIDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPJOGUID
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_NOColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTEP_NO
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_NAMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTEP_NAME
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property STEP_COST_CODEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnSTEP_COST_CODE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROCESS_METHODColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPROCESS_METHOD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PROCESS_RATEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnPROCESS_RATE
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property CUSTOM01Column() As System.Data.DataColumn
                Get
                    Return Me.columnCUSTOM01
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property METHOD01Column() As System.Data.DataColumn
                Get
                    Return Me.columnMETHOD01
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ENABLEDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnENABLED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property REQUIREDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnREQUIRED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ALWAYS_ADDColumn() As System.Data.DataColumn
                Get
                    Return Me.columnALWAYS_ADD
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISQAColumn() As System.Data.DataColumn
                Get
                    Return Me.columnISQA
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property ISDLYColumn() As System.Data.DataColumn
                Get
                    Return Me.columnISDLY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RQ_TIMEColumn() As System.Data.DataColumn
                Get
                    Return Me.columnRQ_TIME
                End Get
            End Property
            
            ''' <summary>
            ''' Row count exposed directly; Browsable(false) keeps it out of designer property
            ''' grids.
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
            ''' Typed indexer. An index outside 0 to Count-1 throws from Rows, and a row that is not
            ''' a PROJECT_TASKSRow would fail the cast.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECT_TASKSRow
                Get
                    Return CType(Me.Rows(index),PROJECT_TASKSRow)
                End Get
            End Property
            
            ''' <summary>
            ''' The four typed events mirror the base row events and are raised by the OnRow
            ''' overrides below with the row already cast to PROJECT_TASKSRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_TASKSRowChanging As PROJECT_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_TASKSRowChanged As PROJECT_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_TASKSRowDeleting As PROJECT_TASKSRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event PROJECT_TASKSRowDeleted As PROJECT_TASKSRowChangeEventHandler
            
            ''' <summary>
            ''' Adds a row that must have been created by this table, normally through
            ''' NewPROJECT_TASKSRow; a row from another table or one already added is rejected by
            ''' Rows.Add.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Sub AddPROJECT_TASKSRow(ByVal row As PROJECT_TASKSRow)
                Me.Rows.Add(row)
            End Sub
            
            ''' <summary>
            ''' Creates, fills and adds a row in one call and returns it. Values go in by position,
            ''' so the parameter order must match the column order built in InitClass. An STEP_NO of
            ''' "123456" is six characters against MaxLength 5 and is rejected when the values are
            ''' assigned. A duplicate RGUID is rejected by the primary-key constraint when the row
            ''' is added.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overloads Function AddPROJECT_TASKSRow(ByVal RGUID As System.Guid, ByVal PRJGUID As System.Guid, ByVal PJOGUID As System.Guid, ByVal STEP_NO As String, ByVal STEP_NAME As String, ByVal STEP_COST_CODE As String, ByVal PROCESS_METHOD As String, ByVal PROCESS_RATE As Decimal, ByVal CUSTOM01 As String, ByVal METHOD01 As String, ByVal ENABLED As Boolean, ByVal REQUIRED As Boolean, ByVal ALWAYS_ADD As Boolean, ByVal ISQA As Boolean, ByVal ISDLY As Boolean, ByVal RQ_TIME As Boolean) As PROJECT_TASKSRow
                Dim rowPROJECT_TASKSRow As PROJECT_TASKSRow = CType(Me.NewRow,PROJECT_TASKSRow)
                ' Array order is RGUID first through RQ_TIME last, the same sequence in which
                ' InitClass adds the columns.
                Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, PJOGUID, STEP_NO, STEP_NAME, STEP_COST_CODE, PROCESS_METHOD, PROCESS_RATE, CUSTOM01, METHOD01, ENABLED, REQUIRED, ALWAYS_ADD, ISQA, ISDLY, RQ_TIME}
                ' Assigning ItemArray checks each value against its column's type, length and null
                ' rules before the row joins the table.
                rowPROJECT_TASKSRow.ItemArray = columnValuesArray
                Me.Rows.Add(rowPROJECT_TASKSRow)
                Return rowPROJECT_TASKSRow
            End Function
            
            ''' <summary>
            ''' Looks up by the primary key that InitClass makes from RGUID, so the lookup is
            ''' indexed rather than a scan; returns Nothing when no row has that RGUID.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECT_TASKSRow
                Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECT_TASKSRow)
            End Function
            
            ''' <summary>
            ''' Enumerates the Rows collection, so For Each over the table yields each row, typed
            ''' only as Object.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
                Return Me.Rows.GetEnumerator
            End Function
            
            ''' <summary>
            ''' The base Clone copies the structure through CreateInstance. InitVars then rebinds
            ''' the clone's fields by column name so its properties refer to its own columns.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Overrides Function Clone() As System.Data.DataTable
                Dim cln As PROJECT_TASKSDataTable = CType(MyBase.Clone,PROJECT_TASKSDataTable)
                cln.InitVars
                Return cln
            End Function
            
            ''' <summary>
            ''' Lets base DataTable operations such as Clone create a PROJECT_TASKSDataTable instead
            ''' of a plain DataTable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function CreateInstance() As System.Data.DataTable
                Return New PROJECT_TASKSDataTable
            End Function
            
            ''' <summary>
            ''' Rebinds every cached field by column name. A name that is not present leaves that
            ''' field Nothing rather than throwing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub InitVars()
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnPRJGUID = MyBase.Columns("PRJGUID")
                Me.columnPJOGUID = MyBase.Columns("PJOGUID")
                Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
                Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
                Me.columnSTEP_COST_CODE = MyBase.Columns("STEP_COST_CODE")
                Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
                Me.columnPROCESS_RATE = MyBase.Columns("PROCESS_RATE")
                Me.columnCUSTOM01 = MyBase.Columns("CUSTOM01")
                Me.columnMETHOD01 = MyBase.Columns("METHOD01")
                Me.columnENABLED = MyBase.Columns("ENABLED")
                Me.columnREQUIRED = MyBase.Columns("REQUIRED")
                Me.columnALWAYS_ADD = MyBase.Columns("ALWAYS_ADD")
                Me.columnISQA = MyBase.Columns("ISQA")
                Me.columnISDLY = MyBase.Columns("ISDLY")
                Me.columnRQ_TIME = MyBase.Columns("RQ_TIME")
            End Sub
            
            ''' <summary>
            ''' Defines all sixteen columns as elements, in the order AddPROJECT_TASKSRow relies on,
            ''' then adds the key constraint and the per-column limits. Only RGUID and PRJGUID
            ''' refuse DBNull; the other columns accept it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnRGUID = New System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnPRJGUID = New System.Data.DataColumn("PRJGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPRJGUID)
                Me.columnPJOGUID = New System.Data.DataColumn("PJOGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPJOGUID)
                Me.columnSTEP_NO = New System.Data.DataColumn("STEP_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NO)
                Me.columnSTEP_NAME = New System.Data.DataColumn("STEP_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_NAME)
                Me.columnSTEP_COST_CODE = New System.Data.DataColumn("STEP_COST_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_COST_CODE)
                Me.columnPROCESS_METHOD = New System.Data.DataColumn("PROCESS_METHOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_METHOD)
                Me.columnPROCESS_RATE = New System.Data.DataColumn("PROCESS_RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROCESS_RATE)
                Me.columnCUSTOM01 = New System.Data.DataColumn("CUSTOM01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCUSTOM01)
                Me.columnMETHOD01 = New System.Data.DataColumn("METHOD01", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETHOD01)
                Me.columnENABLED = New System.Data.DataColumn("ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnENABLED)
                Me.columnREQUIRED = New System.Data.DataColumn("REQUIRED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUIRED)
                Me.columnALWAYS_ADD = New System.Data.DataColumn("ALWAYS_ADD", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnALWAYS_ADD)
                Me.columnISQA = New System.Data.DataColumn("ISQA", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISQA)
                Me.columnISDLY = New System.Data.DataColumn("ISDLY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISDLY)
                Me.columnRQ_TIME = New System.Data.DataColumn("RQ_TIME", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_TIME)
                ' The final true makes this unique constraint the table's primary key on RGUID,
                ' which is what FindByRGUID and Rows.Find depend on.
                Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRGUID}, true))
                ' RGUID must be present and distinct in every row, matching its role as the
                ' primary key.
                Me.columnRGUID.AllowDBNull = false
                Me.columnRGUID.Unique = true
                ' PRJGUID is required but not unique, so many rows can share one value.
                Me.columnPRJGUID.AllowDBNull = false
                ' Length limits apply only to the string columns; PROCESS_RATE and the Boolean
                ' columns have none.
                Me.columnSTEP_NO.MaxLength = 5
                Me.columnSTEP_NAME.MaxLength = 50
                Me.columnSTEP_COST_CODE.MaxLength = 10
                Me.columnPROCESS_METHOD.MaxLength = 3
                Me.columnCUSTOM01.MaxLength = 50
                Me.columnMETHOD01.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a detached typed row with column defaults. It joins the table only once
            ''' passed to AddPROJECT_TASKSRow, and RGUID and PRJGUID must be set first.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewPROJECT_TASKSRow() As PROJECT_TASKSRow
                Return CType(Me.NewRow,PROJECT_TASKSRow)
            End Function
            
            ''' <summary>
            ''' Called by the base NewRow, so every row this table creates is a PROJECT_TASKSRow;
            ''' the casts in Item, AddPROJECT_TASKSRow and NewPROJECT_TASKSRow depend on this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
                Return New PROJECT_TASKSRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base table which row type it holds, consistent with NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(PROJECT_TASKSRow)
            End Function
            
            ''' <summary>
            ''' Runs the base handling first, then raises the typed event only when a handler is
            ''' attached; the Event-suffixed field is the event's backing delegate.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.PROJECT_TASKSRowChangedEvent) Is Nothing) Then
                    RaiseEvent PROJECT_TASKSRowChanged(Me, New PROJECT_TASKSRowChangeEvent(CType(e.Row,PROJECT_TASKSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before a change is applied; the base handling runs first, then any typed
            ''' handlers see the row and the pending action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.PROJECT_TASKSRowChangingEvent) Is Nothing) Then
                    RaiseEvent PROJECT_TASKSRowChanging(Me, New PROJECT_TASKSRowChangeEvent(CType(e.Row,PROJECT_TASKSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs after a row is deleted. The row is passed with its Deleted state, so handlers
            ''' should not read its current values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.PROJECT_TASKSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent PROJECT_TASKSRowDeleted(Me, New PROJECT_TASKSRowChangeEvent(CType(e.Row,PROJECT_TASKSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Runs before a delete takes effect, so typed handlers can still read the row's
            ''' values.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.PROJECT_TASKSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent PROJECT_TASKSRowDeleting(Me, New PROJECT_TASKSRowChangeEvent(CType(e.Row,PROJECT_TASKSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it Deleted, so no
            ''' pending delete remains for later change processing.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemovePROJECT_TASKSRow(ByVal row As PROJECT_TASKSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Same schema hook as the PROJECT_AUDITS version, describing this table. It differs
            ''' only in the fixed tableTypeName value, and it also adds the ProjTicket schema to xs
            ''' unless an identical one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                Dim ds As ProjTicket = New ProjTicket()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The first wildcard allows zero or more inline schema elements, validated laxly.
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                ' The second wildcard requires exactly one diffgram element holding the row data.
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
                ' The fixed table type name lets a reader tie the serialized element to
                ' PROJECT_TASKSDataTable.
                attribute2.FixedValue = "PROJECT_TASKSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Comparing is only needed when xs already holds a schema for the ProjTicket
                ' target namespace.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' Serialized once here, then checked against each candidate schema in that
                        ' namespace.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' s2 is reset for each candidate so its length reflects only that
                            ' candidate.
                            s2.SetLength(0)
                            schema.Write(s2)
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Byte-by-byte walk that stops at the end of s1 or at the first
                                ' differing pair of bytes.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Ending with s1 fully read counts as an identical schema, so xs
                                ' is left unchanged.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' Both memory streams are closed whether the function returns early or
                        ' falls through.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' No identical copy was found, so the DataSet schema joins the set before the type
                ' is returned.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Partial Public Class PROJECTSRow
            Inherits System.Data.DataRow
            
        End Class
        
    End Class
    
End Namespace
