' Exposes the remote SOAP operations for popup configuration, popup selections, processing-time
' checks, banner setup, job ticket headers and portal configuration as methods on the client
' proxy. Each operation has a blocking form and Async forms. The blocking form passes an ordered
' argument array to Invoke and casts the first returned value. The Async forms pass the same array
' to InvokeAsync with a completion callback. Each callback delegate lives in a per-operation field
' that is created on first use and reused afterwards. The callback turns the base class's
' completion data into an operation-specific Completed event, so async results reach callers only
' through that event.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts a GetPopupSelections call without blocking and returns at once, and the outcome
        ''' arrives later through GetPopupSelectionsCompleted. The base class tracks pending calls
        ''' by userState, so a non-null userState must not be reused for two calls that are still in
        ''' flight. The same object is what CancelAsync takes to cancel this call.
        ''' </summary>
        Public Overloads Sub GetPopupSelectionsAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal filter As String, ByVal userState As Object)
            ' The completion delegate is created only the first time. Every later async call of
            ' this operation on the same instance then shares it instead of allocating a new one.
            If (Me.GetPopupSelectionsOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionsOperationCompleted = AddressOf Me.OnGetPopupSelectionsOperationCompleted
            End If
            ' The base class serializes the values by position against the parameters described
            ' for the operation named by this string. The name must therefore match exactly, and
            ' the order must stay sak, site, popupcode, filter.
            Me.InvokeAsync("GetPopupSelections", New Object() {sak, site, popupcode, filter}, Me.GetPopupSelectionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request. arg is the InvokeCompletedEventArgs it
        ''' built, which holds the reply values, any exception, the cancel flag and the caller's
        ''' userState.
        ''' </summary>
        Private Overloads Sub OnGetPopupSelectionsOperationCompleted(ByVal arg As Object)
            ' GetPopupSelectionsCompletedEvent is the implicit backing field of the event, and it
            ' is Nothing while no handler is attached. In that case the outcome, including any
            ' exception, is dropped without being raised.
            If (Not (Me.GetPopupSelectionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through unchanged, so a handler should check them
                ' before reading the result. The callback is posted through the synchronization
                ' context captured when InvokeAsync was called, so on a UI thread the event fires
                ' on that thread.
                RaiseEvent GetPopupSelectionsCompleted(Me, New GetPopupSelectionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction header and the request and response namespaces.
        ''' Literal use with wrapped style sends the arguments as child elements of one element
        ''' named after the operation, and each child takes its parameter's name. Renaming sak or
        ''' site here therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupConfigurationList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupConfigurationList(ByVal sak As String, ByVal site As String) As DataSet
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or a transport
            ' error. When it returns normally, results holds the return value at index 0.
            Dim results() As Object = Me.Invoke("GetPopupConfigurationList", New Object() {sak, site})
            ' The DataSet is rebuilt from the XML reply, schema included. If the reply carries no
            ' result, results(0) is Nothing and the cast yields Nothing rather than an empty
            ' DataSet, so callers should test for Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. A handler therefore cannot tell this call apart from others
        ''' started the same way, and the call cannot be singled out for cancellation.
        ''' </summary>
        Public Overloads Sub GetPopupConfigurationListAsync(ByVal sak As String, ByVal site As String)
            Me.GetPopupConfigurationListAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync pattern as the other operations. Only sak and site
        ''' are sent, so the result is scoped by site alone.
        ''' </summary>
        Public Overloads Sub GetPopupConfigurationListAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetPopupConfigurationListOperationCompleted Is Nothing) Then
                Me.GetPopupConfigurationListOperationCompleted = AddressOf Me.OnGetPopupConfigurationListOperationCompleted
            End If
            ' Both values go in the same positions the blocking GetPopupConfigurationList uses,
            ' because both forms are serialized from one operation description.
            Me.InvokeAsync("GetPopupConfigurationList", New Object() {sak, site}, Me.GetPopupConfigurationListOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetPopupConfigurationListOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached. A caller that subscribes after starting
            ' the call will still receive the event, as long as it subscribes before the reply
            ' arrives.
            If (Not (Me.GetPopupConfigurationListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over whole, so the completed-event args read the
                ' DataSet from its first entry just as the blocking form does.
                RaiseEvent GetPopupConfigurationListCompleted(Me, New GetPopupConfigurationListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends eight strings and receives a single Boolean. Both popupcode and upfguid are sent,
        ''' together with source and caption, and user and url travel as ordinary arguments in the
        ''' same message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePopupSearchonItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePopupSearchonItem(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' The array mirrors the parameter list one for one: sak, site, popupcode, source,
            ' caption, upfguid, user, url. Inserting a value or swapping two values would shift
            ' every later element onto the wrong XML element.
            Dim results() As Object = Me.Invoke("DeletePopupSearchonItem", New Object() {sak, site, popupcode, source, caption, upfguid, user, url})
            ' Under Visual Basic conversion rules, CType of Nothing to Boolean gives False. A
            ' False return can therefore come either from the server's value or from an empty
            ' result.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards all eight values and a Nothing userState to the full
        ''' overload below.
        ''' </summary>
        Public Overloads Sub DeletePopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String)
            Me.DeletePopupSearchonItemAsync(sak, site, popupcode, source, caption, upfguid, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazily created delegate is stored on the instance. A second async delete started
        ''' before the first completes reuses it, and each completion is told apart by its
        ''' userState.
        ''' </summary>
        Public Overloads Sub DeletePopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePopupSearchonItemOperationCompleted Is Nothing) Then
                Me.DeletePopupSearchonItemOperationCompleted = AddressOf Me.OnDeletePopupSearchonItemOperationCompleted
            End If
            ' Same eight values, in the same order as the blocking DeletePopupSearchonItem. The
            ' base class pairs them with the operation's parameters by position.
            Me.InvokeAsync("DeletePopupSearchonItem", New Object() {sak, site, popupcode, source, caption, upfguid, user, url}, Me.DeletePopupSearchonItemOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnDeletePopupSearchonItemOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work, so the cast and the event-args
            ' allocation are skipped when nobody listens.
            If (Not (Me.DeletePopupSearchonItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePopupSearchonItemCompleted(Me, New DeletePopupSearchonItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same argument list as DeletePopupSearchonItem but targets a separate operation
        ''' name and SOAPAction. A call sent to the wrong one acts on the other kind of entry on the
        ''' server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePopupDisplayField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePopupDisplayField(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke looks up the operation by this name string. A typo would fail at run time
            ' rather than at compile time.
            Dim results() As Object = Me.Invoke("DeletePopupDisplayField", New Object() {sak, site, popupcode, source, caption, upfguid, user, url})
            ' Same cast as the other Boolean operations, so an empty Boolean result also appears
            ' here as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeletePopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String)
            ' Forwards with a Nothing userState. Overlapping calls made this way can only be told
            ' apart by what the handler itself tracks.
            Me.DeletePopupDisplayFieldAsync(sak, site, popupcode, source, caption, upfguid, user, url, Nothing)
        End Sub
        
        Public Overloads Sub DeletePopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal source As String, ByVal caption As String, ByVal upfguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePopupDisplayFieldOperationCompleted Is Nothing) Then
                Me.DeletePopupDisplayFieldOperationCompleted = AddressOf Me.OnDeletePopupDisplayFieldOperationCompleted
            End If
            ' Argument order matches DeletePopupDisplayField exactly, because serialization is
            ' driven by that operation's description rather than by this method's own parameters.
            Me.InvokeAsync("DeletePopupDisplayField", New Object() {sak, site, popupcode, source, caption, upfguid, user, url}, Me.DeletePopupDisplayFieldOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnDeletePopupDisplayFieldOperationCompleted(ByVal arg As Object)
            ' The event field is read once for the test. Handlers attached on another thread
            ' between this test and RaiseEvent are still honoured, since RaiseEvent reads the
            ' field again.
            If (Not (Me.DeletePopupDisplayFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePopupDisplayFieldCompleted(Me, New DeletePopupDisplayFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the delete operations, this one sends upguid and targetfld and no popupcode.
        ''' order is an Integer and is serialized as an XML integer element between caption and
        ''' user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddPopupSearchonItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPopupSearchonItem(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Nine values in total, with the Integer order at index 6. Passing it as anything
            ' other than an Integer would change how it is written into the message.
            Dim results() As Object = Me.Invoke("AddPopupSearchonItem", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all nine values unchanged, plus Nothing as userState.
        ''' </summary>
        Public Overloads Sub AddPopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String)
            Me.AddPopupSearchonItemAsync(sak, site, upguid, source, targetfld, caption, order, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other async starters: create the callback once, then
        ''' queue the request and return immediately.
        ''' </summary>
        Public Overloads Sub AddPopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.AddPopupSearchonItemOperationCompleted Is Nothing) Then
                Me.AddPopupSearchonItemOperationCompleted = AddressOf Me.OnAddPopupSearchonItemOperationCompleted
            End If
            ' The array layout must stay identical to the blocking AddPopupSearchonItem call,
            ' because both are sent under the same operation name.
            Me.InvokeAsync("AddPopupSearchonItem", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url}, Me.AddPopupSearchonItemOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnAddPopupSearchonItemOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the completion of an add is not reported anywhere, so callers
            ' that need the Boolean must attach a handler first.
            If (Not (Me.AddPopupSearchonItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPopupSearchonItemCompleted(Me, New AddPopupSearchonItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same nine-parameter shape as AddPopupSearchonItem, with the same order argument, but a
        ''' distinct operation name and SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddPopupDisplayField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPopupDisplayField(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String) As Boolean
            Dim results() As Object = Me.Invoke("AddPopupDisplayField", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url})
            ' The returned Boolean is cast under the same rules, so Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AddPopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String)
            Me.AddPopupDisplayFieldAsync(sak, site, upguid, source, targetfld, caption, order, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried through untouched and comes back in the completed event's args,
        ''' which lets a caller match each reply to the field it was adding.
        ''' </summary>
        Public Overloads Sub AddPopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.AddPopupDisplayFieldOperationCompleted Is Nothing) Then
                Me.AddPopupDisplayFieldOperationCompleted = AddressOf Me.OnAddPopupDisplayFieldOperationCompleted
            End If
            ' The position of order inside the array is what places it between caption and user in
            ' the request.
            Me.InvokeAsync("AddPopupDisplayField", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url}, Me.AddPopupDisplayFieldOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnAddPopupDisplayFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddPopupDisplayFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPopupDisplayFieldCompleted(Me, New AddPopupDisplayFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a popupcode in addition to sak and site, while GetPopupConfigurationList takes
        ''' only sak and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupConfiguration(ByVal sak As String, ByVal site As String, ByVal popupcode As String) As DataSet
            ' Three arguments are sent, and the reply's first value is the DataSet.
            Dim results() As Object = Me.Invoke("GetPopupConfiguration", New Object() {sak, site, popupcode})
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub GetPopupConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String)
            ' Passes Nothing as userState, so this call cannot be cancelled separately from others
            ' started the same way.
            Me.GetPopupConfigurationAsync(sak, site, popupcode, Nothing)
        End Sub
        
        Public Overloads Sub GetPopupConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal userState As Object)
            If (Me.GetPopupConfigurationOperationCompleted Is Nothing) Then
                Me.GetPopupConfigurationOperationCompleted = AddressOf Me.OnGetPopupConfigurationOperationCompleted
            End If
            ' The base class keeps the delegate and userState with the pending request until the
            ' reply or an error ends it.
            Me.InvokeAsync("GetPopupConfiguration", New Object() {sak, site, popupcode}, Me.GetPopupConfigurationOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetPopupConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPopupConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is forwarded as reported by the base class, so a handler should ignore
                ' the result when it is True.
                RaiseEvent GetPopupConfigurationCompleted(Me, New GetPopupConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a target string alongside popupcode, and the reply is returned as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelection", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupSelection(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String) As DataSet
            ' The four values go in the order sak, site, popupcode, target, which must match the
            ' operation's parameter order.
            Dim results() As Object = Me.Invoke("GetPopupSelection", New Object() {sak, site, popupcode, target})
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub GetPopupSelectionAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String)
            Me.GetPopupSelectionAsync(sak, site, popupcode, target, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call asynchronously. The delegate field is shared across every
        ''' GetPopupSelection call on this instance.
        ''' </summary>
        Public Overloads Sub GetPopupSelectionAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String, ByVal userState As Object)
            If (Me.GetPopupSelectionOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionOperationCompleted = AddressOf Me.OnGetPopupSelectionOperationCompleted
            End If
            Me.InvokeAsync("GetPopupSelection", New Object() {sak, site, popupcode, target}, Me.GetPopupSelectionOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetPopupSelectionOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.GetPopupSelectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPopupSelectionCompleted(Me, New GetPopupSelectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that sends sak alone, with no site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelectionSource", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupSelectionSource(ByVal sak As String) As DataSet
            ' A one-element argument array is still required, because Invoke always takes the
            ' values as an array.
            Dim results() As Object = Me.Invoke("GetPopupSelectionSource", New Object() {sak})
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub GetPopupSelectionSourceAsync(ByVal sak As String)
            ' Forwards sak with a Nothing userState.
            Me.GetPopupSelectionSourceAsync(sak, Nothing)
        End Sub
        
        Public Overloads Sub GetPopupSelectionSourceAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetPopupSelectionSourceOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionSourceOperationCompleted = AddressOf Me.OnGetPopupSelectionSourceOperationCompleted
            End If
            ' Same single-value array as the blocking form.
            Me.InvokeAsync("GetPopupSelectionSource", New Object() {sak}, Me.GetPopupSelectionSourceOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetPopupSelectionSourceOperationCompleted(ByVal arg As Object)
            ' Forwards the results, error, cancel flag and userState unchanged.
            If (Not (Me.GetPopupSelectionSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPopupSelectionSourceCompleted(Me, New GetPopupSelectionSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' value is a Decimal and is sent as an exact decimal, not a floating-point number. IsRush
        ''' is sent as a Boolean element, so the server receives both alongside job_type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsProcessingTimeValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsProcessingTimeValid(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean) As Boolean
            ' The five values are ordered sak, site, job_type, value, IsRush. Swapping value and
            ' IsRush would serialize each under the other's element.
            Dim results() As Object = Me.Invoke("IsProcessingTimeValid", New Object() {sak, site, job_type, value, IsRush})
            ' A Nothing result becomes False under Visual Basic conversion rules.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsProcessingTimeValidAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean)
            Me.IsProcessingTimeValidAsync(sak, site, job_type, value, IsRush, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels with the request and comes back in the completed event's args.
        ''' </summary>
        Public Overloads Sub IsProcessingTimeValidAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean, ByVal userState As Object)
            If (Me.IsProcessingTimeValidOperationCompleted Is Nothing) Then
                Me.IsProcessingTimeValidOperationCompleted = AddressOf Me.OnIsProcessingTimeValidOperationCompleted
            End If
            ' The Decimal and Boolean are boxed into the Object array and written according to the
            ' operation's declared parameter types.
            Me.InvokeAsync("IsProcessingTimeValid", New Object() {sak, site, job_type, value, IsRush}, Me.IsProcessingTimeValidOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnIsProcessingTimeValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsProcessingTimeValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsProcessingTimeValidCompleted(Me, New IsProcessingTimeValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' byteFiles is marked base64Binary, so the raw bytes are sent as base64 text, which grows
        ''' by a third. Three bytes become four characters, so a 300,000-byte image is sent as
        ''' 400,000 characters. The other twelve values are sent as plain elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddBannerConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBannerConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Thirteen values are sent, with byteFiles at index 8 between FileName and xpos.
            Dim results() As Object = Me.Invoke("AddBannerConfiguration", New Object() {sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url})
            ' The Boolean is cast from the first result, and Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload carries no base64 attribute. Encoding still follows the operation's
        ''' description, which is found by name, so the bytes are still sent as base64.
        ''' </summary>
        Public Overloads Sub AddBannerConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String)
            Me.AddBannerConfigurationAsync(sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url, Nothing)
        End Sub
        
        Public Overloads Sub AddBannerConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.AddBannerConfigurationOperationCompleted Is Nothing) Then
                Me.AddBannerConfigurationOperationCompleted = AddressOf Me.OnAddBannerConfigurationOperationCompleted
            End If
            ' xpos and ypos are Integers at indexes 9 and 10. The whole array must follow the
            ' blocking AddBannerConfiguration's parameter order.
            Me.InvokeAsync("AddBannerConfiguration", New Object() {sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url}, Me.AddBannerConfigurationOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnAddBannerConfigurationOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.AddBannerConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddBannerConfigurationCompleted(Me, New AddBannerConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends sak and site, and the reply is returned as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketHeaders", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketHeaders(ByVal sak As String, ByVal site As String) As DataSet
            ' Invoke blocks until the reply arrives and throws on a fault.
            Dim results() As Object = Me.Invoke("GetJobTicketHeaders", New Object() {sak, site})
            ' The cast yields Nothing if the reply carries no result.
            Return CType(results(0),DataSet)
        End Function
        
        Public Overloads Sub GetJobTicketHeadersAsync(ByVal sak As String, ByVal site As String)
            Me.GetJobTicketHeadersAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetJobTicketHeadersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The callback delegate is created once and reused for later calls.
            If (Me.GetJobTicketHeadersOperationCompleted Is Nothing) Then
                Me.GetJobTicketHeadersOperationCompleted = AddressOf Me.OnGetJobTicketHeadersOperationCompleted
            End If
            Me.InvokeAsync("GetJobTicketHeaders", New Object() {sak, site}, Me.GetJobTicketHeadersOperationCompleted, userState)
        End Sub
        
        Private Overloads Sub OnGetJobTicketHeadersOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the completion is dropped.
            If (Not (Me.GetJobTicketHeadersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketHeadersCompleted(Me, New GetJobTicketHeadersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-argument shape as GetJobTicketHeaders, but a distinct operation name and
        ''' SOAPAction.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmPortalConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmPortalConfiguration(ByVal sak As String, ByVal site As String) As DataSet
            Dim results() As Object = Me.Invoke("GetFirmPortalConfiguration", New Object() {sak, site})
            ' The DataSet is rebuilt from the reply, and Nothing is returned when no result
            ' arrives.
            Return CType(results(0),DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards sak and site with Nothing as userState, so the call cannot be targeted for
        ''' cancellation individually.
        ''' </summary>
        Public Overloads Sub GetFirmPortalConfigurationAsync(ByVal sak As String, ByVal site As String)
            Me.GetFirmPortalConfigurationAsync(sak, site, Nothing)
        End Sub
        
    End Class
    
End Namespace
