Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class ProjTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PROJECTSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECTS As PROJECTSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREVISEDNull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.REVISEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREVISEDNull()
            Me(Me.tablePROJECTS.REVISEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBILLABLENull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.BILLABLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBILLABLENull()
            Me(Me.tablePROJECTS.BILLABLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBILLEDNull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.BILLEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBILLEDNull()
            Me(Me.tablePROJECTS.BILLEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVATNull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.VATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVATNull()
            Me(Me.tablePROJECTS.VATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRIORITYNull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.PRIORITYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRIORITYNull()
            Me(Me.tablePROJECTS.PRIORITYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRUSHNull() As Boolean
            Return Me.IsNull(Me.tablePROJECTS.RUSHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRUSHNull()
            Me(Me.tablePROJECTS.RUSHColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECT_CATEGORIESRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECT_CATEGORIES As PROJECT_CATEGORIESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECT_CATEGORIES = CType(Me.Table,PROJECT_CATEGORIESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_CATEGORIES.RGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.RGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRJGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_CATEGORIES.PRJGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.PRJGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJCGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_CATEGORIES.PJCGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.PJCGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.SORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SORDER' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.SORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.XPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XPOS' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.XPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.YPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YPOS' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.YPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ENABLED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.ENABLEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ENABLED' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.ENABLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUIRED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.REQUIREDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUIRED' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.REQUIREDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL_USE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_CATEGORIES.INTERNAL_USEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL_USE' in table 'PROJECT_CATEGORIES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_CATEGORIES.INTERNAL_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tablePROJECT_CATEGORIES.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSORDERNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.SORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSORDERNull()
            Me(Me.tablePROJECT_CATEGORIES.SORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXPOSNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.XPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXPOSNull()
            Me(Me.tablePROJECT_CATEGORIES.XPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYPOSNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.YPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYPOSNull()
            Me(Me.tablePROJECT_CATEGORIES.YPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsENABLEDNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.ENABLEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetENABLEDNull()
            Me(Me.tablePROJECT_CATEGORIES.ENABLEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREQUIREDNull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.REQUIREDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREQUIREDNull()
            Me(Me.tablePROJECT_CATEGORIES.REQUIREDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINTERNAL_USENull() As Boolean
            Return Me.IsNull(Me.tablePROJECT_CATEGORIES.INTERNAL_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINTERNAL_USENull()
            Me(Me.tablePROJECT_CATEGORIES.INTERNAL_USEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PROJECT_FIELDSRow
        Inherits Global.System.Data.DataRow
        
        Private tablePROJECT_FIELDS As PROJECT_FIELDSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePROJECT_FIELDS = CType(Me.Table,PROJECT_FIELDSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.RGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.RGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRJGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.PRJGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.PRJGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PJFGUID() As System.Guid
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.PJFGUIDColumn),System.Guid)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.PJFGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD() As String
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.FIELDColumn),String)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.FIELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.PROMPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROMPT' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.PROMPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.METHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METHOD' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.DTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTYPE' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.DTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOOLTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.TOOLTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOOLTIP' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.TOOLTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINLEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.MINLENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MINLEN' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.MINLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAXLEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.MAXLENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAXLEN' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.MAXLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_WIDTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.LABEL_WIDTHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LABEL_WIDTH' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.LABEL_WIDTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_HEIGHT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.LABEL_HEIGHTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LABEL_HEIGHT' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.LABEL_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD_WIDTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.FIELD_WIDTHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_WIDTH' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.FIELD_WIDTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD_HEIGHT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.FIELD_HEIGHTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_HEIGHT' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.FIELD_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SORDER() As Integer
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.SORDERColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.SORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XPOS() As Integer
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.XPOSColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.XPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YPOS() As Integer
            Get
                Return CType(Me(Me.tablePROJECT_FIELDS.YPOSColumn),Integer)
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.YPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LISTVALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePROJECT_FIELDS.LISTVALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LISTVALUE' in table 'PROJECT_FIELDS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePROJECT_FIELDS.LISTVALUEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
