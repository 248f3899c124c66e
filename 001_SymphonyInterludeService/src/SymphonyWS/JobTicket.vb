' Holds a job ticket as a typed ADO.NET DataSet of fourteen named tables, each exposed through a
' read-only property backed by a private field. The private fields and the base Tables collection
' must stay in step: InitClass creates and registers empty tables for a new instance, and InitVars
' rebinds the fields by table name after anything that replaces the tables, such as
' deserialization, XML reading or Clone. When the schema travels with the data, the
' deserialization constructor and ReadXmlSerializable follow the same route. The schema or payload
' is first read into a plain DataSet, each known table is then wrapped in its typed class and
' added, and Merge brings in everything else. The schema serialization mode lives in a field of
' this class, so Clone has to copy it across explicitly.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
     System.Xml.Serialization.XmlRootAttribute("JobTicket"),  _
     System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class JobTicket
        Inherits DataSet
        
        ''' <summary>
        ''' Each typed table field caches the object registered under the same name in
        ''' MyBase.Tables. InitClass assigns it, and InitVars refreshes it by name lookup. After
        ''' deserialization or an XML read that lacked a given table, the field stays Nothing.
        ''' </summary>
        Private tableJOB_TICKET_HEADERS As JOB_TICKET_HEADERSDataTable
        
        Private tableJOB_TICKET_ROUTES As JOB_TICKET_ROUTESDataTable
        
        Private tableJOB_TICKETS As JOB_TICKETSDataTable
        
        Private tableJOB_TICKET_JTINFO As JOB_TICKET_JTINFODataTable
        
        Private tableJOB_TICKET_CATEGORIES As JOB_TICKET_CATEGORIESDataTable
        
        Private tableJOB_TICKET_OPTIONS As JOB_TICKET_OPTIONSDataTable
        
        Private tableJOB_TICKET_WORKFLOW As JOB_TICKET_WORKFLOWDataTable
        
        Private tableJOB_TICKET_TYPES As JOB_TICKET_TYPESDataTable
        
        Private tableJOB_TICKET_AUDITS As JOB_TICKET_AUDITSDataTable
        
        Private tableJOB_TICKET_TASKS As JOB_TICKET_TASKSDataTable
        
        Private tableJOB_TICKET_NOTES As JOB_TICKET_NOTESDataTable
        
        Private tableJOB_TICKET_LABELS As JOB_TICKET_LABELSDataTable
        
        Private tableJOB_TICKET_HEADERS_WITH_VALUE As JOB_TICKET_HEADERS_WITH_VALUEDataTable
        
        Private tableJOB_TICKET_MAIN As JOB_TICKET_MAINDataTable
        
        ''' <summary>
        ''' Starts as IncludeSchema, and InitClass assigns the same value again. The XML paths
        ''' compare against IncludeSchema to decide whether to rebuild typed tables from a plain
        ''' DataSet or to read straight into this instance.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        
        ''' <summary>
        ''' Builds an empty ticket with all fourteen typed tables. The schema-change handler is
        ''' attached only after that, so creating the tables does not raise it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' InitClass runs inside the DataSet's BeginInit/EndInit bracket, so the names,
            ' namespace, constraint setting and table additions are applied as one initialization
            ' phase.
            Me.BeginInit
            Me.InitClass
            ' One delegate instance serves both collections. Because it is attached after
            ' InitClass, only later additions or removals of tables or relations reach
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Rebuilds an instance from serialization data. Passing false as the last base argument
        ''' stops the base constructor from constructing the schema itself, which leaves the table
        ''' setup to the branches below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context, false)
            ' For a binary payload, InitVars(False) only points the typed fields at whatever
            ' tables MyBase.Tables holds under the expected names, without calling each table's
            ' own InitVars. The method then returns early and never reaches the XML schema
            ' handling or GetSerializationData below.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema arrives as a string under the "XmlSchema" entry.
            ' SerializationInfo.GetValue throws if that entry is absent, so an XML-style payload
            ' must always carry it.
            Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
            ' With IncludeSchema, the schema is parsed into a throwaway DataSet, and only the
            ' tables it names are re-created as typed tables. Otherwise the schema text is read
            ' directly into this instance by ReadXmlSchema.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
                ' Each table is wrapped only when the parsed schema contains it. For example, a
                ' schema holding JOB_TICKETS and JOB_TICKET_MAIN but no JOB_TICKET_NOTES yields
                ' two typed tables, and the JOB_TICKET_NOTES property returns Nothing afterwards.
                If (Not (ds.Tables("JOB_TICKET_HEADERS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_HEADERSDataTable(ds.Tables("JOB_TICKET_HEADERS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_ROUTES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_ROUTESDataTable(ds.Tables("JOB_TICKET_ROUTES")))
                End If
                If (Not (ds.Tables("JOB_TICKETS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKETSDataTable(ds.Tables("JOB_TICKETS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_JTINFO")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_JTINFODataTable(ds.Tables("JOB_TICKET_JTINFO")))
                End If
                If (Not (ds.Tables("JOB_TICKET_CATEGORIES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_CATEGORIESDataTable(ds.Tables("JOB_TICKET_CATEGORIES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_OPTIONS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_OPTIONSDataTable(ds.Tables("JOB_TICKET_OPTIONS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_WORKFLOW")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_WORKFLOWDataTable(ds.Tables("JOB_TICKET_WORKFLOW")))
                End If
                If (Not (ds.Tables("JOB_TICKET_TYPES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_TYPESDataTable(ds.Tables("JOB_TICKET_TYPES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_AUDITS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_AUDITSDataTable(ds.Tables("JOB_TICKET_AUDITS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_TASKS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_TASKSDataTable(ds.Tables("JOB_TICKET_TASKS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_NOTES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_NOTESDataTable(ds.Tables("JOB_TICKET_NOTES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_LABELS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_LABELSDataTable(ds.Tables("JOB_TICKET_LABELS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_HEADERS_WITH_VALUE")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_HEADERS_WITH_VALUEDataTable(ds.Tables("JOB_TICKET_HEADERS_WITH_VALUE")))
                End If
                If (Not (ds.Tables("JOB_TICKET_MAIN")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_MAINDataTable(ds.Tables("JOB_TICKET_MAIN")))
                End If
                ' DataSet-level settings are copied from the parsed schema rather than kept from
                ' InitClass, because InitClass is never called on this constructor path.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add matches the typed
                ' tables already added by name. It adds any table, column or relation in the
                ' parsed schema that this instance lacks.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless overload passes True, so besides binding the fields, each
                ' typed table present also runs its own InitVars.
                Me.InitVars
            Else
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the tables and columns exist, because the rows need a
            ' schema to land in. Calling GetSerializationData earlier would leave the data with
            ' nowhere to go.
            Me.GetSerializationData(info, context)
            ' The handlers are attached last so that rebuilding the schema above does not raise
            ' SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        ''' <summary>
        ''' Returns the cached field rather than looking up MyBase.Tables, so the result is only as
        ''' current as the last InitClass or InitVars call. It is Nothing if no table of that name
        ''' was present.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_HEADERS() As JOB_TICKET_HEADERSDataTable
            Get
                Return Me.tableJOB_TICKET_HEADERS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_ROUTES() As JOB_TICKET_ROUTESDataTable
            Get
                Return Me.tableJOB_TICKET_ROUTES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKETS() As JOB_TICKETSDataTable
            Get
                Return Me.tableJOB_TICKETS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_JTINFO() As JOB_TICKET_JTINFODataTable
            Get
                Return Me.tableJOB_TICKET_JTINFO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_CATEGORIES() As JOB_TICKET_CATEGORIESDataTable
            Get
                Return Me.tableJOB_TICKET_CATEGORIES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_OPTIONS() As JOB_TICKET_OPTIONSDataTable
            Get
                Return Me.tableJOB_TICKET_OPTIONS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_WORKFLOW() As JOB_TICKET_WORKFLOWDataTable
            Get
                Return Me.tableJOB_TICKET_WORKFLOW
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_TYPES() As JOB_TICKET_TYPESDataTable
            Get
                Return Me.tableJOB_TICKET_TYPES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_AUDITS() As JOB_TICKET_AUDITSDataTable
            Get
                Return Me.tableJOB_TICKET_AUDITS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_TASKS() As JOB_TICKET_TASKSDataTable
            Get
                Return Me.tableJOB_TICKET_TASKS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_NOTES() As JOB_TICKET_NOTESDataTable
            Get
                Return Me.tableJOB_TICKET_NOTES
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_LABELS() As JOB_TICKET_LABELSDataTable
            Get
                Return Me.tableJOB_TICKET_LABELS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_HEADERS_WITH_VALUE() As JOB_TICKET_HEADERS_WITH_VALUEDataTable
            Get
                Return Me.tableJOB_TICKET_HEADERS_WITH_VALUE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_MAIN() As JOB_TICKET_MAINDataTable
            Get
                ' Like the other table properties, this one reads the field that InitVars binds
                ' from the table named JOB_TICKET_MAIN.
                Return Me.tableJOB_TICKET_MAIN
            End Get
        End Property
        
        ''' <summary>
        ''' Overrides the base property with this class's own field. Clone copies it explicitly, and
        ''' InitClass resets it to IncludeSchema on every fresh build.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
            Get
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base collection only to hide it from designer serialization. It returns the
        ''' same MyBase.Tables instance that the typed fields point into.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                Return MyBase.Tables
            End Get
        End Property
        
        ''' <summary>
        ''' As with Tables, this returns the base relations collection and marks it Hidden for
        ''' designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                Return MyBase.Relations
            End Get
        End Property
        
        ''' <summary>
        ''' Repeats the default constructor's BeginInit, InitClass, EndInit sequence to give the
        ''' fourteen empty typed tables. Unlike that constructor, it attaches no SchemaChanged
        ''' handler.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into a new JobTicket. The typed fields
        ''' of the copy are then rebound, so each one refers to the copy's own tables in its Tables
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            Dim cln As JobTicket = CType(MyBase.Clone,JobTicket)
            cln.InitVars
            ' The serialization mode is held in a private field of this class, so the base Clone
            ' cannot carry it over. Without this line the copy would keep the IncludeSchema
            ' default.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        ''' <summary>
        ''' Returning False stops designer serialization from persisting the Tables collection,
        ''' because InitClass rebuilds those tables whenever an instance is constructed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' As with tables, the relations collection is not persisted by designer serialization.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            Return false
        End Function
        
        ''' <summary>
        ''' Handles IXmlSerializable reads. When the XML carries its own schema, the current content
        ''' is discarded and the typed tables are rebuilt from what was read. Otherwise the XML is
        ''' read into the existing tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset empties the Tables collection first. Adding a typed table whose name is
                ' still present would make Tables.Add throw a DuplicateNameException.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' ReadXml takes the inline schema and the rows together, so the plain DataSet
                ' holds both the structure and the data to be merged.
                ds.ReadXml(reader)
                ' Only the tables found in the XML are recreated as typed tables. Any table the
                ' XML omits remains absent, and its property returns Nothing after InitVars.
                If (Not (ds.Tables("JOB_TICKET_HEADERS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_HEADERSDataTable(ds.Tables("JOB_TICKET_HEADERS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_ROUTES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_ROUTESDataTable(ds.Tables("JOB_TICKET_ROUTES")))
                End If
                If (Not (ds.Tables("JOB_TICKETS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKETSDataTable(ds.Tables("JOB_TICKETS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_JTINFO")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_JTINFODataTable(ds.Tables("JOB_TICKET_JTINFO")))
                End If
                If (Not (ds.Tables("JOB_TICKET_CATEGORIES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_CATEGORIESDataTable(ds.Tables("JOB_TICKET_CATEGORIES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_OPTIONS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_OPTIONSDataTable(ds.Tables("JOB_TICKET_OPTIONS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_WORKFLOW")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_WORKFLOWDataTable(ds.Tables("JOB_TICKET_WORKFLOW")))
                End If
                If (Not (ds.Tables("JOB_TICKET_TYPES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_TYPESDataTable(ds.Tables("JOB_TICKET_TYPES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_AUDITS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_AUDITSDataTable(ds.Tables("JOB_TICKET_AUDITS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_TASKS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_TASKSDataTable(ds.Tables("JOB_TICKET_TASKS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_NOTES")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_NOTESDataTable(ds.Tables("JOB_TICKET_NOTES")))
                End If
                If (Not (ds.Tables("JOB_TICKET_LABELS")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_LABELSDataTable(ds.Tables("JOB_TICKET_LABELS")))
                End If
                If (Not (ds.Tables("JOB_TICKET_HEADERS_WITH_VALUE")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_HEADERS_WITH_VALUEDataTable(ds.Tables("JOB_TICKET_HEADERS_WITH_VALUE")))
                End If
                If (Not (ds.Tables("JOB_TICKET_MAIN")) Is Nothing) Then
                    MyBase.Tables.Add(New JOB_TICKET_MAINDataTable(ds.Tables("JOB_TICKET_MAIN")))
                End If
                ' These DataSet-level properties come from the XML just read, replacing whatever
                ' the instance held before Reset.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge here carries the rows as well as the schema. preserveChanges False takes
                ' the incoming values, and MissingSchemaAction.Add brings in any table or relation
                ' not already added as a typed table.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an inline schema, the XML is read against the tables this instance
                ' already has. InitVars then rebinds the fields and re-runs each typed table's
                ' InitVars.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        ''' <summary>
        ''' Produces the XmlSchema that describes this instance by writing the current schema into
        ''' memory and parsing it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The writer leaves the stream positioned at its end. Rewinding to 0 lets
            ' XmlSchema.Read start from the first byte instead of finding nothing to read.
            stream.Position = 0
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        ''' <summary>
        ''' Shorthand for the full rebind, which also calls each table's own InitVars. The
        ''' deserialization and XML paths and Clone use it once their tables are in place.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars()
            Me.InitVars(true)
        End Sub
        
        ''' <summary>
        ''' Looks up each of the fourteen tables by its fixed name in MyBase.Tables. A missing table
        ''' leaves its field Nothing. A table present under that name but not of the matching typed
        ''' class makes CType throw InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            Me.tableJOB_TICKET_HEADERS = CType(MyBase.Tables("JOB_TICKET_HEADERS"),JOB_TICKET_HEADERSDataTable)
            ' The nested table InitVars call is skipped when initTable is False, as on the binary
            ' deserialization path, and is also skipped for any table that was not found.
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_HEADERS) Is Nothing) Then
                    Me.tableJOB_TICKET_HEADERS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_ROUTES = CType(MyBase.Tables("JOB_TICKET_ROUTES"),JOB_TICKET_ROUTESDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_ROUTES) Is Nothing) Then
                    Me.tableJOB_TICKET_ROUTES.InitVars
                End If
            End If
            Me.tableJOB_TICKETS = CType(MyBase.Tables("JOB_TICKETS"),JOB_TICKETSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKETS) Is Nothing) Then
                    Me.tableJOB_TICKETS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_JTINFO = CType(MyBase.Tables("JOB_TICKET_JTINFO"),JOB_TICKET_JTINFODataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_JTINFO) Is Nothing) Then
                    Me.tableJOB_TICKET_JTINFO.InitVars
                End If
            End If
            Me.tableJOB_TICKET_CATEGORIES = CType(MyBase.Tables("JOB_TICKET_CATEGORIES"),JOB_TICKET_CATEGORIESDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_CATEGORIES) Is Nothing) Then
                    Me.tableJOB_TICKET_CATEGORIES.InitVars
                End If
            End If
            Me.tableJOB_TICKET_OPTIONS = CType(MyBase.Tables("JOB_TICKET_OPTIONS"),JOB_TICKET_OPTIONSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_OPTIONS) Is Nothing) Then
                    Me.tableJOB_TICKET_OPTIONS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_WORKFLOW = CType(MyBase.Tables("JOB_TICKET_WORKFLOW"),JOB_TICKET_WORKFLOWDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_WORKFLOW) Is Nothing) Then
                    Me.tableJOB_TICKET_WORKFLOW.InitVars
                End If
            End If
            Me.tableJOB_TICKET_TYPES = CType(MyBase.Tables("JOB_TICKET_TYPES"),JOB_TICKET_TYPESDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_TYPES) Is Nothing) Then
                    Me.tableJOB_TICKET_TYPES.InitVars
                End If
            End If
            Me.tableJOB_TICKET_AUDITS = CType(MyBase.Tables("JOB_TICKET_AUDITS"),JOB_TICKET_AUDITSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_AUDITS) Is Nothing) Then
                    Me.tableJOB_TICKET_AUDITS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_TASKS = CType(MyBase.Tables("JOB_TICKET_TASKS"),JOB_TICKET_TASKSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_TASKS) Is Nothing) Then
                    Me.tableJOB_TICKET_TASKS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_NOTES = CType(MyBase.Tables("JOB_TICKET_NOTES"),JOB_TICKET_NOTESDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_NOTES) Is Nothing) Then
                    Me.tableJOB_TICKET_NOTES.InitVars
                End If
            End If
            Me.tableJOB_TICKET_LABELS = CType(MyBase.Tables("JOB_TICKET_LABELS"),JOB_TICKET_LABELSDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_LABELS) Is Nothing) Then
                    Me.tableJOB_TICKET_LABELS.InitVars
                End If
            End If
            Me.tableJOB_TICKET_HEADERS_WITH_VALUE = CType(MyBase.Tables("JOB_TICKET_HEADERS_WITH_VALUE"),JOB_TICKET_HEADERS_WITH_VALUEDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_HEADERS_WITH_VALUE) Is Nothing) Then
                    Me.tableJOB_TICKET_HEADERS_WITH_VALUE.InitVars
                End If
            End If
            ' JOB_TICKET_MAIN is the last of the fourteen lookups. Every field is reassigned on
            ' each call, so stale references from before a Reset or Merge are always replaced.
            Me.tableJOB_TICKET_MAIN = CType(MyBase.Tables("JOB_TICKET_MAIN"),JOB_TICKET_MAINDataTable)
            If (initTable = true) Then
                If (Not (Me.tableJOB_TICKET_MAIN) Is Nothing) Then
                    Me.tableJOB_TICKET_MAIN.InitVars
                End If
            End If
        End Sub
        
        ''' <summary>
        ''' Sets the DataSet name, empty prefix, namespace and mode, turns constraint enforcement
        ''' on, and then creates the fourteen empty typed tables in a fixed order. Each field and
        ''' its MyBase.Tables entry are the same object, and no relations are added here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.DataSetName = "JobTicket"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/JobTicket.xsd"
            ' EnforceConstraints True means constraint checks apply as rows are added to these
            ' tables.
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            Me.tableJOB_TICKET_HEADERS = New JOB_TICKET_HEADERSDataTable()
            ' Each table is added straight after it is created, so the field and the collection
            ' entry cannot drift apart. InitVars later relies on finding the table by this name.
            MyBase.Tables.Add(Me.tableJOB_TICKET_HEADERS)
            Me.tableJOB_TICKET_ROUTES = New JOB_TICKET_ROUTESDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_ROUTES)
            Me.tableJOB_TICKETS = New JOB_TICKETSDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKETS)
            Me.tableJOB_TICKET_JTINFO = New JOB_TICKET_JTINFODataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_JTINFO)
            Me.tableJOB_TICKET_CATEGORIES = New JOB_TICKET_CATEGORIESDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_CATEGORIES)
            Me.tableJOB_TICKET_OPTIONS = New JOB_TICKET_OPTIONSDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_OPTIONS)
            Me.tableJOB_TICKET_WORKFLOW = New JOB_TICKET_WORKFLOWDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_WORKFLOW)
            Me.tableJOB_TICKET_TYPES = New JOB_TICKET_TYPESDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_TYPES)
            Me.tableJOB_TICKET_AUDITS = New JOB_TICKET_AUDITSDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_AUDITS)
            Me.tableJOB_TICKET_TASKS = New JOB_TICKET_TASKSDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_TASKS)
            Me.tableJOB_TICKET_NOTES = New JOB_TICKET_NOTESDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_NOTES)
            Me.tableJOB_TICKET_LABELS = New JOB_TICKET_LABELSDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_LABELS)
            Me.tableJOB_TICKET_HEADERS_WITH_VALUE = New JOB_TICKET_HEADERS_WITH_VALUEDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_HEADERS_WITH_VALUE)
            Me.tableJOB_TICKET_MAIN = New JOB_TICKET_MAINDataTable()
            MyBase.Tables.Add(Me.tableJOB_TICKET_MAIN)
        End Sub
        
        ''' <summary>
        ''' Follows the ShouldSerialize&lt;Property&gt; convention: returning False tells designer
        ''' serialization not to persist the JOB_TICKET_HEADERS property.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_HEADERS() As Boolean
            Return false
        End Function
        
    End Class
    
End Namespace
