Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKETSRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKETS As JOB_TICKETSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BATES_NO1() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BATES_NO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BATES_NO1' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BATES_NO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BATES_NO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BATES_NO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BATES_NO2' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BATES_NO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEPT001() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.DEPT001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT001' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.DEPT001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT001() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.DPT001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT001' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.DPT001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRP001() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.GRP001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRP001' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.GRP001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT002() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.DPT002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT002' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.DPT002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRP002() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.GRP002Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRP002' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.GRP002Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COUNTRY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.COUNTRYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUNTRY' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.COUNTRYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLOSED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CLOSEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOSED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CLOSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAT_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.VAT_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT_RATE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.VAT_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NON_PRODUCTION() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.NON_PRODUCTIONColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NON_PRODUCTION' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.NON_PRODUCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOUCHER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.VOUCHERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOUCHER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.VOUCHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPING_CHARGE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIPPING_CHARGEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPING_CHARGE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIPPING_CHARGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SEND_EMAIL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SEND_EMAILColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEND_EMAIL' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SEND_EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TRACK_WORKFLOW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.TRACK_WORKFLOWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRACK_WORKFLOW' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.TRACK_WORKFLOWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BOSS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BOSSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BOSS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BOSSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VENDED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.VENDEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.VENDEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RUSH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.RUSHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RUSH' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.RUSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOTIFY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.NOTIFYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOTIFY' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.NOTIFYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OLIVER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.OLIVERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OLIVER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.OLIVERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bnQUEUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.bnQUEUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bnQUEUE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.bnQUEUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRIORITY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PRIORITYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRIORITY' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PRIORITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.DELIVERColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.DELIVERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN01() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BLN01Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN01' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BLN01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN02() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BLN02Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN02' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BLN02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN03() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BLN03Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN03' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BLN03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN04() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BLN04Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN04' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BLN04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLN05() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.BLN05Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLN05' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.BLN05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ROUTEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROUTED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ROUTEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REVISED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.REVISEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REVISED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.REVISEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VAT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.VATColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VAT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.VATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AUDIT_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.AUDIT_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUDIT_DATE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.AUDIT_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTE_LIMITED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ROUTE_LIMITEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROUTE_LIMITED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ROUTE_LIMITEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISRESERVATION() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ISRESERVATIONColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISRESERVATION' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ISRESERVATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKETS.RGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            Me(Me.tableJOB_TICKETS.RGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKETS.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableJOB_TICKETS.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKETS.JOB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            Me(Me.tableJOB_TICKETS.JOB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_SUB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKETS.JOB_SUB_NOColumn)
        End Function
        
    End Class
    
End Class
End Namespace
