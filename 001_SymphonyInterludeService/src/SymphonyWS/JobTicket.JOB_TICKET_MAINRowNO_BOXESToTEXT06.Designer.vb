Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_BOXES() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NO_BOXESColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_BOXES' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NO_BOXESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PO_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PO_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO_NUM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PO_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDRESS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ADDRESSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ADDRESSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ADDRESS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ADDRESS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ADDRESS2' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ADDRESS2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CITY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property [STATE]() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZIP' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CONTACT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CONTACT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT_PHONE_EXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CONTACT_PHONE_EXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT_PHONE_EXT' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CONTACT_PHONE_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WEEKEND() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.WEEKENDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WEEKEND' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.WEEKENDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_COMPANY' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_ADDRESS01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_ADDRESS01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ADDRESS01' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_ADDRESS01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_ADDRESS02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_ADDRESS02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ADDRESS02' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_ADDRESS02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_CITY' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_STATE' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_ZIP' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_LOCATION' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELIVER_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DELIVER_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELIVER_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DELIVER_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_TO' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_COMPANY' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ADDRESS01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_ADDRESS01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ADDRESS01' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_ADDRESS01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ADDRESS02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_ADDRESS02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ADDRESS02' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_ADDRESS02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_CITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_CITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_CITY' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_CITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_STATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_STATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_STATE' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_STATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_ZIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_ZIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_ZIP' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_ZIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_LOCATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_LOCATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_LOCATION' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_LOCATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_PHONE' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.SHIP_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOCUMENT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DOCUMENT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCUMENT_NO' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DOCUMENT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.JOB_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_GROUP' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.JOB_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT01' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT02' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT03' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT04' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT05' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.TEXT06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT06' in table 'JOB_TICKET_MAIN' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.TEXT06Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
