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
        ''' Client-side SOAP proxy methods for a remote web service: each operation is exposed as a
        ''' blocking call through Invoke and as a pair of event-based asynchronous overloads that go
        ''' through InvokeAsync. For an asynchronous call, the shorter overload forwards with a
        ''' Nothing user state, the longer one lazily caches a per-operation callback delegate in a
        ''' field, and the base class later calls that callback. The callback rewraps the
        ''' InvokeCompletedEventArgs into an operation-specific args object and raises the matching
        ''' Completed event. The blocking method of each operation carries the SOAP action and
        ''' namespace attribute, and the asynchronous path reuses it by passing the same operation
        ''' name.
        ''' </summary>
        Private Sub OnAdjustToClientTimeZoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustToClientTimeZoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AdjustToClientTimeZoneCompleted(Me, New AdjustToClientTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AdjustToServerTimeZone", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustToServerTimeZone(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String) As Date
            ' Invoke finds the method of this class named by the string and takes the SOAP action,
            ' namespaces and wrapped literal style from its attribute, so the string must stay
            ' equal to this method's name. The array is serialized by position, so its order must
            ' follow the parameter list. A server fault surfaces here as a thrown exception, not
            ' as a return value.
            Dim results() As Object = Me.Invoke("AdjustToServerTimeZone", New Object() {sak, target_date, tzStandardName})
            ' Element 0 of the results is the return value. If it comes back as Nothing,
            ' converting it to Date gives the default Date (midnight, 1 January 0001) rather than
            ' an error, so callers cannot tell a missing value from that date.
            Return CType(results(0),Date)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AdjustToServerTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String)
            ' Passing Nothing as user state means this call cannot be singled out later through
            ' CancelAsync, and its completion cannot be told apart from other
            ' AdjustToServerTimeZone calls in the handler.
            Me.AdjustToServerTimeZoneAsync(sak, target_date, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AdjustToServerTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in a field, so later
            ' asynchronous calls of this operation reuse the same instance instead of allocating a
            ' new one.
            If (Me.AdjustToServerTimeZoneOperationCompleted Is Nothing) Then
                Me.AdjustToServerTimeZoneOperationCompleted = AddressOf Me.OnAdjustToServerTimeZoneOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply or error is delivered later by calling the
            ' cached callback with an InvokeCompletedEventArgs, posted through the synchronization
            ' context captured when the call started. userState travels unchanged into that args
            ' object.
            Me.InvokeAsync("AdjustToServerTimeZone", New Object() {sak, target_date, tzStandardName}, Me.AdjustToServerTimeZoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustToServerTimeZoneOperationCompleted(ByVal arg As Object)
            ' The AdjustToServerTimeZoneCompletedEvent field is the delegate VB keeps behind the
            ' event. Testing it first skips building the args object when no handler is attached.
            ' RaiseEvent alone would also do nothing in that case.
            If (Not (Me.AdjustToServerTimeZoneCompletedEvent) Is Nothing) Then
                ' The cast matches what InvokeAsync hands to its callback. Results, Error,
                ' Cancelled and UserState are copied into the specific args type, so handlers see
                ' the same outcome the base class recorded.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AdjustToServerTimeZoneCompleted(Me, New AdjustToServerTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteQuery", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteQuery(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The SQL text is sent as a plain string together with the database value and the time
            ' zone name. This method does not inspect or alter it, so the server receives exactly
            ' what the caller built.
            Dim results() As Object = Me.Invoke("ExecuteQuery", New Object() {sak, database, sql, tzStandardName})
            ' A Nothing result stays Nothing, so callers must check it before reading tables. A
            ' reply of another type fails this conversion with an InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteQueryAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' This overload only forwards. The five-parameter overload is the single place that
            ' issues the ExecuteQuery request.
            Me.ExecuteQueryAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteQueryAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Each operation has its own cached callback field, so an ExecuteQuery completion is
            ' routed only to OnExecuteQueryOperationCompleted and then to ExecuteQueryCompleted.
            If (Me.ExecuteQueryOperationCompleted Is Nothing) Then
                Me.ExecuteQueryOperationCompleted = AddressOf Me.OnExecuteQueryOperationCompleted
            End If
            ' The four values are sent in the same order as in the blocking ExecuteQuery. The SOAP
            ' metadata comes from that method's attribute through the shared name "ExecuteQuery".
            Me.InvokeAsync("ExecuteQuery", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteQueryOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteQueryOperationCompleted(ByVal arg As Object)
            ' Handlers receive the DataSet through ExecuteQueryCompletedEventArgs built from
            ' invokeArgs.Results. When the call failed or was cancelled, Error or Cancelled
            ' carries that outcome instead.
            If (Not (Me.ExecuteQueryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteQueryCompleted(Me, New ExecuteQueryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReturnValue", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReturnValue(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As String
            ' This uses the same request shape as ExecuteQuery, with four values in the same
            ' order. Only the operation name differs, so the reply type is decided by the server's
            ' ReturnValue operation.
            Dim results() As Object = Me.Invoke("ReturnValue", New Object() {sak, database, sql, tzStandardName})
            ' Converting Nothing to String leaves Nothing, not an empty string, so callers that
            ' compare or measure the result must allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReturnValueAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            Me.ReturnValueAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReturnValueAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' This is the same lazy caching as the other operations. The field is assigned only
            ' while it is still Nothing, so repeated calls keep the first delegate.
            If (Me.ReturnValueOperationCompleted Is Nothing) Then
                Me.ReturnValueOperationCompleted = AddressOf Me.OnReturnValueOperationCompleted
            End If
            ' The userState given here reappears as UserState in ReturnValueCompletedEventArgs. It
            ' is the only link between this request and its completion.
            Me.InvokeAsync("ReturnValue", New Object() {sak, database, sql, tzStandardName}, Me.ReturnValueOperationCompleted, userState)
        End Sub
        
        Private Sub OnReturnValueOperationCompleted(ByVal arg As Object)
            ' If no handler was attached to ReturnValueCompleted, the reply is dropped without any
            ' args object being built.
            If (Not (Me.ReturnValueCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReturnValueCompleted(Me, New ReturnValueCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteScalar", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteScalar(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As Boolean
            ' The request shape is the same as ExecuteQuery's. Only the conversion of the reply
            ' differs.
            Dim results() As Object = Me.Invoke("ExecuteScalar", New Object() {sak, database, sql, tzStandardName})
            ' CType of Nothing to Boolean gives False, so a missing result cannot be told apart
            ' from a False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' This forwards with Nothing as the user state, so concurrent ExecuteScalar calls made
            ' this way share the same state value in their completions.
            Me.ExecuteScalarAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate kept here is what InvokeAsync later calls. It is set once and reused
            ' for every ExecuteScalar request from this instance.
            If (Me.ExecuteScalarOperationCompleted Is Nothing) Then
                Me.ExecuteScalarOperationCompleted = AddressOf Me.OnExecuteScalarOperationCompleted
            End If
            ' The argument order must match the blocking ExecuteScalar signature, because the
            ' serializer binds the array to that method's parameters by position.
            Me.InvokeAsync("ExecuteScalar", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteScalarOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteScalarOperationCompleted(ByVal arg As Object)
            ' The Boolean answer reaches handlers through ExecuteScalarCompletedEventArgs, which
            ' is built from the raw Results array rather than from a converted value.
            If (Not (Me.ExecuteScalarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteScalarCompleted(Me, New ExecuteScalarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteScalarInTran", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteScalarInTran(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As Boolean
            ' The shape is the same as ExecuteScalar's; only the operation name sent to the server
            ' changes.
            Dim results() As Object = Me.Invoke("ExecuteScalarInTran", New Object() {sak, database, sql, tzStandardName})
            ' As with ExecuteScalar, a Nothing reply converts to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarInTranAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            ' This forwards with Nothing as the user state, leaving the five-parameter overload to
            ' issue the request.
            Me.ExecuteScalarInTranAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExecuteScalarInTranAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The cached field is separate from ExecuteScalar's, so completions of the two
            ' operations are never mixed even though their arguments look alike.
            If (Me.ExecuteScalarInTranOperationCompleted Is Nothing) Then
                Me.ExecuteScalarInTranOperationCompleted = AddressOf Me.OnExecuteScalarInTranOperationCompleted
            End If
            ' The four values are serialized in declared order under the attribute of the blocking
            ' ExecuteScalarInTran.
            Me.InvokeAsync("ExecuteScalarInTran", New Object() {sak, database, sql, tzStandardName}, Me.ExecuteScalarInTranOperationCompleted, userState)
        End Sub
        
        Private Sub OnExecuteScalarInTranOperationCompleted(ByVal arg As Object)
            ' The check skips building the args object when nobody listens to
            ' ExecuteScalarInTranCompleted.
            If (Not (Me.ExecuteScalarInTranCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExecuteScalarInTranCompleted(Me, New ExecuteScalarInTranCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCostCodesForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCostCodesForSite(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Three values are sent in this order: the key string, the site and the time zone
            ' name.
            Dim results() As Object = Me.Invoke("GetCostCodesForSite", New Object() {sak, site, tzStandardName})
            ' The reply is cast straight to DataSet; a Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCostCodesForSiteAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String)
            ' This forwards with a Nothing user state to the four-parameter overload.
            Me.GetCostCodesForSiteAsync(sak, site, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCostCodesForSiteAsync(ByVal sak As String, ByVal site As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is created lazily and reused for later GetCostCodesForSite requests.
            If (Me.GetCostCodesForSiteOperationCompleted Is Nothing) Then
                Me.GetCostCodesForSiteOperationCompleted = AddressOf Me.OnGetCostCodesForSiteOperationCompleted
            End If
            ' The array order must match the parameters of the blocking GetCostCodesForSite.
            Me.InvokeAsync("GetCostCodesForSite", New Object() {sak, site, tzStandardName}, Me.GetCostCodesForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCostCodesForSiteOperationCompleted(ByVal arg As Object)
            ' The listener check happens before the InvokeCompletedEventArgs cast, so the cast
            ' only runs when a handler exists.
            If (Not (Me.GetCostCodesForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCostCodesForSiteCompleted(Me, New GetCostCodesForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCostCodeInfoForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCostCodeInfoForSite(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The code string is sent between the site and the time zone name. Both site and code
            ' arrive as text with no checking on this side.
            Dim results() As Object = Me.Invoke("GetCostCodeInfoForSite", New Object() {sak, site, code, tzStandardName})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCostCodeInfoForSiteAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String)
            ' This forwards with Nothing as the user state.
            Me.GetCostCodeInfoForSiteAsync(sak, site, code, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCostCodeInfoForSiteAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback field is specific to GetCostCodeInfoForSite and is filled on first use.
            If (Me.GetCostCodeInfoForSiteOperationCompleted Is Nothing) Then
                Me.GetCostCodeInfoForSiteOperationCompleted = AddressOf Me.OnGetCostCodeInfoForSiteOperationCompleted
            End If
            ' The four values go in the same order as in the blocking method, under its SOAP
            ' attribute.
            Me.InvokeAsync("GetCostCodeInfoForSite", New Object() {sak, site, code, tzStandardName}, Me.GetCostCodeInfoForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCostCodeInfoForSiteOperationCompleted(ByVal arg As Object)
            ' The event is raised only when GetCostCodeInfoForSiteCompleted has a handler.
            If (Not (Me.GetCostCodeInfoForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCostCodeInfoForSiteCompleted(Me, New GetCostCodeInfoForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetEvents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvents(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The start and end dates are strings, so their format is whatever the caller
            ' supplies; this method neither parses nor validates them. Seven values are sent, in
            ' parameter order.
            Dim results() As Object = Me.Invoke("GetEvents", New Object() {sak, site, sdate, edate, user, comments, tzStandardName})
            ' The result is converted to DataSet; Nothing stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEventsAsync(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String)
            ' Forwarding with Nothing keeps the eight-parameter overload as the single place that
            ' issues the GetEvents request.
            Me.GetEventsAsync(sak, site, sdate, edate, user, comments, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEventsAsync(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is cached on first use, so later GetEvents calls reuse it.
            If (Me.GetEventsOperationCompleted Is Nothing) Then
                Me.GetEventsOperationCompleted = AddressOf Me.OnGetEventsOperationCompleted
            End If
            ' The array has the same seven values in the same order as the blocking GetEvents, so
            ' the attribute of that method applies here too.
            Me.InvokeAsync("GetEvents", New Object() {sak, site, sdate, edate, user, comments, tzStandardName}, Me.GetEventsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEventsOperationCompleted(ByVal arg As Object)
            ' Handlers get the outcome through GetEventsCompletedEventArgs, built from the four
            ' values the base class reported.
            If (Not (Me.GetEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEventsCompleted(Me, New GetEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLastError", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastError(ByVal sak As String) As String
            ' Only the single key string is sent; there is no time zone argument for this
            ' operation.
            Dim results() As Object = Me.Invoke("GetLastError", New Object() {sak})
            ' A Nothing reply stays a Nothing String.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetLastErrorAsync(ByVal sak As String)
            ' This forwards with a Nothing user state.
            Me.GetLastErrorAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetLastErrorAsync(ByVal sak As String, ByVal userState As Object)
            ' The callback field is filled lazily and reused for later calls.
            If (Me.GetLastErrorOperationCompleted Is Nothing) Then
                Me.GetLastErrorOperationCompleted = AddressOf Me.OnGetLastErrorOperationCompleted
            End If
            ' The one-element array must match the single parameter of the blocking GetLastError.
            Me.InvokeAsync("GetLastError", New Object() {sak}, Me.GetLastErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetLastErrorOperationCompleted(ByVal arg As Object)
            ' The event is raised only when GetLastErrorCompleted has a handler attached.
            If (Not (Me.GetLastErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetLastErrorCompleted(Me, New GetLastErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsValidJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidJobTicket(ByVal sak As String, ByVal site As String, ByVal jobno As String) As Boolean
            ' No time zone name is sent here; the request carries only the key string, the site
            ' and the job number.
            Dim results() As Object = Me.Invoke("IsValidJobTicket", New Object() {sak, site, jobno})
            ' A Nothing reply converts to False, which reads the same as a negative answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsValidJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String)
            ' This forwards with Nothing as the user state.
            Me.IsValidJobTicketAsync(sak, site, jobno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsValidJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal userState As Object)
            ' The delegate is cached on first use for IsValidJobTicket completions.
            If (Me.IsValidJobTicketOperationCompleted Is Nothing) Then
                Me.IsValidJobTicketOperationCompleted = AddressOf Me.OnIsValidJobTicketOperationCompleted
            End If
            ' The three values follow the blocking method's parameter order.
            Me.InvokeAsync("IsValidJobTicket", New Object() {sak, site, jobno}, Me.IsValidJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidJobTicketOperationCompleted(ByVal arg As Object)
            ' If nobody listens to IsValidJobTicketCompleted, the completion is discarded.
            If (Not (Me.IsValidJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsValidJobTicketCompleted(Me, New IsValidJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicket(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Five values are sent in order: the key string, site, job number, job type and time
            ' zone name.
            Dim results() As Object = Me.Invoke("GetJobTicket", New Object() {sak, site, jobno, jobtype, tzStandardName})
            ' A Nothing reply stays Nothing; any other type fails the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String)
            ' This forwards with a Nothing user state.
            Me.GetJobTicketAsync(sak, site, jobno, jobtype, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The callback field is filled lazily and kept for later GetJobTicket calls.
            If (Me.GetJobTicketOperationCompleted Is Nothing) Then
                Me.GetJobTicketOperationCompleted = AddressOf Me.OnGetJobTicketOperationCompleted
            End If
            ' The array order must match the blocking GetJobTicket parameters.
            Me.InvokeAsync("GetJobTicket", New Object() {sak, site, jobno, jobtype, tzStandardName}, Me.GetJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketOperationCompleted(ByVal arg As Object)
            ' Handlers receive the result through GetJobTicketCompletedEventArgs.
            If (Not (Me.GetJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketCompleted(Me, New GetJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketArchive", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketArchive(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The arguments are identical to GetJobTicket's; only the operation name sent to the
            ' server differs.
            Dim results() As Object = Me.Invoke("GetJobTicketArchive", New Object() {sak, site, jobno, jobtype, tzStandardName})
            ' A Nothing reply stays Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketArchiveAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String)
            ' This forwards with Nothing as the user state.
            Me.GetJobTicketArchiveAsync(sak, site, jobno, jobtype, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketArchiveAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' This operation has its own cached field, kept separate from GetJobTicket's so the
            ' two completions are routed independently.
            If (Me.GetJobTicketArchiveOperationCompleted Is Nothing) Then
                Me.GetJobTicketArchiveOperationCompleted = AddressOf Me.OnGetJobTicketArchiveOperationCompleted
            End If
            ' The five values are sent in the same order as in the blocking GetJobTicketArchive.
            Me.InvokeAsync("GetJobTicketArchive", New Object() {sak, site, jobno, jobtype, tzStandardName}, Me.GetJobTicketArchiveOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketArchiveOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached.
            If (Not (Me.GetJobTicketArchiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketArchiveCompleted(Me, New GetJobTicketArchiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMenu", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMenu(ByVal sak As String) As System.Data.DataSet
            ' Only the key string is sent.
            Dim results() As Object = Me.Invoke("GetMenu", New Object() {sak})
            ' A Nothing reply stays Nothing, so callers should check it before reading menu
            ' tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMenuAsync(ByVal sak As String)
            ' This forwards with a Nothing user state to the two-parameter overload.
            Me.GetMenuAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMenuAsync(ByVal sak As String, ByVal userState As Object)
            ' The delegate pointing at OnGetMenuOperationCompleted is created once and reused.
            If (Me.GetMenuOperationCompleted Is Nothing) Then
                Me.GetMenuOperationCompleted = AddressOf Me.OnGetMenuOperationCompleted
            End If
            ' The completion arrives through the cached GetMenuOperationCompleted callback, with
            ' userState passed through unchanged.
            Me.InvokeAsync("GetMenu", New Object() {sak}, Me.GetMenuOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
