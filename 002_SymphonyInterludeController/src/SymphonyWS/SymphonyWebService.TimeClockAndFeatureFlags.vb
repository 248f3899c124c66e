' Calls a remote SOAP web service for site feature flags, a route-limited message, time clock
' entries (read, append, update, delete) and a personnel search, over the SoapHttpClientProtocol
' base class. Each operation comes in three forms: a blocking function, a shorthand async overload
' and a full async overload. The blocking function calls Invoke and casts the first result
' element. The async overloads call InvokeAsync with a completion delegate that is created once
' and kept in a class field. When the call finishes, that delegate's handler wraps the base
' class's InvokeCompletedEventArgs in an operation-specific event args object and raises the
' matching Completed event.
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
        ''' The action URI and namespaces must match what the service expects. Wrapped parameter
        ''' style means the request is one element named after the method, with a child element per
        ''' parameter, so renaming a parameter changes the XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsTimeClockEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsTimeClockEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Invoke finds the SOAP method by this exact string among this class's attributed
            ' methods. It then pairs the array items with that method's parameters by position, so
            ' the string and the array order must match the signature. On a SOAP fault or HTTP
            ' failure it throws instead of returning.
            Dim results() As Object = Me.Invoke("IsTimeClockEnabled", New Object() {sak, site})
            ' Invoke returns the return value first, followed by any out parameters. This method
            ' has none, so element 0 is the only result and holds the flag.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Shorthand that passes Nothing as userState, so the caller cannot later pick out this
        ''' call by its state object.
        ''' </summary>
        Public Overloads Sub IsTimeClockEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsTimeClockEnabledAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub IsTimeClockEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built on the first async call only and reused afterwards, so all
            ' IsTimeClockEnabled calls share one completion handler.
            If (Me.IsTimeClockEnabledOperationCompleted Is Nothing) Then
                Me.IsTimeClockEnabledOperationCompleted = AddressOf Me.OnIsTimeClockEnabledOperationCompleted
            End If
            ' Returns at once. The base class later calls the delegate with an
            ' InvokeCompletedEventArgs, posted to the synchronization context captured at call
            ' time. That context may be a UI thread, so handlers may run there rather than on a
            ' worker thread.
            Me.InvokeAsync("IsTimeClockEnabled", New Object() {sak, site}, Me.IsTimeClockEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsTimeClockEnabledOperationCompleted(ByVal arg As Object)
            ' IsTimeClockEnabledCompletedEvent is the delegate field Visual Basic backs the
            ' IsTimeClockEnabledCompleted event with. Checking it skips building event args when
            ' nothing is subscribed.
            If (Not (Me.IsTimeClockEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A failed
                ' or cancelled call still raises the event, and the handler must look at Error and
                ' Cancelled before using the result.
                RaiseEvent IsTimeClockEnabledCompleted(Me, New IsTimeClockEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as the other operations. Only the action and the wrapper element
        ''' name differ, and both come from the method name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IncludeFeedbackLink", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncludeFeedbackLink(ByVal sak As String, ByVal site As String) As Boolean
            ' The argument array holds sak then site, the same order as the parameters, which is
            ' the order Invoke maps them in.
            Dim results() As Object = Me.Invoke("IncludeFeedbackLink", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Delegates to the full overload with Nothing as userState, as every shorthand overload
        ''' here does.
        ''' </summary>
        Public Overloads Sub IncludeFeedbackLinkAsync(ByVal sak As String, ByVal site As String)
            Me.IncludeFeedbackLinkAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub IncludeFeedbackLinkAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Assigning the delegate lazily means a client that only uses the blocking
            ' IncludeFeedbackLink never creates it.
            If (Me.IncludeFeedbackLinkOperationCompleted Is Nothing) Then
                Me.IncludeFeedbackLinkOperationCompleted = AddressOf Me.OnIncludeFeedbackLinkOperationCompleted
            End If
            ' Non-null userState objects must be distinct among calls still in flight on this
            ' instance. The base class keys pending operations by this object and rejects a
            ' duplicate with an exception.
            Me.InvokeAsync("IncludeFeedbackLink", New Object() {sak, site}, Me.IncludeFeedbackLinkOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncludeFeedbackLinkOperationCompleted(ByVal arg As Object)
            ' The Completed event is raised only when a handler is attached, so a result that
            ' arrives with no subscriber is dropped.
            If (Not (Me.IncludeFeedbackLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncludeFeedbackLinkCompleted(Me, New IncludeFeedbackLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the other flag queries, this sends sak and site and gets one Boolean back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsJobLockingEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsJobLockingEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' The same sak and site pair is sent as for every other flag query in this class.
            Dim results() As Object = Me.Invoke("IsJobLockingEnabled", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsJobLockingEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsJobLockingEnabledAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub IsJobLockingEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The field holding this delegate belongs to the class, so it persists across calls
            ' and is shared by all of them.
            If (Me.IsJobLockingEnabledOperationCompleted Is Nothing) Then
                Me.IsJobLockingEnabledOperationCompleted = AddressOf Me.OnIsJobLockingEnabledOperationCompleted
            End If
            Me.InvokeAsync("IsJobLockingEnabled", New Object() {sak, site}, Me.IsJobLockingEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsJobLockingEnabledOperationCompleted(ByVal arg As Object)
            ' The cast assumes the base class always passes InvokeCompletedEventArgs to this
            ' delegate. That holds because InvokeAsync is the only place the delegate is handed
            ' out.
            If (Not (Me.IsJobLockingEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsJobLockingEnabledCompleted(Me, New IsJobLockingEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that returns text. Its reply is deserialized as a string, not a
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRouteLimitedMessage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRouteLimitedMessage(ByVal sak As String, ByVal site As String) As String
            Dim results() As Object = Me.Invoke("GetRouteLimitedMessage", New Object() {sak, site})
            ' Element 0 is the return value, cast to String. No other shaping is applied.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetRouteLimitedMessageAsync(ByVal sak As String, ByVal site As String)
            Me.GetRouteLimitedMessageAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetRouteLimitedMessageAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetRouteLimitedMessageOperationCompleted Is Nothing) Then
                Me.GetRouteLimitedMessageOperationCompleted = AddressOf Me.OnGetRouteLimitedMessageOperationCompleted
            End If
            ' Uses its own delegate field, so completions of this operation never reach another
            ' operation's event.
            Me.InvokeAsync("GetRouteLimitedMessage", New Object() {sak, site}, Me.GetRouteLimitedMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRouteLimitedMessageOperationCompleted(ByVal arg As Object)
            ' The handler does nothing unless GetRouteLimitedMessageCompleted has a subscriber at
            ' the moment the call finishes.
            If (Not (Me.GetRouteLimitedMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRouteLimitedMessageCompleted(Me, New GetRouteLimitedMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' st is a Date and is serialized as an XML dateTime. pnlguid travels as a plain string, so
        ''' its format is whatever the caller supplies.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTimeClockEntriesByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeClockEntriesByStaffID(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date) As System.Data.DataSet
            ' Four arguments, in signature order: sak, site, pnlguid, st.
            Dim results() As Object = Me.Invoke("GetTimeClockEntriesByStaffID", New Object() {sak, site, pnlguid, st})
            ' The reply element is read back into a DataSet by XML serialization. Its table layout
            ' is set by the service, not by this class.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetTimeClockEntriesByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date)
            ' Forwards all four arguments plus Nothing for userState.
            Me.GetTimeClockEntriesByStaffIDAsync(sak, site, pnlguid, st, Nothing)
        End Sub
        
        Public Overloads Sub GetTimeClockEntriesByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date, ByVal userState As Object)
            If (Me.GetTimeClockEntriesByStaffIDOperationCompleted Is Nothing) Then
                Me.GetTimeClockEntriesByStaffIDOperationCompleted = AddressOf Me.OnGetTimeClockEntriesByStaffIDOperationCompleted
            End If
            ' Holds the same four values in the same order as the blocking call, so both paths
            ' send identical requests.
            Me.InvokeAsync("GetTimeClockEntriesByStaffID", New Object() {sak, site, pnlguid, st}, Me.GetTimeClockEntriesByStaffIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeClockEntriesByStaffIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimeClockEntriesByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to the event args, which take charge of turning
                ' element 0 into a DataSet.
                RaiseEvent GetTimeClockEntriesByStaffIDCompleted(Me, New GetTimeClockEntriesByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Twelve parameters. Their capitalized names, such as Site and PNLID, become element names
        ''' under the wrapped style, so they must keep this exact spelling. dtSt is a Date, but dtEt
        ''' is sent as text, so the end value's format is up to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The array repeats all twelve parameters in declaration order. A missing or reordered
            ' item would pair a value with the wrong parameter, or fail on the count.
            Dim results() As Object = Me.Invoke("AppendTimeClockEntries", New Object() {sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url})
            ' A Boolean reply is returned. What true or false means is decided by the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String)
            ' Passes the twelve values unchanged, plus Nothing as userState.
            Me.AppendTimeClockEntriesAsync(sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.AppendTimeClockEntriesOperationCompleted = AddressOf Me.OnAppendTimeClockEntriesOperationCompleted
            End If
            ' Same twelve-item array as the blocking call. Hours is a Decimal and goes out as an
            ' XML decimal.
            Me.InvokeAsync("AppendTimeClockEntries", New Object() {sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url}, Me.AppendTimeClockEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendTimeClockEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises AppendTimeClockEntriesCompleted with the service reply, error or cancel
                ' flag, and the caller's userState.
                RaiseEvent AppendTimeClockEntriesCompleted(Me, New AppendTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same twelve parameter slots as AppendTimeClockEntries, but the third is RGUID
        ''' rather than PNLGUID. The element names differ, so the two lists are not interchangeable.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The order is RGUID then PNLID, whereas Append sends PNLID then PNLGUID. Each array
            ' must follow its own method's signature.
            Dim results() As Object = Me.Invoke("UpdateTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String)
            Me.UpdateTimeClockEntriesAsync(sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub UpdateTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.UpdateTimeClockEntriesOperationCompleted = AddressOf Me.OnUpdateTimeClockEntriesOperationCompleted
            End If
            ' The async path sends the same RGUID-first array as the synchronous
            ' UpdateTimeClockEntries.
            Me.InvokeAsync("UpdateTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url}, Me.UpdateTimeClockEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTimeClockEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateTimeClockEntriesCompleted(Me, New UpdateTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Six parameters: the identifiers plus usr and url. No time or hours values are sent for a
        ''' delete.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The argument array follows the order sak, Site, RGUID, PNLID, usr, url.
            Dim results() As Object = Me.Invoke("DeleteTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteTimeClockEntriesAsync(sak, Site, RGUID, PNLID, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.DeleteTimeClockEntriesOperationCompleted = AddressOf Me.OnDeleteTimeClockEntriesOperationCompleted
            End If
            ' Completes through its own handler, so delete results raise only
            ' DeleteTimeClockEntriesCompleted.
            Me.InvokeAsync("DeleteTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, usr, url}, Me.DeleteTimeClockEntriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteTimeClockEntriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As in every handler here, Results is passed on without being read. Casting it to
                ' the result type is left to the event args.
                RaiseEvent DeleteTimeClockEntriesCompleted(Me, New DeleteTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' filter is passed on as given. The client adds no escaping or trimming before it is
        ''' serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelBySearch", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelBySearch(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' Three arguments, matched by position to sak, site and filter.
            Dim results() As Object = Me.Invoke("GetPersonnelBySearch", New Object() {sak, site, filter})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelBySearchAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            Me.GetPersonnelBySearchAsync(sak, site, filter, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonnelBySearchAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            If (Me.GetPersonnelBySearchOperationCompleted Is Nothing) Then
                Me.GetPersonnelBySearchOperationCompleted = AddressOf Me.OnGetPersonnelBySearchOperationCompleted
            End If
            ' Uses the same three-item array as GetPersonnelBySearch, in the same order, plus the
            ' caller's userState.
            Me.InvokeAsync("GetPersonnelBySearch", New Object() {sak, site, filter}, Me.GetPersonnelBySearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelBySearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelBySearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive a GetPersonnelBySearchCompletedEventArgs built from the base
                ' class's completion data.
                RaiseEvent GetPersonnelBySearchCompleted(Me, New GetPersonnelBySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another flag query with the common shape: sak and site in, one Boolean out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsAttachmentsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsAttachmentsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Sends the common sak and site pair under the IsAttachmentsEnabled wrapper element.
            Dim results() As Object = Me.Invoke("IsAttachmentsEnabled", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsAttachmentsEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsAttachmentsEnabledAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub IsAttachmentsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IsAttachmentsEnabledOperationCompleted Is Nothing) Then
                ' Created on first use and then reused, like every other OperationCompleted field
                ' in this class.
                Me.IsAttachmentsEnabledOperationCompleted = AddressOf Me.OnIsAttachmentsEnabledOperationCompleted
            End If
            Me.InvokeAsync("IsAttachmentsEnabled", New Object() {sak, site}, Me.IsAttachmentsEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsAttachmentsEnabledOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsAttachmentsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Fires only when IsAttachmentsEnabledCompleted has a subscriber.
                RaiseEvent IsAttachmentsEnabledCompleted(Me, New IsAttachmentsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request and response shape as the other Boolean flag queries.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsReservationsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsReservationsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Element 0 of the reply becomes the returned Boolean on the next line.
            Dim results() As Object = Me.Invoke("IsReservationsEnabled", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsReservationsEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsReservationsEnabledAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub IsReservationsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IsReservationsEnabledOperationCompleted Is Nothing) Then
                Me.IsReservationsEnabledOperationCompleted = AddressOf Me.OnIsReservationsEnabledOperationCompleted
            End If
            ' Each call gets its own InvokeAsync operation, so several calls may be outstanding at
            ' once if they use distinct or Nothing userState values.
            Me.InvokeAsync("IsReservationsEnabled", New Object() {sak, site}, Me.IsReservationsEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsReservationsEnabledOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsReservationsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back unchanged, which lets a handler match a
                ' completion to the call that started it.
                RaiseEvent IsReservationsEnabledCompleted(Me, New IsReservationsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Its name lacks the Is prefix the other flag queries use, but it is wired the same way.
        ''' The method name string and the attribute's action must still match this exact name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/WarningsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WarningsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Invoke uses "WarningsEnabled" to find this method's SOAP metadata, so the string and
            ' the function name must stay identical.
            Dim results() As Object = Me.Invoke("WarningsEnabled", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub WarningsEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.WarningsEnabledAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub WarningsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.WarningsEnabledOperationCompleted Is Nothing) Then
                Me.WarningsEnabledOperationCompleted = AddressOf Me.OnWarningsEnabledOperationCompleted
            End If
            ' Shares nothing with the other operations except the class's base protocol settings,
            ' such as the endpoint URL and timeout.
            Me.InvokeAsync("WarningsEnabled", New Object() {sak, site}, Me.WarningsEnabledOperationCompleted, userState)
        End Sub
        
        Private Sub OnWarningsEnabledOperationCompleted(ByVal arg As Object)
            If (Not (Me.WarningsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Last of the completion handlers. Like the rest, it forwards Error and Cancelled
                ' instead of throwing, so failures surface only through the event args.
                RaiseEvent WarningsEnabledCompleted(Me, New WarningsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
