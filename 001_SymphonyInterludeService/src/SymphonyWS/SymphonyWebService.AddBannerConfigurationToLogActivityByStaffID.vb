' Wraps a set of remote SOAP operations as client calls, each offered in a blocking form and an
' event-based asynchronous form. A blocking call packs its arguments into an object array in
' parameter order, passes it to the inherited Invoke together with its own method name, and casts
' the first slot of the reply to the declared return type. An asynchronous call lazily creates one
' completion delegate per operation, hands the same arguments plus an optional caller token to
' InvokeAsync, and returns at once. When the reply arrives, that delegate wraps the outcome in an
' operation-specific event-args object and raises the matching Completed event. Handlers should be
' attached before starting an asynchronous call, because an outcome that finds no handler is
' discarded.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub DeleteUserSettingsAsync(ByVal sak As String, ByVal site As String, ByVal settingName As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The completion delegate is created the first time this method runs and reused by
            ' every later call, so each DeleteUserSettings request shares one callback.
            If (Me.DeleteUserSettingsOperationCompleted Is Nothing) Then
                Me.DeleteUserSettingsOperationCompleted = AddressOf Me.OnDeleteUserSettingsOperationCompleted
            End If
            ' Only the five request values are sent to the server. userState never leaves the
            ' client: it comes back unchanged in UserState so a handler can tell overlapping calls
            ' apart. This method returns as soon as the request is started.
            Me.InvokeAsync("DeleteUserSettings", New Object() {sak, site, settingName, user, url}, Me.DeleteUserSettingsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the asynchronous reply, a server error or a cancellation
        ''' arrives. arg is the InvokeCompletedEventArgs it built, carrying the result array, any
        ''' exception, the cancel flag and the caller's token.
        ''' </summary>
        Private Sub OnDeleteUserSettingsOperationCompleted(ByVal arg As Object)
            ' Checks the event's hidden backing field, so no event-args object is built when no
            ' handler is attached. In that case the outcome, including any exception, is dropped
            ' without notice.
            If (Not (Me.DeleteUserSettingsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are. When Error is
                ' set or Cancelled is true, the result array does not hold a usable reply, so a
                ' handler should check those two first.
                RaiseEvent DeleteUserSettingsCompleted(Me, New DeleteUserSettingsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Add Banner Configuration By Portal" & _ 
            "Type", RequestElementName:="Add Banner Configuration By Portal Type", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseElementName:="Add Banner Configuration By Portal TypeResponse", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddBannerConfiguration(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal caption As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal byteFiles() As Byte, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String) As <System.Xml.Serialization.XmlElementAttribute("Add Banner Configuration By Portal TypeResult")> Boolean
            ' Invoke receives the name of this .NET method and uses it to find the SOAP attribute
            ' above, so the request goes out under the spaced element names in that attribute
            ' rather than under this name. The fourteen values are matched to the parameters by
            ' position and must keep this order. byteFiles travels as base64 text, so a 3,000-byte
            ' image becomes 4,000 characters in the request. A server error surfaces here as an
            ' exception thrown by Invoke.
            Dim results() As Object = Me.Invoke("AddBannerConfiguration", New Object() {sak, site, bgColor, fgColor, caption, fontName, fontSize, fileName, byteFiles, xPos, yPos, portalType, user, url})
            ' There are no ByRef parameters, so the reply array holds only the return value, at
            ' index 0. Converting Nothing with CType to Boolean gives False, so a missing value
            ' reads the same as a refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddBannerConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal caption As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal fileName As String, ByVal byteFiles() As Byte, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String)
            ' Passes Nothing as the caller token, so every call made through this overload reports
            ' UserState as Nothing.
            Me.AddBannerConfigurationAsync(sak, site, bgColor, fgColor, caption, fontName, fontSize, fileName, byteFiles, xPos, yPos, portalType, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddBannerConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal bgColor As String, ByVal fgColor As String, ByVal caption As String, ByVal fontName As String, ByVal fontSize As Integer, ByVal fileName As String, ByVal byteFiles() As Byte, ByVal xPos As Integer, ByVal yPos As Integer, ByVal portalType As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Uses the same one-time delegate setup as the other asynchronous methods, keeping a
            ' single callback for all AddBannerConfiguration requests.
            If (Me.AddBannerConfigurationOperationCompleted Is Nothing) Then
                Me.AddBannerConfigurationOperationCompleted = AddressOf Me.OnAddBannerConfigurationOperationCompleted
            End If
            ' The argument count and order must match the blocking AddBannerConfiguration
            ' signature. The base class looks up that method's attribute by this name and maps the
            ' array onto its parameters by position.
            Me.InvokeAsync("AddBannerConfiguration", New Object() {sak, site, bgColor, fgColor, caption, fontName, fontSize, fileName, byteFiles, xPos, yPos, portalType, user, url}, Me.AddBannerConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion data into AddBannerConfigurationCompletedEventArgs, which
        ''' callers read instead of the raw object array.
        ''' </summary>
        Private Sub OnAddBannerConfigurationOperationCompleted(ByVal arg As Object)
            ' Without a subscriber this method does nothing, so a failed banner upload started
            ' asynchronously goes unnoticed unless a handler is attached first.
            If (Not (Me.AddBannerConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result array is passed on whole; index 0 holds the Boolean reply only when
                ' the call did not fail or get cancelled.
                RaiseEvent AddBannerConfigurationCompleted(Me, New AddBannerConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get Firm Portal Configuration By Por" & _ 
            "talType", RequestElementName:="Get Firm Portal Configuration By Portal Type", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseElementName:="Get Firm Portal Configuration By Portal TypeResponse", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmPortalConfiguration(ByVal sak As String, ByVal site As String, ByVal portalType As String) As <System.Xml.Serialization.XmlElementAttribute("Get Firm Portal Configuration By Portal TypeResult")> System.Data.DataSet
            ' Sends three values in the order sak, site, portalType. As with the other blocking
            ' calls, a server error is thrown as an exception instead of being returned.
            Dim results() As Object = Me.Invoke("GetFirmPortalConfiguration", New Object() {sak, site, portalType})
            ' If the reply carries no DataSet, results(0) is Nothing and so is the return value;
            ' callers should test for Nothing before reading tables. The cast throws
            ' InvalidCastException should the first result be some other type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String)
            ' Convenience overload that sends Nothing as the caller token.
            Me.GetFirmPortalConfigurationAsync(sak, site, portalType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal userState As Object)
            ' Builds the completion callback only once, on first use, and stores it for all later
            ' configuration requests.
            If (Me.GetFirmPortalConfigurationOperationCompleted Is Nothing) Then
                Me.GetFirmPortalConfigurationOperationCompleted = AddressOf Me.OnGetFirmPortalConfigurationOperationCompleted
            End If
            ' The three request values must follow the blocking signature's order. userState is
            ' kept client-side and returned with the result.
            Me.InvokeAsync("GetFirmPortalConfiguration", New Object() {sak, site, portalType}, Me.GetFirmPortalConfigurationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's InvokeCompletedEventArgs once the configuration request
        ''' finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnGetFirmPortalConfigurationOperationCompleted(ByVal arg As Object)
            ' Skips all work when GetFirmPortalConfigurationCompleted has no handler.
            If (Not (Me.GetFirmPortalConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if any, sits at index 0 of Results; a handler should read it only
                ' when Error is Nothing and Cancelled is False.
                RaiseEvent GetFirmPortalConfigurationCompleted(Me, New GetFirmPortalConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmPortalBanner", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmPortalBanner(ByVal sak As String, ByVal site As String, ByVal portalType As String) As System.Data.DataSet
            ' The attribute for this method sets no element names, so the request and response
            ' elements take the method name itself, unlike the two spaced-name calls above. The
            ' parameter list is the same as GetFirmPortalConfiguration.
            Dim results() As Object = Me.Invoke("GetFirmPortalBanner", New Object() {sak, site, portalType})
            ' Returns Nothing when the reply has no DataSet, and throws InvalidCastException if
            ' index 0 holds another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalBannerAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String)
            ' Forwards to the full overload with no caller token.
            Me.GetFirmPortalBannerAsync(sak, site, portalType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalBannerAsync(ByVal sak As String, ByVal site As String, ByVal portalType As String, ByVal userState As Object)
            ' The banner callback is created once and then shared by every asynchronous banner
            ' request.
            If (Me.GetFirmPortalBannerOperationCompleted Is Nothing) Then
                Me.GetFirmPortalBannerOperationCompleted = AddressOf Me.OnGetFirmPortalBannerOperationCompleted
            End If
            ' The request values keep the order sak, site, portalType so they line up with the
            ' blocking method's parameters.
            Me.InvokeAsync("GetFirmPortalBanner", New Object() {sak, site, portalType}, Me.GetFirmPortalBannerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for banner requests, called with the outcome assembled by the base
        ''' class.
        ''' </summary>
        Private Sub OnGetFirmPortalBannerOperationCompleted(ByVal arg As Object)
            ' Nothing is raised, and any error is lost, when no handler is subscribed.
            If (Not (Me.GetFirmPortalBannerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in GetFirmPortalBannerCompletedEventArgs, passing the caller's
                ' token back unchanged.
                RaiseEvent GetFirmPortalBannerCompleted(Me, New GetFirmPortalBannerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryClosedJobsForRange", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryClosedJobsForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' sdate and edate are serialized as XML dateTime values, and tzStandardName is sent
            ' beside them as plain text. Nothing here checks that sdate is not after edate or that
            ' the name matches a known time zone; the five values are matched to parameters by
            ' position.
            Dim results() As Object = Me.Invoke("GetSummaryClosedJobsForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' Returns the DataSet at index 0, or Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryClosedJobsForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Starts the closed-jobs query without a caller token, so UserState will be Nothing in
            ' the handler.
            Me.GetSummaryClosedJobsForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryClosedJobsForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' One delegate per operation: this closed-jobs callback is created on the first
            ' asynchronous call and kept for later ones.
            If (Me.GetSummaryClosedJobsForRangeOperationCompleted Is Nothing) Then
                Me.GetSummaryClosedJobsForRangeOperationCompleted = AddressOf Me.OnGetSummaryClosedJobsForRangeOperationCompleted
            End If
            ' The dates and zone name go out exactly as in the blocking form. If several ranges
            ' are requested at once, distinct userState values are the only way to match each
            ' reply to its range.
            Me.InvokeAsync("GetSummaryClosedJobsForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetSummaryClosedJobsForRangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the base class when a closed-jobs request ends in any way: success, error or
        ''' cancellation.
        ''' </summary>
        Private Sub OnGetSummaryClosedJobsForRangeOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the summary is discarded.
            If (Not (Me.GetSummaryClosedJobsForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array to the typed event args; the DataSet, when present,
                ' is at index 0.
                RaiseEvent GetSummaryClosedJobsForRangeCompleted(Me, New GetSummaryClosedJobsForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryCompletedForRange", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryCompletedForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Same five-value shape as the other range summaries, sent in the order sak, site,
            ' sdate, edate, tzStandardName.
            Dim results() As Object = Me.Invoke("GetSummaryCompletedForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' A reply without a DataSet yields Nothing, so callers should guard before reading
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryCompletedForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Overload without a caller token; replies from overlapping calls made this way cannot
            ' be told apart by UserState.
            Me.GetSummaryCompletedForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryCompletedForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the completed-jobs callback once and reuses it for all later requests.
            If (Me.GetSummaryCompletedForRangeOperationCompleted Is Nothing) Then
                Me.GetSummaryCompletedForRangeOperationCompleted = AddressOf Me.OnGetSummaryCompletedForRangeOperationCompleted
            End If
            ' Same argument array as the blocking call, plus the caller token that is kept on the
            ' client.
            Me.InvokeAsync("GetSummaryCompletedForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetSummaryCompletedForRangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an asynchronous completed-jobs summary from the base class.
        ''' </summary>
        Private Sub OnGetSummaryCompletedForRangeOperationCompleted(ByVal arg As Object)
            ' Does nothing unless a handler is attached to GetSummaryCompletedForRangeCompleted.
            If (Not (Me.GetSummaryCompletedForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed event args from the four values the base class supplies and
                ' raises the event with this proxy as sender.
                RaiseEvent GetSummaryCompletedForRangeCompleted(Me, New GetSummaryCompletedForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryRequestedForRange", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryRequestedForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' Another five-value range query; keeping sdate before edate in the array matters
            ' because values are bound to parameters by position.
            Dim results() As Object = Me.Invoke("GetSummaryRequestedForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' Casts index 0 to DataSet; this is Nothing when the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryRequestedForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' Passes Nothing as the token to the full overload.
            Me.GetSummaryRequestedForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryRequestedForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The requested-jobs callback is created lazily and stored for reuse by every later
            ' call.
            If (Me.GetSummaryRequestedForRangeOperationCompleted Is Nothing) Then
                Me.GetSummaryRequestedForRangeOperationCompleted = AddressOf Me.OnGetSummaryRequestedForRangeOperationCompleted
            End If
            ' Starts the request and returns immediately. The result arrives only through
            ' GetSummaryRequestedForRangeCompleted.
            Me.InvokeAsync("GetSummaryRequestedForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetSummaryRequestedForRangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion hook for the requested-jobs summary, fed by the base class.
        ''' </summary>
        Private Sub OnGetSummaryRequestedForRangeOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when it has no handlers, so the result is lost.
            If (Not (Me.GetSummaryRequestedForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The error, cancel flag and caller token pass through unchanged next to the
                ' result array.
                RaiseEvent GetSummaryRequestedForRangeCompleted(Me, New GetSummaryRequestedForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSummaryOnTimeForRange", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSummaryOnTimeForRange(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' The on-time summary takes the same five values, in the same order, as the other
            ' range queries.
            Dim results() As Object = Me.Invoke("GetSummaryOnTimeForRange", New Object() {sak, site, sdate, edate, tzStandardName})
            ' Returns the DataSet at index 0, or Nothing if the reply carries none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOnTimeForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String)
            ' No caller token is supplied here, so UserState is Nothing in the handler.
            Me.GetSummaryOnTimeForRangeAsync(sak, site, sdate, edate, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSummaryOnTimeForRangeAsync(ByVal sak As String, ByVal site As String, ByVal sdate As Date, ByVal edate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Builds the on-time callback on first use only.
            If (Me.GetSummaryOnTimeForRangeOperationCompleted Is Nothing) Then
                Me.GetSummaryOnTimeForRangeOperationCompleted = AddressOf Me.OnGetSummaryOnTimeForRangeOperationCompleted
            End If
            ' Keeps the blocking call's argument order, so sdate and edate reach the right
            ' parameters on the server.
            Me.InvokeAsync("GetSummaryOnTimeForRange", New Object() {sak, site, sdate, edate, tzStandardName}, Me.GetSummaryOnTimeForRangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous on-time query finishes, fails or is cancelled.
        ''' </summary>
        Private Sub OnGetSummaryOnTimeForRangeOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the outcome is ignored.
            If (Not (Me.GetSummaryOnTimeForRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in GetSummaryOnTimeForRangeEventArgs-style typed args and
                ' raises the event to subscribers.
                RaiseEvent GetSummaryOnTimeForRangeCompleted(Me, New GetSummaryOnTimeForRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentStaffStatusInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentStaffStatusInfo(ByVal sak As String, ByVal staffid As String, ByVal site As String) As System.Data.DataSet
            ' This call and GetCurrentActivity send staffid before site, unlike the logging calls
            ' below. Swapping the two would send the staff identifier as the site.
            Dim results() As Object = Me.Invoke("GetCurrentStaffStatusInfo", New Object() {sak, staffid, site})
            ' Returns Nothing when the reply carries no DataSet, and throws InvalidCastException
            ' if index 0 holds another type.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentStaffStatusInfoAsync(ByVal sak As String, ByVal staffid As String, ByVal site As String)
            ' Forwards with Nothing as the token; the staffid-then-site order is preserved.
            Me.GetCurrentStaffStatusInfoAsync(sak, staffid, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentStaffStatusInfoAsync(ByVal sak As String, ByVal staffid As String, ByVal site As String, ByVal userState As Object)
            ' The staff-status callback is built once and reused.
            If (Me.GetCurrentStaffStatusInfoOperationCompleted Is Nothing) Then
                Me.GetCurrentStaffStatusInfoOperationCompleted = AddressOf Me.OnGetCurrentStaffStatusInfoOperationCompleted
            End If
            ' The array order sak, staffid, site must match the blocking method, or the values
            ' land on the wrong parameters.
            Me.InvokeAsync("GetCurrentStaffStatusInfo", New Object() {sak, staffid, site}, Me.GetCurrentStaffStatusInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the staff-status outcome from the base class.
        ''' </summary>
        Private Sub OnGetCurrentStaffStatusInfoOperationCompleted(ByVal arg As Object)
            ' Nothing happens if no handler is subscribed.
            If (Not (Me.GetCurrentStaffStatusInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet, if the call succeeded, is at index 0 of the Results passed into the
                ' typed args.
                RaiseEvent GetCurrentStaffStatusInfoCompleted(Me, New GetCurrentStaffStatusInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCurrentActivity", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCurrentActivity(ByVal sak As String, ByVal staffid As String, ByVal site As String) As System.Data.DataSet
            ' Same staffid-before-site order as GetCurrentStaffStatusInfo; the three values are
            ' bound by position.
            Dim results() As Object = Me.Invoke("GetCurrentActivity", New Object() {sak, staffid, site})
            ' Returns the DataSet from index 0, or Nothing if none came back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCurrentActivityAsync(ByVal sak As String, ByVal staffid As String, ByVal site As String)
            ' Overload with no caller token.
            Me.GetCurrentActivityAsync(sak, staffid, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCurrentActivityAsync(ByVal sak As String, ByVal staffid As String, ByVal site As String, ByVal userState As Object)
            ' Creates the current-activity callback once and stores it for later calls.
            If (Me.GetCurrentActivityOperationCompleted Is Nothing) Then
                Me.GetCurrentActivityOperationCompleted = AddressOf Me.OnGetCurrentActivityOperationCompleted
            End If
            ' Sends the three values in the blocking method's order and returns at once.
            Me.InvokeAsync("GetCurrentActivity", New Object() {sak, staffid, site}, Me.GetCurrentActivityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion hook for current-activity requests.
        ''' </summary>
        Private Sub OnGetCurrentActivityOperationCompleted(ByVal arg As Object)
            ' Without a handler, the reply and any error are discarded.
            If (Not (Me.GetCurrentActivityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetCurrentActivityCompleted with the outcome and the caller's token.
                RaiseEvent GetCurrentActivityCompleted(Me, New GetCurrentActivityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogTCIByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogTCIByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Sends seven values, with site before staffid here. The identifier strings are passed
            ' through as given, and no format check is made before sending.
            Dim results() As Object = Me.Invoke("LogTCIByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, user, url})
            ' The Boolean reply sits at index 0; a Nothing value converts to False, as with the
            ' banner call.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogTCIByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String)
            ' Passes Nothing as the token to the eight-parameter overload.
            Me.LogTCIByStaffIDAsync(sak, site, staffid, tciguid, levelguid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogTCIByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The TCI logging callback is created on the first asynchronous call and shared by
            ' later ones.
            If (Me.LogTCIByStaffIDOperationCompleted Is Nothing) Then
                Me.LogTCIByStaffIDOperationCompleted = AddressOf Me.OnLogTCIByStaffIDOperationCompleted
            End If
            ' The seven request values must stay in the blocking signature's order; userState
            ' stays on the client.
            Me.InvokeAsync("LogTCIByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, user, url}, Me.LogTCIByStaffIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when an asynchronous TCI log request completes in any way.
        ''' </summary>
        Private Sub OnLogTCIByStaffIDOperationCompleted(ByVal arg As Object)
            ' A log attempt whose result nobody subscribes to fails silently.
            If (Not (Me.LogTCIByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result array, error, cancel flag and token on to the typed event
                ' args.
                RaiseEvent LogTCIByStaffIDCompleted(Me, New LogTCIByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogActivityByStaffID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogActivityByStaffID(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String) As Boolean
            ' Sends ten values. started and ended are strings, not Date values, so unlike the
            ' range queries no dateTime conversion is applied and their format is whatever the
            ' caller supplies. comments is sent as-is.
            Dim results() As Object = Me.Invoke("LogActivityByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url})
            ' Returns the server's Boolean from index 0, with Nothing converting to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogActivityByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String)
            ' Forwards all ten values plus Nothing as the caller token.
            Me.LogActivityByStaffIDAsync(sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogActivityByStaffIDAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal tciguid As String, ByVal levelguid As String, ByVal started As String, ByVal ended As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Builds the activity-logging callback once and reuses it for every asynchronous log
            ' call.
            If (Me.LogActivityByStaffIDOperationCompleted Is Nothing) Then
                Me.LogActivityByStaffIDOperationCompleted = AddressOf Me.OnLogActivityByStaffIDOperationCompleted
            End If
            ' Keeps the same ten-value order as the blocking method; in particular, started must
            ' come before ended.
            Me.InvokeAsync("LogActivityByStaffID", New Object() {sak, site, staffid, tciguid, levelguid, started, ended, comments, user, url}, Me.LogActivityByStaffIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of an asynchronous activity log request.
        ''' </summary>
        Private Sub OnLogActivityByStaffIDOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, neither success nor failure is reported.
            If (Not (Me.LogActivityByStaffIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises LogActivityByStaffIDCompleted; a handler should check Error and Cancelled
                ' before reading the Boolean at index 0.
                RaiseEvent LogActivityByStaffIDCompleted(Me, New LogActivityByStaffIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
