' Client-side SOAP calls over HTTP, built on the inherited SoapHttpClientProtocol, where each
' remote operation gets a blocking method, two asynchronous overloads and a private completion
' handler. The blocking method puts its arguments in order into an object array, passes it with
' the operation name to Invoke, and converts the first element of the reply array to its declared
' type. The asynchronous overloads create a per-operation callback field on first use and pass the
' same array to InvokeAsync. That callback later runs the matching handler, which raises a typed
' Completed event only if a subscriber is attached.
Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The first attribute argument becomes the SOAPAction header. Wrapped style with Literal
        ''' use means the request body is a single element named after the operation, in
        ''' RequestNamespace, with one child per parameter in signature order and no SOAP encoding
        ''' type attributes. The reply is read from ResponseNamespace in the same way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplate(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String) As Boolean
            ' Invoke blocks the calling thread until the reply arrives or the inherited Timeout
            ' expires. A SOAP fault surfaces as a SoapException, and a transport failure surfaces
            ' as a WebException. The name string must keep the exact spelling of this method,
            ' because the base class uses it to find the attribute above. The array must follow
            ' the parameter order of the signature, because elements are matched to parameters by
            ' position. For example, DeleteJobTemplate("k", "S1", "T", u, "me") sends sak=k,
            ' src_site=S1, src_jobtype=T, url=u, user=me.
            Dim results() As Object = Me.Invoke("DeleteJobTemplate", New Object() {sak, src_site, src_jobtype, url, user})
            ' results(0) holds the operation's return value. If the reply carries no value and
            ' results(0) is Nothing, converting Nothing to Boolean in Visual Basic gives False, so
            ' callers see False rather than an exception.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String)
            ' Passes Nothing as the state object. Callers that start overlapping calls and need to
            ' tell the completions apart, or cancel one with the inherited CancelAsync, should use
            ' the overload that takes userState.
            Me.DeleteJobTemplateAsync(sak, src_site, src_jobtype, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateAsync(ByVal sak As String, ByVal src_site As String, ByVal src_jobtype As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The callback is created once per proxy instance and kept in this field, so every
            ' later asynchronous call of this operation reuses the same delegate instead of
            ' allocating a new one.
            If (Me.DeleteJobTemplateOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateOperationCompleted = AddressOf Me.OnDeleteJobTemplateOperationCompleted
            End If
            ' Returns at once without waiting for the reply. A failure does not throw here: it
            ' comes back later through the callback as the Error value. userState travels
            ' unchanged to the completion event, so callers can match each completion to the call
            ' that started it.
            Me.InvokeAsync("DeleteJobTemplate", New Object() {sak, src_site, src_jobtype, url, user}, Me.DeleteJobTemplateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call, whether it succeeded, failed or was cancelled.
        ''' arg is always the InvokeCompletedEventArgs built by the base class, so the cast below
        ''' relies on InvokeAsync being the only caller.
        ''' </summary>
        Private Sub OnDeleteJobTemplateOperationCompleted(ByVal arg As Object)
            ' DeleteJobTemplateCompletedEvent is the hidden field Visual Basic creates behind the
            ' event. It is Nothing while no handler is attached, and in that case the result,
            ' including any error, is discarded without notice.
            If (Not (Me.DeleteJobTemplateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies Results, Error, Cancelled and UserState into the typed argument class, so
                ' subscribers read the Boolean from there rather than from the raw object array.
                RaiseEvent DeleteJobTemplateCompleted(Me, New DeleteJobTemplateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as DeleteJobTemplate, but the second and third parameters are named
        ''' site and rid. Because literal style serializes parameter names as element names, the
        ''' payload children differ from those sent by DeleteJobTemplate.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplateField(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String) As Boolean
            ' Five-element array in signature order. Swapping site and rid here would send each
            ' value under the other element name without any compile-time error.
            Dim results() As Object = Me.Invoke("DeleteJobTemplateField", New Object() {sak, site, rid, url, user})
            ' As with the other Boolean operations, a missing return element becomes False after
            ' this conversion.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String)
            ' Forwards to the six-argument overload with no state, so the completion event sees
            ' UserState as Nothing.
            Me.DeleteJobTemplateFieldAsync(sak, site, rid, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' Lazily binds the handler for this operation only. Each operation keeps its own
            ' callback field, so completions are never sent to another operation's event.
            If (Me.DeleteJobTemplateFieldOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateFieldOperationCompleted = AddressOf Me.OnDeleteJobTemplateFieldOperationCompleted
            End If
            ' Reuses the argument order of the blocking method. Any change to the parameter list
            ' has to be made in both arrays.
            Me.InvokeAsync("DeleteJobTemplateField", New Object() {sak, site, rid, url, user}, Me.DeleteJobTemplateFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobTemplateFieldOperationCompleted(ByVal arg As Object)
            ' If no subscriber is attached, the call still reaches the server, but its outcome is
            ' never reported to the caller.
            If (Not (Me.DeleteJobTemplateFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed event arguments wrap the raw results array, so results(0) carries the
                ' same Boolean the blocking method returns.
                RaiseEvent DeleteJobTemplateFieldCompleted(Me, New DeleteJobTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name ends in a lowercase "label" in the action, the Invoke strings and the
        ''' method name. All of them must keep that spelling together, or the metadata lookup or the
        ''' server dispatch no longer matches.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplatelabel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplatelabel(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String) As Boolean
            ' The parameters match those of DeleteJobTemplateField, so only the operation name
            ' decides which remote action runs.
            Dim results() As Object = Me.Invoke("DeleteJobTemplatelabel", New Object() {sak, site, rid, url, user})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplatelabelAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String)
            ' Convenience overload, identical to the state-taking overload except that userState
            ' is Nothing.
            Me.DeleteJobTemplatelabelAsync(sak, site, rid, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplatelabelAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate for this operation on this proxy
            ' instance.
            If (Me.DeleteJobTemplatelabelOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplatelabelOperationCompleted = AddressOf Me.OnDeleteJobTemplatelabelOperationCompleted
            End If
            ' The completion callback captured in the field above receives the raw
            ' InvokeCompletedEventArgs once the reply or failure arrives.
            Me.InvokeAsync("DeleteJobTemplatelabel", New Object() {sak, site, rid, url, user}, Me.DeleteJobTemplatelabelOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobTemplatelabelOperationCompleted(ByVal arg As Object)
            ' The check against the event's backing field makes an unsubscribed call fire and
            ' forget.
            If (Not (Me.DeleteJobTemplatelabelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteJobTemplatelabelCompleted(Me, New DeleteJobTemplatelabelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same five-string request shape as the Field and label deletes. It differs only in its
        ''' action and wrapper element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTemplateCategory", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTemplateCategory(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String) As Boolean
            ' The arguments are sent in the order sak, site, rid, url, user.
            Dim results() As Object = Me.Invoke("DeleteJobTemplateCategory", New Object() {sak, site, rid, url, user})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String)
            ' Delegates to the overload below with no state object.
            Me.DeleteJobTemplateCategoryAsync(sak, site, rid, url, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteJobTemplateCategoryAsync(ByVal sak As String, ByVal site As String, ByVal rid As String, ByVal url As String, ByVal user As String, ByVal userState As Object)
            ' The field stays Nothing until the first asynchronous call, and then holds the
            ' handler for the life of the instance.
            If (Me.DeleteJobTemplateCategoryOperationCompleted Is Nothing) Then
                Me.DeleteJobTemplateCategoryOperationCompleted = AddressOf Me.OnDeleteJobTemplateCategoryOperationCompleted
            End If
            ' Non-blocking counterpart of the call above. Its Boolean result is available only
            ' through the completion event.
            Me.InvokeAsync("DeleteJobTemplateCategory", New Object() {sak, site, rid, url, user}, Me.DeleteJobTemplateCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobTemplateCategoryOperationCompleted(ByVal arg As Object)
            ' Completions without subscribers are dropped here rather than queued.
            If (Not (Me.DeleteJobTemplateCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteJobTemplateCategoryCompleted(Me, New DeleteJobTemplateCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet, which the serializer rebuilds from the reply. It uses three
        ''' parameters, with the user passed as usr.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmUserAutoFillData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFillData(ByVal sak As String, ByVal site As String, ByVal usr As String) As System.Data.DataSet
            ' Three-element array: sak, site, usr.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFillData", New Object() {sak, site, usr})
            ' A DataSet reference is not converted: if the reply is empty, the result is Nothing,
            ' and callers must check for it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillDataAsync(ByVal sak As String, ByVal site As String, ByVal usr As String)
            ' No state object, so overlapping calls cannot be told apart in the completion event.
            Me.GetFirmUserAutoFillDataAsync(sak, site, usr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillDataAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal userState As Object)
            ' Creates the shared completion delegate on the first asynchronous request.
            If (Me.GetFirmUserAutoFillDataOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillDataOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillDataOperationCompleted
            End If
            ' The DataSet is built later, when the reply arrives, and is exposed through the event
            ' arguments rather than returned here.
            Me.InvokeAsync("GetFirmUserAutoFillData", New Object() {sak, site, usr}, Me.GetFirmUserAutoFillDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmUserAutoFillDataOperationCompleted(ByVal arg As Object)
            ' No subscriber means the fetched DataSet is discarded.
            If (Not (Me.GetFirmUserAutoFillDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmUserAutoFillDataCompleted(Me, New GetFirmUserAutoFillDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three parameters as GetFirmUserAutoFillData but returns a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsUserValidForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsUserValidForSite(ByVal sak As String, ByVal site As String, ByVal usr As String) As Boolean
            Dim results() As Object = Me.Invoke("IsUserValidForSite", New Object() {sak, site, usr})
            ' A reply with no value converts to False, the same result as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsUserValidForSiteAsync(ByVal sak As String, ByVal site As String, ByVal usr As String)
            ' Forwards with Nothing as userState.
            Me.IsUserValidForSiteAsync(sak, site, usr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsUserValidForSiteAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal userState As Object)
            ' One delegate per instance for this operation, created on first use.
            If (Me.IsUserValidForSiteOperationCompleted Is Nothing) Then
                Me.IsUserValidForSiteOperationCompleted = AddressOf Me.OnIsUserValidForSiteOperationCompleted
            End If
            ' The request is sent in the background, and the Boolean arrives through
            ' IsUserValidForSiteCompleted.
            Me.InvokeAsync("IsUserValidForSite", New Object() {sak, site, usr}, Me.IsUserValidForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsUserValidForSiteOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when nothing has subscribed, and then no event
            ' is raised.
            If (Not (Me.IsUserValidForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsUserValidForSiteCompleted(Me, New IsUserValidForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with two parameters. It carries no site, so its request element
        ''' holds just sak and usr.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsUserValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsUserValid(ByVal sak As String, ByVal usr As String) As Boolean
            ' Two-element array. Adding a parameter to the signature means extending this array,
            ' and the one in the asynchronous overload, in the same order.
            Dim results() As Object = Me.Invoke("IsUserValid", New Object() {sak, usr})
            ' Nothing converts to False, as for the other Boolean results.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsUserValidAsync(ByVal sak As String, ByVal usr As String)
            ' Passes Nothing as the state object.
            Me.IsUserValidAsync(sak, usr, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsUserValidAsync(ByVal sak As String, ByVal usr As String, ByVal userState As Object)
            ' Lazily assigns the handler, which is reused for every later call.
            If (Me.IsUserValidOperationCompleted Is Nothing) Then
                Me.IsUserValidOperationCompleted = AddressOf Me.OnIsUserValidOperationCompleted
            End If
            ' Returns immediately, and the outcome is delivered only through the completion event.
            Me.InvokeAsync("IsUserValid", New Object() {sak, usr}, Me.IsUserValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsUserValidOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result of this call is dropped.
            If (Not (Me.IsUserValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsUserValidCompleted(Me, New IsUserValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here that sends an array: params is serialized as a nested element
        ''' holding one child per string, and a String() comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteValidationRule", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteValidationRule(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String) As String()
            ' params is placed in the array as a single element, so the request has four top-level
            ' parameters however many strings it holds.
            Dim results() As Object = Me.Invoke("ExecuteValidationRule", New Object() {sak, site, rule, params})
            ' The returned array is cast directly. An empty reply gives Nothing rather than a
            ' zero-length array.
            Return CType(results(0),String())
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteValidationRuleAsync(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String)
            ' Forwards with no userState. The params array is passed by reference, so changing it
            ' before the request is serialized changes what is sent.
            Me.ExecuteValidationRuleAsync(sak, site, rule, params, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteValidationRuleAsync(ByVal sak As String, ByVal site As String, ByVal rule As String, ByVal params() As String, ByVal userState As Object)
            ' Creates the completion callback on the first asynchronous call only.
            If (Me.ExecuteValidationRuleOperationCompleted Is Nothing) Then
                Me.ExecuteValidationRuleOperationCompleted = AddressOf Me.OnExecuteValidationRuleOperationCompleted
            End If
            ' The same four-element packing as the blocking call.
            Me.InvokeAsync("ExecuteValidationRule", New Object() {sak, site, rule, params}, Me.ExecuteValidationRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteValidationRuleOperationCompleted(ByVal arg As Object)
            ' The String() result reaches the caller only if a handler is attached.
            If (Not (Me.ExecuteValidationRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteValidationRuleCompleted(Me, New ExecuteValidationRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike every other operation here, the result is returned without conversion. Its
        ''' runtime type depends on how the serializer reads the reply, so callers must test it
        ''' before casting.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReturnValue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnValue(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As Object
            ' Sends sak, the Databases value, the sql string as written, and tzStandardName. The
            ' enum value is serialized by its member name.
            Dim results() As Object = Me.Invoke("ReturnValue", New Object() {sak, database, sql, tzStandardName})
            ' No cast, so a Nothing reply stays Nothing instead of becoming a default value.
            Return results(0)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnValueAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' Convenience overload that passes no state object.
            Me.ReturnValueAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnValueAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy one-time binding of the completion handler.
            If (Me.ReturnValueOperationCompleted Is Nothing) Then
                Me.ReturnValueOperationCompleted = AddressOf Me.OnReturnValueOperationCompleted
            End If
            ' The result object reaches subscribers unconverted, just as the blocking call returns
            ' it.
            Me.InvokeAsync("ReturnValue", New Object() {sak, database, sql, tzStandardName}, Me.ReturnValueOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnValueOperationCompleted(ByVal arg As Object)
            ' The event's backing field decides whether anyone receives the result.
            If (Not (Me.ReturnValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnValueCompleted(Me, New ReturnValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same four parameters as ReturnValue but declares a Boolean result, so callers
        ''' get a Boolean rather than the raw value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteScalar", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteScalar(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As Boolean
            ' The array layout is identical to ReturnValue, and only the operation name differs.
            Dim results() As Object = Me.Invoke("ExecuteScalar", New Object() {sak, database, sql, tzStandardName})
            ' A missing reply value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState.
            Me.ExecuteScalarAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Created once per instance, on the first asynchronous call.
            If (Me.ExecuteScalarOperationCompleted Is Nothing) Then
                Me.ExecuteScalarOperationCompleted = AddressOf Me.OnExecuteScalarOperationCompleted
            End If
            ' Non-blocking form, and its Boolean is available only through the completion event.
            Me.InvokeAsync("ExecuteScalar", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteScalarOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteScalarOperationCompleted(ByVal arg As Object)
            ' Dropped silently when no handler is subscribed.
            If (Not (Me.ExecuteScalarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteScalarCompleted(Me, New ExecuteScalarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same signature and payload as ExecuteScalar. Only the action and wrapper element name
        ''' differ, which select a different remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteScalarInTran", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteScalarInTran(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As Boolean
            ' Four-element array in the order sak, database, sql, tzStandardName.
            Dim results() As Object = Me.Invoke("ExecuteScalarInTran", New Object() {sak, database, sql, tzStandardName})
            ' Converts the reply to Boolean, and Nothing gives False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarInTranAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' No state object is passed.
            Me.ExecuteScalarInTranAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarInTranAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy creation of the callback shared by later calls.
            If (Me.ExecuteScalarInTranOperationCompleted Is Nothing) Then
                Me.ExecuteScalarInTranOperationCompleted = AddressOf Me.OnExecuteScalarInTranOperationCompleted
            End If
            ' The call continues in the background, and errors arrive in the event's Error value
            ' rather than being thrown here.
            Me.InvokeAsync("ExecuteScalarInTran", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteScalarInTranOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteScalarInTranOperationCompleted(ByVal arg As Object)
            ' Only raises the event when at least one handler is attached.
            If (Not (Me.ExecuteScalarInTranCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteScalarInTranCompleted(Me, New ExecuteScalarInTranCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for a site. tzStandardName is sent as a third string parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCostCodesForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCostCodesForSite(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Three-element array: sak, site, tzStandardName.
            Dim results() As Object = Me.Invoke("GetCostCodesForSite", New Object() {sak, site, tzStandardName})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCostCodesForSiteAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' Passes Nothing for userState.
            Me.GetCostCodesForSiteAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCostCodesForSiteAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback field is filled on first use and then reused.
            If (Me.GetCostCodesForSiteOperationCompleted Is Nothing) Then
                Me.GetCostCodesForSiteOperationCompleted = AddressOf Me.OnGetCostCodesForSiteOperationCompleted
            End If
            ' The DataSet is delivered later, through GetCostCodesForSiteCompleted.
            Me.InvokeAsync("GetCostCodesForSite", New Object() {sak, site, tzStandardName}, Me.GetCostCodesForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCostCodesForSiteOperationCompleted(ByVal arg As Object)
            ' No subscriber means no delivery.
            If (Not (Me.GetCostCodesForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCostCodesForSiteCompleted(Me, New GetCostCodesForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a code parameter to the shape used by GetCostCodesForSite, placed between site and
        ''' tzStandardName.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCostCodeInfoForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCostCodeInfoForSite(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The argument order is sak, site, code, tzStandardName, and moving code would send it
            ' under the wrong element name.
            Dim results() As Object = Me.Invoke("GetCostCodeInfoForSite", New Object() {sak, site, code, tzStandardName})
            ' The DataSet is cast without a null check, so callers must handle Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCostCodeInfoForSiteAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String)
            ' Forwards with Nothing as the state object.
            Me.GetCostCodeInfoForSiteAsync(sak, site, code, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCostCodeInfoForSiteAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' One-time, lazy binding of the completion delegate.
            If (Me.GetCostCodeInfoForSiteOperationCompleted Is Nothing) Then
                Me.GetCostCodeInfoForSiteOperationCompleted = AddressOf Me.OnGetCostCodeInfoForSiteOperationCompleted
            End If
            ' Returns immediately, and the reply or failure arrives through the callback.
            Me.InvokeAsync("GetCostCodeInfoForSite", New Object() {sak, site, code, tzStandardName}, Me.GetCostCodeInfoForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCostCodeInfoForSiteOperationCompleted(ByVal arg As Object)
            ' Results are discarded if nothing has subscribed.
            If (Not (Me.GetCostCodeInfoForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the typed event on the context captured by InvokeAsync, carrying the
                ' DataSet, error, cancellation flag and caller state.
                RaiseEvent GetCostCodeInfoForSiteCompleted(Me, New GetCostCodeInfoForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
