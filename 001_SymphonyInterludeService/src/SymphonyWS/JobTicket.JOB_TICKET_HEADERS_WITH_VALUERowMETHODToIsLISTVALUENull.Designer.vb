Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_HEADERS_WITH_VALUERow
        Inherits Global.System.Data.DataRow
        
        Private tableJOB_TICKET_HEADERS_WITH_VALUE As JOB_TICKET_HEADERS_WITH_VALUEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.METHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METHOD' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.DTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTYPE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.DTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MINLEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MINLENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MINLEN' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MINLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MAXLEN() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MAXLENColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAXLEN' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MAXLENColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SORDER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SORDERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SORDER' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.XPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'XPOS' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.XPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.YPOSColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YPOS' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.YPOSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LISTVALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LISTVALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LISTVALUE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LISTVALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALIDATE_RULE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATE_RULEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALIDATE_RULE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATE_RULEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOOLTIP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.TOOLTIPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOOLTIP' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.TOOLTIPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_WIDTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_WIDTHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LABEL_WIDTH' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_WIDTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_HEIGHT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_HEIGHTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LABEL_HEIGHT' in table 'JOB_TICKET_HEADERS_WITH_VALUE' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LABEL_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD_WIDTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_WIDTHColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_WIDTH' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_WIDTHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD_HEIGHT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_HEIGHTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FIELD_HEIGHT' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELD_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUIRED() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.REQUIREDColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUIRED' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.REQUIREDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALIDATE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALIDATE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALIDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL_USE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.INTERNAL_USEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INTERNAL_USE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.INTERNAL_USEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAN_DUPLICATE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CAN_DUPLICATEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAN_DUPLICATE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CAN_DUPLICATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISSEARCH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSEARCHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSEARCH' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSEARCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ISSET() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSETColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ISSET' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.ISSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VALUE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CHARACTER_CASE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CHARACTER_CASEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHARACTER_CASE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.CHARACTER_CASEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.RGUIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.RGUIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SITEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SITEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_SUB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_SUB_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_SUB_NONull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_SUB_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFIELDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFIELDNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROMPTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.PROMPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROMPTNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.PROMPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMETHODNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.METHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMETHODNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.METHODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDTYPENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.DTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDTYPENull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.DTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMINLENNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MINLENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMINLENNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MINLENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMAXLENNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MAXLENColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMAXLENNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.MAXLENColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSORDERNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSORDERNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXPOSNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.XPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXPOSNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.XPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYPOSNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.YPOSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYPOSNull()
            Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.YPOSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLISTVALUENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.LISTVALUEColumn)
        End Function
        
    End Class
    
End Class
End Namespace
