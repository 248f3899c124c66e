' Wraps remote SOAP operations so callers can run them either blocking or in the background. For
' most operations there is a blocking function that packs its arguments into an object array and
' hands it to the base class's Invoke, a short async overload that fills in a Nothing user state,
' a full async overload that starts InvokeAsync, and a private callback that turns the finished
' call into a typed Completed event. A callback delegate field per operation is created lazily on
' the first async start and reused afterwards. Results come back as an object array, with the
' return value first and any ByRef values after it.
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
        ''' Runs when InvokeAsync finishes a GetJobTableColumns call. The argument arrives as
        ''' Object, so it is cast to InvokeCompletedEventArgs before its parts are forwarded.
        ''' </summary>
        Private Sub OnGetJobTableColumnsOperationCompleted(ByVal arg As Object)
            ' GetJobTableColumnsCompletedEvent is the hidden backing field VB creates for the
            ' event and is Nothing while no handler is attached. In that case the result,
            ' including any error, is dropped without notice.
            If (Not (Me.GetJobTableColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTableColumnsCompleted(Me, New GetJobTableColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal style places the arguments inside an element named after the operation,
        ''' one child element per parameter, named exactly as the parameter is written. Renaming or
        ''' re-casing a parameter here therefore changes the XML sent to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateGCSJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CreateGCSJobTicket(ByVal sak As String, ByVal sql As String) As System.Data.DataSet
            ' Invoke matches array entries to parameters by position, so the order must follow the
            ' signature. A SOAP fault or HTTP failure is thrown here as an exception instead of
            ' returning a value.
            Dim results() As Object = Me.Invoke("CreateGCSJobTicket", New Object() {sak, sql})
            ' Index 0 always holds the operation's return value. A missing DataSet comes back as
            ' Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state. Completion events for
        ''' overlapping calls then cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub CreateGCSJobTicketAsync(ByVal sak As String, ByVal sql As String)
            Me.CreateGCSJobTicketAsync(sak, sql, Nothing)
        End Sub
        
        ''' <summary>
        ''' The optional userState is handed back unchanged in the completion event, so callers can
        ''' match each result to the request that produced it.
        ''' </summary>
        Public Overloads Sub CreateGCSJobTicketAsync(ByVal sak As String, ByVal sql As String, ByVal userState As Object)
            ' The delegate is built only once and cached, so every later async call reuses the
            ' same callback instance.
            If (Me.CreateGCSJobTicketOperationCompleted Is Nothing) Then
                Me.CreateGCSJobTicketOperationCompleted = AddressOf Me.OnCreateGCSJobTicketOperationCompleted
            End If
            ' Returns as soon as the call is queued. The result, an exception, or a cancellation
            ' arrives later through OnCreateGCSJobTicketOperationCompleted, never as a return
            ' value or a thrown error here.
            Me.InvokeAsync("CreateGCSJobTicket", New Object() {sak, sql}, Me.CreateGCSJobTicketOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages the base-class completion data, meaning results array, error, cancelled flag
        ''' and user state, into the operation-specific event args. A failed call therefore still
        ''' raises the event, with Error set.
        ''' </summary>
        Private Sub OnCreateGCSJobTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateGCSJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateGCSJobTicketCompleted(Me, New CreateGCSJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding as the other operations. The request element names come
        ''' from Site, Floor, Slot and the other parameters as spelled here, so their exact spelling
        ''' matters on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendFloorToSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AppendFloorToSite(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The six values are sent in the order declared: key, site, floor, slot, user, url.
            Dim results() As Object = Me.Invoke("AppendFloorToSite", New Object() {sak, Site, Floor, Slot, usr, url})
            ' Converts the first result to Boolean. Under VB conversion rules, a Nothing result
            ' becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendFloorToSiteAsync(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String)
            Me.AppendFloorToSiteAsync(sak, Site, Floor, Slot, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendFloorToSiteAsync(ByVal sak As String, ByVal Site As String, ByVal Floor As String, ByVal Slot As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendFloorToSiteOperationCompleted Is Nothing) Then
                Me.AppendFloorToSiteOperationCompleted = AddressOf Me.OnAppendFloorToSiteOperationCompleted
            End If
            Me.InvokeAsync("AppendFloorToSite", New Object() {sak, Site, Floor, Slot, usr, url}, Me.AppendFloorToSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendFloorToSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendFloorToSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendFloorToSiteCompleted(Me, New AppendFloorToSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a mix of value types: PNLID and DOW as Integer, start and end as Date, and pBreak
        ''' as Decimal. The serializer writes each according to its .NET type, for example the Date
        ''' values as XML dateTime text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendPersonnelHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function AppendPersonnelHours(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' All eleven arguments must stay in declaration order, with tzStandardName last. The
            ' zone name travels as plain text next to the two times.
            Dim results() As Object = Me.Invoke("AppendPersonnelHours", New Object() {sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendPersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AppendPersonnelHoursAsync(sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub AppendPersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal PNLID As Integer, ByVal Floor As String, ByVal DOW As Integer, ByVal StartTime As Date, ByVal EndTime As Date, ByVal pBreak As Decimal, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AppendPersonnelHoursOperationCompleted Is Nothing) Then
                Me.AppendPersonnelHoursOperationCompleted = AddressOf Me.OnAppendPersonnelHoursOperationCompleted
            End If
            ' The async path builds the same eleven-element array. Any change to the parameter
            ' list must be copied into both this array and the one in the blocking function.
            Me.InvokeAsync("AppendPersonnelHours", New Object() {sak, Site, PNLID, Floor, DOW, StartTime, EndTime, pBreak, usr, url, tzStandardName}, Me.AppendPersonnelHoursOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendPersonnelHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendPersonnelHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendPersonnelHoursCompleted(Me, New AppendPersonnelHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here PNLID is a String, while AppendPersonnelHours sends it as an Integer. Each
        ''' operation's own signature decides how the value is serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePersonnelHours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeletePersonnelHours(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String) As Boolean
            Dim results() As Object = Me.Invoke("DeletePersonnelHours", New Object() {sak, Site, RGUID, PNLID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeletePersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String)
            Me.DeletePersonnelHoursAsync(sak, Site, RGUID, PNLID, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeletePersonnelHoursAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal PNLID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePersonnelHoursOperationCompleted Is Nothing) Then
                Me.DeletePersonnelHoursOperationCompleted = AddressOf Me.OnDeletePersonnelHoursOperationCompleted
            End If
            Me.InvokeAsync("DeletePersonnelHours", New Object() {sak, Site, RGUID, PNLID, usr, url}, Me.DeletePersonnelHoursOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePersonnelHoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePersonnelHoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePersonnelHoursCompleted(Me, New DeletePersonnelHoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the floor and site by the two GUID strings the caller passes. Nothing is
        ''' checked locally, and any bad value is up to the server to reject.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteFloorInSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function DeleteFloorInSite(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            Dim results() As Object = Me.Invoke("DeleteFloorInSite", New Object() {sak, SiteGUID, FloorGUID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteFloorInSiteAsync(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteFloorInSiteAsync(sak, SiteGUID, FloorGUID, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteFloorInSiteAsync(ByVal sak As String, ByVal SiteGUID As String, ByVal FloorGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteFloorInSiteOperationCompleted Is Nothing) Then
                Me.DeleteFloorInSiteOperationCompleted = AddressOf Me.OnDeleteFloorInSiteOperationCompleted
            End If
            Me.InvokeAsync("DeleteFloorInSite", New Object() {sak, SiteGUID, FloorGUID, usr, url}, Me.DeleteFloorInSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteFloorInSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteFloorInSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteFloorInSiteCompleted(Me, New DeleteFloorInSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the key argument and returns whatever DataSet the server sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetInstanceLogo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetInstanceLogo(ByVal sak As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetInstanceLogo", New Object() {sak})
            ' The DataSet is rebuilt on this side from the serialized response, so changes made to
            ' it are not sent back to the server.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetInstanceLogoAsync(ByVal sak As String)
            Me.GetInstanceLogoAsync(sak, Nothing)
        End Sub
        
        Public Overloads Sub GetInstanceLogoAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetInstanceLogoOperationCompleted Is Nothing) Then
                Me.GetInstanceLogoOperationCompleted = AddressOf Me.OnGetInstanceLogoOperationCompleted
            End If
            Me.InvokeAsync("GetInstanceLogo", New Object() {sak}, Me.GetInstanceLogoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetInstanceLogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInstanceLogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInstanceLogoCompleted(Me, New GetInstanceLogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The XmlElement attribute with base64Binary means the byteFiles array travels as base64
        ''' text inside its XML element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateInstanceLogo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateInstanceLogo(ByVal sak As String, ByVal site As String, ByVal filename As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String) As Boolean
            ' Serialization settings are looked up by the operation name, so the base64 handling
            ' declared on the blocking signature also applies to the async overloads, which carry
            ' no attribute of their own.
            Dim results() As Object = Me.Invoke("UpdateInstanceLogo", New Object() {sak, site, filename, byteFiles, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateInstanceLogoAsync(ByVal sak As String, ByVal site As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String)
            Me.UpdateInstanceLogoAsync(sak, site, filename, byteFiles, user, url, Nothing)
        End Sub
        
        Public Overloads Sub UpdateInstanceLogoAsync(ByVal sak As String, ByVal site As String, ByVal filename As String, ByVal byteFiles() As Byte, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateInstanceLogoOperationCompleted Is Nothing) Then
                Me.UpdateInstanceLogoOperationCompleted = AddressOf Me.OnUpdateInstanceLogoOperationCompleted
            End If
            ' The byte array is passed by reference into the request array. Changing it after this
            ' call returns but before the request is serialized could change what gets sent.
            Me.InvokeAsync("UpdateInstanceLogo", New Object() {sak, site, filename, byteFiles, user, url}, Me.UpdateInstanceLogoOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateInstanceLogoOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateInstanceLogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateInstanceLogoCompleted(Me, New UpdateInstanceLogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a start and end time for a resource together with a time-zone standard name. The
        ''' Date values go out exactly as given, and no conversion is done on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_OfflineAdd", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Resource_OfflineAdd(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As Boolean
            Dim results() As Object = Me.Invoke("Resource_OfflineAdd", New Object() {sak, RESOURCEGUID, startTime, endTime, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Resource_OfflineAddAsync(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            Me.Resource_OfflineAddAsync(sak, RESOURCEGUID, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Resource_OfflineAddAsync(ByVal sak As String, ByVal RESOURCEGUID As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.Resource_OfflineAddOperationCompleted Is Nothing) Then
                Me.Resource_OfflineAddOperationCompleted = AddressOf Me.OnResource_OfflineAddOperationCompleted
            End If
            Me.InvokeAsync("Resource_OfflineAdd", New Object() {sak, RESOURCEGUID, startTime, endTime, tzStandardName}, Me.Resource_OfflineAddOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_OfflineAddOperationCompleted(ByVal arg As Object)
            If (Not (Me.Resource_OfflineAddCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_OfflineAddCompleted(Me, New Resource_OfflineAddCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Needs only the key and the GUID string of the offline entry. The Boolean result is read
        ''' from index 0, like the other update operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_OfflineRemove", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Resource_OfflineRemove(ByVal sak As String, ByVal offlineRGUID As String) As Boolean
            Dim results() As Object = Me.Invoke("Resource_OfflineRemove", New Object() {sak, offlineRGUID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Resource_OfflineRemoveAsync(ByVal sak As String, ByVal offlineRGUID As String)
            Me.Resource_OfflineRemoveAsync(sak, offlineRGUID, Nothing)
        End Sub
        
        Public Overloads Sub Resource_OfflineRemoveAsync(ByVal sak As String, ByVal offlineRGUID As String, ByVal userState As Object)
            If (Me.Resource_OfflineRemoveOperationCompleted Is Nothing) Then
                Me.Resource_OfflineRemoveOperationCompleted = AddressOf Me.OnResource_OfflineRemoveOperationCompleted
            End If
            Me.InvokeAsync("Resource_OfflineRemove", New Object() {sak, offlineRGUID}, Me.Resource_OfflineRemoveOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_OfflineRemoveOperationCompleted(ByVal arg As Object)
            If (Not (Me.Resource_OfflineRemoveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_OfflineRemoveCompleted(Me, New Resource_OfflineRemoveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Asks for offline times for one named resource at a site within a date window. The rows
        ''' come back as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Resource_Offline_Times(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Resource_Offline_Times", New Object() {sak, site, rscName, startTime, endTime, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Resource_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            Me.Resource_Offline_TimesAsync(sak, site, rscName, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Resource_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal rscName As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.Resource_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Resource_Offline_TimesOperationCompleted = AddressOf Me.OnResource_Offline_TimesOperationCompleted
            End If
            Me.InvokeAsync("Resource_Offline_Times", New Object() {sak, site, rscName, startTime, endTime, tzStandardName}, Me.Resource_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_Offline_TimesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Resource_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_Offline_TimesCompleted(Me, New Resource_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like Resource_Offline_Times but without a resource name, so it covers the whole site for
        ''' the same window and time-zone name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Site_Offline_Times", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function Resource_Site_Offline_Times(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("Resource_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Resource_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String)
            Me.Resource_Site_Offline_TimesAsync(sak, site, startTime, endTime, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub Resource_Site_Offline_TimesAsync(ByVal sak As String, ByVal site As String, ByVal startTime As Date, ByVal endTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.Resource_Site_Offline_TimesOperationCompleted Is Nothing) Then
                Me.Resource_Site_Offline_TimesOperationCompleted = AddressOf Me.OnResource_Site_Offline_TimesOperationCompleted
            End If
            Me.InvokeAsync("Resource_Site_Offline_Times", New Object() {sak, site, startTime, endTime, tzStandardName}, Me.Resource_Site_Offline_TimesOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_Site_Offline_TimesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Resource_Site_Offline_TimesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_Site_Offline_TimesCompleted(Me, New Resource_Site_Offline_TimesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' str is ByRef: its current value is sent with the request, and it is then overwritten
        ''' with the value the server returns for the same parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UploadHelp", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UploadHelp(ByVal sak As String, ByVal fn As String, ByRef str As String) As Boolean
            ' Because str is a ByRef parameter, the response has a second slot, so the results
            ' array has two entries instead of one.
            Dim results() As Object = Me.Invoke("UploadHelp", New Object() {sak, fn, str})
            ' results(1) holds the returned value of str. Assigning it before the return is what
            ' lets the caller see the updated string after the call.
            str = CType(results(1),String)
            ' The Boolean result is still at index 0, ahead of the ByRef output.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' In the async overloads str is ByVal, so the caller's variable never changes. The
        ''' server's returned string can only be read from the results passed to the completion
        ''' handler.
        ''' </summary>
        Public Overloads Sub UploadHelpAsync(ByVal sak As String, ByVal fn As String, ByVal str As String)
            Me.UploadHelpAsync(sak, fn, str, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as the other operations, with
        ''' OnUploadHelpOperationCompleted as the callback.
        ''' </summary>
        Public Overloads Sub UploadHelpAsync(ByVal sak As String, ByVal fn As String, ByVal str As String, ByVal userState As Object)
            If (Me.UploadHelpOperationCompleted Is Nothing) Then
                Me.UploadHelpOperationCompleted = AddressOf Me.OnUploadHelpOperationCompleted
            End If
            ' The same three-element array as the blocking call. The caller's userState rides
            ' along and is handed back with the completed result.
            Me.InvokeAsync("UploadHelp", New Object() {sak, fn, str}, Me.UploadHelpOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
