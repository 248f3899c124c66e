' Declares the callback types that asynchronous web service operations in SymphonyWS use to report
' completion: one delegate per remote operation, each taking the object that raises the notice and
' an argument object for that operation. A caller attaches a method of the matching delegate type
' to an operation's completed event, and that method reads the outcome from the argument object
' once the call finishes. Five delegates take the bare
' System.ComponentModel.AsyncCompletedEventArgs, which carries only Error, Cancelled and
' UserState, so those operations report completion without a typed result; every other delegate
' names an argument type of its own. The file holds no state and no executable statements, so it
' imposes no order of calls. Option Strict Off lets code in this file use late binding and
' implicit narrowing conversions, though the declarations here use neither.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    ''' <summary>
    ''' A method bound to this type must accept (Object, Personnel_PTOAddCompletedEventArgs).
    ''' Through Visual Basic's relaxed delegate conversion, a method whose parameters are wider,
    ''' such as (Object, Object), or one with no parameters at all can also be attached with
    ''' AddHandler or Handles. The GeneratedCodeAttribute is metadata only and leaves the signature
    ''' and invocation unchanged, though code-analysis tools may use it to skip the declaration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_PTOAddCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_PTOAddCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate is its own type even where two signatures look alike, so an instance of
    ''' Personnel_PTOAddCompletedEventHandler cannot be stored in a variable of this type. The same
    ''' method can still be bound to both if its second parameter accepts both argument types, for
    ''' example Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_PTOremoveCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_PTOremoveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_ShiftCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_ShiftCompletedEventArgs)
    
    ''' <summary>
    ''' Attaching the same method twice to an event of this type puts it twice in the invocation
    ''' list, so it runs twice for each completion; RemoveHandler takes out one occurrence at a
    ''' time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_Offline_TimesCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_Offline_TimesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_Site_Offline_TimesCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_Site_Offline_TimesCompletedEventArgs)
    
    ''' <summary>
    ''' Invoking a multicast delegate runs each attached method in turn. If one of them throws, the
    ''' methods after it are not called, and the exception propagates to the code that raised the
    ''' event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Personnel_AvailableCompletedEventHandler(ByVal sender As Object, ByVal e As Personnel_AvailableCompletedEventArgs)
    
    ''' <summary>
    ''' Being a Sub, the delegate returns nothing, so a handler can pass information back only
    ''' through the argument object or through shared state; a chain of handlers has no return value
    ''' to combine.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReleaseJobFromProjectCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseJobFromProjectCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so a handler that needs the raising instance must cast
    ''' it. In a file with Option Strict Off, as here, a late-bound member call on sender also
    ''' compiles but is resolved only at run time, so a misspelled member fails only when the
    ''' handler runs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RetrieveChuckAttachedFileCompletedEventHandler(ByVal sender As Object, ByVal e As RetrieveChuckAttachedFileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReturnValueCompletedEventHandler(ByVal sender As Object, ByVal e As ReturnValueCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScheduleJobCompletedEventHandler(ByVal sender As Object, ByVal e As ScheduleJobCompletedEventArgs)
    
    ''' <summary>
    ''' ScheduleJob, ScheduleJobStep and ReleaseScheduleJobStep each have a separate delegate and
    ''' argument type, so completion of one never reaches a handler that is attached only to
    ''' another's event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScheduleJobStepCompletedEventHandler(ByVal sender As Object, ByVal e As ScheduleJobStepCompletedEventArgs)
    
    ''' <summary>
    ''' For example, a method declared as Sub OnScript(s As Object, e As Object) passes relaxed
    ''' conversion for all eight Script delegates, from ScriptDefault through ScriptView. A method
    ''' whose second parameter is typed as one Script argument type fits only its own delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptDefaultCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptDefaultCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptIndexesCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptIndexesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptRuleCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptRuleCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptStoredProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptStoredProcedureCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptTableCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptTableCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptTriggerCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptTriggerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptUDFCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptUDFCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ScriptViewCompletedEventHandler(ByVal sender As Object, ByVal e As ScriptViewCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SearchTeamBuilderCompletedEventHandler(ByVal sender As Object, ByVal e As SearchTeamBuilderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SetPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As SetPasswordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SetUserTimeZoneCompletedEventHandler(ByVal sender As Object, ByVal e As SetUserTimeZoneCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SupportDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As SupportDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RecordEmailNotificationAttemptCompletedEventHandler(ByVal sender As Object, ByVal e As RecordEmailNotificationAttemptCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub PS_GetContactsCompletedEventHandler(ByVal sender As Object, ByVal e As PS_GetContactsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub PS_GetCustomersCompletedEventHandler(ByVal sender As Object, ByVal e As PS_GetCustomersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub QueuePasswordResetCompletedEventHandler(ByVal sender As Object, ByVal e As QueuePasswordResetCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate and the four after it take the bare AsyncCompletedEventArgs. A handler learns
    ''' only whether the call failed (Error is not Nothing) or was cancelled (Cancelled is True),
    ''' and which call it was through UserState. It should check Error and Cancelled before treating
    ''' the operation as done.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RecordJobFileAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' RecordLoginAttempt reports no typed result, unlike RecordEmailNotificationAttempt above,
    ''' which has its own argument type. Code that moves a handler between the two must change its
    ''' second parameter accordingly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub RecordLoginAttemptCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' ReleaseAllObjectLocks, ReleaseLockedObjects and ReleaseObjectLock share one signature. A
    ''' single method taking (Object, AsyncCompletedEventArgs) can therefore serve all three events,
    ''' telling the calls apart by sender or UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReleaseAllObjectLocksCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReleaseLockedObjectsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReleaseObjectLockCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' From here on, each delegate again names its own argument type. That type's members are not
    ''' declared in this file, so a handler can rely only on what the type itself exposes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ReleaseScheduleJobStepCompletedEventHandler(ByVal sender As Object, ByVal e As ReleaseScheduleJobStepCompletedEventArgs)
    
    ''' <summary>
    ''' Resource_Available, Resource_Offline_Times and Resource_Site_Offline_Times mirror the
    ''' Personnel_ delegates with the same suffixes, but each has its own argument type. A handler
    ''' can be shared between the two families only if its second parameter is a type both argument
    ''' types convert to, such as Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Resource_AvailableCompletedEventHandler(ByVal sender As Object, ByVal e As Resource_AvailableCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Resource_OfflineAddCompletedEventHandler(ByVal sender As Object, ByVal e As Resource_OfflineAddCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Resource_OfflineRemoveCompletedEventHandler(ByVal sender As Object, ByVal e As Resource_OfflineRemoveCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Resource_Offline_TimesCompletedEventHandler(ByVal sender As Object, ByVal e As Resource_Offline_TimesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Resource_Site_Offline_TimesCompletedEventHandler(ByVal sender As Object, ByVal e As Resource_Site_Offline_TimesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub SHA1_EncryptCompletedEventHandler(ByVal sender As Object, ByVal e As SHA1_EncryptCompletedEventArgs)
    
    ''' <summary>
    ''' ByVal passes a copy of the reference to the argument object. A handler that assigns a new
    ''' object to e therefore changes nothing for the raiser or for the other attached handlers,
    ''' which all receive the original reference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateClientFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateClientFeedbackCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateFirmUserDockCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFirmUserDockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateFirmUserDockVisibilityCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFirmUserDockVisibilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateFirmUserResultsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFirmUserResultsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateFirmUserSearchCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateFirmUserSearchCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateInstanceLogoCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateInstanceLogoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateJobTicketCompletedEventArgs)
    
    ''' <summary>
    ''' UpdateMenuConfiguration1 and UpdateMenuConfiguration are two distinct delegate types with
    ''' distinct argument types. Binding a handler written for one to the other's event does not
    ''' compile unless that handler's second parameter is Object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateMenuConfiguration1CompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMenuConfiguration1CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateMenuConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateMenuConfigurationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateProjTicketCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateProjTicketCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateProjectStatusCancelledCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateProjectStatusCancelledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateSiteThemeCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateSiteThemeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateStaffScheduleDayCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateStaffScheduleDayCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateTimeClockEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateTimeClockEntriesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserProfileCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UpdateUserSettingCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateUserSettingCompletedEventArgs)
    
    ''' <summary>
    ''' Any event, field or AddHandler elsewhere that names a delegate type in this file depends on
    ''' the exact name. Renaming one, for instance by dropping the underscore here, breaks every
    ''' such reference at compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_ClientsCompletedEventHandler(ByVal sender As Object, ByVal e As Update_ClientsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_CostCodesCompletedEventHandler(ByVal sender As Object, ByVal e As Update_CostCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_CustomerCompletedEventHandler(ByVal sender As Object, ByVal e As Update_CustomerCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_Customer_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Update_Customer_ContactCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_Customer_Cost_CodesCompletedEventHandler(ByVal sender As Object, ByVal e As Update_Customer_Cost_CodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_EquipmentCompletedEventHandler(ByVal sender As Object, ByVal e As Update_EquipmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_FleetCompletedEventHandler(ByVal sender As Object, ByVal e As Update_FleetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_HelpCompletedEventHandler(ByVal sender As Object, ByVal e As Update_HelpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_MattersCompletedEventHandler(ByVal sender As Object, ByVal e As Update_MattersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_MenuItemsCompletedEventHandler(ByVal sender As Object, ByVal e As Update_MenuItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_PersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As Update_PersonnelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_RequestorsCompletedEventHandler(ByVal sender As Object, ByVal e As Update_RequestorsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_SALESREPCompletedEventHandler(ByVal sender As Object, ByVal e As Update_SALESREPCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_SITECompletedEventHandler(ByVal sender As Object, ByVal e As Update_SITECompletedEventArgs)
    
    ''' <summary>
    ''' Update_Shift and Personnel_Shift are separate types; an event declared with one accepts only
    ''' methods that convert to that one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_ShiftCompletedEventHandler(ByVal sender As Object, ByVal e As Update_ShiftCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_ShipperCompletedEventHandler(ByVal sender As Object, ByVal e As Update_ShipperCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_Shippers_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Update_Shippers_ContactCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_VendorCompletedEventHandler(ByVal sender As Object, ByVal e As Update_VendorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_Vendor_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Update_Vendor_ContactCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Update_WhoseOnCompletedEventHandler(ByVal sender As Object, ByVal e As Update_WhoseOnCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub UploadHelpCompletedEventHandler(ByVal sender As Object, ByVal e As UploadHelpCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub VerifyUserCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyUserCompletedEventArgs)
    
    ''' <summary>
    ''' Code outside SymphonyWS refers to these delegates as SymphonyWS followed by the type name.
    ''' If the project sets a root namespace, Visual Basic places it in front of SymphonyWS as well.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub WarningsEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As WarningsEnabledCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic names ignore letter case, so code may refer to this type as
    ''' AddRecordGetRGUIDCompletedEventHandler. By the same rule, no other type in SymphonyWS may
    ''' take a name that differs from this one only in case.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub addRecordGetRGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As addRecordGetRGUIDCompletedEventArgs)
    
End Namespace
