' Defines the column layout and row handling of the JOB_TICKET_OPTIONS table inside the JobTicket
' dataset, and begins the JOB_TICKET_WORKFLOW table. InitClass creates the options columns in a
' fixed order, then adds the ID key and the string length limits. Typed rows come from
' NewRowFromBuilder. Each row event is handled first by the base table and then raised again as a
' typed event. GetTypedTableSchema describes the table for XML serialization and adds the dataset
' schema to the caller's schema set only when no byte-identical copy is already there. The
' workflow table keeps one field per column, exposes each through a read-only property, and has
' constructors for a fresh table, a copy of another table's settings, and a table restored from
' serialization data.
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
    Inherits System.Data.DataSet
    Partial Public Class JOB_TICKET_OPTIONSDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates every options column in a fixed order, and only then sets the key and the
        ''' limits. The order of the Columns.Add calls fixes each column's ordinal, so inserting a
        ''' column in the middle shifts the index of every later column for any code that reads
        ''' columns by position.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID starts here as a plain Integer column. Its auto-numbering, key and read-only
            ' settings are applied further down, after all columns exist.
            Me.columnID = New System.Data.DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' RGUID and JOPTGUID hold System.Guid values. No default is set, so a new row leaves
            ' them DBNull until a caller assigns one.
            Me.columnRGUID = New System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            ' Every column is built with MappingType.Element, so in XML output each value is
            ' written as a child element of the row element rather than as an attribute.
            Me.columnSITE = New System.Data.DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            ' SITE, JOB_NO and JOB_SUB_NO are separate strings with no key or constraint across
            ' them, so the table accepts several rows with the same job numbers; only ID is
            ' unique.
            Me.columnJOB_NO = New System.Data.DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnCATEGORY = New System.Data.DataColumn("CATEGORY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCATEGORY)
            ' OPTION carries three extended properties holding names for its table property, its
            ' field and its user-facing column name. They are metadata on the column and do not
            ' change how values are checked or stored.
            Me.columnOPTION = New System.Data.DataColumn("OPTION", GetType(String), Nothing, System.Data.MappingType.Element)
            Me.columnOPTION.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "OPTIONColumn")
            Me.columnOPTION.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnOPTION")
            Me.columnOPTION.ExtendedProperties.Add("Generator_UserColumnName", "OPTION")
            MyBase.Columns.Add(Me.columnOPTION)
            Me.columnMETHOD = New System.Data.DataColumn("METHOD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMETHOD)
            ' MAXLEN is an ordinary Integer data column; it is not applied as a MaxLength to any
            ' column of this table.
            Me.columnMAXLEN = New System.Data.DataColumn("MAXLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAXLEN)
            ' SORDER, XPOS and YPOS are Short, so each accepts only values from -32768 to 32767;
            ' assigning 40000 is rejected when the value is converted to the column type.
            Me.columnSORDER = New System.Data.DataColumn("SORDER", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORDER)
            Me.columnXPOS = New System.Data.DataColumn("XPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXPOS)
            Me.columnYPOS = New System.Data.DataColumn("YPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYPOS)
            ' STEP_NO is stored as a string limited to 5 characters, so sorting on it compares
            ' text: "10" sorts before "9".
            Me.columnSTEP_NO = New System.Data.DataColumn("STEP_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NO)
            Me.columnSTEP_NAME = New System.Data.DataColumn("STEP_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NAME)
            Me.columnSTEP_COST_CODE = New System.Data.DataColumn("STEP_COST_CODE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_COST_CODE)
            ' PROCESS_RATE and UNIT_COST are Decimal, which keeps exact base-ten values such as
            ' 0.15 rather than the binary approximation a Double would store.
            Me.columnPROCESS_RATE = New System.Data.DataColumn("PROCESS_RATE", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCESS_RATE)
            Me.columnPROCESS_METHOD = New System.Data.DataColumn("PROCESS_METHOD", GetType(Short), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCESS_METHOD)
            Me.columnUNIT_COST = New System.Data.DataColumn("UNIT_COST", GetType(Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST)
            Me.columnVALUE = New System.Data.DataColumn("VALUE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALUE)
            Me.columnLISTVALUE = New System.Data.DataColumn("LISTVALUE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLISTVALUE)
            ' The Boolean flags from STEP_ENABLED to ROUTE_LIMITED allow DBNull by default, so
            ' each can be True, False or unset. Readers must check for DBNull before treating a
            ' missing flag as False.
            Me.columnSTEP_ENABLED = New System.Data.DataColumn("STEP_ENABLED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_ENABLED)
            Me.columnINDENT = New System.Data.DataColumn("INDENT", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINDENT)
            Me.columnISCOLOR = New System.Data.DataColumn("ISCOLOR", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISCOLOR)
            Me.columnRESOURCE = New System.Data.DataColumn("RESOURCE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESOURCE)
            Me.columnPERSONNEL = New System.Data.DataColumn("PERSONNEL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONNEL)
            Me.columnMANUAL = New System.Data.DataColumn("MANUAL", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANUAL)
            Me.columnSCHEDULE = New System.Data.DataColumn("SCHEDULE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULE)
            Me.columnMETERED = New System.Data.DataColumn("METERED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMETERED)
            Me.columnMANDITORY = New System.Data.DataColumn("MANDITORY", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANDITORY)
            Me.columnRQ_TIME = New System.Data.DataColumn("RQ_TIME", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRQ_TIME)
            Me.columnSMC_SLIDES = New System.Data.DataColumn("SMC_SLIDES", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMC_SLIDES)
            Me.columnCAN_DUPLICATE = New System.Data.DataColumn("CAN_DUPLICATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAN_DUPLICATE)
            Me.columnROUTE_LIMITED = New System.Data.DataColumn("ROUTE_LIMITED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnROUTE_LIMITED)
            Me.columnJOPTGUID = New System.Data.DataColumn("JOPTGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOPTGUID)
            ' The unique constraint is added only after ID is in Columns, because a constraint on
            ' a column outside the table cannot be added. Its last argument, True, makes ID the
            ' primary key, so Rows.Find can look up rows by ID.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnID}, true))
            ' With seed 1 and the default step of 1, the first three rows added to an empty table
            ' receive IDs 1, 2 and 3.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = 1
            ' AllowDBNull False, ReadOnly and Unique together give each row one fixed, distinct,
            ' non-null ID; an attempt to edit the ID of a row already stored in the table raises
            ' an exception.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' MaxLength is checked when a string is assigned. JOB_SUB_NO allows at most 3
            ' characters, so "01" is accepted while "1234" raises an exception instead of being
            ' truncated.
            Me.columnSITE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnCATEGORY.MaxLength = 20
            Me.columnOPTION.MaxLength = 30
            Me.columnMETHOD.MaxLength = 20
            Me.columnSTEP_NO.MaxLength = 5
            Me.columnSTEP_NAME.MaxLength = 50
            Me.columnSTEP_COST_CODE.MaxLength = 10
            ' VALUE allows 255 characters and LISTVALUE 512. Columns without a MaxLength line,
            ' including every non-string column, have no length limit.
            Me.columnVALUE.MaxLength = 255
            Me.columnLISTVALUE.MaxLength = 512
        End Sub
        
        ''' <summary>
        ''' Returns a new, detached row with this table's columns. The row is not part of Rows until
        ''' the caller adds it, and the cast holds because NewRow builds rows through
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_OPTIONSRow() As JOB_TICKET_OPTIONSRow
            Return CType(Me.NewRow,JOB_TICKET_OPTIONSRow)
        End Function
        
        ''' <summary>
        ''' The base table calls this whenever it needs a row object, both for NewRow and when
        ''' loading data. Every row in this table is therefore a JOB_TICKET_OPTIONSRow, and the
        ''' casts in the event overrides below succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New JOB_TICKET_OPTIONSRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it holds; the base table uses this when it creates
        ''' arrays of rows, for example for Select results.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(JOB_TICKET_OPTIONSRow)
        End Function
        
        ''' <summary>
        ''' Lets the base table raise its own RowChanged first, then raises the typed event with the
        ''' same action. Subscribers to either event see the change after it has been applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JOB_TICKET_OPTIONSRowChanged(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. Base handlers run first, and then handlers of the
        ''' typed RowChanging event can still stop the change by throwing an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOB_TICKET_OPTIONSRowChanging(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs after a row is marked deleted. Reading that row's current column values now fails,
        ''' so handlers must use its row state or its original version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOB_TICKET_OPTIONSRowDeleted(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the deletion takes effect, while the row's current values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JOB_TICKET_OPTIONSRowDeleting(Me, New JOB_TICKET_OPTIONSRowChangeEvent(CType(e.Row,JOB_TICKET_OPTIONSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection outright instead of marking it Deleted, so no
        ''' deletion is left pending for a later AcceptChanges or data-adapter update. Use the row's
        ''' Delete method when the removal must be saved.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJOB_TICKET_OPTIONSRow(ByVal row As JOB_TICKET_OPTIONSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Supplies the XML schema type for this table during serialization. The type's content is
        ''' a run of schema elements plus one diffgram, and the method also makes sure the dataset's
        ''' full schema is present in the given schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A new JobTicket instance supplies the dataset namespace and schema; none of its rows
            ' are used.
            Dim ds As JobTicket = New JobTicket()
            ' The first wildcard accepts any number of elements from the XML Schema namespace,
            ' from zero up to Decimal.MaxValue, which schema writing treats as unbounded. Lax
            ' processing validates them only where a definition is known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one diffgram element, because MaxOccurs keeps
            ' its default of 1. The diffgram records row states as well as values.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Both attributes have fixed values, so a reader can match serialized data back to
            ' this dataset namespace and to the JOB_TICKET_OPTIONSDataTable type.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_OPTIONSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already has schemas for the dataset's target namespace, the loop looks
            ' for one identical to this dataset's schema. If it has none, the schema is added
            ' directly below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' The dataset schema is written once into s1, and each candidate is written
                    ' into s2 for comparison; identical bytes mean the set already holds this
                    ' schema.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write stops bytes from a longer earlier
                        ' candidate from remaining and distorting the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal length are compared byte by byte. For example,
                        ' a 1500-byte schema against a 1480-byte candidate is skipped without
                        ' reading either stream.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because the condition does the work: each
                            ' test reads one byte from both streams, and the loop stops at the
                            ' first unequal pair or when s1 is exhausted. AndAlso checks the end
                            ' of s1 before any read.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When s1 has reached its end, the search ends and the type is
                            ' returned without adding the schema. A difference found before the
                            ' last byte leaves s1 short of its end, and the next candidate is
                            ' tried.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both memory streams on every exit, including the
                    ' early Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the set had no schema for the namespace or no candidate passed the
            ' comparison, so the dataset schema is added to the set before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JOB_TICKET_WORKFLOWDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is returned unchanged by its matching Column property. The fields are
        ''' plain references, so a field that has not been assigned gives Nothing from its property.
        ''' </summary>
        Private columnID As System.Data.DataColumn
        
        Private columnRGUID As System.Data.DataColumn
        
        Private columnSITE As System.Data.DataColumn
        
        Private columnJOB_NO As System.Data.DataColumn
        
        Private columnJOB_SUB_NO As System.Data.DataColumn
        
        Private columnSTEP_NO As System.Data.DataColumn
        
        Private columnSTEP_NAME As System.Data.DataColumn
        
        Private columnSCHEDULED As System.Data.DataColumn
        
        Private columnSTARTED As System.Data.DataColumn
        
        Private columnCOMPLETED As System.Data.DataColumn
        
        Private columnCOST_CODE As System.Data.DataColumn
        
        ''' <summary>
        ''' UNIT_COST and the lettered UNIT_COST_B to UNIT_COST_F are separate columns, each with
        ''' its own property. This class does not derive any one of them from another.
        ''' </summary>
        Private columnUNIT_COST As System.Data.DataColumn
        
        Private columnUNIT_COST_B As System.Data.DataColumn
        
        Private columnUNIT_COST_C As System.Data.DataColumn
        
        Private columnUNIT_COST_D As System.Data.DataColumn
        
        Private columnUNIT_COST_E As System.Data.DataColumn
        
        Private columnUNIT_COST_F As System.Data.DataColumn
        
        Private columnPROCESS_RATE As System.Data.DataColumn
        
        Private columnPROCESS_METHOD As System.Data.DataColumn
        
        Private columnRESOURCE As System.Data.DataColumn
        
        ''' <summary>
        ''' START_METER, END_METER and WASTE_METER are independent columns; nothing in this class
        ''' relates their values to each other.
        ''' </summary>
        Private columnSTART_METER As System.Data.DataColumn
        
        Private columnEND_METER As System.Data.DataColumn
        
        Private columnWASTE_METER As System.Data.DataColumn
        
        Private columnPERSONNEL As System.Data.DataColumn
        
        Private columnEST_HRS As System.Data.DataColumn
        
        Private columnEST_QTY As System.Data.DataColumn
        
        Private columnHOURS As System.Data.DataColumn
        
        Private columnQUANTITY As System.Data.DataColumn
        
        Private columnSLIDE01 As System.Data.DataColumn
        
        Private columnSLIDE02 As System.Data.DataColumn
        
        Private columnSLIDE03 As System.Data.DataColumn
        
        Private columnCOMMENTS As System.Data.DataColumn
        
        Private columnCREATED As System.Data.DataColumn
        
        Private columnCREATED_BY As System.Data.DataColumn
        
        Private columnUPDATED As System.Data.DataColumn
        
        Private columnUPDATED_BY As System.Data.DataColumn
        
        Private columnPASSED As System.Data.DataColumn
        
        Private columnROW_TYPE As System.Data.DataColumn
        
        Private columnSIDES As System.Data.DataColumn
        
        Private columnPAPER_TYPES As System.Data.DataColumn
        
        Private columnLEVELGUID As System.Data.DataColumn
        
        Private columnRESOURCE_RQ As System.Data.DataColumn
        
        Private columnPERSON_RQ As System.Data.DataColumn
        
        Private columnISMANUAL As System.Data.DataColumn
        
        Private columnISMETERED As System.Data.DataColumn
        
        Private columnISCOLOR As System.Data.DataColumn
        
        Private columnISSCHEDULED As System.Data.DataColumn
        
        Private columnROLLOVER As System.Data.DataColumn
        
        Private columnBILLABLE As System.Data.DataColumn
        
        Private columnBILLED As System.Data.DataColumn
        
        Private columnISQA As System.Data.DataColumn
        
        Private columnSMC_SLIDES As System.Data.DataColumn
        
        Private columnISREQUIRED As System.Data.DataColumn
        
        Private columnISDLY As System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty workflow table. The name is set first, then InitClass runs between
        ''' BeginInit and EndInit, so the table is marked as initializing while it is set up and
        ''' completes initialization afterwards.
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
        ''' Copies table-level settings from another table without copying its columns or rows. The
        ''' source table must belong to a DataSet, because table.DataSet is read unconditionally; a
        ''' table with no DataSet raises a NullReferenceException here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value; otherwise they keep following whatever dataset this table
            ' joins. Locales are compared by name, so en-US against en-US copies nothing.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied without comparing them to the dataset.
            ' MinimumCapacity only presizes row storage and puts no upper limit on the number of
            ' rows.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Used when the table is deserialized. The base constructor restores table state from the
        ''' serialization data, and InitVars runs instead of InitClass, so no second set of columns
        ''' is created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties return the stored DataColumn directly, so callers can pass them to
        ''' row indexers and column lookups without spelling column names as strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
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
        Public ReadOnly Property SCHEDULEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSCHEDULED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STARTEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTARTED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMPLETEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMPLETED
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COST_CODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOST_CODE
            End Get
        End Property
        
        ''' <summary>
        ''' Each UNIT_COST property, from the plain one to F, returns a different column object.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COSTColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COST_BColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST_B
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COST_CColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST_C
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COST_DColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST_D
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COST_EColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST_E
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COST_FColumn() As System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST_F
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
        Public ReadOnly Property PROCESS_METHODColumn() As System.Data.DataColumn
            Get
                Return Me.columnPROCESS_METHOD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCEColumn() As System.Data.DataColumn
            Get
                Return Me.columnRESOURCE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property START_METERColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTART_METER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property END_METERColumn() As System.Data.DataColumn
            Get
                Return Me.columnEND_METER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property WASTE_METERColumn() As System.Data.DataColumn
            Get
                Return Me.columnWASTE_METER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PERSONNELColumn() As System.Data.DataColumn
            Get
                Return Me.columnPERSONNEL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EST_HRSColumn() As System.Data.DataColumn
            Get
                Return Me.columnEST_HRS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EST_QTYColumn() As System.Data.DataColumn
            Get
                Return Me.columnEST_QTY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HOURSColumn() As System.Data.DataColumn
            Get
                Return Me.columnHOURS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QUANTITYColumn() As System.Data.DataColumn
            Get
                Return Me.columnQUANTITY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE01Column() As System.Data.DataColumn
            Get
                Return Me.columnSLIDE01
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE02Column() As System.Data.DataColumn
            Get
                Return Me.columnSLIDE02
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SLIDE03Column() As System.Data.DataColumn
            Get
                Return Me.columnSLIDE03
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTSColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATEDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCREATED
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterpart of RowChanging for workflow rows. When it is raised at the base
        ''' RowChanging stage, a handler that throws an exception stops the change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowChanging As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowChanged; at that stage the change is already applied, so
        ''' handlers see the new values.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowChanged As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting; at that stage the row's current values can still be
        ''' read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowDeleting As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted. By then the row's current values can no longer be read;
        ''' only its original version is available, and only if the row had been committed earlier.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_WORKFLOWRowDeleted As JOB_TICKET_WORKFLOWRowChangeEventHandler
        
    End Class
    
End Class
End Namespace
