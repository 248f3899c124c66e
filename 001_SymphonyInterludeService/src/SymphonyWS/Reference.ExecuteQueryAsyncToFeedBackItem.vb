' Sends the remote "ExecuteQuery" SOAP call without blocking, reports its outcome through the
' ExecuteQueryCompleted event, and declares the XML-serializable data classes exchanged with the
' service. ExecuteQueryAsync hands its four arguments to InvokeAsync together with a cached
' completion callback. When the call finishes, OnExecuteQueryOperationCompleted wraps the results,
' error, cancellation flag and caller state in ExecuteQueryCompletedEventArgs and raises the
' event. The userState object passed in is the token that ties a completion, or a CancelAsync
' request, back to one specific call. FileAttachmentItem and FeedBackItem hold every value as a
' string, so callers parse numbers or dates themselves.
Option Strict On
Option Explicit On


Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate, created on the first asynchronous call and reused for every later
        ''' call on this proxy instance.
        ''' </summary>
        Private ExecuteQueryOperationCompleted As System.Threading.SendOrPostCallback
        
        Public Event ExecuteQueryCompleted As ExecuteQueryCompletedEventHandler
        
        Public Overloads Sub ExecuteQueryAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy creation keeps one delegate per proxy object rather than allocating a new one
            ' on each call.
            If (Me.ExecuteQueryOperationCompleted Is Nothing) Then
                Me.ExecuteQueryOperationCompleted = AddressOf Me.OnExecuteQueryOperationCompleted
            End If
            ' InvokeAsync maps these values by position, so the array order must match the
            ' parameter order of the remote operation.
            Me.InvokeAsync("ExecuteQuery", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteQueryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous invoke finishes; arg is the InvokeCompletedEventArgs supplied
        ''' by the base protocol class, which is why the cast below holds.
        ''' </summary>
        Private Sub OnExecuteQueryOperationCompleted(ByVal arg As Object)
            ' ExecuteQueryCompletedEvent is the event's hidden backing field; with no subscribers
            ' the result is dropped, including any error the call produced.
            If (Not (Me.ExecuteQueryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteQueryCompleted(Me, New ExecuteQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base method but only forwards to it, so cancellation uses the same
        ''' userState token that was passed to ExecuteQueryAsync.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the host equals "localhost" in any letter case and the port is
        ''' 1024 or higher; a localhost address on port 8080 gives True, while one on the default
        ''' port 80 gives False, and null or empty input gives False.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is System.String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a string that is not an absolute
            ' URI, and only null or empty input is screened out before this point.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' One attached-file record; all five members are plain strings stored exactly as set, so
    ''' Created is not checked or parsed as a date here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WillTRACK/SymphonyWebService")>  _
    Public Class FileAttachmentItem
        
        Private rowIDField As String
        
        Private fileLocationField As String
        
        Private filenameField As String
        
        Private createdField As String
        
        Private createdByField As String
        
        Public Property RowID() As String
            Get
                Return Me.rowIDField
            End Get
            Set
                Me.rowIDField = value
            End Set
        End Property
        
        Public Property FileLocation() As String
            Get
                Return Me.fileLocationField
            End Get
            Set
                Me.fileLocationField = value
            End Set
        End Property
        
        Public Property Filename() As String
            Get
                Return Me.filenameField
            End Get
            Set
                Me.filenameField = value
            End Set
        End Property
        
        Public Property Created() As String
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no members, so an instance serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WillTRACK/SymphonyWebService")>  _
    Public Class Color
    End Class
    
    ''' <summary>
    ''' One feedback row pairing a question with its current and previous answer; values are stored
    ''' exactly as set, with no checks on any of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/WillTRACK/SymphonyWebService")>  _
    Public Class FeedBackItem
        
        Private rowIDField As String
        
        Private questionField As String
        
        Private methodField As String
        
        Private answerField As String
        
        Private oldAnswerField As String
        
        ''' <summary>
        ''' Sorder is held as text, so any ordering done on it without conversion is by string
        ''' comparison, where "10" sorts before "9".
        ''' </summary>
        Private sorderField As String
        
        Private remarksField As String
        
        Public Property RowID() As String
            Get
                Return Me.rowIDField
            End Get
            Set
                Me.rowIDField = value
            End Set
        End Property
        
        Public Property Question() As String
            Get
                Return Me.questionField
            End Get
            Set
                Me.questionField = value
            End Set
        End Property
        
        Public Property Method() As String
            Get
                Return Me.methodField
            End Get
            Set
                Me.methodField = value
            End Set
        End Property
        
        Public Property Answer() As String
            Get
                Return Me.answerField
            End Get
            Set
                Me.answerField = value
            End Set
        End Property
        
        Public Property OldAnswer() As String
            Get
                Return Me.oldAnswerField
            End Get
            Set
                Me.oldAnswerField = value
            End Set
        End Property
        
        Public Property Sorder() As String
            Get
                Return Me.sorderField
            End Get
            Set
                Me.sorderField = value
            End Set
        End Property
        
        Public Property Remarks() As String
            Get
                Return Me.remarksField
            End Get
            Set
                Me.remarksField = value
            End Set
        End Property
    End Class
    
End Namespace
