Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_FAX' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_ROOM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.RECIPIENT_ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SENDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SENDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SENDER_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SENDER_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_ALT_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SENDER_ALT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_ALT_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SENDER_ALT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SENDER_ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_ROOM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SENDER_ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_FROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ITEM_FROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_FROM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ITEM_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLING_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BILLING_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLING_NO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BILLING_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MANIFEST() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.MANIFESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANIFEST' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.MANIFESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPED_VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIPPED_VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPED_VIA' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIPPED_VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PACKAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PACKAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PACKAGE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PACKAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DISTRIBUTE_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DISTRIBUTE_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTRIBUTE_TO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DISTRIBUTE_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILING() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.FILINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILING' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.FILINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_WHEN_READY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CALL_WHEN_READYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALL_WHEN_READY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CALL_WHEN_READYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOWNTIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DOWNTIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOWNTIME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DOWNTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TECHINCIAN() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TECHINCIANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TECHINCIAN' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TECHINCIANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONFIRMATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CONFIRMATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONFIRMATION' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CONFIRMATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TITLE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLUME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPEED() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SPEEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SPEEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUESTOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.REQUESTOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUESTOR_NAME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.REQUESTOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BUILDING() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BUILDINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUILDING' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BUILDINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FROM_FLOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.FROM_FLOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FROM_FLOOR' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.FROM_FLOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATTENTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ATTENTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTENTION' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ATTENTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE01() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.USRDATE01Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE01' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.USRDATE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE02() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.USRDATE02Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE02' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.USRDATE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE03() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.USRDATE03Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE03' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.USRDATE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE04() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.USRDATE04Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE04' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.USRDATE04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE05() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.USRDATE05Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE05' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.USRDATE05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIT01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BIT01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIT01' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BIT01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIT02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BIT02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIT02' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BIT02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIT03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BIT03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIT03' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BIT03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BIT04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BIT04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BIT04' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BIT04Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
