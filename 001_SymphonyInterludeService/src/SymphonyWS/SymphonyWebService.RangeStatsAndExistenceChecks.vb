' Client-side SOAP proxy calls for date-range statistics (impressions, utilization, turnaround)
' and for existence checks on users, personnel and timekeepers, plus a job-type lookup, each
' sending the sak string as its first argument. Every operation follows one shape: a blocking
' function sends its arguments through the inherited Invoke and casts the first result; an async
' overload pair funnels into the userState variant, which calls InvokeAsync; and a private
' callback wraps the finished call in typed event args and raises the matching Completed event.
' Each operation's callback delegate lives in a field that is filled on first async use and reused
' afterwards, so that state is shared per proxy instance. Async results, errors and cancellations
' reach callers only through those events.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSummaryImpressionsForRange", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryImpressionsForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Invoke matches the array to the web method's parameters by position, so the order
            ' sak, site, sdate, edate, tzStandardName must match both this signature and the
            ' service contract; the dates are sent unchanged, with tzStandardName passed alongside
            ' them rather than applied here.
            Dim results() As Object = Me.Invoke("GetSummaryImpressionsForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' The reply is deserialized into an object array whose first element is the return
            ' value; a SOAP fault makes Invoke throw before this line, and an absent return
            ' element leaves Nothing, which CType passes through as a null DataSet.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryImpressionsForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState, so callers of this overload cannot tell their
            ' completions apart through UserState.
            Me.GetSummaryImpressionsForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryImpressionsForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call for this proxy
            ' instance and reused afterwards, so every pending call of this operation reports
            ' through the same callback.
            If (Me.GetSummaryImpressionsForRangeOperationCompleted Is Nothing) Then
                Me.GetSummaryImpressionsForRangeOperationCompleted = AddressOf Me.OnGetSummaryImpressionsForRangeOperationCompleted
            End If
            ' InvokeAsync returns without waiting; when the reply, a fault or a cancellation
            ' arrives, it calls the stored delegate with an InvokeCompletedEventArgs that carries
            ' userState back.
            Me.InvokeAsync("GetSummaryImpressionsForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetSummaryImpressionsForRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSummaryImpressionsForRangeOperationCompleted(ByVal arg As Object)
            ' Testing the event's backing field skips building event args when no handler is
            ' attached, so a finished call with no subscribers, including a failed one, is dropped
            ' without notice.
            If (Not (Me.GetSummaryImpressionsForRangeCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands this callback an InvokeCompletedEventArgs, which is why arg
                ' can be cast directly.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as values rather than thrown, so a handler
                ' must check them before it uses the results.
                RaiseEvent GetSummaryImpressionsForRangeCompleted(Me, New GetSummaryImpressionsForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetUtilizationForRange", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUtilizationForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' The name string must equal this function's own name, because Invoke uses it to find
            ' the method's SOAP metadata on this class; the argument shape is the same as the
            ' impressions call.
            Dim results() As Object = Me.Invoke("GetUtilizationForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' The DataSet travels as schema plus data and is rebuilt on this side; a reply of
            ' another type would make this cast throw InvalidCastException.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetUtilizationForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Passes Nothing as userState, like the other short overloads.
            Me.GetUtilizationForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetUtilizationForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Each operation keeps its own delegate field, so this lazy assignment does not affect
            ' the other operations' callbacks.
            If (Me.GetUtilizationForRangeOperationCompleted Is Nothing) Then
                Me.GetUtilizationForRangeOperationCompleted = AddressOf Me.OnGetUtilizationForRangeOperationCompleted
            End If
            ' The method name here is the same lookup key as in the blocking call, so both strings
            ' must be renamed together with the function.
            Me.InvokeAsync("GetUtilizationForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetUtilizationForRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUtilizationForRangeOperationCompleted(ByVal arg As Object)
            ' No handler means the result is discarded; the work on the server has still been
            ' done.
            If (Not (Me.GetUtilizationForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array unchanged, so reading a value from
                ' it is left to that args class.
                RaiseEvent GetUtilizationForRangeCompleted(Me, New GetUtilizationForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetTurnAroundForRange", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTurnAroundForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Same five-argument order as the other range calls; only the web method name differs.
            Dim results() As Object = Me.Invoke("GetTurnAroundForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' The first result element is cast to DataSet, as in the other range queries.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTurnAroundForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Passes Nothing as userState.
            Me.GetTurnAroundForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTurnAroundForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily binds the callback once, following the same pattern as the other range
            ' operations.
            If (Me.GetTurnAroundForRangeOperationCompleted Is Nothing) Then
                Me.GetTurnAroundForRangeOperationCompleted = AddressOf Me.OnGetTurnAroundForRangeOperationCompleted
            End If
            ' Turnaround results arrive only through GetTurnAroundForRangeCompleted; nothing is
            ' returned from this Sub.
            Me.InvokeAsync("GetTurnAroundForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetTurnAroundForRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTurnAroundForRangeOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is subscribed.
            If (Not (Me.GetTurnAroundForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied as received, so handlers see exactly
                ' what InvokeAsync reported.
                RaiseEvent GetTurnAroundForRangeCompleted(Me, New GetTurnAroundForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/CheckUserExists", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckUserExists(ByVal sak As String, ByVal user As String) As String
            ' Only sak and user are sent; the answer comes back as a string, so callers compare
            ' its text rather than receiving a Boolean.
            Dim results() As Object = Me.Invoke("CheckUserExists", New Object() {sak, user})
            ' The cast only narrows the Object element to String; an absent return element leaves
            ' Nothing.
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckUserExistsAsync(ByVal sak As String, ByVal user As String)
            ' Passes Nothing as userState.
            Me.CheckUserExistsAsync(sak, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckUserExistsAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The delegate field is assigned once and then reused for every later CheckUserExists
            ' async call on this instance.
            If (Me.CheckUserExistsOperationCompleted Is Nothing) Then
                Me.CheckUserExistsOperationCompleted = AddressOf Me.OnCheckUserExistsOperationCompleted
            End If
            ' Two-element argument array, in the same order as the blocking call.
            Me.InvokeAsync("CheckUserExists", New Object() {sak, user}, Me.CheckUserExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckUserExistsOperationCompleted(ByVal arg As Object)
            ' No subscribers means the string result is discarded.
            If (Not (Me.CheckUserExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string answer stays inside Results until the typed args expose it.
                RaiseEvent CheckUserExistsCompleted(Me, New CheckUserExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/CheckPersonnelExists", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckPersonnelExists(ByVal sak As String, ByVal payrollID As String) As String
            ' payrollID, not a user name, is the lookup key here, although both travel as strings
            ' after sak.
            Dim results() As Object = Me.Invoke("CheckPersonnelExists", New Object() {sak, payrollID})
            ' Like the other checks, the result is the text returned by the service.
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckPersonnelExistsAsync(ByVal sak As String, ByVal payrollID As String)
            ' Passes Nothing as userState.
            Me.CheckPersonnelExistsAsync(sak, payrollID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckPersonnelExistsAsync(ByVal sak As String, ByVal payrollID As String, ByVal userState As Object)
            ' Lazily binds the personnel-check callback on first use.
            If (Me.CheckPersonnelExistsOperationCompleted Is Nothing) Then
                Me.CheckPersonnelExistsOperationCompleted = AddressOf Me.OnCheckPersonnelExistsOperationCompleted
            End If
            ' Arguments go in the same order as the blocking call, so the server sees identical
            ' parameters either way.
            Me.InvokeAsync("CheckPersonnelExists", New Object() {sak, payrollID}, Me.CheckPersonnelExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckPersonnelExistsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.CheckPersonnelExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion in CheckPersonnelExistsCompletedEventArgs, keeping error
                ' and cancellation state alongside the result.
                RaiseEvent CheckPersonnelExistsCompleted(Me, New CheckPersonnelExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/CheckTimeKeeperExists", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckTimeKeeperExists(ByVal sak As String, ByVal site As String, ByVal firmNo As String) As String
            ' The check is scoped by both site and firmNo; swapping their positions would send
            ' each value under the other's parameter element.
            Dim results() As Object = Me.Invoke("CheckTimeKeeperExists", New Object() {sak, site, firmNo})
            ' Returns the service's text answer as is.
            Return CType(results(0), String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckTimeKeeperExistsAsync(ByVal sak As String, ByVal site As String, ByVal firmNo As String)
            ' Passes Nothing as userState.
            Me.CheckTimeKeeperExistsAsync(sak, site, firmNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckTimeKeeperExistsAsync(ByVal sak As String, ByVal site As String, ByVal firmNo As String, ByVal userState As Object)
            ' The callback delegate is created on first async use and kept for later calls.
            If (Me.CheckTimeKeeperExistsOperationCompleted Is Nothing) Then
                Me.CheckTimeKeeperExistsOperationCompleted = AddressOf Me.OnCheckTimeKeeperExistsOperationCompleted
            End If
            ' Three-element argument array, in the same order as the blocking call.
            Me.InvokeAsync("CheckTimeKeeperExists", New Object() {sak, site, firmNo}, Me.CheckTimeKeeperExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckTimeKeeperExistsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.CheckTimeKeeperExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards results, error, cancellation and userState to
                ' CheckTimeKeeperExistsCompleted handlers.
                RaiseEvent CheckTimeKeeperExistsCompleted(Me, New CheckTimeKeeperExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetPersonnelJobTypes", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelJobTypes(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Takes the same sak and user pair as CheckUserExists but returns a DataSet of job
            ' types instead of a string.
            Dim results() As Object = Me.Invoke("GetPersonnelJobTypes", New Object() {sak, user})
            ' The first result element is cast to DataSet; an absent element yields Nothing.
            Return CType(results(0), System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelJobTypesAsync(ByVal sak As String, ByVal user As String)
            ' Forwards to the overload that also takes userState, passing Nothing.
            Me.GetPersonnelJobTypesAsync(sak, user, Nothing)
        End Sub
        
    End Class
End Namespace
