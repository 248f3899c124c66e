' Defines two strongly typed tables inside the JobTicket DataSet: the second half of
' JOB_TICKET_OPTIONSDataTable and the first half of JOB_TICKET_WORKFLOWDataTable. For the options
' table, InitClass builds the columns and the ID key. The row factory overrides make every new row
' a JOB_TICKET_OPTIONSRow, and the OnRow* overrides pass each base DataTable row event on as a
' typed event. GetTypedTableSchema builds the XML schema type used when the table is serialized,
' and registers the JobTicket schema in the caller's XmlSchemaSet at most once per identical copy.
' The workflow table holds one DataColumn field per column, its four typed row events, three
' constructors, and read-only accessors that return those column fields.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKET_OPTIONSDataTable
            Inherits DataTable
            
            ''' <summary>
            ''' Creates the 34 option columns in a fixed order, stores each in its field and adds it
            ''' to Columns, so ordinals run from 0 for ID to 33 for JOPTGUID. Reordering these pairs
            ''' shifts every later ordinal, which breaks any code that reads rows by position. After
            ''' the columns exist it sets the ID key rules and the string length limits. Because the
            ''' constraint and the limits refer to the column fields, every field must already be
            ''' assigned before those statements run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnCATEGORY = New DataColumn("CATEGORY", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCATEGORY)
                Me.columnOPTION = New DataColumn("OPTION", GetType(String), Nothing, System.Data.MappingType.Element)
                ' OPTION is the only column here that gets extended properties. The three entries
                ' record the property name, field name and user column name under the keys shown.
                ' They become part of the column's metadata and do not affect the stored values.
                Me.columnOPTION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OPTIONColumn")
                Me.columnOPTION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOPTION")
                Me.columnOPTION.ExtendedProperties.Add("Generator_UserColumnName", "OPTION")
                MyBase.Columns.Add(Me.columnOPTION)
                Me.columnMETHOD = New DataColumn("METHOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETHOD)
                Me.columnMAXLEN = New DataColumn("MAXLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMAXLEN)
                Me.columnSORDER = New DataColumn("SORDER", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSORDER)
                Me.columnXPOS = New DataColumn("XPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnXPOS)
                Me.columnYPOS = New DataColumn("YPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYPOS)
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
                Me.columnUNIT_COST = New DataColumn("UNIT_COST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnUNIT_COST)
                Me.columnVALUE = New DataColumn("VALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALUE)
                Me.columnLISTVALUE = New DataColumn("LISTVALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLISTVALUE)
                Me.columnSTEP_ENABLED = New DataColumn("STEP_ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTEP_ENABLED)
                Me.columnINDENT = New DataColumn("INDENT", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINDENT)
                Me.columnISCOLOR = New DataColumn("ISCOLOR", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISCOLOR)
                Me.columnRESOURCE = New DataColumn("RESOURCE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRESOURCE)
                Me.columnPERSONNEL = New DataColumn("PERSONNEL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPERSONNEL)
                Me.columnMANUAL = New DataColumn("MANUAL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMANUAL)
                Me.columnSCHEDULE = New DataColumn("SCHEDULE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCHEDULE)
                Me.columnMETERED = New DataColumn("METERED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETERED)
                Me.columnMANDITORY = New DataColumn("MANDITORY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMANDITORY)
                Me.columnRQ_TIME = New DataColumn("RQ_TIME", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRQ_TIME)
                Me.columnSMC_SLIDES = New DataColumn("SMC_SLIDES", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSMC_SLIDES)
                Me.columnCAN_DUPLICATE = New DataColumn("CAN_DUPLICATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAN_DUPLICATE)
                Me.columnROUTE_LIMITED = New DataColumn("ROUTE_LIMITED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnROUTE_LIMITED)
                Me.columnJOPTGUID = New DataColumn("JOPTGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOPTGUID)
                ' The final True argument makes this unique constraint the table's primary key.
                ' Rows.Find therefore works by ID, and adding a second row with an ID that is
                ' already present throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' With seed 1 and the default step of 1, the first row added gets ID 1 and the
                ' next gets 2. Because the column is ReadOnly, assigning ID on a row that is
                ' already in the table throws, so IDs come only from the counter or from loaded
                ' data.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = 1
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' MaxLength applies only to the string columns; the numeric, Boolean and Guid
                ' columns keep the default of -1, which means no limit. Storing a longer string
                ' throws an ArgumentException instead of truncating it. For example, STEP_NO
                ' accepts "12345" but rejects "123456", and JOB_SUB_NO accepts at most 3
                ' characters.
                Me.columnSITE.MaxLength = 10
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnCATEGORY.MaxLength = 20
                Me.columnOPTION.MaxLength = 30
                Me.columnMETHOD.MaxLength = 20
                Me.columnSTEP_NO.MaxLength = 5
                Me.columnSTEP_NAME.MaxLength = 50
                Me.columnSTEP_COST_CODE.MaxLength = 10
                ' VALUE allows up to 255 characters and LISTVALUE up to 512, the largest limits in
                ' this table.
                Me.columnVALUE.MaxLength = 255
                Me.columnLISTVALUE.MaxLength = 512
            End Sub
            
            ''' <summary>
            ''' NewRow builds the row through NewRowFromBuilder below, so the cast always succeeds.
            ''' The row it returns is detached: it holds the column defaults and a pending
            ''' auto-increment ID, and it joins the table only when it is added to Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_OPTIONSRow() As JOB_TICKET_OPTIONSRow
                Return CType(Me.NewRow,JOB_TICKET_OPTIONSRow)
            End Function
            
            ''' <summary>
            ''' DataTable calls this for every row it creates, whether through NewRow or while
            ''' loading data, so every row in this table is a JOB_TICKET_OPTIONSRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New JOB_TICKET_OPTIONSRow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to DataTable, which uses it when it builds typed row
            ''' arrays, for example from Select.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(JOB_TICKET_OPTIONSRow)
            End Function
            
            ''' <summary>
            ''' Lets the base class do its own notification first, then raises the typed event only
            ''' when a handler is attached. JOB_TICKET_OPTIONSRowChangedEvent is the event's hidden
            ''' backing delegate, so checking it first avoids building the wrapper arguments when
            ''' nobody listens. The same pattern is used in the three overrides that follow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                If (Not (Me.JOB_TICKET_OPTIONSRowChangedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_OPTIONSRowChanged(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Fires before a change is applied. If a handler of the typed or the base event
            ''' throws, the exception propagates and the change does not happen.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                If (Not (Me.JOB_TICKET_OPTIONSRowChangingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_OPTIONSRowChanging(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised after the row has been marked Deleted. Reading the row's current values in a
            ''' handler throws, so handlers must read the Original version or use only the Action.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                If (Not (Me.JOB_TICKET_OPTIONSRowDeletedEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_OPTIONSRowDeleted(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Raised before the deletion takes effect. A handler that throws here stops the
            ''' delete.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                If (Not (Me.JOB_TICKET_OPTIONSRowDeletingEvent) Is Nothing) Then
                    RaiseEvent JOB_TICKET_OPTIONSRowDeleting(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
                End If
            End Sub
            
            ''' <summary>
            ''' Rows.Remove removes the row from the collection outright. The row is not left in the
            ''' Deleted state, so later change tracking and GetChanges never see it as a deletion,
            ''' unlike calling Delete on the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_OPTIONSRow(ByVal row As JOB_TICKET_OPTIONSRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Acts as the schema provider for this table type. It returns a complex type whose
            ''' content is any number of elements from the XSD namespace followed by one diffgram
            ''' element, and whose fixed attributes name the JobTicket namespace and this table
            ''' type. As a side effect it adds the JobTicket schema to xs unless an identical schema
            ''' is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
                Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
                Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
                ' A new JobTicket is created here only to read its Namespace and its serializable
                ' schema. It is not returned or kept.
                Dim ds As JobTicket = New JobTicket()
                Dim any1 As XmlSchemaAny = New XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As XmlSchemaAny = New XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' MaxOccurs is left at its default of 1, so the diffgram element is required
                ' exactly once.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute1.Name = "namespace"
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_OPTIONSDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Adding a schema whose target namespace is already in the set could produce
                ' duplicate declarations. The block below therefore first looks for an identical
                ' schema under that namespace and returns early if one is found.
                Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As MemoryStream = New MemoryStream()
                    Dim s2 As MemoryStream = New MemoryStream()
                    Try 
                        Dim schema As XmlSchema = Nothing
                        ' The JobTicket schema is written once into s1. Each candidate schema from
                        ' xs is written into s2, and the two are compared as raw bytes.
                        dsSchema.Write(s1)
                        Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,XmlSchema)
                            ' s2 is reused for every candidate, so it is emptied before each
                            ' write; otherwise bytes from the previous candidate would remain.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' The lengths are checked first to skip the byte loop for any
                            ' candidate of a different size. For example, a 4000-byte candidate
                            ' against a 4100-byte s1 moves straight to the next schema.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per step and stops either at the
                                ' end of s1 or at the first step whose bytes differ. The loop body
                                ' is empty because ReadByte advances both positions.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' If s1 reached its end, the code treats the candidate as a match
                                ' and returns without adding dsSchema, so xs keeps a single copy.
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
                ' Reached when xs has no schema under that namespace, or when no candidate matched
                ' byte for byte.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <Serializable(),  _
         XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class JOB_TICKET_WORKFLOWDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each field holds one column of the workflow table and is returned by the matching
            ''' read-only Column property. The fields are private, so other code reaches the columns
            ''' only through those properties or through Columns.
            ''' </summary>
            Private columnID As DataColumn
            
            Private columnRGUID As DataColumn
            
            Private columnSITE As DataColumn
            
            Private columnJOB_NO As DataColumn
            
            Private columnJOB_SUB_NO As DataColumn
            
            Private columnSTEP_NO As DataColumn
            
            Private columnSTEP_NAME As DataColumn
            
            Private columnSCHEDULED As DataColumn
            
            Private columnSTARTED As DataColumn
            
            Private columnCOMPLETED As DataColumn
            
            Private columnCOST_CODE As DataColumn
            
            Private columnUNIT_COST As DataColumn
            
            Private columnUNIT_COST_B As DataColumn
            
            Private columnUNIT_COST_C As DataColumn
            
            Private columnUNIT_COST_D As DataColumn
            
            Private columnUNIT_COST_E As DataColumn
            
            Private columnUNIT_COST_F As DataColumn
            
            Private columnPROCESS_RATE As DataColumn
            
            Private columnPROCESS_METHOD As DataColumn
            
            Private columnRESOURCE As DataColumn
            
            Private columnSTART_METER As DataColumn
            
            Private columnEND_METER As DataColumn
            
            Private columnWASTE_METER As DataColumn
            
            Private columnPERSONNEL As DataColumn
            
            Private columnEST_HRS As DataColumn
            
            Private columnEST_QTY As DataColumn
            
            Private columnHOURS As DataColumn
            
            Private columnQUANTITY As DataColumn
            
            Private columnSLIDE01 As DataColumn
            
            Private columnSLIDE02 As DataColumn
            
            Private columnSLIDE03 As DataColumn
            
            Private columnCOMMENTS As DataColumn
            
            Private columnCREATED As DataColumn
            
            Private columnCREATED_BY As DataColumn
            
            Private columnUPDATED As DataColumn
            
            Private columnUPDATED_BY As DataColumn
            
            Private columnPASSED As DataColumn
            
            Private columnROW_TYPE As DataColumn
            
            Private columnSIDES As DataColumn
            
            Private columnPAPER_TYPES As DataColumn
            
            Private columnLEVELGUID As DataColumn
            
            Private columnRESOURCE_RQ As DataColumn
            
            Private columnPERSON_RQ As DataColumn
            
            Private columnISMANUAL As DataColumn
            
            Private columnISMETERED As DataColumn
            
            Private columnISCOLOR As DataColumn
            
            Private columnISSCHEDULED As DataColumn
            
            Private columnROLLOVER As DataColumn
            
            Private columnBILLABLE As DataColumn
            
            Private columnBILLED As DataColumn
            
            Private columnISQA As DataColumn
            
            Private columnSMC_SLIDES As DataColumn
            
            Private columnISREQUIRED As DataColumn
            
            Private columnISDLY As DataColumn
            
            ''' <summary>
            ''' These are the typed counterparts of DataTable's RowChanging, RowChanged, RowDeleting
            ''' and RowDeleted. Subscribers receive JOB_TICKET_WORKFLOWRowChangeEventHandler
            ''' arguments instead of the base DataRowChangeEventArgs.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_WORKFLOWRowChanging As JOB_TICKET_WORKFLOWRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_WORKFLOWRowChanged As JOB_TICKET_WORKFLOWRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_WORKFLOWRowDeleting As JOB_TICKET_WORKFLOWRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_WORKFLOWRowDeleted As JOB_TICKET_WORKFLOWRowChangeEventHandler
            
            ''' <summary>
            ''' TableName is set before the columns are built. BeginInit and EndInit bracket
            ''' InitClass so that the table completes its initialization once, after all columns and
            ''' constraints are in place.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub New()
                MyBase.New
                Me.TableName = "JOB_TICKET_WORKFLOW"
                Me.BeginInit
                Me.InitClass
                Me.EndInit
            End Sub
            
            ''' <summary>
            ''' Copies table-level settings from an existing table, but no columns or rows.
            ''' CaseSensitive, Locale and Namespace are copied only when they differ from the source
            ''' table's DataSet; otherwise this table keeps its defaults. table.DataSet is read
            ''' without a check, so the source table must belong to a DataSet or these comparisons
            ''' throw a NullReferenceException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their ToString names. For example, "en-US" on both the
                ' table and the DataSet counts as equal, and Locale is left untouched.
                If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                    Me.Locale = table.Locale
                End If
                If (table.Namespace <> table.DataSet.Namespace) Then
                    Me.Namespace = table.Namespace
                End If
                ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet
                ' holds.
                Me.Prefix = table.Prefix
                Me.MinimumCapacity = table.MinimumCapacity
            End Sub
            
            ''' <summary>
            ''' The base constructor restores the table, including its columns, from the serialized
            ''' data. InitClass is not called here, so the columns are not created a second time.
            ''' InitVars is called instead of InitClass.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' The Column properties return the DataColumn instances held in the fields. Indexing a
            ''' row with one of these objects, as in row(table.IDColumn), reaches the column
            ''' directly without a lookup by name string.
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
            Public ReadOnly Property SCHEDULEDColumn() As DataColumn
                Get
                    Return Me.columnSCHEDULED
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
            Public ReadOnly Property COMPLETEDColumn() As DataColumn
                Get
                    Return Me.columnCOMPLETED
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property COST_CODEColumn() As DataColumn
                Get
                    Return Me.columnCOST_CODE
                End Get
            End Property
            
            ''' <summary>
            ''' UNIT_COST and UNIT_COST_B through UNIT_COST_F are six separate columns, each with
            ''' its own field and property.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COSTColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COST_BColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST_B
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COST_CColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST_C
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COST_DColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST_D
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COST_EColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST_E
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property UNIT_COST_FColumn() As DataColumn
                Get
                    Return Me.columnUNIT_COST_F
                End Get
            End Property
            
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
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property RESOURCEColumn() As DataColumn
                Get
                    Return Me.columnRESOURCE
                End Get
            End Property
            
            ''' <summary>
            ''' START_METER, END_METER and WASTE_METER each return their own column field, following
            ''' the same pattern as the other accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property START_METERColumn() As DataColumn
                Get
                    Return Me.columnSTART_METER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property END_METERColumn() As DataColumn
                Get
                    Return Me.columnEND_METER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property WASTE_METERColumn() As DataColumn
                Get
                    Return Me.columnWASTE_METER
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property PERSONNELColumn() As DataColumn
                Get
                    Return Me.columnPERSONNEL
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property EST_HRSColumn() As DataColumn
                Get
                    Return Me.columnEST_HRS
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property EST_QTYColumn() As DataColumn
                Get
                    Return Me.columnEST_QTY
                End Get
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public ReadOnly Property HOURSColumn() As DataColumn
                Get
                    Return Me.columnHOURS
                End Get
            End Property
            
        End Class
        
    End Class
    
End Namespace
