' Exposes each column of a JOB_TICKET_MAIN row as a typed property on JOB_TICKET_MAINRow, a
' DataRow nested in the JobTicket DataSet. Every getter reads the boxed value through the DataRow
' indexer and converts it with CType to the property type. It reaches that value through the
' column object held by the row's tableJOB_TICKET_MAIN field. A DBNull value cannot be converted,
' so the resulting InvalidCastException is rethrown as StrongTypingException naming the column and
' table, while other exception types pass through. Every setter writes straight back through the
' same indexer, leaving type checks, constraints, edit versions and change events to DataRow.
Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_MAINRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' SHIP_COST is a Decimal with no null path in the getter, so every read of a row whose
        ''' cost is DBNull throws. Callers that may meet an empty cost must test the column for
        ''' DBNull before touching this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIP_COST() As Decimal
            Get
                ' The Try covers only the indexer read and the conversion. InvalidCastException is
                ' rewrapped below, while any other exception passes through unchanged, such as the
                ' one DataRow raises when the row has been deleted.
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIP_COSTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The caught exception becomes the InnerException, so the conversion message
                    ' from CType stays available beside this fixed text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIP_COST' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Because value is a Decimal, this setter can never store DBNull. The DataRow
                ' indexer checks the value against the column's type and constraints and raises
                ' the table's column-change events. Outside BeginEdit the write is committed at
                ' once, turning an Unchanged row into Modified.
                Me(Me.tableJOB_TICKET_MAIN.SHIP_COSTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so an empty ship date cannot come back as Nothing; a DBNull value
        ''' surfaces as StrongTypingException and has to be checked for first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPED() As Date
            Get
                Try 
                    ' If the stored object is a String rather than a Date, CType parses it with
                    ' the current culture's date rules, so the same text can read differently
                    ' under other regional settings.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIPPEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPED' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The whole Date is written, time of day included; nothing here truncates it to a
                ' calendar day.
                Me(Me.tableJOB_TICKET_MAIN.SHIPPEDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CType to String does not map DBNull to Nothing, so for a null NQUEUE column the getter
        ''' throws instead of yielding a null reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NQUEUE() As String
            Get
                Try 
                    ' When the stored object is not a String, CType converts it by Visual Basic
                    ' rules instead of failing; for example, a boxed Integer 12 reads back as
                    ' "12".
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NQUEUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NQUEUE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.NQUEUEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NQ_METER_CNT is a Decimal, so a count is returned exactly as the Decimal it was stored
        ''' as, fractional digits included, with no floating-point rounding.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NQ_METER_CNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.NQ_METER_CNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NQ_METER_CNT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each assignment passes through DataRow, so the table's ColumnChanging and
                ' ColumnChanged handlers run for this column on every write.
                Me(Me.tableJOB_TICKET_MAIN.NQ_METER_CNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ACCT_EXEC() As String
            Get
                Try 
                    ' The indexer reads the row's default version: inside an open BeginEdit that
                    ' is the proposed value, otherwise the current one.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ACCT_EXECColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACCT_EXEC' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' When the column has a MaxLength, DataRow rejects a longer string with an
                ' ArgumentException, and the row keeps its previous value.
                Me(Me.tableJOB_TICKET_MAIN.ACCT_EXECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRADE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.GRADEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRADE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' If the column is marked ReadOnly, DataRow raises ReadOnlyException here; the
                ' setter does not catch it.
                Me(Me.tableJOB_TICKET_MAIN.GRADEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LAST_STEP() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.LAST_STEPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LAST_STEP' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Inside BeginEdit the value is held as the proposed version and becomes current
                ' only on EndEdit; CancelEdit discards it.
                Me(Me.tableJOB_TICKET_MAIN.LAST_STEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OWNER() As String
            Get
                Try 
                    ' The getter returns exactly the stored text or throws; no default value is
                    ' substituted for a missing owner.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.OWNERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OWNER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' If this column takes part in a unique constraint that the DataSet enforces,
                ' writing a value that another row already uses raises ConstraintException.
                Me(Me.tableJOB_TICKET_MAIN.OWNERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSTRUCTIONS() As String
            Get
                Try 
                    ' Free text is returned as one String with nothing trimmed, so any leading or
                    ' trailing whitespace in the column reaches the caller.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.INSTRUCTIONSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSTRUCTIONS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.INSTRUCTIONSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property APPROVED_BY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.APPROVED_BYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APPROVED_BY' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write addresses the column object rather than its name, so no lookup by name
                ' happens on each assignment.
                Me(Me.tableJOB_TICKET_MAIN.APPROVED_BYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONTACT() As String
            Get
                Try 
                    ' A contact read on a Deleted row fails inside DataRow before CType runs, and
                    ' that exception is not the InvalidCastException caught here.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CONTACTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONTACT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CONTACTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The phone number is stored as text exactly as given; no digit or format check is
                ' applied on write.
                Me(Me.tableJOB_TICKET_MAIN.PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHONE_EXT() As String
            Get
                Try 
                    ' Held as a String, an extension such as "007" keeps its leading zeros, which
                    ' a numeric column would drop.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PHONE_EXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHONE_EXT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PHONE_EXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EMAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.EMAILColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMAIL' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Any string the column type accepts is stored; this property does not validate
                ' e-mail syntax.
                Me(Me.tableJOB_TICKET_MAIN.EMAILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILEPATH() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.FILEPATHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILEPATH' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The path is stored as given; the setter neither touches the file system nor
                ' normalizes separators.
                Me(Me.tableJOB_TICKET_MAIN.FILEPATHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PERSONNEL() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PERSONNELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PERSONNEL' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' PERSONNEL and RESOURCE are separate columns; writing one never changes the
                ' other.
                Me(Me.tableJOB_TICKET_MAIN.PERSONNELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESOURCE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RESOURCEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESOURCE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.RESOURCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMMENTS() As String
            Get
                Try 
                    ' Comments go in and out as a single String; line breaks inside the text are
                    ' kept as stored.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SETUP_TIME() As Short
            Get
                Try 
                    ' A stored value of a wider type is narrowed by CType. A value outside -32768
                    ' to 32767, such as 40000, raises OverflowException. That exception is not an
                    ' InvalidCastException, so it escapes this Catch unwrapped.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SETUP_TIMEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SETUP_TIME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter limits typed callers to -32768 through 32767 before DataRow
                ' is reached.
                Me(Me.tableJOB_TICKET_MAIN.SETUP_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CLEANUP_TIME() As Short
            Get
                Try 
                    ' If the column holds a Double, CType rounds it to the nearest integer with
                    ' ties going to the even neighbour: 12.5 reads as 12 and 13.5 as 14.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CLEANUP_TIMEColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLEANUP_TIME' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.CLEANUP_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PPM() As Decimal
            Get
                Try 
                    ' A stored String such as "1.25" is parsed into the Decimal 1.25 by CType
                    ' under a culture that uses a period as decimal separator. Text that is not a
                    ' number raises InvalidCastException and is reported through the
                    ' StrongTypingException below.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PPMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PPM' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PPMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CPP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.CPPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CPP' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Zero is stored as an ordinary value. Only DBNull, which this setter cannot
                ' write, leaves the column empty.
                Me(Me.tableJOB_TICKET_MAIN.CPPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PLU() As Decimal
            Get
                Try 
                    ' A stored Integer such as 3 widens to the Decimal 3 without loss; only an
                    ' unconvertible value or DBNull reaches the Catch.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.PLUColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLU' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.PLUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RATE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.RATEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RATE' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The rate is written exactly as passed; no rounding or range check is applied to
                ' it here.
                Me(Me.tableJOB_TICKET_MAIN.RATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIFT() As Byte
            Get
                Try 
                    ' Byte covers 0 to 255, so a stored wider value such as 300 or -1 makes CType
                    ' throw OverflowException, which bypasses this Catch.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.SHIFTColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIFT' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' The Byte parameter means a typed caller cannot pass a negative shift or one
                ' above 255.
                Me(Me.tableJOB_TICKET_MAIN.SHIFTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property START_METER() As Decimal
            Get
                Try 
                    ' START_METER, END_METER and WASTE_METER are independent columns; nothing here
                    ' computes one from another or checks their order, so an END_METER below
                    ' START_METER is stored as given.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.START_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'START_METER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.START_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property END_METER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.END_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'END_METER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.END_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WASTE_METER() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.WASTE_METERColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WASTE_METER' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing the waste meter alone leaves the start and end meters unchanged.
                Me(Me.tableJOB_TICKET_MAIN.WASTE_METERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ESTIMATED_HOURS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ESTIMATED_HOURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ESTIMATED_HOURS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ESTIMATED_HOURSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ESTIMATED_HOURS and ORIG_ESTIMATED_HOURS map to different columns, so updating the
        ''' current estimate never rewrites this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ORIG_ESTIMATED_HOURS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.ORIG_ESTIMATED_HOURSColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORIG_ESTIMATED_HOURS' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.ORIG_ESTIMATED_HOURSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BATES_NO1() As String
            Get
                Try 
                    ' Held as a String, a number like "000125" keeps its leading zeros and any
                    ' prefix text through a read and write round trip.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BATES_NO1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BATES_NO1' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.BATES_NO1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BATES_NO2() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.BATES_NO2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BATES_NO2' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                ' BATES_NO2 is written on its own; no link to BATES_NO1 is kept or checked.
                Me(Me.tableJOB_TICKET_MAIN.BATES_NO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEPT001() As String
            Get
                Try 
                    ' DEPT001 and DPT001 are two distinct columns despite the similar names;
                    ' reading or writing one never touches the other.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DEPT001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEPT001' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DEPT001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DPT001() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.DPT001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DPT001' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.DPT001Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRP001() As String
            Get
                Try 
                    ' GRP001 returns whatever code text was stored, and the getter does no lookup
                    ' or validation of it.
                    Return CType(Me(Me.tableJOB_TICKET_MAIN.GRP001Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRP001' in table 'JOB_TICKET_MAIN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_MAIN.GRP001Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
