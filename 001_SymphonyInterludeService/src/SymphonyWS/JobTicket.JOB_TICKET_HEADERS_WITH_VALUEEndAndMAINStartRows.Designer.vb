Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_HEADERS_WITH_VALUERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLISTVALUENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LISTVALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALIDATE_RULENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATE_RULEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALIDATE_RULENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATE_RULEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOOLTIPNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.TOOLTIPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOOLTIPNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.TOOLTIPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLABEL_WIDTHNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_WIDTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLABEL_WIDTHNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_WIDTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLABEL_HEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_HEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLABEL_HEIGHTNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_HEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIELD_WIDTHNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_WIDTHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIELD_WIDTHNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_WIDTHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIELD_HEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_HEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIELD_HEIGHTNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_HEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREQUIREDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.REQUIREDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREQUIREDNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.REQUIREDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALIDATENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALIDATENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINTERNAL_USENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.INTERNAL_USEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINTERNAL_USENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.INTERNAL_USEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCAN_DUPLICATENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CAN_DUPLICATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCAN_DUPLICATENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CAN_DUPLICATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsISSEARCHNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSEARCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetISSEARCHNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSEARCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsISSETNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetISSETNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVALUENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVALUENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCHARACTER_CASENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CHARACTER_CASEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCHARACTER_CASENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CHARACTER_CASEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_MAIN As JOB_TICKET_MAINDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableJOB_TICKET_MAIN = CType(Me.Table,JOB_TICKET_MAINDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTEGUID() As Global.System.Guid
            Get
                Dim value As Object = Me(Me.tableJOB_TICKET_MAIN.ROUTEGUIDColumn)
                If (value Is Nothing) Then
                    Return CType(Nothing,System.Guid)
                Else
                    Return CType(value,System.Guid)
                End If
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ROUTEGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOBGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOBGUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOBGUID' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOBGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JINFOGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JINFOGUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JINFOGUID' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JINFOGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JTYPESRGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JTYPESRGUIDColumn),System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JTYPESRGUID' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JTYPESRGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOB_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOB_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_SUB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOB_SUB_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOB_SUB_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SITE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PARENT_SITE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PARENT_SITEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PARENT_SITE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PARENT_SITEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRJGUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PRJGUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRJGUID' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PRJGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MSGID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.MSGIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MSGID' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.MSGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.INVOICEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.INVOICEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.INVOICE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.INVOICE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INVOICE_AMT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.INVOICE_AMTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVOICE_AMT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.INVOICE_AMTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FINAL_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.FINAL_STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINAL_STATUS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.FINAL_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDOR_INVOICE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VENDOR_INVOICE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDOR_INVOICE_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VENDOR_INVOICE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VENDED_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_TO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VENDED_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VENDED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_COST' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VENDED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_READY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VENDED_READYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_READY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VENDED_READYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SCHEDULEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCHEDULED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SCHEDULEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STARTED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.STARTEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STARTED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.STARTEDColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
