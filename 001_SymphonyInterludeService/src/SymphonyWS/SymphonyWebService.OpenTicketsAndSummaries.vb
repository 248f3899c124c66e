' Client-side proxy methods that send SOAP requests to a remote web service. They return
' open-ticket lists, summaries, completed or cancelled jobs and a status panel. Each operation
' comes in up to three shapes. The blocking function calls Invoke and unpacks the first result.
' The async overloads start InvokeAsync with a lazily created per-operation callback delegate. The
' private completion handler turns the library's InvokeCompletedEventArgs into an
' operation-specific event. The class state these methods share is one callback delegate field and
' one event per operation, so the async start must run before its handler can fire.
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
        
        '''<remarks/>
        Public Overloads Sub GetSiteSuperUsersAsync(ByVal sak As String, ByVal site As String)
            ' Forwards Nothing as the user state, so the completed event's UserState is Nothing
            ' and cannot tell overlapping calls apart; use the three-argument overload when
            ' several requests may be in flight.
            Me.GetSiteSuperUsersAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteSuperUsersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and then reused, so
            ' later calls allocate nothing new; if two threads race here, both assign an
            ' equivalent delegate, so the result is the same.
            If (Me.GetSiteSuperUsersOperationCompleted Is Nothing) Then
                Me.GetSiteSuperUsersOperationCompleted = AddressOf Me.OnGetSiteSuperUsersOperationCompleted
            End If
            ' Returns at once; the operation name string is what InvokeAsync uses to find the SOAP
            ' metadata, so it must match a method of this class exactly, and the array order must
            ' match that method's parameter order.
            Me.InvokeAsync("GetSiteSuperUsers", New Object() {sak, site}, Me.GetSiteSuperUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives Object because it is invoked through a general callback delegate; under the
        ''' event-based async pattern the library calls it once the request ends, on the
        ''' synchronization context that was current when the call started.
        ''' </summary>
        Private Sub OnGetSiteSuperUsersOperationCompleted(ByVal arg As Object)
            ' Tests the event's backing field, which is Nothing while no handler is attached, so
            ' no event arguments are built when nobody listens.
            If (Not (Me.GetSiteSuperUsersCompletedEvent) Is Nothing) Then
                ' The library always passes InvokeCompletedEventArgs here; if anything else
                ' arrived, CType would throw InvalidCastException inside the callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled request is reported through Error and Cancelled instead of
                ' being thrown, so handlers must check those before reading any result.
                RaiseEvent GetSiteSuperUsersCompleted(Me, New GetSiteSuperUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenJTbyStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenJTbyStaffID(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal staffId As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Blocks until the response arrives; a SOAP fault surfaces as a SoapException and a
            ' transport failure as a WebException, both thrown to the caller. The wrapped literal
            ' style writes the six values as child elements in array order.
            Dim results() As Object = Me.Invoke("GetSiteOpenJTbyStaffID", New Object() {sak, site, role, prodtype, staffId, tzStandardName})
            ' Index 0 holds the return value; a nil response element leaves it Nothing, which
            ' CType passes through unchanged, while any object that is not a DataSet raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTbyStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal staffId As String, ByVal tzStandardName As String)
            ' Convenience overload that only adds a Nothing user state; the seven-argument
            ' overload does all the work.
            Me.GetSiteOpenJTbyStaffIDAsync(sak, site, role, prodtype, staffId, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTbyStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal staffId As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so completions of different operations
            ' never reach each other's handler.
            If (Me.GetSiteOpenJTbyStaffIDOperationCompleted Is Nothing) Then
                Me.GetSiteOpenJTbyStaffIDOperationCompleted = AddressOf Me.OnGetSiteOpenJTbyStaffIDOperationCompleted
            End If
            ' prodtype is boxed into the Object array as an Integer and serialized as an integer
            ' element; staffId is the fifth value.
            Me.InvokeAsync("GetSiteOpenJTbyStaffID", New Object() {sak, site, role, prodtype, staffId, tzStandardName}, Me.GetSiteOpenJTbyStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenJTbyStaffIDOperationCompleted(ByVal arg As Object)
            ' Same guard as the other handlers: skip the work when the event has no subscribers.
            If (Not (Me.GetSiteOpenJTbyStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is copied from the library arguments as is; the typed arguments class
                ' decides how the DataSet is read from it.
                RaiseEvent GetSiteOpenJTbyStaffIDCompleted(Me, New GetSiteOpenJTbyStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenJTbyStatus", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenJTbyStatus(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal status As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Mirrors the staff-ID variant position for position, with status in the fifth slot;
            ' swapping these two argument arrays would send the filter value under the wrong
            ' element name.
            Dim results() As Object = Me.Invoke("GetSiteOpenJTbyStatus", New Object() {sak, site, role, prodtype, status, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTbyStatusAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal status As String, ByVal tzStandardName As String)
            ' Forwards with a Nothing user state, so concurrent calls through this overload look
            ' alike in the completed event.
            Me.GetSiteOpenJTbyStatusAsync(sak, site, role, prodtype, status, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenJTbyStatusAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal status As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily created once per proxy instance and kept for every later status query.
            If (Me.GetSiteOpenJTbyStatusOperationCompleted Is Nothing) Then
                Me.GetSiteOpenJTbyStatusOperationCompleted = AddressOf Me.OnGetSiteOpenJTbyStatusOperationCompleted
            End If
            ' Six values in the same order as the blocking call; the result arrives only through
            ' the completed event.
            Me.InvokeAsync("GetSiteOpenJTbyStatus", New Object() {sak, site, role, prodtype, status, tzStandardName}, Me.GetSiteOpenJTbyStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenJTbyStatusOperationCompleted(ByVal arg As Object)
            ' The handler runs only when at least one subscriber is attached.
            If (Not (Me.GetSiteOpenJTbyStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState passes through unchanged so the caller can match this completion to
                ' the request that started it.
                RaiseEvent GetSiteOpenJTbyStatusCompleted(Me, New GetSiteOpenJTbyStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenPTbyStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenPTbyStaffID(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal staffId As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Takes five values, with no prodtype, so this array is one element shorter than the
            ' open-JT calls; adding or removing a parameter requires changing this array, the
            ' async array and the method signature together.
            Dim results() As Object = Me.Invoke("GetSiteOpenPTbyStaffID", New Object() {sak, site, role, staffId, tzStandardName})
            ' Same cast rule as the other DataSet operations: Nothing passes through, and any
            ' other type throws.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTbyStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal staffId As String, ByVal tzStandardName As String)
            ' Delegates to the six-argument overload with no user state.
            Me.GetSiteOpenPTbyStaffIDAsync(sak, site, role, staffId, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTbyStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal staffId As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Reuses the stored delegate after the first call, so repeated polling does not
            ' rebuild it.
            If (Me.GetSiteOpenPTbyStaffIDOperationCompleted Is Nothing) Then
                Me.GetSiteOpenPTbyStaffIDOperationCompleted = AddressOf Me.OnGetSiteOpenPTbyStaffIDOperationCompleted
            End If
            ' The array order sak, site, role, staffId, tzStandardName must stay aligned with
            ' GetSiteOpenPTbyStaffID's parameters.
            Me.InvokeAsync("GetSiteOpenPTbyStaffID", New Object() {sak, site, role, staffId, tzStandardName}, Me.GetSiteOpenPTbyStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenPTbyStaffIDOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the completion is silently dropped.
            If (Not (Me.GetSiteOpenPTbyStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled come straight from the library, so a server fault shows up
                ' here rather than as an exception.
                RaiseEvent GetSiteOpenPTbyStaffIDCompleted(Me, New GetSiteOpenPTbyStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenPTbyStatus", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenPTbyStatus(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal status As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Differs from the staff-ID variant only in the fourth value, status, so both return
            ' DataSets of the same call shape.
            Dim results() As Object = Me.Invoke("GetSiteOpenPTbyStatus", New Object() {sak, site, role, status, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTbyStatusAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal status As String, ByVal tzStandardName As String)
            ' Forwarding overload; the user state is Nothing.
            Me.GetSiteOpenPTbyStatusAsync(sak, site, role, status, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteOpenPTbyStatusAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal status As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Created on demand, then kept for the life of the proxy instance.
            If (Me.GetSiteOpenPTbyStatusOperationCompleted Is Nothing) Then
                Me.GetSiteOpenPTbyStatusOperationCompleted = AddressOf Me.OnGetSiteOpenPTbyStatusOperationCompleted
            End If
            ' Five values, aligned with the blocking method's parameters.
            Me.InvokeAsync("GetSiteOpenPTbyStatus", New Object() {sak, site, role, status, tzStandardName}, Me.GetSiteOpenPTbyStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenPTbyStatusOperationCompleted(ByVal arg As Object)
            ' Backing-field check identical to the other handlers.
            If (Not (Me.GetSiteOpenPTbyStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw results array along with error, cancel and
                ' state information.
                RaiseEvent GetSiteOpenPTbyStatusCompleted(Me, New GetSiteOpenPTbyStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryOpenJobsByType", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryOpenJobsByType(ByVal sak As String, ByVal site As String) As Object
            ' Returns a plain Object rather than a DataSet, so callers get whatever the serializer
            ' produced for the response element and must check its run-time type. With Option
            ' Strict Off, late-bound use of it compiles but can fail at run time.
            Dim results() As Object = Me.Invoke("GetSummaryOpenJobsByType", New Object() {sak, site})
            ' No cast is applied, so a nil response simply yields Nothing.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOpenJobsByTypeAsync(ByVal sak As String, ByVal site As String)
            ' Only sak and site are sent; the user state defaults to Nothing.
            Me.GetSummaryOpenJobsByTypeAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOpenJobsByTypeAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Same lazy delegate setup, keyed to this operation's own field.
            If (Me.GetSummaryOpenJobsByTypeOperationCompleted Is Nothing) Then
                Me.GetSummaryOpenJobsByTypeOperationCompleted = AddressOf Me.OnGetSummaryOpenJobsByTypeOperationCompleted
            End If
            ' Two-element array matching the blocking call.
            Me.InvokeAsync("GetSummaryOpenJobsByType", New Object() {sak, site}, Me.GetSummaryOpenJobsByTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryOpenJobsByTypeOperationCompleted(ByVal arg As Object)
            ' Raises the event only when someone is listening.
            If (Not (Me.GetSummaryOpenJobsByTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results stay untyped here as well; the event arguments class decides how they
                ' are exposed.
                RaiseEvent GetSummaryOpenJobsByTypeCompleted(Me, New GetSummaryOpenJobsByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryStaffingNext12", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryStaffingNext12(ByVal sak As String, ByVal site As String) As Object
            ' Untyped return like the other summary calls; the shape of the returned object
            ' depends entirely on the server's response.
            Dim results() As Object = Me.Invoke("GetSummaryStaffingNext12", New Object() {sak, site})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryStaffingNext12Async(ByVal sak As String, ByVal site As String)
            ' Forwarding overload with no user state.
            Me.GetSummaryStaffingNext12Async(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryStaffingNext12Async(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Assigned once, then reused by every later call.
            If (Me.GetSummaryStaffingNext12OperationCompleted Is Nothing) Then
                Me.GetSummaryStaffingNext12OperationCompleted = AddressOf Me.OnGetSummaryStaffingNext12OperationCompleted
            End If
            ' Starts the request and returns at once; completion arrives through the event below.
            Me.InvokeAsync("GetSummaryStaffingNext12", New Object() {sak, site}, Me.GetSummaryStaffingNext12OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryStaffingNext12OperationCompleted(ByVal arg As Object)
            ' Guards against building event arguments with no subscribers.
            If (Not (Me.GetSummaryStaffingNext12CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSummaryStaffingNext12Completed(Me, New GetSummaryStaffingNext12CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryStaffingNext24", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryStaffingNext24(ByVal sak As String, ByVal site As String) As Object
            ' Identical in shape to the Next12 call; only the operation name string and action
            ' differ, so editing that string sends the request to a different server operation.
            Dim results() As Object = Me.Invoke("GetSummaryStaffingNext24", New Object() {sak, site})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryStaffingNext24Async(ByVal sak As String, ByVal site As String)
            ' Forwards with a Nothing user state.
            Me.GetSummaryStaffingNext24Async(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryStaffingNext24Async(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Per-operation delegate, independent of the Next12 delegate.
            If (Me.GetSummaryStaffingNext24OperationCompleted Is Nothing) Then
                Me.GetSummaryStaffingNext24OperationCompleted = AddressOf Me.OnGetSummaryStaffingNext24OperationCompleted
            End If
            ' The same two values as the blocking call, sent asynchronously.
            Me.InvokeAsync("GetSummaryStaffingNext24", New Object() {sak, site}, Me.GetSummaryStaffingNext24OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryStaffingNext24OperationCompleted(ByVal arg As Object)
            ' Skips all work if no handler is attached.
            If (Not (Me.GetSummaryStaffingNext24CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the library's completion details unchanged.
                RaiseEvent GetSummaryStaffingNext24Completed(Me, New GetSummaryStaffingNext24CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryOpenProjectsByType", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryOpenProjectsByType(ByVal sak As String, ByVal site As String) As Object
            ' Returns the raw first result as Object, with no conversion.
            Dim results() As Object = Me.Invoke("GetSummaryOpenProjectsByType", New Object() {sak, site})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOpenProjectsByTypeAsync(ByVal sak As String, ByVal site As String)
            ' Convenience overload with a Nothing user state.
            Me.GetSummaryOpenProjectsByTypeAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOpenProjectsByTypeAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Built lazily and kept for the proxy's lifetime.
            If (Me.GetSummaryOpenProjectsByTypeOperationCompleted Is Nothing) Then
                Me.GetSummaryOpenProjectsByTypeOperationCompleted = AddressOf Me.OnGetSummaryOpenProjectsByTypeOperationCompleted
            End If
            ' The name string must equal this class's method name for InvokeAsync to find its SOAP
            ' metadata.
            Me.InvokeAsync("GetSummaryOpenProjectsByType", New Object() {sak, site}, Me.GetSummaryOpenProjectsByTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryOpenProjectsByTypeOperationCompleted(ByVal arg As Object)
            ' Runs only when the event has a subscriber.
            If (Not (Me.GetSummaryOpenProjectsByTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSummaryOpenProjectsByTypeCompleted(Me, New GetSummaryOpenProjectsByTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryOfEmailNotifactions", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryOfEmailNotifactions(ByVal sak As String, ByVal site As String) As Object
            ' The operation name string, method name and action URI must all be spelled
            ' identically, as they stand; renaming one of them alone breaks the lookup or the
            ' server match.
            Dim results() As Object = Me.Invoke("GetSummaryOfEmailNotifactions", New Object() {sak, site})
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOfEmailNotifactionsAsync(ByVal sak As String, ByVal site As String)
            ' Forwarding overload with no user state.
            Me.GetSummaryOfEmailNotifactionsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOfEmailNotifactionsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' One-time delegate creation for this operation.
            If (Me.GetSummaryOfEmailNotifactionsOperationCompleted Is Nothing) Then
                Me.GetSummaryOfEmailNotifactionsOperationCompleted = AddressOf Me.OnGetSummaryOfEmailNotifactionsOperationCompleted
            End If
            ' Uses the exact spelling of the operation name that the blocking method uses.
            Me.InvokeAsync("GetSummaryOfEmailNotifactions", New Object() {sak, site}, Me.GetSummaryOfEmailNotifactionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryOfEmailNotifactionsOperationCompleted(ByVal arg As Object)
            ' Backing-field check before any work is done.
            If (Not (Me.GetSummaryOfEmailNotifactionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies results, error, cancel flag and user state into the typed arguments.
                RaiseEvent GetSummaryOfEmailNotifactionsCompleted(Me, New GetSummaryOfEmailNotifactionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsCompleted", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsCompleted(ByVal sak As String, ByVal site As String, ByVal dtDate As Date) As System.Data.DataSet
            ' dtDate is a Date value, so it can never be Nothing; it is serialized as an
            ' xsd:dateTime, and its Kind decides whether a time-zone offset or a Z suffix is
            ' written.
            Dim results() As Object = Me.Invoke("GetJobsCompleted", New Object() {sak, site, dtDate})
            ' Cast rule as before: Nothing passes through, and a non-DataSet raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobsCompletedAsync(ByVal sak As String, ByVal site As String, ByVal dtDate As Date)
            ' Forwards with a Nothing user state.
            Me.GetJobsCompletedAsync(sak, site, dtDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobsCompletedAsync(ByVal sak As String, ByVal site As String, ByVal dtDate As Date, ByVal userState As Object)
            ' The delegate field is specific to this operation and is created on first use.
            If (Me.GetJobsCompletedOperationCompleted Is Nothing) Then
                Me.GetJobsCompletedOperationCompleted = AddressOf Me.OnGetJobsCompletedOperationCompleted
            End If
            ' The Date is boxed into the array and serialized the same way as in the blocking
            ' call.
            Me.InvokeAsync("GetJobsCompleted", New Object() {sak, site, dtDate}, Me.GetJobsCompletedOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobsCompletedOperationCompleted(ByVal arg As Object)
            ' The event name repeats "Completed" because the operation name already ends in it;
            ' the guard follows the usual pattern.
            If (Not (Me.GetJobsCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A fault during the request appears in Error, not as a thrown exception.
                RaiseEvent GetJobsCompletedCompleted(Me, New GetJobsCompletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsCancelled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsCancelled(ByVal sak As String, ByVal site As String, ByVal dtDate As Date) As System.Data.DataSet
            ' Same parameter shape as the completed-jobs call; only the operation name and action
            ' differ.
            Dim results() As Object = Me.Invoke("GetJobsCancelled", New Object() {sak, site, dtDate})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobsCancelledAsync(ByVal sak As String, ByVal site As String, ByVal dtDate As Date)
            ' Convenience overload; the user state is Nothing.
            Me.GetJobsCancelledAsync(sak, site, dtDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobsCancelledAsync(ByVal sak As String, ByVal site As String, ByVal dtDate As Date, ByVal userState As Object)
            ' Lazily assigned and then reused.
            If (Me.GetJobsCancelledOperationCompleted Is Nothing) Then
                Me.GetJobsCancelledOperationCompleted = AddressOf Me.OnGetJobsCancelledOperationCompleted
            End If
            ' Three values: sak, site and the Date, in parameter order.
            Me.InvokeAsync("GetJobsCancelled", New Object() {sak, site, dtDate}, Me.GetJobsCancelledOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobsCancelledOperationCompleted(ByVal arg As Object)
            ' No event arguments are created when no one has subscribed.
            If (Not (Me.GetJobsCancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancellation and error status are handed on unchanged.
                RaiseEvent GetJobsCancelledCompleted(Me, New GetJobsCancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMyStatusPanel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMyStatusPanel(ByVal sak As String, ByVal site As String, ByVal completed As Date) As System.Data.DataSet
            ' The Date parameter is named completed, and that name becomes the request element
            ' name, so renaming the parameter changes what the server receives.
            Dim results() As Object = Me.Invoke("GetMyStatusPanel", New Object() {sak, site, completed})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMyStatusPanelAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date)
            ' Forwards with a Nothing user state.
            Me.GetMyStatusPanelAsync(sak, site, completed, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMyStatusPanelAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal userState As Object)
            ' Created once, then reused for every later status-panel request.
            If (Me.GetMyStatusPanelOperationCompleted Is Nothing) Then
                Me.GetMyStatusPanelOperationCompleted = AddressOf Me.OnGetMyStatusPanelOperationCompleted
            End If
            ' The array order must match GetMyStatusPanel's parameter order for the wrapped
            ' request to be built correctly.
            Me.InvokeAsync("GetMyStatusPanel", New Object() {sak, site, completed}, Me.GetMyStatusPanelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMyStatusPanelOperationCompleted(ByVal arg As Object)
            ' Only raises the event when a handler is attached.
            If (Not (Me.GetMyStatusPanelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results array is wrapped in the typed arguments, together with error,
                ' cancel and state information.
                RaiseEvent GetMyStatusPanelCompleted(Me, New GetMyStatusPanelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
