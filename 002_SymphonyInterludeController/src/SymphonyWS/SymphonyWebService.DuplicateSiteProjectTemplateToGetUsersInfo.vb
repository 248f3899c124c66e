' Sends each remote SOAP operation for site, template, job and user queries, in three forms per
' operation. The blocking function packs its arguments into an array, passes them to Invoke and
' casts the first returned value. Each operation has a pair of async overloads: the short one
' forwards Nothing as userState to the long one, and the long one starts InvokeAsync. A private
' callback then turns the InvokeCompletedEventArgs into the operation's typed completed event.
' Each async path creates one callback delegate per operation on first use, keeps it in a field
' and reuses it on later calls. Every method runs on one SoapHttpClientProtocol instance, so they
' all share its Url, credentials, Timeout and pending asynchronous calls.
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
        ''' The attribute binds the method to its SOAP operation. The first string is sent as the
        ''' SOAPAction header, and the request and response namespaces must match the service's, or
        ''' the body will not be recognised and the reply will not deserialize. Literal use with
        ''' Wrapped style puts one element named after the operation in the body, with one child per
        ''' parameter named exactly as the parameter is declared. Renaming a parameter here
        ''' therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DuplicateSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String) As Boolean
            ' Invoke finds this method's SOAP metadata by the name in its first argument, so that
            ' string must equal the method's own name. The array must list the arguments in the
            ' signature's order; here url comes before user. The call blocks until the reply
            ' arrives or Timeout elapses, and SOAP faults or transport failures reach the caller
            ' as exceptions.
            Dim results() As Object = Me.Invoke("DuplicateSiteProjectTemplate", New Object() {sak, site, GUID, dSite, projCode, DupProjCode, url, user})
            ' Index 0 holds the operation's return value. Under VB conversion rules a Nothing
            ' there becomes False, so an absent result and a False reply look the same to the
            ' caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so the completed event for this call carries Nothing in
        ''' UserState and cannot be told apart from other calls started the same way.
        ''' </summary>
        Public Overloads Sub DuplicateSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String)
            Me.DuplicateSiteProjectTemplateAsync(sak, site, GUID, dSite, projCode, DupProjCode, url, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns at once; the outcome arrives only through
        ''' DuplicateSiteProjectTemplateCompleted. userState travels unchanged into the event args
        ''' and is the token CancelAsync takes to cancel this particular call, so overlapping calls
        ''' need distinct state objects.
        ''' </summary>
        Public Overloads Sub DuplicateSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The callback delegate is created only on the first async call of this operation on
            ' this instance. Later calls reuse the stored delegate instead of building a new one.
            If (Me.DuplicateSiteProjectTemplateOperationCompleted Is Nothing) Then
                Me.DuplicateSiteProjectTemplateOperationCompleted = AddressOf Me.OnDuplicateSiteProjectTemplateOperationCompleted
            End If
            ' InvokeAsync takes its SOAP metadata from the blocking method named in the first
            ' argument, so this array must follow that method's parameter order even though it is
            ' built here. When the reply or an error arrives, the cached callback is posted
            ' through the synchronization context captured at this call, so in a UI application it
            ' runs on the calling thread.
            Me.InvokeAsync("DuplicateSiteProjectTemplate", New Object() {sak, site, GUID, dSite, projCode, DupProjCode, url, user}, Me.DuplicateSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion that InvokeAsync posts; arg holds the InvokeCompletedEventArgs
        ''' it built, and the cast below relies on that.
        ''' </summary>
        Private Sub OnDuplicateSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            ' Reads the backing field that VB creates for the event. When nobody has subscribed,
            ' the typed args object is never built and the result is dropped.
            If (Not (Me.DuplicateSiteProjectTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. When Error is
                ' set or Cancelled is true there may be no service reply, so handlers must check
                ' those before reading the result.
                RaiseEvent DuplicateSiteProjectTemplateCompleted(Me, New DuplicateSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding pattern as the template duplication call. With Wrapped style each of the
        ''' fourteen parameters becomes a child element named as declared, so job_type, non_prod and
        ''' autoclose appear on the wire with those exact spellings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateJobTemplate(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String) As Boolean
            ' Here user comes before url, the reverse of DuplicateSiteProjectTemplate, so code
            ' that moves arguments between the two must keep each method's own order. non_prod
            ' travels as an integer, while the five flags after it travel as booleans.
            Dim results() As Object = Me.Invoke("CreateJobTemplate", New Object() {sak, site, job_type, display_name, job_title, job_description, non_prod, enable, track, nqueue, oliver, autoclose, user, url})
            ' As in the other Boolean call, a Nothing at index 0 converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub CreateJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String)
            Me.CreateJobTemplateAsync(sak, site, job_type, display_name, job_title, job_description, non_prod, enable, track, nqueue, oliver, autoclose, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Fourteen arguments are copied into the async request in the blocking method's order.
        ''' Reordering parameters in one form and not the other would send values under the wrong
        ''' element names.
        ''' </summary>
        Public Overloads Sub CreateJobTemplateAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal display_name As String, ByVal job_title As String, ByVal job_description As String, ByVal non_prod As Integer, ByVal enable As Boolean, ByVal track As Boolean, ByVal nqueue As Boolean, ByVal oliver As Boolean, ByVal autoclose As Boolean, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The stored delegate is shared by every CreateJobTemplate async call on this
            ' instance.
            If (Me.CreateJobTemplateOperationCompleted Is Nothing) Then
                Me.CreateJobTemplateOperationCompleted = AddressOf Me.OnCreateJobTemplateOperationCompleted
            End If
            Me.InvokeAsync("CreateJobTemplate", New Object() {sak, site, job_type, display_name, job_title, job_description, non_prod, enable, track, nqueue, oliver, autoclose, user, url}, Me.CreateJobTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateJobTemplateOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is ignored, including any Error it carries.
            If (Not (Me.CreateJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateJobTemplateCompleted(Me, New CreateJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes sak and an integer rid, and expects a DataSet back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobCategory(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSiteJobCategory", New Object() {sak, rid})
            ' Converting Nothing to a reference type gives Nothing, so when index 0 is empty the
            ' caller gets Nothing rather than an empty DataSet. Test for it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteJobCategoryAsync(ByVal sak As String, ByVal rid As Integer)
            ' Short form with no user state.
            Me.GetSiteJobCategoryAsync(sak, rid, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteJobCategoryAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            ' Created once per instance; later GetSiteJobCategory calls reuse it.
            If (Me.GetSiteJobCategoryOperationCompleted Is Nothing) Then
                Me.GetSiteJobCategoryOperationCompleted = AddressOf Me.OnGetSiteJobCategoryOperationCompleted
            End If
            ' The rid value is sent as an integer element next to sak, in the same order as the
            ' blocking call.
            Me.InvokeAsync("GetSiteJobCategory", New Object() {sak, rid}, Me.GetSiteJobCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobCategoryOperationCompleted(ByVal arg As Object)
            ' Skips building the args when no handler is attached.
            If (Not (Me.GetSiteJobCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call reaches the handler through Error, while the DataSet is reached
                ' through Results.
                RaiseEvent GetSiteJobCategoryCompleted(Me, New GetSiteJobCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetSiteOpenPT and GetSiteOpenJT take identical parameter lists and differ only in the
        ''' operation they name. A wrong string in Invoke would call the other operation with
        ''' arguments that still look valid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenPT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenPT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String) As System.Data.DataSet
            ' tzStandardName goes out as plain text with no client-side check, and prodtype as an
            ' integer element.
            Dim results() As Object = Me.Invoke("GetSiteOpenPT", New Object() {sak, site, role, prodtype, tzStandardName})
            ' As with the other DataSet calls, a Nothing at index 0 is returned as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteOpenPTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String)
            Me.GetSiteOpenPTAsync(sak, site, role, prodtype, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState must be distinct per overlapping call if calls are to be cancelled or told
        ''' apart.
        ''' </summary>
        Public Overloads Sub GetSiteOpenPTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetSiteOpenPTOperationCompleted Is Nothing) Then
                Me.GetSiteOpenPTOperationCompleted = AddressOf Me.OnGetSiteOpenPTOperationCompleted
            End If
            ' Sends the same five values as the blocking form, in the same order.
            Me.InvokeAsync("GetSiteOpenPT", New Object() {sak, site, role, prodtype, tzStandardName}, Me.GetSiteOpenPTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenPTOperationCompleted(ByVal arg As Object)
            ' The typed event is raised only when a handler has been attached.
            If (Not (Me.GetSiteOpenPTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteOpenPTCompleted(Me, New GetSiteOpenPTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors GetSiteOpenPT with the same five parameters; only the SOAPAction and operation
        ''' name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteOpenJT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteOpenJT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String) As System.Data.DataSet
            ' The operation-name string must stay "GetSiteOpenJT" to pick up this method's
            ' metadata, not its twin's.
            Dim results() As Object = Me.Invoke("GetSiteOpenJT", New Object() {sak, site, role, prodtype, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteOpenJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String)
            ' Delegates with Nothing as the user state.
            Me.GetSiteOpenJTAsync(sak, site, role, prodtype, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteOpenJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal prodtype As Integer, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate field for this operation is separate from the one for GetSiteOpenPT, so
            ' each completion reaches its own event.
            If (Me.GetSiteOpenJTOperationCompleted Is Nothing) Then
                Me.GetSiteOpenJTOperationCompleted = AddressOf Me.OnGetSiteOpenJTOperationCompleted
            End If
            ' Starts the request in the background; the result comes only through
            ' GetSiteOpenJTCompleted.
            Me.InvokeAsync("GetSiteOpenJT", New Object() {sak, site, role, prodtype, tzStandardName}, Me.GetSiteOpenJTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteOpenJTOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteOpenJTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Args are forwarded unchanged, so handlers must check Error and Cancelled first.
                RaiseEvent GetSiteOpenJTCompleted(Me, New GetSiteOpenJTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the open queries, this takes type as a String instead of an integer prodtype, and
        ''' adds AsOfDate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteBillableJT", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteBillableJT(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date) As System.Data.DataSet
            ' XmlSerializer writes AsOfDate as an xsd dateTime whose offset depends on the value's
            ' Kind. A Local value carries the machine's offset, a Utc value a Z suffix and an
            ' Unspecified value no offset, so the same clock time can reach the server as
            ' different instants.
            Dim results() As Object = Me.Invoke("GetSiteBillableJT", New Object() {sak, site, role, type, tzStandardName, AsOfDate})
            ' Returns Nothing when index 0 is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteBillableJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date)
            ' Passes Nothing as userState so the short form shares the long form's path.
            Me.GetSiteBillableJTAsync(sak, site, role, type, tzStandardName, AsOfDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Date is held in the argument array until InvokeAsync serializes it.
        ''' </summary>
        Public Overloads Sub GetSiteBillableJTAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal type As String, ByVal tzStandardName As String, ByVal AsOfDate As Date, ByVal userState As Object)
            If (Me.GetSiteBillableJTOperationCompleted Is Nothing) Then
                Me.GetSiteBillableJTOperationCompleted = AddressOf Me.OnGetSiteBillableJTOperationCompleted
            End If
            ' AsOfDate is serialized here by the same rules as in the blocking call, so its Kind
            ' matters equally.
            Me.InvokeAsync("GetSiteBillableJT", New Object() {sak, site, role, type, tzStandardName, AsOfDate}, Me.GetSiteBillableJTOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteBillableJTOperationCompleted(ByVal arg As Object)
            ' Same subscriber check as the other callbacks.
            If (Not (Me.GetSiteBillableJTCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteBillableJTCompleted(Me, New GetSiteBillableJTCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetActiveSites and GetSites both take only sak, so the operation name alone chooses
        ''' which data set comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetActiveSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetActiveSites(ByVal sak As String) As System.Data.DataSet
            ' A single-element array; Invoke still needs the array form even for one argument.
            Dim results() As Object = Me.Invoke("GetActiveSites", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetActiveSitesAsync(ByVal sak As String)
            ' Short form with no user state.
            Me.GetActiveSitesAsync(sak, Nothing)
        End Sub
        
        Public Overloads Sub GetActiveSitesAsync(ByVal sak As String, ByVal userState As Object)
            ' The delegate is cached per instance on the first asynchronous call.
            If (Me.GetActiveSitesOperationCompleted Is Nothing) Then
                Me.GetActiveSitesOperationCompleted = AddressOf Me.OnGetActiveSitesOperationCompleted
            End If
            ' Returns before the service replies; read the result in GetActiveSitesCompleted.
            Me.InvokeAsync("GetActiveSites", New Object() {sak}, Me.GetActiveSitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetActiveSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetActiveSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState reach the handler unchanged.
                RaiseEvent GetActiveSitesCompleted(Me, New GetActiveSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same single argument as GetActiveSites but names a different SOAP operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSites(ByVal sak As String) As System.Data.DataSet
            ' The "GetSites" string must match this method's name for Invoke to find its metadata.
            Dim results() As Object = Me.Invoke("GetSites", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSitesAsync(ByVal sak As String)
            Me.GetSitesAsync(sak, Nothing)
        End Sub
        
        Public Overloads Sub GetSitesAsync(ByVal sak As String, ByVal userState As Object)
            ' This operation keeps its own stored delegate, separate from GetActiveSites.
            If (Me.GetSitesOperationCompleted Is Nothing) Then
                Me.GetSitesOperationCompleted = AddressOf Me.OnGetSitesOperationCompleted
            End If
            ' Sends only sak, like the blocking form.
            Me.InvokeAsync("GetSites", New Object() {sak}, Me.GetSitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSitesOperationCompleted(ByVal arg As Object)
            ' No handler means the reply is discarded.
            If (Not (Me.GetSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSitesCompleted(Me, New GetSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up data for one site, sending the site as a string element after sak.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteInfo(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSiteInfo", New Object() {sak, site})
            ' A Nothing result stays Nothing, so check it before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteInfoAsync(ByVal sak As String, ByVal site As String)
            ' Passes Nothing as userState.
            Me.GetSiteInfoAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteInfoAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' First async call stores the callback; later ones reuse it.
            If (Me.GetSiteInfoOperationCompleted Is Nothing) Then
                Me.GetSiteInfoOperationCompleted = AddressOf Me.OnGetSiteInfoOperationCompleted
            End If
            ' Argument order matches the blocking call: sak, then site.
            Me.InvokeAsync("GetSiteInfo", New Object() {sak, site}, Me.GetSiteInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results reach the handler through the typed args, with Error and Cancelled
                ' alongside.
                RaiseEvent GetSiteInfoCompleted(Me, New GetSiteInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends user before site; the same order is used by GetUserWeight and GetUsersInfo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserAccessList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserAccessList(ByVal sak As String, ByVal user As String, ByVal site As String) As System.Data.DataSet
            ' Swapping user and site would still serialize, but each value would travel under the
            ' other's element name.
            Dim results() As Object = Me.Invoke("GetUserAccessList", New Object() {sak, user, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetUserAccessListAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            ' Delegates with a Nothing state.
            Me.GetUserAccessListAsync(sak, user, site, Nothing)
        End Sub
        
        Public Overloads Sub GetUserAccessListAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' Callback delegate is created on the first async call of this operation.
            If (Me.GetUserAccessListOperationCompleted Is Nothing) Then
                Me.GetUserAccessListOperationCompleted = AddressOf Me.OnGetUserAccessListOperationCompleted
            End If
            ' Same three-element order as the blocking form.
            Me.InvokeAsync("GetUserAccessList", New Object() {sak, user, site}, Me.GetUserAccessListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserAccessListOperationCompleted(ByVal arg As Object)
            ' Builds and raises the event only when subscribed.
            If (Not (Me.GetUserAccessListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserAccessListCompleted(Me, New GetUserAccessListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The second parameter is named usr, unlike user elsewhere. Under Wrapped style the child
        ''' element is therefore usr, so renaming it to match the others would change the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllUsers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllUsers(ByVal sak As String, ByVal usr As String, ByVal filter As String) As System.Data.DataSet
            ' filter is passed through as given; the client applies no filtering itself.
            Dim results() As Object = Me.Invoke("GetAllUsers", New Object() {sak, usr, filter})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetAllUsersAsync(ByVal sak As String, ByVal usr As String, ByVal filter As String)
            ' Short form with no user state.
            Me.GetAllUsersAsync(sak, usr, filter, Nothing)
        End Sub
        
        Public Overloads Sub GetAllUsersAsync(ByVal sak As String, ByVal usr As String, ByVal filter As String, ByVal userState As Object)
            ' Delegate cached once per instance.
            If (Me.GetAllUsersOperationCompleted Is Nothing) Then
                Me.GetAllUsersOperationCompleted = AddressOf Me.OnGetAllUsersOperationCompleted
            End If
            ' Sends sak, usr and filter in signature order.
            Me.InvokeAsync("GetAllUsers", New Object() {sak, usr, filter}, Me.GetAllUsersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllUsersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAllUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading the DataSet.
                RaiseEvent GetAllUsersCompleted(Me, New GetAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation in this group that returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserWeight", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserWeight(ByVal sak As String, ByVal user As String, ByVal site As String) As Integer
            Dim results() As Object = Me.Invoke("GetUserWeight", New Object() {sak, user, site})
            ' Converting Nothing to Integer gives 0, so an absent value looks the same as a weight
            ' of zero.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetUserWeightAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            ' Passes Nothing as userState.
            Me.GetUserWeightAsync(sak, user, site, Nothing)
        End Sub
        
        Public Overloads Sub GetUserWeightAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' Reuses the stored delegate after the first async call.
            If (Me.GetUserWeightOperationCompleted Is Nothing) Then
                Me.GetUserWeightOperationCompleted = AddressOf Me.OnGetUserWeightOperationCompleted
            End If
            ' Same argument order as the blocking form: sak, user, site.
            Me.InvokeAsync("GetUserWeight", New Object() {sak, user, site}, Me.GetUserWeightOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserWeightOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserWeightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer result reaches the handler through the typed args, with Error and
                ' Cancelled alongside.
                RaiseEvent GetUserWeightCompleted(Me, New GetUserWeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three parameters in the same order as GetUserAccessList and
        ''' GetUserWeight, but names its own operation and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUsersInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUsersInfo(ByVal sak As String, ByVal user As String, ByVal site As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetUsersInfo", New Object() {sak, user, site})
            ' Returns Nothing when index 0 is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetUsersInfoAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            ' Delegates with Nothing as the user state.
            Me.GetUsersInfoAsync(sak, user, site, Nothing)
        End Sub
        
        Public Overloads Sub GetUsersInfoAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' Callback delegate is stored on the first async call and reused afterwards.
            If (Me.GetUsersInfoOperationCompleted Is Nothing) Then
                Me.GetUsersInfoOperationCompleted = AddressOf Me.OnGetUsersInfoOperationCompleted
            End If
            ' Returns at once; the result arrives through GetUsersInfoCompleted.
            Me.InvokeAsync("GetUsersInfo", New Object() {sak, user, site}, Me.GetUsersInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUsersInfoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion, including any error, is dropped.
            If (Not (Me.GetUsersInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded exactly as InvokeAsync
                ' reported them.
                RaiseEvent GetUsersInfoCompleted(Me, New GetUsersInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
