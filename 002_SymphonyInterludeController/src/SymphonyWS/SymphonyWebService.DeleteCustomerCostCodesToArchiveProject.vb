' Wraps a set of remote SOAP operations as client calls on a partial class that inherits
' SoapHttpClientProtocol. The operations cover customer cost codes, vendor information and
' contacts, job ticket vendors, notes, audits and attachments, warning messages, and archiving.
' Most operations follow one path: a blocking function calls Invoke and casts element 0 of the
' results, a short async overload forwards with a Nothing userState, and a fuller overload fills a
' per-operation callback field once and then calls InvokeAsync. When an InvokeAsync call
' completes, a private handler raises the matching Completed event. The operation name string
' passed to Invoke and InvokeAsync must equal the name of the function that carries the
' SoapDocumentMethodAttribute, because the base class reads the SOAP action and namespaces from
' that method.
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
        Public Overloads Sub Update_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal client_code As String, ByVal unit_cost_A As Decimal, ByVal unit_cost_B As Decimal, ByVal unit_cost_C As Decimal, ByVal unit_cost_D As Decimal, ByVal unit_cost_E As Decimal, ByVal unit_cost_F As Decimal, ByVal taxable As Boolean, ByVal billable As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The callback field starts as Nothing and is assigned on the first async call only.
            ' Later calls reuse the same delegate, so every Update_Customer_Cost_Codes completion
            ' on this instance goes through the single handler below.
            If (Me.Update_Customer_Cost_CodesOperationCompleted Is Nothing) Then
                Me.Update_Customer_Cost_CodesOperationCompleted = AddressOf Me.OnUpdate_Customer_Cost_CodesOperationCompleted
            End If
            ' The 16 values must stay in the order the service expects. Indexes 0 to 4 are sak,
            ' site, code, cost_code and client_code; 5 to 10 are unit costs A to F; 11 and 12 are
            ' taxable and billable; 13 and 14 are user and url; 15 is rid. InvokeAsync returns at
            ' once, and userState comes back in the completion arguments.
            Me.InvokeAsync("Update_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, client_code, unit_cost_A, unit_cost_B, unit_cost_C, unit_cost_D, unit_cost_E, unit_cost_F, taxable, billable, user, url, rid}, Me.Update_Customer_Cost_CodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async call finishes. arg is the InvokeCompletedEventArgs built by the base
        ''' class, and it carries the results array, any exception, the cancelled flag and the
        ''' caller's userState.
        ''' </summary>
        Private Sub OnUpdate_Customer_Cost_CodesOperationCompleted(ByVal arg As Object)
            ' Update_Customer_Cost_CodesCompletedEvent is the hidden backing delegate that Visual
            ' Basic creates for the event. It is Nothing when no handler is attached, so with no
            ' subscriber the call finishes silently and its result or error is dropped.
            If (Not (Me.Update_Customer_Cost_CodesCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class passing InvokeCompletedEventArgs to every
                ' callback given to InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are copied unchanged into the operation's own arguments class. A
                ' failed call still raises the event, with Error set instead of a usable result.
                RaiseEvent Update_Customer_Cost_CodesCompleted(Me, New Update_Customer_Cost_CodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Customer_Cost_Codes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Customer_Cost_Codes(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke blocks until the reply arrives and serializes the seven values by position.
            ' It finds the SOAP action and namespaces through the attribute on the function whose
            ' name matches the string. Renaming this function without changing the string breaks
            ' both this path and the async path.
            Dim results() As Object = Me.Invoke("Delete_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, user, url, rid})
            ' Element 0 holds the service's return value. A SOAP fault or transport failure is
            ' thrown from Invoke, so this line is not reached in those cases.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Passing Nothing as userState means a handler cannot tell this call apart from other
            ' Delete_Customer_Cost_Codes calls made the same way.
            Me.Delete_Customer_Cost_CodesAsync(sak, site, code, cost_code, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_Customer_Cost_CodesAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal cost_code As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' This uses the same lazy setup as the other operations: the delegate is created once
            ' per client instance and kept in its own field.
            If (Me.Delete_Customer_Cost_CodesOperationCompleted Is Nothing) Then
                Me.Delete_Customer_Cost_CodesOperationCompleted = AddressOf Me.OnDelete_Customer_Cost_CodesOperationCompleted
            End If
            ' This sends the same seven-value array, in the same order, as the blocking version,
            ' so both must be changed together if the service's parameters change.
            Me.InvokeAsync("Delete_Customer_Cost_Codes", New Object() {sak, site, code, cost_code, user, url, rid}, Me.Delete_Customer_Cost_CodesOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_Customer_Cost_CodesOperationCompleted(ByVal arg As Object)
            ' This tests the event's backing delegate. With no subscriber, the Boolean outcome is
            ' never read.
            If (Not (Me.Delete_Customer_Cost_CodesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled delete still reaches handlers through this event, so they
                ' see Error or Cancelled rather than an exception.
                RaiseEvent Delete_Customer_Cost_CodesCompleted(Me, New Delete_Customer_Cost_CodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketVendors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketVendors(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' jobno and tzStandardName are sent as plain strings, and the client does not check
            ' any of the four values before sending.
            Dim results() As Object = Me.Invoke("GetJobTicketVendors", New Object() {sak, site, jobno, tzStandardName})
            ' The DataSet is rebuilt from the XML reply. If the reply carries no value, CType of
            ' Nothing yields Nothing rather than throwing, so callers must test for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketVendorsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.GetJobTicketVendorsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketVendorsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is created only on the first async request for job ticket vendors and
            ' is reused after that.
            If (Me.GetJobTicketVendorsOperationCompleted Is Nothing) Then
                Me.GetJobTicketVendorsOperationCompleted = AddressOf Me.OnGetJobTicketVendorsOperationCompleted
            End If
            ' The argument array has four elements in the same order as the blocking
            ' GetJobTicketVendors.
            Me.InvokeAsync("GetJobTicketVendors", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketVendorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketVendorsOperationCompleted(ByVal arg As Object)
            ' If no handler is subscribed to GetJobTicketVendorsCompleted, the returned DataSet is
            ' discarded.
            If (Not (Me.GetJobTicketVendorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed whole; the arguments class is left to pick out
                ' element 0 as the DataSet.
                RaiseEvent GetJobTicketVendorsCompleted(Me, New GetJobTicketVendorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetWarningMessage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWarningMessage(ByVal sak As String, ByVal site As String, ByVal code As String) As String
            ' Sends three values: sak, site and code. The reply is a single string.
            Dim results() As Object = Me.Invoke("GetWarningMessage", New Object() {sak, site, code})
            ' CType of Nothing to String gives Nothing, so a missing reply value is not the same
            ' as an empty message, and callers comparing with an empty string must handle both.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetWarningMessageAsync(ByVal sak As String, ByVal site As String, ByVal code As String)
            ' Forwards with Nothing as userState, so all such calls look the same to a handler.
            Me.GetWarningMessageAsync(sak, site, code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetWarningMessageAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal userState As Object)
            ' This is the same one-time callback assignment used for each operation, and it has
            ' its own field for warning messages.
            If (Me.GetWarningMessageOperationCompleted Is Nothing) Then
                Me.GetWarningMessageOperationCompleted = AddressOf Me.OnGetWarningMessageOperationCompleted
            End If
            ' InvokeAsync returns before the reply arrives. The message reaches the caller only
            ' through GetWarningMessageCompleted.
            Me.InvokeAsync("GetWarningMessage", New Object() {sak, site, code}, Me.GetWarningMessageOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWarningMessageOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned message is never delivered anywhere.
            If (Not (Me.GetWarningMessageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged.
                RaiseEvent GetWarningMessageCompleted(Me, New GetWarningMessageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVendorInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendorInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' Only sak and rid are sent, with no site value. The two-element array order must
            ' match the service's parameter order.
            Dim results() As Object = Me.Invoke("GetVendorInfo", New Object() {sak, rid})
            ' A missing DataSet in the reply becomes Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVendorInfoAsync(ByVal sak As String, ByVal rid As Integer)
            ' Forwards to the three-argument overload with a Nothing userState.
            Me.GetVendorInfoAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVendorInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            ' The callback for vendor info is created on first use and stored for later calls.
            If (Me.GetVendorInfoOperationCompleted Is Nothing) Then
                Me.GetVendorInfoOperationCompleted = AddressOf Me.OnGetVendorInfoOperationCompleted
            End If
            ' Sends the same two values as the blocking GetVendorInfo.
            Me.InvokeAsync("GetVendorInfo", New Object() {sak, rid}, Me.GetVendorInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorInfoOperationCompleted(ByVal arg As Object)
            ' The handler runs only if a subscriber exists, and otherwise does nothing.
            If (Not (Me.GetVendorInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The vendor DataSet travels inside the results array passed to the arguments
                ' class.
                RaiseEvent GetVendorInfoCompleted(Me, New GetVendorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Vendor_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Vendor_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Eleven values travel in this order: sak, site, code, contact, phone, phone_ext,
            ' email, delivery, user, url, rid. Because ten of them are strings, swapping two
            ' compiles without error but sends data to the wrong service parameter.
            Dim results() As Object = Me.Invoke("Update_Vendor_Contact", New Object() {sak, site, code, contact, phone, phone_ext, email, delivery, user, url, rid})
            ' Converting Nothing to Boolean gives False, so a reply without a value reads the same
            ' as the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards all eleven values plus Nothing as userState.
            Me.Update_Vendor_ContactAsync(sak, site, code, contact, phone, phone_ext, email, delivery, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate for contact updates is assigned once per client instance.
            If (Me.Update_Vendor_ContactOperationCompleted Is Nothing) Then
                Me.Update_Vendor_ContactOperationCompleted = AddressOf Me.OnUpdate_Vendor_ContactOperationCompleted
            End If
            ' The array must match the blocking Update_Vendor_Contact element for element. Keeping
            ' the two lists identical is what keeps the synchronous and asynchronous calls
            ' equivalent.
            Me.InvokeAsync("Update_Vendor_Contact", New Object() {sak, site, code, contact, phone, phone_ext, email, delivery, user, url, rid}, Me.Update_Vendor_ContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_Vendor_ContactOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to Update_Vendor_ContactCompleted, the outcome of the
            ' update is lost.
            If (Not (Me.Update_Vendor_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed update reaches handlers through Error in these arguments instead of as
                ' a thrown exception.
                RaiseEvent Update_Vendor_ContactCompleted(Me, New Update_Vendor_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Vendor_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Vendor_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The contact is identified by site, code, contact and rid, with user and url sent as
            ' well. This makes seven values, in this order.
            Dim results() As Object = Me.Invoke("Delete_Vendor_Contact", New Object() {sak, site, code, contact, user, url, rid})
            ' As with the other Boolean operations, an empty reply value converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards with Nothing as userState.
            Me.Delete_Vendor_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The callback for contact deletion is created only on the first async delete.
            If (Me.Delete_Vendor_ContactOperationCompleted Is Nothing) Then
                Me.Delete_Vendor_ContactOperationCompleted = AddressOf Me.OnDelete_Vendor_ContactOperationCompleted
            End If
            ' The seven-value array is identical in order to the blocking Delete_Vendor_Contact.
            Me.InvokeAsync("Delete_Vendor_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_Vendor_ContactOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_Vendor_ContactOperationCompleted(ByVal arg As Object)
            ' With no subscriber, neither success nor failure of the delete is reported.
            If (Not (Me.Delete_Vendor_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is copied as is into the Delete_Vendor_Contact arguments
                ' class.
                RaiseEvent Delete_Vendor_ContactCompleted(Me, New Delete_Vendor_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketNotes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketNotes(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Uses the same four inputs as GetJobTicketVendors and GetJobTicketAudits, so only the
            ' operation name string selects which data the service returns.
            Dim results() As Object = Me.Invoke("GetJobTicketNotes", New Object() {sak, site, jobno, tzStandardName})
            ' The cast returns Nothing if the reply holds no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketNotesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.GetJobTicketNotesAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketNotesAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback for notes is assigned on first use.
            If (Me.GetJobTicketNotesOperationCompleted Is Nothing) Then
                Me.GetJobTicketNotesOperationCompleted = AddressOf Me.OnGetJobTicketNotesOperationCompleted
            End If
            ' The four values are passed in the same order as the blocking call.
            Me.InvokeAsync("GetJobTicketNotes", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketNotesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketNotesOperationCompleted(ByVal arg As Object)
            ' Checks the backing delegate of GetJobTicketNotesCompleted before building any
            ' arguments.
            If (Not (Me.GetJobTicketNotesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The notes DataSet is carried inside invokeArgs.Results.
                RaiseEvent GetJobTicketNotesCompleted(Me, New GetJobTicketNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketAudits", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketAudits(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' These are the same four inputs as the other job ticket queries. Passing the wrong
            ' operation name here would quietly return a different DataSet type of content.
            Dim results() As Object = Me.Invoke("GetJobTicketAudits", New Object() {sak, site, jobno, tzStandardName})
            ' A reply without a DataSet yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAuditsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState.
            Me.GetJobTicketAuditsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAuditsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The audits callback is created once and then reused.
            If (Me.GetJobTicketAuditsOperationCompleted Is Nothing) Then
                Me.GetJobTicketAuditsOperationCompleted = AddressOf Me.OnGetJobTicketAuditsOperationCompleted
            End If
            ' The four values are sent in the order sak, site, jobno, tzStandardName.
            Me.InvokeAsync("GetJobTicketAudits", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketAuditsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketAuditsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the audit data is not delivered.
            If (Not (Me.GetJobTicketAuditsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged.
                RaiseEvent GetJobTicketAuditsCompleted(Me, New GetJobTicketAuditsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketAttachments(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Sends the same four inputs as the other job ticket queries and returns a DataSet.
            Dim results() As Object = Me.Invoke("GetJobTicketAttachments", New Object() {sak, site, jobno, tzStandardName})
            ' The cast yields Nothing when the reply has no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState.
            Me.GetJobTicketAttachmentsAsync(sak, site, jobno, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The attachments callback is assigned only on the first async request.
            If (Me.GetJobTicketAttachmentsOperationCompleted Is Nothing) Then
                Me.GetJobTicketAttachmentsOperationCompleted = AddressOf Me.OnGetJobTicketAttachmentsOperationCompleted
            End If
            ' This array matches the blocking GetJobTicketAttachments element for element.
            Me.InvokeAsync("GetJobTicketAttachments", New Object() {sak, site, jobno, tzStandardName}, Me.GetJobTicketAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketAttachmentsOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.GetJobTicketAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any transport or SOAP error reaches handlers as the Error value rather than as
                ' an exception.
                RaiseEvent GetJobTicketAttachmentsCompleted(Me, New GetJobTicketAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveTransactionRequest", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveTransactionRequest(ByVal sak As String) As System.Data.DataSet
            ' sak is the only value sent, so the array has a single element.
            Dim results() As Object = Me.Invoke("GetArchiveTransactionRequest", New Object() {sak})
            ' The returned DataSet is Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetArchiveTransactionRequestAsync(ByVal sak As String)
            ' Forwards with Nothing as userState.
            Me.GetArchiveTransactionRequestAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetArchiveTransactionRequestAsync(ByVal sak As String, ByVal userState As Object)
            ' The callback is assigned once for this operation's async calls.
            If (Me.GetArchiveTransactionRequestOperationCompleted Is Nothing) Then
                Me.GetArchiveTransactionRequestOperationCompleted = AddressOf Me.OnGetArchiveTransactionRequestOperationCompleted
            End If
            ' Sends the same one-element array as the blocking version.
            Me.InvokeAsync("GetArchiveTransactionRequest", New Object() {sak}, Me.GetArchiveTransactionRequestOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveTransactionRequestOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned DataSet is dropped.
            If (Not (Me.GetArchiveTransactionRequestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data is copied unchanged into the arguments class.
                RaiseEvent GetArchiveTransactionRequestCompleted(Me, New GetArchiveTransactionRequestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveJobTicket(ByVal sak As String, ByVal rowid As String) As Boolean
            ' The record is identified by rowid, which is a String here rather than the Integer
            ' rid used by the update and delete calls.
            Dim results() As Object = Me.Invoke("ArchiveJobTicket", New Object() {sak, rowid})
            ' A reply with no value converts to False, the same as the service reporting False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveJobTicketAsync(ByVal sak As String, ByVal rowid As String)
            ' Forwards with Nothing as userState.
            Me.ArchiveJobTicketAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveJobTicketAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' The callback for ArchiveJobTicket is created on the first async call.
            If (Me.ArchiveJobTicketOperationCompleted Is Nothing) Then
                Me.ArchiveJobTicketOperationCompleted = AddressOf Me.OnArchiveJobTicketOperationCompleted
            End If
            ' The two values sak and rowid are sent in the same order as the blocking call.
            Me.InvokeAsync("ArchiveJobTicket", New Object() {sak, rowid}, Me.ArchiveJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnArchiveJobTicketOperationCompleted(ByVal arg As Object)
            ' The outcome reaches callers only if ArchiveJobTicketCompleted has a handler.
            If (Not (Me.ArchiveJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failure arrives as Error in the arguments, not as a thrown exception.
                RaiseEvent ArchiveJobTicketCompleted(Me, New ArchiveJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ArchiveProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ArchiveProject(ByVal sak As String, ByVal rowid As String) As Boolean
            ' Takes the same two string arguments as ArchiveJobTicket, so only the operation name
            ' string decides which service operation runs.
            Dim results() As Object = Me.Invoke("ArchiveProject", New Object() {sak, rowid})
            ' Converting Nothing to Boolean gives False, so a missing reply value looks like a
            ' refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ArchiveProjectAsync(ByVal sak As String, ByVal rowid As String)
            ' Forwards with Nothing as userState.
            Me.ArchiveProjectAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ArchiveProjectAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' Same one-time delegate setup as every other operation, with its own field for
            ' ArchiveProject.
            If (Me.ArchiveProjectOperationCompleted Is Nothing) Then
                Me.ArchiveProjectOperationCompleted = AddressOf Me.OnArchiveProjectOperationCompleted
            End If
            ' InvokeAsync returns immediately, and the result is reported later through the
            ' completion callback stored in the field.
            Me.InvokeAsync("ArchiveProject", New Object() {sak, rowid}, Me.ArchiveProjectOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
