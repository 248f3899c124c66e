' Gives typed access to a run of JOB_TICKET_JTINFO columns, from EML07 through USRDATE01, on a row
' class nested in the JobTicket DataSet. Each getter reads the row's own indexer with a DataColumn
' object held in tableJOB_TICKET_JTINFO and converts the boxed cell to String, Boolean or Date.
' When the cell holds DBNull that conversion throws, and the InvalidCastException is rethrown as a
' StrongTypingException that names the column and table. Each setter writes straight back through
' the same indexer, so change tracking, events and constraint checks are those of DataRow itself.
' With Option Strict Off, the CType calls on Object are run-time conversions done by the Visual
' Basic runtime rather than checked by the compiler.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits DataSet
        
        Partial Public Class JOB_TICKET_JTINFORow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over this accessor when only user code
            ''' is debugged, so a failed read stops at the caller's line instead of inside the
            ''' property; every property below carries the same two attributes.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property EML07() As String
                Get
                    ' Only the read and the conversion sit inside the Try, and only
                    ' InvalidCastException is caught; any other exception from the indexer, such
                    ' as DeletedRowInaccessibleException when the row has been deleted, passes to
                    ' the caller unwrapped.
                    Try 
                        ' The indexer returns the Default version as Object, which is the current
                        ' value, or the proposed one while an edit opened by BeginEdit is pending.
                        ' CType to String cannot convert DBNull.Value, so an unfilled EML07 throws
                        ' here instead of reading back as Nothing or an empty string.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML07Column),String)
                    Catch e As InvalidCastException
                        ' Passing e as the inner exception keeps the original cast message and
                        ' stack, while the outer text names the column, so a log shows which of
                        ' these many alike accessors failed without walking the stack.
                        Throw New StrongTypingException("The value for column 'EML07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The assignment goes through DataRow, which raises ColumnChanging and
                    ' ColumnChanged on the table, checks constraints when they are enforced and no
                    ' edit is open, and moves an Unchanged row to Modified so GetChanges and later
                    ' updates include it.
                    Me(Me.tableJOB_TICKET_JTINFO.EML07Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CAI07() As String
                Get
                    Try 
                        ' Nothing is cached by the row object: each call goes back to the table's
                        ' storage, so a change made through another reference to the same row, or
                        ' undone by RejectChanges, shows on the next read.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI07Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CAI07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning an empty string stores a real value, so later reads return an
                    ' empty string rather than throwing; the StrongTypingException comes back only
                    ' if DBNull is stored in the cell again.
                    Me(Me.tableJOB_TICKET_JTINFO.CAI07Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PHN07() As String
                Get
                    Try 
                        ' Looking the cell up by DataColumn object skips the by-name search a
                        ' string indexer would do, yet each call still converts again, so a value
                        ' read many times in a loop is better held in a local.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN07Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PHN07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A ColumnChanging handler receives the assigned text as its proposed value
                    ' and may replace it or throw, so what PHN07 later returns need not equal what
                    ' was written here.
                    Me(Me.tableJOB_TICKET_JTINFO.PHN07Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ALT07() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT07Column),String)
                    Catch e As InvalidCastException
                        ' StrongTypingException derives from DataException, so a caller already
                        ' catching DataException around a block of reads also catches an
                        ' empty-cell failure from any of these accessors.
                        Throw New StrongTypingException("The value for column 'ALT07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row that was Unchanged before this write, the earlier value is kept as
                    ' the Original version, and RejectChanges on the row or table restores it,
                    ' after which the getter returns the old ALT07 again.
                    Me(Me.tableJOB_TICKET_JTINFO.ALT07Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property AUTHOR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.AUTHORColumn),String)
                    Catch e As InvalidCastException
                        ' The message is fixed text and is not checked against the column object
                        ' used in the Try, so when a column is renamed or an accessor is copied
                        ' for a new one, both must be changed together.
                        Throw New StrongTypingException("The value for column 'AUTHOR' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' AcceptChanges copies the current value into the Original version and returns
                    ' the row to Unchanged; until then, the value from before this write can be
                    ' read with the indexer and DataRowVersion.Original, which this property never
                    ' asks for.
                    Me(Me.tableJOB_TICKET_JTINFO.AUTHORColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DEL_METHOD_01() As String
                Get
                    Try 
                        ' Reading has no side effect on the row: it raises no events and leaves
                        ' RowState as it was, so the getters can be called freely while inspecting
                        ' a row.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_01Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DEL_METHOD_01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' On a row that has been created but not yet added to its table, this
                    ' assignment still stores the value, and the row stays Detached until it is
                    ' added.
                    Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_01Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DEL_METHOD_02() As String
                Get
                    Try 
                        ' Inside BeginEdit, a value set through the DEL_METHOD_02 setter is read
                        ' back here at once; CancelEdit drops it, and this getter then returns the
                        ' value from before the edit.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_02Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DEL_METHOD_02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting a value on a deleted row throws DeletedRowInaccessibleException, and
                    ' no Try guards the setter, so the exception reaches the caller as is.
                    Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_02Column) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RECIPIENT() As String
                Get
                    Try 
                        ' Testing for DBNull before reading is cheaper than catching this
                        ' exception for every empty RECIPIENT when many rows are walked, since
                        ' each failed read creates two exception objects.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RECIPIENT' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DataRow writes are not synchronized, so code that sets RECIPIENT on rows
                    ' shared across threads must hold its own lock; DataSet supports concurrent
                    ' reads only when no writer is active.
                    Me(Me.tableJOB_TICKET_JTINFO.RECIPIENTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RECIPIENT_PHONE() As String
                Get
                    Try 
                        ' Example: a row filled by ReadXml from an element that had no
                        ' RECIPIENT_PHONE child keeps DBNull in this cell unless the column has a
                        ' default, and reading the property then throws StrongTypingException
                        ' rather than returning an empty phone number.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_PHONEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RECIPIENT_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If the column has a MaxLength, a longer string is rejected with an
                    ' ArgumentException and the cell keeps its old value.
                    Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_PHONEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RECIPIENT_FAX() As String
                Get
                    Try 
                        ' The string handed back is the one stored in the cell; strings are
                        ' immutable, so the caller cannot change the row through it and must use
                        ' the setter.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_FAXColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RECIPIENT_FAX' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_FAXColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RECIPIENT_ROOM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_ROOMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'RECIPIENT_ROOM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DataView objects over the table listen for row changes, so this write also
                    ' updates those views and any controls bound to them.
                    Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_ROOMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SENDER() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDERColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SENDER' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' If SENDER is part of a unique constraint that is enforced, a duplicate value
                    ' throws ConstraintException here, or at EndEdit when the write was made
                    ' inside BeginEdit.
                    Me(Me.tableJOB_TICKET_JTINFO.SENDERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SENDER_PHONE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_PHONEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SENDER_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.SENDER_PHONEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SENDER_ALT_PHONE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_ALT_PHONEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SENDER_ALT_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.SENDER_ALT_PHONEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SENDER_ROOM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_ROOMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SENDER_ROOM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.SENDER_ROOMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ITEM_FROM() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.ITEM_FROMColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ITEM_FROM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.ITEM_FROMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BILLING_NO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.BILLING_NOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BILLING_NO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.BILLING_NOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property MANIFEST() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.MANIFESTColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'MANIFEST' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.MANIFESTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIPPED_VIA() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIPPED_VIAColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SHIPPED_VIA' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.SHIPPED_VIAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PACKAGE() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.PACKAGEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PACKAGE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.PACKAGEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DISTRIBUTE_TO() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.DISTRIBUTE_TOColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DISTRIBUTE_TO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.DISTRIBUTE_TOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FILING() As Boolean
                Get
                    Try 
                        ' Unlike the String properties, a Boolean has no Nothing to fall back on:
                        ' CType unboxes a stored True or False, and DBNull throws, so an empty
                        ' FILING never silently reads as False.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.FILINGColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FILING' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' A Boolean always carries a value, so after any write FILING reads back
                    ' without the typing exception; assigning Nothing here stores False, not
                    ' DBNull.
                    Me(Me.tableJOB_TICKET_JTINFO.FILINGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CALL_WHEN_READY() As Boolean
                Get
                    Try 
                        ' A test written directly as If row.CALL_WHEN_READY Then throws on an
                        ' empty cell instead of taking the False branch, so such tests need the
                        ' cell to be filled first.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.CALL_WHEN_READYColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CALL_WHEN_READY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The Boolean is boxed on its way into the indexer; a toggle written as
                    ' row.CALL_WHEN_READY = Not row.CALL_WHEN_READY reads first and so fails on an
                    ' empty cell before anything is written.
                    Me(Me.tableJOB_TICKET_JTINFO.CALL_WHEN_READYColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DOWNTIME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.DOWNTIMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DOWNTIME' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.DOWNTIMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TECHINCIAN() As String
                Get
                    Try 
                        ' The property and column keep the spelling TECHINCIAN; code that reaches
                        ' this column by its name string must use that exact spelling.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.TECHINCIANColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TECHINCIAN' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.TECHINCIANColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CONFIRMATION() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.CONFIRMATIONColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CONFIRMATION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.CONFIRMATIONColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TITLE() As String
                Get
                    Try 
                        ' TITLE follows the same read rules as the other text columns: any stored
                        ' string is returned as is, with no trimming or length check on the way
                        ' out.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.TITLEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TITLE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.TITLEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VOLUME() As String
                Get
                    Try 
                        ' VOLUME is held as text here; the getter returns the stored string and
                        ' does no numeric parsing, so any arithmetic needs the caller's own
                        ' conversion.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.VOLUMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VOLUME' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.VOLUMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SPEED() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.SPEEDColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'SPEED' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.SPEEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REQUESTOR_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.REQUESTOR_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'REQUESTOR_NAME' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.REQUESTOR_NAMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BUILDING() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.BUILDINGColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BUILDING' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.BUILDINGColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FROM_FLOOR() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.FROM_FLOORColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'FROM_FLOOR' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.FROM_FLOORColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property COMPANY() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.COMPANYColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'COMPANY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.COMPANYColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ATTENTION() As String
                Get
                    Try 
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.ATTENTIONColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ATTENTION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKET_JTINFO.ATTENTIONColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property USRDATE01() As Date
                Get
                    Try 
                        ' Date is a value type, so as with the Boolean columns an empty USRDATE01
                        ' cannot come back as Nothing; CType unboxes a stored DateTime and throws
                        ' on DBNull.
                        Return CType(Me(Me.tableJOB_TICKET_JTINFO.USRDATE01Column),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'USRDATE01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning Nothing in Visual Basic gives Date.MinValue, midnight on 1 January
                    ' of year 1, and that is stored as a real date rather than DBNull, so the
                    ' getter then returns MinValue instead of throwing.
                    Me(Me.tableJOB_TICKET_JTINFO.USRDATE01Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
