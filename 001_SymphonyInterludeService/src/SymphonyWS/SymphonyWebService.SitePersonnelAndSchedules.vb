' Adds SOAP client operations to the web service proxy for site staffing data: status and
' job-panel lookups, personnel levels, skills, time-clock items, personnel lists and staff
' schedules. The operations share one three-part pattern. A blocking function passes its
' arguments, in declared order, to Invoke under the operation's own name and casts the first
' returned value. An Async overload stores a completion delegate in a per-operation field on first
' use and hands the same argument array to InvokeAsync. A private handler then wraps the
' framework's result in operation-specific event args and raises the matching Completed event. The
' delegate fields and events belong to the proxy instance, so every async call of one operation on
' that instance shares them, and userState is what tells concurrent calls apart.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPUsers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPUsers(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' identical to the function's own name. The array order must match the parameter list,
            ' because the wrapped literal style writes the elements in that order. A server fault
            ' surfaces here as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("GetStatusJPUsers", New Object() {sak, site})
            ' The response carries a single value, the DataSet. If the service sent back no value,
            ' CType of Nothing gives Nothing, so callers should check it before touching Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPUsersAsync(ByVal sak As String, ByVal site As String)
            ' A call such as GetStatusJPUsersAsync("k", "s") becomes GetStatusJPUsersAsync("k",
            ' "s", Nothing), so the Completed event's UserState is Nothing and gives no way to
            ' tell overlapping calls apart.
            Me.GetStatusJPUsersAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStatusJPUsersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later async
            ' call of this operation. The Is Nothing test keeps repeat calls from allocating a
            ' fresh delegate.
            If (Me.GetStatusJPUsersOperationCompleted Is Nothing) Then
                Me.GetStatusJPUsersOperationCompleted = AddressOf Me.OnGetStatusJPUsersOperationCompleted
            End If
            ' Returns at once. The result arrives later, when the framework calls
            ' OnGetStatusJPUsersOperationCompleted through the stored delegate.
            Me.InvokeAsync("GetStatusJPUsers", New Object() {sak, site}, Me.GetStatusJPUsersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the framework's untyped callback argument into the strongly typed
        ''' GetStatusJPUsersCompleted event.
        ''' </summary>
        Private Sub OnGetStatusJPUsersOperationCompleted(ByVal arg As Object)
            ' GetStatusJPUsersCompletedEvent is the hidden delegate field that Visual Basic
            ' generates for the event. When no handler is attached, the outcome, including any
            ' error, is discarded without building event args.
            If (Not (Me.GetStatusJPUsersCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync supplying an InvokeCompletedEventArgs as the
                ' callback argument.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Handlers should
                ' check Error and Cancelled before relying on Results.
                RaiseEvent GetStatusJPUsersCompleted(Me, New GetStatusJPUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJobPanelData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJobPanelData(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' The four values go in declared order. If completed was never assigned, it still
            ' sends a value: the default Date, midnight on 1 January of year 1, because a Date
            ' cannot be Nothing.
            Dim results() As Object = Me.Invoke("GetStatusJobPanelData", New Object() {sak, site, completed, staff_id})
            ' Same single-DataSet result as the other lookups. A reply with no value yields
            ' Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStatusJobPanelDataAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            ' Forwards with a Nothing userState, which is fine when only one job-panel request is
            ' outstanding at a time.
            Me.GetStatusJobPanelDataAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStatusJobPanelDataAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            ' Lazily binds the shared completion delegate. It is only ever assigned, never
            ' cleared, so it lives as long as the proxy.
            If (Me.GetStatusJobPanelDataOperationCompleted Is Nothing) Then
                Me.GetStatusJobPanelDataOperationCompleted = AddressOf Me.OnGetStatusJobPanelDataOperationCompleted
            End If
            ' The argument array here must mirror the one in GetStatusJobPanelData. Because it is
            ' typed Object(), the compiler cannot catch a swapped site and staff_id.
            Me.InvokeAsync("GetStatusJobPanelData", New Object() {sak, site, completed, staff_id}, Me.GetStatusJobPanelDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the framework finishes the call, whether it succeeded, failed or was
        ''' cancelled. All three outcomes take this same path.
        ''' </summary>
        Private Sub OnGetStatusJobPanelDataOperationCompleted(ByVal arg As Object)
            ' The test skips the work when nobody subscribed. RaiseEvent would also do nothing in
            ' that case, but the event args would already have been built.
            If (Not (Me.GetStatusJobPanelDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args class turns Results into the job-panel DataSet for subscribers.
                RaiseEvent GetStatusJobPanelDataCompleted(Me, New GetStatusJobPanelDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitePersonnelLevels", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitePersonnelLevels(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends only sak and site, the same shape as GetSitePersonnel and GetSiteTimeclock.
            ' Only the operation name string routes the request.
            Dim results() As Object = Me.Invoke("GetSitePersonnelLevels", New Object() {sak, site})
            ' The first and only slot of results holds the returned DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with Nothing as userState, so completions of overlapping calls reach the
            ' same handler with no way to match them to requests.
            Me.GetSitePersonnelLevelsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Same once-only delegate setup as every other operation. Each operation keeps its own
            ' field, so handlers for different operations never cross.
            If (Me.GetSitePersonnelLevelsOperationCompleted Is Nothing) Then
                Me.GetSitePersonnelLevelsOperationCompleted = AddressOf Me.OnGetSitePersonnelLevelsOperationCompleted
            End If
            ' Queues the request without blocking the caller, and carries userState through to the
            ' Completed event.
            Me.InvokeAsync("GetSitePersonnelLevels", New Object() {sak, site}, Me.GetSitePersonnelLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework callback to GetSitePersonnelLevelsCompleted.
        ''' </summary>
        Private Sub OnGetSitePersonnelLevelsOperationCompleted(ByVal arg As Object)
            ' No subscriber means no work is done, so a failed call can go unnoticed unless a
            ' handler is attached before the call starts.
            If (Not (Me.GetSitePersonnelLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries any exception raised during the call, so it is checked in the
                ' handler rather than caught around the Async method.
                RaiseEvent GetSitePersonnelLevelsCompleted(Me, New GetSitePersonnelLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSitePersonnelLevels", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSitePersonnelLevels(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String) As Boolean
            ' All six values are strings, so nothing stops rguid and description from being passed
            ' in the wrong order. Keep this array and the Async one in the same order as the
            ' parameter list.
            Dim results() As Object = Me.Invoke("DeleteSitePersonnelLevels", New Object() {sak, site, rguid, description, user, page})
            ' CType of Nothing to Boolean gives False, so a reply with no value reads the same as
            ' a False reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String)
            ' The convenience overload forwards with Nothing as userState. It adds no behaviour of
            ' its own.
            Me.DeleteSitePersonnelLevelsAsync(sak, site, rguid, description, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSitePersonnelLevelsAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' Creates the completion delegate on the first async delete and keeps it for the life
            ' of the instance.
            If (Me.DeleteSitePersonnelLevelsOperationCompleted Is Nothing) Then
                Me.DeleteSitePersonnelLevelsOperationCompleted = AddressOf Me.OnDeleteSitePersonnelLevelsOperationCompleted
            End If
            ' The argument array repeats the six values from DeleteSitePersonnelLevels in the same
            ' order.
            Me.InvokeAsync("DeleteSitePersonnelLevels", New Object() {sak, site, rguid, description, user, page}, Me.DeleteSitePersonnelLevelsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteSitePersonnelLevelsCompleted so subscribers can read the Boolean outcome of
        ''' the delete.
        ''' </summary>
        Private Sub OnDeleteSitePersonnelLevelsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of the delete is never reported anywhere.
            If (Not (Me.DeleteSitePersonnelLevelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The caller's userState comes back here and identifies which delete finished when
                ' several are outstanding.
                RaiseEvent DeleteSitePersonnelLevelsCompleted(Me, New DeleteSitePersonnelLevelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteSkills", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteSkills(ByVal sak As String) As System.Data.DataSet
            ' Unlike the other lookups here, this one takes no site argument: sak is the only
            ' value sent.
            Dim results() As Object = Me.Invoke("GetSiteSkills", New Object() {sak})
            ' Casts the sole result to DataSet, which gives Nothing if the reply carried no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteSkillsAsync(ByVal sak As String)
            ' For example, GetSiteSkillsAsync("k") becomes GetSiteSkillsAsync("k", Nothing).
            Me.GetSiteSkillsAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteSkillsAsync(ByVal sak As String, ByVal userState As Object)
            ' Binds the completion delegate once, then reuses it on every later call.
            If (Me.GetSiteSkillsOperationCompleted Is Nothing) Then
                Me.GetSiteSkillsOperationCompleted = AddressOf Me.OnGetSiteSkillsOperationCompleted
            End If
            ' A one-element array, matching the single parameter of GetSiteSkills.
            Me.InvokeAsync("GetSiteSkills", New Object() {sak}, Me.GetSiteSkillsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's callback into GetSiteSkillsCompleted.
        ''' </summary>
        Private Sub OnGetSiteSkillsOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field, which is Nothing until a handler is added.
            If (Not (Me.GetSiteSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes through all four framework outcome fields, so subscribers see errors and
                ' cancellation as well as data.
                RaiseEvent GetSiteSkillsCompleted(Me, New GetSiteSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteTimeClockItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteTimeClockItem(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six string arguments in fixed order. Here timeclockitem sits in the fourth position
            ' that the other delete operations use for description or skill.
            Dim results() As Object = Me.Invoke("DeleteSiteTimeClockItem", New Object() {sak, site, rguid, timeclockitem, user, page})
            ' A missing reply value becomes False through CType, indistinguishable from an
            ' explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteTimeClockItemAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String)
            ' Forwards to the userState overload with Nothing.
            Me.DeleteSiteTimeClockItemAsync(sak, site, rguid, timeclockitem, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteTimeClockItemAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal timeclockitem As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' Stores the completion delegate on first use, so it is created once per proxy.
            If (Me.DeleteSiteTimeClockItemOperationCompleted Is Nothing) Then
                Me.DeleteSiteTimeClockItemOperationCompleted = AddressOf Me.OnDeleteSiteTimeClockItemOperationCompleted
            End If
            ' Must list the same six values, in the same order, as the blocking
            ' DeleteSiteTimeClockItem.
            Me.InvokeAsync("DeleteSiteTimeClockItem", New Object() {sak, site, rguid, timeclockitem, user, page}, Me.DeleteSiteTimeClockItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the outcome of the async time-clock delete through
        ''' DeleteSiteTimeClockItemCompleted.
        ''' </summary>
        Private Sub OnDeleteSiteTimeClockItemOperationCompleted(ByVal arg As Object)
            ' The body is skipped when no handler is subscribed.
            If (Not (Me.DeleteSiteTimeClockItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the Boolean result to handlers, along with Error,
                ' Cancelled and UserState.
                RaiseEvent DeleteSiteTimeClockItemCompleted(Me, New DeleteSiteTimeClockItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteSkill", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteSkill(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String) As Boolean
            ' Same six-string shape as the other deletes, with skill in the fourth slot.
            Dim results() As Object = Me.Invoke("DeleteSiteSkill", New Object() {sak, site, rguid, skill, user, page})
            ' Nothing in the reply gives False after the cast.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteSkillAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String)
            ' Forwards with a Nothing userState.
            Me.DeleteSiteSkillAsync(sak, site, rguid, skill, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteSkillAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal skill As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' Assigned only on the first async DeleteSiteSkill call made through this instance.
            If (Me.DeleteSiteSkillOperationCompleted Is Nothing) Then
                Me.DeleteSiteSkillOperationCompleted = AddressOf Me.OnDeleteSiteSkillOperationCompleted
            End If
            ' Passes the six values in declared order together with the shared completion
            ' delegate.
            Me.InvokeAsync("DeleteSiteSkill", New Object() {sak, site, rguid, skill, user, page}, Me.DeleteSiteSkillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the framework callback to DeleteSiteSkillCompleted.
        ''' </summary>
        Private Sub OnDeleteSiteSkillOperationCompleted(ByVal arg As Object)
            ' The test avoids the cast and the args allocation when there are no handlers.
            If (Not (Me.DeleteSiteSkillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the delete result from these args after checking Error.
                RaiseEvent DeleteSiteSkillCompleted(Me, New DeleteSiteSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteTimeclock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteTimeclock(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site and expects a single DataSet back.
            Dim results() As Object = Me.Invoke("GetSiteTimeclock", New Object() {sak, site})
            ' Gives Nothing instead of an empty DataSet when the reply has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteTimeclockAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with Nothing, so the completion carries no caller state.
            Me.GetSiteTimeclockAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteTimeclockAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Builds the completion delegate once per instance.
            If (Me.GetSiteTimeclockOperationCompleted Is Nothing) Then
                Me.GetSiteTimeclockOperationCompleted = AddressOf Me.OnGetSiteTimeclockOperationCompleted
            End If
            ' The framework later calls OnGetSiteTimeclockOperationCompleted with the outcome.
            Me.InvokeAsync("GetSiteTimeclock", New Object() {sak, site}, Me.GetSiteTimeclockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped callback argument into GetSiteTimeclockCompleted.
        ''' </summary>
        Private Sub OnGetSiteTimeclockOperationCompleted(ByVal arg As Object)
            ' Returns without raising anything when no handler is attached.
            If (Not (Me.GetSiteTimeclockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw Results array so handlers get a typed DataSet.
                RaiseEvent GetSiteTimeclockCompleted(Me, New GetSiteTimeclockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteTimeClockItemsByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteTimeClockItemsByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String) As System.Data.DataSet
            ' Three strings in order: sak, site, staffid. Swapping site and staffid would still
            ' compile and send wrong values.
            Dim results() As Object = Me.Invoke("GetSiteTimeClockItemsByStaffID", New Object() {sak, site, staffid})
            ' Casts the first result slot to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteTimeClockItemsByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String)
            ' Forwards with Nothing as userState.
            Me.GetSiteTimeClockItemsByStaffIDAsync(sak, site, staffid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteTimeClockItemsByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal userState As Object)
            ' Creates the completion delegate lazily. Each operation has its own field, so
            ' completions never reach another operation's handler.
            If (Me.GetSiteTimeClockItemsByStaffIDOperationCompleted Is Nothing) Then
                Me.GetSiteTimeClockItemsByStaffIDOperationCompleted = AddressOf Me.OnGetSiteTimeClockItemsByStaffIDOperationCompleted
            End If
            ' Uses the same three-value order as the blocking call.
            Me.InvokeAsync("GetSiteTimeClockItemsByStaffID", New Object() {sak, site, staffid}, Me.GetSiteTimeClockItemsByStaffIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSiteTimeClockItemsByStaffIDCompleted once the call ends.
        ''' </summary>
        Private Sub OnGetSiteTimeClockItemsByStaffIDOperationCompleted(ByVal arg As Object)
            ' Only fires when at least one handler is subscribed.
            If (Not (Me.GetSiteTimeClockItemsByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState travel alongside Results.
                RaiseEvent GetSiteTimeClockItemsByStaffIDCompleted(Me, New GetSiteTimeClockItemsByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitePersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitePersonnel(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Same two-argument shape as GetSitePersonnelLevels. Only the name string picks a
            ' different server operation.
            Dim results() As Object = Me.Invoke("GetSitePersonnel", New Object() {sak, site})
            ' Yields Nothing when no DataSet comes back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSitePersonnelAsync(ByVal sak As String, ByVal site As String)
            ' A Nothing userState means handlers cannot tell concurrent personnel requests apart.
            Me.GetSitePersonnelAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSitePersonnelAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate field is set once and reused on every later call.
            If (Me.GetSitePersonnelOperationCompleted Is Nothing) Then
                Me.GetSitePersonnelOperationCompleted = AddressOf Me.OnGetSitePersonnelOperationCompleted
            End If
            ' Returns without waiting; completion comes through the stored delegate.
            Me.InvokeAsync("GetSitePersonnel", New Object() {sak, site}, Me.GetSitePersonnelOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the callback into GetSitePersonnelCompleted.
        ''' </summary>
        Private Sub OnGetSitePersonnelOperationCompleted(ByVal arg As Object)
            ' A missing subscriber drops the result silently.
            If (Not (Me.GetSitePersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the personnel DataSet through these typed args.
                RaiseEvent GetSitePersonnelCompleted(Me, New GetSitePersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStaffScheduleByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffScheduleByStaffID(ByVal sak As String, ByVal staffId As String, ByVal site As String, ByVal sDateTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Note the order: staffId comes before site here, the reverse of
            ' GetSiteTimeClockItemsByStaffID. The sDateTime and tzStandardName values are sent as
            ' given, with no conversion on this side.
            Dim results() As Object = Me.Invoke("GetStaffScheduleByStaffID", New Object() {sak, staffId, site, sDateTime, tzStandardName})
            ' Returns the schedule DataSet, or Nothing if the reply had no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStaffScheduleByStaffIDAsync(ByVal sak As String, ByVal staffId As String, ByVal site As String, ByVal sDateTime As Date, ByVal tzStandardName As String)
            ' Forwards the five values with Nothing as userState.
            Me.GetStaffScheduleByStaffIDAsync(sak, staffId, site, sDateTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStaffScheduleByStaffIDAsync(ByVal sak As String, ByVal staffId As String, ByVal site As String, ByVal sDateTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Binds the completion delegate once per instance.
            If (Me.GetStaffScheduleByStaffIDOperationCompleted Is Nothing) Then
                Me.GetStaffScheduleByStaffIDOperationCompleted = AddressOf Me.OnGetStaffScheduleByStaffIDOperationCompleted
            End If
            ' The five values must keep the same staffId-before-site order as
            ' GetStaffScheduleByStaffID.
            Me.InvokeAsync("GetStaffScheduleByStaffID", New Object() {sak, staffId, site, sDateTime, tzStandardName}, Me.GetStaffScheduleByStaffIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetStaffScheduleByStaffIDCompleted when the async call finishes.
        ''' </summary>
        Private Sub OnGetStaffScheduleByStaffIDOperationCompleted(ByVal arg As Object)
            ' The body is skipped when no handler is subscribed.
            If (Not (Me.GetStaffScheduleByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four outcome fields go to subscribers unchanged.
                RaiseEvent GetStaffScheduleByStaffIDCompleted(Me, New GetStaffScheduleByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMySchedule", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMySchedule(ByVal sak As String, ByVal staffId As String, ByVal sDateTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Like GetStaffScheduleByStaffID, but without a site argument: four values in order.
            Dim results() As Object = Me.Invoke("GetMySchedule", New Object() {sak, staffId, sDateTime, tzStandardName})
            ' Casts the single result to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMyScheduleAsync(ByVal sak As String, ByVal staffId As String, ByVal sDateTime As Date, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState.
            Me.GetMyScheduleAsync(sak, staffId, sDateTime, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMyScheduleAsync(ByVal sak As String, ByVal staffId As String, ByVal sDateTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the completion delegate only on the first async call.
            If (Me.GetMyScheduleOperationCompleted Is Nothing) Then
                Me.GetMyScheduleOperationCompleted = AddressOf Me.OnGetMyScheduleOperationCompleted
            End If
            ' Uses the same four-value order as GetMySchedule.
            Me.InvokeAsync("GetMySchedule", New Object() {sak, staffId, sDateTime, tzStandardName}, Me.GetMyScheduleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the callback to GetMyScheduleCompleted.
        ''' </summary>
        Private Sub OnGetMyScheduleOperationCompleted(ByVal arg As Object)
            ' Only raises the event when it has subscribers.
            If (Not (Me.GetMyScheduleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the schedule from these args after checking Error and Cancelled.
                RaiseEvent GetMyScheduleCompleted(Me, New GetMyScheduleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateStaffScheduleDay", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateStaffScheduleDay(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Eleven values of mixed types go into an untyped Object array. Swapping started and
            ' ended, both Date, or any two of the four GUID-like strings, still compiles but sends
            ' the wrong values. recurring is boxed, and its Boolean value is sent as written.
            Dim results() As Object = Me.Invoke("UpdateStaffScheduleDay", New Object() {sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName})
            ' False comes back both from an explicit False reply and from a reply with no value,
            ' because of the CType conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateStaffScheduleDayAsync(ByVal sak As String, ByVal recurring As Boolean, ByVal pnlGuid As String, ByVal spaguid As String, ByVal phrguid As String, ByVal started As Date, ByVal ended As Date, ByVal site As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all eleven values plus a Nothing userState to the overload that also takes
            ' userState.
            Me.UpdateStaffScheduleDayAsync(sak, recurring, pnlGuid, spaguid, phrguid, started, ended, site, user, url, tzStandardName, Nothing)
        End Sub
        
    End Class
    
End Namespace
