' Provides blocking and event-based asynchronous SOAP client calls for updating and deleting
' customers, vendors, shippers, contacts and sales reps, and for looking up operating hours, job
' schedules and run rates. Each operation follows one pattern: a blocking function packs its
' arguments into an object array, passes it to Invoke, and casts the first result element. An
' Async overload pair starts the same call without blocking, and a private handler turns the
' framework's completion data into a typed Completed event. The completion delegates are class
' fields that are created on first use and then reused. Option Strict Off permits implicit
' narrowing and late binding here, though every result is still cast explicitly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Runs when an asynchronous Update_Customer call finishes. InvokeAsync posts it through
        ''' the synchronization context captured when the call started, so in a UI application the
        ''' handlers run on the thread that started the call.
        ''' </summary>
        Private Sub OnUpdate_CustomerOperationCompleted(ByVal arg As Object)
            ' Update_CustomerCompletedEvent is the hidden backing field VB creates for the
            ' Update_CustomerCompleted event. It is Nothing while no handler is attached, so the
            ' typed args are only built when someone is listening.
            If (Not (Me.Update_CustomerCompletedEvent) Is Nothing) Then
                ' The framework hands the callback its data as Object because the callback is a
                ' SendOrPostCallback, and the value is an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When Error
                ' is set or Cancelled is True, subscribers should check those before reading the
                ' results.
                RaiseEvent Update_CustomerCompleted(Me, New Update_CustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and both namespaces must match the service contract. Literal use with
        ''' Wrapped style sends one element named after the operation, with each parameter as a
        ''' child element under its own name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Customer", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Customer(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Invoke looks up this method's metadata by the name string, so the string must stay
            ' equal to the function name. The array is matched to the parameters by position. A
            ' SOAP fault is raised here as a SoapException, and a transport failure as a
            ' WebException.
            Dim results() As Object = Me.Invoke("Delete_Customer", New Object() {sak, site, code, name, user, url, rid})
            ' With no ByRef parameters, element 0 of the results array holds the service's return
            ' value and nothing else.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a customer delete without a user state by forwarding Nothing to the full
        ''' overload.
        ''' </summary>
        Public Overloads Sub Delete_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' When the state is Nothing, the completion event cannot tell this call apart from
            ' another Delete_Customer call started the same way.
            Me.Delete_CustomerAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once. The outcome arrives only through the Delete_CustomerCompleted event,
        ''' never as a return value.
        ''' </summary>
        Public Overloads Sub Delete_CustomerAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous delete and kept in the
            ' field, so every later call reuses the same instance.
            If (Me.Delete_CustomerOperationCompleted Is Nothing) Then
                Me.Delete_CustomerOperationCompleted = AddressOf Me.OnDelete_CustomerOperationCompleted
            End If
            ' The name selects the metadata of the synchronous Delete_Customer, so that function's
            ' attribute also governs this call. userState comes back in the completion args and
            ' can be passed to CancelAsync to cancel this particular call.
            Me.InvokeAsync("Delete_Customer", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_CustomerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished customer delete to Delete_CustomerCompleted, but only when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnDelete_CustomerOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_CustomerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The framework's args are wrapped in the operation's own args type, so
                ' subscribers get typed access to the Boolean outcome.
                RaiseEvent Delete_CustomerCompleted(Me, New Delete_CustomerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A vendor update sends thirteen values. The Boolean active flag is serialized as an
        ''' xs:boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Vendor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Vendor(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String) As Boolean
            ' rid is typed String in this operation, unlike the Integer rid of the delete calls,
            ' so it travels as text. The array mirrors the signature order. Swapping two adjacent
            ' String arguments, such as city and state, would still compile but would send the
            ' wrong fields.
            Dim results() As Object = Me.Invoke("Update_Vendor", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' The Boolean comes from the service's response. A failure of the call itself raises
            ' an exception instead of producing a value.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a vendor update without a user state.
        ''' </summary>
        Public Overloads Sub Update_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String)
            Me.Update_VendorAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same thirteen values as Update_Vendor, plus a caller-chosen userState, and
        ''' returns without waiting.
        ''' </summary>
        Public Overloads Sub Update_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As String, ByVal userState As Object)
            ' Creates the cached vendor-update completion delegate on first use.
            If (Me.Update_VendorOperationCompleted Is Nothing) Then
                Me.Update_VendorOperationCompleted = AddressOf Me.OnUpdate_VendorOperationCompleted
            End If
            ' These values must be listed in the same order as in the blocking call, because the
            ' serializer uses Update_Vendor's parameter list for both.
            Me.InvokeAsync("Update_Vendor", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_VendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Update_VendorCompleted only when a handler is attached. Error and Cancelled are
        ''' forwarded exactly as the framework reported them.
        ''' </summary>
        Private Sub OnUpdate_VendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_VendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_VendorCompleted(Me, New Update_VendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A vendor delete sends seven values, and here rid is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Vendor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Vendor(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The values are packed by position in the order sak, site, code, name, user, url,
            ' rid, matching the declared parameters.
            Dim results() As Object = Me.Invoke("Delete_Vendor", New Object() {sak, site, code, name, user, url, rid})
            ' Element 0 is the only result, since none of the parameters are ByRef.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a vendor delete with no user state.
        ''' </summary>
        Public Overloads Sub Delete_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' This passes Nothing, so the completion args carry no state that could identify this
            ' call.
            Me.Delete_VendorAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a vendor delete without blocking and reports the outcome through
        ''' Delete_VendorCompleted.
        ''' </summary>
        Public Overloads Sub Delete_VendorAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The vendor-delete delegate is created once and then reused.
            If (Me.Delete_VendorOperationCompleted Is Nothing) Then
                Me.Delete_VendorOperationCompleted = AddressOf Me.OnDelete_VendorOperationCompleted
            End If
            ' The name resolves to the blocking Delete_Vendor's metadata, so renaming that
            ' function without changing this string would break the asynchronous call as well.
            Me.InvokeAsync("Delete_Vendor", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_VendorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the framework's completion data for a vendor delete into the typed event,
        ''' skipping the work when there are no subscribers.
        ''' </summary>
        Private Sub OnDelete_VendorOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_VendorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_VendorCompleted(Me, New Delete_VendorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A shipper update carries the same thirteen fields as a vendor update, but here rid is an
        ''' Integer instead of a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Shipper", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Shipper(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The values are packed in signature order. active goes out as a Boolean and rid as an
            ' integer element.
            Dim results() As Object = Me.Invoke("Update_Shipper", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid})
            ' The result is the Boolean taken from element 0 of the response.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a shipper update with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Update_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_ShipperAsync(sak, site, code, name, address, city, state, zip, phone, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' This is the non-blocking form of Update_Shipper. Completion is signalled by
        ''' Update_ShipperCompleted.
        ''' </summary>
        Public Overloads Sub Update_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal address As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal active As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The shipper-update completion delegate is cached after its first assignment.
            If (Me.Update_ShipperOperationCompleted Is Nothing) Then
                Me.Update_ShipperOperationCompleted = AddressOf Me.OnUpdate_ShipperOperationCompleted
            End If
            ' This uses the same positional array as the blocking call, so both forms send
            ' identical requests for identical arguments.
            Me.InvokeAsync("Update_Shipper", New Object() {sak, site, code, name, address, city, state, zip, phone, active, user, url, rid}, Me.Update_ShipperOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Update_ShipperCompleted with the results, error, cancel flag and user state from
        ''' the finished call.
        ''' </summary>
        Private Sub OnUpdate_ShipperOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_ShipperCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_ShipperCompleted(Me, New Update_ShipperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A shipper delete sends seven values, identifying the shipper by code and name alongside
        ''' the session and site values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Shipper", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Shipper(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Arguments are matched to parameters by position, so the order here must follow the
            ' signature exactly.
            Dim results() As Object = Me.Invoke("Delete_Shipper", New Object() {sak, site, code, name, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a shipper delete without a user state.
        ''' </summary>
        Public Overloads Sub Delete_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_ShipperAsync(sak, site, code, name, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a shipper delete and returns immediately. The Boolean outcome arrives later
        ''' through Delete_ShipperCompleted.
        ''' </summary>
        Public Overloads Sub Delete_ShipperAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal name As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The delegate is assigned on the first asynchronous shipper delete and reused
            ' afterwards.
            If (Me.Delete_ShipperOperationCompleted Is Nothing) Then
                Me.Delete_ShipperOperationCompleted = AddressOf Me.OnDelete_ShipperOperationCompleted
            End If
            ' userState is handed to the framework along with the callback and comes back
            ' unchanged in the completion args.
            Me.InvokeAsync("Delete_Shipper", New Object() {sak, site, code, name, user, url, rid}, Me.Delete_ShipperOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the typed args for a finished shipper delete only when a handler is attached.
        ''' </summary>
        Private Sub OnDelete_ShipperOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_ShipperCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_ShipperCompleted(Me, New Delete_ShipperCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A contact update sends fifteen values. It uses contact instead of name and adds
        ''' phone_ext, email and delivery to the address fields.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Customer_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Customer_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Fifteen positional values are passed. With this many adjacent String parameters, a
            ' swapped pair such as phone and phone_ext would compile and still send the wrong
            ' data.
            Dim results() As Object = Me.Invoke("Update_Customer_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid})
            ' Returns the service's Boolean from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a contact update with no user state.
        ''' </summary>
        Public Overloads Sub Update_Customer_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_Customer_ContactAsync(sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the fifteen contact fields plus userState and returns without blocking.
        ''' </summary>
        Public Overloads Sub Update_Customer_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Creates the contact-update completion delegate the first time it is needed.
            If (Me.Update_Customer_ContactOperationCompleted Is Nothing) Then
                Me.Update_Customer_ContactOperationCompleted = AddressOf Me.OnUpdate_Customer_ContactOperationCompleted
            End If
            ' The array must match the blocking call's order, because its parameter list drives
            ' serialization here too.
            Me.InvokeAsync("Update_Customer_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid}, Me.Update_Customer_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards a finished contact update to Update_Customer_ContactCompleted when there are
        ''' subscribers.
        ''' </summary>
        Private Sub OnUpdate_Customer_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_Customer_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_Customer_ContactCompleted(Me, New Update_Customer_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A contact delete identifies the contact by code and contact name together with the
        ''' session and site values.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The seven values are packed in declaration order: sak, site, code, contact, user,
            ' url, rid.
            Dim results() As Object = Me.Invoke("Delete_Contact", New Object() {sak, site, code, contact, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a contact delete without a user state.
        ''' </summary>
        Public Overloads Sub Delete_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_ContactAsync(sak, site, code, contact, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a contact delete without blocking, reporting the result through
        ''' Delete_ContactCompleted.
        ''' </summary>
        Public Overloads Sub Delete_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The contact-delete delegate is cached after its first use.
            If (Me.Delete_ContactOperationCompleted Is Nothing) Then
                Me.Delete_ContactOperationCompleted = AddressOf Me.OnDelete_ContactOperationCompleted
            End If
            Me.InvokeAsync("Delete_Contact", New Object() {sak, site, code, contact, user, url, rid}, Me.Delete_ContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Delete_ContactCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDelete_ContactOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_ContactCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_ContactCompleted(Me, New Delete_ContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A sales-rep update sends twenty values. Here active is an Integer, so it serializes as
        ''' xs:int rather than xs:boolean. Rate is a String, so the client applies no numeric
        ''' formatting to it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_SALESREP", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_SALESREP(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As String, ByVal active As Integer, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The twenty values are matched by position. For example, firstname, initial and
            ' lastname are the fourth to sixth elements, and reordering them would send the name
            ' parts under the wrong elements.
            Dim results() As Object = Me.Invoke("Update_SALESREP", New Object() {sak, site, code, firstname, initial, lastname, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, user, url, rid})
            ' Element 0 carries the service's Boolean answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a sales-rep update with a Nothing user state.
        ''' </summary>
        Public Overloads Sub Update_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As String, ByVal active As Integer, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Update_SALESREPAsync(sak, site, code, firstname, initial, lastname, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The non-blocking sales-rep update takes twenty values plus userState, and completion is
        ''' signalled by Update_SALESREPCompleted.
        ''' </summary>
        Public Overloads Sub Update_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal address01 As String, ByVal address02 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal email As String, ByVal phone As String, ByVal phone_ext As String, ByVal mobile As String, ByVal Rate As String, ByVal active As Integer, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Assigns the cached sales-rep update delegate on first use.
            If (Me.Update_SALESREPOperationCompleted Is Nothing) Then
                Me.Update_SALESREPOperationCompleted = AddressOf Me.OnUpdate_SALESREPOperationCompleted
            End If
            ' Uses the same positional array as Update_SALESREP, so the Integer active and String
            ' Rate are serialized the same way as in the blocking call.
            Me.InvokeAsync("Update_SALESREP", New Object() {sak, site, code, firstname, initial, lastname, address01, address02, city, state, zip, email, phone, phone_ext, mobile, Rate, active, user, url, rid}, Me.Update_SALESREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps a finished sales-rep update in its typed args when a handler exists.
        ''' </summary>
        Private Sub OnUpdate_SALESREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_SALESREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_SALESREPCompleted(Me, New Update_SALESREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A sales-rep delete has no code parameter. It sends eight values and identifies the rep
        ''' by firstname, initial and lastname together with rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_SALESREP", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_SALESREP(ByVal sak As String, ByVal site As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Packed in the order sak, site, firstname, initial, lastname, user, url, rid.
            Dim results() As Object = Me.Invoke("Delete_SALESREP", New Object() {sak, site, firstname, initial, lastname, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts a sales-rep delete with no user state.
        ''' </summary>
        Public Overloads Sub Delete_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            Me.Delete_SALESREPAsync(sak, site, firstname, initial, lastname, user, url, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts a sales-rep delete and returns immediately. The outcome arrives through
        ''' Delete_SALESREPCompleted.
        ''' </summary>
        Public Overloads Sub Delete_SALESREPAsync(ByVal sak As String, ByVal site As String, ByVal firstname As String, ByVal initial As String, ByVal lastname As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The sales-rep delete delegate is created once and then reused.
            If (Me.Delete_SALESREPOperationCompleted Is Nothing) Then
                Me.Delete_SALESREPOperationCompleted = AddressOf Me.OnDelete_SALESREPOperationCompleted
            End If
            Me.InvokeAsync("Delete_SALESREP", New Object() {sak, site, firstname, initial, lastname, user, url, rid}, Me.Delete_SALESREPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises Delete_SALESREPCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDelete_SALESREPOperationCompleted(ByVal arg As Object)
            If (Not (Me.Delete_SALESREPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_SALESREPCompleted(Me, New Delete_SALESREPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A lookup that takes only the session and site values and returns tabular data instead of
        ''' a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetOperatingHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOperatingHours(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The response element is deserialized into a DataSet, which carries its schema along
            ' with its rows.
            Dim results() As Object = Me.Invoke("GetOperatingHours", New Object() {sak, site})
            ' The cast assumes element 0 is a DataSet, which is the type this method declares for
            ' the response.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the operating-hours lookup without a user state.
        ''' </summary>
        Public Overloads Sub GetOperatingHoursAsync(ByVal sak As String, ByVal site As String)
            Me.GetOperatingHoursAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Requests operating hours without blocking. The DataSet is delivered through
        ''' GetOperatingHoursCompleted.
        ''' </summary>
        Public Overloads Sub GetOperatingHoursAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The operating-hours completion delegate is cached on first use.
            If (Me.GetOperatingHoursOperationCompleted Is Nothing) Then
                Me.GetOperatingHoursOperationCompleted = AddressOf Me.OnGetOperatingHoursOperationCompleted
            End If
            Me.InvokeAsync("GetOperatingHours", New Object() {sak, site}, Me.GetOperatingHoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the finished lookup, including any error, to GetOperatingHoursCompleted
        ''' subscribers.
        ''' </summary>
        Private Sub OnGetOperatingHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetOperatingHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOperatingHoursCompleted(Me, New GetOperatingHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Schedules are requested for one date. The time zone's standard name travels as a
        ''' separate string, because the serialized date carries no zone name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobSchedules", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobSchedules(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' ScheduleDate is serialized as an xs:dateTime element, and the four values go in
            ' signature order.
            Dim results() As Object = Me.Invoke("GetJobSchedules", New Object() {sak, site, ScheduleDate, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the schedule lookup with a Nothing user state.
        ''' </summary>
        Public Overloads Sub GetJobSchedulesAsync(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String)
            Me.GetJobSchedulesAsync(sak, site, ScheduleDate, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The non-blocking schedule lookup delivers its DataSet through GetJobSchedulesCompleted.
        ''' </summary>
        Public Overloads Sub GetJobSchedulesAsync(ByVal sak As String, ByVal site As String, ByVal ScheduleDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The schedule-lookup delegate is assigned once and then reused.
            If (Me.GetJobSchedulesOperationCompleted Is Nothing) Then
                Me.GetJobSchedulesOperationCompleted = AddressOf Me.OnGetJobSchedulesOperationCompleted
            End If
            Me.InvokeAsync("GetJobSchedules", New Object() {sak, site, ScheduleDate, tzStandardName}, Me.GetJobSchedulesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobSchedulesCompleted with the DataSet, error, cancel flag and user state when
        ''' a handler is attached.
        ''' </summary>
        Private Sub OnGetJobSchedulesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobSchedulesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobSchedulesCompleted(Me, New GetJobSchedulesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A blocking run-rate lookup keyed by job_number and resource that returns its data as a
        ''' DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobRunRate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobRunRate(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String) As System.Data.DataSet
            ' Sends sak, site, job_number and resource in that order, matching the parameter list.
            Dim results() As Object = Me.Invoke("GetJobRunRate", New Object() {sak, site, job_number, resource})
            ' Element 0 of the response is cast to the DataSet that the method declares it
            ' returns.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
    End Class
    
End Namespace
