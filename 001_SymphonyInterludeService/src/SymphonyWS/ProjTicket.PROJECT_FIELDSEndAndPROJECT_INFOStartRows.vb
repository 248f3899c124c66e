' Defines the strongly typed accessors that close out PROJECT_FIELDSRow and open PROJECT_INFORow
' in the ProjTicket DataSet. Each typed property reads or writes one column through the DataRow
' indexer, using the DataColumn objects exposed by the row's cached typed table. Because of this,
' a row must be built by its own typed table before any accessor runs. Nullable columns come as a
' trio: a property whose getter converts the stored Object and turns a failed cast into
' StrongTypingException, an IsXNull test, and a SetXNull that stores DBNull. Getters never
' substitute a default for DBNull, so callers test IsXNull before reading. Option Strict Off lets
' each CType conversion be resolved at run time.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class ProjTicket
        Inherits DataSet
        
        Public Partial Class PROJECT_FIELDSRow
            Inherits DataRow
            
            ''' <summary>
            ''' DebuggerNonUserCode makes the debugger step over these members, and GeneratedCode
            ''' marks them as tool output. VALIDATE_RULE follows the nullable string pattern: a read
            ''' converts the stored Object, and a write stores the value unchanged in the same
            ''' column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VALIDATE_RULE() As String
                Get
                    ' The Try exists because a DBNull cell cannot be converted to String. Without
                    ' the catch, callers would get a bare InvalidCastException with no column or
                    ' table named.
                    Try 
                        ' Indexing by the DataColumn object reads the current version of the cell.
                        ' CType then converts the returned Object; with Option Strict Off the
                        ' conversion is chosen at run time.
                        Return CType(Me(Me.tablePROJECT_FIELDS.VALIDATE_RULEColumn),String)
                    Catch e As InvalidCastException
                        ' The InvalidCastException is kept as the inner exception. Any cast
                        ' failure in this getter, not only DBNull, is reported with this same
                        ' DBNull message.
                        Throw New StrongTypingException("The value for column 'VALIDATE_RULE' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Writing through the indexer raises the table's ColumnChanging and
                    ' ColumnChanged events. It also marks an Unchanged row as Modified, so the
                    ' change is picked up by later change tracking such as GetChanges or
                    ' AcceptChanges.
                    Me(Me.tablePROJECT_FIELDS.VALIDATE_RULEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' Example: on a row where DEFAULT_VALUE holds DBNull, IsDEFAULT_VALUENull returns True
            ''' and reading this property throws StrongTypingException. After it is assigned "0",
            ''' the read returns "0" and the null test returns False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DEFAULT_VALUE() As String
                Get
                    Try 
                        ' A non-null value comes back as whatever string the column holds. An
                        ' empty string is returned as is and is not treated as null.
                        Return CType(Me(Me.tablePROJECT_FIELDS.DEFAULT_VALUEColumn),String)
                    Catch e As InvalidCastException
                        ' Code that treats a missing default as acceptable must call
                        ' IsDEFAULT_VALUENull first, because this getter has no fallback value.
                        Throw New StrongTypingException("The value for column 'DEFAULT_VALUE' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Assigning here only touches DEFAULT_VALUE; other columns, including
                    ' VALIDATE_RULE, keep their values.
                    Me(Me.tablePROJECT_FIELDS.DEFAULT_VALUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ENABLED is a Boolean column that can also hold DBNull. That gives three states:
            ''' True, False, and unset. Reading the unset state throws instead of returning False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ENABLED() As Boolean
                Get
                    Try 
                        ' CType to Boolean fails on DBNull, which routes an unset flag into the
                        ' catch below rather than silently yielding False.
                        Return CType(Me(Me.tablePROJECT_FIELDS.ENABLEDColumn),Boolean)
                    Catch e As InvalidCastException
                        ' Callers that want "unset means False" must express it themselves. One
                        ' way is IsENABLEDNull() OrElse Not ENABLED, which reads the flag only
                        ' when it is set.
                        Throw New StrongTypingException("The value for column 'ENABLED' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    ' Storing False clears the DBNull state; only SetENABLEDNull returns the
                    ' column to unset.
                    Me(Me.tablePROJECT_FIELDS.ENABLEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' REQUIRED uses the same three-state Boolean pattern as ENABLED. Each flag column is
            ''' read and written independently of the others.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REQUIRED() As Boolean
                Get
                    Try 
                        ' A DBNull REQUIRED value fails this conversion and is rethrown below as
                        ' StrongTypingException.
                        Return CType(Me(Me.tablePROJECT_FIELDS.REQUIREDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'REQUIRED' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_FIELDS.REQUIREDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ZERO_ALLOWED follows the same Boolean pattern. Setting it has no effect on REQUIRED
            ''' or VALIDATE, because the setter writes only its own column.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ZERO_ALLOWED() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_FIELDS.ZERO_ALLOWEDColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ZERO_ALLOWED' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_FIELDS.ZERO_ALLOWEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' VALIDATE is a Boolean flag column separate from the VALIDATE_RULE string column.
            ''' Either can be null while the other holds a value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property VALIDATE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_FIELDS.VALIDATEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'VALIDATE' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_FIELDS.VALIDATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' INTERNAL_USE follows the shared Boolean pattern. An unset value throws on read
            ''' rather than defaulting.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property INTERNAL_USE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_FIELDS.INTERNAL_USEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'INTERNAL_USE' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_FIELDS.INTERNAL_USEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' CAN_DUPLICATE follows the shared Boolean pattern. Test IsCAN_DUPLICATENull before
            ''' reading a row that may not have it set.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property CAN_DUPLICATE() As Boolean
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_FIELDS.CAN_DUPLICATEColumn),Boolean)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'CAN_DUPLICATE' in table 'PROJECT_FIELDS' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_FIELDS.CAN_DUPLICATEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DataRow.IsNull checks the current version of the PROMPT cell for DBNull. It returns
            ''' True right after SetPROMPTNull and False once any value has been stored.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsPROMPTNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.PROMPTColumn)
            End Function
            
            ''' <summary>
            ''' System.Convert.DBNull is the DBNull.Value singleton, so this is the same null that
            ''' IsNull detects. Like any indexer write, it raises the column-change events and marks
            ''' the row Modified.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetPROMPTNull()
                Me(Me.tablePROJECT_FIELDS.PROMPTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Tests the METHOD cell for DBNull without converting it. Unlike the typed getters,
            ''' this test never throws on null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsMETHODNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.METHODColumn)
            End Function
            
            ''' <summary>
            ''' Stores DBNull in METHOD. After this call, IsMETHODNull returns True until a value is
            ''' written again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetMETHODNull()
                Me(Me.tablePROJECT_FIELDS.METHODColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for DTYPE; like the other IsXNull methods it inspects the stored Object
            ''' directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsDTYPENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.DTYPEColumn)
            End Function
            
            ''' <summary>
            ''' Clears DTYPE to DBNull through the same indexer the typed setters use.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetDTYPENull()
                Me(Me.tablePROJECT_FIELDS.DTYPEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for TOOLTIP.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsTOOLTIPNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.TOOLTIPColumn)
            End Function
            
            ''' <summary>
            ''' Resets TOOLTIP to DBNull; other columns are untouched.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetTOOLTIPNull()
                Me(Me.tablePROJECT_FIELDS.TOOLTIPColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' MINLEN and MAXLEN each have their own null state. A row may have one set and the
            ''' other DBNull, so test each separately.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsMINLENNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.MINLENColumn)
            End Function
            
            ''' <summary>
            ''' Clears only MINLEN; MAXLEN keeps whatever it held.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetMINLENNull()
                Me(Me.tablePROJECT_FIELDS.MINLENColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for MAXLEN, independent of MINLEN.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsMAXLENNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.MAXLENColumn)
            End Function
            
            ''' <summary>
            ''' Clears only MAXLEN.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetMAXLENNull()
                Me(Me.tablePROJECT_FIELDS.MAXLENColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' LABEL_WIDTH and LABEL_HEIGHT are tracked separately. Both tests are needed before
            ''' relying on the pair.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLABEL_WIDTHNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.LABEL_WIDTHColumn)
            End Function
            
            ''' <summary>
            ''' Resets LABEL_WIDTH to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLABEL_WIDTHNull()
                Me(Me.tablePROJECT_FIELDS.LABEL_WIDTHColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for LABEL_HEIGHT.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLABEL_HEIGHTNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.LABEL_HEIGHTColumn)
            End Function
            
            ''' <summary>
            ''' Resets LABEL_HEIGHT to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLABEL_HEIGHTNull()
                Me(Me.tablePROJECT_FIELDS.LABEL_HEIGHTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' FIELD_WIDTH and FIELD_HEIGHT, like the label pair, carry independent null states.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsFIELD_WIDTHNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.FIELD_WIDTHColumn)
            End Function
            
            ''' <summary>
            ''' Resets FIELD_WIDTH to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetFIELD_WIDTHNull()
                Me(Me.tablePROJECT_FIELDS.FIELD_WIDTHColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for FIELD_HEIGHT.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsFIELD_HEIGHTNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.FIELD_HEIGHTColumn)
            End Function
            
            ''' <summary>
            ''' Resets FIELD_HEIGHT to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetFIELD_HEIGHTNull()
                Me(Me.tablePROJECT_FIELDS.FIELD_HEIGHTColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Null test for LISTVALUE; an empty string stored there is not DBNull and returns
            ''' False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsLISTVALUENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.LISTVALUEColumn)
            End Function
            
            ''' <summary>
            ''' Resets LISTVALUE to DBNull.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetLISTVALUENull()
                Me(Me.tablePROJECT_FIELDS.LISTVALUEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' This is the guard for the VALIDATE_RULE getter above. When it returns True, reading
            ''' VALIDATE_RULE throws StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsVALIDATE_RULENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.VALIDATE_RULEColumn)
            End Function
            
            ''' <summary>
            ''' After this call, VALIDATE_RULE reads fail until a string is assigned again.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetVALIDATE_RULENull()
                Me(Me.tablePROJECT_FIELDS.VALIDATE_RULEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the DEFAULT_VALUE getter; check it first whenever the column may be unset.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsDEFAULT_VALUENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.DEFAULT_VALUEColumn)
            End Function
            
            ''' <summary>
            ''' Returns DEFAULT_VALUE to the unset state, which differs from storing an empty
            ''' string.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetDEFAULT_VALUENull()
                Me(Me.tablePROJECT_FIELDS.DEFAULT_VALUEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Example: after SetENABLEDNull this returns True and ENABLED throws on read. After
            ''' ENABLED = False it returns False and ENABLED reads False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsENABLEDNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.ENABLEDColumn)
            End Function
            
            ''' <summary>
            ''' Puts ENABLED into its third, unset state; assigning False cannot do this.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetENABLEDNull()
                Me(Me.tablePROJECT_FIELDS.ENABLEDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the REQUIRED getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsREQUIREDNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.REQUIREDColumn)
            End Function
            
            ''' <summary>
            ''' Unsets REQUIRED so it is neither True nor False.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetREQUIREDNull()
                Me(Me.tablePROJECT_FIELDS.REQUIREDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the ZERO_ALLOWED getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsZERO_ALLOWEDNull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.ZERO_ALLOWEDColumn)
            End Function
            
            ''' <summary>
            ''' Unsets ZERO_ALLOWED.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetZERO_ALLOWEDNull()
                Me(Me.tablePROJECT_FIELDS.ZERO_ALLOWEDColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the VALIDATE flag; this has no bearing on whether VALIDATE_RULE is null.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsVALIDATENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.VALIDATEColumn)
            End Function
            
            ''' <summary>
            ''' Unsets VALIDATE; VALIDATE_RULE keeps its value.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetVALIDATENull()
                Me(Me.tablePROJECT_FIELDS.VALIDATEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the INTERNAL_USE getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsINTERNAL_USENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.INTERNAL_USEColumn)
            End Function
            
            ''' <summary>
            ''' Unsets INTERNAL_USE.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetINTERNAL_USENull()
                Me(Me.tablePROJECT_FIELDS.INTERNAL_USEColumn) = System.Convert.DBNull
            End Sub
            
            ''' <summary>
            ''' Guard for the CAN_DUPLICATE getter.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Function IsCAN_DUPLICATENull() As Boolean
                Return Me.IsNull(Me.tablePROJECT_FIELDS.CAN_DUPLICATEColumn)
            End Function
            
            ''' <summary>
            ''' Unsets CAN_DUPLICATE.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Sub SetCAN_DUPLICATENull()
                Me(Me.tablePROJECT_FIELDS.CAN_DUPLICATEColumn) = System.Convert.DBNull
            End Sub
        End Class
        
        '''<summary>
        '''Represents strongly named DataRow class.
        '''</summary>
        Public Partial Class PROJECT_INFORow
            Inherits DataRow
            
            ''' <summary>
            ''' Rows are built by the table through a DataRowBuilder, never by callers, which is why
            ''' this constructor is Friend. The builder ties the new row to its table before this
            ''' body runs.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Friend Sub New(ByVal rb As DataRowBuilder)
                ' The base constructor must run first, because it sets Me.Table, which the next
                ' line reads.
                MyBase.New(rb)
                ' The typed table is cached once, so every accessor can reach its column objects
                ' without casting again. The cast fails with InvalidCastException if the row's
                ' table is not a PROJECT_INFODataTable.
                Me.tablePROJECT_INFO = CType(Me.Table,PROJECT_INFODataTable)
            End Sub
            
            ''' <summary>
            ''' RGUID has no Try around its conversion. A DBNull value surfaces as a plain
            ''' InvalidCastException rather than StrongTypingException.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property RGUID() As Global.System.Guid
                Get
                    ' The stored Object is unboxed to Guid; Guid.Empty is returned as an ordinary
                    ' value, not as null.
                    Return CType(Me(Me.tablePROJECT_INFO.RGUIDColumn),Global.System.Guid)
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.RGUIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PRJGUID follows the same unguarded Guid pattern as RGUID, so reading it on a DBNull
            ''' cell throws InvalidCastException directly.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PRJGUID() As Global.System.Guid
                Get
                    Return CType(Me(Me.tablePROJECT_INFO.PRJGUIDColumn),Global.System.Guid)
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.PRJGUIDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' PROJECT_NAME uses the nullable string pattern: a DBNull read throws
            ''' StrongTypingException, and an empty string is returned as is.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property PROJECT_NAME() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.PROJECT_NAMEColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'PROJECT_NAME' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.PROJECT_NAMEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' REQUESTED is a Date column. DBNull cannot be converted to Date, so an unset value
            ''' throws StrongTypingException instead of returning Date.MinValue.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REQUESTED() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.REQUESTEDColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'REQUESTED' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.REQUESTEDColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' REQUESTED_BY follows the nullable string pattern; its null state is separate from
            ''' REQUESTED.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property REQUESTED_BY() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.REQUESTED_BYColumn),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'REQUESTED_BY' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.REQUESTED_BYColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' DUE and ORIGINAL_DUE are separate columns. Assigning DUE leaves ORIGINAL_DUE
            ''' unchanged, because each setter writes only its own cell.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property DUE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.DUEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'DUE' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.DUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' ORIGINAL_DUE follows the same Date pattern; reading it when unset throws rather than
            ''' falling back to DUE.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property ORIGINAL_DUE() As Date
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.ORIGINAL_DUEColumn),Date)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'ORIGINAL_DUE' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.ORIGINAL_DUEColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BUDGET_AMT is read as Decimal. A DBNull value throws StrongTypingException instead
            ''' of yielding 0D, so zero and unset stay distinguishable.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BUDGET_AMT() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.BUDGET_AMTColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BUDGET_AMT' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.BUDGET_AMTColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' BUDGET_HRS is a Decimal independent of BUDGET_AMT. Example: assigning 12.5D here and
            ''' leaving BUDGET_AMT unset lets this read 12.5D while BUDGET_AMT throws.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property BUDGET_HRS() As Decimal
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.BUDGET_HRSColumn),Decimal)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'BUDGET_HRS' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.BUDGET_HRSColumn) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TEXT01 through TEXT03 are three independent string columns sharing the nullable
            ''' string pattern.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TEXT01() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.TEXT01Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TEXT01' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.TEXT01Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TEXT02 behaves like TEXT01; an unset value throws on read.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TEXT02() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.TEXT02Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TEXT02' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.TEXT02Column) = value
                End Set
            End Property
            
            ''' <summary>
            ''' TEXT03 behaves like the other text columns; a write raises column-change events and
            ''' marks an Unchanged row Modified.
            ''' </summary>
            <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
             System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
            Public Property TEXT03() As String
                Get
                    Try 
                        Return CType(Me(Me.tablePROJECT_INFO.TEXT03Column),String)
                    Catch e As InvalidCastException
                        Throw New StrongTypingException("The value for column 'TEXT03' in table 'PROJECT_INFO' is DBNull.", e)
                    End Try
                End Get
                Set
                    Me(Me.tablePROJECT_INFO.TEXT03Column) = value
                End Set
            End Property
            
        End Class
        
    End Class
    
End Namespace
