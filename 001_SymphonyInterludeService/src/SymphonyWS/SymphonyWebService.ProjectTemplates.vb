' Client-side SOAP proxy calls for a remote service that reads, creates, duplicates and deletes
' site project templates and their fields, options and categories, plus job category options and
' unused job fields. Each operation has a blocking function that calls Invoke and casts the first
' result. It also has a short Async overload that forwards with a Nothing user state, a full Async
' overload that caches a completion callback and calls InvokeAsync, and a private handler that
' turns the base class's InvokeCompletedEventArgs into a typed completed event. The cached
' callback field and the event backing field of an operation are shared between its Async overload
' and its handler, so the callback is assigned before InvokeAsync runs. The name string passed to
' Invoke or InvokeAsync selects the remote operation, and the argument array is matched to its
' parameters by position.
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
        ''' Starts the call without blocking, and the reply arrives later through
        ''' GetSiteProjectCodesCompleted. The userState object reaches the completed event's
        ''' arguments unchanged, so a caller running several of these calls at once can tell the
        ''' replies apart. The same object can be passed to CancelAsync to cancel this call.
        ''' </summary>
        Public Overloads Sub GetSiteProjectCodesAsync(ByVal sak As String, ByVal strSite As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call of this proxy instance
            ' and reused after that, so repeated calls do not create new delegates; it must be set
            ' here because InvokeAsync below receives this field as its completion callback.
            If (Me.GetSiteProjectCodesOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler to this instance, so the completion is later raised
                ' with this proxy as the sender.
                Me.GetSiteProjectCodesOperationCompleted = AddressOf Me.OnGetSiteProjectCodesOperationCompleted
            End If
            ' InvokeAsync returns at once and later calls the cached callback with an
            ' InvokeCompletedEventArgs; the two values go in the order sak then strSite, matching
            ' the operation's parameters.
            Me.InvokeAsync("GetSiteProjectCodes", New Object() {sak, strSite}, Me.GetSiteProjectCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the async call; arg is typed Object because it arrives
        ''' through a SendOrPostCallback delegate.
        ''' </summary>
        Private Sub OnGetSiteProjectCodesOperationCompleted(ByVal arg As Object)
            ' GetSiteProjectCodesCompletedEvent is the backing field VB creates for the event and
            ' is Nothing while no handler is attached, in which case the reply, including any
            ' error, is discarded without notice.
            If (Not (Me.GetSiteProjectCodesCompletedEvent) Is Nothing) Then
                ' CType throws InvalidCastException if arg is any other type, so this handler only
                ' works when called with the base class's completion arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the deserialized return values, Error is set when the call failed,
                ' and Cancelled is True after CancelAsync, so a subscriber should check Error and
                ' Cancelled before reading any result.
                RaiseEvent GetSiteProjectCodesCompleted(Me, New GetSiteProjectCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the request body is one element named after
        ''' the operation, with one child per parameter named like the parameter, so renaming sak,
        ''' site, project or config changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean) As System.Data.DataSet
            ' Invoke blocks the calling thread until the reply arrives and throws a SoapException
            ' when the server returns a fault; the array order sak, site, project, config must
            ' follow the parameter list because values are serialized by position.
            Dim results() As Object = Me.Invoke("GetSiteProjectTemplate", New Object() {sak, site, project, config})
            ' results(0) is the operation's return value; a Nothing value passes through CType as
            ' Nothing, so callers should test for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' With Nothing as userState, completions of overlapping calls to this operation cannot be
        ''' told apart by their state object.
        ''' </summary>
        Public Overloads Sub GetSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean)
            Me.GetSiteProjectTemplateAsync(sak, site, project, config, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses the same cached-callback pattern as the other full async overloads; config is sent
        ''' as a boolean element after the three strings.
        ''' </summary>
        Public Overloads Sub GetSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean, ByVal userState As Object)
            If (Me.GetSiteProjectTemplateOperationCompleted Is Nothing) Then
                Me.GetSiteProjectTemplateOperationCompleted = AddressOf Me.OnGetSiteProjectTemplateOperationCompleted
            End If
            ' The four values keep the order used by the blocking GetSiteProjectTemplate call, so
            ' both paths send the same request body.
            Me.InvokeAsync("GetSiteProjectTemplate", New Object() {sak, site, project, config}, Me.GetSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteProjectTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new GetSiteProjectTemplateCompletedEventArgs is built for each completion from
                ' the base arguments, passing on the Results array from which the subscriber reads
                ' the DataSet.
                RaiseEvent GetSiteProjectTemplateCompleted(Me, New GetSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends nine values in one wrapped request, eight strings plus the Boolean enable, and
        ''' returns the server's Boolean reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProjectTemplate(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String) As Boolean
            ' For example, a call with site "A", project_code "P1" and enable True builds {sak,
            ' "A", "P1", display_name, description, title, True, user, page}; swapping
            ' display_name and title in this array would send each value under the other's element
            ' name.
            Dim results() As Object = Me.Invoke("CreateProjectTemplate", New Object() {sak, site, project_code, display_name, description, title, enable, user, page})
            ' If results(0) were Nothing, CType(Nothing, Boolean) would yield False, which reads
            ' the same as a False reply; a fault from the server surfaces as an exception from
            ' Invoke instead.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CreateProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String)
            Me.CreateProjectTemplateAsync(sak, site, project_code, display_name, description, title, enable, user, page, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is never sent to the server; it is only handed back in the completed event's
        ''' arguments.
        ''' </summary>
        Public Overloads Sub CreateProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.CreateProjectTemplateOperationCompleted Is Nothing) Then
                Me.CreateProjectTemplateOperationCompleted = AddressOf Me.OnCreateProjectTemplateOperationCompleted
            End If
            ' This nine-element array must stay in step with the one in the blocking
            ' CreateProjectTemplate; changing one without the other makes the sync and async paths
            ' send different requests.
            Me.InvokeAsync("CreateProjectTemplate", New Object() {sak, site, project_code, display_name, description, title, enable, user, page}, Me.CreateProjectTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateProjectTemplateOperationCompleted(ByVal arg As Object)
            ' Each operation has its own event, so attaching a handler to
            ' CreateProjectTemplateCompleted does not make completions of other operations
            ' visible.
            If (Not (Me.CreateProjectTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateProjectTemplateCompleted(Me, New CreateProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for three strings; the serializer rebuilds the DataSet on the client
        ''' from the reply XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectUnusedFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectUnusedFields(ByVal sak As String, ByVal site As String, ByVal project_code As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetSiteProjectUnusedFields", New Object() {sak, site, project_code})
            ' As with the other DataSet calls, a Nothing result is returned as Nothing rather than
            ' an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteProjectUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String)
            Me.GetSiteProjectUnusedFieldsAsync(sak, site, project_code, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing the same userState object to CancelAsync cancels this call, and the completed
        ''' event then reports Cancelled as True.
        ''' </summary>
        Public Overloads Sub GetSiteProjectUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal userState As Object)
            If (Me.GetSiteProjectUnusedFieldsOperationCompleted Is Nothing) Then
                Me.GetSiteProjectUnusedFieldsOperationCompleted = AddressOf Me.OnGetSiteProjectUnusedFieldsOperationCompleted
            End If
            ' The three values follow the order sak, site, project_code, as in the blocking
            ' GetSiteProjectUnusedFields.
            Me.InvokeAsync("GetSiteProjectUnusedFields", New Object() {sak, site, project_code}, Me.GetSiteProjectUnusedFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteProjectUnusedFieldsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteProjectUnusedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteProjectUnusedFieldsCompleted(Me, New GetSiteProjectUnusedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and rid, with no site argument, unlike most operations in this file.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectCategoryInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectCategoryInfo(ByVal sak As String, ByVal rid As String) As System.Data.DataSet
            ' rid is sent as a String exactly as given; no check on its content is made before the
            ' request goes out.
            Dim results() As Object = Me.Invoke("GetSiteProjectCategoryInfo", New Object() {sak, rid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteProjectCategoryInfoAsync(ByVal sak As String, ByVal rid As String)
            Me.GetSiteProjectCategoryInfoAsync(sak, rid, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteProjectCategoryInfoAsync(ByVal sak As String, ByVal rid As String, ByVal userState As Object)
            If (Me.GetSiteProjectCategoryInfoOperationCompleted Is Nothing) Then
                Me.GetSiteProjectCategoryInfoOperationCompleted = AddressOf Me.OnGetSiteProjectCategoryInfoOperationCompleted
            End If
            Me.InvokeAsync("GetSiteProjectCategoryInfo", New Object() {sak, rid}, Me.GetSiteProjectCategoryInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteProjectCategoryInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteProjectCategoryInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteProjectCategoryInfoCompleted(Me, New GetSiteProjectCategoryInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter GUID is sent as a plain String under the element name GUID, and its format
        ''' is not checked here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectTemplateField(ByVal sak As String, ByVal GUID As String, ByVal field As String) As System.Data.DataSet
            ' The order sak, GUID, field must match the parameter list, because the serializer
            ' pairs each value with a parameter by position.
            Dim results() As Object = Me.Invoke("GetSiteProjectTemplateField", New Object() {sak, GUID, field})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal GUID As String, ByVal field As String)
            Me.GetSiteProjectTemplateFieldAsync(sak, GUID, field, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal GUID As String, ByVal field As String, ByVal userState As Object)
            If (Me.GetSiteProjectTemplateFieldOperationCompleted Is Nothing) Then
                Me.GetSiteProjectTemplateFieldOperationCompleted = AddressOf Me.OnGetSiteProjectTemplateFieldOperationCompleted
            End If
            Me.InvokeAsync("GetSiteProjectTemplateField", New Object() {sak, GUID, field}, Me.GetSiteProjectTemplateFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteProjectTemplateFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteProjectTemplateFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteProjectTemplateFieldCompleted(Me, New GetSiteProjectTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's Boolean for the field delete; page comes before user in this
        ''' signature.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateField(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal page As String, ByVal user As String) As Boolean
            ' page then user here, while DeleteSiteProjectTemplateOption sends user then page, so
            ' each array must be matched to its own signature and not copied from a neighbouring
            ' method.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateField", New Object() {sak, site, rowid, page, user})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal page As String, ByVal user As String)
            Me.DeleteSiteProjectTemplateFieldAsync(sak, site, rowid, page, user, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal page As String, ByVal user As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTemplateFieldOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTemplateFieldOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateFieldOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteProjectTemplateField", New Object() {sak, site, rowid, page, user}, Me.DeleteSiteProjectTemplateFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTemplateFieldOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteProjectTemplateFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteProjectTemplateFieldCompleted(Me, New DeleteSiteProjectTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateOption", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateOption(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal strOption As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six values in the order sak, site, rid, strOption, user, page.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateOption", New Object() {sak, site, rid, strOption, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteProjectTemplateOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal strOption As String, ByVal user As String, ByVal page As String)
            Me.DeleteSiteProjectTemplateOptionAsync(sak, site, rid, strOption, user, page, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteProjectTemplateOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal strOption As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTemplateOptionOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTemplateOptionOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateOptionOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteProjectTemplateOption", New Object() {sak, site, rid, strOption, user, page}, Me.DeleteSiteProjectTemplateOptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTemplateOptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteProjectTemplateOptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteProjectTemplateOptionCompleted(Me, New DeleteSiteProjectTemplateOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes both rowid and projectid, sending them as separate strings after site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateCategory(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal projectid As String, ByVal page As String, ByVal user As String) As Boolean
            ' Six values: sak, site, rowid, projectid, page, user, with page before user as in the
            ' field delete.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateCategory", New Object() {sak, site, rowid, projectid, page, user})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteProjectTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal projectid As String, ByVal page As String, ByVal user As String)
            Me.DeleteSiteProjectTemplateCategoryAsync(sak, site, rowid, projectid, page, user, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteProjectTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rowid As String, ByVal projectid As String, ByVal page As String, ByVal user As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTemplateCategoryOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTemplateCategoryOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateCategoryOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteProjectTemplateCategory", New Object() {sak, site, rowid, projectid, page, user}, Me.DeleteSiteProjectTemplateCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTemplateCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteProjectTemplateCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteProjectTemplateCategoryCompleted(Me, New DeleteSiteProjectTemplateCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' url and user are sent after projCode; none of the strings is validated before the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String) As Boolean
            ' Boolean result is read from results(0) in the same way as the other delete calls.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplate", New Object() {sak, site, projCode, url, user})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String)
            Me.DeleteSiteProjectTemplateAsync(sak, site, projCode, url, user, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTemplateOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTemplateOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteProjectTemplate", New Object() {sak, site, projCode, url, user}, Me.DeleteSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteProjectTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteProjectTemplateCompleted(Me, New DeleteSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight strings; site and dSite, and projCode and DupProjCode, are sent as given, and this
        ''' proxy does not compare them or check that they differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DuplicateSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DuplicateSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String) As Boolean
            ' The positional order sak, site, GUID, dSite, projCode, DupProjCode, url, user must
            ' match the signature exactly, since several adjacent values are strings of the same
            ' kind and a swap would not raise an error.
            Dim results() As Object = Me.Invoke("DuplicateSiteProjectTemplate", New Object() {sak, site, GUID, dSite, projCode, DupProjCode, url, user})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DuplicateSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String)
            Me.DuplicateSiteProjectTemplateAsync(sak, site, GUID, dSite, projCode, DupProjCode, url, user, Nothing)
        End Sub
        
        Public Overloads Sub DuplicateSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal GUID As String, ByVal dSite As String, ByVal projCode As String, ByVal DupProjCode As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            If (Me.DuplicateSiteProjectTemplateOperationCompleted Is Nothing) Then
                Me.DuplicateSiteProjectTemplateOperationCompleted = AddressOf Me.OnDuplicateSiteProjectTemplateOperationCompleted
            End If
            ' The async path sends the same eight values in the same order as the blocking call.
            Me.InvokeAsync("DuplicateSiteProjectTemplate", New Object() {sak, site, GUID, dSite, projCode, DupProjCode, url, user}, Me.DuplicateSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        Private Sub OnDuplicateSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            If (Not (Me.DuplicateSiteProjectTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DuplicateSiteProjectTemplateCompleted(Me, New DuplicateSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven parameters, with category placed between rid and strOption, so this array differs
        ''' from the template option delete, which has no category.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobCategoryOption", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobCategoryOption(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String) As Boolean
            ' Returns the server's Boolean reply for the option delete on the given category.
            Dim results() As Object = Me.Invoke("DeleteJobCategoryOption", New Object() {sak, site, rid, category, strOption, user, page})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteJobCategoryOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String)
            Me.DeleteJobCategoryOptionAsync(sak, site, rid, category, strOption, user, page, Nothing)
        End Sub
        
        Public Overloads Sub DeleteJobCategoryOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteJobCategoryOptionOperationCompleted Is Nothing) Then
                Me.DeleteJobCategoryOptionOperationCompleted = AddressOf Me.OnDeleteJobCategoryOptionOperationCompleted
            End If
            Me.InvokeAsync("DeleteJobCategoryOption", New Object() {sak, site, rid, category, strOption, user, page}, Me.DeleteJobCategoryOptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobCategoryOptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteJobCategoryOptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteJobCategoryOptionCompleted(Me, New DeleteJobCategoryOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up unused fields by site and job_type and returns them as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobUnusedFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobUnusedFields(ByVal sak As String, ByVal site As String, ByVal job_type As String) As System.Data.DataSet
            ' Values go in the order sak, site, job_type; a fault raises an exception from Invoke,
            ' and a Nothing result is returned as Nothing.
            Dim results() As Object = Me.Invoke("GetJobUnusedFields", New Object() {sak, site, job_type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetJobUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String)
            ' Forwards to the four-argument overload with Nothing as userState, as each short
            ' async overload in this file does.
            Me.GetJobUnusedFieldsAsync(sak, site, job_type, Nothing)
        End Sub
        
    End Class
    
End Namespace
