Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_JTINFORow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_JTINFO As JOB_TICKET_JTINFODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.JOB_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.JOB_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_SUB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.JOB_SUB_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.JOB_SUB_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TIMEKEEPER() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TIMEKEEPERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIMEKEEPER' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TIMEKEEPERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_TO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ROOM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FLOOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.FLOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FLOOR' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.FLOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCATION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAILCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.MAILCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAILCODE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.MAILCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_BOXES() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.NO_BOXESColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_BOXES' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.NO_BOXESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PO_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PO_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO_NUM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PO_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDRESS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ADDRESS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS2' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ADDRESS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CITY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [STATE]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [ZIP]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CONTACT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CONTACT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT_PHONE_EXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CONTACT_PHONE_EXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_PHONE_EXT' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CONTACT_PHONE_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEEKEND() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.WEEKENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEEKEND' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.WEEKENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_COMPANY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_ADDRESS01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ADDRESS01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ADDRESS01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ADDRESS01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_ADDRESS02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ADDRESS02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ADDRESS02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ADDRESS02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_CITY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_STATE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [DELIVER_ZIP]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ZIP' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_LOCATION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DELIVER_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DELIVER_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_TO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_COMPANY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ADDRESS01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_ADDRESS01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ADDRESS01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_ADDRESS01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ADDRESS02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_ADDRESS02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ADDRESS02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_ADDRESS02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_CITY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_STATE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ZIP' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_LOCATION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIP_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SHIP_PHONEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
