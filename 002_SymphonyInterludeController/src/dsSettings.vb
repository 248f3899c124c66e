Partial Public Class dsSettings
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ArchivesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to. Every accessor and null check below reaches its column
        ''' object through this field rather than looking the column up by name. It must refer to
        ''' the row's ArchivesDataTable before any member is used, or the lookup throws a
        ''' NullReferenceException.
        ''' </summary>
        Private tableArchives As ArchivesDataTable
        
        ''' <summary>
        ''' Unlike the two string properties that follow, ScanRate has no fallback value: a DBNull
        ''' cell fails the Long cast. Test IsScanRateNull first whenever the column may be unset.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ScanRate() As Long
            Get
                ' A DBNull cell makes CType throw InvalidCastException. It is caught and rethrown
                ' as StrongTypingException, naming the column and table and keeping the original
                ' as the inner exception. Callers see one exception type for an unset scan rate.
                Try 
                    Return CType(Me(Me.tableArchives.ScanRateColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ScanRate' in table 'Archives' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing goes through the DataRow indexer, so the table's column type,
                ' constraints and ColumnChanging/ColumnChanged events apply. A value the column
                ' cannot hold is rejected there, not in this property.
                Me(Me.tableArchives.ScanRateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads of WSURL never throw for an unset cell. The getter checks for DBNull first and
        ''' substitutes an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSURL() As String
            Get
                ' Because DBNull reads back as String.Empty, a caller cannot tell an unset URL
                ' from an empty one without IsWSURLNull. Reading the value and writing it straight
                ' back turns DBNull into a stored empty string.
                If Me.IsWSURLNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableArchives.WSURLColumn),String)
                End If
            End Get
            Set
                ' Assigning String.Empty stores an empty string rather than DBNull, so IsWSURLNull
                ' then reports False. Use SetWSURLNull to clear the column.
                Me(Me.tableArchives.WSURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WSSAK follows the same null rule as WSURL: an unset cell reads as String.Empty instead
        ''' of raising StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSSAK() As String
            Get
                ' The DBNull test comes before the cast, so the cast on the other branch only ever
                ' sees a stored value. IsWSSAKNull is how a caller sees that no value was set.
                If Me.IsWSSAKNull Then
                    Return String.Empty
                Else
                    Return CType(Me(Me.tableArchives.WSSAKColumn),String)
                End If
            End Get
            Set
                ' As with WSURL, writing an empty string leaves the column non-null. SetWSSAKNull
                ' is what stores DBNull.
                Me(Me.tableArchives.WSSAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsScanRateNull() As Boolean
            ' DataRow.IsNull checks the row's current value of the cell for DBNull. For a row
            ' already marked Deleted there is no current value, so this call throws instead of
            ' answering.
            Return Me.IsNull(Me.tableArchives.ScanRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetScanRateNull()
            ' Convert.DBNull is the same object as DBNull.Value. After this call IsScanRateNull
            ' returns True, and the ScanRate getter throws StrongTypingException until a number is
            ' written again.
            Me(Me.tableArchives.ScanRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWSURLNull() As Boolean
            ' Returns True only for DBNull; a stored empty string counts as a value. The WSURL
            ' getter shows both cases as the same empty string, which is why this check is needed.
            Return Me.IsNull(Me.tableArchives.WSURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWSURLNull()
            ' Clears the URL so that IsWSURLNull becomes True. The WSURL getter then returns
            ' String.Empty rather than throwing.
            Me(Me.tableArchives.WSURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWSSAKNull() As Boolean
            ' Pairs with the WSSAK getter, which hides DBNull behind String.Empty. This check is
            ' what separates an unset key from an empty one.
            Return Me.IsNull(Me.tableArchives.WSSAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWSSAKNull()
            ' Stores DBNull in the WSSAK cell. Later reads through WSSAK give String.Empty, and
            ' IsWSSAKNull gives True.
            Me(Me.tableArchives.WSSAKColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ImportFilesRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. The constructor caches it so each accessor can reach the
        ''' ImportFiles column objects without looking them up by name.
        ''' </summary>
        Private tableImportFiles As ImportFilesDataTable
        
        ''' <summary>
        ''' Friend, so code outside the assembly cannot build a row directly. Rows are created
        ''' through the DataTable machinery, which supplies the DataRowBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first: it ties the row to its table, and Me.Table is
            ' only usable after that.
            MyBase.New(rb)
            ' CType narrows the base DataTable to ImportFilesDataTable. If the builder belonged to
            ' another table type, this throws InvalidCastException during construction, so a
            ' constructed row of this class always holds its typed table.
            Me.tableImportFiles = CType(Me.Table,ImportFilesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Method() As String
            Get
                ' Every string property of ImportFilesRow follows this pattern. A DBNull cell
                ' throws StrongTypingException instead of returning an empty string the way the
                ' Archives URL and key accessors do, so check IsMethodNull when the column may be
                ' unset.
                Try 
                    Return CType(Me(Me.tableImportFiles.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting writes through the row indexer, so the table enforces settings such as a
                ' column's maximum length or read-only flag. An attached row records the edit in
                ' its RowState.
                Me(Me.tableImportFiles.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Site() As String
            Get
                ' Site is read the same way as Method. A cast failure from DBNull is reported as
                ' StrongTypingException, with the InvalidCastException kept as the inner
                ' exception.
                Try 
                    Return CType(Me(Me.tableImportFiles.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Site' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SiteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SQL_Server, SQL_Database, SQL_Password and SQL_Account are four independent string
        ''' columns. Nothing in this row combines them or checks that they are set together, so each
        ''' must be null-checked on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQL_Server() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SQL_ServerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Server' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each SQL column can be assigned separately. Changing the server here leaves the
                ' database, account and password columns as they were.
                Me(Me.tableImportFiles.SQL_ServerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQL_Database() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SQL_DatabaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Database' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SQL_DatabaseColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the cell exactly as stored and the setter stores the value as given.
        ''' No encoding, trimming or masking happens in this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQL_Password() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SQL_PasswordColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Password' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SQL_PasswordColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SQL_Account throws on DBNull like its neighbours. A row with a server but no account
        ''' fails at the moment this property is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQL_Account() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SQL_AccountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SQL_Account' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SQL_AccountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SAK throws on DBNull, whereas the similarly named WSSAK on ArchivesRow returns
        ''' String.Empty. Code that copies between the two must handle the unset case explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SAK() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SAKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SAK' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SAKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ServiceURL also follows the throwing pattern, unlike ArchivesRow.WSURL. A missing URL
        ''' surfaces as StrongTypingException at read time rather than as an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ServiceURL() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.ServiceURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ServiceURL' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.ServiceURLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SourcePath is returned as stored. The row performs no path normalisation or existence
        ''' check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SourcePath() As String
            Get
                Try 
                    Return CType(Me(Me.tableImportFiles.SourcePathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SourcePath' in table 'ImportFiles' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImportFiles.SourcePathColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each IsXxxNull/SetXxxNull pair below mirrors one property above. The Is method tests the
        ''' current value for DBNull; the Set method writes Convert.DBNull, after which the matching
        ''' getter throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMethodNull()
            ' After this the Method getter throws until a string is assigned again.
            Me(Me.tableImportFiles.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSiteNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSiteNull()
            ' Clearing Site stores DBNull, not an empty string, so IsSiteNull then returns True.
            Me(Me.tableImportFiles.SiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQL_ServerNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SQL_ServerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQL_ServerNull()
            ' Clears only the server column. The database, account and password cells keep their
            ' values.
            Me(Me.tableImportFiles.SQL_ServerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQL_DatabaseNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SQL_DatabaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQL_DatabaseNull()
            ' Stores DBNull in the database cell; reading SQL_Database afterwards raises
            ' StrongTypingException.
            Me(Me.tableImportFiles.SQL_DatabaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQL_PasswordNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SQL_PasswordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQL_PasswordNull()
            ' Clearing the password stores DBNull, not an empty string, and IsSQL_PasswordNull
            ' then returns True.
            Me(Me.tableImportFiles.SQL_PasswordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQL_AccountNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SQL_AccountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQL_AccountNull()
            ' After this the SQL_Account getter throws until a new account string is written.
            Me(Me.tableImportFiles.SQL_AccountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSAKNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SAKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSAKNull()
            ' Stores DBNull for SAK. Unlike SetWSSAKNull on ArchivesRow, the matching getter then
            ' throws rather than returning String.Empty.
            Me(Me.tableImportFiles.SAKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsServiceURLNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.ServiceURLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetServiceURLNull()
            ' Clears ServiceURL; IsServiceURLNull reports True until a new value is assigned.
            Me(Me.tableImportFiles.ServiceURLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSourcePathNull() As Boolean
            Return Me.IsNull(Me.tableImportFiles.SourcePathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSourcePathNull()
            ' Stores DBNull in SourcePath, after which its getter raises StrongTypingException.
            Me(Me.tableImportFiles.SourcePathColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class FileAgingRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed FileAging table for this row, set once by the constructor and used by every column
        ''' accessor below.
        ''' </summary>
        Private tableFileAging As FileAgingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base DataRow constructor runs first so that Me.Table is available for the typed
            ' cast on the next line.
            MyBase.New(rb)
            ' Throws InvalidCastException if the row's table is not a FileAgingDataTable, so
            ' accessors never run against a table of the wrong shape.
            Me.tableFileAging = CType(Me.Table,FileAgingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Directory() As String
            Get
                Try 
                    ' Directory is returned as stored; a DBNull cell raises StrongTypingException.
                    Return CType(Me(Me.tableFileAging.DirectoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Directory' in table 'FileAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAging.DirectoryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Interval is read as Decimal, so fractional values survive the round trip. A DBNull cell
        ''' cannot convert to Decimal and surfaces as StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Interval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFileAging.IntervalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Interval' in table 'FileAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAging.IntervalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IncludeSub does not default to False when unset: a DBNull cell throws. A caller wanting
        ''' a default must test IsIncludeSubNull and choose one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludeSub() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableFileAging.IncludeSubColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IncludeSub' in table 'FileAging' is DBNull.", e)
                End Try
            End Get
            Set
                ' Storing True or False here makes the column non-null. Only SetIncludeSubNull
                ' returns it to the unset state.
                Me(Me.tableFileAging.IncludeSubColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Retain and Interval are separate columns, and this row enforces no relation between
        ''' them. For example, Retain can be stored as 1 with Interval as 30, or as a negative
        ''' number, because neither setter checks the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Retain() As Decimal
            Get
                Try 
                    ' The same DBNull rule applies as for Interval: StrongTypingException wrapping
                    ' the failed Decimal cast.
                    Return CType(Me(Me.tableFileAging.RetainColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Retain' in table 'FileAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFileAging.RetainColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDirectoryNull() As Boolean
            ' Returns True only when Directory holds DBNull. An empty string stored there counts
            ' as a value.
            Return Me.IsNull(Me.tableFileAging.DirectoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDirectoryNull()
            Me(Me.tableFileAging.DirectoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIntervalNull() As Boolean
            ' Test this before reading Interval when a row may have been created without it.
            Return Me.IsNull(Me.tableFileAging.IntervalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIntervalNull()
            ' After this the Interval getter throws until a Decimal is assigned again.
            Me(Me.tableFileAging.IntervalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludeSubNull() As Boolean
            ' The only way through this row to learn whether IncludeSub was ever set, since its
            ' getter has no fallback.
            Return Me.IsNull(Me.tableFileAging.IncludeSubColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludeSubNull()
            Me(Me.tableFileAging.IncludeSubColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRetainNull() As Boolean
            ' True when Retain is DBNull; a stored zero reads as a value and makes this return
            ' False.
            Return Me.IsNull(Me.tableFileAging.RetainColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRetainNull()
            ' Stores DBNull in Retain, after which its getter raises StrongTypingException.
            Me(Me.tableFileAging.RetainColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class IntegrationSiteInfoRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed IntegrationSiteInfo table for this row. The constructor assigns it, and every
        ''' property below resolves its column through it.
        ''' </summary>
        Private tableIntegrationSiteInfo As IntegrationSiteInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' Base construction comes first so Me.Table refers to the owning table before the
            ' typed cast.
            MyBase.New(rb)
            ' The narrowing cast fails with InvalidCastException for a row built against any other
            ' table type.
            Me.tableIntegrationSiteInfo = CType(Me.Table,IntegrationSiteInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SISID() As System.Guid
            Get
                Try 
                    ' SISID is held as a Guid and CType unboxes it. A DBNull cell fails the cast
                    ' and is reported as StrongTypingException.
                    Return CType(Me(Me.tableIntegrationSiteInfo.SISIDColumn),Global.System.Guid)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SISID' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing goes through the row indexer, so a table constraint on this column, such
                ' as uniqueness, is checked at assignment.
                Me(Me.tableIntegrationSiteInfo.SISIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Method() As String
            Get
                Try 
                    ' Every property of IntegrationSiteInfoRow, this one included, throws
                    ' StrongTypingException when its cell holds DBNull.
                    Return CType(Me(Me.tableIntegrationSiteInfo.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Site() As String
            Get
                Try 
                    ' Site here is a separate column of a separate table. Setting it does not
                    ' touch the Site column of any ImportFilesRow.
                    Return CType(Me(Me.tableIntegrationSiteInfo.SiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Site' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.SiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Job_Type() As String
            Get
                Try 
                    ' Job_Type is a free string; this row does not restrict it to any set of
                    ' values.
                    Return CType(Me(Me.tableIntegrationSiteInfo.Job_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Job_Type' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Input_Path() As String
            Get
                Try 
                    ' Input_Path is returned as stored, with no path normalisation or existence
                    ' check in the row.
                    Return CType(Me(Me.tableIntegrationSiteInfo.Input_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Input_Path' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.Input_PathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSURL() As String
            Get
                Try 
                    ' This WSURL throws on DBNull, while ArchivesRow.WSURL returns String.Empty
                    ' for the same state. The two rows share a column name but not the null
                    ' behaviour, so shared handling code must allow for both.
                    Return CType(Me(Me.tableIntegrationSiteInfo.WSURLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSURL' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.WSURLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WSSAK() As String
            Get
                Try 
                    ' Likewise WSSAK here raises StrongTypingException for an unset cell, where
                    ' the Archives version returns an empty string.
                    Return CType(Me(Me.tableIntegrationSiteInfo.WSSAKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WSSAK' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.WSSAKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Output_Path() As String
            Get
                Try 
                    ' Output_Path is independent of Input_Path; the row does not check that the
                    ' two differ.
                    Return CType(Me(Me.tableIntegrationSiteInfo.Output_PathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Output_Path' in table 'IntegrationSiteInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableIntegrationSiteInfo.Output_PathColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
