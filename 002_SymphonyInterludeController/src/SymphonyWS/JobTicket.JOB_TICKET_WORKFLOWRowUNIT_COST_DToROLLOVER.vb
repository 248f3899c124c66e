' Gives each column of a JOB_TICKET_WORKFLOW row a typed property, so callers read and write
' decimals, shorts, integers, strings, dates and booleans instead of untyped Object values from
' the DataRow indexer. Every getter fetches the cell through the row's indexer, using a column
' object taken from the owning-table field, and converts it with CType. A failed conversion, most
' often a DBNull cell, becomes a StrongTypingException. Every setter stores the value back through
' the same indexer, so the usual DataRow handling of change events, edit versions and row state
' applies. The properties share no state beyond that table field and need no call order among
' themselves.
#Region "Imports"

Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.CodeDom.Compiler

#End Region

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits DataSet

    Partial Public Class JOB_TICKET_WORKFLOWRow
        Inherits DataRow

        ''' <summary>
        ''' Table that owns this row; every property reads its column objects from here, so the
        ''' field has to reference the row's own table before any property is used, or each accessor
        ''' fails with a NullReferenceException. Indexing by DataColumn object rather than by column
        ''' name skips the name lookup that the string overload of the indexer would repeat on every
        ''' access.
        ''' </summary>
        Private tableJOB_TICKET_WORKFLOW As JOB_TICKET_WORKFLOWDataTable

        ''' <summary>
        ''' DebuggerNonUserCodeAttribute makes the debugger step over this accessor by default; the
        ''' same attribute pair sits on every property below, so stepping into any of them lands
        ''' back in the caller.
        ''' </summary>
        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UNIT_COST_D() As Decimal
            Get
                ' Only InvalidCastException is translated here; any other failure leaves the
                ' getter unchanged, such as DeletedRowInaccessibleException when the row has been
                ' deleted, or OverflowException from a narrowing conversion.
                Try
                    ' CType from Object goes through the Visual Basic runtime conversion, which is
                    ' looser than a plain unbox: a Decimal cell of 12.50 comes back as 12.50, but
                    ' DBNull.Value has no conversion to Decimal and raises InvalidCastException.
                    ' The indexer returns the row's default version, which is the proposed value
                    ' while the row is between BeginEdit and EndEdit.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_DColumn), Decimal)
                Catch e As InvalidCastException
                    ' Wraps the cast failure so callers meet one exception type for a missing
                    ' value across all typed properties, with the original kept as the inner
                    ' exception; code that may meet a null cell has to test for DBNull before
                    ' reading, because no default value is returned.
                    Throw New StrongTypingException("The value for column 'UNIT_COST_D' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Writing through the indexer applies the column's type and constraint checks,
                ' raises the table's ColumnChanging and ColumnChanged events, and moves an
                ' Unchanged row to Modified, so a later adapter update picks the change up. Inside
                ' BeginEdit the value stays proposed until EndEdit.
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_DColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UNIT_COST_E() As Decimal
            Get
                Try
                    ' The unit cost properties map to separate columns and nothing here keeps them
                    ' in step; setting UNIT_COST_D to 5.00 leaves UNIT_COST_E and UNIT_COST_F at
                    ' whatever they already held.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_EColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UNIT_COST_E' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                ' Same write path as UNIT_COST_D: the Decimal is boxed and handed to the indexer,
                ' and the column's own DataType decides how it is stored.
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_EColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UNIT_COST_F() As Decimal
            Get
                Try
                    ' A DBNull in UNIT_COST_F raises StrongTypingException even when the other two
                    ' unit costs hold values; each column is checked on its own when read.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_FColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UNIT_COST_F' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.UNIT_COST_FColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PROCESS_RATE() As Decimal
            Get
                Try
                    ' Read exactly as stored, with no rounding or scaling applied in this
                    ' accessor.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_RATEColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PROCESS_RATE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_RATEColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PROCESS_METHOD() As Short
            Get
                Try
                    ' The runtime conversion to Short rounds fractional sources to the nearest
                    ' even number, so a cell holding 2.5 would give 2 and 3.5 would give 4; a
                    ' value outside -32768 to 32767 raises OverflowException, which the Catch
                    ' below does not handle.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_METHODColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PROCESS_METHOD' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                ' The parameter is Short, so a caller holding an Integer needs an explicit
                ' narrowing conversion under Option Strict before calling.
                Me(Me.tableJOB_TICKET_WORKFLOW.PROCESS_METHODColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RESOURCE() As String
            Get
                Try
                    ' The runtime conversion of DBNull to String raises InvalidCastException, so a
                    ' null text column does not come back as Nothing or an empty string; it raises
                    ' StrongTypingException just as the numeric properties do.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RESOURCE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCEColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property START_METER() As Integer
            Get
                Try
                    ' The three meter readings are independent columns; setting START_METER to 100
                    ' and END_METER to 250 leaves WASTE_METER as it was, since nothing in this
                    ' class derives one reading from the others.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.START_METERColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'START_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_WORKFLOW.START_METERColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property END_METER() As Integer
            Get
                Try
                    ' Integer reading within -2,147,483,648 to 2,147,483,647; a stored value
                    ' outside that range would raise OverflowException rather than the
                    ' StrongTypingException below.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.END_METERColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'END_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_WORKFLOW.END_METERColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property WASTE_METER() As Integer
            Get
                Try
                    ' Read on its own like the other meters; no check here compares it with
                    ' START_METER or END_METER.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.WASTE_METERColumn), Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'WASTE_METER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tableJOB_TICKET_WORKFLOW.WASTE_METERColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PERSONNEL() As String
            Get
                Try
                    ' Same DBNull handling as RESOURCE: a null cell raises instead of returning
                    ' Nothing.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PERSONNELColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PERSONNEL' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.PERSONNELColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EST_HRS() As Decimal
            Get
                Try
                    ' The estimate and the actual value sit in separate columns; writing HOURS as
                    ' 3.25 leaves EST_HRS unchanged.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.EST_HRSColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EST_HRS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.EST_HRSColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property EST_QTY() As Decimal
            Get
                Try
                    ' As with EST_HRS, this estimate is independent of QUANTITY, and each getter
                    ' raises on its own DBNull.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.EST_QTYColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'EST_QTY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.EST_QTYColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property HOURS() As Decimal
            Get
                Try
                    ' Any stored decimal fraction comes back as stored, with no rounding in this
                    ' accessor.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.HOURSColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'HOURS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.HOURSColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property QUANTITY() As Decimal
            Get
                Try
                    ' Independent of EST_QTY; nothing here copies or compares the two.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.QUANTITYColumn), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'QUANTITY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.QUANTITYColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SLIDE01() As Decimal
            Get
                Try
                    ' The three SLIDE properties are read and written one column at a time, so a
                    ' caller that needs all three must expect a separate exception for each null
                    ' cell.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE01Column), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SLIDE01' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE01Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SLIDE02() As Decimal
            Get
                Try
                    ' Same Decimal path as SLIDE01; a DBNull here does not affect reading SLIDE01
                    ' or SLIDE03.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE02Column), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SLIDE02' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE02Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SLIDE03() As Decimal
            Get
                Try
                    ' Last of the three SLIDE columns, handled the same way as the other two.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE03Column), Decimal)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SLIDE03' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tableJOB_TICKET_WORKFLOW.SLIDE03Column) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property COMMENTS() As String
            Get
                Try
                    ' Returned as stored, with no trimming or length check here; a DBNull raises
                    ' like the other text columns.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.COMMENTSColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.COMMENTSColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CREATED() As Date
            Get
                Try
                    ' The runtime conversion to Date raises InvalidCastException for DBNull, so a
                    ' missing timestamp becomes StrongTypingException rather than Date.MinValue or
                    ' any other fallback.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.CREATEDColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CREATED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                ' Setting CREATED does not stamp CREATED_BY, UPDATED or UPDATED_BY; each audit
                ' column changes only when its own setter is called.
                Me(Me.tableJOB_TICKET_WORKFLOW.CREATEDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CREATED_BY() As String
            Get
                Try
                    ' Independent of CREATED; either cell can be null while the other holds a
                    ' value.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.CREATED_BYColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'CREATED_BY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.CREATED_BYColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UPDATED() As Date
            Get
                Try
                    ' Nothing here updates this column automatically when other properties are
                    ' written; a caller has to set it explicitly.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UPDATEDColumn), Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UPDATED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tableJOB_TICKET_WORKFLOW.UPDATEDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property UPDATED_BY() As String
            Get
                Try
                    ' Paired in name with UPDATED, but written only by its own setter, so setting
                    ' UPDATED leaves this value as before.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.UPDATED_BYColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'UPDATED_BY' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.UPDATED_BYColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PASSED() As String
            Get
                Try
                    ' A text column, not a Boolean; the value is returned exactly as stored, with
                    ' no interpretation in this class.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PASSEDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PASSED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.PASSEDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ROW_TYPE() As String
            Get
                Try
                    ' Returned as stored, with no check against any fixed set of values here.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ROW_TYPEColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ROW_TYPE' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.ROW_TYPEColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property SIDES() As Short
            Get
                Try
                    ' Same Short conversion rules as PROCESS_METHOD, including rounding to even
                    ' and an uncaught OverflowException outside the Short range.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.SIDESColumn), Short)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'SIDES' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Short)
                Me(Me.tableJOB_TICKET_WORKFLOW.SIDESColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PAPER_TYPES() As String
            Get
                Try
                    ' Returned as one string exactly as stored; this accessor does not split or
                    ' parse it.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PAPER_TYPESColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PAPER_TYPES' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.PAPER_TYPESColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property LEVELGUID() As String
            Get
                Try
                    ' Kept as a String, so CType does no format check; whatever text the cell
                    ' holds comes back unchanged.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.LEVELGUIDColumn), String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'LEVELGUID' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tableJOB_TICKET_WORKFLOW.LEVELGUIDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RESOURCE_RQ() As Boolean
            Get
                Try
                    ' The runtime conversion to Boolean returns a Boolean cell unchanged; for a
                    ' numeric source it would give True for any nonzero value, e.g. 2 becomes True
                    ' and 0 becomes False.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCE_RQColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'RESOURCE_RQ' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.RESOURCE_RQColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property PERSON_RQ() As Boolean
            Get
                Try
                    ' Independent of RESOURCE_RQ; each flag is read and written through its own
                    ' column.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.PERSON_RQColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'PERSON_RQ' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.PERSON_RQColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ISMANUAL() As Boolean
            Get
                Try
                    ' Same Boolean path as the other flags; a DBNull raises instead of reading as
                    ' False.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISMANUALColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ISMANUAL' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.ISMANUALColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ISMETERED() As Boolean
            Get
                Try
                    ' Nothing here ties this flag to the meter columns; it can be True while
                    ' START_METER or END_METER is null.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISMETEREDColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ISMETERED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.ISMETEREDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ISCOLOR() As Boolean
            Get
                Try
                    ' A null flag raises StrongTypingException, so callers cannot treat an unset
                    ' flag as False without first testing for DBNull.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISCOLORColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ISCOLOR' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.ISCOLORColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ISSCHEDULED() As Boolean
            Get
                Try
                    ' Read and written independently of the other flags; setting it does not
                    ' change any other column.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ISSCHEDULEDColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ISSCHEDULED' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.ISSCHEDULEDColumn) = value
            End Set
        End Property

        <DebuggerNonUserCodeAttribute(), _
         GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ROLLOVER() As Boolean
            Get
                Try
                    ' The last typed property; like every other getter here, it raises
                    ' StrongTypingException for a DBNull cell rather than returning a default.
                    Return CType(Me(Me.tableJOB_TICKET_WORKFLOW.ROLLOVERColumn), Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("The value for column 'ROLLOVER' in table 'JOB_TICKET_WORKFLOW' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tableJOB_TICKET_WORKFLOW.ROLLOVERColumn) = value
            End Set
        End Property

    End Class

End Class
End Namespace
