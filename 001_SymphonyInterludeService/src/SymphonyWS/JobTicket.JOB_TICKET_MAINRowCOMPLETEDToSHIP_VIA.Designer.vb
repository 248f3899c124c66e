Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPLETED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.COMPLETEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPLETED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.COMPLETEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPLETED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.COMPLETED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPLETED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.COMPLETED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CREATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CREATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CREATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.UPDATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.UPDATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCEPTED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ACCEPTEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCEPTED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ACCEPTEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCEPTED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ACCEPTED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCEPTED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ACCEPTED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.QA_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_DATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.QA_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_PASSED() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.QA_PASSEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_PASSED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.QA_PASSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QA_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.QA_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QA_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.QA_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLABLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BILLABLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLABLE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BILLABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BILLEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BILLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOT_BILLABLE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NOT_BILLABLEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOT_BILLABLE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NOT_BILLABLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ROUTEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROUTED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ROUTEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_TYPE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORIG_JOB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ORIG_JOB_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIG_JOB_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ORIG_JOB_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOB_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_TITLE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOB_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEPARTMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DEPARTMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPARTMENT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DEPARTMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUESTED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.REQUESTED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUESTED_DATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.REQUESTED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUESTED_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.REQUESTED_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUESTED_TIME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.REQUESTED_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUESTED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.REQUESTED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUESTED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.REQUESTED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORIG_DUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ORIG_DUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIG_DUE_DATE' in table 'JOB_TICKET_MAIN' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ORIG_DUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORIG_DUE_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ORIG_DUE_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIG_DUE_TIME' in table 'JOB_TICKET_MAIN' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ORIG_DUE_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DUE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DUE_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE_DATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DUE_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DUE_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DUE_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUE_TIME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DUE_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_SETS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NO_SETSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_SETS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NO_SETSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_ORIGINALS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NO_ORIGINALSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_ORIGINALS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NO_ORIGINALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUANTITY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.QUANTITYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CUSTOMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CUSTOMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CLIENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSJOBNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PSJOBNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSJOBNO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PSJOBNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATTER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.MATTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATTER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.MATTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_TRACKING_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_TRACKING_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_TRACKING_NO' in table 'JOB_TICKET_MAIN' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_TRACKING_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_VIA' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_VIAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
