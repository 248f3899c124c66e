Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace SymphonyWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_Personnel_Resources_For_JobTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw response values for the call. Nothing is checked at construction, so a bad array
        ''' only shows up when Result is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can create one. It receives the response values
        ''' together with the error, cancel flag and UserState token of one asynchronous call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState belong to the base class and are read-only
            ' afterwards. They must be supplied here.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference, not a copy. Later writes to that array show
            ' through Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Read this only after checking e.Error and e.Cancelled, or expect the getter to throw.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException wrapping Error when the call failed, and
                ' InvalidOperationException when it was cancelled. This keeps a failed call from
                ' looking like an empty DataSet.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is read. A Nothing element gives Nothing, an element of another
                ' type raises InvalidCastException, and an empty or null array fails here rather
                ' than in the constructor.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Personnel_AvailableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same construction as Get_Personnel_Resources_For_JobTypeCompletedEventArgs. Only the
        ''' Result type differs.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The exception and cancelled arguments decide what Result does. A non-Nothing exception
        ''' or a True cancelled flag makes every later read of Result throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' In a VB constructor, MyBase.New must be the first statement, so the base values are
            ' stored before results is assigned.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored without a length check. A zero-length array passes here and
            ' fails with IndexOutOfRangeException only when Result reads element 0.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Throws on error or cancel before the Boolean cast below.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' If both an exception and the cancelled flag were supplied, the exception is the
                ' one raised, wrapped in TargetInvocationException. Cancelled is consulted only
                ' when Error is Nothing.
                Me.RaiseExceptionIfNecessary
                ' The value comes from a Boolean cast, and under Option Strict Off a Nothing
                ' element converts to False. A missing value therefore reads exactly like a
                ' returned False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Resource_AvailableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same layout as Personnel_AvailableCompletedEventArgs, including the Boolean result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Takes the same four arguments in the same order as every other completed-args
        ''' constructor in this file: results, exception, cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is passed through unchanged. Nothing is allowed and reads back as Nothing
            ' from UserState.
            MyBase.New(exception, cancelled, userState)
            ' Holding the reference means this args object keeps the whole response array alive
            ' for as long as a handler keeps e.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each read re-runs the check and the cast and nothing is cached, so reading Result twice
        ''' does two conversions and can throw twice.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' The Boolean conversion below follows VB rules. A boxed 0 gives False and a boxed
                ' 1 or -1 gives True, the text "True" or "False" converts, and other text raises
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element also becomes False here, indistinguishable from a real False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_Material_ResourcesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the Get_Material_Resources response. Result throws on error or cancel, then casts
        ''' element 0 to DataSet.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Result here is reference-typed, so unlike the Boolean holders above, a Nothing element
        ''' reaches the handler as Nothing rather than as a default value.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Base construction stores Error, Cancelled and UserState, and Result depends on the
            ' first two.
            MyBase.New(exception, cancelled, userState)
            ' Element 0 is expected to hold the DataSet. Any further elements in the array are
            ' never read.
            Me.results = results
        End Sub

        ''' <summary>
        ''' While element 0 is unchanged, every read returns the same DataSet object, so rows
        ''' changed by one reader of e.Result are seen by any other.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' This check must stay ahead of the cast. If the array passed in with an error is
                ' Nothing or empty, reading it first would raise NullReferenceException or
                ' IndexOutOfRangeException in place of the real error.
                Me.RaiseExceptionIfNecessary
                ' CType to a class type converts nothing. Nothing stays Nothing, a DataSet comes
                ' back as the same object, and a subclass of DataSet also passes.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_PersonnelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Get_Personnel response holder. It follows the DataSet pattern, where element 0 may be
        ''' Nothing.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Like every constructor in this file it is Friend, so code outside the assembly, tests
        ''' included, cannot create one directly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled is fixed here, and nothing on this object can change what it reports
            ' later.
            MyBase.New(exception, cancelled, userState)
            ' The field is never reassigned after this. Only its elements can change, through the
            ' shared array.
            Me.results = results
        End Sub

        ''' <summary>
        ''' A handler should test e.Error, then e.Cancelled, and read this only after both pass.
        ''' Even then, both an empty DataSet and Nothing are possible.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call raises InvalidOperationException here, which a handler that
                ' catches only TargetInvocationException would miss.
                Me.RaiseExceptionIfNecessary
                ' A typed DataSet subclass in element 0 comes back as plain DataSet, so e.Result
                ' must be cast again to reach its typed members.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_PersonnelForSiteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Get_PersonnelForSite response holder. A DataSet is cast from element 0 after the error
        ''' check.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Supplying cancelled True with a Nothing exception makes Result raise
        ''' InvalidOperationException instead of returning data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The three base values are read-only afterwards, so a handler cannot clear Error to
            ' force Result to return.
            MyBase.New(exception, cancelled, userState)
            ' Elements beyond index 0 are kept in the array but never exposed by this class.
            Me.results = results
        End Sub

        ''' <summary>
        ''' ReadOnly stops handlers from replacing the DataSet on the args object, though they can
        ''' still change its contents.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' This runs on every read, so a handler that wraps only its first read of Result
                ' in Try still gets the exception on a second read.
                Me.RaiseExceptionIfNecessary
                ' Example: results holding {Nothing} on a successful call returns Nothing, and a
                ' caller then doing e.Result.Tables(0) gets NullReferenceException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetPersonnelConfigurationDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetPersonnelConfigurationData response holder, using the same DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' One instance holds one call's results, and nothing in the class lets it be reset or
        ''' reused.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing Nothing for exception and False for cancelled is what lets Result return the
            ' value instead of throwing.
            MyBase.New(exception, cancelled, userState)
            ' The array is stored by reference. If the same array object is given to two args
            ' instances, both read the same element 0.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result is the only public member this class adds. Error, Cancelled and UserState come
        ''' from the base class.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The TargetInvocationException wraps the original error, and its InnerException
                ' is the same object as e.Error, so handlers that catch it should inspect
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' A DataTable in element 0 raises InvalidCastException, because no conversion is
                ' attempted between DataTable and DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_TimeclockPersonnelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Get_TimeclockPersonnel response holder. Reading Result on a failed call throws instead
        ''' of returning data.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The arguments map one to one: results goes to the private field, and the other three go
        ''' straight to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' exception may be any Exception subclass. Error returns it unchanged, and the wrapper
            ' raised from Result carries it as InnerException.
            MyBase.New(exception, cancelled, userState)
            ' This is the only assignment to the field anywhere in the class.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Callers that only need to know whether data arrived must check Result for Nothing as
        ''' well as for a DataSet with zero tables.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Placed first so that the unchecked cast never runs for a call that failed or was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is read, so with results = {ds, other} the second value is ignored.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTCITypeForGuidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only String result in this file. Nothing is not converted to an empty string.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built the same way as the DataSet and Boolean holders. A Nothing Result still raises
        ''' NullReferenceException if a method such as Trim is called on it, while VB functions like
        ''' Len treat it as length 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is handed back unchanged through UserState, which lets the caller match
            ' this completion to the request it made.
            MyBase.New(exception, cancelled, userState)
            ' A Nothing results array is accepted here. The failure appears only when Result is
            ' read, as NullReferenceException.
            Me.results = results
        End Sub

        ''' <summary>
        ''' The String conversion follows VB rules rather than being a plain cast, so a boxed
        ''' Integer 42 in element 0 is returned as the text "42" instead of raising an error.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call surfaces here as InvalidOperationException before any text is
                ' produced.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element stays Nothing after the String cast. Callers must handle a
                ' null result as well as text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTimeclockEntryByRowIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetTimeclockEntryByRowID response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' These args carry only what the constructor is given. Nothing in them ties the results to
        ''' a particular row ID.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error stays Nothing on success, and Result relies on that to return the DataSet.
            MyBase.New(exception, cancelled, userState)
            ' Because the array is shared with the caller, Result reflects element 0 at the time
            ' of reading, not at construction.
            Me.results = results
        End Sub

        ''' <summary>
        ''' If element 0 is Nothing the handler receives Nothing, so check before reading Tables.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The base check raises nothing only when Error is Nothing and Cancelled is False,
                ' and that is the only path to the cast.
                Me.RaiseExceptionIfNecessary
                ' This is a reference conversion, so a mismatched type is reported as
                ' InvalidCastException from this getter.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_SALESREPSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Get_SALESREPS response holder. An element that is not a DataSet raises
        ''' InvalidCastException when Result is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Construction cannot fail for any combination of arguments, all Nothing included, because
        ''' nothing is checked or dereferenced.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancelled False together with exception Nothing is what RaiseExceptionIfNecessary
            ' treats as success.
            MyBase.New(exception, cancelled, userState)
            ' The field is Private, so its contents can be reached only through Result, which runs
            ' the error check first.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Test e.Error IsNot Nothing and e.Cancelled before reading. Either one makes this getter
        ''' throw.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The throw comes before results is touched, so a failed call never gets as far as
                ' the cast.
                Me.RaiseExceptionIfNecessary
                ' The cast does not copy the DataSet, so disposing it through e.Result affects
                ' every other holder of that object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Get_Job_ResourcesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Get_Job_Resources response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same shape as Get_Material_ResourcesCompletedEventArgs. Only the class name tells the
        ''' two operations' results apart at compile time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the exception object itself, so its stack trace and inner
            ' exceptions stay available through Error.
            MyBase.New(exception, cancelled, userState)
            ' This is a plain assignment, so anyone holding the array can later replace element 0.
            Me.results = results
        End Sub

        ''' <summary>
        ''' A DataSet return type carries no schema, so tables and columns must be looked up by name
        ''' or index at run time.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' On a failed or cancelled call the getter leaves here by exception and returns no
                ' value, not even Nothing.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is cast, so an array like {Nothing, ds} returns Nothing even
                ' though a DataSet sits at index 1.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetRoles response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Holds no state beyond the three base values and the results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given. The array's length is never recorded or checked.
            Me.results = results
        End Sub

        ''' <summary>
        ''' The class itself writes no field after construction, so repeated reads see the same
        ''' values unless the shared array is changed.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Example: with Error Nothing and Cancelled True, this throws
                ' InvalidOperationException, and the DataSet in element 0 is never returned.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetRoleInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetRoleInfo response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' This class and GetRolesCompletedEventArgs are unrelated apart from their shared base, so
        ''' an instance of one cannot be passed where the other is expected.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Whatever array reference is given, Nothing included, becomes the field value.
            Me.results = results
        End Sub

        ''' <summary>
        ''' A handler that needs only success or failure can use Error and Cancelled without ever
        ''' reading Result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Result is the first place a failure surfaces as an exception, because the
                ' constructor accepts failed calls quietly.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element 0 reaches the handler as Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSiteClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetSiteClients response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built like the other DataSet holders. Only the class name distinguishes it from
        ''' GetSiteClientsByNameCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Each read returns whatever object element 0 holds at that moment, so two reads can
        ''' differ only if the shared array changes between them.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled, and at most one exception is raised per read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSiteClientsByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetSiteClientsByName response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' No name or filter is kept. The object holds only the results, error, cancel flag and
        ''' token.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Handlers for the by-name and unfiltered calls read results of the same DataSet type, but
        ''' through separate args classes.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The wrapping TargetInvocationException keeps the original error as
                ' InnerException, so the message and stack from the service call are preserved.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllSiteClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetAllSiteClients response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' A userState of Nothing is allowed, and the class never dereferences it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Whatever array it is given is kept, and Result depends on element 0 alone.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Check for Nothing before reading Tables, because a successful call can still yield
        ''' Nothing here.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Without this line, a cancelled call whose array still held a DataSet would
                ' return it as though the call had completed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllSiteCustomersByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetAllSiteCustomersByName response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Follows the same pattern: store the values on construction, then check and cast on read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Two kinds of exception can come from this getter: those from the error and cancel check,
        ''' and InvalidCastException from the cast.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A DataSet subclass in element 0 passes this cast as the same object.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllSiteCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetAllSiteCustomers response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor does no I/O and cannot block. It only stores four values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is assigned last, after the base class has stored its three values.
            Me.results = results
        End Sub

        ''' <summary>
        ''' When element 0 is not a DataSet, expect Nothing if it is Nothing and
        ''' InvalidCastException if it is any other type.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetCustomerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetCustomerInfo response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The only public member this class adds is a read-only property, so callers cannot change
        ''' what it holds through the class itself.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The result is a DataSet whatever the query, so values must be read from a table row.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reads Error and Cancelled exactly as the constructor set them, since neither can
                ' change afterwards.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllSiteVendorsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetAllSiteVendors response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend and has no overloads, so there is no way to build one without
        ''' supplying all four arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result has no vendor-specific typing, and callers index into the DataSet's tables
        ''' themselves.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Example: cancelled True with exception Nothing gives InvalidOperationException
                ' on every read of Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetAllSiteShippersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetAllSiteShippers response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Takes the same four-argument construction as the vendor and customer holders.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is taken, so writing a different object into element 0 later changes what
            ' Result returns.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Nothing here checks that the returned DataSet contains at least one table.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A DataSet in element 0 is returned as the same instance, so a handler can keep
                ' it after the event without copying.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSiteJobTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetSiteJobTemplate response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Holds its response the same way as the other DataSet holders in this file.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' A DataSet with no rows and a Nothing result are distinct outcomes, and callers must test
        ''' for both.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' For a failed call, the exception a handler sees comes from here, not from the
                ' cast.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSiteJobTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetSiteJobTypes response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Apart from the class name, this is identical to GetMeteredJobTypesCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Any array is accepted here, a zero-length one included.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading Result before checking e.Error turns a failed call into an exception inside the
        ''' handler.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {Nothing} on success returns Nothing, while results = {}
                ' raises IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMeteredJobTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetMeteredJobTypes response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' This class is separate from GetSiteJobTypesCompletedEventArgs, so a handler typed for
        ''' one cannot receive the other's args.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The usual DataSet contract applies: Nothing is possible on success, and an exception is
        ''' raised on failure or cancel.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Beyond the check, the getter does one reference conversion, so reading it
                ' repeatedly is cheap.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetSiteJobCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' GetSiteJobCategories response holder, using the DataSet contract.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The last completed-args class in this file. It stores its values on construction and
        ''' checks them on each read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The class exposes no columns or rows of its own, so the caller interprets the DataSet's
        ''' tables.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Once this passes, the return value is element 0 cast to DataSet.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Each delegate below is the signature for one operation's Completed event. The handler runs
    ''' once per asynchronous call and receives that call's own typed args, so one call's results
    ''' cannot be read through another call's handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddBannerConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As AddBannerConfigurationCompletedEventArgs)

    ''' <summary>
    ''' A method attached through this type must take an Object sender and an
    ''' AddChargeToJobCompletedEventArgs, or parameters those values can widen to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddChargeToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddChargeToJobCompletedEventArgs)

    ''' <summary>
    ''' Being a Delegate Sub, an AddDistributionContact handler returns no value to whatever invokes
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddDistributionContactCompletedEventHandler(ByVal sender As Object, ByVal e As AddDistributionContactCompletedEventArgs)

    ''' <summary>
    ''' Several handlers can be attached, and an exception from one stops the rest of the invocation
    ''' list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddPopupDisplayFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddPopupDisplayFieldCompletedEventArgs)

    ''' <summary>
    ''' Handlers run one after another in the order they were combined, on the thread that invokes
    ''' the delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddPopupSearchonItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddPopupSearchonItemCompletedEventArgs)

    ''' <summary>
    ''' Delegate instances are immutable, so adding or removing an AddRecordGetID handler creates a
    ''' new combined delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddRecordGetIDCompletedEventHandler(ByVal sender As Object, ByVal e As AddRecordGetIDCompletedEventArgs)

    ''' <summary>
    ''' Removing a handler that was never added leaves the list unchanged and raises no error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddResourceToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddResourceToJobCompletedEventArgs)

    ''' <summary>
    ''' The same handler added twice runs twice per invocation, and one removal takes out only its
    ''' last copy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddStaffMemberToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddStaffMemberToJobCompletedEventArgs)

    ''' <summary>
    ''' A two-parameter Sub lambda converts to this type, so handlers need not be named methods.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddStepToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddStepToJobCompletedEventArgs)

    ''' <summary>
    ''' A delegate of this type keeps its target object reachable until the handler is removed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AddVendorToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddVendorToJobCompletedEventArgs)

    ''' <summary>
    ''' This type is distinct from AdjustToServerTimeZoneCompletedEventHandler, and one delegate
    ''' type never converts implicitly to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AdjustToClientTimeZoneCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustToClientTimeZoneCompletedEventArgs)

    ''' <summary>
    ''' Invoking a variable of this type that holds Nothing raises NullReferenceException. VB's
    ''' RaiseEvent checks for Nothing first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AdjustToServerTimeZoneCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustToServerTimeZoneCompletedEventArgs)

    ''' <summary>
    ''' sender is typed Object, so reading members of the object that raised the event needs a cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AllowDuplicationCompletedEventHandler(ByVal sender As Object, ByVal e As AllowDuplicationCompletedEventArgs)

    ''' <summary>
    ''' Parameters are ByVal, so reassigning e inside one handler does not change what the next
    ''' handler in the list receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AllowFirmDuplicationCompletedEventHandler(ByVal sender As Object, ByVal e As AllowFirmDuplicationCompletedEventArgs)

    ''' <summary>
    ''' A delegate with this same name is declared in the SymphonyIS namespace. The two are separate
    ''' types and cannot be assigned to each other, so import the namespace that matches the service
    ''' being called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendChunkToClientFileCompletedEventHandler(ByVal sender As Object, ByVal e As AppendChunkToClientFileCompletedEventArgs)

    ''' <summary>
    ''' The GeneratedCode attribute marks this delegate as tool-generated for code analysis tools.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendFloorToSiteCompletedEventHandler(ByVal sender As Object, ByVal e As AppendFloorToSiteCompletedEventArgs)

    ''' <summary>
    ''' Two delegates of this type are equal when their method and target match, and RemoveHandler
    ''' uses that comparison to find the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendNotificationAddressCompletedEventHandler(ByVal sender As Object, ByVal e As AppendNotificationAddressCompletedEventArgs)

    ''' <summary>
    ''' An exception thrown by a handler passes to whatever invoked the delegate, because the
    ''' declaration itself catches nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendPersonnelHoursCompletedEventHandler(ByVal sender As Object, ByVal e As AppendPersonnelHoursCompletedEventArgs)

    ''' <summary>
    ''' Each operation has its own handler type, so AppendPersonnelSkills and AppendPersonnelHours
    ''' delegate instances cannot be swapped.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendPersonnelSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As AppendPersonnelSkillsCompletedEventArgs)

    ''' <summary>
    ''' Like every delegate type, this one is a sealed class deriving from MulticastDelegate, so it
    ''' cannot be extended.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendRoutingPartnerCompletedEventHandler(ByVal sender As Object, ByVal e As AppendRoutingPartnerCompletedEventArgs)

    ''' <summary>
    ''' Invocation is synchronous, so a slow AppendSiteFeedback handler delays every handler after
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendSiteFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteFeedbackCompletedEventArgs)

    ''' <summary>
    ''' Declared Public, so handlers can live in any assembly that references this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendSiteFirmUserAutoFillCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteFirmUserAutoFillCompletedEventArgs)

    ''' <summary>
    ''' Handlers can be Shared or instance methods. For a Shared method the delegate holds no target
    ''' object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendSiteJobQCCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteJobQCCompletedEventArgs)

    ''' <summary>
    ''' The delegate type does not stop Nothing being passed for either parameter, so a handler that
    ''' must not fail checks both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendTimeClockEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As AppendTimeClockEntriesCompletedEventArgs)

    ''' <summary>
    ''' GetInvocationList on a delegate of this type returns one entry per attached handler, in the
    ''' order they are called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As AppendVoucherCompletedEventArgs)

    ''' <summary>
    ''' Delegate.Combine with a Nothing operand returns the other delegate unchanged, which is how
    ''' the first handler is added to an empty event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ArchiveFeedBackCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveFeedBackCompletedEventArgs)

    ''' <summary>
    ''' Delegate.Remove returns Nothing once the last handler is removed, which leaves the event
    ''' empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ArchiveJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveJobTicketCompletedEventArgs)

    ''' <summary>
    ''' The type does not switch threads, so a handler runs on whichever thread invokes the
    ''' delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ArchiveProjectCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveProjectCompletedEventArgs)

    ''' <summary>
    ''' AssignJobToProject handlers take the same sender-then-args pair of parameters as every other
    ''' Completed delegate in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AssignJobToProjectCompletedEventHandler(ByVal sender As Object, ByVal e As AssignJobToProjectCompletedEventArgs)

    ''' <summary>
    ''' Uses plain AsyncCompletedEventArgs because the operation returns nothing. Only Error,
    ''' Cancelled and UserState reach the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub ClearLoginAttemptsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' No result here either, so e.Error is the only sign that the call failed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub Clear_WhoseOnCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

End Namespace
