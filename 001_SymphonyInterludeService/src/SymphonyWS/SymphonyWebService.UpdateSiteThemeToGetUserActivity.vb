' Client-side SOAP proxy members for a remote web service covering site themes, job and project
' status, unused-field filters, preview images, user settings, user relations, user proxies and
' user activity. Each operation comes as a set: a blocking function that calls Invoke and casts
' the first returned value, two Async overloads that start the same SOAP operation through
' InvokeAsync, and a private callback that turns the InvokeCompletedEventArgs into a typed
' Completed event. The asynchronous path shares per-operation state with the rest of the partial
' class: a lazily created callback delegate field and the event declared for it. The operation
' name string passed to Invoke and InvokeAsync must match the attributed function's name, because
' the base class looks up the SOAP mapping by that name.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateSiteTheme", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateSiteTheme(ByVal sak As String, ByVal site As String, ByVal theme As String, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke writes the five values in exactly this order as children of the wrapped
            ' request element. It then blocks until the response arrives and returns the unwrapped
            ' results, with the return value at index 0. A server fault surfaces here as a
            ' SoapException rather than as a False result, so callers must handle both outcomes.
            Dim results() As Object = Me.Invoke("UpdateSiteTheme", New Object() {sak, site, theme, user, url})
            ' CType from Object goes through the runtime conversion, so a missing value becomes
            ' False rather than an error. A value that cannot be read as Boolean raises an
            ' InvalidCastException.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateSiteThemeAsync(ByVal sak As String, ByVal site As String, ByVal theme As String, ByVal user As String, ByVal url As String)
            ' Passing Nothing as the state means the Completed handler cannot tell this call apart
            ' from other pending UpdateSiteTheme calls. Use the overload below with a distinct
            ' object when several calls may run at once.
            Me.UpdateSiteThemeAsync(sak, site, theme, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateSiteThemeAsync(ByVal sak As String, ByVal site As String, ByVal theme As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and reused
            ' afterwards, so every pending UpdateSiteTheme call on this instance completes through
            ' the same handler.
            If (Me.UpdateSiteThemeOperationCompleted Is Nothing) Then
                Me.UpdateSiteThemeOperationCompleted = AddressOf Me.OnUpdateSiteThemeOperationCompleted
            End If
            ' InvokeAsync returns at once, and the delegate runs later with an
            ' InvokeCompletedEventArgs. userState travels with the request, so handlers and
            ' CancelAsync can refer to this particular call. Server faults and transport errors
            ' are not thrown from here; they arrive in the Error of the completion.
            Me.InvokeAsync("UpdateSiteTheme", New Object() {sak, site, theme, user, url}, Me.UpdateSiteThemeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class hands over the completion as Object, which is why the cast to
        ''' InvokeCompletedEventArgs follows. The Async overload above is the only code that wires
        ''' this handler up.
        ''' </summary>
        Private Sub OnUpdateSiteThemeOperationCompleted(ByVal arg As Object)
            ' UpdateSiteThemeCompletedEvent is the hidden backing delegate of the
            ' UpdateSiteThemeCompleted event, so this test skips building event arguments when
            ' nobody has subscribed. In that case the outcome of the call is simply dropped.
            If (Not (Me.UpdateSiteThemeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set or Cancelled is True, Results may carry no usable return value.
                RaiseEvent UpdateSiteThemeCompleted(Me, New UpdateSiteThemeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPMyJobs", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPMyJobs(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' The Date argument is written as an XML dateTime, so its time-of-day part is sent
            ' along with the calendar date. Callers wanting whole days should pass a midnight
            ' value.
            Dim results() As Object = Me.Invoke("GetStatusJPMyJobs", New Object() {sak, site, completed, staff_id})
            ' The DataSet is rebuilt from the response body. If the response carries no value, the
            ' cast yields Nothing, so check for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPMyJobsAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            ' This convenience overload forwards with a Nothing state. That works for a single
            ' outstanding request but gives handlers no way to match results to calls.
            Me.GetStatusJPMyJobsAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPMyJobsAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            ' The setup is the same lazy pattern as for the other operations: one delegate per
            ' operation, kept in a member field and shared by every later call.
            If (Me.GetStatusJPMyJobsOperationCompleted Is Nothing) Then
                Me.GetStatusJPMyJobsOperationCompleted = AddressOf Me.OnGetStatusJPMyJobsOperationCompleted
            End If
            ' The argument order must mirror the synchronous function's parameters. InvokeAsync
            ' maps the values using the SOAP description built from that attributed function, not
            ' from this method's signature.
            Me.InvokeAsync("GetStatusJPMyJobs", New Object() {sak, site, completed, staff_id}, Me.GetStatusJPMyJobsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStatusJPMyJobsOperationCompleted(ByVal arg As Object)
            ' Without this check, a completion with no subscribers would still allocate event
            ' arguments; RaiseEvent alone would already do nothing in that case.
            If (Not (Me.GetStatusJPMyJobsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion callback is posted through the synchronization context that was
                ' current when InvokeAsync started, so a handler subscribed from a UI thread runs
                ' on that thread.
                RaiseEvent GetStatusJPMyJobsCompleted(Me, New GetStatusJPMyJobsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPMyProjects", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPMyProjects(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' This call has the same parameter shape as GetStatusJPMyJobs but a different
            ' operation name. When copying one call to make another, change the string both here
            ' and in the async overload, or the request is sent as the other operation.
            Dim results() As Object = Me.Invoke("GetStatusJPMyProjects", New Object() {sak, site, completed, staff_id})
            ' On an empty response the cast leaves Nothing, as in the jobs variant; a non-DataSet
            ' value would raise an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPMyProjectsAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            ' The state is Nothing here, so UserState in the completion event is Nothing for calls
            ' started this way.
            Me.GetStatusJPMyProjectsAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPMyProjectsAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            ' The delegate is created once and reused; concurrent calls do not each allocate a
            ' handler.
            If (Me.GetStatusJPMyProjectsOperationCompleted Is Nothing) Then
                Me.GetStatusJPMyProjectsOperationCompleted = AddressOf Me.OnGetStatusJPMyProjectsOperationCompleted
            End If
            ' The values are sent as sak, site, completed, staff_id, matching the positional order
            ' of the synchronous function.
            Me.InvokeAsync("GetStatusJPMyProjects", New Object() {sak, site, completed, staff_id}, Me.GetStatusJPMyProjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStatusJPMyProjectsOperationCompleted(ByVal arg As Object)
            ' The handler is skipped when GetStatusJPMyProjectsCompleted has no subscribers, which
            ' silently discards the returned DataSet.
            If (Not (Me.GetStatusJPMyProjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the raw result array, and consumers read the
                ' DataSet from there once Error and Cancelled show success.
                RaiseEvent GetStatusJPMyProjectsCompleted(Me, New GetStatusJPMyProjectsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobUnusedFieldsFilter", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobUnusedFieldsFilter(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal filter As String, ByVal dtype As String) As System.Data.DataSet
            ' filter and dtype go out as plain strings with no client-side checking, so any
            ' validation happens on the server side.
            Dim results() As Object = Me.Invoke("GetJobUnusedFieldsFilter", New Object() {sak, site, job_type, filter, dtype})
            ' The first result is the operation's return value; further entries would only exist
            ' for out parameters, and this signature declares none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobUnusedFieldsFilterAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal filter As String, ByVal dtype As String)
            ' This overload forwards to the stateful one with Nothing, keeping a single code path
            ' for the asynchronous start.
            Me.GetJobUnusedFieldsFilterAsync(sak, site, job_type, filter, dtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobUnusedFieldsFilterAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal filter As String, ByVal dtype As String, ByVal userState As Object)
            If (Me.GetJobUnusedFieldsFilterOperationCompleted Is Nothing) Then
                ' The handler is set up lazily here, so it only exists once someone has made an
                ' asynchronous call.
                Me.GetJobUnusedFieldsFilterOperationCompleted = AddressOf Me.OnGetJobUnusedFieldsFilterOperationCompleted
            End If
            ' The positional order is sak, site, job_type, filter, dtype; reordering the array
            ' without changing the function would send values under the wrong element names.
            Me.InvokeAsync("GetJobUnusedFieldsFilter", New Object() {sak, site, job_type, filter, dtype}, Me.GetJobUnusedFieldsFilterOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobUnusedFieldsFilterOperationCompleted(ByVal arg As Object)
            ' The nil check on the backing delegate avoids building event arguments for an
            ' unobserved completion.
            If (Not (Me.GetJobUnusedFieldsFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is True only when CancelAsync was called with this call's userState
                ' before it finished.
                RaiseEvent GetJobUnusedFieldsFilterCompleted(Me, New GetJobUnusedFieldsFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectUnusedFieldsFilter", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectUnusedFieldsFilter(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal filter As String, ByVal dtype As String) As System.Data.DataSet
            ' This mirrors GetJobUnusedFieldsFilter with project_code in place of job_type; the
            ' element names on the wire come from the parameter names of this function.
            Dim results() As Object = Me.Invoke("GetSiteProjectUnusedFieldsFilter", New Object() {sak, site, project_code, filter, dtype})
            ' If the cast fails, an exception is raised here instead of Nothing being returned,
            ' which surfaces a contract mismatch with the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectUnusedFieldsFilterAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal filter As String, ByVal dtype As String)
            ' The forwarding overload passes Nothing as the state.
            Me.GetSiteProjectUnusedFieldsFilterAsync(sak, site, project_code, filter, dtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectUnusedFieldsFilterAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal filter As String, ByVal dtype As String, ByVal userState As Object)
            If (Me.GetSiteProjectUnusedFieldsFilterOperationCompleted Is Nothing) Then
                Me.GetSiteProjectUnusedFieldsFilterOperationCompleted = AddressOf Me.OnGetSiteProjectUnusedFieldsFilterOperationCompleted
            End If
            ' The array must keep the same five values and order as the synchronous call above.
            Me.InvokeAsync("GetSiteProjectUnusedFieldsFilter", New Object() {sak, site, project_code, filter, dtype}, Me.GetSiteProjectUnusedFieldsFilterOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteProjectUnusedFieldsFilterOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteProjectUnusedFieldsFilterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised only when a subscriber exists; the Error property carries
                ' any fault or transport exception.
                RaiseEvent GetSiteProjectUnusedFieldsFilterCompleted(Me, New GetSiteProjectUnusedFieldsFilterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPreviewImageByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviewImageByID(ByVal sak As String, ByVal rguid As String) As System.Data.DataSet
            ' Only sak and rguid are sent; rguid is passed as a string, so its format is not
            ' checked before sending.
            Dim results() As Object = Me.Invoke("GetPreviewImageByID", New Object() {sak, rguid})
            ' The preview arrives inside a DataSet rather than as raw bytes, and callers extract
            ' it from the returned tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviewImageByIDAsync(ByVal sak As String, ByVal rguid As String)
            ' This convenience overload forwards with no state object.
            Me.GetPreviewImageByIDAsync(sak, rguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviewImageByIDAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            If (Me.GetPreviewImageByIDOperationCompleted Is Nothing) Then
                Me.GetPreviewImageByIDOperationCompleted = AddressOf Me.OnGetPreviewImageByIDOperationCompleted
            End If
            ' With the two-value array, the request shape matches GetPreviewImageByID exactly.
            Me.InvokeAsync("GetPreviewImageByID", New Object() {sak, rguid}, Me.GetPreviewImageByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviewImageByIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreviewImageByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied through into the typed
                ' arguments.
                RaiseEvent GetPreviewImageByIDCompleted(Me, New GetPreviewImageByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPreviewImage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPreviewImage(ByVal sak As String) As System.Data.DataSet
            ' This is the only operation in the set that sends a single value, sak, with no site
            ' or user context.
            Dim results() As Object = Me.Invoke("GetPreviewImage", New Object() {sak})
            ' A missing result leaves Nothing, so guard before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPreviewImageAsync(ByVal sak As String)
            Me.GetPreviewImageAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPreviewImageAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetPreviewImageOperationCompleted Is Nothing) Then
                Me.GetPreviewImageOperationCompleted = AddressOf Me.OnGetPreviewImageOperationCompleted
            End If
            ' Multiple outstanding GetPreviewImage calls all complete through the same cached
            ' delegate.
            Me.InvokeAsync("GetPreviewImage", New Object() {sak}, Me.GetPreviewImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPreviewImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPreviewImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler raises GetPreviewImageCompleted only for subscribed listeners.
                RaiseEvent GetPreviewImageCompleted(Me, New GetPreviewImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserSetting", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSetting(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal settingName As String) As System.Data.DataSet
            ' settingName selects the setting for the given site and user; all four strings are
            ' sent as they are.
            Dim results() As Object = Me.Invoke("GetUserSetting", New Object() {sak, site, user, settingName})
            ' The setting comes back as a DataSet, so an absent setting is shown by the server's
            ' table contents or by Nothing, not by an exception here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserSettingAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal settingName As String)
            Me.GetUserSettingAsync(sak, site, user, settingName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserSettingAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal settingName As String, ByVal userState As Object)
            If (Me.GetUserSettingOperationCompleted Is Nothing) Then
                Me.GetUserSettingOperationCompleted = AddressOf Me.OnGetUserSettingOperationCompleted
            End If
            ' The order sak, site, user, settingName must stay aligned with GetUserSetting's
            ' parameters.
            Me.InvokeAsync("GetUserSetting", New Object() {sak, site, user, settingName}, Me.GetUserSettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserSettingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserSettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSettingCompleted(Me, New GetUserSettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateUserSetting", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateUserSetting(ByVal sak As String, ByVal settingSite As String, ByVal settingUser As String, ByVal settingName As String, ByVal settingValue As String, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' The values carry two separate site and user pairs: settingSite and settingUser name
            ' whose setting is written, while site and user come later next to url. Swapping the
            ' pairs would update a different record without any client-side error.
            Dim results() As Object = Me.Invoke("UpdateUserSetting", New Object() {sak, settingSite, settingUser, settingName, settingValue, site, user, url})
            ' A missing Boolean result converts to False, which is indistinguishable from a
            ' reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSettingAsync(ByVal sak As String, ByVal settingSite As String, ByVal settingUser As String, ByVal settingName As String, ByVal settingValue As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' This overload passes all eight values through unchanged, plus a Nothing state.
            Me.UpdateUserSettingAsync(sak, settingSite, settingUser, settingName, settingValue, site, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateUserSettingAsync(ByVal sak As String, ByVal settingSite As String, ByVal settingUser As String, ByVal settingName As String, ByVal settingValue As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateUserSettingOperationCompleted Is Nothing) Then
                Me.UpdateUserSettingOperationCompleted = AddressOf Me.OnUpdateUserSettingOperationCompleted
            End If
            ' The eight-value array keeps the synchronous order; InvokeAsync does not check names,
            ' only position.
            Me.InvokeAsync("UpdateUserSetting", New Object() {sak, settingSite, settingUser, settingName, settingValue, site, user, url}, Me.UpdateUserSettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateUserSettingOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateUserSettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the Boolean outcome, which stays unread when no handler is
                ' attached.
                RaiseEvent UpdateUserSettingCompleted(Me, New UpdateUserSettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserRelations", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserRelations(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Only the user is sent, with no site, so the relations returned are not narrowed by
            ' site in this request.
            Dim results() As Object = Me.Invoke("GetUserRelations", New Object() {sak, user})
            ' The DataSet may be Nothing if the response has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserRelationsAsync(ByVal sak As String, ByVal user As String)
            Me.GetUserRelationsAsync(sak, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserRelationsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetUserRelationsOperationCompleted Is Nothing) Then
                Me.GetUserRelationsOperationCompleted = AddressOf Me.OnGetUserRelationsOperationCompleted
            End If
            ' The two values are sent in the synchronous order, sak then user.
            Me.InvokeAsync("GetUserRelations", New Object() {sak, user}, Me.GetUserRelationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserRelationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserRelationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState passed to the start call comes back here so handlers can correlate
                ' the results.
                RaiseEvent GetUserRelationsCompleted(Me, New GetUserRelationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteUserProxy", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteUserProxy(ByVal sak As String, ByVal id As String, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' id identifies the proxy entry to remove; site, user and url are sent alongside it as
            ' separate values.
            Dim results() As Object = Me.Invoke("DeleteUserProxy", New Object() {sak, id, site, user, url})
            ' A False result and an empty result look the same after conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteUserProxyAsync(ByVal sak As String, ByVal id As String, ByVal site As String, ByVal user As String, ByVal url As String)
            Me.DeleteUserProxyAsync(sak, id, site, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteUserProxyAsync(ByVal sak As String, ByVal id As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteUserProxyOperationCompleted Is Nothing) Then
                Me.DeleteUserProxyOperationCompleted = AddressOf Me.OnDeleteUserProxyOperationCompleted
            End If
            ' The order matches DeleteUserProxy: sak, id, site, user, url.
            Me.InvokeAsync("DeleteUserProxy", New Object() {sak, id, site, user, url}, Me.DeleteUserProxyOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteUserProxyOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteUserProxyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event carries the Boolean result, or the error if the delete call failed.
                RaiseEvent DeleteUserProxyCompleted(Me, New DeleteUserProxyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertUserProxy", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertUserProxy(ByVal sak As String, ByVal site As String, ByVal pUser As String, ByVal project As String, ByVal user As String, ByVal url As String) As Boolean
            ' pUser and project describe the proxy being added, while user and url are sent as
            ' separate trailing values; keep the two users distinct.
            Dim results() As Object = Me.Invoke("InsertUserProxy", New Object() {sak, site, pUser, project, user, url})
            ' This uses the same Boolean conversion as the other update calls, so Nothing becomes
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertUserProxyAsync(ByVal sak As String, ByVal site As String, ByVal pUser As String, ByVal project As String, ByVal user As String, ByVal url As String)
            Me.InsertUserProxyAsync(sak, site, pUser, project, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertUserProxyAsync(ByVal sak As String, ByVal site As String, ByVal pUser As String, ByVal project As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.InsertUserProxyOperationCompleted Is Nothing) Then
                Me.InsertUserProxyOperationCompleted = AddressOf Me.OnInsertUserProxyOperationCompleted
            End If
            ' The six values are sent in the synchronous order; inserting a parameter requires
            ' changing the function, both Async overloads and this array together.
            Me.InvokeAsync("InsertUserProxy", New Object() {sak, site, pUser, project, user, url}, Me.InsertUserProxyOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertUserProxyOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertUserProxyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler is raised only when subscribed, and the outcome is otherwise
                ' discarded.
                RaiseEvent InsertUserProxyCompleted(Me, New InsertUserProxyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserActivity", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserActivity(ByVal sak As String, ByVal user As String, ByVal days As Integer) As System.Data.DataSet
            ' days is written as an integer with no range check on this side, so zero or negative
            ' values reach the server unchanged.
            Dim results() As Object = Me.Invoke("GetUserActivity", New Object() {sak, user, days})
            ' The activity rows arrive as a DataSet; Nothing indicates an empty response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUserActivityAsync(ByVal sak As String, ByVal user As String, ByVal days As Integer)
            ' This convenience overload forwards days unchanged with a Nothing state.
            Me.GetUserActivityAsync(sak, user, days, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUserActivityAsync(ByVal sak As String, ByVal user As String, ByVal days As Integer, ByVal userState As Object)
            If (Me.GetUserActivityOperationCompleted Is Nothing) Then
                Me.GetUserActivityOperationCompleted = AddressOf Me.OnGetUserActivityOperationCompleted
            End If
            ' The values are sent as sak, user, days; the Integer stays boxed in the Object array
            ' until serialization.
            Me.InvokeAsync("GetUserActivity", New Object() {sak, user, days}, Me.GetUserActivityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserActivityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the other handlers, this one passes Results, Error, Cancelled and UserState
                ' straight into the typed event arguments.
                RaiseEvent GetUserActivityCompleted(Me, New GetUserActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
