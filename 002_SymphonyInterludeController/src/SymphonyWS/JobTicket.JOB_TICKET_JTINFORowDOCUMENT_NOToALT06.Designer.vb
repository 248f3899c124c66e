Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_JTINFORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOCUMENT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DOCUMENT_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOCUMENT_NO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DOCUMENT_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.JOB_GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JOB_GROUP' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.JOB_GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT03' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT04' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT05' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT06' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT07() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT08() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT08' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT09() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT09' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEXT10() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TEXT10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEXT10' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TEXT10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT01() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT02() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML03' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI03' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN03' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT03() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT03' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML04' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI04' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN04' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT04() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT04' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML05' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI05' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN05' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT05() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT05' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML06' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.EML06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI06' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.CAI06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN06' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PHN06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT06() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT06' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT06Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
