Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyIS

    ''' <summary>
    ''' Signature for the GetTransactionList completion event. The handler runs once per
    ''' asynchronous call; check e.Error and e.Cancelled before using anything else in e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTransactionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionListCompletedEventArgs)

    ''' <summary>
    ''' GetTransactionRecord completions go to handlers of this type. Because sender is typed
    ''' Object, a handler that needs the object raising the event must cast it first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetTransactionRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionRecordCompletedEventArgs)

    ''' <summary>
    ''' Uses plain AsyncCompletedEventArgs because the operation returns nothing. The handler can
    ''' only see success, failure, cancellation and its UserState token.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub DeleteTransactionRecordCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Being a Delegate Sub, a GetNotifactionEmails handler returns nothing and cannot pass a value
    ''' back to whatever invokes it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetNotifactionEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetNotifactionEmailsCompletedEventArgs)

    ''' <summary>
    ''' Delegates are multicast, so several GetMaxRequestLength handlers can be attached. If one
    ''' throws, the handlers after it in the invocation list do not run.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetMaxRequestLengthCompletedEventHandler(ByVal sender As Object, ByVal e As GetMaxRequestLengthCompletedEventArgs)

    ''' <summary>
    ''' The GeneratedCode attribute marks this delegate as tool-generated, and code analysis tools
    ''' use that mark when deciding whether to report on it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetGCSMappingCompletedEventHandler(ByVal sender As Object, ByVal e As GetGCSMappingCompletedEventArgs)

    ''' <summary>
    ''' Delegate types are not interchangeable even when their parameter lists match, so an instance
    ''' of this type cannot be stored where SelectGCSVendorDataCompletedEventHandler is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SelectGCSJobDataCompletedEventHandler(ByVal sender As Object, ByVal e As SelectGCSJobDataCompletedEventArgs)

    ''' <summary>
    ''' A method attached through AddressOf must have parameters that can receive the Object sender
    ''' and the SelectGCSVendorDataCompletedEventArgs argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub SelectGCSVendorDataCompletedEventHandler(ByVal sender As Object, ByVal e As SelectGCSVendorDataCompletedEventArgs)

    ''' <summary>
    ''' Invoking a delegate of this type runs its handlers one after another in the order they were
    ''' combined, so a slow CreateGCSJobTicket handler delays those after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CreateGCSJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGCSJobTicketCompletedEventArgs)

    ''' <summary>
    ''' RemoveHandler must be given the same target and method that were added. Removing a
    ''' CreateJobTicket handler that was never added leaves the list unchanged and raises no error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CreateJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As CreateJobTicketCompletedEventArgs)

    ''' <summary>
    ''' If the same handler is combined twice, it appears twice in the invocation list and runs
    ''' twice per invocation. One RemoveHandler takes out only its last copy.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub RetrieveChuckAttachedFileCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveChuckAttachedFileCompletedEventArgs)

    ''' <summary>
    ''' Delegate instances are immutable. Adding or removing a GetFileSize handler builds a new
    ''' combined delegate rather than changing the existing one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetFileSizeCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileSizeCompletedEventArgs)

    ''' <summary>
    ''' A delegate with this same name is declared in the SymphonyWS namespace. The two are separate
    ''' types, so use the one from the namespace of the service being called.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub AppendChunkToClientFileCompletedEventHandler(ByVal sender As Object, ByVal e As AppendChunkToClientFileCompletedEventArgs)

    ''' <summary>
    ''' Both parameters are ByVal, so reassigning sender or e inside a GetBigHandID handler does not
    ''' change the references the invoker passed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetBigHandIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetBigHandIDCompletedEventArgs)

    ''' <summary>
    ''' A two-parameter Sub lambda converts to this type, so a GetGCSJobFromSymphony handler does
    ''' not have to be a named method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetGCSJobFromSymphonyCompletedEventHandler(ByVal sender As Object, ByVal e As GetGCSJobFromSymphonyCompletedEventArgs)

    ''' <summary>
    ''' Invoking a variable of this type that holds Nothing raises NullReferenceException. VB's
    ''' RaiseEvent checks for Nothing before invoking.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdateGCSJobInSymphonyCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGCSJobInSymphonyCompletedEventArgs)

    ''' <summary>
    ''' As with DeleteTransactionRecord, no result is returned, so e.Error is the only way to detect
    ''' that the call failed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub LogEventCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

    ''' <summary>
    ''' Here e carries GetLastError's own args type, unlike LogEvent, whose delegate above uses
    ''' plain AsyncCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetLastErrorCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastErrorCompletedEventArgs)

    ''' <summary>
    ''' An exception thrown by a GetJobTemplateHeaders handler propagates to whatever invoked the
    ''' delegate, because this declaration catches nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetJobTemplateHeadersCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTemplateHeadersCompletedEventArgs)

    ''' <summary>
    ''' A delegate holds a reference to its target, so an object whose method handles GetJobTypes
    ''' stays reachable for as long as the delegate is kept in an invocation list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub GetJobTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTypesCompletedEventArgs)

    ''' <summary>
    ''' Like every other delegate in this namespace, an UpdateGCSVendor handler takes sender As
    ''' Object as its first parameter and the completion args as its second.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub UpdateGCSVendorCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateGCSVendorCompletedEventArgs)
End Namespace
