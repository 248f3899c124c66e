Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    ''' <summary>
    ''' This class wraps the outcome of one asynchronous GetTCITypeForGuid call. Every class in this
    ''' namespace has the same shape and differs only in the type that Result converts element 0 to.
    ''' The notes on this class apply to the others unless a class has its own.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTCITypeForGuidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This array holds the values the call returned, with the return value at index 0 and the
        ''' only element read here. It is read only after RaiseExceptionIfNecessary has passed, so
        ''' it may be Nothing when the call failed or was cancelled.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can build one, and callers
        ''' receive it through the completion event. exception is Nothing on success. userState
        ''' comes back unchanged, so a caller with several calls in flight can tell which one
        ''' finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancelled flag and the user state. Error,
            ' Cancelled and UserState read from there, never from results.
            MyBase.New(exception, cancelled, userState)
            ' Assigning the array stores the reference, so later changes to the caller's array
            ' show through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This getter throws instead of returning when the call did not complete normally. Check
        ''' Error and Cancelled first if a throw is unwanted, for example in a background loop that
        ''' should keep running.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' This must run before the array is read. When the call failed or was cancelled,
                ' results may be Nothing or empty, and indexing it would hide the real error
                ' behind a NullReferenceException or IndexOutOfRangeException.
                ' RaiseExceptionIfNecessary throws a TargetInvocationException that wraps Error
                ' when Error is set. Otherwise it throws an InvalidOperationException when
                ' Cancelled is True.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this is a runtime conversion. A Nothing element comes
                ' back as Nothing, not as an empty string, so callers must handle both.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class wraps the outcome of GetTimeclockEntryByRowID. It is the first of the classes
    ''' whose Result is a DataSet, and the note on its cast applies to all of them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTimeclockEntryByRowIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is set once in the constructor and nothing in the class writes to it again, so
        ''' every read of Result indexes this same reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, a class in another assembly cannot derive from this
        ''' one either, since it would have no constructor it is allowed to call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the MyBase.New call to be the first statement of a
            ' constructor, so Error, Cancelled and UserState are set before the array is stored.
            MyBase.New(exception, cancelled, userState)
            ' The parameter has the same name as the field and shadows it here. Without Me, the
            ' line would assign the parameter to itself and leave the field Nothing. Result would
            ' then fail with NullReferenceException after every successful call.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The check and the conversion run again on each read rather than once. A handler that
        ''' reads Result several times, for example inside a loop, does that work each time, and
        ''' keeping the value in a local avoids it.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' When Error is Nothing and Cancelled is False this call returns without effect,
                ' and only then does control reach element 0.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing, so callers should check before reading
                ' tables. An element of any other type throws InvalidCastException here, not later
                ' in the caller. Every class below whose Result is a DataSet follows this rule.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The class can be inherited, but the Friend constructor limits subclasses to this assembly.
    ''' The DesignerCategory value "code" tells design tools to open the class as code instead of as
    ''' a visual design surface.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Get_SALESREPSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared as Object(), so the constructor accepts elements of any type, and a wrong type
        ''' is found only when Result converts element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' None of the arguments is checked here. A Nothing array is accepted and causes a failure
        ''' only if Result is read after a call that reported neither an error nor a cancellation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A DataSet is a reference type, so the cast hands back the object held in the array
        ''' itself. Every handler that reads Result gets that one instance and sees rows any other
        ''' handler has added, changed or removed.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A class derived from DataSet passes this cast but comes back as a plain DataSet
                ' reference, so code that needs the derived members must cast it again.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Because of the DebuggerStepThrough attribute, stepping into the constructor or Result in the
    ''' debugger steps over them instead of entering their bodies.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Get_Job_ResourcesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is ever read, and any further elements are kept but ignored by this
        ''' class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed on without inspection, so any object, Nothing included, is accepted
        ''' and comes back through UserState as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Trace for an empty array after a successful call: RaiseExceptionIfNecessary returns,
        ''' then results(0) throws IndexOutOfRangeException. For a Nothing array the same read
        ''' throws NullReferenceException instead.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The type derives from AsyncCompletedEventArgs and so from EventArgs. A handler typed for
    ''' either base can receive an instance, though only this type exposes Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is Private and no member returns it, so code outside the class reaches only
        ''' element 0, and only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The TargetInvocationException thrown from this getter carries the original failure as
        ''' its InnerException, the same object as Error. A Catch block must look there to learn
        ''' what went wrong.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Apart from the array, the class keeps no state of its own. The error, the cancelled flag and
    ''' the user state all live in the base class.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetRoleInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Worked case: results holding one DataSet, exception Nothing and cancelled False give an
        ''' object whose Error is Nothing and whose Result returns that DataSet.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing and a thrown exception are the two outcomes that carry no DataSet.
                ' Nothing means the call completed without a value. A throw means it failed, was
                ' cancelled or returned an element of the wrong type.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Each instance describes one finished call, and no member resets it or lets it be reused for
    ''' another call.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passing an exception together with cancelled True is accepted. Result then throws for
        ''' the exception rather than for the cancellation, because the error is checked first.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' There is no setter, so a handler cannot substitute a different DataSet for later
        ''' handlers, although it can change the contents of the one it receives.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteClientsByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The class never checks the length or element types of this array before Result reads it.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A normal return does not promise any tables. A caller that reads Tables(0) on a returned
        ''' DataSet with no tables gets an IndexOutOfRangeException from the collection.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: results holding one DataSet ds with no error: the check passes and ds
                ' itself is returned.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllSiteClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' For this call a one-element array is enough, and a longer array behaves the same because
        ''' only element 0 is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception unchanged as Error. This class neither
            ' wraps nor inspects it, and the wrapping happens only when Result is read.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' If element 0 holds a string or any other non-DataSet object, this line throws
                ' InvalidCastException although the call itself succeeded. A handler can therefore
                ' get an exception from Result while Error is still Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The shape matches the classes above, and the only part tied to this call is the DataSet
    ''' conversion in Result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllSiteCustomersByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' MyBase.New has already run, so the base properties are valid here, but nothing in
            ' the constructor reads them.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result reads nothing but the base-class flags and element 0, so two reads with no change
        ''' in between return the same DataSet reference.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllSiteCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Worked case: cancelled True and exception Nothing. Every read of Result then throws
        ''' InvalidOperationException, even when results holds a usable DataSet, so data from a
        ''' cancelled call is never handed out through this property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A DataSet returned here may still hold no rows. A normal return means only that
                ' no error and no cancellation were recorded and that element 0 was a DataSet or
                ' Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The public surface is the base-class properties plus Result. Nothing in the class raises the
    ''' event or chooses which handler receives it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCustomerInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Since the getter can throw, code that reads every property of this object, by reflection
        ''' or data binding, can set off the exception just by touching Result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllSiteVendorsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is Nothing only if the constructor was given Nothing. After a successful call
        ''' Result then throws NullReferenceException instead of returning Nothing.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off lets this narrowing from Object compile, so the type check
                ' happens at run time on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllSiteShippersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Whatever Exception type is passed in, Result rethrows it wrapped. A Catch for that
        ''' specific type around a read of Result will not match it, while catching
        ''' TargetInvocationException and testing InnerException will.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element and an element holding an empty DataSet are different
                ' outcomes. The first returns Nothing, and the second returns a DataSet whose
                ' Tables collection may have a count of zero.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteJobTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The class does not know or check which call produced this array, and it only assumes
        ''' that element 0 holds a DataSet or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor makes no length check. An array prepared for a different reply type is
        ''' accepted here and fails only when Result converts it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getter returns a reference, not a snapshot. Rows a handler edits after reading stay
        ''' edited for any later reader of Result.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteJobTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Trace: results Nothing, an exception set and cancelled False. Construction succeeds, and
        ''' the first read of Result throws before the Nothing array is touched.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reading the base flags never throws, so code can branch on them first and treat this
        ''' property as reachable only on the success path.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: element 0 Nothing with no error: the check passes and the cast yields
                ' Nothing without throwing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMeteredJobTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Every class here is built from these same four arguments in the same order. Only the
        ''' conversion in Result differs between them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: element 0 a boxed Integer: the check passes and this cast throws
                ' InvalidCastException, since an Integer is not a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteJobCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The cancelled flag is stored as given, and Result honours it even when an array with
        ''' data was also supplied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Failures, cancellations and wrong element types all reach the caller as exceptions from
        ''' this getter. A handler that runs for every completion should read it inside a Try block.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class wraps the outcome of CreateJobTemplate. It is the first class whose Result is a
    ''' Boolean rather than a DataSet.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateJobTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold the Boolean reply, which passes through the conversion
        ''' unchanged when it is already a boxed Boolean.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The reply is a Boolean, so the conversion rule below applies rather than the DataSet
        ''' rule.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Here the order of steps matters in a second way. Without this check, a failed
                ' call that left element 0 as Nothing would turn silently into False instead of
                ' throwing.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off this is a runtime conversion, and a Nothing element
                ' converts to False. A False here therefore does not by itself tell a negative
                ' reply from a missing value.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteJobCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the reference is held, and the class never iterates the array or reads its length.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The DataSet is returned without any copy or merge, so its tables, relations and row
        ''' states are exactly those the array held.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteJobCategoryByGUIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState comes back through UserState and has no influence on Result or on whether
        ''' Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: element 0 Nothing after a cancelled call: the read throws
                ' InvalidOperationException at the check, so the Nothing element is never
                ' returned.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteOpenPTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No conversion happens at this point, so a bad element goes unnoticed until a handler
            ' reads Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' More than one handler may read Result. Each read repeats the checks and returns the same
        ''' reference.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteOpenJTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Error and Cancelled are fixed once the base constructor runs. For a given instance, the
        ''' outcome of Result changes only if the array's contents change.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: results holding a DataSet ds with cancelled True: the check throws
                ' InvalidOperationException, and ds stays out of reach through Result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteBillableJTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: results holding a DataSet ds together with an exception ex: the check
                ' throws a TargetInvocationException carrying ex, and ds is never returned even
                ' though it is present.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetActiveSitesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' After this assignment the object is complete, and nothing else in the class changes
            ' its state.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast verifies only the type, not the DataSet's tables or columns. A schema
                ' that differs from what a caller expects shows up only where the caller reads it.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSitesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: element 0 an instance of a class derived from DataSet: the cast succeeds
                ' and returns it typed as DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSiteInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' A read that throws leaves the object unchanged, so a later read throws the same
                ' way. Reading the property again does not repeat the call.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserAccessListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value already sits in the array by the time the object exists. Reading Result only
        ''' checks the base flags and indexes the array, and it makes no further call.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAllUsersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Trace: element 0 Nothing, exception Nothing and cancelled False: the read returns
        ''' Nothing. This is the only case in which the getter neither throws nor yields a DataSet.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class wraps the outcome of GetUserWeight. It is the only class whose Result is an
    ''' Integer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserWeightCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be the Integer reply. Worked conversions: a boxed Double 2.5
        ''' gives 2 and 3.5 gives 4, because halves round to the even neighbour. A Boolean True
        ''' gives -1, and a Long above Integer.MaxValue throws OverflowException.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The Result getter throws when the call failed or was cancelled, and it never returns 0
        ''' in that case. A 0 can therefore only come from a completed call.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' This is a runtime conversion. A boxed Integer passes through, a numeric string
                ' is parsed, and any other non-numeric value throws InvalidCastException here. A
                ' Nothing element converts to 0, so 0 does not by itself show that a value came
                ' back.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUsersInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: results holding two DataSets ds1 and ds2: only ds1 is returned, and ds2
                ' stays in the array unread.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUserSitesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Trace: results Nothing, exception Nothing and cancelled True: the read throws
        ''' InvalidOperationException at the check, so the Nothing array is never indexed.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSitesForUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to hold this call's text reply, unlike the DataSet replies in the
        ''' neighbouring classes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The runtime conversion also turns non-text values into text. A boxed Integer 7 becomes
        ''' "7" and a Boolean True becomes "True", so a String here does not prove that the reply
        ''' was text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This follows the same string rule as GetTCITypeForGuid: a Nothing element comes
                ' back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsClientValidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Worked conversions: a boxed Integer 0 gives False, and any non-zero value gives True.
        ''' The strings "True" and "False" parse, "1" gives True, and text such as "yes" throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so a missing reply reads the same as a
                ' negative one.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsMatterValidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Trace: element 0 the string "False": the check passes and the conversion parses it to
        ''' False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so a missing reply reads the same as a
                ' negative one.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerifyUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The value is converted afresh from element 0 on each read, so a change to the shared
        ''' array between two reads can change the answer.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so a missing reply reads the same as a
                ' failed check. Check Error before trusting a False here.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PS_GetCustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                ' Trace: element 0 a DataTable rather than a DataSet: the check passes and this
                ' cast throws InvalidCastException, since a DataTable is not a DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PS_GetContactsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' No table is copied out of the DataSet here, so the caller receives the same tables the
        ''' array holds.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Update_ClientsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should hold the Boolean reply, which unboxes without change when it is already
        ''' a Boolean.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A False from this getter comes only from a completed call, since failure and
        ''' cancellation throw at the check first.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to False, so a missing reply reads the same as an
                ' update that reported False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This class wraps the outcome of AdjustToClientTimeZone. Its Result is a Date, and the
    ''' conversion treats a missing value differently from the reference-type results.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AdjustToClientTimeZoneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is expected to be a boxed Date. Unboxing keeps its ticks and its Kind, so the
        ''' value the call returned reaches the caller unchanged.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The Result getter throws when the call failed or was cancelled, so a Date.MinValue from
        ''' here comes only from a completed call that returned no value.
        ''' </summary>
        Public ReadOnly Property Result() As Date
            Get
                ' Only after this passes does the conversion run. A string element is parsed as a
                ' date, while a numeric element does not convert to Date and throws
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element converts to the default Date, which equals Date.MinValue,
                ' instead of throwing. Any other value that cannot convert throws
                ' InvalidCastException here.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AdjustToServerTimeZoneCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Date.MinValue is itself a valid Date. Comparing Result against it separates a missing
        ''' value only when the call can never legitimately return that value.
        ''' </summary>
        Public ReadOnly Property Result() As Date
            Get
                ' Trace: element 0 a boxed Date, exception Nothing and cancelled False: the check
                ' passes and the same Date comes back.
                Me.RaiseExceptionIfNecessary
                ' Same conversion rule as AdjustToClientTimeZone: a Nothing element gives
                ' Date.MinValue rather than an exception.
                Return CType(Me.results(0),Date)
            End Get
        End Property
    End Class
    
End Namespace
