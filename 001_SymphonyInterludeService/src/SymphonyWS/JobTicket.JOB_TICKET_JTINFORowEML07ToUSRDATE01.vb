Option Strict Off
Option Explicit On

Namespace SymphonyWS
Partial Public Class JobTicket
    Inherits Global.System.Data.DataSet
    
    Partial Public Class JOB_TICKET_JTINFORow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors instead of into them.
        ''' GeneratedCode marks them as produced by the typed DataSet generator. Every property in
        ''' this row class carries the same pair of attributes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EML07() As String
            Get
                ' Only InvalidCastException is translated here. Anything else the row indexer
                ' throws reaches the caller unchanged, for example the error raised when reading a
                ' row that has been deleted.
                Try 
                    ' A stored DBNull cannot be cast to String, so a null column ends up in the
                    ' Catch below. An empty string is a real value and comes back as "" with no
                    ' error. No fallback value is ever returned, so a caller that may meet a null
                    ' column must expect the exception rather than a default.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.EML07Column),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast failure is kept as the inner exception. The message names
                    ' both the column and the table, so a logged failure shows exactly which field
                    ' was empty. Every property in this class repeats this translation with its
                    ' own column name.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EML07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The write goes through the DataRow indexer, so the column's own rules are
                ' enforced there and a rejected value throws from this line. Those rules include
                ' data type, maximum length and whether nulls are allowed. Column-change events on
                ' the table are also raised from this assignment.
                Me(Me.tableJOB_TICKET_JTINFO.EML07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CAI07 follows the same pattern as EML07. The column is reached through the row's typed
        ''' table field as a DataColumn object rather than by name, so no lookup by column name
        ''' happens on each access.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAI07() As String
            Get
                ' The Try covers only the getter. The setter below has no handler, so any
                ' exception from a write reaches the caller exactly as the indexer raised it.
                Try 
                    ' Suppose the CAI07 cell holds "ABC". The indexer returns it as a boxed Object
                    ' and CType hands back "ABC". If the cell holds DBNull.Value instead, CType
                    ' raises InvalidCastException and control jumps to the Catch.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CAI07Column),String)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException. A caller that already
                    ' catches DataException around row access therefore also catches this
                    ' null-column case.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAI07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Suppose the row is attached to a table and in the Unchanged state. This
                ' assignment moves its RowState to Modified. The earlier value stays available as
                ' the Original version until AcceptChanges or RejectChanges runs on the row, the
                ' table or the DataSet.
                Me(Me.tableJOB_TICKET_JTINFO.CAI07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter reads the indexer's default row version. Between BeginEdit and EndEdit it
        ''' sees the proposed value just written. Outside an edit it sees the current value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PHN07() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PHN07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PHN07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' When no explicit BeginEdit is open, the row wraps this single assignment in its
                ' own edit and ends it at once. Constraint checks therefore run for this one value
                ' immediately, not after a batch of writes.
                Me(Me.tableJOB_TICKET_JTINFO.PHN07Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' No lock is taken in this accessor. Two threads writing the same row or table at the same
        ''' time have to coordinate outside this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ALT07() As String
            Get
                Try 
                    ' Reading has no effect on the row. RowState and the stored row versions stay
                    ' as they were, whether the read succeeds or throws.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ALT07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ALT07' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ALT07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AUTHOR() As String
            Get
                Try 
                    ' The string is returned exactly as stored. Nothing here trims whitespace or
                    ' changes case on the way out.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.AUTHORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUTHOR' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter stores the string as given. Nothing here checks or normalises its
                ' content, so any rule about allowed values has to live in the column definition
                ' or in the callers.
                Me(Me.tableJOB_TICKET_JTINFO.AUTHORColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEL_METHOD_01 and DEL_METHOD_02 are separate columns with separate accessors. Writing
        ''' one leaves the other untouched, and each can be null on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEL_METHOD_01() As String
            Get
                Try 
                    ' Suppose DEL_METHOD_01 holds a value and DEL_METHOD_02 is null. Reading 01
                    ' succeeds and reading 02 throws, so code that reads both must guard each read
                    ' separately.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEL_METHOD_01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DEL_METHOD_02() As String
            Get
                Try 
                    ' A null here does not fall back to DEL_METHOD_01. The getter only ever
                    ' reports its own column.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEL_METHOD_02' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DEL_METHOD_02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT() As String
            Get
                Try 
                    ' Reading RECIPIENT, RECIPIENT_PHONE, RECIPIENT_FAX and RECIPIENT_ROOM in
                    ' sequence stops at the first null column. Its name appears in the exception
                    ' message, which tells the caller which field was missing.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.RECIPIENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_PHONE() As String
            Get
                Try 
                    ' The value is held as String, so formatting characters and leading zeros come
                    ' back exactly as they were written.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message literal is split across two lines only for width. "DBNul" & "l."
                    ' joins into the same "is DBNull." wording the other properties use, so a
                    ' search on the full message text still matches.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_PHONE' in table 'JOB_TICKET_JTINFO' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' No phone format is checked here. Any string the column itself accepts is stored.
                Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_FAX() As String
            Get
                Try 
                    ' The same cell can also be read untyped through the DataRow indexer with this
                    ' column object. That path hands back DBNull.Value rather than throwing; this
                    ' property is the typed path, which throws.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_FAX' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RECIPIENT_ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Both pieces of the message are string constants, so they join at compile
                    ' time. The result carries the RECIPIENT_ROOM column name in the standard
                    ' wording.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RECIPIENT_ROOM' in table 'JOB_TICKET_JTINFO' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                ' Room values are free text. For example, "4B" and "210" are both stored exactly
                ' as given.
                Me(Me.tableJOB_TICKET_JTINFO.RECIPIENT_ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER() As String
            Get
                Try 
                    ' The getter hands back the string the row holds. String is immutable in .NET,
                    ' so a caller cannot change the stored value through the returned reference;
                    ' only the setter changes it.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Suppose the row is Detached, meaning it has not yet been added to a table's
                ' Rows. Setting a value still goes through the indexer, but RowState stays
                ' Detached until the row is added.
                Me(Me.tableJOB_TICKET_JTINFO.SENDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_PHONE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_PHONE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SENDER_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_ALT_PHONE() As String
            Get
                Try 
                    ' SENDER_ALT_PHONE is a column of its own. A null here does not fall back to
                    ' SENDER_PHONE, so a caller that wants that behaviour must read both and
                    ' choose between them.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_ALT_PHONEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The pieces of this literal also join into the standard wording. Only the
                    ' column name differs from the other messages.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_ALT_PHONE' in table 'JOB_TICKET_JTINFO' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SENDER_ALT_PHONEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SENDER_ROOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SENDER_ROOMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SENDER_ROOM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter takes a String. Under Option Strict Off, an integer assigned to it is
                ' converted to text before storage; for example, 210 is stored as "210".
                Me(Me.tableJOB_TICKET_JTINFO.SENDER_ROOMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ITEM_FROM() As String
            Get
                Try 
                    ' Each read looks up the column through the table field again, and the row
                    ' caches nothing. Two reads separated by a write therefore see the new value.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ITEM_FROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ITEM_FROM' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ITEM_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BILLING_NO() As String
            Get
                Try 
                    ' The value is returned as String and never parsed. A stored "00712" keeps its
                    ' leading zeros, and any arithmetic on it needs an explicit conversion by the
                    ' caller.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.BILLING_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BILLING_NO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.BILLING_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MANIFEST() As String
            Get
                Try 
                    ' Long text is returned whole. The getter applies no length limit of its own;
                    ' a column MaxLength is enforced only when a value is written.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.MANIFESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANIFEST' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.MANIFESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SHIPPED_VIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SHIPPED_VIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SHIPPED_VIA' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given. The table's CaseSensitive setting affects searches
                ' and constraints, not what this setter writes, so any comparison of values is
                ' left to the caller.
                Me(Me.tableJOB_TICKET_JTINFO.SHIPPED_VIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PACKAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.PACKAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PACKAGE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.PACKAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DISTRIBUTE_TO() As String
            Get
                Try 
                    ' The whole stored string is returned with no splitting or parsing. Any
                    ' structure inside the text is for the caller to interpret.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DISTRIBUTE_TOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DISTRIBUTE_TO' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DISTRIBUTE_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FILING and CALL_WHEN_READY are the two Boolean properties in this file. Their getters
        ''' convert the stored object with CType and share the string columns' null handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FILING() As Boolean
            Get
                Try 
                    ' Boolean columns follow the same rule as the strings. A null flag does not
                    ' read as False; it throws StrongTypingException. Code that treats a missing
                    ' flag as "off" has to catch that itself.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.FILINGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' Suppose the FILING cell holds DBNull.Value, for example on a row where
                    ' FILING was never assigned and the column supplies no default. The read lands
                    ' here, and the message names FILING.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FILING' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' The property type is Boolean, so assigning Nothing stores False, not DBNull.
                ' This setter therefore cannot put the flag back into the null state.
                Me(Me.tableJOB_TICKET_JTINFO.FILINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALL_WHEN_READY() As Boolean
            Get
                Try 
                    ' CType to Boolean follows Visual Basic's conversion rules, so a stored
                    ' Boolean comes back as it is. Only a conversion that fails reaches the Catch.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CALL_WHEN_READYColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    ' This is another width-wrapped literal: "DBNu" & "ll." joins into the same
                    ' message form as FILING's. Because it is a Boolean column, the null case
                    ' throws here in the same way.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALL_WHEN_READY' in table 'JOB_TICKET_JTINFO' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' As with FILING, Nothing assigned here becomes False before it reaches the row.
                ' The column only ever receives True or False from this setter.
                Me(Me.tableJOB_TICKET_JTINFO.CALL_WHEN_READYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DOWNTIME() As String
            Get
                Try 
                    ' This column is read as String, unlike USRDATE01. The getter does no date or
                    ' number parsing, so any such conversion is left to the caller.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.DOWNTIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOWNTIME' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.DOWNTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TECHINCIAN() As String
            Get
                Try 
                    ' The property and its column field both use the spelling TECHINCIAN. Code
                    ' that refers to them must match that spelling exactly.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TECHINCIANColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TECHINCIAN' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TECHINCIANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CONFIRMATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.CONFIRMATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CONFIRMATION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Suppose the row had an Original version before this write, that is, it was not
                ' newly added. Reading this column with DataRowVersion.Original still returns the
                ' earlier value, so callers can compare the old and new CONFIRMATION values before
                ' AcceptChanges.
                Me(Me.tableJOB_TICKET_JTINFO.CONFIRMATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TITLE' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VOLUME() As String
            Get
                Try 
                    ' The value is returned as String and not parsed. A stored "10" and a stored
                    ' "10.0" are therefore different values to any caller that compares them.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.VOLUMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOLUME' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.VOLUMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SPEED() As String
            Get
                Try 
                    ' SPEED has the same read path as VOLUME. No unit or numeric conversion is
                    ' applied between the row and the caller.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.SPEEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPEED' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.SPEEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property REQUESTOR_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.REQUESTOR_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' As with RECIPIENT_ROOM, the two constant pieces join at compile time into
                    ' the standard message naming REQUESTOR_NAME.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REQUESTOR_NAME' in table 'JOB_TICKET_JTINFO' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.REQUESTOR_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BUILDING() As String
            Get
                Try 
                    ' Each getter is independent of the others. A caller filling a form from this
                    ' row must guard every read, because any one null column throws without
                    ' affecting reads of the rest.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.BUILDINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BUILDING' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.BUILDINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FROM_FLOOR() As String
            Get
                Try 
                    ' FROM_FLOOR is text. A stored "3" is returned as "3", and any sorting on it
                    ' by a caller is string ordering, so "10" comes before "9".
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.FROM_FLOORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FROM_FLOOR' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.FROM_FLOORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property COMPANY() As String
            Get
                Try 
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.COMPANYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMPANY' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' A write here changes only the COMPANY cell. ATTENTION and the other columns keep
                ' their values and versions.
                Me(Me.tableJOB_TICKET_JTINFO.COMPANYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ATTENTION() As String
            Get
                Try 
                    ' The exception message here names ATTENTION. A caller logging the message can
                    ' therefore tell this null apart from the COMPANY or BUILDING cases without
                    ' extra context.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.ATTENTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ATTENTION' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableJOB_TICKET_JTINFO.ATTENTIONColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' USRDATE01 is the only Date property in this file. Its getter converts the stored value
        ''' with CType and keeps the time part exactly as stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property USRDATE01() As Date
            Get
                Try 
                    ' A null date throws like the other columns instead of returning
                    ' Date.MinValue. A successful read therefore always yields a date that was
                    ' actually stored.
                    Return CType(Me(Me.tableJOB_TICKET_JTINFO.USRDATE01Column),Date)
                Catch e As Global.System.InvalidCastException
                    ' A cell holding DBNull.Value reaches this line. A cell holding #1/1/0001#
                    ' reads successfully as that date, because only DBNull fails the cast.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'USRDATE01' in table 'JOB_TICKET_JTINFO' is DBNull.", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing stores Date.MinValue (#1/1/0001
                ' 12:00:00 AM) rather than DBNull. Readers then see that placeholder as a real
                ' date, and this setter cannot clear the field to null.
                Me(Me.tableJOB_TICKET_JTINFO.USRDATE01Column) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
