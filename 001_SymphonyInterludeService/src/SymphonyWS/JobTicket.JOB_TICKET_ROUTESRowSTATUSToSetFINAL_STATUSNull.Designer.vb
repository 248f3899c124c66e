Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_ROUTESRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_ROUTES As JOB_TICKET_ROUTESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FINAL_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.FINAL_STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FINAL_STATUS' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.FINAL_STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDOR_INVOICE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.VENDOR_INVOICE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDOR_INVOICE_NO' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.VENDOR_INVOICE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.VENDED_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_TO' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.VENDED_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.VENDED_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_COST' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.VENDED_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED_READY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.VENDED_READYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED_READY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.VENDED_READYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.SCHEDULEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCHEDULED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.SCHEDULEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STARTED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.STARTEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STARTED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.STARTEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPLETED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.COMPLETEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPLETED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.COMPLETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPLETED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.COMPLETED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPLETED_BY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.COMPLETED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.CREATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.CREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.CREATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_BY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.CREATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.UPDATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED_BY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.UPDATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCEPTED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.ACCEPTEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCEPTED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.ACCEPTEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCEPTED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.ACCEPTED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCEPTED_BY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.ACCEPTED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.QA_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_DATE' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.QA_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_PASSED() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.QA_PASSEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_PASSED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.QA_PASSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.QA_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_BY' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.QA_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLABLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.BILLABLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLABLE' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.BILLABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.BILLEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLED' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.BILLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOT_BILLABLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.NOT_BILLABLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOT_BILLABLE' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.NOT_BILLABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEADLINE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.DEADLINEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEADLINE' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.DEADLINEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERSONNEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.PERSONNELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSONNEL' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.PERSONNELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESOURCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_ROUTES.RESOURCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESOURCE' in table 'JOB_TICKET_ROUTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_ROUTES.RESOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.RGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            Me(Me.tableJOB_TICKET_ROUTES.RGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.JOB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            Me(Me.tableJOB_TICKET_ROUTES.JOB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_SUB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.JOB_SUB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_SUB_NONull()
            Me(Me.tableJOB_TICKET_ROUTES.JOB_SUB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.SITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITENull()
            Me(Me.tableJOB_TICKET_ROUTES.SITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPARENT_SITENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.PARENT_SITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPARENT_SITENull()
            Me(Me.tableJOB_TICKET_ROUTES.PARENT_SITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPRJGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.PRJGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPRJGUIDNull()
            Me(Me.tableJOB_TICKET_ROUTES.PRJGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMSGIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.MSGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMSGIDNull()
            Me(Me.tableJOB_TICKET_ROUTES.MSGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICEDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.INVOICEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICEDNull()
            Me(Me.tableJOB_TICKET_ROUTES.INVOICEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.INVOICE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_NONull()
            Me(Me.tableJOB_TICKET_ROUTES.INVOICE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINVOICE_AMTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.INVOICE_AMTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINVOICE_AMTNull()
            Me(Me.tableJOB_TICKET_ROUTES.INVOICE_AMTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSTATUSNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSTATUSNull()
            Me(Me.tableJOB_TICKET_ROUTES.STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFINAL_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_ROUTES.FINAL_STATUSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFINAL_STATUSNull()
            Me(Me.tableJOB_TICKET_ROUTES.FINAL_STATUSColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
