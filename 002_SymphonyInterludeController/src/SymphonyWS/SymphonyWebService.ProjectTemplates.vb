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
        Public Overloads Sub GetFirmPortalConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so all later
            ' calls of this operation share one delegate.
            If (Me.GetFirmPortalConfigurationOperationCompleted Is Nothing) Then
                ' AddressOf binds the callback to this client instance, so completions of this
                ' operation come back to this object's handler. The If test takes no lock: if two
                ' threads pass it together, each stores a delegate to the same method, and either
                ' delegate reaches the same handler.
                Me.GetFirmPortalConfigurationOperationCompleted = AddressOf Me.OnGetFirmPortalConfigurationOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion is posted through the synchronization
            ' context captured at this call, so a call started on the UI thread raises its
            ' completed event on the UI thread.
            Me.InvokeAsync("GetFirmPortalConfiguration", New Object() {sak, site}, Me.GetFirmPortalConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each finished call, whether the call succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnGetFirmPortalConfigurationOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the outcome of the call is discarded, including any error.
            ' Nothing else reports it.
            If (Not (Me.GetFirmPortalConfigurationCompletedEvent) Is Nothing) Then
                ' The event args are built only after the handler check, so a call whose
                ' completion has no listener allocates nothing here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on with Results so a handler can check them
                ' before it reads the result.
                RaiseEvent GetFirmPortalConfigurationCompleted(Me, New GetFirmPortalConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateMenuConfiguration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateMenuConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' This blocks until the server replies, so calling it on the Windows Forms UI thread
            ' freezes the form for the whole round trip. A SOAP fault is thrown as a SoapException
            ' and a network failure as a WebException; neither comes back as a False result.
            Dim results() As Object = Me.Invoke("UpdateMenuConfiguration", New Object() {sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url})
            ' Element 0 of results is the web method's return value. Under Option Strict Off,
            ' CType converts it to Boolean at run time.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String)
            ' Passing Nothing as userState leaves no token that CancelAsync could use to pick out
            ' this particular call.
            Me.UpdateMenuConfigurationAsync(sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateMenuConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal FontName As String, ByVal FontSize As Integer, ByVal xpos As Integer, ByVal ypos As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Every operation has its own delegate field and its own handler, so the completions
            ' of different operations never share a callback.
            If (Me.UpdateMenuConfigurationOperationCompleted Is Nothing) Then
                ' Pointing this field at another operation's handler would raise that operation's
                ' event with this call's results, so the field and the handler must stay paired.
                Me.UpdateMenuConfigurationOperationCompleted = AddressOf Me.OnUpdateMenuConfigurationOperationCompleted
            End If
            ' InvokeAsync finds the synchronous method of the same name, and that method's SOAP
            ' attribute and parameter list drive serialization. A rename or parameter change there
            ' must be matched in this string and in the value array.
            Me.InvokeAsync("UpdateMenuConfiguration", New Object() {sak, site, bgColor, fgColor, FontName, FontSize, xpos, ypos, user, url}, Me.UpdateMenuConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the thread chosen by the synchronization context captured when
        ''' UpdateMenuConfigurationAsync was called, not on the thread that did the network I/O.
        ''' </summary>
        Private Sub OnUpdateMenuConfigurationOperationCompleted(ByVal arg As Object)
            ' UpdateMenuConfigurationCompletedEvent is the backing delegate that Visual Basic
            ' creates for the UpdateMenuConfigurationCompleted event. It stays Nothing until a
            ' handler is attached with AddHandler or Handles.
            If (Not (Me.UpdateMenuConfigurationCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing InvokeCompletedEventArgs to this
                ' callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run one after another inside RaiseEvent. An exception thrown by a
                ' handler is not caught here and passes out of this callback.
                RaiseEvent UpdateMenuConfigurationCompleted(Me, New UpdateMenuConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectCodes(ByVal sak As String, ByVal strSite As String) As System.Data.DataSet
            ' The DataSet is serialized by position with the other values, the same way as every
            ' other call.
            Dim results() As Object = Me.Invoke("GetSiteProjectCodes", New Object() {sak, strSite})
            ' CType passes Nothing through unchanged and throws InvalidCastException if the reply
            ' holds anything other than a DataSet. Callers must allow for a Nothing result.
            Return CType(results (0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectCodesAsync(ByVal sak As String, ByVal strSite As String)
            ' With userState Nothing, overlapping calls started through this overload all report
            ' Nothing as UserState, so their completion events cannot be matched to their
            ' requests.
            Me.GetSiteProjectCodesAsync(sak, strSite, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectCodesAsync(ByVal sak As String, ByVal strSite As String, ByVal userState As Object)
            ' The test and assignment set the field up once, and the InvokeAsync below relies on
            ' the field already holding the delegate when it runs.
            If (Me.GetSiteProjectCodesOperationCompleted Is Nothing) Then
                ' The stored delegate is reused for every later GetSiteProjectCodesAsync call on
                ' this instance.
                Me.GetSiteProjectCodesOperationCompleted = AddressOf Me.OnGetSiteProjectCodesOperationCompleted
            End If
            ' Each call runs independently. Completion events for overlapping calls can arrive in
            ' any order, and userState is the only way to tell them apart.
            Me.InvokeAsync("GetSiteProjectCodes", New Object() {sak, strSite}, Me.GetSiteProjectCodesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is called once per GetSiteProjectCodesAsync call, when the reply, the fault or the
        ''' cancellation has been processed.
        ''' </summary>
        Private Sub OnGetSiteProjectCodesOperationCompleted(ByVal arg As Object)
            ' The handler list is read when the call finishes, not when it starts, so a handler
            ' added after GetSiteProjectCodesAsync but before the reply still receives the result.
            If (Not (Me.GetSiteProjectCodesCompletedEvent) Is Nothing) Then
                ' arg is typed Object only because the callback delegate takes an Object. The
                ' value passed in carries Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is handed over unread, and the event args class decides how the DataSet
                ' inside it is exposed to the handler.
                RaiseEvent GetSiteProjectCodesCompleted(Me, New GetSiteProjectCodesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean) As System.Data.DataSet
            ' config is sent as a plain Boolean. What it changes in the returned DataSet is
            ' decided only by the server.
            Dim results() As Object = Me.Invoke("GetSiteProjectTemplate", New Object() {sak, site, project, config})
            ' Only element 0 is read. This method has no ByRef parameters, so the reply carries
            ' just the return value.
            Return CType(results (0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean)
            ' If this overload is called twice before the first call finishes, both completions
            ' report Nothing as UserState. A handler that must tell the projects apart needs the
            ' other overload with a distinct userState.
            Me.GetSiteProjectTemplateAsync(sak, site, project, config, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project As String, ByVal config As Boolean, ByVal userState As Object)
            ' The GetSiteProjectTemplate delegate field is separate from the fields of the other
            ' operations, so setting it up here does not touch them.
            If (Me.GetSiteProjectTemplateOperationCompleted Is Nothing) Then
                ' After the first call this assignment is skipped and the same delegate serves all
                ' later calls.
                Me.GetSiteProjectTemplateOperationCompleted = AddressOf Me.OnGetSiteProjectTemplateOperationCompleted
            End If
            ' config is boxed into the Object array as a Boolean and goes out fourth, after sak,
            ' site and project. The server matches the values by that position.
            Me.InvokeAsync("GetSiteProjectTemplate", New Object() {sak, site, project, config}, Me.GetSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The completion arrives through the context captured when GetSiteProjectTemplateAsync was
        ''' called.
        ''' </summary>
        Private Sub OnGetSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            ' A handler attached after the call has started but before the reply arrives is still
            ' seen here, because the check runs at completion time.
            If (Not (Me.GetSiteProjectTemplateCompletedEvent) Is Nothing) Then
                ' The InvokeCompletedEventArgs fields are copied into the operation's own event
                ' args type, so handlers of this event get the GetSiteProjectTemplate-specific
                ' args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' An exception thrown by a handler during this RaiseEvent is not caught here.
                RaiseEvent GetSiteProjectTemplateCompleted(Me, New GetSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CreateProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateProjectTemplate(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String) As Boolean
            ' None of these values is checked before sending. Empty strings and False go to the
            ' server exactly as given.
            Dim results() As Object = Me.Invoke("CreateProjectTemplate", New Object() {sak, site, project_code, display_name, description, title, enable, user, page})
            ' If element 0 is Nothing, CType yields False. A missing value and a False answer
            ' therefore look the same to the caller, while True from the server comes back as
            ' True.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String)
            ' The chained call keeps the nine values in the same order and adds Nothing as
            ' userState.
            Me.CreateProjectTemplateAsync(sak, site, project_code, display_name, description, title, enable, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal display_name As String, ByVal description As String, ByVal title As String, ByVal enable As Boolean, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' Like every other operation here, CreateProjectTemplate fills its own delegate field
            ' once, on first use.
            If (Me.CreateProjectTemplateOperationCompleted Is Nothing) Then
                ' The delegate targets OnCreateProjectTemplateOperationCompleted, which raises
                ' CreateProjectTemplateCompleted for each finished call.
                Me.CreateProjectTemplateOperationCompleted = AddressOf Me.OnCreateProjectTemplateOperationCompleted
            End If
            ' The value order in this array must match CreateProjectTemplate's parameter list,
            ' where user comes before page.
            Me.InvokeAsync("CreateProjectTemplate", New Object() {sak, site, project_code, display_name, description, title, enable, user, page}, Me.CreateProjectTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each CreateProjectTemplateAsync call, after the server has answered,
        ''' faulted or the call was cancelled.
        ''' </summary>
        Private Sub OnCreateProjectTemplateOperationCompleted(ByVal arg As Object)
            ' The backing delegate of CreateProjectTemplateCompleted is Nothing when no handler is
            ' attached, and the Boolean answer is then discarded.
            If (Not (Me.CreateProjectTemplateCompletedEvent) Is Nothing) Then
                ' The cast depends on InvokeAsync handing this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside Results, and the event args class decides how to
                ' read it.
                RaiseEvent CreateProjectTemplateCompleted(Me, New CreateProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectUnusedFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectUnusedFields(ByVal sak As String, ByVal site As String, ByVal project_code As String) As System.Data.DataSet
            ' The three values go out in the order sak, site, project_code, matching the parameter
            ' list so the wrapped request elements line up.
            Dim results() As Object = Me.Invoke("GetSiteProjectUnusedFields", New Object() {sak, site, project_code})
            ' No results are cached on this client, so each call returns whatever the server holds
            ' at that moment.
            Return CType(results (0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String)
            ' The same three values are passed on, and userState is Nothing.
            Me.GetSiteProjectUnusedFieldsAsync(sak, site, project_code, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal project_code As String, ByVal userState As Object)
            ' The delegate field for GetSiteProjectUnusedFields is filled on the first
            ' asynchronous call only.
            If (Me.GetSiteProjectUnusedFieldsOperationCompleted Is Nothing) Then
                ' The handler named here is the only place that raises
                ' GetSiteProjectUnusedFieldsCompleted.
                Me.GetSiteProjectUnusedFieldsOperationCompleted = AddressOf Me.OnGetSiteProjectUnusedFieldsOperationCompleted
            End If
            ' InvokeAsync returns before the server replies, so the DataSet is available only
            ' through the completed event.
            Me.InvokeAsync("GetSiteProjectUnusedFields", New Object() {sak, site, project_code}, Me.GetSiteProjectUnusedFieldsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each GetSiteProjectUnusedFieldsAsync call, on the context captured at
        ''' that call.
        ''' </summary>
        Private Sub OnGetSiteProjectUnusedFieldsOperationCompleted(ByVal arg As Object)
            ' The check reads the event's backing delegate at completion time.
            If (Not (Me.GetSiteProjectUnusedFieldsCompletedEvent) Is Nothing) Then
                ' The cast needs arg to be an InvokeCompletedEventArgs, which is what InvokeAsync
                ' passes.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied along with Results, so a handler can
                ' tell a failed call from an empty one.
                RaiseEvent GetSiteProjectUnusedFieldsCompleted(Me, New GetSiteProjectUnusedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectCategoryInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectCategoryInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            ' rid is an Integer, so only identifiers between Int32.MinValue and Int32.MaxValue can
            ' be sent.
            Dim results() As Object = Me.Invoke("GetSiteProjectCategoryInfo", New Object() {sak, rid})
            ' rid is the only key besides sak, and nothing is cached here, so sending the same rid
            ' twice asks the server twice.
            Return CType(results (0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectCategoryInfoAsync(ByVal sak As String, ByVal rid As Integer)
            ' rid is passed on by value, so a value such as 7 is boxed into the request array when
            ' the chained overload runs.
            Me.GetSiteProjectCategoryInfoAsync(sak, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectCategoryInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            ' The GetSiteProjectCategoryInfo delegate is created once and then kept in its field.
            If (Me.GetSiteProjectCategoryInfoOperationCompleted Is Nothing) Then
                ' The delegate points at OnGetSiteProjectCategoryInfoOperationCompleted, which
                ' raises the matching completed event.
                Me.GetSiteProjectCategoryInfoOperationCompleted = AddressOf Me.OnGetSiteProjectCategoryInfoOperationCompleted
            End If
            ' Reusing a userState object while an earlier call with it is still running makes
            ' InvokeAsync throw, so overlapping calls each need their own state object.
            Me.InvokeAsync("GetSiteProjectCategoryInfo", New Object() {sak, rid}, Me.GetSiteProjectCategoryInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished GetSiteProjectCategoryInfoAsync call.
        ''' </summary>
        Private Sub OnGetSiteProjectCategoryInfoOperationCompleted(ByVal arg As Object)
            ' Without a handler, the category DataSet and any error from this call are discarded.
            If (Not (Me.GetSiteProjectCategoryInfoCompletedEvent) Is Nothing) Then
                ' The cast needs arg to be an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the UserState given to GetSiteProjectCategoryInfoAsync,
                ' which lets it match the reply to its rid.
                RaiseEvent GetSiteProjectCategoryInfoCompleted(Me, New GetSiteProjectCategoryInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteProjectTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteProjectTemplateField(ByVal sak As String, ByVal GUID As String, ByVal field As String) As System.Data.DataSet
            ' Unlike most calls here, this one takes no site argument. The GUID string alone
            ' selects the template.
            Dim results() As Object = Me.Invoke("GetSiteProjectTemplateField", New Object() {sak, GUID, field})
            ' GUID is sent as a plain String, so the client does not check that it is in GUID
            ' format; any text goes to the server as given.
            Return CType(results (0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal GUID As String, ByVal field As String)
            ' The chained overload receives the same three values, and userState is Nothing.
            Me.GetSiteProjectTemplateFieldAsync(sak, GUID, field, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal GUID As String, ByVal field As String, ByVal userState As Object)
            ' The GetSiteProjectTemplateField delegate field is set up on the first asynchronous
            ' call.
            If (Me.GetSiteProjectTemplateFieldOperationCompleted Is Nothing) Then
                ' Later calls reuse this delegate, which always targets the same handler method.
                Me.GetSiteProjectTemplateFieldOperationCompleted = AddressOf Me.OnGetSiteProjectTemplateFieldOperationCompleted
            End If
            ' The array order sak, GUID, field must match GetSiteProjectTemplateField's parameter
            ' list.
            Me.InvokeAsync("GetSiteProjectTemplateField", New Object() {sak, GUID, field}, Me.GetSiteProjectTemplateFieldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished GetSiteProjectTemplateFieldAsync call, on the context
        ''' captured when that call began.
        ''' </summary>
        Private Sub OnGetSiteProjectTemplateFieldOperationCompleted(ByVal arg As Object)
            ' The handler list is read here, when the call completes.
            If (Not (Me.GetSiteProjectTemplateFieldCompletedEvent) Is Nothing) Then
                ' The cast needs InvokeAsync to have supplied an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState go to the handler together, so it can
                ' check them before reading the DataSet.
                RaiseEvent GetSiteProjectTemplateFieldCompleted(Me, New GetSiteProjectTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateField(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal prompt As String, ByVal field As String, ByVal page As String, ByVal user As String) As Boolean
            ' Here page comes before user. DeleteSiteProjectTemplateOption and
            ' CreateProjectTemplate take user before page. All of these are Strings, so swapping
            ' them still compiles but sends each value in the other's slot.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateField", New Object() {sak, site, rowid, prompt, field, page, user})
            ' For a call such as DeleteSiteProjectTemplateField(sak, site, 42, prompt, field,
            ' page, user), 42 goes out as the third value, rowid. The Boolean returned is the
            ' server's answer.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal prompt As String, ByVal field As String, ByVal page As String, ByVal user As String)
            ' The chained call keeps page before user, the same order as the synchronous method.
            Me.DeleteSiteProjectTemplateFieldAsync(sak, site, rowid, prompt, field, page, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal prompt As String, ByVal field As String, ByVal page As String, ByVal user As String, ByVal userState As Object)
            ' The DeleteSiteProjectTemplateField delegate field is filled on the first
            ' asynchronous call only.
            If (Me.DeleteSiteProjectTemplateFieldOperationCompleted Is Nothing) Then
                ' The delegate targets OnDeleteSiteProjectTemplateFieldOperationCompleted.
                Me.DeleteSiteProjectTemplateFieldOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateFieldOperationCompleted
            End If
            ' The array order sak, site, rowid, prompt, field, page, user must match the
            ' synchronous method, or the server receives the values in the wrong slots.
            Me.InvokeAsync("DeleteSiteProjectTemplateField", New Object() {sak, site, rowid, prompt, field, page, user}, Me.DeleteSiteProjectTemplateFieldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each DeleteSiteProjectTemplateFieldAsync call that finishes.
        ''' </summary>
        Private Sub OnDeleteSiteProjectTemplateFieldOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the server's Boolean answer is discarded.
            If (Not (Me.DeleteSiteProjectTemplateFieldCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler can use UserState to tell which row a completion refers to when
                ' several deletes are running.
                RaiseEvent DeleteSiteProjectTemplateFieldCompleted(Me, New DeleteSiteProjectTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateOption", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateOption(ByVal sak As String, ByVal site As String, ByVal crid As Integer, ByVal rid As Integer, ByVal strOption As String, ByVal user As String, ByVal page As String) As Boolean
            ' crid and rid are both Integer, so swapping them compiles without warning and targets
            ' a different row.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateOption", New Object() {sak, site, crid, rid, strOption, user, page})
            ' With crid 3 and rid 9, the request carries 3 then 9 in the third and fourth places,
            ' and only that position tells the server which is which.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateOptionAsync(ByVal sak As String, ByVal site As String, ByVal crid As Integer, ByVal rid As Integer, ByVal strOption As String, ByVal user As String, ByVal page As String)
            ' The chained call keeps crid before rid and user before page.
            Me.DeleteSiteProjectTemplateOptionAsync(sak, site, crid, rid, strOption, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateOptionAsync(ByVal sak As String, ByVal site As String, ByVal crid As Integer, ByVal rid As Integer, ByVal strOption As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' The DeleteSiteProjectTemplateOption delegate field is set once and then reused.
            If (Me.DeleteSiteProjectTemplateOptionOperationCompleted Is Nothing) Then
                ' The delegate points at this operation's own handler, which raises
                ' DeleteSiteProjectTemplateOptionCompleted.
                Me.DeleteSiteProjectTemplateOptionOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateOptionOperationCompleted
            End If
            ' The array order here must match DeleteSiteProjectTemplateOption, which takes crid
            ' before rid and user before page.
            Me.InvokeAsync("DeleteSiteProjectTemplateOption", New Object() {sak, site, crid, rid, strOption, user, page}, Me.DeleteSiteProjectTemplateOptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished DeleteSiteProjectTemplateOptionAsync call.
        ''' </summary>
        Private Sub OnDeleteSiteProjectTemplateOptionOperationCompleted(ByVal arg As Object)
            ' The event's backing delegate is checked at completion time, so handlers attached
            ' after the call began are still reached.
            If (Not (Me.DeleteSiteProjectTemplateOptionCompletedEvent) Is Nothing) Then
                ' The cast relies on arg being an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel with Results, so the handler can tell a fault from a
                ' False answer.
                RaiseEvent DeleteSiteProjectTemplateOptionCompleted(Me, New DeleteSiteProjectTemplateOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplateCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplateCategory(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal projectid As String, ByVal page As String, ByVal user As String) As Boolean
            ' Here the row is an Integer but projectid is a String. Both go to the server
            ' unchecked.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplateCategory", New Object() {sak, site, rowid, projectid, page, user})
            ' If element 0 is Nothing, CType gives False, so an empty reply reads the same as a
            ' refused delete.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal projectid As String, ByVal page As String, ByVal user As String)
            ' The six values are passed on in the same order, with page before user, and userState
            ' is Nothing.
            Me.DeleteSiteProjectTemplateCategoryAsync(sak, site, rowid, projectid, page, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rowid As Integer, ByVal projectid As String, ByVal page As String, ByVal user As String, ByVal userState As Object)
            ' The DeleteSiteProjectTemplateCategory delegate field is filled on the first
            ' asynchronous call.
            If (Me.DeleteSiteProjectTemplateCategoryOperationCompleted Is Nothing) Then
                ' Later calls reuse this delegate and reach the same handler.
                Me.DeleteSiteProjectTemplateCategoryOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateCategoryOperationCompleted
            End If
            ' The array must keep page before user to match DeleteSiteProjectTemplateCategory.
            Me.InvokeAsync("DeleteSiteProjectTemplateCategory", New Object() {sak, site, rowid, projectid, page, user}, Me.DeleteSiteProjectTemplateCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished DeleteSiteProjectTemplateCategoryAsync call, on the context
        ''' captured when it began.
        ''' </summary>
        Private Sub OnDeleteSiteProjectTemplateCategoryOperationCompleted(ByVal arg As Object)
            ' Without a handler, the Boolean answer and any error are dropped.
            If (Not (Me.DeleteSiteProjectTemplateCategoryCompletedEvent) Is Nothing) Then
                ' The cast needs an InvokeCompletedEventArgs from InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back unchanged, so a handler can match the completion to the
                ' rowid it sent.
                RaiseEvent DeleteSiteProjectTemplateCategoryCompleted(Me, New DeleteSiteProjectTemplateCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTemplate(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String) As Boolean
            ' A whole template is deleted by project code rather than by row id. The Boolean
            ' result is the server's answer, and failures are still thrown as exceptions.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTemplate", New Object() {sak, site, projCode, url, user})
            ' A synchronous call waits up to the client's Timeout before giving up with a
            ' WebException.
            Return CType(results (0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String)
            ' The five values are passed on with userState Nothing.
            Me.DeleteSiteProjectTemplateAsync(sak, site, projCode, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTemplateAsync(ByVal sak As String, ByVal site As String, ByVal projCode As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The DeleteSiteProjectTemplate delegate field is set up once, on first use.
            If (Me.DeleteSiteProjectTemplateOperationCompleted Is Nothing) Then
                ' The delegate targets OnDeleteSiteProjectTemplateOperationCompleted, the only
                ' handler that raises DeleteSiteProjectTemplateCompleted.
                Me.DeleteSiteProjectTemplateOperationCompleted = AddressOf Me.OnDeleteSiteProjectTemplateOperationCompleted
            End If
            ' The array must keep the order site, projCode, url, user to match the synchronous
            ' method.
            Me.InvokeAsync("DeleteSiteProjectTemplate", New Object() {sak, site, projCode, url, user}, Me.DeleteSiteProjectTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once for each DeleteSiteProjectTemplateAsync call when it finishes, fails or
        ''' is cancelled.
        ''' </summary>
        Private Sub OnDeleteSiteProjectTemplateOperationCompleted(ByVal arg As Object)
            ' The handler list is read at completion, and with no handler the result is discarded.
            If (Not (Me.DeleteSiteProjectTemplateCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync always passing an InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler gets the server's Boolean through Results, along with Error,
                ' Cancelled and the UserState given to DeleteSiteProjectTemplateAsync.
                RaiseEvent DeleteSiteProjectTemplateCompleted(Me, New DeleteSiteProjectTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
