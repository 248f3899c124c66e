Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_CATEGORIESDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As JobTicket = New JobTicket()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "JOB_TICKET_CATEGORIESDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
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
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class JOB_TICKET_OPTIONSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnJOB_NO As Global.System.Data.DataColumn
        
        Private columnJOB_SUB_NO As Global.System.Data.DataColumn
        
        Private columnCATEGORY As Global.System.Data.DataColumn
        
        Private columnOPTION As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnXPOS As Global.System.Data.DataColumn
        
        Private columnYPOS As Global.System.Data.DataColumn
        
        Private columnSTEP_NO As Global.System.Data.DataColumn
        
        Private columnSTEP_NAME As Global.System.Data.DataColumn
        
        Private columnSTEP_COST_CODE As Global.System.Data.DataColumn
        
        Private columnPROCESS_RATE As Global.System.Data.DataColumn
        
        Private columnPROCESS_METHOD As Global.System.Data.DataColumn
        
        Private columnUNIT_COST As Global.System.Data.DataColumn
        
        Private columnVALUE As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnSTEP_ENABLED As Global.System.Data.DataColumn
        
        Private columnINDENT As Global.System.Data.DataColumn
        
        Private columnISCOLOR As Global.System.Data.DataColumn
        
        Private columnRESOURCE As Global.System.Data.DataColumn
        
        Private columnPERSONNEL As Global.System.Data.DataColumn
        
        Private columnMANUAL As Global.System.Data.DataColumn
        
        Private columnSCHEDULE As Global.System.Data.DataColumn
        
        Private columnMETERED As Global.System.Data.DataColumn
        
        Private columnMANDITORY As Global.System.Data.DataColumn
        
        Private columnRQ_TIME As Global.System.Data.DataColumn
        
        Private columnSMC_SLIDES As Global.System.Data.DataColumn
        
        Private columnCAN_DUPLICATE As Global.System.Data.DataColumn
        
        Private columnROUTE_LIMITED As Global.System.Data.DataColumn
        
        Private columnJOPTGUID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "JOB_TICKET_OPTIONS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SITEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE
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
        Public ReadOnly Property CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MAXLENColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAXLEN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property XPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property YPOSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYPOS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_COST_CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_COST_CODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCESS_RATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCESS_RATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PROCESS_METHODColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPROCESS_METHOD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UNIT_COSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNIT_COST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LISTVALUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLISTVALUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property STEP_ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTEP_ENABLED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INDENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINDENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ISCOLORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnISCOLOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESOURCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESOURCE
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
        Public ReadOnly Property MANUALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANUAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SCHEDULEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSCHEDULE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property METEREDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMETERED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANDITORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANDITORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RQ_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRQ_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SMC_SLIDESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMC_SLIDES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CAN_DUPLICATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCAN_DUPLICATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ROUTE_LIMITEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnROUTE_LIMITED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JOPTGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOPTGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As JOB_TICKET_OPTIONSRow
            Get
                Return CType(Me.Rows(index),JOB_TICKET_OPTIONSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowChanging As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowChanged As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowDeleting As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event JOB_TICKET_OPTIONSRowDeleted As JOB_TICKET_OPTIONSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddJOB_TICKET_OPTIONSRow(ByVal row As JOB_TICKET_OPTIONSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddJOB_TICKET_OPTIONSRow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal SITE As String,  _
                    ByVal JOB_NO As String,  _
                    ByVal JOB_SUB_NO As String,  _
                    ByVal CATEGORY As String,  _
                    ByVal _OPTION As String,  _
                    ByVal METHOD As String,  _
                    ByVal MAXLEN As Integer,  _
                    ByVal SORDER As Short,  _
                    ByVal XPOS As Short,  _
                    ByVal YPOS As Short,  _
                    ByVal STEP_NO As String,  _
                    ByVal STEP_NAME As String,  _
                    ByVal STEP_COST_CODE As String,  _
                    ByVal PROCESS_RATE As Decimal,  _
                    ByVal PROCESS_METHOD As Short,  _
                    ByVal UNIT_COST As Decimal,  _
                    ByVal VALUE As String,  _
                    ByVal LISTVALUE As String,  _
                    ByVal STEP_ENABLED As Boolean,  _
                    ByVal INDENT As Boolean,  _
                    ByVal ISCOLOR As Boolean,  _
                    ByVal RESOURCE As Boolean,  _
                    ByVal PERSONNEL As Boolean,  _
                    ByVal MANUAL As Boolean,  _
                    ByVal SCHEDULE As Boolean,  _
                    ByVal METERED As Boolean,  _
                    ByVal MANDITORY As Boolean,  _
                    ByVal RQ_TIME As Boolean,  _
                    ByVal SMC_SLIDES As Boolean,  _
                    ByVal CAN_DUPLICATE As Boolean,  _
                    ByVal ROUTE_LIMITED As Boolean,  _
                    ByVal JOPTGUID As System.Guid) As JOB_TICKET_OPTIONSRow
            Dim rowJOB_TICKET_OPTIONSRow As JOB_TICKET_OPTIONSRow = CType(Me.NewRow,JOB_TICKET_OPTIONSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RGUID, SITE, JOB_NO, JOB_SUB_NO, CATEGORY, _OPTION, METHOD, MAXLEN, SORDER, XPOS, YPOS, STEP_NO, STEP_NAME, STEP_COST_CODE, PROCESS_RATE, PROCESS_METHOD, UNIT_COST, VALUE, LISTVALUE, STEP_ENABLED, INDENT, ISCOLOR, RESOURCE, PERSONNEL, MANUAL, SCHEDULE, METERED, MANDITORY, RQ_TIME, SMC_SLIDES, CAN_DUPLICATE, ROUTE_LIMITED, JOPTGUID}
            rowJOB_TICKET_OPTIONSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowJOB_TICKET_OPTIONSRow)
            Return rowJOB_TICKET_OPTIONSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As JOB_TICKET_OPTIONSRow
            Return CType(Me.Rows.Find(New Object() {ID}),JOB_TICKET_OPTIONSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As JOB_TICKET_OPTIONSDataTable = CType(MyBase.Clone,JOB_TICKET_OPTIONSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New JOB_TICKET_OPTIONSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnSITE = MyBase.Columns("SITE")
            Me.columnJOB_NO = MyBase.Columns("JOB_NO")
            Me.columnJOB_SUB_NO = MyBase.Columns("JOB_SUB_NO")
            Me.columnCATEGORY = MyBase.Columns("CATEGORY")
            Me.columnOPTION = MyBase.Columns("OPTION")
            Me.columnMETHOD = MyBase.Columns("METHOD")
            Me.columnMAXLEN = MyBase.Columns("MAXLEN")
            Me.columnSORDER = MyBase.Columns("SORDER")
            Me.columnXPOS = MyBase.Columns("XPOS")
            Me.columnYPOS = MyBase.Columns("YPOS")
            Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
            Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
            Me.columnSTEP_COST_CODE = MyBase.Columns("STEP_COST_CODE")
            Me.columnPROCESS_RATE = MyBase.Columns("PROCESS_RATE")
            Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
            Me.columnUNIT_COST = MyBase.Columns("UNIT_COST")
            Me.columnVALUE = MyBase.Columns("VALUE")
            Me.columnLISTVALUE = MyBase.Columns("LISTVALUE")
            Me.columnSTEP_ENABLED = MyBase.Columns("STEP_ENABLED")
            Me.columnINDENT = MyBase.Columns("INDENT")
            Me.columnISCOLOR = MyBase.Columns("ISCOLOR")
            Me.columnRESOURCE = MyBase.Columns("RESOURCE")
            Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
            Me.columnMANUAL = MyBase.Columns("MANUAL")
            Me.columnSCHEDULE = MyBase.Columns("SCHEDULE")
            Me.columnMETERED = MyBase.Columns("METERED")
            Me.columnMANDITORY = MyBase.Columns("MANDITORY")
            Me.columnRQ_TIME = MyBase.Columns("RQ_TIME")
            Me.columnSMC_SLIDES = MyBase.Columns("SMC_SLIDES")
            Me.columnCAN_DUPLICATE = MyBase.Columns("CAN_DUPLICATE")
            Me.columnROUTE_LIMITED = MyBase.Columns("ROUTE_LIMITED")
            Me.columnJOPTGUID = MyBase.Columns("JOPTGUID")
        End Sub
        
    End Class
    
End Class
End Namespace
