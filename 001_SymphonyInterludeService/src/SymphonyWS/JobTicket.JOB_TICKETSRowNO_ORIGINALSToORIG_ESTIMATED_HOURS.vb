Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class JobTicket
        Inherits System.Data.DataSet
        
        Partial Public Class JOB_TICKETSRow
            Inherits System.Data.DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these accessors under Just My Code.
            ''' A StrongTypingException raised inside therefore appears to break at the caller's
            ''' line.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NO_ORIGINALS() As Decimal
                Get
                    ' The indexer is handed the DataColumn object kept by the owning typed table,
                    ' so no lookup by column name happens on each read. It returns the row's
                    ' Default version. That is the proposed value while an edit opened by
                    ' BeginEdit is pending, and the current value otherwise, so a value set inside
                    ' an edit reads back before EndEdit.
                    Try 
                        ' A DBNull in the column makes CType throw, so this getter never returns a
                        ' default such as zero. Callers that expect empty fields should test the
                        ' row's IsNull for this column before reading, rather than rely on the
                        ' exception.
                        Return CType(Me(Me.tableJOB_TICKETS.NO_ORIGINALSColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' Only InvalidCastException is turned into StrongTypingException, and the
                        ' original is kept as InnerException. The message always says DBNull, but
                        ' any failed conversion of the stored value also lands here. Other
                        ' exceptions from the read pass through unwrapped. One example is
                        ' DeletedRowInaccessibleException, raised when the row has been deleted.
                        Throw New System.Data.StrongTypingException("The value for column 'NO_ORIGINALS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter takes a Decimal, so it can store any number but never DBNull.
                    ' Clearing the field means assigning DBNull.Value through the row indexer.
                    ' Each assignment raises the table's ColumnChanging and ColumnChanged events,
                    ' and it turns an Unchanged row into a Modified one.
                    Me(Me.tableJOB_TICKETS.NO_ORIGINALSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' QUANTITY has the same shape as NO_ORIGINALS. It reads one Decimal column through the
            ''' typed table's column reference, converts it with CType, and turns a DBNull into
            ''' StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property QUANTITY() As Decimal
                Get
                    ' CType on the Object returned by the indexer goes through the Visual Basic
                    ' runtime conversion rather than a plain unboxing cast. A stored Decimal comes
                    ' back with its value unchanged.
                    Try 
                        ' QUANTITY is a Decimal, so fractional amounts are stored exactly and
                        ' nothing here rounds them to whole units.
                        Return CType(Me(Me.tableJOB_TICKETS.QUANTITYColumn),Decimal)
                    Catch e As System.InvalidCastException
                        ' The message names the column in fixed text only. The value that failed
                        ' to convert, and its runtime type, can be recovered only from the
                        ' InnerException passed as the second argument.
                        Throw New System.Data.StrongTypingException("The value for column 'QUANTITY' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' No range check runs here. Zero and negative quantities are stored as given,
                    ' and any lower or upper limit has to be enforced by the code that calls this
                    ' setter.
                    Me(Me.tableJOB_TICKETS.QUANTITYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CUSTOMER is the first String property in the class. Its getter and setter follow the
            ''' Decimal ones exactly, with the same exception wrapping and the same row-state
            ''' effects on write.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CUSTOMER() As String
                Get
                    Try 
                        ' String columns follow the same rule as the numeric ones. A DBNull
                        ' CUSTOMER throws here instead of returning Nothing or an empty string.
                        Return CType(Me(Me.tableJOB_TICKETS.CUSTOMERColumn),String)
                    Catch e As System.InvalidCastException
                        ' A caller that catches StrongTypingException cannot tell from the
                        ' exception type which column was empty. The column name appears only
                        ' inside the message text built here.
                        Throw New System.Data.StrongTypingException("The value for column 'CUSTOMER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The row checks column constraints on the table during this assignment, such
                    ' as MaxLength or AllowDBNull. A violation throws straight from the setter,
                    ' since no Try surrounds it.
                    Me(Me.tableJOB_TICKETS.CUSTOMERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CLIENT() As String
                Get
                    Try 
                        ' CLIENT and CUSTOMER are separate columns with their own null state.
                        ' Reading one succeeding says nothing about the other.
                        Return CType(Me(Me.tableJOB_TICKETS.CLIENTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CLIENT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The string is stored exactly as passed, with no trimming or change of case.
                    ' For example, "ABC" and "ABC " are kept as two different CLIENT values.
                    Me(Me.tableJOB_TICKETS.CLIENTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PSJOBNO() As String
                Get
                    Try 
                        ' PSJOBNO is held as a String, so leading zeros or letters in the job
                        ' number are kept. Nothing here parses or validates it as a number.
                        Return CType(Me(Me.tableJOB_TICKETS.PSJOBNOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PSJOBNO' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing PSJOBNO changes only this row. If the table declares a unique or
                    ' primary-key constraint on this column, then outside an open edit a duplicate
                    ' value fails during this assignment. That exception leaves the setter
                    ' unwrapped.
                    Me(Me.tableJOB_TICKETS.PSJOBNOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property MATTER() As String
                Get
                    Try 
                        ' MATTER has no link in this class to CLIENT or CUSTOMER. Reading it
                        ' succeeds whenever its own column holds a non-null value, whatever the
                        ' other columns contain.
                        Return CType(Me(Me.tableJOB_TICKETS.MATTERColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'MATTER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' While an edit opened by BeginEdit is pending, the new MATTER is held as the
                    ' proposed value. Constraint checks and the RowChanged event wait until
                    ' EndEdit, and CancelEdit discards the value.
                    Me(Me.tableJOB_TICKETS.MATTERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIP_TRACKING_NO() As String
                Get
                    Try 
                        ' The tracking number is kept as text, so punctuation and leading zeros
                        ' survive. An empty string counts as a stored value and reads back without
                        ' error, unlike a DBNull column.
                        Return CType(Me(Me.tableJOB_TICKETS.SHIP_TRACKING_NOColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SHIP_TRACKING_NO' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting the tracking number does not touch SHIPPED or SHIP_VIA. Each
                    ' shipping field is written on its own, and any of them can remain DBNull
                    ' while the others hold values.
                    Me(Me.tableJOB_TICKETS.SHIP_TRACKING_NOColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIP_VIA() As String
                Get
                    Try 
                        ' SHIP_VIA is returned as free text. Nothing here checks it against a
                        ' fixed list of carriers or methods.
                        Return CType(Me(Me.tableJOB_TICKETS.SHIP_VIAColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SHIP_VIA' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.SHIP_VIAColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIP_COST() As Decimal
                Get
                    Try 
                        ' The cost is returned with no rounding and no currency handling. Any
                        ' totals or conversions built from it are plain Decimal arithmetic done by
                        ' the caller.
                        Return CType(Me(Me.tableJOB_TICKETS.SHIP_COSTColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SHIP_COST' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For a row whose changes had been accepted, the previous SHIP_COST stays in
                    ' the row's Original version until AcceptChanges runs again. RejectChanges can
                    ' therefore bring the old cost back.
                    Me(Me.tableJOB_TICKETS.SHIP_COSTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIPPED() As Date
                Get
                    ' Date carries a time of day as well as a calendar date. The value comes back
                    ' with whatever time was stored, and nothing here truncates it to midnight.
                    Try 
                        ' The getter never substitutes a placeholder such as Date.MinValue. A row
                        ' with no SHIPPED value has to be found with IsNull before reading, or the
                        ' caller gets a StrongTypingException.
                        Return CType(Me(Me.tableJOB_TICKETS.SHIPPEDColumn),Date)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SHIPPED' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Any Date is accepted, including Date.MinValue. Storing a placeholder date
                    ' makes IsNull report a value from then on.
                    Me(Me.tableJOB_TICKETS.SHIPPEDColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NQUEUE() As String
                Get
                    Try 
                        ' NQUEUE is returned as stored text. Nothing in this class checks it
                        ' against a set of known queue names.
                        Return CType(Me(Me.tableJOB_TICKETS.NQUEUEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NQUEUE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Changing NQUEUE does not reset or adjust NQ_METER_CNT. The two columns are
                    ' written independently.
                    Me(Me.tableJOB_TICKETS.NQUEUEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property NQ_METER_CNT() As Decimal
                Get
                    Try 
                        ' NQ_METER_CNT can be DBNull independently of NQUEUE. Having a value in
                        ' one does not guarantee the other can be read.
                        Return CType(Me(Me.tableJOB_TICKETS.NQ_METER_CNTColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'NQ_METER_CNT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The count is typed Decimal rather than an integer type, so a fractional
                    ' value such as 12.5 is accepted and stored without rounding.
                    Me(Me.tableJOB_TICKETS.NQ_METER_CNTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ACCT_EXEC() As String
                Get
                    Try 
                        ' ACCT_EXEC is plain text with no lookup behind it. Reading it does not
                        ' resolve the value to any other record.
                        Return CType(Me(Me.tableJOB_TICKETS.ACCT_EXECColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ACCT_EXEC' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.ACCT_EXECColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property GRADE() As String
                Get
                    Try 
                        ' GRADE is free text at this level. Any fixed set of allowed grades would
                        ' have to be enforced outside this class.
                        Return CType(Me(Me.tableJOB_TICKETS.GRADEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'GRADE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.GRADEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' The brackets only escape the identifier. Callers write row.STATUS, and the column
            ''' named in the exception text is plain STATUS.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property [STATUS]() As String
                Get
                    Try 
                        ' STATUS is returned exactly as written. Reading or setting it has no side
                        ' effect on LAST_STEP, OWNER or APPROVED_BY.
                        Return CType(Me(Me.tableJOB_TICKETS.STATUSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'STATUS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any string, so a status change is not checked against a
                    ' previous status or an allowed sequence of states.
                    Me(Me.tableJOB_TICKETS.STATUSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property LAST_STEP() As String
                Get
                    Try 
                        ' LAST_STEP is read independently of STATUS. Either column can be DBNull
                        ' while the other holds text.
                        Return CType(Me(Me.tableJOB_TICKETS.LAST_STEPColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'LAST_STEP' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.LAST_STEPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property OWNER() As String
                Get
                    Try 
                        ' OWNER is plain text. Nothing here ties it to ACCT_EXEC or APPROVED_BY,
                        ' or checks it against them.
                        Return CType(Me(Me.tableJOB_TICKETS.OWNERColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'OWNER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.OWNERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property INSTRUCTIONS() As String
                Get
                    Try 
                        ' Long instruction text is returned whole. The getter never shortens it,
                        ' and any length limit applies only through the column's own settings when
                        ' the setter runs.
                        Return CType(Me(Me.tableJOB_TICKETS.INSTRUCTIONSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'INSTRUCTIONS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.INSTRUCTIONSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property APPROVED_BY() As String
                Get
                    Try 
                        ' APPROVED_BY is only a text value. Setting it does not change STATUS, so
                        ' an approver can be recorded while STATUS holds any other value.
                        Return CType(Me(Me.tableJOB_TICKETS.APPROVED_BYColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'APPROVED_BY' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.APPROVED_BYColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CONTACT() As String
                Get
                    Try 
                        ' CONTACT, PHONE, PHONE_EXT and EMAIL are four separate String columns.
                        ' Each can be DBNull on its own, so reading all of them needs a null check
                        ' per column.
                        Return CType(Me(Me.tableJOB_TICKETS.CONTACTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CONTACT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.CONTACTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PHONE() As String
                Get
                    Try 
                        ' The phone number is text, so spaces, dashes, brackets and leading zeros
                        ' are kept exactly as stored. No formatting or validation happens here.
                        Return CType(Me(Me.tableJOB_TICKETS.PHONEColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PHONE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.PHONEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PHONE_EXT() As String
                Get
                    Try 
                        ' The extension lives in its own column rather than inside PHONE. A full
                        ' number has to be assembled by the caller from both values.
                        Return CType(Me(Me.tableJOB_TICKETS.PHONE_EXTColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PHONE_EXT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.PHONE_EXTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property EMAIL() As String
                Get
                    Try 
                        ' The address is returned as stored. Nothing here checks its format.
                        Return CType(Me(Me.tableJOB_TICKETS.EMAILColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'EMAIL' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.EMAILColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property FILEPATH() As String
                Get
                    Try 
                        ' FILEPATH is returned exactly as stored. No path normalisation or
                        ' existence check happens here.
                        Return CType(Me(Me.tableJOB_TICKETS.FILEPATHColumn),String)
                    Catch e As System.InvalidCastException
                        ' A FILEPATH that is present but points nowhere still reads back normally.
                        ' Only a DBNull column reaches this Throw.
                        Throw New System.Data.StrongTypingException("The value for column 'FILEPATH' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Relative and absolute paths are both stored as given. Resolving one against
                    ' a base directory is left to the code that uses the value.
                    Me(Me.tableJOB_TICKETS.FILEPATHColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property COMMENTS() As String
                Get
                    Try 
                        ' COMMENTS is returned whole. An empty string and DBNull are different
                        ' states, and only DBNull makes this getter throw.
                        Return CType(Me(Me.tableJOB_TICKETS.COMMENTSColumn),String)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'COMMENTS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' DataRow writes are not synchronised. Code that sets COMMENTS or any other
                    ' column from more than one thread needs its own lock around the row or its
                    ' table.
                    Me(Me.tableJOB_TICKETS.COMMENTSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SETUP_TIME() As Short
                Get
                    Try 
                        ' Short limits SETUP_TIME to -32768..32767. An Integer such as 40000 fails
                        ' in its conversion to Short at the call site, before this getter or the
                        ' setter ever runs.
                        Return CType(Me(Me.tableJOB_TICKETS.SETUP_TIMEColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'SETUP_TIME' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The stored value keeps the Short range. A sum like SETUP_TIME + CLEANUP_TIME
                    ' is a Short addition, so 20000 + 20000 overflows unless one side is widened
                    ' first.
                    Me(Me.tableJOB_TICKETS.SETUP_TIMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CLEANUP_TIME() As Short
                Get
                    Try 
                        ' If a stored value of a wider numeric type exceeded the Short range, the
                        ' runtime conversion would raise OverflowException. That exception is not
                        ' an InvalidCastException, so it would pass out of this Catch unwrapped.
                        Return CType(Me(Me.tableJOB_TICKETS.CLEANUP_TIMEColumn),Short)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CLEANUP_TIME' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' CLEANUP_TIME is stored apart from SETUP_TIME. The row keeps no total of the
                    ' two, and setting one never changes the other.
                    Me(Me.tableJOB_TICKETS.CLEANUP_TIMEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PPM() As Decimal
                Get
                    Try 
                        ' PPM is returned with no rounding. The Decimal that comes back is the one
                        ' stored in the column.
                        Return CType(Me(Me.tableJOB_TICKETS.PPMColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PPM' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The setter accepts any Decimal, including zero and negative values. No range
                    ' is enforced here.
                    Me(Me.tableJOB_TICKETS.PPMColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CPP() As Decimal
                Get
                    Try 
                        ' PPM, CPP, PLU and RATE are independent Decimal columns. This class
                        ' performs no arithmetic between them, and a DBNull in any one of them
                        ' throws only when that one is read.
                        Return CType(Me(Me.tableJOB_TICKETS.CPPColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'CPP' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.CPPColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PLU() As Decimal
                Get
                    Try 
                        ' The Visual Basic runtime conversion used by CType converts a boxed value
                        ' of another numeric type instead of rejecting it. Only a value with no
                        ' conversion to Decimal, such as DBNull, reaches the Catch.
                        Return CType(Me(Me.tableJOB_TICKETS.PLUColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'PLU' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tableJOB_TICKETS.PLUColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RATE() As Decimal
                Get
                    Try 
                        ' RATE is read on its own. A DBNull here does not affect reading PPM, CPP
                        ' or PLU from the same row.
                        Return CType(Me(Me.tableJOB_TICKETS.RATEColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'RATE' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Setting RATE stores only the rate. No amount derived from it is recalculated
                    ' anywhere in this class.
                    Me(Me.tableJOB_TICKETS.RATEColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property SHIFT() As Byte
                Get
                    Try 
                        ' Byte limits SHIFT to 0..255. A negative value, or one such as 256, fails
                        ' in its conversion to Byte before assignment.
                        Return CType(Me(Me.tableJOB_TICKETS.SHIFTColumn),Byte)
                    Catch e As System.InvalidCastException
                        ' A SHIFT of 0 is an ordinary stored value and reads back as 0. Only a
                        ' DBNull column, or a value with no conversion to Byte, ends here.
                        Throw New System.Data.StrongTypingException("The value for column 'SHIFT' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' The value arrives already typed as Byte, so by the time the setter runs it
                    ' is known to be within 0..255.
                    Me(Me.tableJOB_TICKETS.SHIFTColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property START_METER() As Decimal
                Get
                    Try 
                        ' Each meter reading is an independent Decimal column. None of the three
                        ' is derived from the others in this class, so setting one never changes
                        ' another.
                        Return CType(Me(Me.tableJOB_TICKETS.START_METERColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'START_METER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' For example, with START_METER at 1000 and END_METER at 1250, a run of 250
                    ' must be computed by the caller as END_METER minus START_METER. The row
                    ' stores only the two readings.
                    Me(Me.tableJOB_TICKETS.START_METERColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' As with STATUS, the brackets escape the identifier only. The property is used as
            ''' END_METER, and it maps to the END_METER column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property [END_METER]() As Decimal
                Get
                    Try 
                        ' END_METER reads back whatever was last stored, even if it is lower than
                        ' START_METER. No comparison happens on read.
                        Return CType(Me(Me.tableJOB_TICKETS.END_METERColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'END_METER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Nothing here compares END_METER with START_METER or WASTE_METER. Any
                    ' ordering between the readings, such as the end being at least the start, is
                    ' left to whoever sets them.
                    Me(Me.tableJOB_TICKETS.END_METERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property WASTE_METER() As Decimal
                Get
                    Try 
                        ' WASTE_METER is read on its own. This class does not decide whether the
                        ' value is part of the span between START_METER and END_METER or separate
                        ' from it.
                        Return CType(Me(Me.tableJOB_TICKETS.WASTE_METERColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'WASTE_METER' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing WASTE_METER changes only its own column. The row state moves to
                    ' Modified as it does for any other setter.
                    Me(Me.tableJOB_TICKETS.WASTE_METERColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ESTIMATED_HOURS() As Decimal
                Get
                    Try 
                        ' ESTIMATED_HOURS and ORIG_ESTIMATED_HOURS are separate columns. Writing
                        ' one leaves the other untouched, and neither getter falls back to the
                        ' other when its own value is DBNull.
                        Return CType(Me(Me.tableJOB_TICKETS.ESTIMATED_HOURSColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ESTIMATED_HOURS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Updating the estimate here does not copy the old figure into
                    ' ORIG_ESTIMATED_HOURS. Keeping a first estimate depends on the caller writing
                    ' that column separately.
                    Me(Me.tableJOB_TICKETS.ESTIMATED_HOURSColumn) = value
                End Set
            End Property
            
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ORIG_ESTIMATED_HOURS() As Decimal
                Get
                    Try 
                        ' Both hour columns are Decimal, so an estimate such as 7.25 hours is kept
                        ' exactly. A comparison such as 9.5 minus 7.25 giving 2.25 needs both
                        ' columns checked as non-null first.
                        Return CType(Me(Me.tableJOB_TICKETS.ORIG_ESTIMATED_HOURSColumn),Decimal)
                    Catch e As System.InvalidCastException
                        Throw New System.Data.StrongTypingException("The value for column 'ORIG_ESTIMATED_HOURS' in table 'JOB_TICKETS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Like every other setter in the class, this one writes a single column and
                    ' touches nothing else. Row state, events and constraint checks are handled by
                    ' DataRow itself.
                    Me(Me.tableJOB_TICKETS.ORIG_ESTIMATED_HOURSColumn) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
