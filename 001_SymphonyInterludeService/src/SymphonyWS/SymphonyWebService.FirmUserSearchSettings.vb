' Sends a fixed set of SOAP operations to a remote web service through methods on a client proxy
' class. The operations fetch a user's request viewers and subscriptions, run a team-builder
' search, and update, insert or delete per-user dock, search, results and settings records. Each
' operation has a blocking method that calls the base Invoke and casts the first result, and Async
' overloads that call InvokeAsync with a completion delegate created on first use. When the call
' finishes, that delegate runs a private handler, which repackages the InvokeCompletedEventArgs
' into an event specific to the operation. The delegate fields live on the proxy instance and are
' reused by every Async call of the same operation.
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
        ''' The first string is sent as the SOAPAction header. With Wrapped and Literal, the two
        ''' arguments go out as child elements of a GetUserRequestViewers element in the request
        ''' namespace. If the server exposes a different action or namespace, the call fails.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserRequestViewers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserRequestViewers(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must
            ' match the method name exactly. The array must list arguments in signature order,
            ' because values are matched to element names by position. The call blocks until the
            ' response arrives and throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("GetUserRequestViewers", New Object() {sak, user})
            ' Slot zero holds the operation's return value. If the response carries no DataSet,
            ' the cast yields Nothing, so callers must check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. The completed event's UserState is then Nothing, so
        ''' overlapping calls cannot be told apart through it.
        ''' </summary>
        Public Overloads Sub GetUserRequestViewersAsync(ByVal sak As String, ByVal user As String)
            Me.GetUserRequestViewersAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Use this overload to tag each call. The same userState object reaches the completed
        ''' event and is the token that CancelAsync accepts for this call.
        ''' </summary>
        Public Overloads Sub GetUserRequestViewersAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The delegate is built only on the first async call and kept in the field. Later
            ' calls on the same proxy reuse it instead of allocating a new one.
            If (Me.GetUserRequestViewersOperationCompleted Is Nothing) Then
                Me.GetUserRequestViewersOperationCompleted = AddressOf Me.OnGetUserRequestViewersOperationCompleted
            End If
            ' Returns at once without a result. The outcome comes back later through the delegate,
            ' which the base class runs on the context captured when the call began.
            Me.InvokeAsync("GetUserRequestViewers", New Object() {sak, user}, Me.GetUserRequestViewersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion object for one GetUserRequestViewers call. This is
        ''' the only path from InvokeAsync to subscribers.
        ''' </summary>
        Private Sub OnGetUserRequestViewersOperationCompleted(ByVal arg As Object)
            ' GetUserRequestViewersCompletedEvent is the backing field Visual Basic creates for
            ' the GetUserRequestViewersCompleted event. With no handler attached, the result and
            ' any Error are silently dropped.
            If (Not (Me.GetUserRequestViewersCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the untyped argument, so this
                ' cast recovers Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four values are copied into the operation's own args type, so subscribers
                ' get the results array, error, cancellation flag and caller token unchanged.
                RaiseEvent GetUserRequestViewersCompleted(Me, New GetUserRequestViewersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the viewers call, but under the GetUserRequestSubscriptions action. The
        ''' wrapper element and action string must stay in step with the server's contract.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserRequestSubscriptions", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserRequestSubscriptions(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' The argument array mirrors the signature: sak first, user second. Reordering the
            ' array would send each value under the other's element name.
            Dim results() As Object = Me.Invoke("GetUserRequestSubscriptions", New Object() {sak, user})
            ' A missing DataSet in the response casts to Nothing rather than throwing, so callers
            ' must test before using it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState to the three-argument overload, which does all the
        ''' work.
        ''' </summary>
        Public Overloads Sub GetUserRequestSubscriptionsAsync(ByVal sak As String, ByVal user As String)
            Me.GetUserRequestSubscriptionsAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in the completed event and can be passed to CancelAsync to cancel
        ''' this call.
        ''' </summary>
        Public Overloads Sub GetUserRequestSubscriptionsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' Built on first use and then shared by every GetUserRequestSubscriptions async call
            ' on this proxy.
            If (Me.GetUserRequestSubscriptionsOperationCompleted Is Nothing) Then
                Me.GetUserRequestSubscriptionsOperationCompleted = AddressOf Me.OnGetUserRequestSubscriptionsOperationCompleted
            End If
            ' Starts the request and returns at once. Faults are not thrown here; they arrive as
            ' Error in the completed event.
            Me.InvokeAsync("GetUserRequestSubscriptions", New Object() {sak, user}, Me.GetUserRequestSubscriptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class's completion callback to the GetUserRequestSubscriptionsCompleted
        ''' event.
        ''' </summary>
        Private Sub OnGetUserRequestSubscriptionsOperationCompleted(ByVal arg As Object)
            ' Checks the backing field of GetUserRequestSubscriptionsCompleted. Without
            ' subscribers, nothing is raised and errors go unseen.
            If (Not (Me.GetUserRequestSubscriptionsCompletedEvent) Is Nothing) Then
                ' Recovers the typed completion data that InvokeAsync packed as an Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged, so subscribers must
                ' check Error before using the result.
                RaiseEvent GetUserRequestSubscriptionsCompleted(Me, New GetUserRequestSubscriptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five string parameters are wrapped under a SearchTeamBuilder element. Every argument is
        ''' a String, so values are sent as text with no conversion.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SearchTeamBuilder", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchTeamBuilder(ByVal sak As String, ByVal lastName As String, ByVal firstName As String, ByVal eMail As String, ByVal pUsers As String) As System.Data.DataSet
            ' Position decides the element name. If lastName and firstName were swapped in this
            ' array, the code would still compile, but the server would receive the first name as
            ' lastName.
            Dim results() As Object = Me.Invoke("SearchTeamBuilder", New Object() {sak, lastName, firstName, eMail, pUsers})
            ' The returned DataSet is passed on as received. The cast gives Nothing when the
            ' response holds no result.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Delegates to the six-argument overload with no userState.
        ''' </summary>
        Public Overloads Sub SearchTeamBuilderAsync(ByVal sak As String, ByVal lastName As String, ByVal firstName As String, ByVal eMail As String, ByVal pUsers As String)
            Me.SearchTeamBuilderAsync(sak, lastName, firstName, eMail, pUsers, Nothing)
        End Sub
        
        ''' <summary>
        ''' The five search values plus userState. userState stays on the client and is only handed
        ''' back in the completed event.
        ''' </summary>
        Public Overloads Sub SearchTeamBuilderAsync(ByVal sak As String, ByVal lastName As String, ByVal firstName As String, ByVal eMail As String, ByVal pUsers As String, ByVal userState As Object)
            ' Creates the completion delegate only once per proxy and reuses it for all later
            ' async searches.
            If (Me.SearchTeamBuilderOperationCompleted Is Nothing) Then
                Me.SearchTeamBuilderOperationCompleted = AddressOf Me.OnSearchTeamBuilderOperationCompleted
            End If
            ' Sends the same five-element array as the blocking call, so the async and blocking
            ' paths must be edited together.
            Me.InvokeAsync("SearchTeamBuilder", New Object() {sak, lastName, firstName, eMail, pUsers}, Me.SearchTeamBuilderOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion object into a SearchTeamBuilderCompleted event.
        ''' </summary>
        Private Sub OnSearchTeamBuilderOperationCompleted(ByVal arg As Object)
            ' With no subscribers on SearchTeamBuilderCompleted, the search result is discarded
            ' without notice.
            If (Not (Me.SearchTeamBuilderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array is passed whole. The typed args decide how to read the DataSet
                ' from it.
                RaiseEvent SearchTeamBuilderCompleted(Me, New SearchTeamBuilderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dockShow is declared as a String, not a Boolean, so whatever text the caller passes goes
        ''' on the wire unchanged under the dockShow element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateFirmUserDockVisibility", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFirmUserDockVisibility(ByVal sak As String, ByVal site As String, ByVal dockName As String, ByVal dockShow As String, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' Seven arguments in signature order: sak, site, dockName, dockShow, portalType, user,
            ' url. Inserting a parameter means updating this array, the signature and both Async
            ' overloads.
            Dim results() As Object = Me.Invoke("UpdateFirmUserDockVisibility", New Object() {sak, site, dockName, dockShow, portalType, user, url})
            ' With Option Strict Off, CType turns a Nothing result into False, so a missing reply
            ' reads the same as a false reply.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes the seven values through with a Nothing userState.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserDockVisibilityAsync(ByVal sak As String, ByVal site As String, ByVal dockName As String, ByVal dockShow As String, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.UpdateFirmUserDockVisibilityAsync(sak, site, dockName, dockShow, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full form of the async dock-visibility call. userState identifies this call in the
        ''' completion event and in CancelAsync.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserDockVisibilityAsync(ByVal sak As String, ByVal site As String, ByVal dockName As String, ByVal dockShow As String, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' First async use creates the delegate, and later calls reuse the stored one.
            If (Me.UpdateFirmUserDockVisibilityOperationCompleted Is Nothing) Then
                Me.UpdateFirmUserDockVisibilityOperationCompleted = AddressOf Me.OnUpdateFirmUserDockVisibilityOperationCompleted
            End If
            ' Returns before the server answers. The Boolean outcome is delivered later inside
            ' Results.
            Me.InvokeAsync("UpdateFirmUserDockVisibility", New Object() {sak, site, dockName, dockShow, portalType, user, url}, Me.UpdateFirmUserDockVisibilityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for UpdateFirmUserDockVisibility.
        ''' </summary>
        Private Sub OnUpdateFirmUserDockVisibilityOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing has subscribed to
            ' UpdateFirmUserDockVisibilityCompleted.
            If (Not (Me.UpdateFirmUserDockVisibilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion values for subscribers of
                ' UpdateFirmUserDockVisibilityCompleted.
                RaiseEvent UpdateFirmUserDockVisibilityCompleted(Me, New UpdateFirmUserDockVisibilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' fontSize is the only Integer here and is serialized as a numeric element. The other
        ''' seven parameters are sent as strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateFirmUserDock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFirmUserDock(ByVal sak As String, ByVal site As String, ByVal skin As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' Eight slots: fontSize sits at index 4 as a boxed Integer, between fontName and
            ' portalType, matching the signature.
            Dim results() As Object = Me.Invoke("UpdateFirmUserDock", New Object() {sak, site, skin, fontName, fontSize, portalType, user, url})
            ' A False result and an absent result are indistinguishable after this cast.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the nine-argument overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserDockAsync(ByVal sak As String, ByVal site As String, ByVal skin As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.UpdateFirmUserDockAsync(sak, site, skin, fontName, fontSize, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight values as the blocking call, plus a caller token returned in the completed
        ''' event.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserDockAsync(ByVal sak As String, ByVal site As String, ByVal skin As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created lazily and shared by all UpdateFirmUserDock async calls on
            ' this instance.
            If (Me.UpdateFirmUserDockOperationCompleted Is Nothing) Then
                Me.UpdateFirmUserDockOperationCompleted = AddressOf Me.OnUpdateFirmUserDockOperationCompleted
            End If
            ' Sends the request and returns at once. Failures surface as Error in
            ' UpdateFirmUserDockCompleted.
            Me.InvokeAsync("UpdateFirmUserDock", New Object() {sak, site, skin, fontName, fontSize, portalType, user, url}, Me.UpdateFirmUserDockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateFirmUserDockCompleted from the base class's completion object.
        ''' </summary>
        Private Sub OnUpdateFirmUserDockOperationCompleted(ByVal arg As Object)
            ' No subscribers on the backing field means the result and any error are ignored.
            If (Not (Me.UpdateFirmUserDockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancellation and state into the typed event args.
                RaiseEvent UpdateFirmUserDockCompleted(Me, New UpdateFirmUserDockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve parameters, four of them Integers: fontSize, xPos, yPos and interval. Each is
        ''' sent as its own element inside the UpdateFirmUserSearch wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateFirmUserSearch", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFirmUserSearch(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal interval As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' Index check for edits: 0 sak, 5 fontSize, 6 xPos, 7 yPos, 8 interval, 11 url.
            ' Misplacing one integer would still compile but send it under the wrong element name.
            Dim results() As Object = Me.Invoke("UpdateFirmUserSearch", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, interval, portalType, user, url})
            ' The Boolean reply is taken from slot zero, and Nothing becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all twelve values with no userState.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserSearchAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal interval As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.UpdateFirmUserSearchAsync(sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, interval, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form with thirteen parameters. The last one, userState, is not sent to the server.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserSearchAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal interval As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Stores the completion delegate on first use so later async search updates share it.
            If (Me.UpdateFirmUserSearchOperationCompleted Is Nothing) Then
                Me.UpdateFirmUserSearchOperationCompleted = AddressOf Me.OnUpdateFirmUserSearchOperationCompleted
            End If
            ' The argument array must match the blocking call's array element for element.
            Me.InvokeAsync("UpdateFirmUserSearch", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, interval, portalType, user, url}, Me.UpdateFirmUserSearchOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Routes the finished UpdateFirmUserSearch call to its event.
        ''' </summary>
        Private Sub OnUpdateFirmUserSearchOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached to UpdateFirmUserSearchCompleted.
            If (Not (Me.UpdateFirmUserSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the raw Results array and must check Error and Cancelled
                ' first.
                RaiseEvent UpdateFirmUserSearchCompleted(Me, New UpdateFirmUserSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The same shape as UpdateFirmUserSearch without the interval parameter, so eleven values
        ''' are sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateFirmUserResults", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateFirmUserResults(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' Here portalType sits at index 8, directly after yPos, because there is no interval
            ' argument between them.
            Dim results() As Object = Me.Invoke("UpdateFirmUserResults", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url})
            ' Slot zero is the server's Boolean answer. Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState and defers to the full overload.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserResultsAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.UpdateFirmUserResultsAsync(sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is kept on the client and returned in the completed event for this call.
        ''' </summary>
        Public Overloads Sub UpdateFirmUserResultsAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Creates the delegate only when the field is still Nothing.
            If (Me.UpdateFirmUserResultsOperationCompleted Is Nothing) Then
                Me.UpdateFirmUserResultsOperationCompleted = AddressOf Me.OnUpdateFirmUserResultsOperationCompleted
            End If
            ' Returns immediately. The outcome reaches UpdateFirmUserResultsCompleted later.
            Me.InvokeAsync("UpdateFirmUserResults", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url}, Me.UpdateFirmUserResultsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for UpdateFirmUserResults.
        ''' </summary>
        Private Sub OnUpdateFirmUserResultsOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field so that nothing is raised to an empty list.
            If (Not (Me.UpdateFirmUserResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the four completion values into the typed args unchanged.
                RaiseEvent UpdateFirmUserResultsCompleted(Me, New UpdateFirmUserResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one field, its prompt and its table name per call. The Boolean reply is the
        ''' server's answer for that single insert.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertFirmUserSearchFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertFirmUserSearchFields(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal prompt As String, ByVal table As String, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' The eight values are sent in order: sak, site, field, prompt, table, portalType,
            ' user, url.
            Dim results() As Object = Me.Invoke("InsertFirmUserSearchFields", New Object() {sak, site, field, prompt, table, portalType, user, url})
            ' The reply is read from slot zero. An empty reply reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full async overload with no caller token.
        ''' </summary>
        Public Overloads Sub InsertFirmUserSearchFieldsAsync(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal prompt As String, ByVal table As String, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.InsertFirmUserSearchFieldsAsync(sak, site, field, prompt, table, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async insert. userState comes back in InsertFirmUserSearchFieldsCompleted so the caller
        ''' can tell which field the completion belongs to.
        ''' </summary>
        Public Overloads Sub InsertFirmUserSearchFieldsAsync(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal prompt As String, ByVal table As String, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created once and reused for every async field insert on this proxy.
            If (Me.InsertFirmUserSearchFieldsOperationCompleted Is Nothing) Then
                Me.InsertFirmUserSearchFieldsOperationCompleted = AddressOf Me.OnInsertFirmUserSearchFieldsOperationCompleted
            End If
            ' Each call is sent independently, so several inserts started together may complete in
            ' any order.
            Me.InvokeAsync("InsertFirmUserSearchFields", New Object() {sak, site, field, prompt, table, portalType, user, url}, Me.InsertFirmUserSearchFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises InsertFirmUserSearchFieldsCompleted when a call finishes.
        ''' </summary>
        Private Sub OnInsertFirmUserSearchFieldsOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result of the insert is dropped.
            If (Not (Me.InsertFirmUserSearchFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState for subscribers.
                RaiseEvent InsertFirmUserSearchFieldsCompleted(Me, New InsertFirmUserSearchFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like InsertFirmUserSearchFields, but with caption in place of prompt and an Integer
        ''' order sent after table.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertFirmUserResultsFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertFirmUserResultsFields(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal caption As String, ByVal table As String, ByVal order As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' order sits at index 5 as a boxed Integer. The remaining values are strings in
            ' signature order.
            Dim results() As Object = Me.Invoke("InsertFirmUserResultsFields", New Object() {sak, site, field, caption, table, order, portalType, user, url})
            ' Nothing in slot zero becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Calls the ten-argument overload with userState set to Nothing.
        ''' </summary>
        Public Overloads Sub InsertFirmUserResultsFieldsAsync(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal caption As String, ByVal table As String, ByVal order As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.InsertFirmUserResultsFieldsAsync(sak, site, field, caption, table, order, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned in the completed event so the caller can match each insert to its
        ''' completion.
        ''' </summary>
        Public Overloads Sub InsertFirmUserResultsFieldsAsync(ByVal sak As String, ByVal site As String, ByVal field As String, ByVal caption As String, ByVal table As String, ByVal order As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazy creation means only the first async insert allocates the delegate.
            If (Me.InsertFirmUserResultsFieldsOperationCompleted Is Nothing) Then
                Me.InsertFirmUserResultsFieldsOperationCompleted = AddressOf Me.OnInsertFirmUserResultsFieldsOperationCompleted
            End If
            ' Starts the insert without waiting for the server's reply.
            Me.InvokeAsync("InsertFirmUserResultsFields", New Object() {sak, site, field, caption, table, order, portalType, user, url}, Me.InsertFirmUserResultsFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion bridge for InsertFirmUserResultsFields.
        ''' </summary>
        Private Sub OnInsertFirmUserResultsFieldsOperationCompleted(ByVal arg As Object)
            ' No event is raised when InsertFirmUserResultsFieldsCompleted has no handlers.
            If (Not (Me.InsertFirmUserResultsFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the Boolean inside Results along with any Error.
                RaiseEvent InsertFirmUserResultsFieldsCompleted(Me, New InsertFirmUserResultsFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no field argument. It sends only sak, site, portalType, user and url under the
        ''' DeleteFirmUserSearchFields wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteFirmUserSearchFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFirmUserSearchFields(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' The five arguments are sent in signature order.
            Dim results() As Object = Me.Invoke("DeleteFirmUserSearchFields", New Object() {sak, site, portalType, user, url})
            ' The Boolean reply is read from slot zero, and a missing value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub DeleteFirmUserSearchFieldsAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.DeleteFirmUserSearchFieldsAsync(sak, site, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full async overload. userState is returned in the completion event and accepted by
        ''' CancelAsync.
        ''' </summary>
        Public Overloads Sub DeleteFirmUserSearchFieldsAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created on the first async delete and reused afterwards.
            If (Me.DeleteFirmUserSearchFieldsOperationCompleted Is Nothing) Then
                Me.DeleteFirmUserSearchFieldsOperationCompleted = AddressOf Me.OnDeleteFirmUserSearchFieldsOperationCompleted
            End If
            ' Returns immediately. The result is delivered through
            ' DeleteFirmUserSearchFieldsCompleted.
            Me.InvokeAsync("DeleteFirmUserSearchFields", New Object() {sak, site, portalType, user, url}, Me.DeleteFirmUserSearchFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges completion of DeleteFirmUserSearchFields to its event.
        ''' </summary>
        Private Sub OnDeleteFirmUserSearchFieldsOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the outcome is not reported anywhere.
            If (Not (Me.DeleteFirmUserSearchFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion values into the typed args unchanged.
                RaiseEvent DeleteFirmUserSearchFieldsCompleted(Me, New DeleteFirmUserSearchFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same five parameters as DeleteFirmUserSearchFields but a different action and
        ''' wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteFirmUserResultsFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFirmUserResultsFields(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String) As Boolean
            ' The argument array has the same layout as the search-fields delete, but a different
            ' operation name.
            Dim results() As Object = Me.Invoke("DeleteFirmUserResultsFields", New Object() {sak, site, portalType, user, url})
            ' A missing reply and a false reply both yield False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState.
        ''' </summary>
        Public Overloads Sub DeleteFirmUserResultsFieldsAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.DeleteFirmUserResultsFieldsAsync(sak, site, portalType, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is returned with DeleteFirmUserResultsFieldsCompleted so the caller can
        ''' identify this call.
        ''' </summary>
        Public Overloads Sub DeleteFirmUserResultsFieldsAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is built once per proxy on first use.
            If (Me.DeleteFirmUserResultsFieldsOperationCompleted Is Nothing) Then
                Me.DeleteFirmUserResultsFieldsOperationCompleted = AddressOf Me.OnDeleteFirmUserResultsFieldsOperationCompleted
            End If
            ' Sends the request and returns at once. Errors are reported through the completed
            ' event, not thrown here.
            Me.InvokeAsync("DeleteFirmUserResultsFields", New Object() {sak, site, portalType, user, url}, Me.DeleteFirmUserResultsFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteFirmUserResultsFieldsCompleted from the base completion object.
        ''' </summary>
        Private Sub OnDeleteFirmUserResultsFieldsOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is registered.
            If (Not (Me.DeleteFirmUserResultsFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw completion values to subscribers unchanged.
                RaiseEvent DeleteFirmUserResultsFieldsCompleted(Me, New DeleteFirmUserResultsFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the record to delete by settingName, together with site, user and url. Unlike
        ''' the other delete calls, it takes no portalType.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteUserSettings", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUserSettings(ByVal sak As String, ByVal site As String, ByVal settingName As String, ByVal user As String, ByVal url As String) As Boolean
            ' The five values are sent in signature order, with settingName third.
            Dim results() As Object = Me.Invoke("DeleteUserSettings", New Object() {sak, site, settingName, user, url})
            ' CType turns a Nothing result into False, so a missing reply counts as an
            ' unsuccessful delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience form of the async delete with no caller token.
        ''' </summary>
        Public Overloads Sub DeleteUserSettingsAsync(ByVal sak As String, ByVal site As String, ByVal settingName As String, ByVal user As String, ByVal url As String)
            ' Passes Nothing as userState, so UserState in the completed event will be Nothing.
            Me.DeleteUserSettingsAsync(sak, site, settingName, user, url, Nothing)
        End Sub
        
    End Class
    
End Namespace
