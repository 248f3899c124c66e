' Exposes the columns of one JOB_TICKETS data row as strongly typed properties, plus null tests
' for four columns and null setters for three. Each getter reads the cell through the DataRow
' indexer, using a DataColumn taken from tableJOB_TICKETS as the key. It converts the cell with
' CType and turns an InvalidCastException, which is what a DBNull cell produces, into a
' StrongTypingException. Each setter writes straight back through the same indexer, so DataRow's
' own type checks, constraint checks, change events and row-state tracking all apply. Value-typed
' setters cannot carry DBNull, so empty cells are written through the Set...Null subs and detected
' through the Is...Null functions.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data


Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKETSRow
            Inherits DataRow
            
            ''' <summary>
            ''' Both attributes appear on every member here. DebuggerNonUserCode makes the debugger
            ''' step over these accessors instead of stopping inside them, so a fault raised here
            ''' shows up at the caller's line. GeneratedCode records the typed DataSet generator as
            ''' the source of the member.
            ''' </summary>
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BATES_NO1() As String
                Get
                    ' The Try covers only the read and the conversion, and only
                    ' InvalidCastException is caught. Other exceptions from the indexer pass out
                    ' unchanged, such as DeletedRowInaccessibleException when the row has been
                    ' deleted, or an OverflowException from a narrowing conversion.
                    Try 
                        ' Indexing by the DataColumn object avoids a lookup by name and reads the
                        ' Default row version. That is the proposed value while an edit is open
                        ' and the current value otherwise. CType turns the stored object into a
                        ' String, so a cell holding "A-100" returns "A-100". A DBNull cell raises
                        ' InvalidCastException and lands in the Catch.
                        Return CType(Me(Me.tableJOB_TICKETS.BATES_NO1Column),String)
                    Catch e As InvalidCastException
                        ' The message names DBNull for every InvalidCastException caught here. The
                        ' inner exception therefore shows which conversion actually failed.
                        Throw New StrongTypingException("The value for column 'BATES_NO1' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning through the indexer boxes the value and hands it to DataRow.
                    ' DataRow checks it against the column's type and constraints, raises
                    ' ColumnChanging and ColumnChanged, and marks an Unchanged row as Modified. A
                    ' read-only column or a violated constraint throws from this line with no
                    ' wrapping.
                    Me(Me.tableJOB_TICKETS.BATES_NO1Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BATES_NO2() As String
                Get
                    Try 
                        ' This reads its own column, separately from BATES_NO1. Nothing here keeps
                        ' the two in step, so one can be DBNull while the other holds text.
                        Return CType(Me(Me.tableJOB_TICKETS.BATES_NO2Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BATES_NO2' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BATES_NO2Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DEPT001() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.DEPT001Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DEPT001' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.DEPT001Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DPT001() As String
                Get
                    Try 
                        ' DPT001 and DEPT001 are separate columns with separate DataColumn
                        ' objects, so writing one leaves the other untouched.
                        Return CType(Me(Me.tableJOB_TICKETS.DPT001Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DPT001' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.DPT001Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property GRP001() As String
                Get
                    Try 
                        ' String getters like this one never return Nothing for an empty cell; an
                        ' empty cell throws instead. An empty string comes back only when an empty
                        ' string was stored.
                        Return CType(Me(Me.tableJOB_TICKETS.GRP001Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'GRP001' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.GRP001Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DPT002() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.DPT002Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DPT002' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.DPT002Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property GRP002() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.GRP002Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'GRP002' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.GRP002Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property COUNTRY() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.COUNTRYColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'COUNTRY' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.COUNTRYColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CLOSED() As Date
                Get
                    Try 
                        ' The stored DateTime is returned as it is. A Date has no null state, so
                        ' an empty CLOSED cell can only surface as the StrongTypingException. For
                        ' the same reason the setter cannot store DBNull: passing Nothing stores
                        ' Date.MinValue, not an empty cell.
                        Return CType(Me(Me.tableJOB_TICKETS.CLOSEDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CLOSED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.CLOSEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VAT_RATE() As Decimal
                Get
                    Try 
                        ' CType unboxes a stored Decimal unchanged, so a stored 0.175 returns
                        ' 0.175D with no rounding. A stored Double or numeric String would be
                        ' converted by the Visual Basic runtime rather than rejected.
                        Return CType(Me(Me.tableJOB_TICKETS.VAT_RATEColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VAT_RATE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Decimal is boxed with its scale intact, so 0.20D reads back as 0.20D.
                    ' Whether DataRow accepts the value depends on the column's declared type, not
                    ' on this setter.
                    Me(Me.tableJOB_TICKETS.VAT_RATEColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NON_PRODUCTION() As Short
                Get
                    Try 
                        ' Converting to Short narrows the value. A stored 1 returns 1S, but a
                        ' wider integer above 32767 raises OverflowException. That is not an
                        ' InvalidCastException, so it leaves this getter unwrapped.
                        Return CType(Me(Me.tableJOB_TICKETS.NON_PRODUCTIONColumn),Short)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NON_PRODUCTION' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.NON_PRODUCTIONColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VOUCHER() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.VOUCHERColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VOUCHER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.VOUCHERColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIPPING_CHARGE() As Boolean
                Get
                    Try 
                        ' Boolean cells come back as True or False. CType also accepts numeric
                        ' values, turning 0 into False and any other number into True, and it
                        ' accepts the strings "True" and "False".
                        Return CType(Me(Me.tableJOB_TICKETS.SHIPPING_CHARGEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SHIPPING_CHARGE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Passing Nothing to a Boolean parameter yields False. So none of the Boolean
                    ' setters can clear a cell to DBNull; they always store True or False.
                    Me(Me.tableJOB_TICKETS.SHIPPING_CHARGEColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SEND_EMAIL() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.SEND_EMAILColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SEND_EMAIL' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.SEND_EMAILColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TRACK_WORKFLOW() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.TRACK_WORKFLOWColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TRACK_WORKFLOW' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.TRACK_WORKFLOWColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BOSS() As Boolean
                Get
                    Try 
                        ' Like every Boolean getter here, this one throws on a DBNull cell rather
                        ' than returning False. A False result therefore always means a stored
                        ' False, never an empty cell.
                        Return CType(Me(Me.tableJOB_TICKETS.BOSSColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BOSS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BOSSColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VENDED() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.VENDEDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VENDED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.VENDEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RUSH() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.RUSHColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RUSH' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.RUSHColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NOTIFY() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.NOTIFYColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'NOTIFY' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.NOTIFYColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property OLIVER() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.OLIVERColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'OLIVER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.OLIVERColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property bnQUEUE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.bnQUEUEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'bnQUEUE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.bnQUEUEColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PRIORITY() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.PRIORITYColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PRIORITY' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.PRIORITYColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DELIVER() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.DELIVERColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DELIVER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.DELIVERColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BLN01() As Boolean
                Get
                    Try 
                        ' BLN01 through BLN05 follow the same read and write path. Each maps to
                        ' its own column, so setting one changes only that column in this row.
                        Return CType(Me(Me.tableJOB_TICKETS.BLN01Column),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BLN01' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BLN01Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BLN02() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.BLN02Column),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BLN02' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BLN02Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BLN03() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.BLN03Column),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BLN03' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BLN03Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BLN04() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.BLN04Column),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BLN04' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BLN04Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BLN05() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.BLN05Column),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BLN05' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.BLN05Column) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ROUTED() As Boolean
                Get
                    Try 
                        ' Reading a column changes neither RowState nor any row version and raises
                        ' no column events. Only an assignment, such as the setter below, does
                        ' that.
                        Return CType(Me(Me.tableJOB_TICKETS.ROUTEDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ROUTED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.ROUTEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REVISED() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.REVISEDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'REVISED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.REVISEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VAT() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.VATColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VAT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.VATColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property AUDIT_DATE() As Date
                Get
                    Try 
                        ' The DateTime is returned with whatever Kind it was stored with. Nothing
                        ' in this getter converts between local and universal time.
                        Return CType(Me(Me.tableJOB_TICKETS.AUDIT_DATEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'AUDIT_DATE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.AUDIT_DATEColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ROUTE_LIMITED() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKETS.ROUTE_LIMITEDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ROUTE_LIMITED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.ROUTE_LIMITEDColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ISRESERVATION() As Boolean
                Get
                    Try 
                        ' No Boolean getter here has a path that returns a null result. A caller
                        ' that may meet an empty cell can test DataRow.IsNull on the same column
                        ' before reading.
                        Return CType(Me(Me.tableJOB_TICKETS.ISRESERVATIONColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ISRESERVATION' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.ISRESERVATIONColumn) = value
                End Set
            End Property
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsRGUIDNull() As Boolean
                ' DataRow.IsNull tests the cell for DBNull without converting it. So it cannot
                ' raise the StrongTypingException that a typed read of the same column would.
                Return Me.IsNull(Me.tableJOB_TICKETS.RGUIDColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetRGUIDNull()
                ' System.Convert.DBNull is the DBNull.Value singleton. Assigning it goes through
                ' the same indexer as any setter, so column events fire and row state changes. A
                ' column that disallows nulls rejects the assignment with NoNullAllowedException.
                Me(Me.tableJOB_TICKETS.RGUIDColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsJOB_TYPENull() As Boolean
                ' This pairs with SetJOB_TYPENull. After that sub runs, this returns True until a
                ' non-null value is written to the column.
                Return Me.IsNull(Me.tableJOB_TICKETS.JOB_TYPEColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetJOB_TYPENull()
                ' Clearing the cell this way raises the column change events and marks an
                ' Unchanged row as Modified. The clear therefore counts as an edit when changes
                ' are later collected from the DataSet.
                Me(Me.tableJOB_TICKETS.JOB_TYPEColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsJOB_NONull() As Boolean
                ' This returns False for any stored value, including an empty string or zero; only
                ' DBNull counts as null.
                Return Me.IsNull(Me.tableJOB_TICKETS.JOB_NOColumn)
            End Function
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetJOB_NONull()
                ' DBNull is accepted whatever the column's data type, as long as the column allows
                ' nulls. That lets this sub empty a cell that a typed value could never clear.
                Me(Me.tableJOB_TICKETS.JOB_NOColumn) = System.Convert.DBNull
            End Sub
            
            <DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsJOB_SUB_NONull() As Boolean
                ' Like the other Is...Null functions, this reads the cell without casting it. It
                ' behaves the same whatever type the column holds, and it is the test to make
                ' before reading JOB_SUB_NO's column through a typed accessor.
                Return Me.IsNull(Me.tableJOB_TICKETS.JOB_SUB_NOColumn)
            End Function
            
        End Class
        
    End Class
    
End Namespace
