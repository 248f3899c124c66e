' Defines the schema and the row-level plumbing for two typed tables of the JobTicket DataSet. The
' workflow table builds its columns, key and length limits in InitClass. It creates and removes
' rows as the typed row class and relays each row change and deletion to typed events after the
' base DataTable handles them. GetTypedTableSchema gives XML serialization a schema type: an
' inline schema followed by diffgram data, with the DataSet's own schema registered at most once
' per schema set. The types table adds constructors, typed column accessors, a row count, an
' indexer and its own typed row events.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits System.Data.DataSet
        
        Partial Public Class JOB_TICKET_WORKFLOWDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Builds every column of the workflow table and then applies the key and length rules,
            ''' so it must run before any row is created or any column field is read. The order of
            ''' the Add calls fixes each column's ordinal and its element order in XML. Each column
            ''' maps as an element, so it is written as a child element of the row and not as an
            ''' attribute. Each has no default value, so unset values stay DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' ID is the only column given a key, auto-increment and read-only rule further
                ' down; RGUID is a Guid column but nothing here makes it unique.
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
                ' The date columns are plain DateTime values, with no default and null allowed.
                Me.columnSCHEDULED = New DataColumn("SCHEDULED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSCHEDULED)
                Me.columnSTARTED = New DataColumn("STARTED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSTARTED)
                Me.columnCOMPLETED = New DataColumn("COMPLETED", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOMPLETED)
                Me.columnCOST_CODE = New DataColumn("COST_CODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCOST_CODE)
                ' The unit cost columns are declared the same way as the others; nothing here ties
                ' them together or checks their values.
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
                ' PROCESS_METHOD and SIDES are Int16, so a value above 32767 cannot be stored in
                ' them.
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
                ' The flag columns are Boolean but still allow DBNull, so a row can hold true,
                ' false or no value.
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
                ' The final True makes this unique constraint the table's primary key on ID.
                ' Adding a row whose ID already exists in the table throws a ConstraintException.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' A seed and step of -1 give new rows IDs of -1, -2, -3 and so on, counting down.
                ' These stay in a range apart from any positive IDs loaded into the table, so a
                ' new row and a loaded row do not collide.
                Me.columnID.AutoIncrement = true
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                ' ID must hold a value and cannot be set by hand once the row is in the table. The
                ' auto-increment supplies it, and the key constraint above already enforces
                ' uniqueness.
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                Me.columnID.Unique = true
                ' MaxLength applies only to the string columns. Assigning a longer value throws an
                ' ArgumentException. For example, JOB_SUB_NO is limited to 3, so "12" is accepted
                ' and "1234" is rejected.
                Me.columnSITE.MaxLength = 10
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnSTEP_NO.MaxLength = 5
                Me.columnSTEP_NAME.MaxLength = 50
                Me.columnCOST_CODE.MaxLength = 50
                Me.columnRESOURCE.MaxLength = 50
                Me.columnPERSONNEL.MaxLength = 50
                ' COMMENTS has the largest limit here, 2048 characters; most other text columns
                ' stop at 50.
                Me.columnCOMMENTS.MaxLength = 2048
                Me.columnCREATED_BY.MaxLength = 50
                Me.columnUPDATED_BY.MaxLength = 50
                ' PASSED and ROW_TYPE each hold at most one character.
                Me.columnPASSED.MaxLength = 1
                Me.columnROW_TYPE.MaxLength = 1
                Me.columnPAPER_TYPES.MaxLength = 50
                Me.columnLEVELGUID.MaxLength = 50
            End Sub
            
            ''' <summary>
            ''' Returns a new detached row with the table's columns and defaults, typed as the
            ''' workflow row. The caller must still add it to Rows before it counts toward Count,
            ''' constraints or events.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_WORKFLOWRow() As JOB_TICKET_WORKFLOWRow
                ' The cast cannot fail, because NewRow builds its row through NewRowFromBuilder
                ' below, which returns the typed row class.
                Return CType(Me.NewRow,JOB_TICKET_WORKFLOWRow)
            End Function
            
            ''' <summary>
            ''' The base DataTable calls this whenever it needs a row object, whether from NewRow,
            ''' loading or merging. Every row in this table is therefore a JOB_TICKET_WORKFLOWRow.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(builder As DataRowBuilder) As DataRow
                Return New JOB_TICKET_WORKFLOWRow(builder)
            End Function
            
            ''' <summary>
            ''' Tells the base DataTable which row class this table holds, so that internal row
            ''' arrays are created with the typed class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(JOB_TICKET_WORKFLOWRow)
            End Function
            
            ''' <summary>
            ''' The base handler runs first, so the ordinary DataTable RowChanged event fires before
            ''' the typed event. The typed event passes the same row and DataRowAction, wrapped in
            ''' the typed event arguments.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                ' The cast relies on NewRowFromBuilder, which makes every row in this table the
                ' typed class.
                RaiseEvent JOB_TICKET_WORKFLOWRowChanged(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before a row change is committed. An exception thrown by a handler of either
            ''' event propagates to the code that changed the row.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent JOB_TICKET_WORKFLOWRowChanging(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires after a row has been deleted. The row is in the Deleted state by then, so
            ''' reading its current values through the typed properties fails.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent JOB_TICKET_WORKFLOWRowDeleted(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Fires before the deletion takes effect, while the row's values can still be read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent JOB_TICKET_WORKFLOWRowDeleting(Me, New JOB_TICKET_WORKFLOWRowChangeEvent(CType(e.Row,JOB_TICKET_WORKFLOWRow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Removes the row from the collection outright instead of marking it Deleted. No
            ''' pending deletion is left for a later update to act on. Use row.Delete when the
            ''' removal must be recorded as a change.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_WORKFLOWRow(row As JOB_TICKET_WORKFLOWRow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Named by XmlSchemaProviderAttribute, this supplies the schema for XML serialization
            ''' of the table. The table is described as any XML Schema content followed by at least
            ''' one diffgram element, carrying fixed namespace and tableTypeName attributes. It also
            ''' registers the DataSet's schema in xs unless an identical one is already there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A fresh JobTicket is created only to read its namespace and its serializable
                ' schema; the instance is not kept.
                Dim ds As JobTicket = New JobTicket()
                ' The first wildcard takes the inline schema: zero or more elements from the XML
                ' Schema namespace, validated laxly.
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                any1.MaxOccurs = Decimal.MaxValue
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                ' The second wildcard takes the data itself in diffgram form. MinOccurs 1 means
                ' the data element must be present, and MaxOccurs keeps its default of one.
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' The fixed attribute values let a reader match the XML to this DataSet's
                ' namespace and to this table class.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_WORKFLOWDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' A schema set may already hold a schema for the same target namespace, for
                ' example when several typed tables of this DataSet are described in one set. The
                ' check below compares serialized bytes to avoid adding it twice.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The DataSet schema is serialized once into s1. Each candidate is then
                        ' serialized into s2 and compared against it.
                        dsSchema.Write(s1)
                        ' Only schemas sharing the DataSet schema's target namespace are
                        ' candidates.
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            ' Truncating s2 clears the previous candidate's bytes, so each
                            ' comparison starts from an empty stream.
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different lengths are skipped without a byte comparison.
                            ' For example, a 1200-byte s1 and a 1180-byte s2 go straight to the
                            ' next candidate.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads both streams in step, one byte from each per pass. The
                                ' loop stops when s1 is used up or when a pair of bytes differs.
                                ' The loop body is empty because the reads in the condition do the
                                ' work.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Reaching the end of s1 counts as a match. The type is returned
                                ' without adding the schema again; the Finally block still closes
                                ' both streams.
                                If (s1.Position = s1.Length) Then
                                    Return type
                                End If
                            End If
                            
                        Loop
                    Finally
                        ' The Finally block runs on the early return above as well as after the
                        ' loop, so both memory streams are always closed.
                        If (Not (s1) Is Nothing) Then
                            s1.Close
                        End If
                        If (Not (s2) Is Nothing) Then
                            s2.Close
                        End If
                    End Try
                End If
                ' Reached when no schema with this target namespace exists in xs, or when none of
                ' the candidates matched.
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
            ''' Sets the table name and then builds the columns, with InitClass placed between
            ''' BeginInit and EndInit. The column setup is therefore treated as one initialization
            ''' before the table is used.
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
            ''' Builds an empty table that takes over another table's name, prefix and minimum
            ''' capacity; columns and rows are not copied. CaseSensitive, Locale and Namespace are
            ''' copied only when the source table's value differs from its DataSet's. Otherwise the
            ''' new table keeps following its own DataSet's setting. The source table must belong to
            ''' a DataSet, because table.DataSet is read without a null check.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(table As DataTable)
                MyBase.New
                Me.TableName = table.TableName
                If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                    Me.CaseSensitive = table.CaseSensitive
                End If
                ' Locales are compared by their culture names rather than as objects, so two
                ' instances of the same culture count as equal.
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
            ''' Runs during binary deserialization. The base constructor restores the table from the
            ''' serialization data, so only InitVars runs here and InitClass does not.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Sub New(info As System.Runtime.Serialization.SerializationInfo, context As System.Runtime.Serialization.StreamingContext)
                MyBase.New(info, context)
                Me.InitVars
            End Sub
            
            ''' <summary>
            ''' Each column property returns the stored DataColumn, so callers can address columns
            ''' without string names, for example in row lookups or when building expressions.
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
            ''' Counts every DataRow in the collection, including rows marked Deleted that have not
            ''' yet been accepted. Browsable(False) hides the property from designer property grids.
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
            ''' The default property, so table(i) returns the typed row at position i. An index
            ''' outside 0 to Count - 1 throws from the Rows collection before the cast is reached.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Default Public ReadOnly Property Item(index As Integer) As JOB_TICKET_TYPESRow
                Get
                    ' The cast assumes every row in Rows is a JOB_TICKET_TYPESRow, which holds
                    ' when the table creates its rows as that typed class.
                    Return CType(Me.Rows(index),JOB_TICKET_TYPESRow)
                End Get
            End Property
            
            ''' <summary>
            ''' Typed counterparts of the DataTable row events. Handlers receive the row as a
            ''' JOB_TICKET_TYPESRow rather than as a plain DataRow.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TYPESRowChanging As JOB_TICKET_TYPESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TYPESRowChanged As JOB_TICKET_TYPESRowChangeEventHandler
            
            ''' <summary>
            ''' The Deleting and Deleted events bracket a row deletion in the same way that Changing
            ''' and Changed bracket a change.
            ''' </summary>
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TYPESRowDeleting As JOB_TICKET_TYPESRowChangeEventHandler
            
            <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Event JOB_TICKET_TYPESRowDeleted As JOB_TICKET_TYPESRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
