' Defines part of a typed DataSet for job tickets: the column layout, row factory, row events and
' XML schema hook of the header table, and the constructors and column accessors of the routes
' table. Each table builds its DataColumn objects once and keeps them in fields, and it hands out
' typed rows through the DataTable row-builder path, so NewRow and the typed row constructor must
' agree on the row class. Row change notifications go first through the base DataTable and then
' out as typed events that carry the same row and action. When a table is written as XML, the
' schema provider adds the owning DataSet's schema to the caller's schema set unless a
' byte-identical copy is already there.
Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_HEADERSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Creates every column of the header table in a fixed order, adds each one to the base
        ''' Columns collection, and then sets the key and length rules. The order becomes the column
        ''' ordinal order, so ItemArray values and any code that reads columns by index depend on
        ''' it; inserting a column in the middle shifts every later index. Each column uses the
        ''' Element mapping, so in XML it is written as a child element rather than as an attribute.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' ID is typed Integer; its key and auto-number settings are applied only after all
            ' columns exist.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnSITE = New Global.System.Data.DataColumn("SITE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE)
            Me.columnJOB_NO = New Global.System.Data.DataColumn("JOB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_NO)
            Me.columnJOB_SUB_NO = New Global.System.Data.DataColumn("JOB_SUB_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_SUB_NO)
            Me.columnFIELD = New Global.System.Data.DataColumn("FIELD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD)
            Me.columnPROMPT = New Global.System.Data.DataColumn("PROMPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROMPT)
            Me.columnMETHOD = New Global.System.Data.DataColumn("METHOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMETHOD)
            Me.columnDTYPE = New Global.System.Data.DataColumn("DTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTYPE)
            Me.columnMINLEN = New Global.System.Data.DataColumn("MINLEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMINLEN)
            Me.columnMAXLEN = New Global.System.Data.DataColumn("MAXLEN", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAXLEN)
            ' SORDER, XPOS and YPOS are Short, so a value outside -32768 to 32767, such as 40000,
            ' fails on assignment instead of being stored.
            Me.columnSORDER = New Global.System.Data.DataColumn("SORDER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORDER)
            Me.columnXPOS = New Global.System.Data.DataColumn("XPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXPOS)
            Me.columnYPOS = New Global.System.Data.DataColumn("YPOS", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYPOS)
            Me.columnLISTVALUE = New Global.System.Data.DataColumn("LISTVALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLISTVALUE)
            Me.columnVALIDATE_RULE = New Global.System.Data.DataColumn("VALIDATE_RULE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALIDATE_RULE)
            Me.columnTOOLTIP = New Global.System.Data.DataColumn("TOOLTIP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOOLTIP)
            Me.columnLABEL_WIDTH = New Global.System.Data.DataColumn("LABEL_WIDTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLABEL_WIDTH)
            Me.columnLABEL_HEIGHT = New Global.System.Data.DataColumn("LABEL_HEIGHT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLABEL_HEIGHT)
            Me.columnFIELD_WIDTH = New Global.System.Data.DataColumn("FIELD_WIDTH", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD_WIDTH)
            Me.columnFIELD_HEIGHT = New Global.System.Data.DataColumn("FIELD_HEIGHT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFIELD_HEIGHT)
            ' The six flag columns are Boolean with no default value, so each starts as DBNull in
            ' a new row until it is set.
            Me.columnREQUIRED = New Global.System.Data.DataColumn("REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUIRED)
            Me.columnVALIDATE = New Global.System.Data.DataColumn("VALIDATE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVALIDATE)
            Me.columnINTERNAL_USE = New Global.System.Data.DataColumn("INTERNAL_USE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTERNAL_USE)
            Me.columnCAN_DUPLICATE = New Global.System.Data.DataColumn("CAN_DUPLICATE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAN_DUPLICATE)
            Me.columnISSEARCH = New Global.System.Data.DataColumn("ISSEARCH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSEARCH)
            Me.columnISSET = New Global.System.Data.DataColumn("ISSET", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISSET)
            ' Constraint1 makes ID unique and, through the final True argument, the table's
            ' primary key, so Rows.Find works on ID and adding a second row with an existing ID
            ' raises a ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' Auto-numbering with seed -1 and step -1 gives locally added rows the IDs -1, -2, -3
            ' and so on; three new rows get -1, -2 and -3 in turn. These negative temporary keys
            ' cannot collide with rows loaded with positive IDs.
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            ' ID must always have a value and is read-only, so code cannot overwrite the
            ' auto-numbered key of a row held in the table.
            Me.columnID.AllowDBNull = false
            Me.columnID.ReadOnly = true
            Me.columnID.Unique = true
            ' The length limits apply only to the String columns, and assigning a longer string
            ' raises an ArgumentException; a 10-character SITE is accepted, but 11 characters
            ' fail.
            Me.columnSITE.MaxLength = 10
            Me.columnJOB_NO.MaxLength = 20
            Me.columnJOB_SUB_NO.MaxLength = 3
            Me.columnFIELD.MaxLength = 50
            Me.columnPROMPT.MaxLength = 80
            Me.columnMETHOD.MaxLength = 20
            Me.columnDTYPE.MaxLength = 20
            ' The three free-text columns, LISTVALUE, VALIDATE_RULE and TOOLTIP, allow up to 1024
            ' characters each, far more than the short code columns above.
            Me.columnLISTVALUE.MaxLength = 1024
            Me.columnVALIDATE_RULE.MaxLength = 1024
            Me.columnTOOLTIP.MaxLength = 1024
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. NewRow calls NewRowFromBuilder below, which builds a
        ''' JOB_TICKET_HEADERSRow, so the cast holds. The row carries the table's columns and
        ''' defaults but is not in Rows until it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewJOB_TICKET_HEADERSRow() As JOB_TICKET_HEADERSRow
            Return CType(Me.NewRow,JOB_TICKET_HEADERSRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this for each row it creates, including rows made while loading or
        ''' merging data, so every row in this table is a JOB_TICKET_HEADERSRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New JOB_TICKET_HEADERSRow(builder)
        End Function
        
        ''' <summary>
        ''' Names the row class to the base DataTable so it can create arrays of this row type
        ''' rather than plain DataRow arrays.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(JOB_TICKET_HEADERSRow)
        End Function
        
        ''' <summary>
        ''' Each of the four row handlers lets the base DataTable raise its untyped event first and
        ''' then raises the matching typed event with the same row and DataRowAction. Untyped
        ''' handlers therefore always run before typed ones. The cast of e.Row holds because every
        ''' row here comes from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent JOB_TICKET_HEADERSRowChanged(Me, New JOB_TICKET_HEADERSRowChangeEvent(CType(e.Row,JOB_TICKET_HEADERSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the change is committed, so a typed handler that throws here stops the
        ''' change; the untyped RowChanging handlers have already run by then.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent JOB_TICKET_HEADERSRowChanging(Me, New JOB_TICKET_HEADERSRowChangeEvent(CType(e.Row,JOB_TICKET_HEADERSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs, the row's state has already changed, so a typed handler may no
        ''' longer be able to read its current values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent JOB_TICKET_HEADERSRowDeleted(Me, New JOB_TICKET_HEADERSRowChangeEvent(CType(e.Row,JOB_TICKET_HEADERSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before the row's state changes, so a typed handler can still read the row's current
        ''' values or throw to stop the delete.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent JOB_TICKET_HEADERSRowDeleting(Me, New JOB_TICKET_HEADERSRowChangeEvent(CType(e.Row,JOB_TICKET_HEADERSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once and leaves no Deleted row behind, so
        ''' a later data adapter update sends no delete for it; the row's Delete method is the way
        ''' to record a deletion that must be saved.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveJOB_TICKET_HEADERSRow(ByVal row As JOB_TICKET_HEADERSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named by XmlSchemaProviderAttribute for XML serialization. It returns a
        ''' complex type describing the table element and makes sure the whole DataSet schema is
        ''' present in xs. The returned type is built the same way whether or not the schema is
        ''' added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' type describes the table element as inline schema content from the XML Schema
            ' namespace, followed by the diffgram element that carries the row data.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JobTicket = New JobTicket()
            ' Zero to unbounded schema elements, processed laxly so that elements with no known
            ' declaration are still accepted.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' MinOccurs 1 makes the diffgram part required; MaxOccurs keeps its default of one.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes tie the XML to this DataSet's
            ' namespace and to this table class.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_HEADERSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The whole DataSet schema is what gets registered, not just this table's part, so all
            ' tables of the DataSet share one schema under its target namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Before adding, the set is searched for a schema under the same target namespace
            ' whose serialized bytes equal this one; if one is found, the method returns without
            ' adding. For example, if two tables of the same DataSet are serialized into one set,
            ' the first call adds the schema and the second finds the identical copy and skips the
            ' add.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is emptied before each candidate, so bytes left over from a longer
                        ' earlier schema cannot affect the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only serializations of equal length are compared further; the inner loop
                        ' reads both streams while their bytes agree, and the candidate is
                        ' accepted when s1 has been read to its end. If two 500-byte streams
                        ' differ at byte 200, the loop stops with Position 200, short of 500, and
                        ' the search moves on.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing the streams in Finally releases them on the early Return as well as
                    ' on an exception.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema was found, including when xs holds no schema for
            ' this target namespace at all.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JOB_TICKET_ROUTESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Standalone constructor: names the table, then wraps InitClass in BeginInit and EndInit
        ''' so the column and constraint setup is applied as one initialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOB_TICKET_ROUTES"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies table-level settings from an existing table. Case sensitivity, locale and
        ''' namespace are copied only where the source differs from its own DataSet, so in the usual
        ''' case the new table keeps inheriting them from the DataSet it joins. The source must
        ''' belong to a DataSet, because its DataSet settings are read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names, so two CultureInfo objects for the same
            ' culture count as equal and nothing is copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied, but no columns or rows are copied by
            ' this constructor.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Deserialization constructor: the base restores the table from info, and then InitVars
        ''' runs. InitClass is not called on this path, so the columns come from the serialized data
        ''' rather than being built anew.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each Column property returns the DataColumn held in its field and never looks the column
        ''' up by name, so it is cheap to call and still works if the column's ColumnName is
        ''' changed.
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
        Public ReadOnly Property JOB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOB_SUB_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_SUB_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
            End Get
        End Property
        
        ''' <summary>
        ''' Because these properties return fields directly, any property whose field has not been
        ''' assigned returns Nothing rather than raising an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PARENT_SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_SITE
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
        Public ReadOnly Property MSGIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMSGID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INVOICE_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVOICE_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FINAL_STATUSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFINAL_STATUS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDOR_INVOICE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDOR_INVOICE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VENDED_READYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDED_READY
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
        Public ReadOnly Property COMPLETED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPLETED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CREATED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREATED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UPDATEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUPDATED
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
        Public ReadOnly Property ACCEPTEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCEPTED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ACCEPTED_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACCEPTED_BY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_PASSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_PASSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property QA_BYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQA_BY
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
        Public ReadOnly Property NOT_BILLABLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOT_BILLABLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DEADLINEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEADLINE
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
        Public ReadOnly Property RESOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE
            End Get
        End Property
        
        ''' <summary>
        ''' Count reads Rows.Count, which also counts rows marked Deleted until their changes are
        ''' accepted. Browsable(False) hides the property from property grids and designers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
