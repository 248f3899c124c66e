' Declares the callback signatures for the completion events raised when asynchronous calls to the
' SymphonyWS web service finish, with one public delegate per remote operation. Each delegate
' takes the raising object as sender and an argument object whose type is named after that
' operation. Two of the delegates take the library's AsyncCompletedEventArgs instead of an
' operation-specific type. The delegates hold no state and run no code themselves; order inside
' the namespace has no effect, and the file-level Option Strict Off changes nothing here because
' the declarations contain no conversions.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    ''' <summary>
    ''' The attribute marks the delegate as tool-produced code, which analyzers and coverage tools
    ''' can use to skip it, and it has no runtime effect. This line writes GeneratedCodeAttribute
    ''' while every later line writes GeneratedCode; Visual Basic resolves both to the same
    ''' System.CodeDom.Compiler attribute by appending the Attribute suffix. The trailing space and
    ''' underscore continue the line, so the attribute applies to the delegate declared on the next
    ''' line.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRushForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetRushForeColorCompletedEventArgs)
    
    ''' <summary>
    ''' Every entry follows one naming rule: an operation stem plus CompletedEventHandler names the
    ''' delegate, and the same stem plus CompletedEventArgs names its argument type. Here the stem
    ''' GetSalesPersonByRow yields GetSalesPersonByRowCompletedEventHandler, and the signature needs
    ''' a type called GetSalesPersonByRowCompletedEventArgs that can be resolved in this namespace
    ''' or through the Imports. If that type is renamed or removed, this declaration stops
    ''' compiling.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSalesPersonByRowCompletedEventHandler(ByVal sender As Object, ByVal e As GetSalesPersonByRowCompletedEventArgs)
    
    ''' <summary>
    ''' An event of this type accepts handlers shaped as (Object,
    ''' GetSettingsForSiteCompletedEventArgs). Changing the argument type here can break every
    ''' AddHandler statement and Handles clause whose method declares the old type, so a signature
    ''' edit has to be carried through to all subscribers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSettingsForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingsForSiteCompletedEventArgs)
    
    ''' <summary>
    ''' .NET delegates are multicast, so one event of this type can carry several handlers at once.
    ''' When the event is invoked they run in the order they were attached, and an exception thrown
    ''' by one handler stops the handlers after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetShiftByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetShiftByIDCompletedEventArgs)
    
    ''' <summary>
    ''' The sender parameter is typed Object, so a handler that needs members of the raising
    ''' instance must cast it first. The only exception is a handler whose own file also has Option
    ''' Strict Off, where late-bound calls on sender compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetShippersInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetShippersInfoCompletedEventArgs)
    
    ''' <summary>
    ''' The delegate is declared Public at namespace level rather than nested in a class, so any
    ''' code that references this assembly can declare variables, fields or parameters of this type.
    ''' Narrowing it to Friend would break such uses outside the assembly.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCyvitraBillInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCyvitraBillInfoCompletedEventArgs)
    
    ''' <summary>
    ''' The compiler does not check the naming rule. Abbreviated stems like this one are tied to
    ''' their argument type only by the type reference in the signature, so the stem must be kept
    ''' identical to that type's stem by hand.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteBillableJTCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteBillableJTCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteClientsByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteClientsByNameCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate and the previous one are separate types even though both have the same
    ''' two-parameter shape. An instance of one cannot be assigned to a variable of the other
    ''' without wrapping it, for example by passing AddressOf on the first instance's Invoke method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteClientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteClientsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteDefinedReasonsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteDefinedReasonsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteFeedbackCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteFloorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteFloorsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteHolidaysCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteHolidaysCompletedEventArgs)
    
    ''' <summary>
    ''' Declaring a delegate produces a sealed class with Invoke, plus BeginInvoke and EndInvoke on
    ''' the .NET Framework. Calling BeginInvoke on an instance of this delegate only runs the
    ''' handler on a pool thread; it has nothing to do with the asynchronous service call whose
    ''' completion the event reports.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobCategoriesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobCategoryByGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobCategoryByGUIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobCategoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobHeadersByJobtypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobHeadersByJobtypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobQCCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobQCCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobTemplateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteJobTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteJobTypesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenJTCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenJTCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the lowercase "by" in this stem and the
    ''' capitalised "By" used elsewhere resolve alike. The argument type reference still finds
    ''' GetSiteOpenJTbyStaffIDCompletedEventArgs however its declaration capitalises the letters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenJTbyStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenJTbyStaffIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenJTbyStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenJTbyStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenPTCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenPTCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenPTbyStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenPTbyStaffIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteOpenPTbyStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteOpenPTbyStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSitePersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As GetSitePersonnelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSitePersonnelLevelsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSitePersonnelLevelsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectCategoryInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectCategoryInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectCodesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectCodesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectTemplateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectTemplateFieldCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectTemplateFieldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectUnusedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectUnusedFieldsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteProjectUnusedFieldsFilterCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteProjectUnusedFieldsFilterCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteRoutingPartnersCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteRoutingPartnersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteShiftsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteShiftsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteSkillsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteSuperUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteSuperUsersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteTimeClockItemsByStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteTimeClockItemsByStaffIDCompletedEventArgs)
    
    ''' <summary>
    ''' GetSiteTimeclock and GetSiteTimeClockItemsByStaffID above differ in more than case, so they
    ''' coexist. A new delegate whose name differed from an existing one only in letter case, such
    ''' as GetSiteTimeClockCompletedEventHandler, would be a duplicate declaration and fail to
    ''' compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSiteTimeclockCompletedEventHandler(ByVal sender As Object, ByVal e As GetSiteTimeclockCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSitesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSitesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSitesForUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetSitesForUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStaffAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As GetStaffAvailabilityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStaffForNext24HoursCompletedEventHandler(ByVal sender As Object, ByVal e As GetStaffForNext24HoursCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStaffScheduleByStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetStaffScheduleByStaffIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStandardBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetStandardBackColorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStandardForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetStandardForeColorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPCancelledCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPCancelledCompletedEventArgs)
    
    ''' <summary>
    ''' The suffix rule is applied mechanically even when the stem already ends in Completed. The
    ''' stem GetStatusJPCompleted therefore becomes GetStatusJPCompletedCompletedEventHandler, and
    ''' the argument type likewise carries Completed twice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPCompletedCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPCompletedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPEmailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPMyJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPMyJobsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPMyProjectsCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPMyProjectsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJPUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJPUsersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetStatusJobPanelDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusJobPanelDataCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryClosedJobsForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryClosedJobsForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryCompletedForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryCompletedForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryImpressionsForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryImpressionsForRangeCompletedEventArgs)
    
    ''' <summary>
    ''' The stem is used exactly as written here. The argument type must spell
    ''' GetSummaryOfEmailNotifactions the same way, apart from case, or the reference will not
    ''' resolve.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryOfEmailNotifactionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryOfEmailNotifactionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryOnTimeForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryOnTimeForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryOpenJobsByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryOpenJobsByTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryOpenProjectsByTypeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryOpenProjectsByTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryRequestedForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryRequestedForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryStaffingNext12CompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStaffingNext12CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSummaryStaffingNext24CompletedEventHandler(ByVal sender As Object, ByVal e As GetSummaryStaffingNext24CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetSymphonySettingCompletedEventHandler(ByVal sender As Object, ByVal e As GetSymphonySettingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTCITypeForGuidCompletedEventHandler(ByVal sender As Object, ByVal e As GetTCITypeForGuidCompletedEventArgs)
    
    ''' <summary>
    ''' A namespace can span several files, so a delegate named GetTablesCompletedEventHandler
    ''' declared in any other file of SymphonyWS in the same assembly would clash with this one.
    ''' Adding entries therefore requires a namespace-wide check for the name, not just a check of
    ''' this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTablesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTimeClockEntriesByStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeClockEntriesByStaffIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTimeclockEntryByRowIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimeclockEntryByRowIDCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTransactionLogForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionLogForSiteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetTurnAroundForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetTurnAroundForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserAccessListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserAccessListCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserActivityCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserRelationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserRelationsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserRequestSubscriptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserRequestSubscriptionsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserRequestViewersCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserRequestViewersCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserSettingCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSettingCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserSiteDashboardsCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSiteDashboardsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserSitesCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserSitesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUserWeightCompletedEventHandler(ByVal sender As Object, ByVal e As GetUserWeightCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUsersInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetUsersInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetUtilizationForRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetUtilizationForRangeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetVendedBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendedBackColorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetVendedForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendedForeColorCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetVendorInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetVendorInfoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetVouchersForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetVouchersForSiteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetWarningMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetWarningMessageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetWorkFlowForecastCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorkFlowForecastCompletedEventArgs)
    
    ''' <summary>
    ''' Underscores inside identifiers such as Get_All_Metered_Resources are ordinary name
    ''' characters. Only an underscore that stands alone after a space at the end of a line, as
    ''' after each attribute, acts as a line continuation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_All_Metered_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_All_Metered_ResourcesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_All_NonMetered_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_All_NonMetered_ResourcesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Equipment_ConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Equipment_ConfigurationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Equipment_Resources_For_JobTypeCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Equipment_Resources_For_JobTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_FleetCompletedEventHandler(ByVal sender As Object, ByVal e As Get_FleetCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Job_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Job_ResourcesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Material_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Material_ResourcesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_PersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As Get_PersonnelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_PersonnelForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As Get_PersonnelForSiteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Personnel_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Personnel_ResourcesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Personnel_Resources_For_JobTypeCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Personnel_Resources_For_JobTypeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_Project_ResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As Get_Project_ResourcesCompletedEventArgs)
    
    ''' <summary>
    ''' The all-capital stem is matched case-insensitively like every other name, so code may write
    ''' Get_SalesRepsCompletedEventHandler and still refer to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_SALESREPSCompletedEventHandler(ByVal sender As Object, ByVal e As Get_SALESREPSCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Get_TimeclockPersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As Get_TimeclockPersonnelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IncludeFeedbackLinkCompletedEventHandler(ByVal sender As Object, ByVal e As IncludeFeedbackLinkCompletedEventArgs)
    
    ''' <summary>
    ''' Each delegate is declared as a Sub, so a handler cannot return anything to the code that
    ''' raised the event. Whatever the operation reports back reaches subscribers only through the e
    ''' argument.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertFirmUserResultsFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As InsertFirmUserResultsFieldsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertFirmUserSearchFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As InsertFirmUserSearchFieldsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertPreviewImageCompletedEventHandler(ByVal sender As Object, ByVal e As InsertPreviewImageCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertProjectFileAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProjectFileAttachmentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertProjectNotesCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProjectNotesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertProjectTaskCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProjectTaskCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertProjectTaskEstimateCompletedEventHandler(ByVal sender As Object, ByVal e As InsertProjectTaskEstimateCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertSiteProjectTaskCompletedEventHandler(ByVal sender As Object, ByVal e As InsertSiteProjectTaskCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub InsertUserProxyCompletedEventHandler(ByVal sender As Object, ByVal e As InsertUserProxyCompletedEventArgs)
    
    ''' <summary>
    ''' A stem beginning with Is does not give the delegate a Boolean return; like every entry here
    ''' it is a Sub. Any yes or no outcome the operation produces has to be read from e inside the
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsActiveOnAnotherJobCompletedEventHandler(ByVal sender As Object, ByVal e As IsActiveOnAnotherJobCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsAttachmentsEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsAttachmentsEnabledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsClientProjectionEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsClientProjectionEnabledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsClientValidCompletedEventHandler(ByVal sender As Object, ByVal e As IsClientValidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsJobLockingEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsJobLockingEnabledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsMatterValidCompletedEventHandler(ByVal sender As Object, ByVal e As IsMatterValidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsObjectLockedCompletedEventHandler(ByVal sender As Object, ByVal e As IsObjectLockedCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsProcessingTimeValidCompletedEventHandler(ByVal sender As Object, ByVal e As IsProcessingTimeValidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsReservationsEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsReservationsEnabledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsTimeClockEnabledCompletedEventHandler(ByVal sender As Object, ByVal e As IsTimeClockEnabledCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsUserValidCompletedEventHandler(ByVal sender As Object, ByVal e As IsUserValidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsUserValidForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As IsUserValidForSiteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsValidJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidJobTicketCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub IsValidPersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As IsValidPersonnelCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogActivityByStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As LogActivityByStaffIDCompletedEventArgs)
    
    ''' <summary>
    ''' This signature uses the library class AsyncCompletedEventArgs directly, so a handler can
    ''' read only its Error, Cancelled and UserState members and gets no typed result. Because that
    ''' class derives from EventArgs, relaxed delegate conversion also lets AddHandler attach a
    ''' method declared with e As EventArgs. The argument object is a class instance passed ByVal,
    ''' so every handler in the list shares the same object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogEventCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Case-insensitivity also links LogIn in this stem with Login in LoginAutomatically below. A
    ''' new delegate named LoginByStaffIDAutoCompletedEventHandler would therefore collide with this
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogInByStaffIDAutoCompletedEventHandler(ByVal sender As Object, ByVal e As LogInByStaffIDAutoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogOutByStaffIDAutoCompletedEventHandler(ByVal sender As Object, ByVal e As LogOutByStaffIDAutoCompletedEventArgs)
    
    ''' <summary>
    ''' This delegate has the same parameter shape as the LogEvent delegate, so a single method
    ''' taking (Object, AsyncCompletedEventArgs) can be attached to events of both types. The two
    ''' delegate types nonetheless remain distinct.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogProcessingTimeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LogTCIByStaffIDCompletedEventHandler(ByVal sender As Object, ByVal e As LogTCIByStaffIDCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler detaches a handler only when given a delegate that matches by method and
    ''' target. Passing a new lambda leaves the original handler attached, and the attached handler
    ''' keeps its subscriber reachable. Relaxed conversion also lets AddHandler attach a Sub that
    ''' takes no parameters at all, and such a Sub simply ignores sender and e.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub LoginAutomaticallyCompletedEventHandler(ByVal sender As Object, ByVal e As LoginAutomaticallyCompletedEventArgs)
    
End Namespace
