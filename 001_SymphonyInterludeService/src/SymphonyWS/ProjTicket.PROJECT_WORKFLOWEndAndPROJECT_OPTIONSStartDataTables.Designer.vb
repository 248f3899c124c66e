Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class ProjTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROJECT_WORKFLOWDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPROJECT_WORKFLOWRow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal PRJGUID As System.Guid,  _
                    ByVal STEP_NO As String,  _
                    ByVal STEP_NAME As String,  _
                    ByVal SCHEDULED As Date,  _
                    ByVal STARTED As Date,  _
                    ByVal COMPLETED As Date,  _
                    ByVal COST_CODE As String,  _
                    ByVal UNIT_COST As Decimal,  _
                    ByVal PERSONNEL As String,  _
                    ByVal EST_HRS As Decimal,  _
                    ByVal EST_QTY As Decimal,  _
                    ByVal HOURS As Decimal,  _
                    ByVal QUANTITY As Decimal,  _
                    ByVal PROCESS_METHOD As String,  _
                    ByVal COMMENTS As String,  _
                    ByVal UPDATED As Date,  _
                    ByVal UPDATED_BY As String,  _
                    ByVal PASSED As String,  _
                    ByVal LEVELGUID As String,  _
                    ByVal ENABLED As Boolean,  _
                    ByVal REQUIRED As Boolean,  _
                    ByVal ISQA As Boolean,  _
                    ByVal ISDLY As Boolean,  _
                    ByVal BILLABLE As Boolean,  _
                    ByVal BILLED As Boolean,  _
                    ByVal RQ_TIME As Boolean) As PROJECT_WORKFLOWRow
            Dim rowPROJECT_WORKFLOWRow As PROJECT_WORKFLOWRow = CType(Me.NewRow,PROJECT_WORKFLOWRow)
            Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, STEP_NO, STEP_NAME, SCHEDULED, STARTED, COMPLETED, COST_CODE, UNIT_COST, PERSONNEL, EST_HRS, EST_QTY, HOURS, QUANTITY, PROCESS_METHOD, COMMENTS, UPDATED, UPDATED_BY, PASSED, LEVELGUID, ENABLED, REQUIRED, ISQA, ISDLY, BILLABLE, BILLED, RQ_TIME}
            rowPROJECT_WORKFLOWRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROJECT_WORKFLOWRow)
            Return rowPROJECT_WORKFLOWRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECT_WORKFLOWRow
            Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECT_WORKFLOWRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECT_WORKFLOWDataTable = CType(MyBase.Clone,PROJECT_WORKFLOWDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECT_WORKFLOWDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnPRJGUID = MyBase.Columns("PRJGUID")
            Me.columnSTEP_NO = MyBase.Columns("STEP_NO")
            Me.columnSTEP_NAME = MyBase.Columns("STEP_NAME")
            Me.columnSCHEDULED = MyBase.Columns("SCHEDULED")
            Me.columnSTARTED = MyBase.Columns("STARTED")
            Me.columnCOMPLETED = MyBase.Columns("COMPLETED")
            Me.columnCOST_CODE = MyBase.Columns("COST_CODE")
            Me.columnUNIT_COST = MyBase.Columns("UNIT_COST")
            Me.columnPERSONNEL = MyBase.Columns("PERSONNEL")
            Me.columnEST_HRS = MyBase.Columns("EST_HRS")
            Me.columnEST_QTY = MyBase.Columns("EST_QTY")
            Me.columnHOURS = MyBase.Columns("HOURS")
            Me.columnQUANTITY = MyBase.Columns("QUANTITY")
            Me.columnPROCESS_METHOD = MyBase.Columns("PROCESS_METHOD")
            Me.columnCOMMENTS = MyBase.Columns("COMMENTS")
            Me.columnUPDATED = MyBase.Columns("UPDATED")
            Me.columnUPDATED_BY = MyBase.Columns("UPDATED_BY")
            Me.columnPASSED = MyBase.Columns("PASSED")
            Me.columnLEVELGUID = MyBase.Columns("LEVELGUID")
            Me.columnENABLED = MyBase.Columns("ENABLED")
            Me.columnREQUIRED = MyBase.Columns("REQUIRED")
            Me.columnISQA = MyBase.Columns("ISQA")
            Me.columnISDLY = MyBase.Columns("ISDLY")
            Me.columnBILLABLE = MyBase.Columns("BILLABLE")
            Me.columnBILLED = MyBase.Columns("BILLED")
            Me.columnRQ_TIME = MyBase.Columns("RQ_TIME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnPRJGUID = New Global.System.Data.DataColumn("PRJGUID", GetType(System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRJGUID)
            Me.columnSTEP_NO = New Global.System.Data.DataColumn("STEP_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NO)
            Me.columnSTEP_NAME = New Global.System.Data.DataColumn("STEP_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTEP_NAME)
            Me.columnSCHEDULED = New Global.System.Data.DataColumn("SCHEDULED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSCHEDULED)
            Me.columnSTARTED = New Global.System.Data.DataColumn("STARTED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTARTED)
            Me.columnCOMPLETED = New Global.System.Data.DataColumn("COMPLETED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPLETED)
            Me.columnCOST_CODE = New Global.System.Data.DataColumn("COST_CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOST_CODE)
            Me.columnUNIT_COST = New Global.System.Data.DataColumn("UNIT_COST", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNIT_COST)
            Me.columnPERSONNEL = New Global.System.Data.DataColumn("PERSONNEL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPERSONNEL)
            Me.columnEST_HRS = New Global.System.Data.DataColumn("EST_HRS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_HRS)
            Me.columnEST_QTY = New Global.System.Data.DataColumn("EST_QTY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEST_QTY)
            Me.columnHOURS = New Global.System.Data.DataColumn("HOURS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOURS)
            Me.columnQUANTITY = New Global.System.Data.DataColumn("QUANTITY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUANTITY)
            Me.columnPROCESS_METHOD = New Global.System.Data.DataColumn("PROCESS_METHOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCESS_METHOD)
            Me.columnCOMMENTS = New Global.System.Data.DataColumn("COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS)
            Me.columnUPDATED = New Global.System.Data.DataColumn("UPDATED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED)
            Me.columnUPDATED_BY = New Global.System.Data.DataColumn("UPDATED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUPDATED_BY)
            Me.columnPASSED = New Global.System.Data.DataColumn("PASSED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSED)
            Me.columnLEVELGUID = New Global.System.Data.DataColumn("LEVELGUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLEVELGUID)
            Me.columnENABLED = New Global.System.Data.DataColumn("ENABLED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnENABLED)
            Me.columnREQUIRED = New Global.System.Data.DataColumn("REQUIRED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUIRED)
            Me.columnISQA = New Global.System.Data.DataColumn("ISQA", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISQA)
            Me.columnISDLY = New Global.System.Data.DataColumn("ISDLY", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnISDLY)
            Me.columnBILLABLE = New Global.System.Data.DataColumn("BILLABLE", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLABLE)
            Me.columnBILLED = New Global.System.Data.DataColumn("BILLED", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBILLED)
            Me.columnRQ_TIME = New Global.System.Data.DataColumn("RQ_TIME", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRQ_TIME)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRGUID}, true))
            Me.columnRGUID.AllowDBNull = false
            Me.columnRGUID.Unique = true
            Me.columnPRJGUID.AllowDBNull = false
            Me.columnSTEP_NO.MaxLength = 5
            Me.columnSTEP_NAME.MaxLength = 50
            Me.columnCOST_CODE.MaxLength = 50
            Me.columnPERSONNEL.MaxLength = 255
            Me.columnPROCESS_METHOD.MaxLength = 3
            Me.columnCOMMENTS.MaxLength = 2048
            Me.columnUPDATED_BY.MaxLength = 50
            Me.columnPASSED.MaxLength = 1
            Me.columnLEVELGUID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPROJECT_WORKFLOWRow() As PROJECT_WORKFLOWRow
            Return CType(Me.NewRow,PROJECT_WORKFLOWRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECT_WORKFLOWRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECT_WORKFLOWRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECT_WORKFLOWRowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECT_WORKFLOWRowChanged(Me, New PROJECT_WORKFLOWRowChangeEvent(CType(e.Row,PROJECT_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECT_WORKFLOWRowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECT_WORKFLOWRowChanging(Me, New PROJECT_WORKFLOWRowChangeEvent(CType(e.Row,PROJECT_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROJECT_WORKFLOWRowDeletedEvent) Is Nothing) Then
                RaiseEvent PROJECT_WORKFLOWRowDeleted(Me, New PROJECT_WORKFLOWRowChangeEvent(CType(e.Row,PROJECT_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROJECT_WORKFLOWRowDeletingEvent) Is Nothing) Then
                RaiseEvent PROJECT_WORKFLOWRowDeleting(Me, New PROJECT_WORKFLOWRowChangeEvent(CType(e.Row,PROJECT_WORKFLOWRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePROJECT_WORKFLOWRow(ByVal row As PROJECT_WORKFLOWRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ProjTicket = New ProjTicket()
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
            attribute2.FixedValue = "PROJECT_WORKFLOWDataTable"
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
    Partial Public Class PROJECT_OPTIONSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnPJCGUID As Global.System.Data.DataColumn
        
        Private columnPJOGUID As Global.System.Data.DataColumn
        
        Private columnOPTION As Global.System.Data.DataColumn
        
        Private columnMETHOD As Global.System.Data.DataColumn
        
        Private columnVALUE As Global.System.Data.DataColumn
        
        Private columnLISTVALUE As Global.System.Data.DataColumn
        
        Private columnMAXLEN As Global.System.Data.DataColumn
        
        Private columnSORDER As Global.System.Data.DataColumn
        
        Private columnENABLED As Global.System.Data.DataColumn
        
        Private columnINDENT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECT_OPTIONS"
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
        Public ReadOnly Property RGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRGUID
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
        Public ReadOnly Property PJCGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJCGUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PJOGUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPJOGUID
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
        Public ReadOnly Property ENABLEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnENABLED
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECT_OPTIONSRow
            Get
                Return CType(Me.Rows(index),PROJECT_OPTIONSRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_OPTIONSRowChanging As PROJECT_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_OPTIONSRowChanged As PROJECT_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_OPTIONSRowDeleting As PROJECT_OPTIONSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_OPTIONSRowDeleted As PROJECT_OPTIONSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPROJECT_OPTIONSRow(ByVal row As PROJECT_OPTIONSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPROJECT_OPTIONSRow(ByVal RGUID As System.Guid, ByVal PRJGUID As System.Guid, ByVal PJCGUID As System.Guid, ByVal PJOGUID As System.Guid, ByVal _OPTION As String, ByVal METHOD As String, ByVal VALUE As String, ByVal LISTVALUE As String, ByVal MAXLEN As Integer, ByVal SORDER As Short, ByVal ENABLED As Boolean, ByVal INDENT As Boolean) As PROJECT_OPTIONSRow
            Dim rowPROJECT_OPTIONSRow As PROJECT_OPTIONSRow = CType(Me.NewRow,PROJECT_OPTIONSRow)
            Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, PJCGUID, PJOGUID, _OPTION, METHOD, VALUE, LISTVALUE, MAXLEN, SORDER, ENABLED, INDENT}
            rowPROJECT_OPTIONSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROJECT_OPTIONSRow)
            Return rowPROJECT_OPTIONSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECT_OPTIONSRow
            Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECT_OPTIONSRow)
        End Function
        
    End Class
    
End Class
End Namespace
