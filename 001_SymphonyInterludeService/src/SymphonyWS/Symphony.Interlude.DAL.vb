' Gives typed, per-column access to rows of three tables in the JobTicket dataset: job ticket
' notes, job ticket labels, and job ticket headers with a value. Each row class keeps a reference
' to its owning typed table and passes that table's column objects as keys to the DataRow indexer,
' so every property read or write goes straight to the row's stored value. Getters convert the
' boxed value with CType and rewrap the InvalidCastException that a DBNull value causes as a
' StrongTypingException naming the column and table. Paired IsXNull and SetXNull methods let
' callers test for an empty column before reading it, or clear one.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Xml.Serialization

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits DataSet
    
    Partial Public Class JOB_TICKET_NOTESRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed owning table whose column objects every accessor and null test in this class uses
        ''' as its lookup key, so it must refer to the row's table before any member below is
        ''' called.
        ''' </summary>
        Private tableJOB_TICKET_NOTES As JOB_TICKET_NOTESDataTable
        
        ''' <summary>
        ''' Reads SITE by indexing the row with the table's SITE column and casting the boxed value
        ''' to String. A DBNull value makes the cast fail, and the Catch turns that into an error
        ''' that names the column, so call IsSITENull first when the column may be empty.
        ''' DebuggerNonUserCode makes the debugger step over this accessor by default.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE() As String
            Get
                Try 
                    ' Indexing by DataColumn reads the row's current version; on a row that has
                    ' been deleted the indexer throws DeletedRowInaccessibleException, which is
                    ' not an InvalidCastException and so passes through uncaught.
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.SITEColumn),String)
                Catch e As InvalidCastException
                    ' The original cast exception is kept as the inner exception, so its message
                    ' and stack remain available when tracing which value failed.
                    Throw New StrongTypingException("The value for column 'SITE' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the indexer lets the column enforce its data type and
                ' constraints. For a row already attached to its table, a change to an Unchanged
                ' row moves it to Modified, so change tracking picks it up.
                Me(Me.tableJOB_TICKET_NOTES.SITEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read pattern for the job number: an empty job number throws rather than returning
        ''' Nothing, so IsJOB_NONull is the way to test for absence before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.JOB_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                ' No trimming or validation happens here; whatever string is passed is what the
                ' column stores, subject to the column's own constraints.
                Me(Me.tableJOB_TICKET_NOTES.JOB_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For example, a note whose JOB_SUB_NO holds "02" returns "02"; after SetJOB_SUB_NONull,
        ''' IsJOB_SUB_NONull returns True and this getter throws StrongTypingException instead of
        ''' returning a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_SUB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.JOB_SUB_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_NOTES.JOB_SUB_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free-text note body; like the other string columns, an empty database value arrives as
        ''' DBNull, not as an empty string, so check IsCOMMENTSNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.COMMENTSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_NOTES.COMMENTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads the author of the note; DBNull is reported through StrongTypingException, so
        ''' callers that tolerate a missing author must test IsCREATED_BYNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.CREATED_BYColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CREATED_BY' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_NOTES.CREATED_BYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType unboxes the stored value as a Date; there is no fallback such as Date.MinValue, so
        ''' an empty CREATED column always surfaces as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CREATED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_NOTES.CREATEDColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CREATED' in table 'JOB_TICKET_NOTES' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date is a value type and cannot itself be DBNull, so clearing this column goes
                ' through SetCREATEDNull rather than this setter.
                Me(Me.tableJOB_TICKET_NOTES.CREATEDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the RGUID column holds DBNull in the row's current version; this is the only
        ''' RGUID member in this class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.RGUIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            ' Convert.DBNull is the same object as DBNull.Value. Storing it empties the column,
            ' and the column rejects it with NoNullAllowedException when it disallows nulls.
            Me(Me.tableJOB_TICKET_NOTES.RGUIDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checks SITE for DBNull without a cast, so unlike the SITE getter it never throws for an
        ''' empty value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSITENull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.SITEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSITENull()
            Me(Me.tableJOB_TICKET_NOTES.SITEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            ' Reading through IsNull avoids the cast in JOB_NO, which is why this test is the safe
            ' first step before that getter.
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.JOB_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            ' After this call, IsJOB_NONull returns True and reading JOB_NO throws until a new
            ' string is assigned.
            Me(Me.tableJOB_TICKET_NOTES.JOB_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_SUB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.JOB_SUB_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_SUB_NONull()
            Me(Me.tableJOB_TICKET_NOTES.JOB_SUB_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCOMMENTSNull() As Boolean
            ' Tests the note body for DBNull; an empty string stored in the column is not DBNull,
            ' so this returns False for "".
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.COMMENTSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCOMMENTSNull()
            Me(Me.tableJOB_TICKET_NOTES.COMMENTSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREATED_BYNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.CREATED_BYColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREATED_BYNull()
            ' Clears the author; the CREATED_BY getter then throws until a value is assigned
            ' again.
            Me(Me.tableJOB_TICKET_NOTES.CREATED_BYColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCREATEDNull() As Boolean
            ' Lets callers tell an unset creation time apart from a real one, since the CREATED
            ' getter has no default to return.
            Return Me.IsNull(Me.tableJOB_TICKET_NOTES.CREATEDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCREATEDNull()
            ' Stores DBNull in the creation time column, the only way to empty it given that the
            ' CREATED property takes a non-nullable Date.
            Me(Me.tableJOB_TICKET_NOTES.CREATEDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class JOB_TICKET_LABELSRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed owning table, set once in the constructor and used by every accessor to reach its
        ''' column objects.
        ''' </summary>
        Private tableJOB_TICKET_LABELS As JOB_TICKET_LABELSDataTable
        
        ''' <summary>
        ''' DataRowBuilder is supplied by the DataTable machinery, so label rows come from the
        ''' table's row-creation methods rather than from callers constructing them directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Casting Me.Table once here caches the typed table; if the row belonged to some other
            ' table type, this cast would throw InvalidCastException during construction.
            Me.tableJOB_TICKET_LABELS = CType(Me.Table,JOB_TICKET_LABELSDataTable)
        End Sub
        
        ''' <summary>
        ''' Unboxes the stored value as a Guid; a DBNull RGUID cannot become a Guid, so the failure
        ''' is rewrapped as StrongTypingException naming RGUID and JOB_TICKET_LABELS.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RGUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.RGUIDColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RGUID' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Guid is a value type, so this setter always stores a real identifier; use
                ' SetRGUIDNull to empty the column.
                Me(Me.tableJOB_TICKET_LABELS.RGUIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.JOB_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.JOB_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMPT() As String
            Get
                Try 
                    ' Same pattern for the label's prompt text: a stored string is returned as is,
                    ' and DBNull throws StrongTypingException.
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.PROMPTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PROMPT' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.PROMPTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unboxes the width as an Integer; an empty column throws rather than reporting 0, so
        ''' IsLABEL_WIDTHNull is needed to tell "no width" from a width of 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_WIDTH() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.LABEL_WIDTHColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LABEL_WIDTH' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.LABEL_WIDTHColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LABEL_HEIGHT() As Integer
            Get
                Try 
                    ' Like LABEL_WIDTH, the height comes back as an Integer, and an empty column
                    ' is reported by exception, not as 0.
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.LABEL_HEIGHTColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LABEL_HEIGHT' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.LABEL_HEIGHTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' XPOS is a Short, so it holds -32768 to 32767. Because the setter takes a Short, a
        ''' caller's Integer of 40000 cannot be stored: its conversion to Short overflows before the
        ''' setter runs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property XPOS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.XPOSColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'XPOS' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.XPOSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property YPOS() As Short
            Get
                Try 
                    ' Unboxes the vertical position as a Short; a stored 120 reads back as 120,
                    ' while DBNull throws StrongTypingException.
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.YPOSColumn),Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'YPOS' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.YPOSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unboxes a Boolean flag; an empty column is neither True nor False here and throws, so
        ''' IsINTERNAL_USENull separates "unset" from False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INTERNAL_USE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_LABELS.INTERNAL_USEColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'INTERNAL_USE' in table 'JOB_TICKET_LABELS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_LABELS.INTERNAL_USEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRGUIDNull() As Boolean
            ' True when this label row has no RGUID stored; test this before reading RGUID.
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.RGUIDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRGUIDNull()
            Me(Me.tableJOB_TICKET_LABELS.RGUIDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsJOB_NONull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.JOB_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetJOB_NONull()
            ' Empties the job number; afterwards IsJOB_NONull returns True and the JOB_NO getter
            ' throws.
            Me(Me.tableJOB_TICKET_LABELS.JOB_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsPROMPTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.PROMPTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetPROMPTNull()
            Me(Me.tableJOB_TICKET_LABELS.PROMPTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLABEL_WIDTHNull() As Boolean
            ' Tests the width for DBNull without unboxing, so it never throws for an empty column.
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.LABEL_WIDTHColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLABEL_WIDTHNull()
            Me(Me.tableJOB_TICKET_LABELS.LABEL_WIDTHColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsLABEL_HEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.LABEL_HEIGHTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetLABEL_HEIGHTNull()
            ' Clears the height; the column rejects this if it disallows nulls.
            Me(Me.tableJOB_TICKET_LABELS.LABEL_HEIGHTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsXPOSNull() As Boolean
            ' Checks the horizontal position for DBNull; the Short getter cannot represent "no
            ' position", so this is the only way to detect it.
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.XPOSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetXPOSNull()
            Me(Me.tableJOB_TICKET_LABELS.XPOSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsYPOSNull() As Boolean
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.YPOSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetYPOSNull()
            ' Clears the vertical position; reading YPOS afterwards throws until a Short is
            ' assigned again.
            Me(Me.tableJOB_TICKET_LABELS.YPOSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINTERNAL_USENull() As Boolean
            ' Distinguishes an unset internal-use flag from False; the getter cannot make that
            ' distinction.
            Return Me.IsNull(Me.tableJOB_TICKET_LABELS.INTERNAL_USEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINTERNAL_USENull()
            ' Stores DBNull in the flag, leaving it neither True nor False; the INTERNAL_USE
            ' getter then throws.
            Me(Me.tableJOB_TICKET_LABELS.INTERNAL_USEColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class JOB_TICKET_HEADERS_WITH_VALUERow
        Inherits DataRow
        
        ''' <summary>
        ''' Built only through a DataRowBuilder from the table machinery; the typed table is cached
        ''' so the accessors below can use its column objects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' If Me.Table is not a JOB_TICKET_HEADERS_WITH_VALUEDataTable, this cast throws
            ' InvalidCastException and the row is never created.
            Me.tableJOB_TICKET_HEADERS_WITH_VALUE = CType(Me.Table,JOB_TICKET_HEADERS_WITH_VALUEDataTable)
        End Sub
        
        ''' <summary>
        ''' Unlike the other getters, ID has no Try, so a DBNull ID surfaces as the raw
        ''' InvalidCastException rather than as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unboxes the row's Guid; an empty RGUID is reported through StrongTypingException naming
        ''' this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RGUID() As System.Guid
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.RGUIDColumn),System.Guid)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RGUID' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.RGUIDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SITE() As String
            Get
                Try 
                    ' Reads the site as a String; DBNull throws StrongTypingException instead of
                    ' returning Nothing.
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SITEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SITE' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.SITEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_NO() As String
            Get
                Try 
                    ' Same cast-and-rewrap pattern for this table's job number column.
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_NO' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JOB_SUB_NO() As String
            Get
                Try 
                    ' Returns the sub number exactly as stored; an empty column throws rather than
                    ' yielding an empty string.
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_SUB_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'JOB_SUB_NO' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.JOB_SUB_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads FIELD as a String through the table's FIELD column; an empty value throws
        ''' StrongTypingException naming FIELD and this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FIELD() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'FIELD' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                ' Stores the string through the indexer so the column checks its type and
                ' constraints, and an Unchanged attached row becomes Modified.
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.FIELDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads this table's prompt text with the same cast-and-rewrap pattern; a DBNull prompt
        ''' throws StrongTypingException rather than returning Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.PROMPTColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PROMPT' in table 'JOB_TICKET_HEADERS_WITH_VALUE' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the prompt through the DataRow indexer; any string is accepted here, and
                ' only the column's own constraints can reject it.
                Me(Me.tableJOB_TICKET_HEADERS_WITH_VALUE.PROMPTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
