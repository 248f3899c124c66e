' Defines part of a typed DataSet. For the headers-with-value table it covers column setup, the
' row factory, typed change events and the XML schema hook; for the main job ticket table it
' declares the column fields and events. InitClass creates every column, key and limit on a new
' table. InitVars reloads the cached column fields by name from the columns already in the base
' collection, so the two methods must list the same names. Each row event override runs the base
' handler first and then raises the matching typed event. GetTypedTableSchema adds the dataset's
' schema to a schema set only when no byte-identical copy is already there.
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
        
        Partial Public Class JOB_TICKET_HEADERS_WITH_VALUEDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Fills each cached column field by looking its name up in MyBase.Columns. The typed
            ''' accessors read these fields, so every column added in InitClass needs a line here
            ''' with exactly the same name. The string indexer returns Nothing for an unknown name,
            ''' so a misspelt name leaves its field Nothing without any error at this point.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Overloads Sub InitVars()
                Me.columnID = MyBase.Columns("ID")
                Me.columnRGUID = MyBase.Columns("RGUID")
                Me.columnSITE = MyBase.Columns("SITE")
                Me.columnJOB_NO = MyBase.Columns("JOB_NO")
                Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
                Me.columnFIELD = MyBase.Columns("FIELD")
                Me.columnPROMPT = MyBase.Columns("PROMPT")
                Me.columnMETHOD = MyBase.Columns("METHOD")
                Me.columnDTYPE = MyBase.Columns("DTYPE")
                Me.columnMINLEN = MyBase.Columns("MINLEN")
                Me.columnMAXLEN = MyBase.Columns("MAXLEN")
                Me.columnSORDER = MyBase.Columns("SORDER")
                Me.columnXPOS = MyBase.Columns("XPOS")
                Me.columnYPOS = MyBase.Columns("YPOS")
                Me.columnLISTVALUE = MyBase.Columns("LISTVALUE")
                Me.columnVALIDATE_RULE = MyBase.Columns("VALIDATE_RULE")
                Me.columnTOOLTIP = MyBase.Columns("TOOLTIP")
                Me.columnLABEL_WIDTH = MyBase.Columns("LABEL_WIDTH")
                Me.columnLABEL_HEIGHT = MyBase.Columns("LABEL_HEIGHT")
                Me.columnFIELD_WIDTH = MyBase.Columns("FIELD_WIDTH")
                Me.columnFIELD_HEIGHT = MyBase.Columns("FIELD_HEIGHT")
                Me.columnREQUIRED = MyBase.Columns("REQUIRED")
                Me.columnVALIDATE = MyBase.Columns("VALIDATE")
                Me.columnINTERNAL_USE = MyBase.Columns("INTERNAL_USE")
                Me.columnCAN_DUPLICATE = MyBase.Columns("CAN_DUPLICATE")
                Me.columnISSEARCH = MyBase.Columns("ISSEARCH")
                Me.columnISSET = MyBase.Columns("ISSET")
                ' VALUE has no length limit and, unlike the other string columns, gets a default
                ' in InitClass.
                Me.columnVALUE = MyBase.Columns("VALUE")
                Me.columnCHARACTER_CASE = MyBase.Columns("CHARACTER_CASE")
            End Sub
            
            ''' <summary>
            ''' Builds the table schema from scratch. The order of the Columns.Add calls fixes each
            ''' column's ordinal position, and InitVars relies on the same names.
            ''' MappingType.Element makes each column serialize as a child XML element of the row
            ''' rather than as an attribute.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Private Sub InitClass()
                ' The ID column is created here, but its key, auto-increment and read-only
                ' settings are applied after all columns exist.
                Me.columnID = New DataColumn("ID", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnID)
                ' RGUID holds a System.Guid, so a value assigned to it must convert to a Guid.
                Me.columnRGUID = New DataColumn("RGUID", GetType(System.Guid), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnRGUID)
                Me.columnSITE = New DataColumn("SITE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSITE)
                Me.columnJOB_NO = New DataColumn("JOB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_NO)
                Me.columnJOB_SUB_NO = New DataColumn("JOB_SUB_NO", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnJOB_SUB_NO)
                Me.columnFIELD = New DataColumn("FIELD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD)
                Me.columnPROMPT = New DataColumn("PROMPT", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnPROMPT)
                Me.columnMETHOD = New DataColumn("METHOD", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMETHOD)
                Me.columnDTYPE = New DataColumn("DTYPE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnDTYPE)
                ' MINLEN and MAXLEN are ordinary integer data columns. They are separate from the
                ' MaxLength limits set on string columns further down.
                Me.columnMINLEN = New DataColumn("MINLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMINLEN)
                Me.columnMAXLEN = New DataColumn("MAXLEN", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnMAXLEN)
                ' SORDER, XPOS and YPOS are Short, so a value outside -32768 to 32767 cannot be
                ' stored in them.
                Me.columnSORDER = New DataColumn("SORDER", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnSORDER)
                Me.columnXPOS = New DataColumn("XPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnXPOS)
                Me.columnYPOS = New DataColumn("YPOS", GetType(Short), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnYPOS)
                Me.columnLISTVALUE = New DataColumn("LISTVALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLISTVALUE)
                Me.columnVALIDATE_RULE = New DataColumn("VALIDATE_RULE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALIDATE_RULE)
                Me.columnTOOLTIP = New DataColumn("TOOLTIP", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnTOOLTIP)
                ' The label and field sizes are plain Integer columns with no range or default set
                ' here.
                Me.columnLABEL_WIDTH = New DataColumn("LABEL_WIDTH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLABEL_WIDTH)
                Me.columnLABEL_HEIGHT = New DataColumn("LABEL_HEIGHT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnLABEL_HEIGHT)
                Me.columnFIELD_WIDTH = New DataColumn("FIELD_WIDTH", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD_WIDTH)
                Me.columnFIELD_HEIGHT = New DataColumn("FIELD_HEIGHT", GetType(Integer), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnFIELD_HEIGHT)
                ' None of the Boolean columns gets a DefaultValue, so in a new row they stay
                ' DBNull until set.
                Me.columnREQUIRED = New DataColumn("REQUIRED", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnREQUIRED)
                Me.columnVALIDATE = New DataColumn("VALIDATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALIDATE)
                Me.columnINTERNAL_USE = New DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnINTERNAL_USE)
                Me.columnCAN_DUPLICATE = New DataColumn("CAN_DUPLICATE", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCAN_DUPLICATE)
                Me.columnISSEARCH = New DataColumn("ISSEARCH", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSEARCH)
                Me.columnISSET = New DataColumn("ISSET", GetType(Boolean), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnISSET)
                ' VALUE is declared here as a string; its empty-string default is applied at the
                ' end of this method.
                Me.columnVALUE = New DataColumn("VALUE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnVALUE)
                Me.columnCHARACTER_CASE = New DataColumn("CHARACTER_CASE", GetType(String), Nothing, System.Data.MappingType.Element)
                MyBase.Columns.Add(Me.columnCHARACTER_CASE)
                ' Passing True as the last argument makes this unique constraint the table's
                ' primary key. That lets Rows.Find look rows up by ID and rejects a second row
                ' with the same ID.
                Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, true))
                ' New rows get IDs from the auto-increment counter instead of from the caller.
                Me.columnID.AutoIncrement = true
                ' The seed and step are both -1, so three rows added in a row get IDs -1, -2 and
                ' -3. Generated IDs therefore stay negative and differ from any non-negative ID
                ' already loaded.
                Me.columnID.AutoIncrementSeed = -1
                Me.columnID.AutoIncrementStep = -1
                ' ID can never be DBNull. Once a row is in the table, ReadOnly makes any later
                ' assignment to ID throw.
                Me.columnID.AllowDBNull = false
                Me.columnID.ReadOnly = true
                ' Unique repeats the guarantee already given by Constraint1 on the same single
                ' column.
                Me.columnID.Unique = true
                ' The MaxLength values are checked when a value is set. For example, an
                ' 11-character SITE or a 4-character JOB_SUB_NO is rejected with an exception.
                Me.columnSITE.MaxLength = 10
                Me.columnJOB_NO.MaxLength = 20
                Me.columnJOB_SUB_NO.MaxLength = 3
                Me.columnFIELD.MaxLength = 50
                Me.columnPROMPT.MaxLength = 80
                Me.columnMETHOD.MaxLength = 20
                Me.columnDTYPE.MaxLength = 20
                ' LISTVALUE, VALIDATE_RULE and TOOLTIP each allow up to 1024 characters.
                Me.columnLISTVALUE.MaxLength = 1024
                Me.columnVALIDATE_RULE.MaxLength = 1024
                Me.columnTOOLTIP.MaxLength = 1024
                ' New rows start with VALUE set to an empty string instead of DBNull, so reading
                ' VALUE on a fresh row returns a string. Every other string column here still
                ' starts as DBNull.
                Me.columnVALUE.DefaultValue = CType("",String)
            End Sub
            
            ''' <summary>
            ''' The base NewRow builds the row through NewRowFromBuilder, which is why this cast
            ''' always succeeds. The row stays detached, with no ID assigned, until it is added to
            ''' Rows.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function NewJOB_TICKET_HEADERS_WITH_VALUERow() As JOB_TICKET_HEADERS_WITH_VALUERow
                Return CType(Me.NewRow,JOB_TICKET_HEADERS_WITH_VALUERow)
            End Function
            
            ''' <summary>
            ''' The DataTable calls this factory for every row it creates, including rows made while
            ''' loading data. Every row in this table is therefore the typed row class.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
                Return New JOB_TICKET_HEADERS_WITH_VALUERow(builder)
            End Function
            
            ''' <summary>
            ''' Reports the typed row class to the base DataTable as the row type for this table.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Function GetRowType() As System.Type
                Return GetType(JOB_TICKET_HEADERS_WITH_VALUERow)
            End Function
            
            ''' <summary>
            ''' The base call runs first, so handlers on the untyped RowChanged event see the change
            ''' before the typed event fires. The cast is valid because every row comes from
            ''' NewRowFromBuilder.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanged(e)
                RaiseEvent JOB_TICKET_HEADERS_WITH_VALUERowChanged(Me, New JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent(CType(e.Row,JOB_TICKET_HEADERS_WITH_VALUERow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Runs before a change is committed. A handler that throws from RowChanging stops the
            ''' change, which applies to both the base event and the typed event raised after it.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowChanging(e)
                RaiseEvent JOB_TICKET_HEADERS_WITH_VALUERowChanging(Me, New JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent(CType(e.Row,JOB_TICKET_HEADERS_WITH_VALUERow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raises the typed deleted event after the base handler. At this point the row's state
            ''' is Deleted, so its current values can no longer be read through the normal
            ''' accessors.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleted(e)
                RaiseEvent JOB_TICKET_HEADERS_WITH_VALUERowDeleted(Me, New JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent(CType(e.Row,JOB_TICKET_HEADERS_WITH_VALUERow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Raises the typed deleting event while the row still has its values, after the base
            ''' handler has run.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
                MyBase.OnRowDeleting(e)
                RaiseEvent JOB_TICKET_HEADERS_WITH_VALUERowDeleting(Me, New JOB_TICKET_HEADERS_WITH_VALUERowChangeEvent(CType(e.Row,JOB_TICKET_HEADERS_WITH_VALUERow), e.Action))
            End Sub
            
            ''' <summary>
            ''' Rows.Remove takes the row out of the collection entirely rather than marking it
            ''' Deleted, so no pending deletion is left behind for a later update. Call Delete on
            ''' the row instead when the deletion must be tracked.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub RemoveJOB_TICKET_HEADERS_WITH_VALUERow(ByVal row As JOB_TICKET_HEADERS_WITH_VALUERow)
                Me.Rows.Remove(row)
            End Sub
            
            ''' <summary>
            ''' Serves as the XmlSchemaProvider hook for the table type. It returns a complex type
            ''' whose sequence allows any number of elements from the XML Schema namespace, followed
            ''' by one element from the diffgram namespace. It also adds two fixed attributes that
            ''' name the dataset namespace and this table type. As a side effect, the dataset schema
            ''' is added to xs unless an identical schema is already present there.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
                Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
                Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
                ' A throwaway JobTicket instance is created only to read its Namespace and its
                ' serializable schema.
                Dim ds As JobTicket = New JobTicket()
                Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any1.Namespace = "http://www.w3.org/2001/XMLSchema"
                any1.MinOccurs = New Decimal(0)
                ' Decimal.MaxValue is how an unbounded maxOccurs is expressed for the inline
                ' schema elements.
                any1.MaxOccurs = Decimal.MaxValue
                ' With Lax processing, elements are validated only when a matching schema is
                ' available and are otherwise accepted unchecked.
                any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any1)
                Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
                any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
                ' The diffgram element must appear exactly once, because MaxOccurs keeps its
                ' default of 1.
                any2.MinOccurs = New Decimal(1)
                any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
                sequence.Items.Add(any2)
                Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute1.Name = "namespace"
                ' Fixed attribute values tie the generated type to this dataset's namespace and to
                ' this table's type name.
                attribute1.FixedValue = ds.Namespace
                type.Attributes.Add(attribute1)
                Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
                attribute2.Name = "tableTypeName"
                attribute2.FixedValue = "JOB_TICKET_HEADERS_WITH_VALUEDataTable"
                type.Attributes.Add(attribute2)
                type.Particle = sequence
                ' Everything below decides whether this schema still has to be added to xs.
                Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
                ' Byte comparison is needed only when xs already holds at least one schema with
                ' the same target namespace. Otherwise the schema is added directly.
                If xs.Contains(dsSchema.TargetNamespace) Then
                    Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                    Try 
                        Dim schema As System.Xml.Schema.XmlSchema = Nothing
                        ' The dataset schema is written once into s1. Each candidate schema is
                        ' then written into s2, which is emptied with SetLength(0) before each
                        ' write so that earlier bytes do not remain.
                        dsSchema.Write(s1)
                        Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                        Do While schemas.MoveNext
                            schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                            s2.SetLength(0)
                            schema.Write(s2)
                            ' Streams of different length cannot match, so only candidates of
                            ' equal length are compared byte by byte.
                            If (s1.Length = s2.Length) Then
                                s1.Position = 0
                                s2.Position = 0
                                
                                ' Reads one byte from each stream per pass and stops at the first
                                ' unequal pair or when s1 has been read to its end.
                                Do While ((s1.Position <> s1.Length)  _
                                            AndAlso (s1.ReadByte = s2.ReadByte))
                                    
                                    
                                Loop
                                ' Having reached the end of s1 counts as a match, so the type is
                                ' returned without adding a second copy of the schema to xs.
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
                ' Reached when the namespace is new to xs or when no candidate matched, so the
                ' dataset schema is registered exactly here.
                xs.Add(dsSchema)
                Return type
            End Function
        End Class
        
        '''<summary>
        '''Represents the strongly named DataTable class.
        '''</summary>
        <System.Serializable(),  _
         System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
        Partial Public Class JOB_TICKET_MAINDataTable
            Inherits DataTable
            Implements System.Collections.IEnumerable
            
            ''' <summary>
            ''' Each field caches one DataColumn of the main job ticket table for the typed
            ''' accessors. This part only declares them and assigns none, so each stays Nothing
            ''' until some code sets it.
            ''' </summary>
            Private columnROUTEGUID As DataColumn
            
            Private columnJOBGUID As DataColumn
            
            Private columnJINFOGUID As DataColumn
            
            Private columnJTYPESRGUID As DataColumn
            
            Private columnJOB_NO As DataColumn
            
            Private columnJOB_SUB_NO As DataColumn
            
            Private columnSITE As DataColumn
            
            Private columnPARENT_SITE As DataColumn
            
            Private columnPRJGUID As DataColumn
            
            Private columnMSGID As DataColumn
            
            Private columnINVOICED As DataColumn
            
            Private columnINVOICE_NO As DataColumn
            
            Private columnINVOICE_AMT As DataColumn
            
            Private columnSTATUS As DataColumn
            
            Private columnFINAL_STATUS As DataColumn
            
            Private columnVENDOR_INVOICE_NO As DataColumn
            
            Private columnVENDED_TO As DataColumn
            
            Private columnVENDED_COST As DataColumn
            
            Private columnVENDED_READY As DataColumn
            
            Private columnSCHEDULED As DataColumn
            
            Private columnSTARTED As DataColumn
            
            Private columnCOMPLETED As DataColumn
            
            Private columnCOMPLETED_BY As DataColumn
            
            Private columnCREATED As DataColumn
            
            Private columnCREATED_BY As DataColumn
            
            Private columnUPDATED As DataColumn
            
            Private columnUPDATED_BY As DataColumn
            
            Private columnACCEPTED As DataColumn
            
            Private columnACCEPTED_BY As DataColumn
            
            Private columnQA_DATE As DataColumn
            
            Private columnQA_PASSED As DataColumn
            
            Private columnQA_BY As DataColumn
            
            Private columnBILLABLE As DataColumn
            
            Private columnBILLED As DataColumn
            
            Private columnNOT_BILLABLE As DataColumn
            
            Private columnROUTED As DataColumn
            
            Private columnJOB_TYPE As DataColumn
            
            Private columnORIG_JOB_NO As DataColumn
            
            Private columnJOB_TITLE As DataColumn
            
            Private columnDEPARTMENT As DataColumn
            
            Private columnREQUESTED_DATE As DataColumn
            
            Private columnREQUESTED_TIME As DataColumn
            
            Private columnREQUESTED_BY As DataColumn
            
            Private columnORIG_DUE_DATE As DataColumn
            
            Private columnORIG_DUE_TIME As DataColumn
            
            Private columnDUE_DATE As DataColumn
            
            Private columnDUE_TIME As DataColumn
            
            Private columnNO_SETS As DataColumn
            
            Private columnNO_ORIGINALS As DataColumn
            
            Private columnQUANTITY As DataColumn
            
            Private columnCUSTOMER As DataColumn
            
            Private columnCLIENT As DataColumn
            
            Private columnPSJOBNO As DataColumn
            
            Private columnMATTER As DataColumn
            
            Private columnSHIP_TRACKING_NO As DataColumn
            
            Private columnSHIP_VIA As DataColumn
            
            Private columnSHIP_COST As DataColumn
            
            Private columnSHIPPED As DataColumn
            
            ''' <summary>
            ''' NQUEUE and NQ_METER_CNT are separate columns with their own fields.
            ''' </summary>
            Private columnNQUEUE As DataColumn
            
            Private columnNQ_METER_CNT As DataColumn
            
            Private columnACCT_EXEC As DataColumn
            
            Private columnGRADE As DataColumn
            
            Private columnLAST_STEP As DataColumn
            
            Private columnOWNER As DataColumn
            
            Private columnINSTRUCTIONS As DataColumn
            
            Private columnAPPROVED_BY As DataColumn
            
            Private columnCONTACT As DataColumn
            
            Private columnPHONE As DataColumn
            
            Private columnPHONE_EXT As DataColumn
            
            Private columnEMAIL As DataColumn
            
            Private columnFILEPATH As DataColumn
            
            Private columnPERSONNEL As DataColumn
            
            Private columnRESOURCE As DataColumn
            
            Private columnCOMMENTS As DataColumn
            
            Private columnSETUP_TIME As DataColumn
            
            Private columnCLEANUP_TIME As DataColumn
            
            Private columnPPM As DataColumn
            
            Private columnCPP As DataColumn
            
            Private columnPLU As DataColumn
            
            Private columnRATE As DataColumn
            
            Private columnSHIFT As DataColumn
            
            Private columnSTART_METER As DataColumn
            
            Private columnEND_METER As DataColumn
            
            Private columnWASTE_METER As DataColumn
            
            Private columnESTIMATED_HOURS As DataColumn
            
            Private columnORIG_ESTIMATED_HOURS As DataColumn
            
            Private columnBATES_NO1 As DataColumn
            
            Private columnBATES_NO2 As DataColumn
            
            ''' <summary>
            ''' DEPT001, DPT001 and DPT002 are three distinct columns, and GRP001 and GRP002 are two
            ''' more. Keep their fields apart when adding or removing columns.
            ''' </summary>
            Private columnDEPT001 As DataColumn
            
            Private columnDPT001 As DataColumn
            
            Private columnGRP001 As DataColumn
            
            Private columnDPT002 As DataColumn
            
            Private columnGRP002 As DataColumn
            
            Private columnCOUNTRY As DataColumn
            
            Private columnCLOSED As DataColumn
            
            Private columnVAT_RATE As DataColumn
            
            Private columnNON_PRODUCTION As DataColumn
            
            Private columnVOUCHER As DataColumn
            
            Private columnSHIPPING_CHARGE As DataColumn
            
            Private columnSEND_EMAIL As DataColumn
            
            Private columnTRACK_WORKFLOW As DataColumn
            
            Private columnBOSS As DataColumn
            
            Private columnVENDED As DataColumn
            
            Private columnRUSH As DataColumn
            
            Private columnNOTIFY As DataColumn
            
            Private columnOLIVER As DataColumn
            
            ''' <summary>
            ''' Visual Basic identifiers ignore case, so a new field whose name differs from an
            ''' existing one only in letter case would clash with it. Here columnbnQUEUE differs
            ''' from columnNQUEUE by an extra letter, so the two do not clash.
            ''' </summary>
            Private columnbnQUEUE As DataColumn
            
            Private columnPRIORITY As DataColumn
            
            Private columnDELIVER As DataColumn
            
            Private columnBLN01 As DataColumn
            
            Private columnBLN02 As DataColumn
            
            Private columnBLN03 As DataColumn
            
            Private columnBLN04 As DataColumn
            
            Private columnBLN05 As DataColumn
            
            Private columnREVISED As DataColumn
            
            Private columnVAT As DataColumn
            
            Private columnAUDIT_DATE As DataColumn
            
            Private columnROUTE_LIMITED As DataColumn
            
            Private columnISRESERVATION As DataColumn
            
            Private columnACCEPTED_DATE As DataColumn
            
            Private columnTIMEKEEPER As DataColumn
            
            Private columnDELIVER_TO As DataColumn
            
            Private columnROOM As DataColumn
            
            Private columnFLOOR As DataColumn
            
            Private columnLOCATION As DataColumn
            
            Private columnMAILCODE As DataColumn
            
            Private columnNO_BOXES As DataColumn
            
            Private columnPO_NUM As DataColumn
            
            Private columnADDRESS As DataColumn
            
            Private columnADDRESS2 As DataColumn
            
            Private columnCITY As DataColumn
            
            Private columnSTATE As DataColumn
            
            Private columnZIP As DataColumn
            
            ''' <summary>
            ''' CONTACT_PHONE and CONTACT_PHONE_EXT are separate columns from PHONE and PHONE_EXT
            ''' declared earlier.
            ''' </summary>
            Private columnCONTACT_PHONE As DataColumn
            
            Private columnCONTACT_PHONE_EXT As DataColumn
            
            Private columnWEEKEND As DataColumn
            
            Private columnDELIVER_COMPANY As DataColumn
            
            Private columnDELIVER_ADDRESS01 As DataColumn
            
            Private columnDELIVER_ADDRESS02 As DataColumn
            
            Private columnDELIVER_CITY As DataColumn
            
            Private columnDELIVER_STATE As DataColumn
            
            Private columnDELIVER_ZIP As DataColumn
            
            Private columnDELIVER_LOCATION As DataColumn
            
            Private columnDELIVER_PHONE As DataColumn
            
            Private columnSHIP_TO As DataColumn
            
            Private columnSHIP_COMPANY As DataColumn
            
            Private columnSHIP_ADDRESS01 As DataColumn
            
            Private columnSHIP_ADDRESS02 As DataColumn
            
            Private columnSHIP_CITY As DataColumn
            
            Private columnSHIP_STATE As DataColumn
            
            Private columnSHIP_ZIP As DataColumn
            
            Private columnSHIP_LOCATION As DataColumn
            
            Private columnSHIP_PHONE As DataColumn
            
            Private columnDOCUMENT_NO As DataColumn
            
            Private columnJOB_GROUP As DataColumn
            
            Private columnTEXT01 As DataColumn
            
            Private columnTEXT02 As DataColumn
            
            Private columnTEXT03 As DataColumn
            
            Private columnTEXT04 As DataColumn
            
            Private columnTEXT05 As DataColumn
            
            Private columnTEXT06 As DataColumn
            
            Private columnTEXT07 As DataColumn
            
            Private columnTEXT08 As DataColumn
            
            Private columnTEXT09 As DataColumn
            
            Private columnTEXT10 As DataColumn
            
            ''' <summary>
            ''' The EML, CAI, PHN and ALT fields repeat as numbered groups 01 to 07. Adding an
            ''' eighth group means adding four fields together.
            ''' </summary>
            Private columnEML01 As DataColumn
            
            Private columnCAI01 As DataColumn
            
            Private columnPHN01 As DataColumn
            
            Private columnALT01 As DataColumn
            
            Private columnEML02 As DataColumn
            
            Private columnCAI02 As DataColumn
            
            Private columnPHN02 As DataColumn
            
            Private columnALT02 As DataColumn
            
            Private columnEML03 As DataColumn
            
            Private columnCAI03 As DataColumn
            
            Private columnPHN03 As DataColumn
            
            Private columnALT03 As DataColumn
            
            Private columnEML04 As DataColumn
            
            Private columnCAI04 As DataColumn
            
            Private columnPHN04 As DataColumn
            
            Private columnALT04 As DataColumn
            
            Private columnEML05 As DataColumn
            
            Private columnCAI05 As DataColumn
            
            Private columnPHN05 As DataColumn
            
            Private columnALT05 As DataColumn
            
            Private columnEML06 As DataColumn
            
            Private columnCAI06 As DataColumn
            
            Private columnPHN06 As DataColumn
            
            Private columnALT06 As DataColumn
            
            Private columnEML07 As DataColumn
            
            Private columnCAI07 As DataColumn
            
            Private columnPHN07 As DataColumn
            
            Private columnALT07 As DataColumn
            
            Private columnAUTHOR As DataColumn
            
            Private columnDEL_METHOD_01 As DataColumn
            
            Private columnDEL_METHOD_02 As DataColumn
            
            Private columnRECIPIENT As DataColumn
            
            Private columnRECIPIENT_PHONE As DataColumn
            
            Private columnRECIPIENT_FAX As DataColumn
            
            Private columnRECIPIENT_ROOM As DataColumn
            
            Private columnSENDER As DataColumn
            
            Private columnSENDER_PHONE As DataColumn
            
            Private columnSENDER_ALT_PHONE As DataColumn
            
            Private columnSENDER_ROOM As DataColumn
            
            Private columnITEM_FROM As DataColumn
            
            Private columnBILLING_NO As DataColumn
            
            Private columnMANIFEST As DataColumn
            
            Private columnSHIPPED_VIA As DataColumn
            
            Private columnPACKAGE As DataColumn
            
            Private columnDISTRIBUTE_TO As DataColumn
            
            Private columnFILING As DataColumn
            
            Private columnCALL_WHEN_READY As DataColumn
            
            Private columnDOWNTIME As DataColumn
            
            Private columnTECHINCIAN As DataColumn
            
            Private columnCONFIRMATION As DataColumn
            
            Private columnTITLE As DataColumn
            
            Private columnVOLUME As DataColumn
            
            Private columnSPEED As DataColumn
            
            Private columnREQUESTOR_NAME As DataColumn
            
            Private columnBUILDING As DataColumn
            
            Private columnFROM_FLOOR As DataColumn
            
            Private columnCOMPANY As DataColumn
            
            Private columnATTENTION As DataColumn
            
            ''' <summary>
            ''' USRDATE01 to USRDATE05 and BIT01 to BIT10 are numbered series; each number is its
            ''' own column.
            ''' </summary>
            Private columnUSRDATE01 As DataColumn
            
            Private columnUSRDATE02 As DataColumn
            
            Private columnUSRDATE03 As DataColumn
            
            Private columnUSRDATE04 As DataColumn
            
            Private columnUSRDATE05 As DataColumn
            
            Private columnBIT01 As DataColumn
            
            Private columnBIT02 As DataColumn
            
            Private columnBIT03 As DataColumn
            
            Private columnBIT04 As DataColumn
            
            Private columnBIT05 As DataColumn
            
            Private columnBIT06 As DataColumn
            
            Private columnBIT07 As DataColumn
            
            Private columnBIT08 As DataColumn
            
            Private columnBIT09 As DataColumn
            
            Private columnBIT10 As DataColumn
            
            Private columnDEADLINE As DataColumn
            
            Private columnDISPLAY_CODE As DataColumn
            
            Private columnDESCRIPTION As DataColumn
            
            Private columnTYPE_TITLE As DataColumn
            
            Private columnENABLED As DataColumn
            
            Private columnAUTOCLOSE As DataColumn
            
            Private columnNO_DOUBLE_DIP As DataColumn
            
            Private columnSLA_DATE As DataColumn
            
            Private columnQCSCORE As DataColumn
            
            Private columnFBSCORE As DataColumn
            
            ''' <summary>
            ''' Handlers for these events receive a JOB_TICKET_MAINRowChangeEventHandler argument
            ''' carrying the affected row and the action. The Changing and Deleting events are meant
            ''' to fire before the change is committed, and Changed and Deleted after it.
            ''' </summary>
            Public Event JOB_TICKET_MAINRowChanging As JOB_TICKET_MAINRowChangeEventHandler
            
            Public Event JOB_TICKET_MAINRowChanged As JOB_TICKET_MAINRowChangeEventHandler
            
            Public Event JOB_TICKET_MAINRowDeleting As JOB_TICKET_MAINRowChangeEventHandler
            
            Public Event JOB_TICKET_MAINRowDeleted As JOB_TICKET_MAINRowChangeEventHandler
            
        End Class
        
    End Class
    
End Namespace
