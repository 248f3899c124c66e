Namespace SymphonyWS
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ProjTicket"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929")>  _
Partial Public Class ProjTicket
    Inherits Global.System.Data.DataSet
    
    Private tablePROJECTS As PROJECTSDataTable
    
    Private tablePROJECT_CATEGORIES As PROJECT_CATEGORIESDataTable
    
    Private tablePROJECT_FIELDS As PROJECT_FIELDSDataTable
    
    Private tablePROJECT_INFO As PROJECT_INFODataTable
    
    Private tablePROJECT_NOTES As PROJECT_NOTESDataTable
    
    Private tablePROJECT_TYPES As PROJECT_TYPESDataTable
    
    Private tablePROJECT_WORKFLOW As PROJECT_WORKFLOWDataTable
    
    Private tablePROJECT_OPTIONS As PROJECT_OPTIONSDataTable
    
    Private tablePROJECT_AUDITS As PROJECT_AUDITSDataTable
    
    Private tablePROJECT_TASKS As PROJECT_TASKSDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PROJECTS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECTSDataTable(ds.Tables("PROJECTS")))
            End If
            If (Not (ds.Tables("PROJECT_CATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_CATEGORIESDataTable(ds.Tables("PROJECT_CATEGORIES")))
            End If
            If (Not (ds.Tables("PROJECT_FIELDS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_FIELDSDataTable(ds.Tables("PROJECT_FIELDS")))
            End If
            If (Not (ds.Tables("PROJECT_INFO")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_INFODataTable(ds.Tables("PROJECT_INFO")))
            End If
            If (Not (ds.Tables("PROJECT_NOTES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_NOTESDataTable(ds.Tables("PROJECT_NOTES")))
            End If
            If (Not (ds.Tables("PROJECT_TYPES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_TYPESDataTable(ds.Tables("PROJECT_TYPES")))
            End If
            If (Not (ds.Tables("PROJECT_WORKFLOW")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_WORKFLOWDataTable(ds.Tables("PROJECT_WORKFLOW")))
            End If
            If (Not (ds.Tables("PROJECT_OPTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_OPTIONSDataTable(ds.Tables("PROJECT_OPTIONS")))
            End If
            If (Not (ds.Tables("PROJECT_AUDITS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_AUDITSDataTable(ds.Tables("PROJECT_AUDITS")))
            End If
            If (Not (ds.Tables("PROJECT_TASKS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_TASKSDataTable(ds.Tables("PROJECT_TASKS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECTS() As PROJECTSDataTable
        Get
            Return Me.tablePROJECTS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_CATEGORIES() As PROJECT_CATEGORIESDataTable
        Get
            Return Me.tablePROJECT_CATEGORIES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_FIELDS() As PROJECT_FIELDSDataTable
        Get
            Return Me.tablePROJECT_FIELDS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_INFO() As PROJECT_INFODataTable
        Get
            Return Me.tablePROJECT_INFO
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_NOTES() As PROJECT_NOTESDataTable
        Get
            Return Me.tablePROJECT_NOTES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_TYPES() As PROJECT_TYPESDataTable
        Get
            Return Me.tablePROJECT_TYPES
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_WORKFLOW() As PROJECT_WORKFLOWDataTable
        Get
            Return Me.tablePROJECT_WORKFLOW
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_OPTIONS() As PROJECT_OPTIONSDataTable
        Get
            Return Me.tablePROJECT_OPTIONS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_AUDITS() As PROJECT_AUDITSDataTable
        Get
            Return Me.tablePROJECT_AUDITS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PROJECT_TASKS() As PROJECT_TASKSDataTable
        Get
            Return Me.tablePROJECT_TASKS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As ProjTicket = CType(MyBase.Clone,ProjTicket)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("PROJECTS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECTSDataTable(ds.Tables("PROJECTS")))
            End If
            If (Not (ds.Tables("PROJECT_CATEGORIES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_CATEGORIESDataTable(ds.Tables("PROJECT_CATEGORIES")))
            End If
            If (Not (ds.Tables("PROJECT_FIELDS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_FIELDSDataTable(ds.Tables("PROJECT_FIELDS")))
            End If
            If (Not (ds.Tables("PROJECT_INFO")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_INFODataTable(ds.Tables("PROJECT_INFO")))
            End If
            If (Not (ds.Tables("PROJECT_NOTES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_NOTESDataTable(ds.Tables("PROJECT_NOTES")))
            End If
            If (Not (ds.Tables("PROJECT_TYPES")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_TYPESDataTable(ds.Tables("PROJECT_TYPES")))
            End If
            If (Not (ds.Tables("PROJECT_WORKFLOW")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_WORKFLOWDataTable(ds.Tables("PROJECT_WORKFLOW")))
            End If
            If (Not (ds.Tables("PROJECT_OPTIONS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_OPTIONSDataTable(ds.Tables("PROJECT_OPTIONS")))
            End If
            If (Not (ds.Tables("PROJECT_AUDITS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_AUDITSDataTable(ds.Tables("PROJECT_AUDITS")))
            End If
            If (Not (ds.Tables("PROJECT_TASKS")) Is Nothing) Then
                MyBase.Tables.Add(New PROJECT_TASKSDataTable(ds.Tables("PROJECT_TASKS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePROJECTS = CType(MyBase.Tables("PROJECTS"),PROJECTSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECTS) Is Nothing) Then
                Me.tablePROJECTS.InitVars
            End If
        End If
        Me.tablePROJECT_CATEGORIES = CType(MyBase.Tables("PROJECT_CATEGORIES"),PROJECT_CATEGORIESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_CATEGORIES) Is Nothing) Then
                Me.tablePROJECT_CATEGORIES.InitVars
            End If
        End If
        Me.tablePROJECT_FIELDS = CType(MyBase.Tables("PROJECT_FIELDS"),PROJECT_FIELDSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_FIELDS) Is Nothing) Then
                Me.tablePROJECT_FIELDS.InitVars
            End If
        End If
        Me.tablePROJECT_INFO = CType(MyBase.Tables("PROJECT_INFO"),PROJECT_INFODataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_INFO) Is Nothing) Then
                Me.tablePROJECT_INFO.InitVars
            End If
        End If
        Me.tablePROJECT_NOTES = CType(MyBase.Tables("PROJECT_NOTES"),PROJECT_NOTESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_NOTES) Is Nothing) Then
                Me.tablePROJECT_NOTES.InitVars
            End If
        End If
        Me.tablePROJECT_TYPES = CType(MyBase.Tables("PROJECT_TYPES"),PROJECT_TYPESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_TYPES) Is Nothing) Then
                Me.tablePROJECT_TYPES.InitVars
            End If
        End If
        Me.tablePROJECT_WORKFLOW = CType(MyBase.Tables("PROJECT_WORKFLOW"),PROJECT_WORKFLOWDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_WORKFLOW) Is Nothing) Then
                Me.tablePROJECT_WORKFLOW.InitVars
            End If
        End If
        Me.tablePROJECT_OPTIONS = CType(MyBase.Tables("PROJECT_OPTIONS"),PROJECT_OPTIONSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_OPTIONS) Is Nothing) Then
                Me.tablePROJECT_OPTIONS.InitVars
            End If
        End If
        Me.tablePROJECT_AUDITS = CType(MyBase.Tables("PROJECT_AUDITS"),PROJECT_AUDITSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_AUDITS) Is Nothing) Then
                Me.tablePROJECT_AUDITS.InitVars
            End If
        End If
        Me.tablePROJECT_TASKS = CType(MyBase.Tables("PROJECT_TASKS"),PROJECT_TASKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePROJECT_TASKS) Is Nothing) Then
                Me.tablePROJECT_TASKS.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "ProjTicket"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ProjTicket.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePROJECTS = New PROJECTSDataTable()
        MyBase.Tables.Add(Me.tablePROJECTS)
        Me.tablePROJECT_CATEGORIES = New PROJECT_CATEGORIESDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_CATEGORIES)
        Me.tablePROJECT_FIELDS = New PROJECT_FIELDSDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_FIELDS)
        Me.tablePROJECT_INFO = New PROJECT_INFODataTable()
        MyBase.Tables.Add(Me.tablePROJECT_INFO)
        Me.tablePROJECT_NOTES = New PROJECT_NOTESDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_NOTES)
        Me.tablePROJECT_TYPES = New PROJECT_TYPESDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_TYPES)
        Me.tablePROJECT_WORKFLOW = New PROJECT_WORKFLOWDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_WORKFLOW)
        Me.tablePROJECT_OPTIONS = New PROJECT_OPTIONSDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_OPTIONS)
        Me.tablePROJECT_AUDITS = New PROJECT_AUDITSDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_AUDITS)
        Me.tablePROJECT_TASKS = New PROJECT_TASKSDataTable()
        MyBase.Tables.Add(Me.tablePROJECT_TASKS)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECTS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_CATEGORIES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_FIELDS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_INFO() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_NOTES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_TYPES() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_WORKFLOW() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_OPTIONS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_AUDITS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePROJECT_TASKS() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As ProjTicket = New ProjTicket()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PROJECTSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnSITE As Global.System.Data.DataColumn
        
        Private columnSTATUS As Global.System.Data.DataColumn
        
        Private columnFINAL_STATUS As Global.System.Data.DataColumn
        
        Private columnPROJECT_NO As Global.System.Data.DataColumn
        
        Private columnPROJECT_REV As Global.System.Data.DataColumn
        
        Private columnPERSONNEL As Global.System.Data.DataColumn
        
        Private columnCREATED As Global.System.Data.DataColumn
        
        Private columnCREATED_BY As Global.System.Data.DataColumn
        
        Private columnACCEPTED As Global.System.Data.DataColumn
        
        Private columnACCEPTED_BY As Global.System.Data.DataColumn
        
        Private columnSTARTED As Global.System.Data.DataColumn
        
        Private columnSTARTED_BY As Global.System.Data.DataColumn
        
        Private columnCOMPLETED As Global.System.Data.DataColumn
        
        Private columnCOMPLETED_BY As Global.System.Data.DataColumn
        
        Private columnUPDATED As Global.System.Data.DataColumn
        
        Private columnUPDATED_BY As Global.System.Data.DataColumn
        
        Private columnROUTED As Global.System.Data.DataColumn
        
        Private columnREVISED As Global.System.Data.DataColumn
        
        Private columnBILLABLE As Global.System.Data.DataColumn
        
        Private columnBILLED As Global.System.Data.DataColumn
        
        Private columnVAT As Global.System.Data.DataColumn
        
        Private columnPRIORITY As Global.System.Data.DataColumn
        
        Private columnRUSH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PROJECTS"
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
        
    End Class
    
End Class
End Namespace
