' Client-side wrappers for remote SOAP operations on job tickets, the dispatch queue, job vendors,
' warning messages and customer cost codes, all sharing one proxy instance. Each operation has a
' blocking function that sends its arguments through Invoke and casts the first returned element.
' It also has an asynchronous pair, where the short overload forwards a Nothing userState to the
' full overload. The full overload creates a completion callback on first use, keeps it in a
' per-instance field for later calls, and hands it to InvokeAsync. When the call finishes, that
' callback wraps the framework's InvokeCompletedEventArgs in an operation-specific args object and
' raises the matching Completed event, so a handler must be attached by the time the call
' completes or the outcome, including any error, is dropped.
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
        Public Overloads Sub GetJobCategoryOptionsAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' The callback field starts as Nothing and is filled once, on the first async call.
            ' Every later call on this instance reuses the same delegate instead of building a new
            ' one each time.
            If (Me.GetJobCategoryOptionsOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below to this instance. Completion of any
                ' GetJobCategoryOptions call started through this proxy is routed back to it.
                Me.GetJobCategoryOptionsOperationCompleted = AddressOf Me.OnGetJobCategoryOptionsOperationCompleted
            End If
            ' The argument array is positional. InvokeAsync finds the SOAP metadata by the method
            ' name GetJobCategoryOptions on this proxy and serializes the array against that
            ' method's parameter list, so sak, site and jobtype must stay in that order. userState
            ' is carried through unchanged to the Completed event.
            Me.InvokeAsync("GetJobCategoryOptions", New Object() {sak, site, jobtype}, Me.GetJobCategoryOptionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetJobCategoryOptions call, whether it succeeded, failed or was
        ''' cancelled. In the event-based async pattern it is posted to the synchronization context
        ''' that was current when the call started, for example a UI thread.
        ''' </summary>
        Private Sub OnGetJobCategoryOptionsOperationCompleted(ByVal arg As Object)
            ' GetJobCategoryOptionsCompletedEvent is the delegate field behind the
            ' GetJobCategoryOptionsCompleted event. It is Nothing when no handler is attached, in
            ' which case the result and any error are discarded without notice.
            If (Not (Me.GetJobCategoryOptionsCompletedEvent) Is Nothing) Then
                ' The framework hands the completion data over as Object. The cast relies on it
                ' always being an InvokeCompletedEventArgs for calls started through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed in that order to the typed
                ' args, so the handler sees the server's reply, the failure and the caller's state
                ' in one object.
                RaiseEvent GetJobCategoryOptionsCompleted(Me, New GetJobCategoryOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RecordEmailNotificationAttempt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecordEmailNotificationAttempt(ByVal sak As String, ByVal trans_id As String) As Boolean
            ' Invoke blocks the calling thread until the SOAP response arrives. A SOAP fault or a
            ' transport failure surfaces here as an exception, not as a False return. The array
            ' pairs sak with index 0 and trans_id with index 1, matching this method's parameter
            ' order.
            Dim results() As Object = Me.Invoke("RecordEmailNotificationAttempt", New Object() {sak, trans_id})
            ' With wrapped parameter style the response carries one return value, so results(0) is
            ' it. Under VB rules, CType of Nothing to Boolean gives False, so a missing value is
            ' indistinguishable from a real False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RecordEmailNotificationAttemptAsync(ByVal sak As String, ByVal trans_id As String)
            ' Every call through this overload shares the same Nothing userState. A Completed
            ' handler therefore cannot tell two overlapping RecordEmailNotificationAttempt calls
            ' apart by their state.
            Me.RecordEmailNotificationAttemptAsync(sak, trans_id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RecordEmailNotificationAttemptAsync(ByVal sak As String, ByVal trans_id As String, ByVal userState As Object)
            ' Created once and then shared by every RecordEmailNotificationAttempt call on this
            ' instance.
            If (Me.RecordEmailNotificationAttemptOperationCompleted Is Nothing) Then
                Me.RecordEmailNotificationAttemptOperationCompleted = AddressOf Me.OnRecordEmailNotificationAttemptOperationCompleted
            End If
            ' Keep this array identical in order to the one in the blocking
            ' RecordEmailNotificationAttempt. Both are serialized against that method's signature,
            ' and a mismatch would send sak and trans_id under each other's names.
            Me.InvokeAsync("RecordEmailNotificationAttempt", New Object() {sak, trans_id}, Me.RecordEmailNotificationAttemptOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a RecordEmailNotificationAttempt call completes, and forwards the outcome to
        ''' subscribers only if at least one is attached at that moment.
        ''' </summary>
        Private Sub OnRecordEmailNotificationAttemptOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecordEmailNotificationAttemptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raising the event with Me as sender lets one handler serve several proxy
                ' instances and still know which one finished.
                RaiseEvent RecordEmailNotificationAttemptCompleted(Me, New RecordEmailNotificationAttemptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AcceptJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcceptJobTicket(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String) As DataSet
            ' Both the previous and the edited JobTicket are serialized into the request body,
            ' together with jobno, user and url. Six arguments in total: sak 0, jobno 1, dsOldJob
            ' 2, dsJob 3, user 4, url 5.
            Dim results() As Object = Me.Invoke("AcceptJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url})
            ' The reply is cast to DataSet. CType leaves Nothing as Nothing, so callers must check
            ' for a missing DataSet before reading tables from it.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcceptJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String)
            ' Delegates with a Nothing userState. Use the longer overload when several
            ' AcceptJobTicket calls may overlap and their completions need telling apart.
            Me.AcceptJobTicketAsync(sak, jobno, dsOldJob, dsJob, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcceptJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazy creation keeps a single AcceptJobTicket callback per proxy instance for the
            ' lifetime of the object.
            If (Me.AcceptJobTicketOperationCompleted Is Nothing) Then
                Me.AcceptJobTicketOperationCompleted = AddressOf Me.OnAcceptJobTicketOperationCompleted
            End If
            ' The six-element array must match AcceptJobTicket's parameter order exactly, because
            ' serialization maps each position to the parameter name at the same position in that
            ' method.
            Me.InvokeAsync("AcceptJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url}, Me.AcceptJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcceptJobTicketOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to AcceptJobTicketCompleted before the call finished, the
            ' returned DataSet or error is lost.
            If (Not (Me.AcceptJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw Results array, and the handler reads the
                ' DataSet from it.
                RaiseEvent AcceptJobTicketCompleted(Me, New AcceptJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateJobTicket(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Same positions as AcceptJobTicket, plus tzStandardName appended at index 6. The time
            ' zone name travels as a plain string and is not checked on this side.
            Dim results() As Object = Me.Invoke("UpdateJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url, tzStandardName})
            ' Boolean reply. A missing value converts to False, as with the other Boolean
            ' operations here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all seven arguments in order, adding Nothing as the eighth (userState).
            Me.UpdateJobTicketAsync(sak, jobno, dsOldJob, dsJob, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' One shared UpdateJobTicket callback per instance, created on the first async call.
            If (Me.UpdateJobTicketOperationCompleted Is Nothing) Then
                Me.UpdateJobTicketOperationCompleted = AddressOf Me.OnUpdateJobTicketOperationCompleted
            End If
            ' Seven positional arguments. Adding a parameter to UpdateJobTicket means updating
            ' this array, the blocking call's array and the short overload together.
            Me.InvokeAsync("UpdateJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url, tzStandardName}, Me.UpdateJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateJobTicketOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when UpdateJobTicketCompleted has no handler at completion
            ' time.
            If (Not (Me.UpdateJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateJobTicketCompleted(Me, New UpdateJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobTicket(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As DataSet
            ' Unlike Accept and Update, this call sends no job number or previous ticket, only
            ' dsJob with sak, user, url and tzStandardName. Positions run from sak at 0 to
            ' tzStandardName at 4.
            Dim results() As Object = Me.Invoke("CreateJobTicket", New Object() {sak, dsJob, user, url, tzStandardName})
            ' The DataSet reply can be Nothing after the cast, so callers should check it before
            ' use.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateJobTicketAsync(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Passes Nothing as userState, so overlapping CreateJobTicket completions cannot be
            ' matched to their calls by state.
            Me.CreateJobTicketAsync(sak, dsJob, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateJobTicketAsync(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The CreateJobTicket callback is built once per proxy and then reused.
            If (Me.CreateJobTicketOperationCompleted Is Nothing) Then
                Me.CreateJobTicketOperationCompleted = AddressOf Me.OnCreateJobTicketOperationCompleted
            End If
            ' Must mirror the array in the blocking CreateJobTicket, element for element.
            Me.InvokeAsync("CreateJobTicket", New Object() {sak, dsJob, user, url, tzStandardName}, Me.CreateJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateJobTicketOperationCompleted(ByVal arg As Object)
            ' CreateJobTicketCompletedEvent is Nothing when no handler is attached, and then the
            ' result is discarded.
            If (Not (Me.CreateJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateJobTicketCompleted(Me, New CreateJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsActiveOnAnotherJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsActiveOnAnotherJob(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String) As Boolean
            ' Sends sak, site, staffid, job_no and job_sub_no in that order. job_no and job_sub_no
            ' go as separate strings, not as one combined key.
            Dim results() As Object = Me.Invoke("IsActiveOnAnotherJob", New Object() {sak, site, staffid, job_no, job_sub_no})
            ' Returns False when the reply carries no value, the same as a genuine False from the
            ' server.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsActiveOnAnotherJobAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String)
            ' Short form that forwards with a Nothing userState.
            Me.IsActiveOnAnotherJobAsync(sak, site, staffid, job_no, job_sub_no, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsActiveOnAnotherJobAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal userState As Object)
            ' Shared IsActiveOnAnotherJob callback, created on first use.
            If (Me.IsActiveOnAnotherJobOperationCompleted Is Nothing) Then
                Me.IsActiveOnAnotherJobOperationCompleted = AddressOf Me.OnIsActiveOnAnotherJobOperationCompleted
            End If
            ' The five-element array must stay in step with IsActiveOnAnotherJob's parameter list.
            Me.InvokeAsync("IsActiveOnAnotherJob", New Object() {sak, site, staffid, job_no, job_sub_no}, Me.IsActiveOnAnotherJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsActiveOnAnotherJobOperationCompleted(ByVal arg As Object)
            ' The completion is discarded without a subscriber to IsActiveOnAnotherJobCompleted.
            If (Not (Me.IsActiveOnAnotherJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsActiveOnAnotherJobCompleted(Me, New IsActiveOnAnotherJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Customer_Cost_Codes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Customer_Cost_Codes(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Sixteen positional arguments. Indexes 5 to 10 hold unit_cost_A to unit_cost_F,
            ' taxable is 11, billable is 12, user 13, url 14 and rid 15. Swapping two Decimal
            ' arguments here would still compile but would send each cost under the other's name.
            Dim results() As Object = Me.Invoke("Update_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid})
            ' A missing Boolean reply becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards all sixteen values in order, then Nothing as userState, making seventeen
            ' arguments.
            Me.Update_Customer_Cost_CodesAsync(sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' One Update_Customer_Cost_Codes callback per instance, reused by every later async
            ' call.
            If (Me.Update_Customer_Cost_CodesOperationCompleted Is Nothing) Then
                Me.Update_Customer_Cost_CodesOperationCompleted = AddressOf Me.OnUpdate_Customer_Cost_CodesOperationCompleted
            End If
            ' This array must match the blocking method's array exactly. The six Decimal positions
            ' are the easiest to misorder because they share a type.
            Me.InvokeAsync("Update_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid}, Me.Update_Customer_Cost_CodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_Customer_Cost_CodesOperationCompleted(ByVal arg As Object)
            ' Without a handler on Update_Customer_Cost_CodesCompleted, the result is dropped.
            If (Not (Me.Update_Customer_Cost_CodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_Customer_Cost_CodesCompleted(Me, New Update_Customer_Cost_CodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Customer_Cost_Codes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Customer_Cost_Codes(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Identifies the row by site, code, cost_code and rid, with user and url alongside.
            ' Seven arguments in parameter order.
            Dim results() As Object = Me.Invoke("Delete_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, user, url, rid})
            ' Boolean reply. Nothing converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards with Nothing userState.
            Me.Delete_Customer_Cost_CodesAsync(sak, site, code, cost_code, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Shared Delete_Customer_Cost_Codes callback, built once.
            If (Me.Delete_Customer_Cost_CodesOperationCompleted Is Nothing) Then
                Me.Delete_Customer_Cost_CodesOperationCompleted = AddressOf Me.OnDelete_Customer_Cost_CodesOperationCompleted
            End If
            ' Keep the seven-element order in step with Delete_Customer_Cost_Codes.
            Me.InvokeAsync("Delete_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, user, url, rid}, Me.Delete_Customer_Cost_CodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_Customer_Cost_CodesOperationCompleted(ByVal arg As Object)
            ' No subscriber at completion time means the outcome is lost.
            If (Not (Me.Delete_Customer_Cost_CodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_Customer_Cost_CodesCompleted(Me, New Delete_Customer_Cost_CodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketVendors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketVendors(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As DataSet
            ' Four arguments: sak, site, jobno and tzStandardName, in that order.
            Dim results() As Object = Me.Invoke("GetJobTicketVendors", New Object() {sak, site, jobno, tzStandardName})
            ' The DataSet cast keeps Nothing as Nothing, so callers should check before reading
            ' tables.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketVendorsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Short form with a Nothing userState.
            Me.GetJobTicketVendorsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketVendorsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Shared GetJobTicketVendors callback, created on the first async call.
            If (Me.GetJobTicketVendorsOperationCompleted Is Nothing) Then
                Me.GetJobTicketVendorsOperationCompleted = AddressOf Me.OnGetJobTicketVendorsOperationCompleted
            End If
            ' The array order must follow GetJobTicketVendors' parameters.
            Me.InvokeAsync("GetJobTicketVendors", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketVendorsOperationCompleted(ByVal arg As Object)
            ' The completion is discarded without a GetJobTicketVendorsCompleted handler.
            If (Not (Me.GetJobTicketVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketVendorsCompleted(Me, New GetJobTicketVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetWarningMessage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWarningMessage(ByVal sak As String, ByVal site As String, ByVal code As String) As String
            ' Only sak, site and code are sent. Unlike most reads here, no time zone name is
            ' passed.
            Dim results() As Object = Me.Invoke("GetWarningMessage", New Object() {sak, site, code})
            ' CType of Nothing to String yields Nothing, so callers must handle a missing message
            ' separately from an empty one.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetWarningMessageAsync(ByVal sak As String, ByVal site As String, ByVal code As String)
            ' Forwards with a Nothing userState.
            Me.GetWarningMessageAsync(sak, site, code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetWarningMessageAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal userState As Object)
            ' One GetWarningMessage callback per instance, reused afterwards.
            If (Me.GetWarningMessageOperationCompleted Is Nothing) Then
                Me.GetWarningMessageOperationCompleted = AddressOf Me.OnGetWarningMessageOperationCompleted
            End If
            ' Must mirror the three-element array of the blocking GetWarningMessage.
            Me.InvokeAsync("GetWarningMessage", New Object() {sak, site, code}, Me.GetWarningMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWarningMessageOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the returned message is never delivered.
            If (Not (Me.GetWarningMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWarningMessageCompleted(Me, New GetWarningMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobsInDispatchQueue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobsInDispatchQueue(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As DataSet
            ' Reads the queue for one site. tzStandardName is the third argument, after sak and
            ' site.
            Dim results() As Object = Me.Invoke("GetJobsInDispatchQueue", New Object() {sak, site, tzStandardName})
            ' The DataSet reply may be Nothing after the cast.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' Short form with a Nothing userState.
            Me.GetJobsInDispatchQueueAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobsInDispatchQueueAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Shared GetJobsInDispatchQueue callback, built once.
            If (Me.GetJobsInDispatchQueueOperationCompleted Is Nothing) Then
                Me.GetJobsInDispatchQueueOperationCompleted = AddressOf Me.OnGetJobsInDispatchQueueOperationCompleted
            End If
            ' Keep this three-element array in step with GetJobsInDispatchQueue's parameters.
            Me.InvokeAsync("GetJobsInDispatchQueue", New Object() {sak, site, tzStandardName}, Me.GetJobsInDispatchQueueOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobsInDispatchQueueOperationCompleted(ByVal arg As Object)
            ' The completion is dropped if GetJobsInDispatchQueueCompleted has no handler.
            If (Not (Me.GetJobsInDispatchQueueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobsInDispatchQueueCompleted(Me, New GetJobsInDispatchQueueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketWorkFlow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketWorkFlow(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal staffid As String, ByVal tzStandardName As String) As DataSet
            ' Five positional arguments: sak 0, site 1, jobno 2, staffid 3, tzStandardName 4.
            Dim results() As Object = Me.Invoke("GetJobTicketWorkFlow", New Object() {sak, site, jobno, staffid, tzStandardName})
            ' Returns the reply cast to DataSet, which may be Nothing.
            Return CType(results(0),DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketWorkFlowAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal staffid As String, ByVal tzStandardName As String)
            ' Forwards with a Nothing userState.
            Me.GetJobTicketWorkFlowAsync(sak, site, jobno, staffid, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketWorkFlowAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal staffid As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' One GetJobTicketWorkFlow callback per instance.
            If (Me.GetJobTicketWorkFlowOperationCompleted Is Nothing) Then
                Me.GetJobTicketWorkFlowOperationCompleted = AddressOf Me.OnGetJobTicketWorkFlowOperationCompleted
            End If
            ' The array must match GetJobTicketWorkFlow's parameter order, the same five positions
            ' as the blocking call.
            Me.InvokeAsync("GetJobTicketWorkFlow", New Object() {sak, site, jobno, staffid, tzStandardName}, Me.GetJobTicketWorkFlowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketWorkFlowOperationCompleted(ByVal arg As Object)
            ' Last handler in the set. Like the others, it forwards nothing when no subscriber is
            ' attached at completion time.
            If (Not (Me.GetJobTicketWorkFlowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object carries the raw Results array, the error, the cancelled
                ' flag and userState to the handler.
                RaiseEvent GetJobTicketWorkFlowCompleted(Me, New GetJobTicketWorkFlowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
