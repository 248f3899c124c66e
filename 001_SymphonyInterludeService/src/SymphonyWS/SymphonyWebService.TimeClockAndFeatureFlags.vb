' Client-side SOAP calls that send requests to a remote web service and hand back its results:
' deleting a routing partner, fetching site floors and time clock entries, reading several
' per-site yes/no settings and a route message, changing time clock entries, and searching
' personnel. Each operation is built from the same parts. A blocking method calls Invoke and casts
' the first returned object. A short Async overload forwards Nothing as user state. A full Async
' overload stores a completion callback in a per-operation field on first use and calls
' InvokeAsync. When the request ends, a private On...OperationCompleted handler repacks the base
' class's InvokeCompletedEventArgs into an operation-specific args object and raises the matching
' Completed event, so callers must subscribe before starting an async call to see its outcome.
Namespace SymphonyWS

    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Passing Nothing as user state means the Completed handler gets Nothing as UserState,
        ''' leaving no token to match a completion to this particular call.
        ''' </summary>
        Public Overloads Sub DeleteRoutingPartnerAsync(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteRoutingPartnerAsync(sak, site, RGUID, usr, url, Nothing)
        End Sub

        ''' <summary>
        ''' Takes a caller-chosen userState, which comes back unchanged in the Completed event's
        ''' UserState so the caller can tell which request finished.
        ''' </summary>
        Public Overloads Sub DeleteRoutingPartnerAsync(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and kept in the field, so
            ' later calls reuse that one instance.
            If (Me.DeleteRoutingPartnerOperationCompleted Is Nothing) Then
                Me.DeleteRoutingPartnerOperationCompleted = AddressOf Me.OnDeleteRoutingPartnerOperationCompleted
            End If
            ' Arguments go into the array in the same order as the operation's parameters, because
            ' position is how each value is matched to its request element; InvokeAsync returns at
            ' once and the callback runs later on the synchronization context captured when the
            ' call started.
            Me.InvokeAsync("DeleteRoutingPartner", New Object() {sak, site, RGUID, usr, url}, Me.DeleteRoutingPartnerOperationCompleted, userState)
        End Sub

        ''' <summary>
        ''' Runs once per finished request, whether it succeeded, faulted or was cancelled; a
        ''' failure arrives in Error rather than being thrown here.
        ''' </summary>
        Private Sub OnDeleteRoutingPartnerOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing delegate skips the cast and the args allocation when no
            ' handler is attached, in which case the result is simply dropped.
            If (Not (Me.DeleteRoutingPartnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through as received, so a
                ' handler must check Error and Cancelled before reading a result.
                RaiseEvent DeleteRoutingPartnerCompleted(Me, New DeleteRoutingPartnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The SOAP action and the request and response namespaces must match what the service
        ''' expects; with literal, wrapped style the parameter names below become the child element
        ''' names of the request, so renaming a parameter changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteFloors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetSiteFloors(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke finds this method by the name string, so the string and the method name must
            ' stay identical; the call blocks until the response arrives and throws on a SOAP
            ' fault or transport error.
            Dim results() As Object = Me.Invoke("GetSiteFloors", New Object() {sak, site})
            ' The single return value comes back as results(0); if the service sends none, this
            ' returns Nothing rather than an empty DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Same as the full overload with no user state.
        ''' </summary>
        Public Overloads Sub GetSiteFloorsAsync(ByVal sak As String, ByVal site As String)
            Me.GetSiteFloorsAsync(sak, site, Nothing)
        End Sub

        Public Overloads Sub GetSiteFloorsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Without this first-call setup, InvokeAsync would get a Nothing callback and the
            ' Completed event would never be raised.
            If (Me.GetSiteFloorsOperationCompleted Is Nothing) Then
                Me.GetSiteFloorsOperationCompleted = AddressOf Me.OnGetSiteFloorsOperationCompleted
            End If
            ' Both values are sent in signature order: sak first, then site.
            Me.InvokeAsync("GetSiteFloors", New Object() {sak, site}, Me.GetSiteFloorsOperationCompleted, userState)
        End Sub

        Private Sub OnGetSiteFloorsOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to GetSiteFloorsCompleted, the returned DataSet is discarded
            ' here.
            If (Not (Me.GetSiteFloorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteFloorsCompleted(Me, New GetSiteFloorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same binding as the other operations; only the action name differs, and it must equal
        ''' the string passed to Invoke.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsTimeClockEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsTimeClockEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Blocks the calling thread for the whole round trip, so UI code may prefer the Async
            ' overloads.
            Dim results() As Object = Me.Invoke("IsTimeClockEnabled", New Object() {sak, site})
            ' A Nothing result converts to False under CType, so a missing return value reads the
            ' same as a disabled setting.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub IsTimeClockEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsTimeClockEnabledAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' Reusing the stored delegate keeps every call of this operation routed to
        ''' OnIsTimeClockEnabledOperationCompleted.
        ''' </summary>
        Public Overloads Sub IsTimeClockEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IsTimeClockEnabledOperationCompleted Is Nothing) Then
                Me.IsTimeClockEnabledOperationCompleted = AddressOf Me.OnIsTimeClockEnabledOperationCompleted
            End If
            Me.InvokeAsync("IsTimeClockEnabled", New Object() {sak, site}, Me.IsTimeClockEnabledOperationCompleted, userState)
        End Sub

        Private Sub OnIsTimeClockEnabledOperationCompleted(ByVal arg As Object)
            ' With no subscriber to IsTimeClockEnabledCompleted, the Boolean result is never
            ' surfaced.
            If (Not (Me.IsTimeClockEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsTimeClockEnabledCompleted(Me, New IsTimeClockEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Wrapped literal style: the request element carries sak and site as children named
        ''' exactly as the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IncludeFeedbackLink", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IncludeFeedbackLink(ByVal sak As String, ByVal site As String) As Boolean
            Dim results() As Object = Me.Invoke("IncludeFeedbackLink", New Object() {sak, site})
            ' As with the other flags, an absent value casts to False, so the caller cannot tell
            ' "not sent" from False.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub IncludeFeedbackLinkAsync(ByVal sak As String, ByVal site As String)
            Me.IncludeFeedbackLinkAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' userState is passed through to InvokeAsync untouched and comes back in the event args.
        ''' </summary>
        Public Overloads Sub IncludeFeedbackLinkAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IncludeFeedbackLinkOperationCompleted Is Nothing) Then
                Me.IncludeFeedbackLinkOperationCompleted = AddressOf Me.OnIncludeFeedbackLinkOperationCompleted
            End If
            Me.InvokeAsync("IncludeFeedbackLink", New Object() {sak, site}, Me.IncludeFeedbackLinkOperationCompleted, userState)
        End Sub

        Private Sub OnIncludeFeedbackLinkOperationCompleted(ByVal arg As Object)
            ' The event is raised only after this check, so handlers added after the request ends
            ' miss this result.
            If (Not (Me.IncludeFeedbackLinkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IncludeFeedbackLinkCompleted(Me, New IncludeFeedbackLinkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The action string and the Invoke name below must both change if the operation is
        ''' renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsJobLockingEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsJobLockingEnabled(ByVal sak As String, ByVal site As String) As Boolean
            Dim results() As Object = Me.Invoke("IsJobLockingEnabled", New Object() {sak, site})
            ' Returns False both when the service answers False and when it sends no value.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub IsJobLockingEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsJobLockingEnabledAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' Callback setup is per instance; a new proxy object builds its own delegate on its first
        ''' async call.
        ''' </summary>
        Public Overloads Sub IsJobLockingEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IsJobLockingEnabledOperationCompleted Is Nothing) Then
                Me.IsJobLockingEnabledOperationCompleted = AddressOf Me.OnIsJobLockingEnabledOperationCompleted
            End If
            Me.InvokeAsync("IsJobLockingEnabled", New Object() {sak, site}, Me.IsJobLockingEnabledOperationCompleted, userState)
        End Sub

        Private Sub OnIsJobLockingEnabledOperationCompleted(ByVal arg As Object)
            ' An error from the request reaches handlers through the args' Error, not as an
            ' exception from this method.
            If (Not (Me.IsJobLockingEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsJobLockingEnabledCompleted(Me, New IsJobLockingEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' The only String-returning operation here; the text is returned as received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRouteLimitedMessage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetRouteLimitedMessage(ByVal sak As String, ByVal site As String) As String
            Dim results() As Object = Me.Invoke("GetRouteLimitedMessage", New Object() {sak, site})
            ' A missing value gives Nothing rather than an empty string, so callers should allow
            ' for Nothing before using the text.
            Return CType(results(0), String)
        End Function

        Public Overloads Sub GetRouteLimitedMessageAsync(ByVal sak As String, ByVal site As String)
            Me.GetRouteLimitedMessageAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' Follows the same lazy-callback pattern as the other async operations.
        ''' </summary>
        Public Overloads Sub GetRouteLimitedMessageAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetRouteLimitedMessageOperationCompleted Is Nothing) Then
                Me.GetRouteLimitedMessageOperationCompleted = AddressOf Me.OnGetRouteLimitedMessageOperationCompleted
            End If
            Me.InvokeAsync("GetRouteLimitedMessage", New Object() {sak, site}, Me.GetRouteLimitedMessageOperationCompleted, userState)
        End Sub

        Private Sub OnGetRouteLimitedMessageOperationCompleted(ByVal arg As Object)
            ' Skips building GetRouteLimitedMessageCompletedEventArgs when there is no handler.
            If (Not (Me.GetRouteLimitedMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRouteLimitedMessageCompleted(Me, New GetRouteLimitedMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' st is a Date and is serialized as an XML date-time, so its Kind (local, UTC or
        ''' unspecified) decides whether and how a time zone offset is written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTimeClockEntriesByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetTimeClockEntriesByStaffID(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date) As System.Data.DataSet
            ' Four values in signature order; moving pnlguid and st would misplace values in the
            ' request.
            Dim results() As Object = Me.Invoke("GetTimeClockEntriesByStaffID", New Object() {sak, site, pnlguid, st})
            Return CType(results(0), System.Data.DataSet)
        End Function

        ''' <summary>
        ''' Forwards all four query values and Nothing as user state.
        ''' </summary>
        Public Overloads Sub GetTimeClockEntriesByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date)
            Me.GetTimeClockEntriesByStaffIDAsync(sak, site, pnlguid, st, Nothing)
        End Sub

        Public Overloads Sub GetTimeClockEntriesByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal pnlguid As String, ByVal st As Date, ByVal userState As Object)
            If (Me.GetTimeClockEntriesByStaffIDOperationCompleted Is Nothing) Then
                Me.GetTimeClockEntriesByStaffIDOperationCompleted = AddressOf Me.OnGetTimeClockEntriesByStaffIDOperationCompleted
            End If
            ' The same four values are sent as in the blocking call, so both paths build identical
            ' requests.
            Me.InvokeAsync("GetTimeClockEntriesByStaffID", New Object() {sak, site, pnlguid, st}, Me.GetTimeClockEntriesByStaffIDOperationCompleted, userState)
        End Sub

        Private Sub OnGetTimeClockEntriesByStaffIDOperationCompleted(ByVal arg As Object)
            ' The DataSet result is reachable only through the event args when a handler is
            ' attached.
            If (Not (Me.GetTimeClockEntriesByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTimeClockEntriesByStaffIDCompleted(Me, New GetTimeClockEntriesByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Parameter names are the element names on the wire, so the capitalized Site here is sent
        ''' differently from the lower-case site in other operations and must stay as written. dtSt
        ''' goes out as an XML date-time, while dtEt is a String and is sent as plain text in
        ''' whatever format the caller builds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AppendTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Twelve values in exact signature order; Hours is a Decimal, so it is written as an
            ' XML decimal rather than as text.
            Dim results() As Object = Me.Invoke("AppendTimeClockEntries", New Object() {sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url})
            ' A missing return value converts to False, the same as a reported failure.
            Return CType(results(0), Boolean)
        End Function

        ''' <summary>
        ''' Convenience overload that passes all twelve values and Nothing as user state.
        ''' </summary>
        Public Overloads Sub AppendTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String)
            Me.AppendTimeClockEntriesAsync(sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url, Nothing)
        End Sub

        Public Overloads Sub AppendTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As String, ByVal PNLGUID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.AppendTimeClockEntriesOperationCompleted = AddressOf Me.OnAppendTimeClockEntriesOperationCompleted
            End If
            ' Same twelve-value array as the blocking call, so both paths build the same request.
            Me.InvokeAsync("AppendTimeClockEntries", New Object() {sak, Site, PNLID, PNLGUID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url}, Me.AppendTimeClockEntriesOperationCompleted, userState)
        End Sub

        Private Sub OnAppendTimeClockEntriesOperationCompleted(ByVal arg As Object)
            ' The Boolean outcome is visible only to subscribers of
            ' AppendTimeClockEntriesCompleted.
            If (Not (Me.AppendTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendTimeClockEntriesCompleted(Me, New AppendTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Takes the same values as AppendTimeClockEntries except that RGUID replaces PNLGUID and
        ''' sits third, before PNLID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Because the third slot holds RGUID here, reusing Append's argument order would shift
            ' each value into the wrong element.
            Dim results() As Object = Me.Invoke("UpdateTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url})
            ' As with the other Boolean calls, no value comes back as False.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub UpdateTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String)
            Me.UpdateTimeClockEntriesAsync(sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url, Nothing)
        End Sub

        ''' <summary>
        ''' The last value before userState is url, matching the blocking signature one for one.
        ''' </summary>
        Public Overloads Sub UpdateTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal LevelGUID As String, ByVal TCIGUID As String, ByVal Comments As String, ByVal Hours As Decimal, ByVal dtSt As Date, ByVal dtEt As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.UpdateTimeClockEntriesOperationCompleted = AddressOf Me.OnUpdateTimeClockEntriesOperationCompleted
            End If
            Me.InvokeAsync("UpdateTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, LevelGUID, TCIGUID, Comments, Hours, dtSt, dtEt, usr, url}, Me.UpdateTimeClockEntriesOperationCompleted, userState)
        End Sub

        Private Sub OnUpdateTimeClockEntriesOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the result of the update is lost after the request ends.
            If (Not (Me.UpdateTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateTimeClockEntriesCompleted(Me, New UpdateTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Sends six values: sak, Site, RGUID, PNLID, usr and url, with the same capitalized Site
        ''' element name as Append and Update.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteTimeClockEntries", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeleteTimeClockEntries(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String) As Boolean
            Dim results() As Object = Me.Invoke("DeleteTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, usr, url})
            ' False is returned both for a reported False and for an absent value.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub DeleteTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteTimeClockEntriesAsync(sak, Site, RGUID, PNLID, usr, url, Nothing)
        End Sub

        ''' <summary>
        ''' On first use this stores the delegate; later deletions reuse it.
        ''' </summary>
        Public Overloads Sub DeleteTimeClockEntriesAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteTimeClockEntriesOperationCompleted Is Nothing) Then
                Me.DeleteTimeClockEntriesOperationCompleted = AddressOf Me.OnDeleteTimeClockEntriesOperationCompleted
            End If
            Me.InvokeAsync("DeleteTimeClockEntries", New Object() {sak, Site, RGUID, PNLID, usr, url}, Me.DeleteTimeClockEntriesOperationCompleted, userState)
        End Sub

        Private Sub OnDeleteTimeClockEntriesOperationCompleted(ByVal arg As Object)
            ' Faults and cancellations reach handlers through the args object, not as exceptions.
            If (Not (Me.DeleteTimeClockEntriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteTimeClockEntriesCompleted(Me, New DeleteTimeClockEntriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Unlike the other operations this sends uid and filter after sak instead of a site value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelBySearch", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetPersonnelBySearch(ByVal sak As String, ByVal uid As String, ByVal filter As String) As System.Data.DataSet
            ' The three values go in signature order; filter is passed as given.
            Dim results() As Object = Me.Invoke("GetPersonnelBySearch", New Object() {sak, uid, filter})
            ' A Nothing result is returned as Nothing, so callers should check before reading
            ' tables.
            Return CType(results(0), System.Data.DataSet)
        End Function

        Public Overloads Sub GetPersonnelBySearchAsync(ByVal sak As String, ByVal uid As String, ByVal filter As String)
            Me.GetPersonnelBySearchAsync(sak, uid, filter, Nothing)
        End Sub

        ''' <summary>
        ''' The userState token comes back unchanged in GetPersonnelBySearchCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub GetPersonnelBySearchAsync(ByVal sak As String, ByVal uid As String, ByVal filter As String, ByVal userState As Object)
            If (Me.GetPersonnelBySearchOperationCompleted Is Nothing) Then
                Me.GetPersonnelBySearchOperationCompleted = AddressOf Me.OnGetPersonnelBySearchOperationCompleted
            End If
            Me.InvokeAsync("GetPersonnelBySearch", New Object() {sak, uid, filter}, Me.GetPersonnelBySearchOperationCompleted, userState)
        End Sub

        Private Sub OnGetPersonnelBySearchOperationCompleted(ByVal arg As Object)
            ' The search result is dropped when no handler is attached.
            If (Not (Me.GetPersonnelBySearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonnelBySearchCompleted(Me, New GetPersonnelBySearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Another per-site flag with the same sak and site request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsAttachmentsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsAttachmentsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            Dim results() As Object = Me.Invoke("IsAttachmentsEnabled", New Object() {sak, site})
            ' Nothing converts to False, so an unanswered flag reads as disabled.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub IsAttachmentsEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsAttachmentsEnabledAsync(sak, site, Nothing)
        End Sub

        Public Overloads Sub IsAttachmentsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Delegate creation happens once per proxy instance.
            If (Me.IsAttachmentsEnabledOperationCompleted Is Nothing) Then
                Me.IsAttachmentsEnabledOperationCompleted = AddressOf Me.OnIsAttachmentsEnabledOperationCompleted
            End If
            Me.InvokeAsync("IsAttachmentsEnabled", New Object() {sak, site}, Me.IsAttachmentsEnabledOperationCompleted, userState)
        End Sub

        Private Sub OnIsAttachmentsEnabledOperationCompleted(ByVal arg As Object)
            ' IsAttachmentsEnabledCompletedEventArgs is built only when someone is listening.
            If (Not (Me.IsAttachmentsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg, System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsAttachmentsEnabledCompleted(Me, New IsAttachmentsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Same binding and request shape as the other per-site flags.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsReservationsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function IsReservationsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            Dim results() As Object = Me.Invoke("IsReservationsEnabled", New Object() {sak, site})
            ' A missing value reads as False, the same as a disabled setting.
            Return CType(results(0), Boolean)
        End Function

        Public Overloads Sub IsReservationsEnabledAsync(ByVal sak As String, ByVal site As String)
            Me.IsReservationsEnabledAsync(sak, site, Nothing)
        End Sub

        ''' <summary>
        ''' Stores OnIsReservationsEnabledOperationCompleted as the callback on first use, like the
        ''' other operations.
        ''' </summary>
        Public Overloads Sub IsReservationsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.IsReservationsEnabledOperationCompleted Is Nothing) Then
                Me.IsReservationsEnabledOperationCompleted = AddressOf Me.OnIsReservationsEnabledOperationCompleted
            End If
            ' Returns at once; the outcome arrives later through the completion callback.
            Me.InvokeAsync("IsReservationsEnabled", New Object() {sak, site}, Me.IsReservationsEnabledOperationCompleted, userState)
        End Sub

    End Class

End Namespace
