Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class ProjTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROJECT_INFODataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnRGUID As Global.System.Data.DataColumn
        
        Private columnPRJGUID As Global.System.Data.DataColumn
        
        Private columnPROJECT_NAME As Global.System.Data.DataColumn
        
        Private columnREQUESTED As Global.System.Data.DataColumn
        
        Private columnREQUESTED_BY As Global.System.Data.DataColumn
        
        Private columnDUE As Global.System.Data.DataColumn
        
        Private columnORIGINAL_DUE As Global.System.Data.DataColumn
        
        Private columnBUDGET_AMT As Global.System.Data.DataColumn
        
        Private columnBUDGET_HRS As Global.System.Data.DataColumn
        
        Private columnTEXT01 As Global.System.Data.DataColumn
        
        Private columnTEXT02 As Global.System.Data.DataColumn
        
        Private columnTEXT03 As Global.System.Data.DataColumn
        
        Private columnTEXT04 As Global.System.Data.DataColumn
        
        Private columnTEXT05 As Global.System.Data.DataColumn
        
        Private columnTEXT06 As Global.System.Data.DataColumn
        
        Private columnTEXT07 As Global.System.Data.DataColumn
        
        Private columnTEXT08 As Global.System.Data.DataColumn
        
        Private columnTEXT09 As Global.System.Data.DataColumn
        
        Private columnTEXT10 As Global.System.Data.DataColumn
        
        Private columnDATE01 As Global.System.Data.DataColumn
        
        Private columnDATE02 As Global.System.Data.DataColumn
        
        Private columnDATE03 As Global.System.Data.DataColumn
        
        Private columnDATE04 As Global.System.Data.DataColumn
        
        Private columnNMBR01 As Global.System.Data.DataColumn
        
        Private columnNMBR02 As Global.System.Data.DataColumn
        
        Private columnNMBR03 As Global.System.Data.DataColumn
        
        Private columnNMBR04 As Global.System.Data.DataColumn
        
        Private columnNMBR05 As Global.System.Data.DataColumn
        
        Private columnCOMMENTS01 As Global.System.Data.DataColumn
        
        Private columnCOMMENTS02 As Global.System.Data.DataColumn
        
        Private columnCOMMENTS03 As Global.System.Data.DataColumn
        
        Private columnFILE_PATH As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ORIGINAL_DUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORIGINAL_DUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BUDGET_AMTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_AMT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BUDGET_HRSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBUDGET_HRS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT06Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT06
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT07Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT07
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT08Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT08
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT09Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT09
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEXT10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEXT10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATE01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATE02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATE03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DATE04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NMBR01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMBR01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NMBR02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMBR02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NMBR03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMBR03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NMBR04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMBR04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NMBR05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNMBR05
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTS01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTS02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property COMMENTS03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENTS03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FILE_PATHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILE_PATH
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PROJECT_INFORow
            Get
                Return CType(Me.Rows(index),PROJECT_INFORow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_INFORowChanging As PROJECT_INFORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_INFORowChanged As PROJECT_INFORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_INFORowDeleting As PROJECT_INFORowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PROJECT_INFORowDeleted As PROJECT_INFORowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPROJECT_INFORow(ByVal row As PROJECT_INFORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPROJECT_INFORow( _
                    ByVal RGUID As System.Guid,  _
                    ByVal PRJGUID As System.Guid,  _
                    ByVal PROJECT_NAME As String,  _
                    ByVal REQUESTED As Date,  _
                    ByVal REQUESTED_BY As String,  _
                    ByVal DUE As Date,  _
                    ByVal ORIGINAL_DUE As Date,  _
                    ByVal BUDGET_AMT As Decimal,  _
                    ByVal BUDGET_HRS As Decimal,  _
                    ByVal TEXT01 As String,  _
                    ByVal TEXT02 As String,  _
                    ByVal TEXT03 As String,  _
                    ByVal TEXT04 As String,  _
                    ByVal TEXT05 As String,  _
                    ByVal TEXT06 As String,  _
                    ByVal TEXT07 As String,  _
                    ByVal TEXT08 As String,  _
                    ByVal TEXT09 As String,  _
                    ByVal TEXT10 As String,  _
                    ByVal DATE01 As Date,  _
                    ByVal DATE02 As Date,  _
                    ByVal DATE03 As Date,  _
                    ByVal DATE04 As Date,  _
                    ByVal NMBR01 As Decimal,  _
                    ByVal NMBR02 As Decimal,  _
                    ByVal NMBR03 As Decimal,  _
                    ByVal NMBR04 As Decimal,  _
                    ByVal NMBR05 As Decimal,  _
                    ByVal COMMENTS01 As String,  _
                    ByVal COMMENTS02 As String,  _
                    ByVal COMMENTS03 As String,  _
                    ByVal FILE_PATH As String) As PROJECT_INFORow
            Dim rowPROJECT_INFORow As PROJECT_INFORow = CType(Me.NewRow,PROJECT_INFORow)
            Dim columnValuesArray() As Object = New Object() {RGUID, PRJGUID, PROJECT_NAME, REQUESTED, REQUESTED_BY, DUE, ORIGINAL_DUE, BUDGET_AMT, BUDGET_HRS, TEXT01, TEXT02, TEXT03, TEXT04, TEXT05, TEXT06, TEXT07, TEXT08, TEXT09, TEXT10, DATE01, DATE02, DATE03, DATE04, NMBR01, NMBR02, NMBR03, NMBR04, NMBR05, COMMENTS01, COMMENTS02, COMMENTS03, FILE_PATH}
            rowPROJECT_INFORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPROJECT_INFORow)
            Return rowPROJECT_INFORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByRGUID(ByVal RGUID As System.Guid) As PROJECT_INFORow
            Return CType(Me.Rows.Find(New Object() {RGUID}),PROJECT_INFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PROJECT_INFODataTable = CType(MyBase.Clone,PROJECT_INFODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PROJECT_INFODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRGUID = MyBase.Columns("RGUID")
            Me.columnPRJGUID = MyBase.Columns("PRJGUID")
            Me.columnPROJECT_NAME = MyBase.Columns("PROJECT_NAME")
            Me.columnREQUESTED = MyBase.Columns("REQUESTED")
            Me.columnREQUESTED_BY = MyBase.Columns("REQUESTED_BY")
            Me.columnDUE = MyBase.Columns("DUE")
            Me.columnORIGINAL_DUE = MyBase.Columns("ORIGINAL_DUE")
            Me.columnBUDGET_AMT = MyBase.Columns("BUDGET_AMT")
            Me.columnBUDGET_HRS = MyBase.Columns("BUDGET_HRS")
            Me.columnTEXT01 = MyBase.Columns("TEXT01")
            Me.columnTEXT02 = MyBase.Columns("TEXT02")
            Me.columnTEXT03 = MyBase.Columns("TEXT03")
            Me.columnTEXT04 = MyBase.Columns("TEXT04")
            Me.columnTEXT05 = MyBase.Columns("TEXT05")
            Me.columnTEXT06 = MyBase.Columns("TEXT06")
            Me.columnTEXT07 = MyBase.Columns("TEXT07")
            Me.columnTEXT08 = MyBase.Columns("TEXT08")
            Me.columnTEXT09 = MyBase.Columns("TEXT09")
            Me.columnTEXT10 = MyBase.Columns("TEXT10")
            Me.columnDATE01 = MyBase.Columns("DATE01")
            Me.columnDATE02 = MyBase.Columns("DATE02")
            Me.columnDATE03 = MyBase.Columns("DATE03")
            Me.columnDATE04 = MyBase.Columns("DATE04")
            Me.columnNMBR01 = MyBase.Columns("NMBR01")
            Me.columnNMBR02 = MyBase.Columns("NMBR02")
            Me.columnNMBR03 = MyBase.Columns("NMBR03")
            Me.columnNMBR04 = MyBase.Columns("NMBR04")
            Me.columnNMBR05 = MyBase.Columns("NMBR05")
            Me.columnCOMMENTS01 = MyBase.Columns("COMMENTS01")
            Me.columnCOMMENTS02 = MyBase.Columns("COMMENTS02")
            Me.columnCOMMENTS03 = MyBase.Columns("COMMENTS03")
            Me.columnFILE_PATH = MyBase.Columns("FILE_PATH")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRGUID = New Global.System.Data.DataColumn("RGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRGUID)
            Me.columnPRJGUID = New Global.System.Data.DataColumn("PRJGUID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRJGUID)
            Me.columnPROJECT_NAME = New Global.System.Data.DataColumn("PROJECT_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROJECT_NAME)
            Me.columnREQUESTED = New Global.System.Data.DataColumn("REQUESTED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTED)
            Me.columnREQUESTED_BY = New Global.System.Data.DataColumn("REQUESTED_BY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUESTED_BY)
            Me.columnDUE = New Global.System.Data.DataColumn("DUE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUE)
            Me.columnORIGINAL_DUE = New Global.System.Data.DataColumn("ORIGINAL_DUE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnORIGINAL_DUE)
            Me.columnBUDGET_AMT = New Global.System.Data.DataColumn("BUDGET_AMT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_AMT)
            Me.columnBUDGET_HRS = New Global.System.Data.DataColumn("BUDGET_HRS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBUDGET_HRS)
            Me.columnTEXT01 = New Global.System.Data.DataColumn("TEXT01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT01)
            Me.columnTEXT02 = New Global.System.Data.DataColumn("TEXT02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT02)
            Me.columnTEXT03 = New Global.System.Data.DataColumn("TEXT03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT03)
            Me.columnTEXT04 = New Global.System.Data.DataColumn("TEXT04", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT04)
            Me.columnTEXT05 = New Global.System.Data.DataColumn("TEXT05", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT05)
            Me.columnTEXT06 = New Global.System.Data.DataColumn("TEXT06", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT06)
            Me.columnTEXT07 = New Global.System.Data.DataColumn("TEXT07", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT07)
            Me.columnTEXT08 = New Global.System.Data.DataColumn("TEXT08", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT08)
            Me.columnTEXT09 = New Global.System.Data.DataColumn("TEXT09", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT09)
            Me.columnTEXT10 = New Global.System.Data.DataColumn("TEXT10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEXT10)
            Me.columnDATE01 = New Global.System.Data.DataColumn("DATE01", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE01)
            Me.columnDATE02 = New Global.System.Data.DataColumn("DATE02", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE02)
            Me.columnDATE03 = New Global.System.Data.DataColumn("DATE03", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE03)
            Me.columnDATE04 = New Global.System.Data.DataColumn("DATE04", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE04)
            Me.columnNMBR01 = New Global.System.Data.DataColumn("NMBR01", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMBR01)
            Me.columnNMBR02 = New Global.System.Data.DataColumn("NMBR02", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMBR02)
            Me.columnNMBR03 = New Global.System.Data.DataColumn("NMBR03", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMBR03)
            Me.columnNMBR04 = New Global.System.Data.DataColumn("NMBR04", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMBR04)
            Me.columnNMBR05 = New Global.System.Data.DataColumn("NMBR05", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNMBR05)
            Me.columnCOMMENTS01 = New Global.System.Data.DataColumn("COMMENTS01", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS01)
            Me.columnCOMMENTS02 = New Global.System.Data.DataColumn("COMMENTS02", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS02)
            Me.columnCOMMENTS03 = New Global.System.Data.DataColumn("COMMENTS03", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENTS03)
            Me.columnFILE_PATH = New Global.System.Data.DataColumn("FILE_PATH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILE_PATH)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRGUID}, true))
            Me.columnRGUID.AllowDBNull = false
            Me.columnRGUID.Unique = true
            Me.columnPRJGUID.AllowDBNull = false
            Me.columnPROJECT_NAME.MaxLength = 255
            Me.columnREQUESTED_BY.MaxLength = 50
            Me.columnTEXT01.MaxLength = 255
            Me.columnTEXT02.MaxLength = 255
            Me.columnTEXT03.MaxLength = 255
            Me.columnTEXT04.MaxLength = 255
            Me.columnTEXT05.MaxLength = 255
            Me.columnTEXT06.MaxLength = 255
            Me.columnTEXT07.MaxLength = 255
            Me.columnTEXT08.MaxLength = 255
            Me.columnTEXT09.MaxLength = 255
            Me.columnTEXT10.MaxLength = 255
            Me.columnCOMMENTS01.MaxLength = 1024
            Me.columnCOMMENTS02.MaxLength = 1024
            Me.columnCOMMENTS03.MaxLength = 1024
            Me.columnFILE_PATH.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPROJECT_INFORow() As PROJECT_INFORow
            Return CType(Me.NewRow,PROJECT_INFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PROJECT_INFORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PROJECT_INFORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PROJECT_INFORowChangedEvent) Is Nothing) Then
                RaiseEvent PROJECT_INFORowChanged(Me, New PROJECT_INFORowChangeEvent(CType(e.Row,PROJECT_INFORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PROJECT_INFORowChangingEvent) Is Nothing) Then
                RaiseEvent PROJECT_INFORowChanging(Me, New PROJECT_INFORowChangeEvent(CType(e.Row,PROJECT_INFORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PROJECT_INFORowDeletedEvent) Is Nothing) Then
                RaiseEvent PROJECT_INFORowDeleted(Me, New PROJECT_INFORowChangeEvent(CType(e.Row,PROJECT_INFORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PROJECT_INFORowDeletingEvent) Is Nothing) Then
                RaiseEvent PROJECT_INFORowDeleting(Me, New PROJECT_INFORowChangeEvent(CType(e.Row,PROJECT_INFORow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePROJECT_INFORow(ByVal row As PROJECT_INFORow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
