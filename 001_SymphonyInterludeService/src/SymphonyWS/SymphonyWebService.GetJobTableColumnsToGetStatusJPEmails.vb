' Client-side proxy for SOAP web-service operations, built on SoapHttpClientProtocol. Most
' operations here have a blocking method that sends its arguments and returns the first value of
' the reply, plus Async overloads that start the same call without blocking and report back
' through a matching Completed event. The Async overloads pass the same operation name to
' InvokeAsync, so the base class serializes their arguments using the metadata of the synchronous
' method with that name. Each operation has one callback field, created on first use, and a
' private handler that turns the base class's completion data into that operation's own event
' arguments.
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
        ''' Starts the GetProjectList call and returns at once; the result arrives later through the
        ''' GetProjectListCompleted event. The three arguments are sent in the order sak, site,
        ''' filter.
        ''' </summary>
        Public Overloads Sub GetProjectListAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            ' The callback delegate is created only on the first Async call and stored in the
            ' field, so later calls reuse the same delegate instead of making a new one each time.
            If (Me.GetProjectListOperationCompleted Is Nothing) Then
                Me.GetProjectListOperationCompleted = AddressOf Me.OnGetProjectListOperationCompleted
            End If
            ' InvokeAsync queues the request and returns without waiting. When the reply or an
            ' error arrives, the base class calls the stored callback with an
            ' InvokeCompletedEventArgs that carries the results, any exception, the cancel flag
            ' and this userState. The userState value is how a caller matches a completion to its
            ' request, and it is the key that CancelAsync uses.
            Me.InvokeAsync("GetProjectList", New Object() {sak, site, filter}, Me.GetProjectListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for GetProjectList. The base class runs it through the
        ''' synchronization context captured when the call started, so event handlers run in that
        ''' context, such as a UI thread, rather than on an arbitrary I/O thread.
        ''' </summary>
        Private Sub OnGetProjectListOperationCompleted(ByVal arg As Object)
            ' GetProjectListCompletedEvent is the hidden backing field that Visual Basic creates
            ' for the GetProjectListCompleted event. It is Nothing while no handler is attached,
            ' and in that case the result is dropped without building event arguments.
            If (Not (Me.GetProjectListCompletedEvent) Is Nothing) Then
                ' The base class always hands its callback an InvokeCompletedEventArgs typed as
                ' Object, so this cast does not fail for callbacks it invokes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed or cancelled call still raises the event; the exception travels in
                ' Error and is not thrown here, so handlers must check Error and Cancelled before
                ' they read the results.
                RaiseEvent GetProjectListCompleted(Me, New GetProjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request body is one wrapper element named after
        ''' the operation in the request namespace, with each parameter as a child element. The
        ''' response is unwrapped the same way. The first string is the SOAPAction header value sent
        ''' with the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTableColumns", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTableColumns(ByVal sak As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and returns the reply's values as an array.
            ' The argument array is matched by position to this method's parameters, so its order
            ' must match the signature exactly. A SOAP fault comes back as a thrown SoapException,
            ' not as a return value.
            Dim results() As Object = Me.Invoke("GetJobTableColumns", New Object() {sak})
            ' Element 0 is the operation's return value; a DataSet is rebuilt from the schema and
            ' rows carried in the XML reply.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload: passing Nothing as userState means the caller cannot single out
        ''' this call in the completion event or cancel it by state.
        ''' </summary>
        Public Overloads Sub GetJobTableColumnsAsync(ByVal sak As String)
            Me.GetJobTableColumnsAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as GetProjectListAsync: it creates the callback on first use, then starts
        ''' the call with a single sak argument.
        ''' </summary>
        Public Overloads Sub GetJobTableColumnsAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetJobTableColumnsOperationCompleted Is Nothing) Then
                Me.GetJobTableColumnsOperationCompleted = AddressOf Me.OnGetJobTableColumnsOperationCompleted
            End If
            Me.InvokeAsync("GetJobTableColumns", New Object() {sak}, Me.GetJobTableColumnsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobTableColumnsCompleted only when a handler is attached; results, error,
        ''' cancel flag and userState are passed on unchanged.
        ''' </summary>
        Private Sub OnGetJobTableColumnsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobTableColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTableColumnsCompleted(Me, New GetJobTableColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The sql text goes to the server as an ordinary string element. XML serialization escapes
        ''' characters such as angle brackets and ampersands for transport only and does not change
        ''' the text itself.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateGCSJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateGCSJobTicket(ByVal sak As String, ByVal sql As String) As System.Data.DataSet
            ' The two arguments are sent positionally as sak then sql; swapping them in this array
            ' would send each value under the other element name.
            Dim results() As Object = Me.Invoke("CreateGCSJobTicket", New Object() {sak, sql})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with a Nothing userState.
        ''' </summary>
        Public Overloads Sub CreateGCSJobTicketAsync(ByVal sak As String, ByVal sql As String)
            Me.CreateGCSJobTicketAsync(sak, sql, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnCreateGCSJobTicketOperationCompleted, then queues the call; the method
        ''' returns before the server has processed anything.
        ''' </summary>
        Public Overloads Sub CreateGCSJobTicketAsync(ByVal sak As String, ByVal sql As String, ByVal userState As Object)
            If (Me.CreateGCSJobTicketOperationCompleted Is Nothing) Then
                Me.CreateGCSJobTicketOperationCompleted = AddressOf Me.OnCreateGCSJobTicketOperationCompleted
            End If
            Me.InvokeAsync("CreateGCSJobTicket", New Object() {sak, sql}, Me.CreateGCSJobTicketOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the base class's completion data into CreateGCSJobTicketCompletedEventArgs;
        ''' nothing is raised when no handler is attached.
        ''' </summary>
        Private Sub OnCreateGCSJobTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateGCSJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateGCSJobTicketCompleted(Me, New CreateGCSJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like the other Boolean operations here, it reports the outcome only as the returned
        ''' flag. A transport or server fault is thrown from Invoke instead of returning False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendFloorToSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendFloorToSite(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String) As Boolean
            Dim results() As Object = Me.Invoke("AppendFloorToSite", New Object() {sak, Site, Floor, Slot, usr, url})
            ' With Option Strict Off, CType on an Object uses the Visual Basic conversion rules,
            ' so a Nothing element 0 becomes False rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Six-argument form; it adds a Nothing userState and forwards.
        ''' </summary>
        Public Overloads Sub AppendFloorToSiteAsync(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String)
            Me.AppendFloorToSiteAsync(sak, Site, Floor, Slot, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array keeps the signature order sak, Site, Floor, Slot, usr, url, which the
        ''' serializer relies on.
        ''' </summary>
        Public Overloads Sub AppendFloorToSiteAsync(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendFloorToSiteOperationCompleted Is Nothing) Then
                Me.AppendFloorToSiteOperationCompleted = AddressOf Me.OnAppendFloorToSiteOperationCompleted
            End If
            Me.InvokeAsync("AppendFloorToSite", New Object() {sak, Site, Floor, Slot, usr, url}, Me.AppendFloorToSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AppendFloorToSiteCompleted; a fault reaches handlers through the Error property
        ''' of the event arguments.
        ''' </summary>
        Private Sub OnAppendFloorToSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendFloorToSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendFloorToSiteCompleted(Me, New AppendFloorToSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Integer, Date and Decimal parameters are written as XML schema int, dateTime and decimal
        ''' values. The time zone name travels as a separate string, so StartTime and EndTime arrive
        ''' as dateTime values and the zone name is sent next to them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendPersonnelHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendPersonnelHours(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Eleven values in signature order; PNLID and DOW stay Integer and pBreak stays
            ' Decimal, so each is serialized with its own XML type rather than as text.
            Dim results() As Object = Me.Invoke("AppendPersonnelHours", New Object() {sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all eleven values plus a Nothing userState to the full overload.
        ''' </summary>
        Public Overloads Sub AppendPersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AppendPersonnelHoursAsync(sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the callback on the first call, then queues the same eleven-element argument
        ''' array as the blocking method.
        ''' </summary>
        Public Overloads Sub AppendPersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AppendPersonnelHoursOperationCompleted Is Nothing) Then
                Me.AppendPersonnelHoursOperationCompleted = AddressOf Me.OnAppendPersonnelHoursOperationCompleted
            End If
            Me.InvokeAsync("AppendPersonnelHours", New Object() {sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName}, Me.AppendPersonnelHoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in AppendPersonnelHoursCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnAppendPersonnelHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendPersonnelHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendPersonnelHoursCompleted(Me, New AppendPersonnelHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PNLID is a String here, while AppendPersonnelHours takes it as an Integer, so a caller
        ''' passing a number must convert it to text first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePersonnelHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePersonnelHours(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Arguments go in the order sak, Site, RGUID, PNLID, usr, url.
            Dim results() As Object = Me.Invoke("DeletePersonnelHours", New Object() {sak, Site, RGUID, PNLID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeletePersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String)
            Me.DeletePersonnelHoursAsync(sak, Site, RGUID, PNLID, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy callback setup, then an asynchronous call with the same six-element array.
        ''' </summary>
        Public Overloads Sub DeletePersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePersonnelHoursOperationCompleted Is Nothing) Then
                Me.DeletePersonnelHoursOperationCompleted = AddressOf Me.OnDeletePersonnelHoursOperationCompleted
            End If
            Me.InvokeAsync("DeletePersonnelHours", New Object() {sak, Site, RGUID, PNLID, usr, url}, Me.DeletePersonnelHoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeletePersonnelHoursCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnDeletePersonnelHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePersonnelHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePersonnelHoursCompleted(Me, New DeletePersonnelHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the site and floor by the SiteGUID and FloorGUID strings instead of the Site
        ''' and Floor names that AppendFloorToSite takes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteFloorInSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteFloorInSite(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five arguments in signature order; element 0 of the reply is the result flag.
            Dim results() As Object = Me.Invoke("DeleteFloorInSite", New Object() {sak, SiteGUID, FloorGUID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteFloorInSiteAsync(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteFloorInSiteAsync(sak, SiteGUID, FloorGUID, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate-then-InvokeAsync sequence as the other operations.
        ''' </summary>
        Public Overloads Sub DeleteFloorInSiteAsync(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteFloorInSiteOperationCompleted Is Nothing) Then
                Me.DeleteFloorInSiteOperationCompleted = AddressOf Me.OnDeleteFloorInSiteOperationCompleted
            End If
            Me.InvokeAsync("DeleteFloorInSite", New Object() {sak, SiteGUID, FloorGUID, usr, url}, Me.DeleteFloorInSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes results, error, cancel flag and userState to DeleteFloorInSiteCompletedEventArgs
        ''' unchanged.
        ''' </summary>
        Private Sub OnDeleteFloorInSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFloorInSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFloorInSiteCompleted(Me, New DeleteFloorInSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and returns whatever DataSet the server sends back; no site is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetInstanceLogo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInstanceLogo(ByVal sak As String) As System.Data.DataSet
            ' A one-element array holding only sak.
            Dim results() As Object = Me.Invoke("GetInstanceLogo", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetInstanceLogoAsync(ByVal sak As String)
            Me.GetInstanceLogoAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the GetInstanceLogo callback once, then starts the call.
        ''' </summary>
        Public Overloads Sub GetInstanceLogoAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetInstanceLogoOperationCompleted Is Nothing) Then
                Me.GetInstanceLogoOperationCompleted = AddressOf Me.OnGetInstanceLogoOperationCompleted
            End If
            Me.InvokeAsync("GetInstanceLogo", New Object() {sak}, Me.GetInstanceLogoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetInstanceLogoCompleted with the wrapped completion data.
        ''' </summary>
        Private Sub OnGetInstanceLogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInstanceLogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInstanceLogoCompleted(Me, New GetInstanceLogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute sends byteFiles as base64 text inside one element, so the
        ''' message grows by about a third: 3,000 bytes of file become 4,000 characters of base64.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateInstanceLogo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateInstanceLogo(ByVal sak As String, ByVal site As String, ByVal filename As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String) As Boolean
            ' The byte array is placed fourth, after filename, to match the signature.
            Dim results() As Object = Me.Invoke("UpdateInstanceLogo", New Object() {sak, site, filename, byteFiles, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload has no base64 attribute of its own; InvokeAsync serializes with the
        ''' metadata of the synchronous UpdateInstanceLogo, so the bytes are still sent as base64.
        ''' </summary>
        Public Overloads Sub UpdateInstanceLogoAsync(ByVal sak As String, ByVal site As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String)
            Me.UpdateInstanceLogoAsync(sak, site, filename, byteFiles, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Queues the upload with the same six-element array; byteFiles is handed to the serializer
        ''' as it is at the time of the call.
        ''' </summary>
        Public Overloads Sub UpdateInstanceLogoAsync(ByVal sak As String, ByVal site As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateInstanceLogoOperationCompleted Is Nothing) Then
                Me.UpdateInstanceLogoOperationCompleted = AddressOf Me.OnUpdateInstanceLogoOperationCompleted
            End If
            Me.InvokeAsync("UpdateInstanceLogo", New Object() {sak, site, filename, byteFiles, user, url}, Me.UpdateInstanceLogoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateInstanceLogoCompleted for attached handlers.
        ''' </summary>
        Private Sub OnUpdateInstanceLogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInstanceLogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInstanceLogoCompleted(Me, New UpdateInstanceLogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter order differs from UpdateInstanceLogo: site comes after byteFiles here, not
        ''' before filename, so code copied between the two calls must be reordered.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertPreviewImage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertPreviewImage(ByVal sak As String, ByVal imagename As String, ByVal filename As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' Seven arguments with byteFiles in fourth place; the base64 attribute on the
            ' parameter governs how it is encoded.
            Dim results() As Object = Me.Invoke("InsertPreviewImage", New Object() {sak, imagename, filename, byteFiles, site, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub InsertPreviewImageAsync(ByVal sak As String, ByVal imagename As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal site As String, ByVal user As String, ByVal url As String)
            Me.InsertPreviewImageAsync(sak, imagename, filename, byteFiles, site, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds the callback, then queues the upload.
        ''' </summary>
        Public Overloads Sub InsertPreviewImageAsync(ByVal sak As String, ByVal imagename As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.InsertPreviewImageOperationCompleted Is Nothing) Then
                Me.InsertPreviewImageOperationCompleted = AddressOf Me.OnInsertPreviewImageOperationCompleted
            End If
            Me.InvokeAsync("InsertPreviewImage", New Object() {sak, imagename, filename, byteFiles, site, user, url}, Me.InsertPreviewImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data in InsertPreviewImageCompletedEventArgs.
        ''' </summary>
        Private Sub OnInsertPreviewImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertPreviewImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertPreviewImageCompleted(Me, New InsertPreviewImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The completed Date is sent as an XML dateTime value beside the site and staff_id
        ''' strings, and the matching rows come back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPCompleted", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPCompleted(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' Four arguments in the order sak, site, completed, staff_id.
            Dim results() As Object = Me.Invoke("GetStatusJPCompleted", New Object() {sak, site, completed, staff_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStatusJPCompletedAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            Me.GetStatusJPCompletedAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-callback setup and asynchronous dispatch as the blocking call.
        ''' </summary>
        Public Overloads Sub GetStatusJPCompletedAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            If (Me.GetStatusJPCompletedOperationCompleted Is Nothing) Then
                Me.GetStatusJPCompletedOperationCompleted = AddressOf Me.OnGetStatusJPCompletedOperationCompleted
            End If
            Me.InvokeAsync("GetStatusJPCompleted", New Object() {sak, site, completed, staff_id}, Me.GetStatusJPCompletedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is GetStatusJPCompletedCompleted because the operation name already ends in
        ''' Completed; its backing field gets the usual Event suffix.
        ''' </summary>
        Private Sub OnGetStatusJPCompletedOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusJPCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusJPCompletedCompleted(Me, New GetStatusJPCompletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature as GetStatusJPCompleted, including the Date parameter named completed,
        ''' but it calls a different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPCancelled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPCancelled(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String) As System.Data.DataSet
            ' The operation name string, not the method name, selects the remote call, so this
            ' string must stay GetStatusJPCancelled.
            Dim results() As Object = Me.Invoke("GetStatusJPCancelled", New Object() {sak, site, completed, staff_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStatusJPCancelledAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String)
            Me.GetStatusJPCancelledAsync(sak, site, completed, staff_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the callback, then queues the call with the same four values.
        ''' </summary>
        Public Overloads Sub GetStatusJPCancelledAsync(ByVal sak As String, ByVal site As String, ByVal completed As Date, ByVal staff_id As String, ByVal userState As Object)
            If (Me.GetStatusJPCancelledOperationCompleted Is Nothing) Then
                Me.GetStatusJPCancelledOperationCompleted = AddressOf Me.OnGetStatusJPCancelledOperationCompleted
            End If
            Me.InvokeAsync("GetStatusJPCancelled", New Object() {sak, site, completed, staff_id}, Me.GetStatusJPCancelledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetStatusJPCancelledCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetStatusJPCancelledOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusJPCancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusJPCancelledCompleted(Me, New GetStatusJPCancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and site, with no date or staff filter, and returns the server's DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStatusJPEmails", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatusJPEmails(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' A two-element array in signature order.
            Dim results() As Object = Me.Invoke("GetStatusJPEmails", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetStatusJPEmailsAsync(ByVal sak As String, ByVal site As String)
            Me.GetStatusJPEmailsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Binds OnGetStatusJPEmailsOperationCompleted on first use and starts the call.
        ''' </summary>
        Public Overloads Sub GetStatusJPEmailsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetStatusJPEmailsOperationCompleted Is Nothing) Then
                Me.GetStatusJPEmailsOperationCompleted = AddressOf Me.OnGetStatusJPEmailsOperationCompleted
            End If
            Me.InvokeAsync("GetStatusJPEmails", New Object() {sak, site}, Me.GetStatusJPEmailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the GetStatusJPEmails result, error or cancellation to attached handlers
        ''' through GetStatusJPEmailsCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetStatusJPEmailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStatusJPEmailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStatusJPEmailsCompleted(Me, New GetStatusJPEmailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
