Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_WORKFLOWRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_WORKFLOW As JOB_TICKET_WORKFLOWDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST_B() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_BColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST_B' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_BColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST_C() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_CColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST_C' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST_D() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_DColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST_D' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_DColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST_E() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_EColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST_E' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_EColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNIT_COST_F() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_FColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNIT_COST_F' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_FColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCESS_RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCESS_RATE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCESS_METHOD() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_METHODColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCESS_METHOD' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESOURCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESOURCE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property START_METER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.START_METERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.START_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property END_METER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.END_METERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'END_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.END_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WASTE_METER() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.WASTE_METERColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WASTE_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.WASTE_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERSONNEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PERSONNELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSONNEL' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PERSONNELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EST_HRS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.EST_HRSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_HRS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.EST_HRSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EST_QTY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.EST_QTYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EST_QTY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.EST_QTYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HOURS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.HOURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HOURS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.HOURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUANTITY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.QUANTITYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SLIDE01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLIDE01' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SLIDE02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLIDE02' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SLIDE03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SLIDE03' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.CREATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.CREATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.CREATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREATED_BY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.CREATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UPDATEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UPDATEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UPDATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UPDATED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UPDATED_BY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.UPDATED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PASSED() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PASSEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PASSED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PASSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROW_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ROW_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROW_TYPE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.ROW_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SIDES() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SIDESColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SIDES' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.SIDESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PAPER_TYPES() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PAPER_TYPESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAPER_TYPES' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PAPER_TYPESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LEVELGUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.LEVELGUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LEVELGUID' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.LEVELGUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESOURCE_RQ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCE_RQColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESOURCE_RQ' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCE_RQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERSON_RQ() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PERSON_RQColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSON_RQ' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.PERSON_RQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISMANUAL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISMANUALColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISMANUAL' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.ISMANUALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISMETERED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISMETEREDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISMETERED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.ISMETEREDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISCOLOR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISCOLORColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISCOLOR' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_WORKFLOW.ISCOLORColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
