Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SymphonyWebServiceSoap", [Namespace]:="http://tempuri.org/WillTRACK/SymphonyWebService")>  _
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field from here down to GetSiteJobCategoriesOperationCompleted has the type
        ''' SendOrPostCallback. That delegate takes one Object argument and returns nothing. None of
        ''' these fields has an initializer, so each one holds Nothing when a SymphonyWebService
        ''' instance is created. Any code that calls one of them directly must first assign it or
        ''' test it for Nothing. Calling a delegate that is Nothing raises NullReferenceException.
        ''' </summary>
        Private RecordEmailNotificationAttemptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field is Private, so only members of SymphonyWebService can read or replace it. That
        ''' includes members in any other Partial part of the class and types nested in it. Code
        ''' outside the class can subscribe only to the public UpdateJobTicketCompleted event
        ''' declared below, never to this delegate.
        ''' </summary>
        Private UpdateJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' These fields are instance fields, not Shared. Two SymphonyWebService objects therefore
        ''' each carry their own CreateJobTicketOperationCompleted. Assigning a delegate on one
        ''' proxy leaves the same field on every other proxy unchanged, and it stays Nothing there
        ''' until it is set.
        ''' </summary>
        Private CreateJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The names here follow one pattern. Take IsActiveOnAnotherJob: the field is
        ''' IsActiveOnAnotherJob plus "OperationCompleted", the event is IsActiveOnAnotherJob plus
        ''' "Completed", and the event's delegate type is IsActiveOnAnotherJob plus
        ''' "CompletedEventHandler". Renaming one of the three does not rename the others. Keep them
        ''' in step so a reader can still match each field to its event.
        ''' </summary>
        Private IsActiveOnAnotherJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscores are part of the identifier, and the pattern keeps them as they stand.
        ''' Update_Customer_Cost_Codes gives this field, the event
        ''' Update_Customer_Cost_CodesCompleted and the handler type
        ''' Update_Customer_Cost_CodesCompletedEventHandler. No underscore is dropped or added.
        ''' </summary>
        Private Update_Customer_Cost_CodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Visual Basic ignores letter case in identifiers but not underscores.
        ''' Delete_Customer_Cost_Codes therefore stays a different name from Delete_CostCodes, whose
        ''' field is declared further down. Each of the two has its own delegate, and setting one
        ''' never affects the other.
        ''' </summary>
        Private Delete_Customer_Cost_CodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each Public Event below also gets a hidden private backing field named after the event
        ''' with "Event" appended. For example, GetJobTicketVendorsCompleted gets
        ''' GetJobTicketVendorsCompletedEvent. These callback fields end in "OperationCompleted", so
        ''' they never collide with those hidden names. A new member spelled like one of the hidden
        ''' names would fail to compile.
        ''' </summary>
        Private GetJobTicketVendorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetWarningMessage and WarningsEnabled, which appears further down, are separate
        ''' operations with separate delegate fields. Both names mention warnings, but one field
        ''' shares no state with the other.
        ''' </summary>
        Private GetWarningMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendorInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Contact updates appear under three prefixes: Update_Vendor_Contact here,
        ''' Update_Shippers_Contact, and plain Update_Contact near the end. Each one has its own
        ''' callback field and its own event. Pick the exact name when wiring a handler, because the
        ''' three events are not interchangeable.
        ''' </summary>
        Private Update_Vendor_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_Vendor_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketNotes, GetJobTicketAudits and GetJobTicketAttachments each hold a separate
        ''' delegate. The project-side fields GetProjectNotes, GetArchiveProjectNotes and
        ''' GetProjectAttachments, declared later, are separate fields again. A job-ticket field and
        ''' a project field never share a delegate.
        ''' </summary>
        Private GetJobTicketNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketAuditsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Three archive operations follow this one: ArchiveJobTicket, ArchiveProject and
        ''' ArchiveFeedBack. Reading archived data goes through differently named fields, such as
        ''' GetJobTicketArchive and the GetArchiveProject fields further down. Look these up by
        ''' their full names rather than by the word "Archive" alone.
        ''' </summary>
        Private GetArchiveTransactionRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ArchiveJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ArchiveProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The capital B in ArchiveFeedBack is kept as it stands. Because Visual Basic compares
        ''' names without regard to case, a member named ArchiveFeedbackOperationCompleted would be
        ''' the same identifier and would fail to compile. Site feedback uses a lower-case b in
        ''' GetSiteFeedback, AppendSiteFeedback and DeleteSiteFeedback, and those are unrelated
        ''' names.
        ''' </summary>
        Private ArchiveFeedBackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteDefinedReasons is plural and DeleteSiteDefinedReason is singular. Each has its
        ''' own field, and the plural s is part of both the field name and the event name.
        ''' </summary>
        Private GetSiteDefinedReasonsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteDefinedReasonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShippersInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name reads Shippers, plural, while the delete counterpart on the next field reads
        ''' Shipper, singular. A handler written for an event named Update_Shipper_ContactCompleted
        ''' would not compile, because no such event is declared here.
        ''' </summary>
        Private Update_Shippers_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_Shipper_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJobPanelData stands alone among these fields, with no Append, Update or Delete
        ''' partner declared.
        ''' </summary>
        Private GetStatusJobPanelDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSitePersonnelLevels and DeleteSitePersonnelLevels are both plural, unlike most of the
        ''' other Get and Delete pairs in this class. The names here must be spelled exactly as they
        ''' stand.
        ''' </summary>
        Private GetSitePersonnelLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSitePersonnelLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSiteTimeClockItem sits between the two skill fields. Declaration order has no
        ''' effect on how Visual Basic treats fields, so moving it would change nothing but
        ''' readability.
        ''' </summary>
        Private DeleteSiteTimeClockItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteSkillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Timeclock in GetSiteTimeclock has a lower-case c, while GetSiteTimeClockItemsByStaffID
        ''' on the next field uses a capital C. The two are distinct names in any case because their
        ''' endings differ. A new field spelled GetSiteTimeClockOperationCompleted would match this
        ''' one exactly and would not compile.
        ''' </summary>
        Private GetSiteTimeclockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteTimeClockItemsByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSitePersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStaffScheduleByStaffID reads a schedule, while UpdateStaffScheduleDay and
        ''' DeleteStaffScheduleDay on the next two fields act on a single day. All three have
        ''' separate delegates, and setting one leaves the other two as they were.
        ''' </summary>
        Private GetStaffScheduleByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateStaffScheduleDayOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteStaffScheduleDayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCurrentStaffStatus is a prefix of GetCurrentStaffStatusInfo on the next field. Visual
        ''' Basic compares whole identifiers, so the two fields are entirely independent, and each
        ''' matches its own event with no overlap.
        ''' </summary>
        Private GetCurrentStaffStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentStaffStatusInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCurrentActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four logging operations keyed by staff ID follow from here: LogTCIByStaffID,
        ''' LogActivityByStaffID, LogInByStaffIDAuto and LogOutByStaffIDAuto. Each has its own
        ''' field. TCI is used here only as part of the name.
        ''' </summary>
        Private LogTCIByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogActivityByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogInByStaffIDAutoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogOutByStaffIDAutoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The file sets Option Strict Off, so a value typed as Object can be assigned to this
        ''' field without an explicit cast. The conversion is checked at run time instead, and an
        ''' object that is not a SendOrPostCallback raises InvalidCastException at the moment of
        ''' assignment.
        ''' </summary>
        Private GetPersonnelMatchesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Writing a delegate reference to this field is a single reference assignment. In .NET
        ''' such a write is atomic, so two threads assigning different delegates at the same time
        ''' leave one of the two in place, never a mix. Nothing here orders those writes, though, so
        ''' which one survives is not fixed.
        ''' </summary>
        Private GetStaffAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A plain assignment to this field replaces whatever delegate it held before. To chain
        ''' several callbacks in one field, they would have to be combined with [Delegate].Combine.
        ''' The public AppendPersonnelSkillsCompleted event, by contrast, gathers handlers added
        ''' with AddHandler.
        ''' </summary>
        Private AppendPersonnelSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePersonnelSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteHolidays and DeleteSiteHolidays form a read and delete pair with no Append field
        ''' among these declarations. Both names are plural.
        ''' </summary>
        Private GetSiteHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmPortalResults and GetFirmPortalConfiguration, declared further down, are
        ''' different operations. Each has its own delegate and event.
        ''' </summary>
        Private GetFirmPortalResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Routing partners appear under four fields: GetSiteRoutingPartners, AppendRoutingPartner
        ''' and DeleteRoutingPartner here, and GetRoutingPartnersForSite a little later. The two Get
        ''' names differ in word order, and each is a separate field.
        ''' </summary>
        Private GetSiteRoutingPartnersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendRoutingPartnerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteRoutingPartnerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Floors are read through GetSiteFloors and changed through AppendFloorToSite and
        ''' DeleteFloorInSite further down. The prepositions To and In are part of those names.
        ''' </summary>
        Private GetSiteFloorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A run of yes-or-no style operations starts here and continues through AllowDuplication:
        ''' IsTimeClockEnabled, IncludeFeedbackLink, IsJobLockingEnabled, IsAttachmentsEnabled,
        ''' IsReservationsEnabled, WarningsEnabled, AllowFirmDuplication and AllowDuplication.
        ''' GetRouteLimitedMessage and the time-clock entry fields sit among them. Each keeps its
        ''' own delegate.
        ''' </summary>
        Private IsTimeClockEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncludeFeedbackLinkOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The matching event behaves differently from this field when nothing is attached. In
        ''' Visual Basic, RaiseEvent on an event with no handlers does nothing. Invoking this field
        ''' directly while it is Nothing throws instead.
        ''' </summary>
        Private IsJobLockingEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRouteLimitedMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTimeClockEntriesByStaffID, AppendTimeClockEntries, UpdateTimeClockEntries and
        ''' DeleteTimeClockEntries form a set of four with a capital C in TimeClock.
        ''' GetTimeclockEntryByRowID, further down, uses a lower-case c and the singular Entry, and
        ''' its name is entirely different.
        ''' </summary>
        Private GetTimeClockEntriesByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPersonnelBySearchOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsAttachmentsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsReservationsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private WarningsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AllowFirmDuplication and AllowDuplication on the next field differ only by the word
        ''' Firm. Each is its own field and its own event.
        ''' </summary>
        Private AllowFirmDuplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AllowDuplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRoutingPartnersForSite is separate from GetSiteRoutingPartners above. Assigning one
        ''' of them leaves the other as it was.
        ''' </summary>
        Private GetRoutingPartnersForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Voucher operations span four fields: GetVouchersForSite, AppendVoucher, DeleteVoucher
        ''' and GetListOfVouchers. The two Get fields are distinct operations with distinct events.
        ''' </summary>
        Private GetVouchersForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetListOfVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketByGUID, GetJobTicket and GetJobTicketArchive, declared near the end, are
        ''' three separate operations. Because each holds its own delegate, a callback set for one
        ''' is never reached through the others.
        ''' </summary>
        Private GetJobTicketByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Digits may appear inside a Visual Basic identifier but not at its start.
        ''' GetStaffForNext12Hours is therefore valid as written, and a rename that moved the digits
        ''' to the front would not compile.
        ''' </summary>
        Private GetStaffForNext12HoursOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWorkFlowForecastOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetEmailNotifications, GetEmailNotificationRecord and GetEmailNotification, declared a
        ''' few fields down, differ only in their endings. Check the exact ending when linking a
        ''' handler, because each pairs with a differently named event.
        ''' </summary>
        Private GetEmailNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEmailNotificationRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendNotificationAddress and DeleteNotificationAddress act on addresses.
        ''' DeleteNotification, declared a few fields down, has a shorter name and its own field.
        ''' </summary>
        Private AppendNotificationAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteNotificationAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTransactionLogForSite and DropTransaction are separate fields.
        ''' GetArchiveTransactionRequest near the top is a third, unrelated one.
        ''' </summary>
        Private GetTransactionLogForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lower-case t in Jobtype is kept as it stands. GetSiteJobTypes and GetMeteredJobTypes
        ''' near the end use a capital T, and those names differ in other ways as well.
        ''' </summary>
        Private GetSiteJobHeadersByJobtypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEmailNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DropTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The firm user autofill operations are GetFirmUserAutoFill, GetFirmUserAutoFillColumns,
        ''' AppendSiteFirmUserAutoFill and DeleteSiteFirmUserAutoFill here, plus
        ''' GetFirmUserAutoFillData further down. That makes five fields, each with its own event.
        ''' </summary>
        Private GetFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFirmUserAutoFillColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendSiteFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' QC appears in five fields: GetSiteJobQC, AppendSiteJobQC, DeleteSiteJobQC,
        ''' GetQCForJobStep and GetQCForJobStepRow. The last two differ only by the word Row.
        ''' </summary>
        Private GetSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQCForJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQCForJobStepRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSymphonySetting and GetSettingsForSite, declared later, are separate fields. The
        ''' first is singular and the second plural.
        ''' </summary>
        Private GetSymphonySettingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseLockedObjects is separate from the six object-lock fields declared later, from
        ''' GetObjectLocks through ReleaseAllObjectLocks. Its name reverses the word order, and it
        ''' keeps its own delegate.
        ''' </summary>
        Private ReleaseLockedObjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Role lookups use three fields: GetRoleSearch here, and GetRoles and GetRoleInfo near the
        ''' end. They are separate delegates.
        ''' </summary>
        Private GetRoleSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelSites is one of several site lists tied to a person or user. The others are
        ''' GetUserSites and GetSitesForUser further down, and each has its own field.
        ''' </summary>
        Private GetPersonnelSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' JSD appears in three field names: GetJSDFormattedColumns, GetJSDTabs and GetJSDLayout.
        ''' PSD appears in GetPSDLayout and GetPSDInfo. These letters are used only as parts of the
        ''' names.
        ''' </summary>
        Private GetJSDFormattedColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateClientFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobCategoryOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteJobCategoryOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobUnusedFields and GetJobTemplateField have project counterparts declared later,
        ''' GetSiteProjectUnusedFields and GetSiteProjectTemplateField. Job and project fields never
        ''' share a delegate.
        ''' </summary>
        Private GetJobUnusedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCategoryOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Project tasks appear under GetProjectTasks, InsertSiteProjectTask and
        ''' DeleteSiteProjectTask here, and InsertProjectTaskEstimate and InsertProjectTask later.
        ''' InsertSiteProjectTask and InsertProjectTask differ only by the word Site, and they are
        ''' separate fields.
        ''' </summary>
        Private GetProjectTasksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertSiteProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProxiesForUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetUserTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Several job-editing operations follow: AddResourceToJob, AddStaffMemberToJob,
        ''' AddStepToJob, AddVendorToJob, CloneVendorOnJob, CloneStepOnJob, CloneStepOnProject and
        ''' AddChargeToJob. GetAllowSpoilage sits among them. Each has its own field.
        ''' </summary>
        Private AddResourceToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddStaffMemberToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddStepToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllowSpoilageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddVendorToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloneVendorOnJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloneStepOnJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CloneStepOnProject is the only clone operation with the project form in its name.
        ''' CloneStepOnJob, just above, is separate.
        ''' </summary>
        Private CloneStepOnProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddChargeToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSettingsForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJSDTabsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobsInDispatchQueue and GetProjectsInDispatchQueue both read dispatch queues, and
        ''' GetJobsPending sits between them. All three keep separate delegates.
        ''' </summary>
        Private GetJobsInDispatchQueueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketWorkFlowOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketChargesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobsPendingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectsInDispatchQueueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Project_Resources uses underscores, unlike most of the project fields around it.
        ''' Get_Job_Resources, declared near the end, follows the same underscore form but is a
        ''' separate field.
        ''' </summary>
        Private Get_Project_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Archived project data is read through GetArchiveProjectTicket, GetArchiveProjectNotes,
        ''' GetArchiveProjectWorkflow and GetArchiveProjectComponents. Each has a non-archive twin
        ''' without the word Archive.
        ''' </summary>
        Private GetArchiveProjectTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllowProfileEditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetArchiveProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetArchiveProjectWorkflowOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectWorkflowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertProjectNotes and InsertProjectFileAttachment add to a project, and
        ''' DeleteProjectFileAttachment removes from it. The job-side attachment fields,
        ''' RecordJobFileAttachment and DeleteJobFileAttachment, are separate.
        ''' </summary>
        Private InsertProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertProjectFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteProjectFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPSDLayoutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPSDInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetArchiveProjectComponentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectComponentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateProjectStatusCancelled has no other status-change field beside it in this list.
        ''' </summary>
        Private UpdateProjectStatusCancelledOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectJobMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Object locking uses six fields from here: GetObjectLocks, GetObjectLockInfo,
        ''' IsObjectLocked, EstablishObjectLock, ReleaseObjectLock and ReleaseAllObjectLocks. Each
        ''' pairs with its own event. A handler attached to one lock event is not called for
        ''' another.
        ''' </summary>
        Private GetObjectLocksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetObjectLockInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsObjectLockedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EstablishObjectLockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReleaseObjectLockOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReleaseAllObjectLocksOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertProjectTaskEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private InsertProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Seven fields carry the Script prefix: ScriptDefault, ScriptRule, ScriptStoredProcedure,
        ''' ScriptTable, ScriptTrigger, ScriptUDF and ScriptView. Each has a separate delegate and a
        ''' separate Completed event.
        ''' </summary>
        Private ScriptDefaultOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptStoredProcedureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptTriggerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptUDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScriptViewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseJobFromProject and AssignJobToProject move a job in opposite directions. Their
        ''' fields are independent.
        ''' </summary>
        Private ReleaseJobFromProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssignJobToProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTableColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateGCSJobTicket and CreateJobTicket near the top are different operations. GCS is
        ''' kept as part of the name.
        ''' </summary>
        Private CreateGCSJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendFloorToSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendPersonnelHours and DeletePersonnelHours form an append and delete pair with no Get
        ''' field among these declarations.
        ''' </summary>
        Private AppendPersonnelHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePersonnelHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteFloorInSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetInstanceLogo and UpdateInstanceLogo read and write the same item but keep separate
        ''' delegates.
        ''' </summary>
        Private GetInstanceLogoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateInstanceLogoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four resource offline fields follow: Resource_OfflineAdd, Resource_OfflineRemove,
        ''' Resource_Offline_Times and Resource_Site_Offline_Times. Their underscore layout mirrors
        ''' the Personnel_ fields near the end. The add and remove names have no underscore before
        ''' Add or Remove, while the Times names do.
        ''' </summary>
        Private Resource_OfflineAddOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Resource_OfflineRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Resource_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Resource_Site_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UploadHelp, Update_Help and Delete_Help all deal with help content. Only the last two
        ''' use an underscore, and each has its own field.
        ''' </summary>
        Private UploadHelpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClientSLAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidPersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsClientProjectionEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Requestors use Delete_Requestors and Update_Requestors, which are plural and
        ''' underscored, and GetRequestor, which is singular with no underscore.
        ''' </summary>
        Private Delete_RequestorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_RequestorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRequestorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_HelpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_HelpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAppFileList and GetAppVersion are separate operations with separate fields.
        ''' </summary>
        Private GetAppFileListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAppVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Job template changes use DuplicateJobTemplate, DeleteJobTemplate, DeleteJobTemplateField
        ''' and DeleteJobTemplateCategory here, and CreateJobTemplate later. The project-side
        ''' template fields are a separate set.
        ''' </summary>
        Private DuplicateJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteJobTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteJobTemplateCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFirmUserAutoFillDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsUserValidForSite and IsUserValid are different operations. The shorter name is not a
        ''' short form of the longer one, and each keeps its own delegate.
        ''' </summary>
        Private IsUserValidForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsUserValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExecuteValidationRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Login-attempt handling uses five fields: RecordLoginAttempt, ClearLoginAttempts,
        ''' GetLockOutLimit, GetLockOutDuration and GetLoginAttempts. Each has its own event, so a
        ''' handler for one of them sees only that operation's completion.
        ''' </summary>
        Private RecordLoginAttemptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearLoginAttemptsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLockOutLimitOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLockOutDurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetLoginAttemptsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore in SHA1_Encrypt is part of the identifier, as are the digit and capitals.
        ''' The event is SHA1_EncryptCompleted, spelled the same way.
        ''' </summary>
        Private SHA1_EncryptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fourteen color fields start here, in seven fore and back pairs: Standard, Projected,
        ''' Estimated, Rush, Priority, MulitSite and Vended. Each color has its own delegate.
        ''' Setting GetRushForeColorOperationCompleted, for example, does nothing to
        ''' GetRushBackColorOperationCompleted.
        ''' </summary>
        Private GetStandardForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetStandardBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProjectedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEstimatedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEstimatedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRushForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRushBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPriorityForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPriorityBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' MulitSite is spelled as it stands in both the fore and back color names and in their
        ''' events. A handler must use the same spelling.
        ''' </summary>
        Private GetMulitSiteForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMulitSiteBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetVendedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllowedFileExtension and GetMaxFileSize are separate fields. GetMaxRequestLength and
        ''' GetFileSize, declared a few fields down, are separate again.
        ''' </summary>
        Private GetAllowedFileExtensionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMaxFileSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Attachment handling spans RecordJobFileAttachment, DeleteJobFileAttachment,
        ''' GetAttachedFile, DeleteTempFiles and DeleteAttachedFile. Each of these five has its own
        ''' delegate.
        ''' </summary>
        Private RecordJobFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteJobFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteTempFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' QueuePasswordReset and SetPassword, declared later, are separate operations with
        ''' separate fields.
        ''' </summary>
        Private QueuePasswordResetOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DuplicateSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMaxRequestLength, AppendChunkToClientFile, GetFileSize and RetrieveChuckAttachedFile
        ''' are four neighboring fields. Chuck is spelled as it stands in both the field and the
        ''' event RetrieveChuckAttachedFileCompleted.
        ''' </summary>
        Private GetMaxRequestLengthOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AppendChunkToClientFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RetrieveChuckAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJSDLayoutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Popup configuration uses nine fields from here through GetPopupSelectionSource.
        ''' GetPopupSelections and GetPopupSelection differ only by a final s and pair with
        ''' different events.
        ''' </summary>
        Private GetPopupSelectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPopupConfigurationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Searchon keeps its lower-case o in both DeletePopupSearchonItem and
        ''' AddPopupSearchonItem. A member spelled SearchOn would be the same identifier under
        ''' Visual Basic's case rules.
        ''' </summary>
        Private DeletePopupSearchonItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePopupDisplayFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPopupSearchonItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddPopupDisplayFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPopupConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPopupSelectionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPopupSelectionSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsProcessingTimeValid and LogProcessingTime, declared later, share a phrase but not a
        ''' field.
        ''' </summary>
        Private IsProcessingTimeValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddBannerConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketHeadersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmPortalConfiguration and UpdateMenuConfiguration sit next to each other but are
        ''' unrelated fields. The menu fields GetMenu, GetMenuSystem and GetMenuItem come near the
        ''' end.
        ''' </summary>
        Private GetFirmPortalConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateMenuConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Project templates use the fields from GetSiteProjectCodes through
        ''' DuplicateSiteProjectTemplate. Twelve names are held here if CreateJobTemplate on the
        ''' last of them is counted. Only CreateProjectTemplate lacks the SiteProject prefix among
        ''' the project-template names.
        ''' </summary>
        Private GetSiteProjectCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteProjectUnusedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteProjectCategoryInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteProjectTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four delete fields for project templates follow: DeleteSiteProjectTemplateField,
        ''' DeleteSiteProjectTemplateOption, DeleteSiteProjectTemplateCategory and
        ''' DeleteSiteProjectTemplate. Each one's name ends at a different word, and each is
        ''' separate.
        ''' </summary>
        Private DeleteSiteProjectTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteProjectTemplateOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteProjectTemplateCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DuplicateSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteJobCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteOpenPT, GetSiteOpenJT and GetSiteBillableJT use the short forms PT and JT as they
        ''' stand. Each has its own field.
        ''' </summary>
        Private GetSiteOpenPTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteOpenJTOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteBillableJTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetActiveSites, GetSites and GetSiteInfo are three separate site reads with three
        ''' separate delegates.
        ''' </summary>
        Private GetActiveSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' User lookups span GetUserAccessList, GetAllUsers, GetUserWeight, GetUsersInfo,
        ''' GetUserSites and GetSitesForUser. GetUserSites and GetSitesForUser use the same words in
        ''' a different order and are different fields.
        ''' </summary>
        Private GetUserAccessListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserWeightOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUsersInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetUserSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSitesForUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsClientValid and IsMatterValid are validity checks. Update_Clients, Delete_Clients,
        ''' Update_Matters and Delete_Matters come a few fields later.
        ''' </summary>
        Private IsClientValidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsMatterValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogEvent and GetEvents, declared near the end, are separate fields. So are
        ''' LogProcessingTime and VerifyUser next to it.
        ''' </summary>
        Private LogEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LogProcessingTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PS_ prefix in PS_GetCustomers and PS_GetContacts is kept as it stands. These are
        ''' different identifiers from GetAllSiteCustomers and the contact update fields.
        ''' </summary>
        Private PS_GetCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PS_GetContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here to Delete_SALESREP there are eleven Update_ and Delete_ pairs. SetPassword and
        ''' UpdateUserProfile break the run between CostCodes and MenuItems. The Update and Delete
        ''' fields of each pair hold independent delegates.
        ''' </summary>
        Private Update_ClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_ClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_MattersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_MattersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_CostCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_CostCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateUserProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_MenuItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_MenuItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_EquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_EquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_CustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_CustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_VendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_VendorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_ShipperOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_ShipperOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SALESREP is all capitals here and in the Delete_ field on the next line. Get_SALESREPS
        ''' near the end adds an S and is a different identifier.
        ''' </summary>
        Private Update_SALESREPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Delete_SALESREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Scheduling operations include GetOperatingHours, GetJobSchedules, GetJobRunRate,
        ''' ScheduleJob, ScheduleJobStep and ReleaseScheduleJobStep, with LoginAutomatically among
        ''' them. Each is a separate field.
        ''' </summary>
        Private GetOperatingHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobSchedulesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobRunRateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoginAutomaticallyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScheduleJobOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ScheduleJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReleaseScheduleJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_SITE is all capitals after the underscore. Under case-insensitive comparison, a
        ''' field named Update_SiteOperationCompleted would clash with it.
        ''' UpdateSiteOperationCompleted, with no underscore, would not.
        ''' </summary>
        Private Update_SITEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Clear_WhoseOn and Update_WhoseOn are spelled as they stand and pair with events of the
        ''' same spelling.
        ''' </summary>
        Private Clear_WhoseOnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_WhoseOnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddDistributionContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddRecordGetID and addRecordGetRGUID, on the next field, differ in their final letters
        ''' as well as in the case of their first letter. They are distinct identifiers and do not
        ''' clash.
        ''' </summary>
        Private AddRecordGetIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This name starts with a lower-case letter, unlike the fields around it. Visual Basic
        ''' compares identifiers without regard to case, so any member spelled
        ''' AddRecordGetRGUIDOperationCompleted in any part of this Partial class would clash with
        ''' it. Keep the spelling as it stands wherever the field is referenced.
        ''' </summary>
        Private addRecordGetRGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTables and GetFileAgent stand alone, with no partner fields.
        ''' </summary>
        Private GetTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFileAgentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Shift operations use GetSiteShifts, GetShiftByID, Update_Shift and Personnel_Shift. Only
        ''' the last two carry underscores.
        ''' </summary>
        Private GetSiteShiftsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetShiftByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Update_ShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Personnel_PTOAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PTOremove keeps its lower-case r. Because case is ignored in identifiers, a new field
        ''' spelled Personnel_PTORemoveOperationCompleted would duplicate this one and fail to
        ''' compile.
        ''' </summary>
        Private Personnel_PTOremoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_Offline_Times and Personnel_Site_Offline_Times mirror the Resource_ offline
        ''' fields declared earlier, and they keep the same underscore positions.
        ''' </summary>
        Private Personnel_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Personnel_ShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Personnel_Site_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AdjustToClientTimeZone and AdjustToServerTimeZone are opposite-direction operations with
        ''' separate delegates. SetUserTimeZone, declared earlier, is a third field.
        ''' </summary>
        Private AdjustToClientTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AdjustToServerTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four query fields follow: ExecuteQuery, ReturnValue, ExecuteScalar and
        ''' ExecuteScalarInTran. ExecuteScalar and ExecuteScalarInTran differ only by the InTran
        ''' ending.
        ''' </summary>
        Private ExecuteQueryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReturnValueOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExecuteScalarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExecuteScalarInTranOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCostCodesForSite and GetCostCodeInfoForSite differ in plural and in the Info word.
        ''' They are separate fields.
        ''' </summary>
        Private GetCostCodesForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCostCodeInfoForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetLastError and IsValidJobTicket are independent fields, each paired with its own
        ''' Completed event.
        ''' </summary>
        Private GetLastErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsValidJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetJobTicketArchiveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Menu reads use GetMenu, GetMenuSystem and GetMenuItem. Writes use Update_MenuItems and
        ''' Delete_MenuItems, which are plural and underscored.
        ''' </summary>
        Private GetMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuSystemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMenuItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Resource lookups run from here to Get_Material_Resources, mixing underscored names with
        ''' plain ones. GetResourceByID, GetResourceByName and GetResourceByGUID are three lookups
        ''' with three separate delegates.
        ''' </summary>
        Private Get_All_Metered_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_All_NonMetered_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResourceByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResourceByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetResourceByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonByRow, GetPersonnelByID and Get_Personnel, declared later, all read personnel
        ''' but under different names. Each has its own field and event.
        ''' </summary>
        Private GetPersonByRowOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPersonnelByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetProductionResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Equipment_ConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Equipment_Resources_For_JobTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Personnel_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Personnel_Resources_For_JobTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_Available and Resource_Available share an ending but not a field.
        ''' </summary>
        Private Personnel_AvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Resource_AvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Material_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Personnel, Get_PersonnelForSite, GetPersonnelConfigurationData and
        ''' Get_TimeclockPersonnel are separate. Timeclock has a lower-case c here as well.
        ''' </summary>
        Private Get_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_PersonnelForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPersonnelConfigurationDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_TimeclockPersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Guid in GetTCITypeForGuid is in mixed case, while the other lookups here use GUID. A
        ''' field spelled GetTCITypeForGUIDOperationCompleted would be the same identifier as this
        ''' one.
        ''' </summary>
        Private GetTCITypeForGuidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTimeclockEntryByRowID, with a lower-case c and singular Entry, is separate from
        ''' GetTimeClockEntriesByStaffID declared earlier.
        ''' </summary>
        Private GetTimeclockEntryByRowIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_SALESREPSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Get_Job_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetRoleInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Client and customer lists use GetSiteClients, GetSiteClientsByName, GetAllSiteClients,
        ''' GetAllSiteCustomersByName, GetAllSiteCustomers and GetCustomerInfo. The ByName variants
        ''' are separate fields.
        ''' </summary>
        Private GetSiteClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteClientsByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllSiteClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllSiteCustomersByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllSiteCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCustomerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllSiteVendors and GetAllSiteShippers are list reads. GetVendorInfo and
        ''' GetShippersInfo near the top are separate single-item reads.
        ''' </summary>
        Private GetAllSiteVendorsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAllSiteShippersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobTemplate, GetSiteJobTypes and GetMeteredJobTypes are the job-template and
        ''' job-type reads. Each is a separate delegate.
        ''' </summary>
        Private GetSiteJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetSiteJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMeteredJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobCategories is the last callback field. GetSiteJobCategory, declared earlier,
        ''' differs only in its plural ending, and the two pair with different events.
        ''' </summary>
        Private GetSiteJobCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This flag is a Boolean field with no initializer, so it starts as False for every new
        ''' instance. Nothing in this part of the class sets it. It sits apart from the callback
        ''' fields above and is not tied to any one service operation.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Event RecordEmailNotificationAttemptCompleted As RecordEmailNotificationAttemptCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateJobTicketCompleted As UpdateJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateJobTicketCompleted As CreateJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event IsActiveOnAnotherJobCompleted As IsActiveOnAnotherJobCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_Customer_Cost_CodesCompleted As Update_Customer_Cost_CodesCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_Customer_Cost_CodesCompleted As Delete_Customer_Cost_CodesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketVendorsCompleted As GetJobTicketVendorsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetWarningMessageCompleted As GetWarningMessageCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVendorInfoCompleted As GetVendorInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_Vendor_ContactCompleted As Update_Vendor_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_Vendor_ContactCompleted As Delete_Vendor_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketNotesCompleted As GetJobTicketNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketAuditsCompleted As GetJobTicketAuditsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketAttachmentsCompleted As GetJobTicketAttachmentsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetArchiveTransactionRequestCompleted As GetArchiveTransactionRequestCompletedEventHandler
        
        '''<remarks/>
        Public Event ArchiveJobTicketCompleted As ArchiveJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event ArchiveProjectCompleted As ArchiveProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event ArchiveFeedBackCompleted As ArchiveFeedBackCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteDefinedReasonsCompleted As GetSiteDefinedReasonsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteDefinedReasonCompleted As DeleteSiteDefinedReasonCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShippersInfoCompleted As GetShippersInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_Shippers_ContactCompleted As Update_Shippers_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_Shipper_ContactCompleted As Delete_Shipper_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStatusJobPanelDataCompleted As GetStatusJobPanelDataCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSitePersonnelLevelsCompleted As GetSitePersonnelLevelsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSitePersonnelLevelsCompleted As DeleteSitePersonnelLevelsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteSkillsCompleted As GetSiteSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteTimeClockItemCompleted As DeleteSiteTimeClockItemCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteSkillCompleted As DeleteSiteSkillCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteTimeclockCompleted As GetSiteTimeclockCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteTimeClockItemsByStaffIDCompleted As GetSiteTimeClockItemsByStaffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSitePersonnelCompleted As GetSitePersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStaffScheduleByStaffIDCompleted As GetStaffScheduleByStaffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateStaffScheduleDayCompleted As UpdateStaffScheduleDayCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteStaffScheduleDayCompleted As DeleteStaffScheduleDayCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentStaffStatusCompleted As GetCurrentStaffStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentStaffStatusInfoCompleted As GetCurrentStaffStatusInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCurrentActivityCompleted As GetCurrentActivityCompletedEventHandler
        
        '''<remarks/>
        Public Event LogTCIByStaffIDCompleted As LogTCIByStaffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event LogActivityByStaffIDCompleted As LogActivityByStaffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event LogInByStaffIDAutoCompleted As LogInByStaffIDAutoCompletedEventHandler
        
        '''<remarks/>
        Public Event LogOutByStaffIDAutoCompleted As LogOutByStaffIDAutoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonnelMatchesCompleted As GetPersonnelMatchesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStaffAvailabilityCompleted As GetStaffAvailabilityCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendPersonnelSkillsCompleted As AppendPersonnelSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePersonnelSkillsCompleted As DeletePersonnelSkillsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteHolidaysCompleted As GetSiteHolidaysCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteHolidaysCompleted As DeleteSiteHolidaysCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFirmPortalResultsCompleted As GetFirmPortalResultsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteRoutingPartnersCompleted As GetSiteRoutingPartnersCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendRoutingPartnerCompleted As AppendRoutingPartnerCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteRoutingPartnerCompleted As DeleteRoutingPartnerCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteFloorsCompleted As GetSiteFloorsCompletedEventHandler
        
        '''<remarks/>
        Public Event IsTimeClockEnabledCompleted As IsTimeClockEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event IncludeFeedbackLinkCompleted As IncludeFeedbackLinkCompletedEventHandler
        
        '''<remarks/>
        Public Event IsJobLockingEnabledCompleted As IsJobLockingEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRouteLimitedMessageCompleted As GetRouteLimitedMessageCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimeClockEntriesByStaffIDCompleted As GetTimeClockEntriesByStaffIDCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendTimeClockEntriesCompleted As AppendTimeClockEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateTimeClockEntriesCompleted As UpdateTimeClockEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteTimeClockEntriesCompleted As DeleteTimeClockEntriesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonnelBySearchCompleted As GetPersonnelBySearchCompletedEventHandler
        
        '''<remarks/>
        Public Event IsAttachmentsEnabledCompleted As IsAttachmentsEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event IsReservationsEnabledCompleted As IsReservationsEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event WarningsEnabledCompleted As WarningsEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event AllowFirmDuplicationCompleted As AllowFirmDuplicationCompletedEventHandler
        
        '''<remarks/>
        Public Event AllowDuplicationCompleted As AllowDuplicationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteFeedbackCompleted As GetSiteFeedbackCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendSiteFeedbackCompleted As AppendSiteFeedbackCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteFeedbackCompleted As DeleteSiteFeedbackCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRoutingPartnersForSiteCompleted As GetRoutingPartnersForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVouchersForSiteCompleted As GetVouchersForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendVoucherCompleted As AppendVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteVoucherCompleted As DeleteVoucherCompletedEventHandler
        
        '''<remarks/>
        Public Event GetListOfVouchersCompleted As GetListOfVouchersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketByGUIDCompleted As GetJobTicketByGUIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStaffForNext12HoursCompleted As GetStaffForNext12HoursCompletedEventHandler
        
        '''<remarks/>
        Public Event GetWorkFlowForecastCompleted As GetWorkFlowForecastCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmailNotificationsCompleted As GetEmailNotificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmailNotificationRecordCompleted As GetEmailNotificationRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendNotificationAddressCompleted As AppendNotificationAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteNotificationAddressCompleted As DeleteNotificationAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTransactionLogForSiteCompleted As GetTransactionLogForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobHeadersByJobtypeCompleted As GetSiteJobHeadersByJobtypeCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEmailNotificationCompleted As GetEmailNotificationCompletedEventHandler
        
        '''<remarks/>
        Public Event DropTransactionCompleted As DropTransactionCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteNotificationCompleted As DeleteNotificationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFirmUserAutoFillCompleted As GetFirmUserAutoFillCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFirmUserAutoFillColumnsCompleted As GetFirmUserAutoFillColumnsCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendSiteFirmUserAutoFillCompleted As AppendSiteFirmUserAutoFillCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteFirmUserAutoFillCompleted As DeleteSiteFirmUserAutoFillCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobQCCompleted As GetSiteJobQCCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendSiteJobQCCompleted As AppendSiteJobQCCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteJobQCCompleted As DeleteSiteJobQCCompletedEventHandler
        
        '''<remarks/>
        Public Event GetQCForJobStepCompleted As GetQCForJobStepCompletedEventHandler
        
        '''<remarks/>
        Public Event GetQCForJobStepRowCompleted As GetQCForJobStepRowCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSymphonySettingCompleted As GetSymphonySettingCompletedEventHandler
        
        '''<remarks/>
        Public Event ReleaseLockedObjectsCompleted As ReleaseLockedObjectsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRoleSearchCompleted As GetRoleSearchCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonnelSitesCompleted As GetPersonnelSitesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJSDFormattedColumnsCompleted As GetJSDFormattedColumnsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateClientFeedbackCompleted As UpdateClientFeedbackCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobCategoryOptionsCompleted As GetJobCategoryOptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteJobCategoryOptionCompleted As DeleteJobCategoryOptionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobUnusedFieldsCompleted As GetJobUnusedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTemplateFieldCompleted As GetJobTemplateFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCategoryOptionsCompleted As GetCategoryOptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectTasksCompleted As GetProjectTasksCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertSiteProjectTaskCompleted As InsertSiteProjectTaskCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteProjectTaskCompleted As DeleteSiteProjectTaskCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProxiesForUserCompleted As GetProxiesForUserCompletedEventHandler
        
        '''<remarks/>
        Public Event SetUserTimeZoneCompleted As SetUserTimeZoneCompletedEventHandler
        
        '''<remarks/>
        Public Event AddResourceToJobCompleted As AddResourceToJobCompletedEventHandler
        
        '''<remarks/>
        Public Event AddStaffMemberToJobCompleted As AddStaffMemberToJobCompletedEventHandler
        
        '''<remarks/>
        Public Event AddStepToJobCompleted As AddStepToJobCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllowSpoilageCompleted As GetAllowSpoilageCompletedEventHandler
        
        '''<remarks/>
        Public Event AddVendorToJobCompleted As AddVendorToJobCompletedEventHandler
        
        '''<remarks/>
        Public Event CloneVendorOnJobCompleted As CloneVendorOnJobCompletedEventHandler
        
        '''<remarks/>
        Public Event CloneStepOnJobCompleted As CloneStepOnJobCompletedEventHandler
        
        '''<remarks/>
        Public Event CloneStepOnProjectCompleted As CloneStepOnProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event AddChargeToJobCompleted As AddChargeToJobCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSettingsForSiteCompleted As GetSettingsForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJSDTabsCompleted As GetJSDTabsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobsInDispatchQueueCompleted As GetJobsInDispatchQueueCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketWorkFlowCompleted As GetJobTicketWorkFlowCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketChargesCompleted As GetJobTicketChargesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobsPendingCompleted As GetJobsPendingCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectsInDispatchQueueCompleted As GetProjectsInDispatchQueueCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Project_ResourcesCompleted As Get_Project_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectTicketCompleted As GetProjectTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event GetArchiveProjectTicketCompleted As GetArchiveProjectTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllowProfileEditCompleted As GetAllowProfileEditCompletedEventHandler
        
        '''<remarks/>
        Public Event GetArchiveProjectNotesCompleted As GetArchiveProjectNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectNotesCompleted As GetProjectNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectAttachmentsCompleted As GetProjectAttachmentsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetArchiveProjectWorkflowCompleted As GetArchiveProjectWorkflowCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectWorkflowCompleted As GetProjectWorkflowCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertProjectNotesCompleted As InsertProjectNotesCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertProjectFileAttachmentCompleted As InsertProjectFileAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteProjectFileAttachmentCompleted As DeleteProjectFileAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPSDLayoutCompleted As GetPSDLayoutCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPSDInfoCompleted As GetPSDInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetArchiveProjectComponentsCompleted As GetArchiveProjectComponentsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectComponentsCompleted As GetProjectComponentsCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateProjectStatusCancelledCompleted As UpdateProjectStatusCancelledCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectJobMenuCompleted As GetProjectJobMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event GetObjectLocksCompleted As GetObjectLocksCompletedEventHandler
        
        '''<remarks/>
        Public Event GetObjectLockInfoCompleted As GetObjectLockInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event IsObjectLockedCompleted As IsObjectLockedCompletedEventHandler
        
        '''<remarks/>
        Public Event EstablishObjectLockCompleted As EstablishObjectLockCompletedEventHandler
        
        '''<remarks/>
        Public Event ReleaseObjectLockCompleted As ReleaseObjectLockCompletedEventHandler
        
        '''<remarks/>
        Public Event ReleaseAllObjectLocksCompleted As ReleaseAllObjectLocksCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertProjectTaskEstimateCompleted As InsertProjectTaskEstimateCompletedEventHandler
        
        '''<remarks/>
        Public Event InsertProjectTaskCompleted As InsertProjectTaskCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptDefaultCompleted As ScriptDefaultCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptRuleCompleted As ScriptRuleCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptStoredProcedureCompleted As ScriptStoredProcedureCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptTableCompleted As ScriptTableCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptTriggerCompleted As ScriptTriggerCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptUDFCompleted As ScriptUDFCompletedEventHandler
        
        '''<remarks/>
        Public Event ScriptViewCompleted As ScriptViewCompletedEventHandler
        
        '''<remarks/>
        Public Event ReleaseJobFromProjectCompleted As ReleaseJobFromProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event AssignJobToProjectCompleted As AssignJobToProjectCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectListCompleted As GetProjectListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTableColumnsCompleted As GetJobTableColumnsCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateGCSJobTicketCompleted As CreateGCSJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendFloorToSiteCompleted As AppendFloorToSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendPersonnelHoursCompleted As AppendPersonnelHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePersonnelHoursCompleted As DeletePersonnelHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteFloorInSiteCompleted As DeleteFloorInSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInstanceLogoCompleted As GetInstanceLogoCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateInstanceLogoCompleted As UpdateInstanceLogoCompletedEventHandler
        
        '''<remarks/>
        Public Event Resource_OfflineAddCompleted As Resource_OfflineAddCompletedEventHandler
        
        '''<remarks/>
        Public Event Resource_OfflineRemoveCompleted As Resource_OfflineRemoveCompletedEventHandler
        
        '''<remarks/>
        Public Event Resource_Offline_TimesCompleted As Resource_Offline_TimesCompletedEventHandler
        
        '''<remarks/>
        Public Event Resource_Site_Offline_TimesCompleted As Resource_Site_Offline_TimesCompletedEventHandler
        
        '''<remarks/>
        Public Event UploadHelpCompleted As UploadHelpCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientSLACompleted As GetClientSLACompletedEventHandler
        
        '''<remarks/>
        Public Event IsValidPersonnelCompleted As IsValidPersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event IsClientProjectionEnabledCompleted As IsClientProjectionEnabledCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_RequestorsCompleted As Delete_RequestorsCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_RequestorsCompleted As Update_RequestorsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRequestorCompleted As GetRequestorCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_HelpCompleted As Update_HelpCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_HelpCompleted As Delete_HelpCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAppFileListCompleted As GetAppFileListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAppVersionCompleted As GetAppVersionCompletedEventHandler
        
        '''<remarks/>
        Public Event DuplicateJobTemplateCompleted As DuplicateJobTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteJobTemplateCompleted As DeleteJobTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteJobTemplateFieldCompleted As DeleteJobTemplateFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteJobTemplateCategoryCompleted As DeleteJobTemplateCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFirmUserAutoFillDataCompleted As GetFirmUserAutoFillDataCompletedEventHandler
        
        '''<remarks/>
        Public Event IsUserValidForSiteCompleted As IsUserValidForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event IsUserValidCompleted As IsUserValidCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteValidationRuleCompleted As ExecuteValidationRuleCompletedEventHandler
        
        '''<remarks/>
        Public Event RecordLoginAttemptCompleted As RecordLoginAttemptCompletedEventHandler
        
        '''<remarks/>
        Public Event ClearLoginAttemptsCompleted As ClearLoginAttemptsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLockOutLimitCompleted As GetLockOutLimitCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLockOutDurationCompleted As GetLockOutDurationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLoginAttemptsCompleted As GetLoginAttemptsCompletedEventHandler
        
        '''<remarks/>
        Public Event SHA1_EncryptCompleted As SHA1_EncryptCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStandardForeColorCompleted As GetStandardForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetStandardBackColorCompleted As GetStandardBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectedForeColorCompleted As GetProjectedForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProjectedBackColorCompleted As GetProjectedBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEstimatedForeColorCompleted As GetEstimatedForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEstimatedBackColorCompleted As GetEstimatedBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRushForeColorCompleted As GetRushForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRushBackColorCompleted As GetRushBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPriorityForeColorCompleted As GetPriorityForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPriorityBackColorCompleted As GetPriorityBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMulitSiteForeColorCompleted As GetMulitSiteForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMulitSiteBackColorCompleted As GetMulitSiteBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVendedForeColorCompleted As GetVendedForeColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetVendedBackColorCompleted As GetVendedBackColorCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllowedFileExtensionCompleted As GetAllowedFileExtensionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMaxFileSizeCompleted As GetMaxFileSizeCompletedEventHandler
        
        '''<remarks/>
        Public Event RecordJobFileAttachmentCompleted As RecordJobFileAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteJobFileAttachmentCompleted As DeleteJobFileAttachmentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAttachedFileCompleted As GetAttachedFileCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteTempFilesCompleted As DeleteTempFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteAttachedFileCompleted As DeleteAttachedFileCompletedEventHandler
        
        '''<remarks/>
        Public Event QueuePasswordResetCompleted As QueuePasswordResetCompletedEventHandler
        
        '''<remarks/>
        Public Event DuplicateSiteCompleted As DuplicateSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMaxRequestLengthCompleted As GetMaxRequestLengthCompletedEventHandler
        
        '''<remarks/>
        Public Event AppendChunkToClientFileCompleted As AppendChunkToClientFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFileSizeCompleted As GetFileSizeCompletedEventHandler
        
        '''<remarks/>
        Public Event RetrieveChuckAttachedFileCompleted As RetrieveChuckAttachedFileCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJSDLayoutCompleted As GetJSDLayoutCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPopupSelectionsCompleted As GetPopupSelectionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPopupConfigurationListCompleted As GetPopupConfigurationListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePopupSearchonItemCompleted As DeletePopupSearchonItemCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePopupDisplayFieldCompleted As DeletePopupDisplayFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPopupSearchonItemCompleted As AddPopupSearchonItemCompletedEventHandler
        
        '''<remarks/>
        Public Event AddPopupDisplayFieldCompleted As AddPopupDisplayFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPopupConfigurationCompleted As GetPopupConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPopupSelectionCompleted As GetPopupSelectionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPopupSelectionSourceCompleted As GetPopupSelectionSourceCompletedEventHandler
        
        '''<remarks/>
        Public Event IsProcessingTimeValidCompleted As IsProcessingTimeValidCompletedEventHandler
        
        '''<remarks/>
        Public Event AddBannerConfigurationCompleted As AddBannerConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketHeadersCompleted As GetJobTicketHeadersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFirmPortalConfigurationCompleted As GetFirmPortalConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateMenuConfigurationCompleted As UpdateMenuConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteProjectCodesCompleted As GetSiteProjectCodesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteProjectTemplateCompleted As GetSiteProjectTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateProjectTemplateCompleted As CreateProjectTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteProjectUnusedFieldsCompleted As GetSiteProjectUnusedFieldsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteProjectCategoryInfoCompleted As GetSiteProjectCategoryInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteProjectTemplateFieldCompleted As GetSiteProjectTemplateFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteProjectTemplateFieldCompleted As DeleteSiteProjectTemplateFieldCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteProjectTemplateOptionCompleted As DeleteSiteProjectTemplateOptionCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteProjectTemplateCategoryCompleted As DeleteSiteProjectTemplateCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteSiteProjectTemplateCompleted As DeleteSiteProjectTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event DuplicateSiteProjectTemplateCompleted As DuplicateSiteProjectTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateJobTemplateCompleted As CreateJobTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobCategoryCompleted As GetSiteJobCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteOpenPTCompleted As GetSiteOpenPTCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteOpenJTCompleted As GetSiteOpenJTCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteBillableJTCompleted As GetSiteBillableJTCompletedEventHandler
        
        '''<remarks/>
        Public Event GetActiveSitesCompleted As GetActiveSitesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSitesCompleted As GetSitesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteInfoCompleted As GetSiteInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUserAccessListCompleted As GetUserAccessListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllUsersCompleted As GetAllUsersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUserWeightCompleted As GetUserWeightCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUsersInfoCompleted As GetUsersInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetUserSitesCompleted As GetUserSitesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSitesForUserCompleted As GetSitesForUserCompletedEventHandler
        
        '''<remarks/>
        Public Event IsClientValidCompleted As IsClientValidCompletedEventHandler
        
        '''<remarks/>
        Public Event IsMatterValidCompleted As IsMatterValidCompletedEventHandler
        
        '''<remarks/>
        Public Event LogEventCompleted As LogEventCompletedEventHandler
        
        '''<remarks/>
        Public Event LogProcessingTimeCompleted As LogProcessingTimeCompletedEventHandler
        
        '''<remarks/>
        Public Event VerifyUserCompleted As VerifyUserCompletedEventHandler
        
        '''<remarks/>
        Public Event PS_GetCustomersCompleted As PS_GetCustomersCompletedEventHandler
        
        '''<remarks/>
        Public Event PS_GetContactsCompleted As PS_GetContactsCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_ClientsCompleted As Update_ClientsCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_ClientsCompleted As Delete_ClientsCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_MattersCompleted As Update_MattersCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_MattersCompleted As Delete_MattersCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_CostCodesCompleted As Update_CostCodesCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_CostCodesCompleted As Delete_CostCodesCompletedEventHandler
        
        '''<remarks/>
        Public Event SetPasswordCompleted As SetPasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateUserProfileCompleted As UpdateUserProfileCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_MenuItemsCompleted As Update_MenuItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_MenuItemsCompleted As Delete_MenuItemsCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_EquipmentCompleted As Update_EquipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_EquipmentCompleted As Delete_EquipmentCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_PersonnelCompleted As Update_PersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_PersonnelCompleted As Delete_PersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_CustomerCompleted As Update_CustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_CustomerCompleted As Delete_CustomerCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_VendorCompleted As Update_VendorCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_VendorCompleted As Delete_VendorCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_ShipperCompleted As Update_ShipperCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_ShipperCompleted As Delete_ShipperCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_ContactCompleted As Update_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_ContactCompleted As Delete_ContactCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_SALESREPCompleted As Update_SALESREPCompletedEventHandler
        
        '''<remarks/>
        Public Event Delete_SALESREPCompleted As Delete_SALESREPCompletedEventHandler
        
        '''<remarks/>
        Public Event GetOperatingHoursCompleted As GetOperatingHoursCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobSchedulesCompleted As GetJobSchedulesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobRunRateCompleted As GetJobRunRateCompletedEventHandler
        
        '''<remarks/>
        Public Event LoginAutomaticallyCompleted As LoginAutomaticallyCompletedEventHandler
        
        '''<remarks/>
        Public Event ScheduleJobCompleted As ScheduleJobCompletedEventHandler
        
        '''<remarks/>
        Public Event ScheduleJobStepCompleted As ScheduleJobStepCompletedEventHandler
        
        '''<remarks/>
        Public Event ReleaseScheduleJobStepCompleted As ReleaseScheduleJobStepCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_SITECompleted As Update_SITECompletedEventHandler
        
        '''<remarks/>
        Public Event Clear_WhoseOnCompleted As Clear_WhoseOnCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_WhoseOnCompleted As Update_WhoseOnCompletedEventHandler
        
        '''<remarks/>
        Public Event AddDistributionContactCompleted As AddDistributionContactCompletedEventHandler
        
        '''<remarks/>
        Public Event AddRecordGetIDCompleted As AddRecordGetIDCompletedEventHandler
        
        '''<remarks/>
        Public Event addRecordGetRGUIDCompleted As addRecordGetRGUIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTablesCompleted As GetTablesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetFileAgentCompleted As GetFileAgentCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteShiftsCompleted As GetSiteShiftsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetShiftByIDCompleted As GetShiftByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event Update_ShiftCompleted As Update_ShiftCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_PTOAddCompleted As Personnel_PTOAddCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_PTOremoveCompleted As Personnel_PTOremoveCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_Offline_TimesCompleted As Personnel_Offline_TimesCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_ShiftCompleted As Personnel_ShiftCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_Site_Offline_TimesCompleted As Personnel_Site_Offline_TimesCompletedEventHandler
        
        '''<remarks/>
        Public Event AdjustToClientTimeZoneCompleted As AdjustToClientTimeZoneCompletedEventHandler
        
        '''<remarks/>
        Public Event AdjustToServerTimeZoneCompleted As AdjustToServerTimeZoneCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteQueryCompleted As ExecuteQueryCompletedEventHandler
        
        '''<remarks/>
        Public Event ReturnValueCompleted As ReturnValueCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteScalarCompleted As ExecuteScalarCompletedEventHandler
        
        '''<remarks/>
        Public Event ExecuteScalarInTranCompleted As ExecuteScalarInTranCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCostCodesForSiteCompleted As GetCostCodesForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCostCodeInfoForSiteCompleted As GetCostCodeInfoForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetEventsCompleted As GetEventsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetLastErrorCompleted As GetLastErrorCompletedEventHandler
        
        '''<remarks/>
        Public Event IsValidJobTicketCompleted As IsValidJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketCompleted As GetJobTicketCompletedEventHandler
        
        '''<remarks/>
        Public Event GetJobTicketArchiveCompleted As GetJobTicketArchiveCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenuCompleted As GetMenuCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenuSystemCompleted As GetMenuSystemCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMenuItemCompleted As GetMenuItemCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_All_Metered_ResourcesCompleted As Get_All_Metered_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_All_NonMetered_ResourcesCompleted As Get_All_NonMetered_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetResourceByIDCompleted As GetResourceByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetResourceByNameCompleted As GetResourceByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event GetResourceByGUIDCompleted As GetResourceByGUIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonByRowCompleted As GetPersonByRowCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonnelByIDCompleted As GetPersonnelByIDCompletedEventHandler
        
        '''<remarks/>
        Public Event GetProductionResourcesCompleted As GetProductionResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Equipment_ConfigurationCompleted As Get_Equipment_ConfigurationCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Equipment_Resources_For_JobTypeCompleted As Get_Equipment_Resources_For_JobTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Personnel_ResourcesCompleted As Get_Personnel_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Personnel_Resources_For_JobTypeCompleted As Get_Personnel_Resources_For_JobTypeCompletedEventHandler
        
        '''<remarks/>
        Public Event Personnel_AvailableCompleted As Personnel_AvailableCompletedEventHandler
        
        '''<remarks/>
        Public Event Resource_AvailableCompleted As Resource_AvailableCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Material_ResourcesCompleted As Get_Material_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_PersonnelCompleted As Get_PersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_PersonnelForSiteCompleted As Get_PersonnelForSiteCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPersonnelConfigurationDataCompleted As GetPersonnelConfigurationDataCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_TimeclockPersonnelCompleted As Get_TimeclockPersonnelCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTCITypeForGuidCompleted As GetTCITypeForGuidCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimeclockEntryByRowIDCompleted As GetTimeclockEntryByRowIDCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_SALESREPSCompleted As Get_SALESREPSCompletedEventHandler
        
        '''<remarks/>
        Public Event Get_Job_ResourcesCompleted As Get_Job_ResourcesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRolesCompleted As GetRolesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetRoleInfoCompleted As GetRoleInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteClientsCompleted As GetSiteClientsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteClientsByNameCompleted As GetSiteClientsByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllSiteClientsCompleted As GetAllSiteClientsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllSiteCustomersByNameCompleted As GetAllSiteCustomersByNameCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllSiteCustomersCompleted As GetAllSiteCustomersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetCustomerInfoCompleted As GetCustomerInfoCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllSiteVendorsCompleted As GetAllSiteVendorsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAllSiteShippersCompleted As GetAllSiteShippersCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobTemplateCompleted As GetSiteJobTemplateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobTypesCompleted As GetSiteJobTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMeteredJobTypesCompleted As GetMeteredJobTypesCompletedEventHandler
        
        '''<remarks/>
        Public Event GetSiteJobCategoriesCompleted As GetSiteJobCategoriesCompletedEventHandler
        
    End Class
    
End Namespace
