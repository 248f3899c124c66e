' Holds the job-ticket data as one DataSet of eleven typed tables and keeps a private typed field
' for each table in step with the base Tables collection. A new instance builds the empty tables
' through InitClass. A deserialized instance rebuilds them from binary data or from an embedded
' XML schema string, and ReadXmlSerializable follows the same two routes for XML input. After
' these paths, InitVars looks each table up by name again and stores it in its typed field. A
' handler on the Tables and Relations collections calls InitVars again whenever something is
' removed, so the typed properties never keep a table that has left the set.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
     System.Serializable(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.ToolboxItem(true),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
     System.Xml.Serialization.XmlRootAttribute("JobTicket"),  _
     System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
    Partial Public Class JobTicket
        Inherits DataSet
        
        ''' <summary>
        ''' Each of the eleven table fields holds the table of the same name in MyBase.Tables, cast
        ''' to its typed class. InitClass fills them and InitVars refreshes them. A field can be
        ''' Nothing after deserialization or XML reading if the incoming schema had no table of that
        ''' name.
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
        
        ''' <summary>
        ''' Backing store for the overridden SchemaSerializationMode property. It starts as
        ''' IncludeSchema, InitClass assigns the same value again, and Clone copies it to the clone,
        ''' because the base copy has no view of this private field.
        ''' </summary>
        Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket InitClass so the eleven tables are added while the
            ' DataSet is in its initialization state.
            Me.BeginInit
            Me.InitClass
            ' The handler is attached only after InitClass has added the tables. SchemaChanged
            ' acts only on removals, so a later Tables.Remove or Relations.Remove is what makes it
            ' re-run InitVars.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' Passing False as the last argument tells the base constructor not to build the
            ' schema. This constructor then chooses between the binary path and the XML-schema
            ' path below.
            MyBase.New(info, context, false)
            ' In the binary case the base has already restored the tables. InitVars(False)
            ' therefore only binds the typed fields and skips each table's own InitVars. The
            ' handlers are then wired and the constructor returns early, bypassing the
            ' schema-string handling.
            If (Me.IsBinarySerialized(info, context) = true) Then
                Me.InitVars(false)
                Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
                AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
                AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
                Return
            End If
            ' The schema travels as a string stored under the "XmlSchema" key. It is read before
            ' the mode check because both branches below parse it.
            Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(String)))
            ' With IncludeSchema, the schema is parsed into a scratch DataSet first. Only table
            ' names found there are wrapped in their typed classes. For example, a schema holding
            ' just JOB_TICKETS and JOB_TICKET_TASKS yields two typed tables, and the other nine
            ' fields end up Nothing after InitVars.
            If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                Dim ds As DataSet = New DataSet()
                ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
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
                ' These top-level settings are copied from the scratch DataSet before Merge, so
                ' this instance takes the name, namespace, locale, case rule and constraint flag
                ' that came with the schema.
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge with preserveChanges False and MissingSchemaAction.Add pulls in whatever
                ' schema the typed wrappers did not already bring across, such as relations or
                ' tables with other names.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                ' The parameterless overload runs InitVars(True). It binds the typed fields to the
                ' tables just added and calls each present table's own InitVars.
                Me.InitVars
            Else
                ' With ExcludeSchema the schema string is read straight into this instance rather
                ' than through the scratch copy.
                Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            End If
            ' Row data is loaded only after the schema step, because the rows need their tables
            ' and columns to exist first.
            Me.GetSerializationData(info, context)
            ' The handlers are wired last on this path as well, so schema loading above does not
            ' pass through SchemaChanged.
            Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.Browsable(false),  _
         System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
        Public ReadOnly Property JOB_TICKET_HEADERS() As JOB_TICKET_HEADERSDataTable
            Get
                ' Returns whatever the field holds. After deserialization or ReadXmlSerializable
                ' this is Nothing when the input had no JOB_TICKET_HEADERS table. The other ten
                ' table properties behave the same way.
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
         System.ComponentModel.BrowsableAttribute(true),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
        Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
            Get
                ' The base DataSet reads this value when it serializes, to decide whether the
                ' schema is written along with the data.
                Return Me._schemaSerializationMode
            End Get
            Set
                Me._schemaSerializationMode = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Tables() As DataTableCollection
            Get
                ' Shadows the base property only to change its designer serialization visibility.
                ' It returns the same collection object, so adds and removes through it still
                ' raise the events SchemaChanged listens to.
                Return MyBase.Tables
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
        Public Shadows ReadOnly Property Relations() As DataRelationCollection
            Get
                ' Returns the base relations collection unchanged. Removing a relation through it
                ' also triggers SchemaChanged and a rebind of every typed table field.
                Return MyBase.Relations
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub InitializeDerivedDataSet()
            ' Repeats the constructor's BeginInit, InitClass and EndInit sequence without
            ' attaching the SchemaChanged handlers. It is the override the base class calls when
            ' the typed schema must be rebuilt from scratch.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As DataSet
            ' MyBase.Clone returns a new JobTicket with the structure copied but no rows. Its
            ' typed fields still point at whatever its own construction created, so InitVars
            ' rebinds them to the copied tables.
            Dim cln As JobTicket = CType(MyBase.Clone,JobTicket)
            cln.InitVars
            ' The mode lives in a private field that the base copy does not touch, so it is
            ' carried over here by hand.
            cln.SchemaSerializationMode = Me.SchemaSerializationMode
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeTables() As Boolean
            ' Returning False keeps the designer from writing out the Tables collection. The typed
            ' table properties are marked with Content visibility instead.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function ShouldSerializeRelations() As Boolean
            ' Returning False keeps the designer from writing out the Relations collection itself.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
            ' The mode is detected from the reader itself. XML that carries its own schema takes
            ' the scratch-DataSet route, and anything else is read directly into this instance.
            If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
                ' Reset removes the tables InitClass created, so the typed tables are rebuilt only
                ' from what the XML contains. The removals fire SchemaChanged while this runs.
                Me.Reset
                Dim ds As DataSet = New DataSet()
                ' The scratch DataSet reads both the schema and the rows from the reader. Each
                ' table found by name is then wrapped in its typed class, as in the
                ' deserialization constructor.
                ds.ReadXml(reader)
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
                Me.DataSetName = ds.DataSetName
                Me.Prefix = ds.Prefix
                Me.Namespace = ds.Namespace
                Me.Locale = ds.Locale
                Me.CaseSensitive = ds.CaseSensitive
                Me.EnforceConstraints = ds.EnforceConstraints
                ' Merge carries the rows, and any schema not already present, from the scratch
                ' DataSet into the typed tables added above. InitVars then rebinds the fields.
                Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
                Me.InitVars
            Else
                ' Without an included schema, the XML is read directly into the existing typed
                ' tables. InitVars afterwards refreshes the fields in case reading changed the
                ' table set.
                Me.ReadXml(reader)
                Me.InitVars
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
            ' The schema is written to an in-memory stream and read back as an XmlSchema object
            ' for XML serialization. Passing Nothing as the writer encoding selects the
            ' XmlTextWriter default.
            Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
            Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
            ' The stream must be rewound after writing, otherwise XmlSchema.Read would start at
            ' the end and find no schema.
            stream.Position = 0
            ' A Nothing validation handler means schema errors surface as exceptions instead of
            ' being reported through a callback.
            Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars()
            ' Shorthand for the full rebind, including each table's own InitVars. It is used after
            ' reading, merging, cloning and any schema removal.
            Me.InitVars(true)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Overloads Sub InitVars(ByVal initTable As Boolean)
            ' Each step looks a table up by name and casts it to its typed class. A missing name
            ' leaves the field Nothing and skips that table's InitVars. A same-named table of
            ' another class would make the CType fail.
            Me.tableJOB_TICKET_HEADERS = CType(MyBase.Tables("JOB_TICKET_HEADERS"),JOB_TICKET_HEADERSDataTable)
            ' When initTable is False, as on the binary deserialization path, only the fields are
            ' rebound and the tables' own InitVars calls are skipped.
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
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Sets the set-level identity and rules before any table exists. EnforceConstraints
            ' True makes the constraints of the tables added below apply as soon as rows are
            ' added.
            Me.DataSetName = "JobTicket"
            Me.Prefix = ""
            Me.Namespace = "http://tempuri.org/JobTicket.xsd"
            Me.EnforceConstraints = true
            Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
            ' The tables are created and added in a fixed order, which fixes their index positions
            ' in MyBase.Tables. Each field is assigned directly here rather than through InitVars.
            Me.tableJOB_TICKET_HEADERS = New JOB_TICKET_HEADERSDataTable()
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
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_HEADERS() As Boolean
            ' Returns False so the designer never writes out the JOB_TICKET_HEADERS property. The
            ' other ShouldSerialize functions below do the same for their tables.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_ROUTES() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKETS() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_JTINFO() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_CATEGORIES() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_OPTIONS() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_WORKFLOW() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_TYPES() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_AUDITS() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_TASKS() As Boolean
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Function ShouldSerializeJOB_TICKET_NOTES() As Boolean
            ' Returns False like the preceding ten, so none of the eleven typed table properties
            ' is written out by the designer.
            Return false
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
            ' Only removals matter. For example, after Tables.Remove("JOB_TICKET_NOTES"), InitVars
            ' sets tableJOB_TICKET_NOTES to Nothing, so JOB_TICKET_NOTES returns Nothing instead
            ' of the detached table. Adds are ignored because the code that adds tables binds the
            ' fields itself.
            If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
                Me.InitVars
            End If
        End Sub
        
    End Class
    
End Namespace
