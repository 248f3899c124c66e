Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKETSRow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKETS As JOB_TICKETSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_ORIGINALS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.NO_ORIGINALSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_ORIGINALS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.NO_ORIGINALSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property QUANTITY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.QUANTITYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.QUANTITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOMER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CUSTOMERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOMER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CUSTOMERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLIENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CLIENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLIENT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CLIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PSJOBNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PSJOBNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSJOBNO' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PSJOBNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MATTER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.MATTERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MATTER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.MATTERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_TRACKING_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIP_TRACKING_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_TRACKING_NO' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIP_TRACKING_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIP_VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_VIA' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIP_VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_COST() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIP_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_COST' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIP_COSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIPPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPED' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIPPEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NQUEUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.NQUEUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NQUEUE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.NQUEUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NQ_METER_CNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.NQ_METER_CNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NQ_METER_CNT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.NQ_METER_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCT_EXEC() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ACCT_EXECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_EXEC' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ACCT_EXECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRADE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.GRADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRADE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.GRADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [STATUS]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.STATUSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATUS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.STATUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAST_STEP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.LAST_STEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_STEP' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.LAST_STEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWNER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.OWNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWNER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.OWNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSTRUCTIONS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.INSTRUCTIONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSTRUCTIONS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.INSTRUCTIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APPROVED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.APPROVED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APPROVED_BY' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.APPROVED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE_EXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PHONE_EXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE_EXT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PHONE_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILEPATH() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.FILEPATHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILEPATH' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.FILEPATHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [SETUP_TIME]() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SETUP_TIMEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETUP_TIME' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SETUP_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [CLEANUP_TIME]() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CLEANUP_TIMEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLEANUP_TIME' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CLEANUP_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PPMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPM' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.CPPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPP' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.CPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLU() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.PLUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [SHIFT]() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.SHIFTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIFT' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.SHIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property START_METER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.START_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_METER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.START_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property END_METER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.END_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'END_METER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.END_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WASTE_METER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.WASTE_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WASTE_METER' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.WASTE_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [ESTIMATED_HOURS]() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ESTIMATED_HOURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESTIMATED_HOURS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ESTIMATED_HOURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [ORIG_ESTIMATED_HOURS]() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKETS.ORIG_ESTIMATED_HOURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIG_ESTIMATED_HOURS' in table 'JOB_TICKETS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKETS.ORIG_ESTIMATED_HOURSColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
