Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_OPTIONSRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_OPTIONS As JOB_TICKET_OPTIONSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CATEGORY' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _OPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.OPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OPTION' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.OPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.METHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METHOD' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAXLEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.MAXLENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAXLEN' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.MAXLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.SORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SORDER' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.SORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.XPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XPOS' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.XPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.YPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YPOS' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.YPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STEP_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.STEP_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP_NO' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.STEP_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STEP_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.STEP_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP_NAME' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.STEP_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STEP_COST_CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.STEP_COST_CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP_COST_CODE' in table 'JOB_TICKET_OPTIONS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.STEP_COST_CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCESS_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.PROCESS_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCESS_RATE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.PROCESS_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCESS_METHOD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.PROCESS_METHODColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCESS_METHOD' in table 'JOB_TICKET_OPTIONS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.PROCESS_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.UNIT_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.UNIT_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LISTVALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.LISTVALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LISTVALUE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.LISTVALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property STEP_ENABLED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.STEP_ENABLEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STEP_ENABLED' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.STEP_ENABLEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INDENT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.INDENTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INDENT' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.INDENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISCOLOR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.ISCOLORColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISCOLOR' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.ISCOLORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESOURCE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.RESOURCEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESOURCE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.RESOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERSONNEL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.PERSONNELColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSONNEL' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.PERSONNELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MANUAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.MANUALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANUAL' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.MANUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SCHEDULE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.SCHEDULEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SCHEDULE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.SCHEDULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METERED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.METEREDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METERED' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.METEREDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MANDITORY() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.MANDITORYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANDITORY' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.MANDITORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RQ_TIME() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.RQ_TIMEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RQ_TIME' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.RQ_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SMC_SLIDES() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.SMC_SLIDESColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMC_SLIDES' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.SMC_SLIDESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAN_DUPLICATE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.CAN_DUPLICATEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAN_DUPLICATE' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.CAN_DUPLICATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROUTE_LIMITED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.ROUTE_LIMITEDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROUTE_LIMITED' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.ROUTE_LIMITEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOPTGUID() As Global.System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_OPTIONS.JOPTGUIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOPTGUID' in table 'JOB_TICKET_OPTIONS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_OPTIONS.JOPTGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.RGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            Me(Me.tableJOB_TICKET_OPTIONS.RGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.SITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITENull()
            Me(Me.tableJOB_TICKET_OPTIONS.SITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.JOB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            Me(Me.tableJOB_TICKET_OPTIONS.JOB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_SUB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.JOB_SUB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_SUB_NONull()
            Me(Me.tableJOB_TICKET_OPTIONS.JOB_SUB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCATEGORYNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.CATEGORYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCATEGORYNull()
            Me(Me.tableJOB_TICKET_OPTIONS.CATEGORYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_OPTIONNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.OPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_OPTIONNull()
            Me(Me.tableJOB_TICKET_OPTIONS.OPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMETHODNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_OPTIONS.METHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMETHODNull()
            Me(Me.tableJOB_TICKET_OPTIONS.METHODColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
