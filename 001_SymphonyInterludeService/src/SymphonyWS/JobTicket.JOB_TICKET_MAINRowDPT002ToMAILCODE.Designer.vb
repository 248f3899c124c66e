Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT002() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DPT002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT002' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DPT002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRP002() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.GRP002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRP002' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.GRP002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.COUNTRYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUNTRY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.COUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLOSED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CLOSEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOSED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CLOSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAT_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VAT_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT_RATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VAT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NON_PRODUCTION() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NON_PRODUCTIONColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NON_PRODUCTION' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NON_PRODUCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOUCHER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VOUCHERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOUCHER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VOUCHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPING_CHARGE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIPPING_CHARGEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPING_CHARGE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIPPING_CHARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_EMAIL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SEND_EMAILColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_EMAIL' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SEND_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRACK_WORKFLOW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TRACK_WORKFLOWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRACK_WORKFLOW' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TRACK_WORKFLOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOSS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BOSSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOSS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BOSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VENDEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VENDEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RUSH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RUSHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUSH' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.RUSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTIFY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NOTIFYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTIFY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NOTIFYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OLIVER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.OLIVERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OLIVER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.OLIVERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bnQUEUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.bnQUEUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnQUEUE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.bnQUEUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIORITY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PRIORITYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PRIORITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BLN01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN01' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BLN01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BLN02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN02' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BLN02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BLN03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN03' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BLN03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BLN04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN04' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BLN04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BLN05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN05' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BLN05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REVISED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.REVISEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVISED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.REVISEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.VATColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AUDIT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.AUDIT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUDIT_DATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.AUDIT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTE_LIMITED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ROUTE_LIMITEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROUTE_LIMITED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ROUTE_LIMITEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISRESERVATION() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ISRESERVATIONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISRESERVATION' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ISRESERVATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCEPTED_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ACCEPTED_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCEPTED_DATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ACCEPTED_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIMEKEEPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TIMEKEEPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIMEKEEPER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TIMEKEEPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_TO' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROOM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FLOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.FLOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLOOR' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.FLOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCATION' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAILCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.MAILCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAILCODE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.MAILCODEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
