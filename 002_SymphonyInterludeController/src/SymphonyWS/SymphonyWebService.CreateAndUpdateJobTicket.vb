' Client-side SOAP calls for recording an email notification attempt, creating and updating job
' tickets, checking a staff member's activity against another job, and updating customer cost
' codes. Each operation has a blocking function that passes its arguments, in signature order, to
' the inherited Invoke and casts the first returned element. Each operation also has Async subs
' that hand the same argument array to InvokeAsync. On the async path, a per-operation callback
' delegate is created on first use and cached in a field. When the call finishes, that callback
' wraps the outcome in an operation-specific event-args object and raises the matching Completed
' event.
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
        ''' The attribute supplies the SOAP action and the request and response namespaces; Invoke
        ''' finds it by reflection using the method name string, so that string must match this
        ''' function's name exactly, and renaming one without the other breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/RecordEmailNotificationAttem"& _ 
            "pt", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecordEmailNotificationAttempt(ByVal sak As String, ByVal trans_id As String) As System.Data.DataSet
            ' The array order must match this signature's parameter order, because the serializer
            ' maps elements to parameters by position; a SOAP fault from the service surfaces here
            ' as an exception, not as a return value.
            Dim results() As Object = Me.Invoke("RecordEmailNotificationAttempt", New Object() {sak, trans_id})
            ' The wrapped response carries one result element, so index 0 is the returned DataSet;
            ' if the service sends none, CType passes Nothing through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With userState left as Nothing, the Completed handler sees Nothing in UserState and
        ''' cannot tell overlapping calls of this operation apart.
        ''' </summary>
        Public Overloads Sub RecordEmailNotificationAttemptAsync(ByVal sak As String, ByVal trans_id As String)
            Me.RecordEmailNotificationAttemptAsync(sak, trans_id, Nothing)
        End Sub
        
        Public Overloads Sub RecordEmailNotificationAttemptAsync(ByVal sak As String, ByVal trans_id As String, ByVal userState As Object)
            ' The delegate is built once and then reused, so every later async call of this
            ' operation routes to the same completion handler.
            If (Me.RecordEmailNotificationAttemptOperationCompleted Is Nothing) Then
                Me.RecordEmailNotificationAttemptOperationCompleted = AddressOf Me.OnRecordEmailNotificationAttemptOperationCompleted
            End If
            ' Returns at once; the result reaches callers only through the
            ' RecordEmailNotificationAttemptCompleted event, via the callback below.
            Me.InvokeAsync("RecordEmailNotificationAttempt", New Object() {sak, trans_id}, Me.RecordEmailNotificationAttemptOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecordEmailNotificationAttemptOperationCompleted(ByVal arg As Object)
            ' RecordEmailNotificationAttemptCompletedEvent is the backing field Visual Basic
            ' creates for the event; it is Nothing while no handler is attached, and in that case
            ' the outcome, including any error, is discarded.
            If (Not (Me.RecordEmailNotificationAttemptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied straight from the framework
                ' arguments, so a handler should check Error and Cancelled before relying on the
                ' result.
                RaiseEvent RecordEmailNotificationAttemptCompleted(Me, New RecordEmailNotificationAttemptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wiring as the operation above; dsOldJob and dsJob are both JobTicket objects and
        ''' are serialized into the request in the order given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateJobTicket(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            Dim results() As Object = Me.Invoke("UpdateJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url, tzStandardName})
            ' If results(0) were Nothing, CType to Boolean would yield False, which cannot be told
            ' apart from a genuine False reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.UpdateJobTicketAsync(sak, jobno, dsOldJob, dsJob, user, url, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub UpdateJobTicketAsync(ByVal sak As String, ByVal jobno As String, ByVal dsOldJob As JobTicket, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.UpdateJobTicketOperationCompleted Is Nothing) Then
                Me.UpdateJobTicketOperationCompleted = AddressOf Me.OnUpdateJobTicketOperationCompleted
            End If
            ' InvokeAsync calls back the UpdateJobTicketOperationCompleted delegate set just
            ' above, so each operation's field and handler must stay paired; pointing it at
            ' another operation's handler would raise the wrong event.
            Me.InvokeAsync("UpdateJobTicket", New Object() {sak, jobno, dsOldJob, dsJob, user, url, tzStandardName}, Me.UpdateJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateJobTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' For example, an async update that the service answers with True reaches
                ' subscribers as UpdateJobTicketCompletedEventArgs built from a one-element
                ' Results array holding that True.
                RaiseEvent UpdateJobTicketCompleted(Me, New UpdateJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike UpdateJobTicket, which returns only a Boolean, this call returns a DataSet; no
        ''' job number is sent, only the ticket object with the user, url and time zone name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobTicket(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("CreateJobTicket", New Object() {sak, dsJob, user, url, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub CreateJobTicketAsync(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            Me.CreateJobTicketAsync(sak, dsJob, user, url, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub CreateJobTicketAsync(ByVal sak As String, ByVal dsJob As JobTicket, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.CreateJobTicketOperationCompleted Is Nothing) Then
                Me.CreateJobTicketOperationCompleted = AddressOf Me.OnCreateJobTicketOperationCompleted
            End If
            ' The five service arguments go in the array; userState travels separately through
            ' InvokeAsync and comes back in the completion event's arguments.
            Me.InvokeAsync("CreateJobTicket", New Object() {sak, dsJob, user, url, tzStandardName}, Me.CreateJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateJobTicketOperationCompleted(ByVal arg As Object)
            ' As with the other operations, no subscriber means the result is dropped without
            ' notice.
            If (Not (Me.CreateJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateJobTicketCompleted(Me, New CreateJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsActiveOnAnotherJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsActiveOnAnotherJob(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String) As Boolean
            ' Site, staff id and the job_no and job_sub_no pair are sent positionally, so swapping
            ' the two job strings in a call would still compile but send the wrong values.
            Dim results() As Object = Me.Invoke("IsActiveOnAnotherJob", New Object() {sak, site, staffid, job_no, job_sub_no})
            ' A missing result converts to False here, the same as in UpdateJobTicket.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsActiveOnAnotherJobAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String)
            Me.IsActiveOnAnotherJobAsync(sak, site, staffid, job_no, job_sub_no, Nothing)
        End Sub
        
        Public Overloads Sub IsActiveOnAnotherJobAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal userState As Object)
            If (Me.IsActiveOnAnotherJobOperationCompleted Is Nothing) Then
                Me.IsActiveOnAnotherJobOperationCompleted = AddressOf Me.OnIsActiveOnAnotherJobOperationCompleted
            End If
            ' Shares the lazily created callback from the check above; repeated async calls reuse
            ' one delegate.
            Me.InvokeAsync("IsActiveOnAnotherJob", New Object() {sak, site, staffid, job_no, job_sub_no}, Me.IsActiveOnAnotherJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsActiveOnAnotherJobOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsActiveOnAnotherJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsActiveOnAnotherJobCompleted(Me, New IsActiveOnAnotherJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sixteen parameters, including six Decimal unit costs lettered A through F and two
        ''' Boolean flags, go to the service as one positional array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Customer_Cost_Codes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Customer_Cost_Codes(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Decimal, Boolean and Integer values are boxed into the Object array, and their order
            ' must track the signature exactly, since all six costs share one type and a misplaced
            ' one would not be caught.
            Dim results() As Object = Me.Invoke("Update_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid})
            ' The Boolean reply is unboxed from results(0); a Nothing result reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards all sixteen values unchanged and adds Nothing as the user state, so the
            ' completion event cannot distinguish concurrent cost-code updates.
            Me.Update_Customer_Cost_CodesAsync(sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid, Nothing)
        End Sub
        
    End Class
    
End Namespace
