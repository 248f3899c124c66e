' Wraps a remote SOAP web service so callers can update or delete customer, vendor, shipper,
' contact and SALESREP records, and read operating hours as a DataSet. Each operation has three
' parts that work together. A blocking function passes its arguments to Invoke and casts the first
' result. A pair of Async overloads funnels into InvokeAsync with a completion delegate that is
' cached on first use. A private completion handler turns the base class's
' InvokeCompletedEventArgs into a typed XCompleted event. A caller using the asynchronous path
' must attach its XCompleted handler before the reply arrives, because a completion with no
' subscriber is dropped.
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
        ''' Callback for an asynchronous Delete_Personnel call. InvokeAsync calls it with an Object
        ''' that is really an InvokeCompletedEventArgs. That object carries the results array, any
        ''' exception, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnDelete_PersonnelOperationCompleted(ByVal arg As Object)
            ' Delete_PersonnelCompletedEvent is the hidden delegate field that Visual Basic keeps
            ' behind the Delete_PersonnelCompleted event. When no handler is attached it is
            ' Nothing, and the reply is discarded without building event args.
            If (Not (Me.Delete_PersonnelCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback signature only supplies Object, while
                ' the typed args need Results, Error, Cancelled and UserState separately.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four pieces go to the subscriber unchanged. A failed or cancelled call still
                ' raises the event, so the handler must look at Error and Cancelled before it
                ' trusts the result.
                RaiseEvent Delete_PersonnelCompleted(Me, New Delete_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Blocking call that sends one document/literal, wrapped SOAP request to the
        ''' Update_Customer action and waits for the reply. A SOAP fault returned by the service is
        ''' thrown from here as a SoapException instead of producing False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Customer", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Customer(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke looks this method up by the string name and maps the array onto its
            ' parameters by position. The 13 values must therefore stay in signature order, and
            ' renaming the method without changing the string breaks the call.
            Dim results() As Object = Me.Invoke("Update_Customer", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' Element 0 of the array holds the deserialized return value. None of the parameters
            ' is ByRef, so nothing else in the array needs reading.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short form with no userState. With userState Nothing, two overlapping Update_Customer
        ''' calls cannot be told apart by state in the Update_CustomerCompleted handler.
        ''' </summary>
        Public Overloads Sub Update_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards to the full overload, so the delegate setup and the argument order exist in
            ' only one place for the asynchronous path.
            Me.Update_CustomerAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns at once. The outcome arrives only through
        ''' Update_CustomerCompleted, and userState comes back unchanged in the event args so a
        ''' reply can be matched to its request.
        ''' </summary>
        Public Overloads Sub Update_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous call and cached in its
            ' field. Later calls reuse that single delegate, and every call routes to
            ' OnUpdate_CustomerOperationCompleted.
            If (Me.Update_CustomerOperationCompleted Is Nothing) Then
                Me.Update_CustomerOperationCompleted = AddressOf Me.OnUpdate_CustomerOperationCompleted
            End If
            ' InvokeAsync serializes the same 13 values in the same order as the blocking
            ' Update_Customer. It captures the current synchronization context when the call
            ' starts, so in a UI application the completion event is raised on the starting
            ' thread.
            Me.InvokeAsync("Update_Customer", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_CustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous Update_Customer finishes. It converts the base-class
        ''' completion args into Update_CustomerCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnUpdate_CustomerOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is dropped here. A handler added after completion
            ' never sees this result.
            If (Not (Me.Update_CustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results still holds the single Boolean reply. Error and Cancelled tell the
                ' handler whether that value is meaningful.
                RaiseEvent Update_CustomerCompleted(Me, New Update_CustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a customer by sending only identifying values (sak, site, code, name) plus user,
        ''' url and rid, seven values in all, instead of the address fields that the update sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Customer", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Customer(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The array order (sak, site, code, name, user, url, rid) must match this signature,
            ' because Invoke binds by position against the method named in the string.
            Dim results() As Object = Me.Invoke("Delete_Customer", New Object() {sak, site, code, name, user, url, rid})
            ' The Boolean reply is unboxed from element 0. A fault never reaches this line,
            ' because Invoke throws first.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without userState that passes Nothing, so the Delete_CustomerCompleted args
        ''' carry no caller state.
        ''' </summary>
        Public Overloads Sub Delete_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_CustomerAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sets up the cached completion delegate on first use, then starts the request without
        ''' waiting for it.
        ''' </summary>
        Public Overloads Sub Delete_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Delete_CustomerOperationCompleted Is Nothing) Then
                Me.Delete_CustomerOperationCompleted = AddressOf Me.OnDelete_CustomerOperationCompleted
            End If
            ' Sends the same seven values as the blocking Delete_Customer. The reply is delivered
            ' later through OnDelete_CustomerOperationCompleted.
            Me.InvokeAsync("Delete_Customer", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_CustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Delete_CustomerCompleted only when at least one handler is attached, passing the
        ''' reply, error, cancel flag and userState through.
        ''' </summary>
        Private Sub OnDelete_CustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_CustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_CustomerCompleted(Me, New Delete_CustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as Update_Customer, except that rid is a String. It is written as a string
        ''' element in the request, so the service must accept that form, and changing the type here
        ''' would change the message that is sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Vendor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Vendor(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String) As Boolean
            ' Thirteen values in signature order, with rid last as a String; Invoke matches them
            ' to parameters by position.
            Dim results() As Object = Me.Invoke("Update_Vendor", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' Element 0 carries the service's Boolean answer for the vendor update.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState to the overload that does the work.
        ''' </summary>
        Public Overloads Sub Update_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String)
            Me.Update_VendorAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous vendor update. It creates the completion delegate once and reuses it for
        ''' every later Update_VendorAsync call on this instance.
        ''' </summary>
        Public Overloads Sub Update_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal userState As Object)
            If (Me.Update_VendorOperationCompleted Is Nothing) Then
                Me.Update_VendorOperationCompleted = AddressOf Me.OnUpdate_VendorOperationCompleted
            End If
            ' Serializes the same thirteen values as Update_Vendor. Completion is reported only
            ' through the Update_VendorCompleted event.
            Me.InvokeAsync("Update_Vendor", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_VendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion object into Update_VendorCompletedEventArgs, or does
        ''' nothing when no handler is attached.
        ''' </summary>
        Private Sub OnUpdate_VendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_VendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_VendorCompleted(Me, New Update_VendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Vendor delete with seven values. As with Update_Vendor, rid is a String here, while the
        ''' customer and shipper calls take an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Vendor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Vendor(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As String) As Boolean
            ' The array order is fixed by the signature, because Invoke binds each element to the
            ' parameter in the same position.
            Dim results() As Object = Me.Invoke("Delete_Vendor", New Object() {sak, site, code, name, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The userState of Nothing means the Delete_VendorCompleted handler gets no caller state
        ''' to match against.
        ''' </summary>
        Public Overloads Sub Delete_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As String)
            Me.Delete_VendorAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first call, then starts the request and returns
        ''' immediately.
        ''' </summary>
        Public Overloads Sub Delete_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal userState As Object)
            If (Me.Delete_VendorOperationCompleted Is Nothing) Then
                Me.Delete_VendorOperationCompleted = AddressOf Me.OnDelete_VendorOperationCompleted
            End If
            ' The values match the blocking Delete_Vendor; the reply is routed to
            ' OnDelete_VendorOperationCompleted.
            Me.InvokeAsync("Delete_Vendor", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_VendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the reply, error, cancel flag and userState to Delete_VendorCompleted
        ''' subscribers. Nothing is raised if there are none.
        ''' </summary>
        Private Sub OnDelete_VendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_VendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_VendorCompleted(Me, New Delete_VendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shipper update that mirrors Update_Customer, with the same thirteen parameters and rid
        ''' as an Integer, posted to the Update_Shipper action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Shipper", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shipper(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke resolves the method by this string, so the name and the parameter order must
            ' both stay in step with the signature.
            Dim results() As Object = Me.Invoke("Update_Shipper", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' Unboxes the Boolean in element 0. A SOAP fault has already been thrown as an
            ' exception before this line.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub Update_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_ShipperAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous shipper update. The delegate field is filled on first use so that later
        ''' calls share one callback.
        ''' </summary>
        Public Overloads Sub Update_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Update_ShipperOperationCompleted Is Nothing) Then
                Me.Update_ShipperOperationCompleted = AddressOf Me.OnUpdate_ShipperOperationCompleted
            End If
            ' Same thirteen values as the blocking form. The result is reported only through
            ' Update_ShipperCompleted.
            Me.InvokeAsync("Update_Shipper", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_ShipperOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Update_ShipperCompleted with typed args, or drops the reply when no handler is
        ''' attached.
        ''' </summary>
        Private Sub OnUpdate_ShipperOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_ShipperCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_ShipperCompleted(Me, New Update_ShipperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a shipper using seven identifying values, with rid as an Integer as in
        ''' Delete_Customer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Shipper", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Shipper(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The order of sak, site, code, name, user, url and rid must match the signature for
            ' Invoke's positional binding.
            Dim results() As Object = Me.Invoke("Delete_Shipper", New Object() {sak, site, code, name, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, leaving the completion args without caller state.
        ''' </summary>
        Public Overloads Sub Delete_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_ShipperAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates and caches the completion delegate, then starts the asynchronous delete.
        ''' </summary>
        Public Overloads Sub Delete_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Delete_ShipperOperationCompleted Is Nothing) Then
                Me.Delete_ShipperOperationCompleted = AddressOf Me.OnDelete_ShipperOperationCompleted
            End If
            ' Serializes the same seven values as Delete_Shipper; completion flows to
            ' OnDelete_ShipperOperationCompleted.
            Me.InvokeAsync("Delete_Shipper", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_ShipperOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion object and raises Delete_ShipperCompleted when at least one
        ''' handler is attached.
        ''' </summary>
        Private Sub OnDelete_ShipperOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_ShipperCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_ShipperCompleted(Me, New Delete_ShipperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Contact update with 21 values: three address lines, a phone extension, email, delivery,
        ''' an active flag and three free-text fields, framed by the same sak/site/code values at
        ''' the start and user/url/rid at the end as the other updates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' All 21 values must keep the signature order. For example, swapping address3 and city
            ' would not cause a compile error, but would send each value under the wrong element.
            Dim results() As Object = Me.Invoke("Update_Contact", New Object() {sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid})
            ' Element 0 holds the Boolean reply for the contact update.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 21 values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Update_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_ContactAsync(sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous contact update. It caches the completion delegate on first use and returns
        ''' without waiting.
        ''' </summary>
        Public Overloads Sub Update_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal address2 As String, ByVal address3 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal active As Boolean, ByVal text01 As String, ByVal text02 As String, ByVal text03 As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Update_ContactOperationCompleted Is Nothing) Then
                Me.Update_ContactOperationCompleted = AddressOf Me.OnUpdate_ContactOperationCompleted
            End If
            ' Sends the same 21-element array as Update_Contact. The outcome comes back only
            ' through Update_ContactCompleted.
            Me.InvokeAsync("Update_Contact", New Object() {sak, site, code, contact, address1, address2, address3, city, state, zip, phone, phone_ext, email, delivery, active, text01, text02, text03, user, url, rid}, Me.Update_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds Update_ContactCompletedEventArgs from the base args, but only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnUpdate_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_ContactCompleted(Me, New Update_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a contact identified by sak, site, code and contact, plus user, url and rid:
        ''' seven values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The position of each element must match the signature, because Invoke maps the
            ' values by index.
            Dim results() As Object = Me.Invoke("Delete_Contact", New Object() {sak, site, code, contact, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Overload without userState; the completion event receives Nothing as its state.
        ''' </summary>
        Public Overloads Sub Delete_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the contact delete asynchronously after making sure the shared completion
        ''' delegate exists.
        ''' </summary>
        Public Overloads Sub Delete_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Delete_ContactOperationCompleted Is Nothing) Then
                Me.Delete_ContactOperationCompleted = AddressOf Me.OnDelete_ContactOperationCompleted
            End If
            ' Same seven values as the blocking Delete_Contact; the result is routed to
            ' OnDelete_ContactOperationCompleted.
            Me.InvokeAsync("Delete_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Delete_ContactCompleted with the reply, error, cancel flag and userState when at
        ''' least one handler is attached.
        ''' </summary>
        Private Sub OnDelete_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_ContactCompleted(Me, New Delete_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' SALESREP update with 24 values. Shift and Rate are Decimal and are written as decimal
        ''' elements, and jobtypes comes after rid, unlike the other updates, which end at rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_SALESREP", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_SALESREP(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Shift As Decimal, ByVal Rate As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String) As Boolean
            ' The order must follow the signature exactly, with Shift, Rate and active before
            ' user, url and rid, and jobtypes last. Moving jobtypes next to the other strings
            ' would misalign every element after it.
            Dim results() As Object = Me.Invoke("Update_SALESREP", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Shift, Rate, active, user, url, rid, jobtypes})
            ' Returns the service's Boolean from element 0 of the results.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all 24 values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Update_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Shift As Decimal, ByVal Rate As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String)
            Me.Update_SALESREPAsync(sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Shift, Rate, active, user, url, rid, jobtypes, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous SALESREP update that creates the completion delegate on first call and
        ''' reuses it afterwards.
        ''' </summary>
        Public Overloads Sub Update_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal ptype As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal title As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Shift As Decimal, ByVal Rate As Decimal, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal jobtypes As String, ByVal userState As Object)
            If (Me.Update_SALESREPOperationCompleted Is Nothing) Then
                Me.Update_SALESREPOperationCompleted = AddressOf Me.OnUpdate_SALESREPOperationCompleted
            End If
            ' Sends the same 24-element array, in the same order, as the blocking Update_SALESREP.
            Me.InvokeAsync("Update_SALESREP", New Object() {sak, site, payroll_id, ptype, firstname, initial, lastname, title, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Shift, Rate, active, user, url, rid, jobtypes}, Me.Update_SALESREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Update_SALESREPCompleted only when a handler is attached; otherwise the reply is
        ''' discarded.
        ''' </summary>
        Private Sub OnUpdate_SALESREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_SALESREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_SALESREPCompleted(Me, New Update_SALESREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes a SALESREP identified by payroll_id and the name parts (firstname, initial,
        ''' lastname), plus sak, site, user, url and rid: nine values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_SALESREP", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_SALESREP(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke binds these nine values by position, so the order must stay sak, site,
            ' payroll_id, firstname, initial, lastname, user, url, rid.
            Dim results() As Object = Me.Invoke("Delete_SALESREP", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Short overload that passes Nothing for userState.
        ''' </summary>
        Public Overloads Sub Delete_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_SALESREPAsync(sak, site, payroll_id, firstname, initial, lastname, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Makes sure the cached completion delegate exists, then starts the delete without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub Delete_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal payroll_id As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Delete_SALESREPOperationCompleted Is Nothing) Then
                Me.Delete_SALESREPOperationCompleted = AddressOf Me.OnDelete_SALESREPOperationCompleted
            End If
            ' The array matches the blocking Delete_SALESREP element for element.
            Me.InvokeAsync("Delete_SALESREP", New Object() {sak, site, payroll_id, firstname, initial, lastname, user, url, rid}, Me.Delete_SALESREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion object into Delete_SALESREPCompletedEventArgs for any attached
        ''' handlers.
        ''' </summary>
        Private Sub OnDelete_SALESREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_SALESREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_SALESREPCompleted(Me, New Delete_SALESREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Query that takes only sak and site and returns the service's reply as a DataSet instead
        ''' of a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetOperatingHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOperatingHours(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' A two-element array, in signature order, sent to the GetOperatingHours action.
            Dim results() As Object = Me.Invoke("GetOperatingHours", New Object() {sak, site})
            ' CType of a nil result gives Nothing, so callers must check for Nothing before
            ' reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Asynchronous query without userState. The result is delivered through the completion
        ''' event, not returned here.
        ''' </summary>
        Public Overloads Sub GetOperatingHoursAsync(ByVal sak As String, ByVal site As String)
            ' Passes Nothing as userState to the overload that accepts one.
            Me.GetOperatingHoursAsync(sak, site, Nothing)
        End Sub
        
    End Class
    
End Namespace
