' Calls remote SOAP operations for popup search and display fields, popup configuration and
' selection, processing-time checks, banner and menu configuration, job ticket headers, firm
' portal configuration and site project codes. Most operations have a blocking method and two
' event-based async overloads. The blocking method packs its arguments, in declared order, into an
' object array for the inherited Invoke and casts the first result element to its return type. The
' short async overload forwards to the one taking userState. That overload stores a completion
' delegate in a per-operation field on first use and starts InvokeAsync. The callback wraps the
' outcome in operation-specific event args and raises the matching Completed event only when a
' handler is attached.
Option Strict Off
Option Explicit On

Imports System

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddPopupSearchonItem", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPopupSearchonItem(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke finds the method by this name and serializes the array by position against
            ' that method's parameters, so the array order must match the signature exactly. A
            ' swapped pair would go out under the wrong element names or fail conversion. The call
            ' blocks until the response arrives, and a SOAP fault surfaces as an exception here
            ' rather than as a False result.
            Dim results() As Object = Me.Invoke("AddPopupSearchonItem", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url})
            ' Element 0 holds the deserialized return value. Under VB conversion rules a Nothing
            ' here becomes False, so an absent result looks the same to callers as a refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String)
            ' Passes Nothing as userState, so this call carries no state object of its own to
            ' match in the completed event or to cancel by.
            Me.AddPopupSearchonItemAsync(sak, site, upguid, source, targetfld, caption, order, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPopupSearchonItemAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created on the first async call and reused by every later one, so
            ' all pending AddPopupSearchonItem calls share one completion handler and are told
            ' apart only by userState.
            If (Me.AddPopupSearchonItemOperationCompleted Is Nothing) Then
                Me.AddPopupSearchonItemOperationCompleted = AddressOf Me.OnAddPopupSearchonItemOperationCompleted
            End If
            ' Returns at once. The callback runs later through the synchronization context
            ' captured when the call started, and userState comes back unchanged in the event
            ' arguments.
            Me.InvokeAsync("AddPopupSearchonItem", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url}, Me.AddPopupSearchonItemOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPopupSearchonItemOperationCompleted(ByVal arg As Object)
            ' AddPopupSearchonItemCompletedEvent is the hidden backing field of the event. With no
            ' subscriber the outcome, including any error, is dropped without notice.
            If (Not (Me.AddPopupSearchonItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args, so
                ' handlers must check Error and Cancelled before trusting the result.
                RaiseEvent AddPopupSearchonItemCompleted(Me, New AddPopupSearchonItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddPopupDisplayField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddPopupDisplayField(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Takes the same nine arguments in the same order as AddPopupSearchonItem; only the
            ' operation name differs. Mixing up the two names would send identical data to the
            ' other operation with no error.
            Dim results() As Object = Me.Invoke("AddPopupDisplayField", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url})
            ' As with the search item call, a missing return element is read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddPopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String)
            Me.AddPopupDisplayFieldAsync(sak, site, upguid, source, targetfld, caption, order, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddPopupDisplayFieldAsync(ByVal sak As String, ByVal site As String, ByVal upguid As String, ByVal source As String, ByVal targetfld As String, ByVal caption As String, ByVal order As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.AddPopupDisplayFieldOperationCompleted Is Nothing) Then
                Me.AddPopupDisplayFieldOperationCompleted = AddressOf Me.OnAddPopupDisplayFieldOperationCompleted
            End If
            ' Shares the lazy-delegate pattern but keeps its own field, so display-field
            ' completions never reach the search-item handler.
            Me.InvokeAsync("AddPopupDisplayField", New Object() {sak, site, upguid, source, targetfld, caption, order, user, url}, Me.AddPopupDisplayFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddPopupDisplayFieldOperationCompleted(ByVal arg As Object)
            ' Skips building event args when nothing is subscribed.
            If (Not (Me.AddPopupDisplayFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddPopupDisplayFieldCompleted(Me, New AddPopupDisplayFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupConfiguration(ByVal sak As String, ByVal site As String, ByVal popupcode As String) As System.Data.DataSet
            ' Three arguments; popupcode goes third and is sent as a string even when empty.
            Dim results() As Object = Me.Invoke("GetPopupConfiguration", New Object() {sak, site, popupcode})
            ' A DataSet cast keeps Nothing as Nothing, so callers should check for a null result
            ' before reading its tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPopupConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String)
            Me.GetPopupConfigurationAsync(sak, site, popupcode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPopupConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal userState As Object)
            If (Me.GetPopupConfigurationOperationCompleted Is Nothing) Then
                Me.GetPopupConfigurationOperationCompleted = AddressOf Me.OnGetPopupConfigurationOperationCompleted
            End If
            ' Runs the same request as the blocking call but hands the DataSet back through
            ' GetPopupConfigurationCompleted instead of returning it.
            Me.InvokeAsync("GetPopupConfiguration", New Object() {sak, site, popupcode}, Me.GetPopupConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPopupConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPopupConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the raw Results array, where the DataSet sits at index 0 as
                ' in the blocking path.
                RaiseEvent GetPopupConfigurationCompleted(Me, New GetPopupConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelection", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupSelection(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String) As System.Data.DataSet
            ' Adds target as a fourth string after popupcode; the order sak, site, popupcode,
            ' target must match the signature.
            Dim results() As Object = Me.Invoke("GetPopupSelection", New Object() {sak, site, popupcode, target})
            ' Returns the DataSet from element 0 unchanged; an empty or missing response gives an
            ' empty DataSet or Nothing depending on what the server sends.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPopupSelectionAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String)
            Me.GetPopupSelectionAsync(sak, site, popupcode, target, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPopupSelectionAsync(ByVal sak As String, ByVal site As String, ByVal popupcode As String, ByVal target As String, ByVal userState As Object)
            If (Me.GetPopupSelectionOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionOperationCompleted = AddressOf Me.OnGetPopupSelectionOperationCompleted
            End If
            ' The array built here mirrors the blocking call; changing one without the other makes
            ' the two paths send different requests.
            Me.InvokeAsync("GetPopupSelection", New Object() {sak, site, popupcode, target}, Me.GetPopupSelectionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPopupSelectionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPopupSelectionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured context, so handlers in a UI thread can touch controls
                ' directly.
                RaiseEvent GetPopupSelectionCompleted(Me, New GetPopupSelectionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPopupSelectionSource", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPopupSelectionSource(ByVal sak As String) As System.Data.DataSet
            ' The only operation in this group that sends sak alone, with no site.
            Dim results() As Object = Me.Invoke("GetPopupSelectionSource", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPopupSelectionSourceAsync(ByVal sak As String)
            Me.GetPopupSelectionSourceAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPopupSelectionSourceAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetPopupSelectionSourceOperationCompleted Is Nothing) Then
                Me.GetPopupSelectionSourceOperationCompleted = AddressOf Me.OnGetPopupSelectionSourceOperationCompleted
            End If
            ' A single-element array; the userState argument goes to InvokeAsync, not into the
            ' request.
            Me.InvokeAsync("GetPopupSelectionSource", New Object() {sak}, Me.GetPopupSelectionSourceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPopupSelectionSourceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPopupSelectionSourceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the others, errors are delivered only through invokeArgs.Error and never
                ' thrown from this callback.
                RaiseEvent GetPopupSelectionSourceCompleted(Me, New GetPopupSelectionSourceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsProcessingTimeValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsProcessingTimeValid(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean) As Boolean
            ' value travels as an XML decimal and IsRush as an XML boolean. For example, value 2.5
            ' with IsRush True sends those two values after job_type, and the Boolean reply comes
            ' back in element 0.
            Dim results() As Object = Me.Invoke("IsProcessingTimeValid", New Object() {sak, site, job_type, value, IsRush})
            ' A missing reply converts to False, so the time is treated as invalid rather than
            ' raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsProcessingTimeValidAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean)
            Me.IsProcessingTimeValidAsync(sak, site, job_type, value, IsRush, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsProcessingTimeValidAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal value As Decimal, ByVal IsRush As Boolean, ByVal userState As Object)
            If (Me.IsProcessingTimeValidOperationCompleted Is Nothing) Then
                Me.IsProcessingTimeValidOperationCompleted = AddressOf Me.OnIsProcessingTimeValidOperationCompleted
            End If
            ' The Decimal and Boolean are boxed into the object array; their positions four and
            ' five must not move.
            Me.InvokeAsync("IsProcessingTimeValid", New Object() {sak, site, job_type, value, IsRush}, Me.IsProcessingTimeValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsProcessingTimeValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsProcessingTimeValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The validity answer reaches handlers only inside the event args, so a caller
                ' that never subscribes never learns it.
                RaiseEvent IsProcessingTimeValidCompleted(Me, New IsProcessingTimeValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddBannerConfiguration", RequestElementName:="AddBannerConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseElementName:="AddBannerConfigurationResponse", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="AddBannerConfiguration1")>  _
        Public Function AddBannerConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String) As <System.Xml.Serialization.XmlElementAttribute("AddBannerConfigurationResult")> Boolean
            ' Invoke is keyed by the MessageName AddBannerConfiguration1 set in the attributes,
            ' not by the method name. RequestElementName still puts AddBannerConfiguration on the
            ' wire. byteFiles is written as base64 text inside its element, so a large file grows
            ' the request by about a third.
            Dim results() As Object = Me.Invoke("AddBannerConfiguration1", New Object() {sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url})
            ' The return element is named AddBannerConfigurationResult by the return-value
            ' attribute; its value lands in element 0 as usual.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddBannerConfiguration1Async(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String)
            ' The async methods carry the 1 suffix from the message name, so the public name
            ' differs from the blocking AddBannerConfiguration.
            Me.AddBannerConfiguration1Async(sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddBannerConfiguration1Async(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal Caption As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal FileName As String, ByVal byteFiles() As Byte, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.AddBannerConfiguration1OperationCompleted Is Nothing) Then
                Me.AddBannerConfiguration1OperationCompleted = AddressOf Me.OnAddBannerConfiguration1OperationCompleted
            End If
            ' Thirteen values in the same order as the blocking call; xpos and ypos follow
            ' byteFiles, and user and url come last.
            Me.InvokeAsync("AddBannerConfiguration1", New Object() {sak, site, bgColor, fgColor, Caption, FontName, FontSize, FileName, byteFiles, xpos, ypos, user, url}, Me.AddBannerConfiguration1OperationCompleted, userState)
        End Sub
        
        Private Sub OnAddBannerConfiguration1OperationCompleted(ByVal arg As Object)
            If (Not (Me.AddBannerConfiguration1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The suffixed event and args names match the message name so they cannot clash
                ' with another banner operation.
                RaiseEvent AddBannerConfiguration1Completed(Me, New AddBannerConfiguration1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketHeaders", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketHeaders(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends only sak and site; the header rows come back as a DataSet.
            Dim results() As Object = Me.Invoke("GetJobTicketHeaders", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketHeadersAsync(ByVal sak As String, ByVal site As String)
            Me.GetJobTicketHeadersAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketHeadersAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetJobTicketHeadersOperationCompleted Is Nothing) Then
                Me.GetJobTicketHeadersOperationCompleted = AddressOf Me.OnGetJobTicketHeadersOperationCompleted
            End If
            ' Two-element array; the request is the same as in the blocking path.
            Me.InvokeAsync("GetJobTicketHeaders", New Object() {sak, site}, Me.GetJobTicketHeadersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketHeadersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobTicketHeadersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results pass through untouched for the typed args to unpack.
                RaiseEvent GetJobTicketHeadersCompleted(Me, New GetJobTicketHeadersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmPortalConfiguration", RequestElementName:="GetFirmPortalConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseElementName:="GetFirmPortalConfigurationResponse", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="GetFirmPortalConfiguration1")>  _
        Public Function GetFirmPortalConfiguration(ByVal sak As String, ByVal site As String) As <System.Xml.Serialization.XmlElementAttribute("GetFirmPortalConfigurationResult")> System.Data.DataSet
            ' Like the banner call, the Invoke key is the MessageName GetFirmPortalConfiguration1.
            ' The request and response elements keep the unsuffixed GetFirmPortalConfiguration
            ' names, so the server sees the plain operation.
            Dim results() As Object = Me.Invoke("GetFirmPortalConfiguration1", New Object() {sak, site})
            ' The DataSet is read from the GetFirmPortalConfigurationResult element named by the
            ' return attribute.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalConfiguration1Async(ByVal sak As String, ByVal site As String)
            Me.GetFirmPortalConfiguration1Async(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalConfiguration1Async(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetFirmPortalConfiguration1OperationCompleted Is Nothing) Then
                Me.GetFirmPortalConfiguration1OperationCompleted = AddressOf Me.OnGetFirmPortalConfiguration1OperationCompleted
            End If
            ' Uses the suffixed key too; passing the plain name here would not match the message
            ' name the blocking call relies on.
            Me.InvokeAsync("GetFirmPortalConfiguration1", New Object() {sak, site}, Me.GetFirmPortalConfiguration1OperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmPortalConfiguration1OperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmPortalConfiguration1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers subscribe to GetFirmPortalConfiguration1Completed, not to an unsuffixed
                ' event.
                RaiseEvent GetFirmPortalConfiguration1Completed(Me, New GetFirmPortalConfiguration1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateMenuConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMenuConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Ten values; this overload has no portalType, which is what separates it from the
            ' next one.
            Dim results() As Object = Me.Invoke("UpdateMenuConfiguration", New Object() {sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url})
            ' False comes back both for an explicit failure and for a missing return element.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String)
            Me.UpdateMenuConfigurationAsync(sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateMenuConfigurationOperationCompleted Is Nothing) Then
                Me.UpdateMenuConfigurationOperationCompleted = AddressOf Me.OnUpdateMenuConfigurationOperationCompleted
            End If
            ' Uses the plain UpdateMenuConfiguration key; the portal-type overload below must use
            ' its suffixed key or its extra argument would be matched against this signature.
            Me.InvokeAsync("UpdateMenuConfiguration", New Object() {sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url}, Me.UpdateMenuConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMenuConfigurationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMenuConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion for this overload is separate from the portal-type version, which has
                ' its own delegate field and event.
                RaiseEvent UpdateMenuConfigurationCompleted(Me, New UpdateMenuConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update Menu Configuration by Portal " & _
            "Type", RequestElementName:="Update Menu Configuration by Portal Type", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseElementName:="Update Menu Configuration by Portal TypeResponse", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped), _
         System.Web.Services.WebMethodAttribute(MessageName:="UpdateMenuConfiguration1")>  _
        Public Function UpdateMenuConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As <System.Xml.Serialization.XmlElementAttribute("Update Menu Configuration by Portal TypeResult")> Boolean
            ' Both overloads share the method name, so Invoke tells them apart only by the
            ' MessageName UpdateMenuConfiguration1. On the wire the action and element names
            ' contain spaces. portalType sits between yPos and user, making eleven values.
            Dim results() As Object = Me.Invoke("UpdateMenuConfiguration1", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url})
            ' The result comes from the element named by the return attribute, which also contains
            ' spaces.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfiguration1Async(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            Me.UpdateMenuConfiguration1Async(sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfiguration1Async(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateMenuConfiguration1OperationCompleted Is Nothing) Then
                Me.UpdateMenuConfiguration1OperationCompleted = AddressOf Me.OnUpdateMenuConfiguration1OperationCompleted
            End If
            ' Same eleven values in the same order as the blocking overload, with portalType at
            ' position nine.
            Me.InvokeAsync("UpdateMenuConfiguration1", New Object() {sak, site, bgColor, fgColor, fontName, fontSize, xPos, yPos, portalType, user, url}, Me.UpdateMenuConfiguration1OperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateMenuConfiguration1OperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateMenuConfiguration1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the suffixed event, so subscribers to UpdateMenuConfigurationCompleted
                ' never see these results.
                RaiseEvent UpdateMenuConfiguration1Completed(Me, New UpdateMenuConfiguration1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectCodes(ByVal sak As String, ByVal strSite As String) As System.Data.DataSet
            ' The site goes to Invoke in the parameter named strSite. Only the position in the
            ' array matters, not the local name.
            Dim results() As Object = Me.Invoke("GetSiteProjectCodes", New Object() {sak, strSite})
            ' Project codes come back as a DataSet in element 0, or Nothing if the response holds
            ' none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectCodesAsync(ByVal sak As String, ByVal strSite As String)
            ' Forwards with Nothing as userState to the overload that takes a state object, the
            ' same pattern the other operations follow.
            Me.GetSiteProjectCodesAsync(sak, strSite, Nothing)
        End Sub
        
    End Class
    
End Namespace
