Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SymphonyWebServiceSoap", [Namespace]:="http://tempuri.org/MidaRix/SymphonyWebService")>  _
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each web operation has its own SendOrPostCallback field. A SendOrPostCallback takes a
        ''' single Object argument. When it is handed to SynchronizationContext.Post or Send, it
        ''' runs on the thread that context belongs to. For a Windows Forms or WPF caller, that is
        ''' the UI thread, not the thread the HTTP response arrived on. Because every operation has
        ''' its own field, a completion for one operation cannot be dispatched to another
        ''' operation's handler. If you add an operation, give it its own field and do not share an
        ''' existing one.
        ''' </summary>
        Private GetSummaryImpressionsForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUtilizationForRange completes on its own callback, separate from
        ''' GetSummaryImpressionsForRange above. A screen that starts both cannot assume which
        ''' result arrives first.
        ''' </summary>
        Private GetUtilizationForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTurnAroundForRange is another range query with its own callback. Update each view
        ''' from its own completion rather than waiting for all the range queries together.
        ''' </summary>
        Private GetTurnAroundForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CheckUserExists, CheckPersonnelExists and CheckTimeKeeperExists each keep a separate
        ''' callback. Three checks started together give three completions, in no fixed order.
        ''' </summary>
        Private CheckUserExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' As with every field here that is never initialized, this holds Nothing until something
        ''' in this class assigns it.
        ''' </summary>
        Private CheckPersonnelExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the third of the existence checks. Its completion is independent of the user and
        ''' personnel checks above.
        ''' </summary>
        Private CheckTimeKeeperExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelJobTypes and GetPersonnelProjectTypes complete independently, even when both
        ''' are started from the same handler.
        ''' </summary>
        Private GetPersonnelJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This callback is paired by name with the GetPersonnelProjectTypesCompleted pattern used
        ''' throughout the class. When adding an operation, follow the same
        ''' name-plus-OperationCompleted convention.
        ''' </summary>
        Private GetPersonnelProjectTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The field is Private, so only members of SymphonyWebService can read or replace it.
        ''' Callers reach the result only through the matching public event.
        ''' </summary>
        Private GetListOfReportsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GenerateFirmNo has its own callback, separate from the other user and personnel checks.
        ''' Its completion is therefore reported only through GenerateFirmNoCompleted.
        ''' </summary>
        Private GenerateFirmNoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetResourceInfoForOrchestra keeps its own callback. Code that needs its result together
        ''' with another operation's must track both completions itself.
        ''' </summary>
        Private GetResourceInfoForOrchestraOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserSiteDashboards completes independently of the user and site queries further down.
        ''' </summary>
        Private GetUserSiteDashboardsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetClientAttachments and GetOperatorAttachments use separate callbacks, so the two
        ''' attachment lists may arrive in either order.
        ''' </summary>
        Private GetClientAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Handle this completion separately from the client attachments above; the two never share
        ''' a handler through this field.
        ''' </summary>
        Private GetOperatorAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteJobTicketWorkflow completes on its own. A read of the workflow that should reflect
        ''' the delete must wait for this operation's completion first.
        ''' </summary>
        Private DeleteJobTicketWorkflowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' FeedBackLegend and SupportDetails each have their own callback. Neither depends on the
        ''' other completing.
        ''' </summary>
        Private FeedBackLegendOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Because it is a SendOrPostCallback, whatever is assigned here takes a single Object
        ''' argument.
        ''' </summary>
        Private SupportDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCyvitraBillInfo keeps a callback of its own, separate from every vendor and customer
        ''' operation.
        ''' </summary>
        Private GetCyvitraBillInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVendorInfo is separate from the vendor contact updates below. A read started after an
        ''' update may still finish before that update does.
        ''' </summary>
        Private GetVendorInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Vendor_Contact and Delete_Vendor_Contact complete independently. If both target
        ''' the same contact, start the second only after the first's event.
        ''' </summary>
        Private Update_Vendor_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported separately from Update_Vendor_Contact. A handler on one event
        ''' is not told about the other.
        ''' </summary>
        Private Delete_Vendor_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketNotes, GetJobTicketAudits and GetJobTicketAttachments are three separate
        ''' round trips. A ticket view built from all three must wait for all three events.
        ''' </summary>
        Private GetJobTicketNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The audit query completes independently of the notes and attachments queries around it.
        ''' </summary>
        Private GetJobTicketAuditsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last of the three ticket detail queries. Its completion does not mean the
        ''' other two have finished.
        ''' </summary>
        Private GetJobTicketAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetArchiveTransactionRequest is separate from the Archive operations that follow. Each
        ''' completes on its own callback.
        ''' </summary>
        Private GetArchiveTransactionRequestOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ArchiveJobTicket, ArchiveProject, ArchiveFeedBack and ArchiveQC are four independent
        ''' operations. Starting them together gives no guaranteed order of completion.
        ''' </summary>
        Private ArchiveJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ArchiveProject does not wait for any ArchiveJobTicket call. Sequence them through the
        ''' completed events if one must finish before the other.
        ''' </summary>
        Private ArchiveProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ArchiveFeedBack has its own callback. Its completion says nothing about the other
        ''' archive calls.
        ''' </summary>
        Private ArchiveFeedBackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ArchiveQC is the last archive operation in this group and completes independently of the
        ''' rest.
        ''' </summary>
        Private ArchiveQCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteDefinedReasons and DeleteSiteDefinedReason complete separately. A list fetched
        ''' while a delete is still running may still include the deleted row.
        ''' </summary>
        Private GetSiteDefinedReasonsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Refresh any site-defined reason list from this operation's completion, not from the
        ''' moment the delete was started.
        ''' </summary>
        Private DeleteSiteDefinedReasonOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetShippersInfo is separate from the shipper contact update and delete below, so a read
        ''' can overtake a pending write.
        ''' </summary>
        Private GetShippersInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Shippers_Contact completes independently of Delete_Shipper_Contact, even though
        ''' the two names differ only slightly.
        ''' </summary>
        Private Update_Shippers_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Note the singular Shipper in this name, compared with Shippers in the update above.
        ''' These are distinct fields for distinct operations.
        ''' </summary>
        Private Delete_Shipper_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Fleet, GetFleetByID, Update_Fleet and Delete_Fleet each hold a callback. Reads and
        ''' writes of the fleet can complete in any order.
        ''' </summary>
        Private Get_FleetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFleetByID is separate from Get_Fleet above. Each reports through its own event.
        ''' </summary>
        Private GetFleetByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' To read back a fleet change, start the read from Update_FleetCompleted rather than right
        ''' after the call.
        ''' </summary>
        Private Update_FleetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delete_Fleet completes independently of Update_Fleet. Two writes to the same record
        ''' started together can land in either order.
        ''' </summary>
        Private Delete_FleetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsValidPersonnel keeps its own callback, separate from CheckPersonnelExists near the
        ''' top.
        ''' </summary>
        Private IsValidPersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSalesPersonByRow completes independently of the SALESREP update and delete operations
        ''' further down.
        ''' </summary>
        Private GetSalesPersonByRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobList is separate from GetProjectList and from the dispatch queue queries. Each
        ''' list arrives through its own event.
        ''' </summary>
        Private GetJobListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectInfo completes on its own and does not wait for CreateProjTicket or
        ''' UpdateProjTicket below.
        ''' </summary>
        Private GetProjectInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateProjTicket and UpdateProjTicket use separate callbacks. An update on a ticket
        ''' still being created should be started from CreateProjTicketCompleted.
        ''' </summary>
        Private CreateProjTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateProjTicket completes independently. Two updates to the same ticket started back to
        ''' back can finish in either order.
        ''' </summary>
        Private UpdateProjTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllSiteJobTypes is separate from GetSiteJobTypes and GetMeteredJobTypes further down.
        ''' </summary>
        Private GetAllSiteJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteSuperUsers has its own callback and does not share one with any user query.
        ''' </summary>
        Private GetSiteSuperUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The four GetSiteOpen queries, by StaffID and by Status for JT and PT, each keep a
        ''' callback. They complete independently even with identical arguments.
        ''' </summary>
        Private GetSiteOpenJTbyStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the by-status JT query. Its event is separate from the by-StaffID one above.
        ''' </summary>
        Private GetSiteOpenJTbyStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The PT counterpart of the by-StaffID query completes on its own.
        ''' </summary>
        Private GetSiteOpenPTbyStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last of the four open-item queries. Do not treat its completion as a sign
        ''' that the other three are done.
        ''' </summary>
        Private GetSiteOpenPTbyStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GetSummary queries from here on each complete independently. A summary panel should
        ''' draw each part as its own event arrives.
        ''' </summary>
        Private GetSummaryOpenJobsByTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSummaryStaffingNext12 and GetSummaryStaffingNext24 are separate operations with
        ''' separate callbacks.
        ''' </summary>
        Private GetSummaryStaffingNext12OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is unrelated to the Next12 query above, even when both are started
        ''' together.
        ''' </summary>
        Private GetSummaryStaffingNext24OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSummaryOpenProjectsByType completes separately from GetSummaryOpenJobsByType.
        ''' </summary>
        Private GetSummaryOpenProjectsByTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The spelling Notifaction in this name is kept as is. Renaming the field would break the
        ''' pairing convention with its event.
        ''' </summary>
        Private GetSummaryOfEmailNotifactionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobsCompleted and GetJobsCancelled are independent operations. Either may finish
        ''' first.
        ''' </summary>
        Private GetJobsCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The cancelled-jobs completion arrives separately from the completed-jobs one above.
        ''' </summary>
        Private GetJobsCancelledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMyStatusPanel has its own callback, separate from the GetStatusJP queries.
        ''' </summary>
        Private GetMyStatusPanelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateSiteTheme completes on its own. Anything redrawn with the new theme should wait
        ''' for this operation's completion.
        ''' </summary>
        Private UpdateSiteThemeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJPMyJobs and GetStatusJPMyProjects are separate round trips with separate
        ''' callbacks.
        ''' </summary>
        Private GetStatusJPMyJobsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the MyJobs query above.
        ''' </summary>
        Private GetStatusJPMyProjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobUnusedFieldsFilter is distinct from GetJobUnusedFields further down. Each has its
        ''' own callback and event.
        ''' </summary>
        Private GetJobUnusedFieldsFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectUnusedFieldsFilter is likewise distinct from GetSiteProjectUnusedFields.
        ''' </summary>
        Private GetSiteProjectUnusedFieldsFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPreviewImageByID and GetPreviewImage complete independently, so a preview shown from
        ''' one is not replaced by the other's result unless the handler does so.
        ''' </summary>
        Private GetPreviewImageByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This callback is separate from the ByID variant above and from InsertPreviewImage
        ''' further down.
        ''' </summary>
        Private GetPreviewImageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserSetting, UpdateUserSetting and DeleteUserSettings each complete on their own. To
        ''' read back a new setting, start the read from UpdateUserSettingCompleted.
        ''' </summary>
        Private GetUserSettingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateUserSetting does not block other calls on this proxy instance. A later
        ''' GetUserSetting may finish first.
        ''' </summary>
        Private UpdateUserSettingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserRelations is separate from the proxy insert and delete below. A relation list
        ''' fetched during a change may not reflect it.
        ''' </summary>
        Private GetUserRelationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteUserProxy and InsertUserProxy use separate callbacks. Replacing a proxy by delete
        ''' then insert needs the insert started from the delete's completion if order matters.
        ''' </summary>
        Private DeleteUserProxyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertUserProxy completes independently of DeleteUserProxy above.
        ''' </summary>
        Private InsertUserProxyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserActivity has its own callback and no ordering against the logging operations
        ''' further down.
        ''' </summary>
        Private GetUserActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserRequestViewers and GetUserRequestSubscriptions are separate round trips.
        ''' </summary>
        Private GetUserRequestViewersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion does not imply the viewers query above has finished.
        ''' </summary>
        Private GetUserRequestSubscriptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SearchTeamBuilder keeps its own callback. Overlapping searches each report separately,
        ''' so a handler may see an older search finish after a newer one.
        ''' </summary>
        Private SearchTeamBuilderOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateFirmUserDockVisibility and UpdateFirmUserDock are separate operations. Updating
        ''' both needs both completions before the dock state is settled.
        ''' </summary>
        Private UpdateFirmUserDockVisibilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateFirmUserDock completes on its own callback, independent of the visibility update.
        ''' </summary>
        Private UpdateFirmUserDockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateFirmUserSearch and UpdateFirmUserResults complete independently of each other.
        ''' </summary>
        Private UpdateFirmUserSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The results update is separate from the search update above.
        ''' </summary>
        Private UpdateFirmUserResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertFirmUserSearchFields and InsertFirmUserResultsFields are separate from their
        ''' Delete counterparts below. A delete-then-insert sequence should chain through completed
        ''' events.
        ''' </summary>
        Private InsertFirmUserSearchFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of the search-fields insert.
        ''' </summary>
        Private InsertFirmUserResultsFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteFirmUserSearchFields has its own callback. An insert started before this completes
        ''' may finish first.
        ''' </summary>
        Private DeleteFirmUserSearchFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteFirmUserResultsFields completes separately from DeleteFirmUserSearchFields.
        ''' </summary>
        Private DeleteFirmUserResultsFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteUserSettings, plural, is a different operation from the singular GetUserSetting
        ''' and UpdateUserSetting above.
        ''' </summary>
        Private DeleteUserSettingsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddBannerConfiguration and AddBannerConfiguration1 (further down) are separate
        ''' operations with separate callbacks. Keep the two apart when editing, because their
        ''' completions go to different events.
        ''' </summary>
        Private AddBannerConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmPortalConfiguration and GetFirmPortalConfiguration1 each have their own callback,
        ''' so their results never reach each other's handler.
        ''' </summary>
        Private GetFirmPortalConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmPortalBanner is separate from both AddBannerConfiguration operations. A banner
        ''' fetched right after adding a configuration may predate it.
        ''' </summary>
        Private GetFirmPortalBannerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSummaryClosedJobsForRange, GetSummaryCompletedForRange, GetSummaryRequestedForRange
        ''' and GetSummaryOnTimeForRange each hold a callback. A report using all four must wait for
        ''' four completions.
        ''' </summary>
        Private GetSummaryClosedJobsForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of the closed-jobs range query.
        ''' </summary>
        Private GetSummaryCompletedForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The requested-for-range completion is unrelated to the other three range summaries.
        ''' </summary>
        Private GetSummaryRequestedForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last of the four range summaries here; its event carries only its own
        ''' result.
        ''' </summary>
        Private GetSummaryOnTimeForRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCurrentStaffStatusInfo is distinct from GetCurrentStaffStatus further down. Each has
        ''' its own callback and event.
        ''' </summary>
        Private GetCurrentStaffStatusInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCurrentActivity is separate from LogActivityByStaffID below. A read started after a
        ''' log call may run ahead of it.
        ''' </summary>
        Private GetCurrentActivityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogTCIByStaffID and LogActivityByStaffID complete independently. Two log calls started
        ''' together may be recorded in either order.
        ''' </summary>
        Private LogTCIByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogActivityByStaffID has its own callback. Chain calls through its completed event if
        ''' the order of entries matters.
        ''' </summary>
        Private LogActivityByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogInByStaffIDAuto and LogOutByStaffIDAuto are separate operations. A logout started
        ''' before the login completes can overtake it.
        ''' </summary>
        Private LogInByStaffIDAutoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Wait for LogInByStaffIDAutoCompleted before starting this if the logout must follow the
        ''' login.
        ''' </summary>
        Private LogOutByStaffIDAutoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelMatches completes independently of GetStaffAvailability below.
        ''' </summary>
        Private GetPersonnelMatchesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStaffAvailability keeps its own callback and does not share a completion with the
        ''' personnel queries.
        ''' </summary>
        Private GetStaffAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendPersonnelSkills and DeletePersonnelSkills use separate callbacks, so adding and
        ''' removing a skill together leaves the final state to whichever finishes last.
        ''' </summary>
        Private AppendPersonnelSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeletePersonnelSkills completes separately from the append above.
        ''' </summary>
        Private DeletePersonnelSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteHolidays and DeleteSiteHolidays complete independently. Refresh a holiday list
        ''' from DeleteSiteHolidaysCompleted.
        ''' </summary>
        Private GetSiteHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through DeleteSiteHolidaysCompleted.
        ''' </summary>
        Private DeleteSiteHolidaysOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmPortalResults and GetFirmPortalResults1 (next) are distinct operations. Each
        ''' keeps its own callback.
        ''' </summary>
        Private GetFirmPortalResultsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This callback is separate from GetFirmPortalResults above, so the two operations can run
        ''' at once without their completions crossing.
        ''' </summary>
        Private GetFirmPortalResults1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteRoutingPartners is separate from GetRoutingPartnersForSite further down. Each has
        ''' its own callback.
        ''' </summary>
        Private GetSiteRoutingPartnersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendRoutingPartner and DeleteRoutingPartner complete independently of each other and
        ''' of the partner reads.
        ''' </summary>
        Private AppendRoutingPartnerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start a partner list refresh from this operation's completion so that the list is read
        ''' after the delete.
        ''' </summary>
        Private DeleteRoutingPartnerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteFloors has its own callback, separate from AppendFloorToSite and
        ''' DeleteFloorInSite.
        ''' </summary>
        Private GetSiteFloorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The IsTimeClockEnabled, IncludeFeedbackLink and IsJobLockingEnabled checks each complete
        ''' on their own. A form that needs all of them must collect each result.
        ''' </summary>
        Private IsTimeClockEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IncludeFeedbackLink completes independently of the other enabled-checks.
        ''' </summary>
        Private IncludeFeedbackLinkOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsJobLockingEnabled is separate from the object-lock operations. Its result arrives
        ''' through its own event.
        ''' </summary>
        Private IsJobLockingEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRouteLimitedMessage keeps a callback of its own.
        ''' </summary>
        Private GetRouteLimitedMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTimeClockEntriesByStaffID, AppendTimeClockEntries, UpdateTimeClockEntries and
        ''' DeleteTimeClockEntries each complete separately. Time clock edits that depend on each
        ''' other must be chained.
        ''' </summary>
        Private GetTimeClockEntriesByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendTimeClockEntries does not wait for any pending update or delete.
        ''' </summary>
        Private AppendTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateTimeClockEntries completes independently. An update to an entry still being
        ''' appended should start from AppendTimeClockEntriesCompleted.
        ''' </summary>
        Private UpdateTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteTimeClockEntries has its own callback, separate from the other time clock writes.
        ''' </summary>
        Private DeleteTimeClockEntriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelBySearch is distinct from GetPersonnelBySearchForSite further down. The two
        ''' never share a callback.
        ''' </summary>
        Private GetPersonnelBySearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsAttachmentsEnabled and IsReservationsEnabled are separate checks with separate
        ''' completions.
        ''' </summary>
        Private IsAttachmentsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the attachments check above.
        ''' </summary>
        Private IsReservationsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' WarningsEnabled has its own callback, separate from GetWarningMessage further down.
        ''' </summary>
        Private WarningsEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AllowFirmDuplication and AllowDuplication are distinct operations; the first name is not
        ''' a variant of the second.
        ''' </summary>
        Private AllowFirmDuplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AllowDuplication completes on its own callback, independent of AllowFirmDuplication.
        ''' </summary>
        Private AllowDuplicationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteFeedback, AppendSiteFeedback and DeleteSiteFeedback complete independently. Read
        ''' the list after the write's event if it must include the write.
        ''' </summary>
        Private GetSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendSiteFeedback is separate from UpdateClientFeedback further down.
        ''' </summary>
        Private AppendSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSiteFeedback has its own callback, independent of the append.
        ''' </summary>
        Private DeleteSiteFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRoutingPartnersForSite completes separately from GetSiteRoutingPartners above.
        ''' </summary>
        Private GetRoutingPartnersForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVouchersForSite and GetListOfVouchers are two separate queries with separate
        ''' callbacks.
        ''' </summary>
        Private GetVouchersForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendVoucher and DeleteVoucher complete independently of each other and of both voucher
        ''' reads.
        ''' </summary>
        Private AppendVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start a voucher refresh from DeleteVoucherCompleted rather than right after the call.
        ''' </summary>
        Private DeleteVoucherOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetListOfVouchers completes separately from GetVouchersForSite.
        ''' </summary>
        Private GetListOfVouchersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketByGUID is distinct from GetJobTicket and GetJobTicketArchive further down.
        ''' </summary>
        Private GetJobTicketByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStaffForNext24Hours is separate from GetSummaryStaffingNext24 above. The two report
        ''' through different events.
        ''' </summary>
        Private GetStaffForNext24HoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetWorkFlowForecast keeps a callback of its own.
        ''' </summary>
        Private GetWorkFlowForecastOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetEmailNotifications, GetEmailNotificationRecord and GetEmailNotification are three
        ''' distinct operations. Their names differ only slightly, so match each to the right event.
        ''' </summary>
        Private GetEmailNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of the plural GetEmailNotifications above.
        ''' </summary>
        Private GetEmailNotificationRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendNotificationAddress and DeleteNotificationAddress use separate callbacks. A
        ''' replace done as delete then append should be chained.
        ''' </summary>
        Private AppendNotificationAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is separate from DeleteNotification further down, which is a different
        ''' operation.
        ''' </summary>
        Private DeleteNotificationAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTransactionLogForSite is independent of DropTransaction below. A log read may not
        ''' reflect a drop still in flight.
        ''' </summary>
        Private GetTransactionLogForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobHeadersByJobtype is separate from GetJobTicketHeaders further down.
        ''' </summary>
        Private GetSiteJobHeadersByJobtypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the singular GetEmailNotification, distinct from the plural and Record variants
        ''' above.
        ''' </summary>
        Private GetEmailNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DropTransaction has its own callback. Refresh a transaction log from its completion.
        ''' </summary>
        Private DropTransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteNotification completes independently of DeleteNotificationAddress.
        ''' </summary>
        Private DeleteNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmUserAutoFill, GetFirmUserAutoFillColumns and GetFirmUserAutoFillData are three
        ''' separate operations, each with its own callback.
        ''' </summary>
        Private GetFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The columns query completes separately from the autofill query above.
        ''' </summary>
        Private GetFirmUserAutoFillColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendSiteFirmUserAutoFill and DeleteSiteFirmUserAutoFill complete independently of the
        ''' autofill reads.
        ''' </summary>
        Private AppendSiteFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through DeleteSiteFirmUserAutoFillCompleted.
        ''' </summary>
        Private DeleteSiteFirmUserAutoFillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobQC, AppendSiteJobQC and DeleteSiteJobQC each hold a callback. Reads and writes
        ''' of site QC can finish in any order.
        ''' </summary>
        Private GetSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendSiteJobQC does not wait for a pending DeleteSiteJobQC.
        ''' </summary>
        Private AppendSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSiteJobQC completes independently of the append and of ArchiveQC above.
        ''' </summary>
        Private DeleteSiteJobQCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetQCForJobStep and GetQCForJobStepRow are separate queries with separate completions.
        ''' </summary>
        Private GetQCForJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The row variant completes independently of the step query above.
        ''' </summary>
        Private GetQCForJobStepRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSymphonySetting is separate from the user and site setting queries.
        ''' </summary>
        Private GetSymphonySettingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseLockedObjects is a different operation from ReleaseObjectLock and
        ''' ReleaseAllObjectLocks further down, with its own callback.
        ''' </summary>
        Private ReleaseLockedObjectsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRoleSearch completes independently of GetRoles and GetRoleInfo further down.
        ''' </summary>
        Private GetRoleSearchOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelSites has its own callback, separate from GetUserSites and GetSitesForUser.
        ''' </summary>
        Private GetPersonnelSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJSDFormattedColumns is separate from GetJSDLayout and GetJSDTabs further down.
        ''' </summary>
        Private GetJSDFormattedColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateClientFeedback completes independently of the site feedback operations above.
        ''' </summary>
        Private UpdateClientFeedbackOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobCategoryOptions is distinct from GetCategoryOptions further down.
        ''' </summary>
        Private GetJobCategoryOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RecordEmailNotificationAttempt has its own callback. Several attempts recorded together
        ''' may complete in any order.
        ''' </summary>
        Private RecordEmailNotificationAttemptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AcceptJobTicket, UpdateJobTicket and CreateJobTicket each complete on their own.
        ''' Accepting or updating a ticket still being created should start from
        ''' CreateJobTicketCompleted.
        ''' </summary>
        Private AcceptJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateJobTicket does not wait for a pending AcceptJobTicket on the same ticket.
        ''' </summary>
        Private UpdateJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateJobTicket is separate from CreateGCSJobTicket further down.
        ''' </summary>
        Private CreateJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsActiveOnAnotherJob keeps its own callback.
        ''' </summary>
        Private IsActiveOnAnotherJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Customer_Cost_Codes and Delete_Customer_Cost_Codes are distinct from
        ''' Update_CostCodes and Delete_CostCodes further down.
        ''' </summary>
        Private Update_Customer_Cost_CodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the customer cost code update above.
        ''' </summary>
        Private Delete_Customer_Cost_CodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketVendors is separate from AddVendorToJob and CloneVendorOnJob. A vendor list
        ''' read during those writes may not include them.
        ''' </summary>
        Private GetJobTicketVendorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetWarningMessage completes separately from the WarningsEnabled check.
        ''' </summary>
        Private GetWarningMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobsInDispatchQueue and GetProjectsInDispatchQueue are separate queries.
        ''' </summary>
        Private GetJobsInDispatchQueueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketWorkFlow is independent of DeleteJobTicketWorkflow above; the spelling of
        ''' the name differs from that one.
        ''' </summary>
        Private GetJobTicketWorkFlowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketCharges is separate from AddChargeToJob further down.
        ''' </summary>
        Private GetJobTicketChargesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobsPending keeps its own callback.
        ''' </summary>
        Private GetJobsPendingOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the jobs dispatch queue query above.
        ''' </summary>
        Private GetProjectsInDispatchQueueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Project_Resources is distinct from Get_Job_Resources further down.
        ''' </summary>
        Private Get_Project_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectTicket and GetArchiveProjectTicket are separate operations with separate
        ''' callbacks.
        ''' </summary>
        Private GetProjectTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The archive variant completes independently of the live project ticket query.
        ''' </summary>
        Private GetArchiveProjectTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllowProfileEdit has its own callback, separate from UpdateUserProfile.
        ''' </summary>
        Private GetAllowProfileEditOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetArchiveProjectNotes and GetProjectNotes complete independently of each other and of
        ''' InsertProjectNotes.
        ''' </summary>
        Private GetArchiveProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' To read notes that include a just-inserted note, start this from
        ''' InsertProjectNotesCompleted.
        ''' </summary>
        Private GetProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectAttachments is separate from the project file attachment insert and delete
        ''' below.
        ''' </summary>
        Private GetProjectAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetArchiveProjectWorkflow and GetProjectWorkflow are two separate round trips.
        ''' </summary>
        Private GetArchiveProjectWorkflowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the archive workflow query above.
        ''' </summary>
        Private GetProjectWorkflowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertProjectNotes keeps its own callback. Two inserts started together may be stored in
        ''' either order.
        ''' </summary>
        Private InsertProjectNotesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertProjectFileAttachment and DeleteProjectFileAttachment complete independently.
        ''' </summary>
        Private InsertProjectFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start a project attachment refresh from this operation's completion.
        ''' </summary>
        Private DeleteProjectFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPSDLayout and GetPSDInfo are separate operations with separate completions.
        ''' </summary>
        Private GetPSDLayoutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The info query does not wait for the layout query above.
        ''' </summary>
        Private GetPSDInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetArchiveProjectComponents and GetProjectComponents complete independently.
        ''' </summary>
        Private GetArchiveProjectComponentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through GetProjectComponentsCompleted.
        ''' </summary>
        Private GetProjectComponentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateProjectStatusCancelled has its own callback. Project reads started alongside it
        ''' may not show the new status.
        ''' </summary>
        Private UpdateProjectStatusCancelledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectJobMenu completes independently of the project queries above.
        ''' </summary>
        Private GetProjectJobMenuOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The object-lock operations each have their own callback and complete independently. An
        ''' EstablishObjectLock and a later ReleaseObjectLock on the same object can finish in
        ''' either order. Wait for EstablishObjectLockCompleted before starting the release if the
        ''' order matters.
        ''' </summary>
        Private GetObjectLocksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetObjectLockInfo is separate from GetObjectLocks. A lock listed by one may already be
        ''' released when the other's result arrives.
        ''' </summary>
        Private GetObjectLockInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsObjectLocked completes on its own. Its answer reflects the time it was served, not the
        ''' time its event is handled.
        ''' </summary>
        Private IsObjectLockedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EstablishObjectLock has its own callback. Its completion event is the point after which
        ''' later calls can assume the lock step has finished.
        ''' </summary>
        Private EstablishObjectLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseObjectLock completes independently of any pending EstablishObjectLock.
        ''' </summary>
        Private ReleaseObjectLockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseAllObjectLocks has a callback of its own, separate from ReleaseObjectLock. Its
        ''' completion is reported only through ReleaseAllObjectLocksCompleted.
        ''' </summary>
        Private ReleaseAllObjectLocksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertProjectTaskEstimate and InsertProjectTask are separate operations. An estimate for
        ''' a task still being inserted should be started from InsertProjectTaskCompleted.
        ''' </summary>
        Private InsertProjectTaskEstimateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is separate from InsertSiteProjectTask further down.
        ''' </summary>
        Private InsertProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Script operations from here to ScriptIndexes each keep their own callback. Scripts
        ''' requested together can arrive in any order, so collect them by event rather than by call
        ''' order.
        ''' </summary>
        Private ScriptDefaultOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptRule completes independently of ScriptDefault above.
        ''' </summary>
        Private ScriptRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptStoredProcedure has its own callback and event.
        ''' </summary>
        Private ScriptStoredProcedureOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptTable completes separately from the other Script operations.
        ''' </summary>
        Private ScriptTableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptTrigger's completion does not imply ScriptTable has finished.
        ''' </summary>
        Private ScriptTriggerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptUDF keeps its own callback.
        ''' </summary>
        Private ScriptUDFOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptView completes independently of the others in this group.
        ''' </summary>
        Private ScriptViewOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScriptIndexes is the last Script operation here. Its completion says nothing about the
        ''' rest of the group.
        ''' </summary>
        Private ScriptIndexesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReleaseJobFromProject and AssignJobToProject use separate callbacks. Moving a job by
        ''' release then assign should chain the assign to the release's completion.
        ''' </summary>
        Private ReleaseJobFromProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AssignJobToProject does not wait for a pending release of the same job.
        ''' </summary>
        Private AssignJobToProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectList completes independently of GetJobList above.
        ''' </summary>
        Private GetProjectListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTableColumns has its own callback.
        ''' </summary>
        Private GetJobTableColumnsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateGCSJobTicket is distinct from CreateJobTicket above, with a separate callback and
        ''' event.
        ''' </summary>
        Private CreateGCSJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendFloorToSite and DeleteFloorInSite complete independently of each other and of
        ''' GetSiteFloors.
        ''' </summary>
        Private AppendFloorToSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendPersonnelHours and DeletePersonnelHours use separate callbacks.
        ''' </summary>
        Private AppendPersonnelHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the hours append above.
        ''' </summary>
        Private DeletePersonnelHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Refresh a floor list from DeleteFloorInSiteCompleted so that the read follows the
        ''' delete.
        ''' </summary>
        Private DeleteFloorInSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetInstanceLogo and UpdateInstanceLogo complete independently. A logo read started
        ''' during an update may return the old logo.
        ''' </summary>
        Private GetInstanceLogoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Redraw with a new logo from this operation's completion.
        ''' </summary>
        Private UpdateInstanceLogoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertPreviewImage is separate from both preview image reads above.
        ''' </summary>
        Private InsertPreviewImageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJPCompleted, GetStatusJPCancelled, GetStatusJPEmails and GetStatusJPUsers each
        ''' complete separately. A status panel must wait for each part it draws.
        ''' </summary>
        Private GetStatusJPCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of the completed-jobs status query above.
        ''' </summary>
        Private GetStatusJPCancelledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJPEmails keeps its own callback.
        ''' </summary>
        Private GetStatusJPEmailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJPUsers completes separately from the other status queries.
        ''' </summary>
        Private GetStatusJPUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStatusJobPanelData is a different operation from the GetStatusJP group, with its own
        ''' callback.
        ''' </summary>
        Private GetStatusJobPanelDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSitePersonnelLevels and DeleteSitePersonnelLevels complete independently.
        ''' </summary>
        Private GetSitePersonnelLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start a levels refresh from this operation's completion.
        ''' </summary>
        Private DeleteSitePersonnelLevelsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteSkills is separate from DeleteSiteSkill and from the personnel skill operations
        ''' above.
        ''' </summary>
        Private GetSiteSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSiteTimeClockItem completes independently of the time clock entry operations
        ''' above.
        ''' </summary>
        Private DeleteSiteTimeClockItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteSiteSkill has its own callback, separate from DeletePersonnelSkills.
        ''' </summary>
        Private DeleteSiteSkillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteTimeclock and GetSiteTimeClockItemsByStaffID are separate queries; note the
        ''' different capitalization of TimeClock in the two names.
        ''' </summary>
        Private GetSiteTimeclockOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of GetSiteTimeclock above.
        ''' </summary>
        Private GetSiteTimeClockItemsByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSitePersonnel is distinct from Get_PersonnelForSite further down.
        ''' </summary>
        Private GetSitePersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetStaffScheduleByStaffID and GetMySchedule are separate queries with separate
        ''' callbacks.
        ''' </summary>
        Private GetStaffScheduleByStaffIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMySchedule does not wait for a pending schedule day update.
        ''' </summary>
        Private GetMyScheduleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateStaffScheduleDay and DeleteStaffScheduleDay complete independently. Chain them
        ''' through completed events when both touch the same day.
        ''' </summary>
        Private UpdateStaffScheduleDayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through DeleteStaffScheduleDayCompleted.
        ''' </summary>
        Private DeleteStaffScheduleDayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCurrentStaffStatus is distinct from GetCurrentStaffStatusInfo above.
        ''' </summary>
        Private GetCurrentStaffStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RecordLoginAttempt, ClearLoginAttempts and GetLoginAttempts complete independently. If a
        ''' clear and a read are started together, the read may finish before the clear does.
        ''' </summary>
        Private RecordLoginAttemptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ClearLoginAttempts does not wait for a pending RecordLoginAttempt. A record started just
        ''' before a clear may still finish after it.
        ''' </summary>
        Private ClearLoginAttemptsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetLockOutLimit and GetLockOutDuration are separate queries; a caller needing both must
        ''' wait for two completions.
        ''' </summary>
        Private GetLockOutLimitOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the lockout limit query above.
        ''' </summary>
        Private GetLockOutDurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetLoginAttempts completes on its own. Its count reflects only what the service had
        ''' stored when it served the request.
        ''' </summary>
        Private GetLoginAttemptsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SHA1_Encrypt keeps its own callback. Several calls started together return through
        ''' separate completions in any order.
        ''' </summary>
        Private SHA1_EncryptOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The Get…ForeColor and Get…BackColor operations from here down come in pairs, each with
        ''' its own callback. A style built from both halves must wait for two events.
        ''' </summary>
        Private GetStandardForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The back color completes independently of the standard fore color above.
        ''' </summary>
        Private GetStandardBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectedForeColor pairs with GetProjectedBackColor below, but the two have separate
        ''' callbacks.
        ''' </summary>
        Private GetProjectedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes separately from the projected fore color.
        ''' </summary>
        Private GetProjectedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetEstimatedForeColor has its own callback.
        ''' </summary>
        Private GetEstimatedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The estimated back color arrives independently of the fore color above.
        ''' </summary>
        Private GetEstimatedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRushForeColor and GetRushBackColor are separate operations.
        ''' </summary>
        Private GetRushForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion says nothing about the rush fore color query.
        ''' </summary>
        Private GetRushBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPriorityForeColor keeps its own callback.
        ''' </summary>
        Private GetPriorityForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Completes independently of the priority fore color above.
        ''' </summary>
        Private GetPriorityBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The spelling Mulit in this name is kept as is; the field and event names must match for
        ''' the pairing convention.
        ''' </summary>
        Private GetMulitSiteForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The MulitSite back color completes separately from its fore color.
        ''' </summary>
        Private GetMulitSiteBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVendedForeColor has its own callback.
        ''' </summary>
        Private GetVendedForeColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last color query here. Its completion does not mean the other color queries
        ''' have finished.
        ''' </summary>
        Private GetVendedBackColorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllowedFileExtension and GetMaxFileSize are separate checks. An upload screen that
        ''' needs both must wait for both events.
        ''' </summary>
        Private GetAllowedFileExtensionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMaxFileSize is distinct from GetMaxRequestLength and GetFileSize further down.
        ''' </summary>
        Private GetMaxFileSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' RecordJobFileAttachment and DeleteJobFileAttachment complete independently of each other
        ''' and of the project attachment operations.
        ''' </summary>
        Private RecordJobFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is separate from DeleteAttachedFile below, which is a different
        ''' operation.
        ''' </summary>
        Private DeleteJobFileAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAttachedFile is separate from RetrieveChuckAttachedFile further down.
        ''' </summary>
        Private GetAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteTempFiles keeps its own callback.
        ''' </summary>
        Private DeleteTempFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteAttachedFile completes independently of DeleteJobFileAttachment above.
        ''' </summary>
        Private DeleteAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' QueuePasswordReset is separate from SetPassword further down, with its own callback.
        ''' </summary>
        Private QueuePasswordResetOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DuplicateSite completes independently of the AllowDuplication checks above.
        ''' </summary>
        Private DuplicateSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetMaxRequestLength, AppendChunkToClientFile, GetFileSize and RetrieveChuckAttachedFile
        ''' each complete on their own callback. Separate async AppendChunkToClientFile calls can
        ''' finish in any order. Waiting for AppendChunkToClientFileCompleted before sending the
        ''' next chunk keeps the sends in sequence.
        ''' </summary>
        Private GetMaxRequestLengthOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AppendChunkToClientFile's callback is shared by every call of this operation, so each
        ''' in-flight chunk completes through the same event and the handler must tell chunks apart
        ''' by their arguments or state.
        ''' </summary>
        Private AppendChunkToClientFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFileSize completes independently of the chunk appends. Read the size only after the
        ''' last append's completion.
        ''' </summary>
        Private GetFileSizeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The spelling Chuck in this name is kept as is. Its callback is separate from
        ''' GetAttachedFile.
        ''' </summary>
        Private RetrieveChuckAttachedFileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJSDLayout is separate from GetJSDFormattedColumns and GetJSDTabs.
        ''' </summary>
        Private GetJSDLayoutOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPopupSelections, plural, is distinct from GetPopupSelection and
        ''' GetPopupSelectionSource below.
        ''' </summary>
        Private GetPopupSelectionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPopupConfigurationList and GetPopupConfiguration are separate queries.
        ''' </summary>
        Private GetPopupConfigurationListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeletePopupSearchonItem and AddPopupSearchonItem complete independently. Chain them when
        ''' replacing an item.
        ''' </summary>
        Private DeletePopupSearchonItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeletePopupDisplayField has its own callback, separate from the search-on item delete.
        ''' </summary>
        Private DeletePopupDisplayFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddPopupSearchonItem does not wait for a pending delete of the same item.
        ''' </summary>
        Private AddPopupSearchonItemOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddPopupDisplayField completes independently of the other popup writes.
        ''' </summary>
        Private AddPopupDisplayFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read the popup configuration from a write's completion if it must include that write.
        ''' </summary>
        Private GetPopupConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPopupSelection, singular, completes separately from GetPopupSelections.
        ''' </summary>
        Private GetPopupSelectionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPopupSelectionSource has its own callback.
        ''' </summary>
        Private GetPopupSelectionSourceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsProcessingTimeValid is separate from LogProcessingTime further down.
        ''' </summary>
        Private IsProcessingTimeValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is a separate operation from AddBannerConfiguration, with its own callback.
        ''' </summary>
        Private AddBannerConfiguration1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicketHeaders is distinct from GetSiteJobHeadersByJobtype above.
        ''' </summary>
        Private GetJobTicketHeadersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is a separate operation from GetFirmPortalConfiguration, with its own callback.
        ''' </summary>
        Private GetFirmPortalConfiguration1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateMenuConfiguration and UpdateMenuConfiguration1 (next) each keep their own
        ''' callback.
        ''' </summary>
        Private UpdateMenuConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateMenuConfiguration1 completes independently of UpdateMenuConfiguration and of the
        ''' menu item update and delete further down.
        ''' </summary>
        Private UpdateMenuConfiguration1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectCodes keeps its own callback.
        ''' </summary>
        Private GetSiteProjectCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectTemplate and CreateProjectTemplate are separate. A template read started
        ''' during a create may not include it.
        ''' </summary>
        Private GetSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start follow-up template edits from CreateProjectTemplateCompleted.
        ''' </summary>
        Private CreateProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectUnusedFields is distinct from the Filter variant above.
        ''' </summary>
        Private GetSiteProjectUnusedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectCategoryInfo has its own callback.
        ''' </summary>
        Private GetSiteProjectCategoryInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteProjectTemplateField completes independently of the template field delete below.
        ''' </summary>
        Private GetSiteProjectTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The DeleteSiteProjectTemplate operations for field, option, category and the whole
        ''' template each hold a callback. Deleting parts and then the template should be chained.
        ''' </summary>
        Private DeleteSiteProjectTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The option delete completes separately from the field delete.
        ''' </summary>
        Private DeleteSiteProjectTemplateOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The category delete has its own completion.
        ''' </summary>
        Private DeleteSiteProjectTemplateCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deleting the whole template does not wait for pending deletes of its parts.
        ''' </summary>
        Private DeleteSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DuplicateSiteProjectTemplate is separate from DuplicateJobTemplate further down.
        ''' </summary>
        Private DuplicateSiteProjectTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteJobCategoryOption completes independently of GetJobCategoryOptions above.
        ''' </summary>
        Private DeleteJobCategoryOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobUnusedFields is distinct from GetJobUnusedFieldsFilter.
        ''' </summary>
        Private GetJobUnusedFieldsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTemplateField has its own callback, separate from DeleteJobTemplateField.
        ''' </summary>
        Private GetJobTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCategoryOptions is distinct from GetJobCategoryOptions.
        ''' </summary>
        Private GetCategoryOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProjectTasks is separate from both task inserts and from DeleteSiteProjectTask.
        ''' </summary>
        Private GetProjectTasksOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' InsertSiteProjectTask completes independently of InsertProjectTask above.
        ''' </summary>
        Private InsertSiteProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Refresh a task list from DeleteSiteProjectTaskCompleted.
        ''' </summary>
        Private DeleteSiteProjectTaskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProxiesForUser is separate from the proxy insert and delete above.
        ''' </summary>
        Private GetProxiesForUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetUserTimeZone has its own callback. Time zone adjustments started before it completes
        ''' may use the earlier setting.
        ''' </summary>
        Private SetUserTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddResourceToJob, AddStaffMemberToJob, AddStepToJob, AddVendorToJob and AddChargeToJob
        ''' each complete separately. Several additions to one job may be applied in any order.
        ''' </summary>
        Private AddResourceToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddStaffMemberToJob does not wait for a pending resource addition.
        ''' </summary>
        Private AddStaffMemberToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddStepToJob completes independently of CloneStepOnJob below.
        ''' </summary>
        Private AddStepToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllowSpoilage keeps its own callback.
        ''' </summary>
        Private GetAllowSpoilageOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddVendorToJob and CloneVendorOnJob use separate callbacks.
        ''' </summary>
        Private AddVendorToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cloning a vendor that is still being added should start from AddVendorToJobCompleted.
        ''' </summary>
        Private CloneVendorOnJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CloneStepOnJob and CloneStepOnProject are distinct operations.
        ''' </summary>
        Private CloneStepOnJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the job step clone above.
        ''' </summary>
        Private CloneStepOnProjectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddChargeToJob completes separately from GetJobTicketCharges.
        ''' </summary>
        Private AddChargeToJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSettingsForSite is distinct from GetSymphonySetting and the user setting queries.
        ''' </summary>
        Private GetSettingsForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJSDTabs has its own callback.
        ''' </summary>
        Private GetJSDTabsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delete_Clients is separate from Update_Clients further down. A delete and update of the
        ''' same client started together can land in either order.
        ''' </summary>
        Private Delete_ClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Matters and Delete_Matters complete independently.
        ''' </summary>
        Private Update_MattersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through Delete_MattersCompleted.
        ''' </summary>
        Private Delete_MattersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_CostCodes and Delete_CostCodes are distinct from the customer cost code
        ''' operations above.
        ''' </summary>
        Private Update_CostCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The cost code delete completes separately from the update.
        ''' </summary>
        Private Delete_CostCodesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SetPassword completes independently of QueuePasswordReset and of the login attempt
        ''' operations.
        ''' </summary>
        Private SetPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateUserProfile has its own callback, separate from GetAllowProfileEdit.
        ''' </summary>
        Private UpdateUserProfileOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_MenuItems and Delete_MenuItems complete independently of the menu configuration
        ''' updates.
        ''' </summary>
        Private Update_MenuItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Refresh menu items from this operation's completion.
        ''' </summary>
        Private Delete_MenuItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Equipment and Delete_Equipment use separate callbacks.
        ''' </summary>
        Private Update_EquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the equipment update above.
        ''' </summary>
        Private Delete_EquipmentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Personnel and Delete_Personnel complete independently. Chain them if both touch
        ''' the same record.
        ''' </summary>
        Private Update_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delete_Personnel has its own callback.
        ''' </summary>
        Private Delete_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Customer and Delete_Customer complete separately.
        ''' </summary>
        Private Update_CustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The customer delete does not wait for a pending customer update.
        ''' </summary>
        Private Delete_CustomerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Vendor and Delete_Vendor are distinct from the vendor contact operations above.
        ''' </summary>
        Private Update_VendorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is reported only through Delete_VendorCompleted.
        ''' </summary>
        Private Delete_VendorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Shipper and Delete_Shipper are distinct from the shipper contact operations
        ''' above.
        ''' </summary>
        Private Update_ShipperOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The shipper delete completes independently of the update.
        ''' </summary>
        Private Delete_ShipperOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Customer_Contact pairs loosely with Delete_Contact below, but the two have
        ''' separate callbacks and separate names.
        ''' </summary>
        Private Update_Customer_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delete_Contact completes independently of both vendor and customer contact updates.
        ''' </summary>
        Private Delete_ContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_SALESREP and Delete_SALESREP complete separately of each other and of
        ''' GetSalesPersonByRow.
        ''' </summary>
        Private Update_SALESREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is separate from Get_SALESREPS further down.
        ''' </summary>
        Private Delete_SALESREPOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetOperatingHours keeps its own callback.
        ''' </summary>
        Private GetOperatingHoursOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobSchedules is separate from ScheduleJob and ScheduleJobStep below. A schedule read
        ''' may not reflect a pending schedule change.
        ''' </summary>
        Private GetJobSchedulesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobRunRate has its own callback.
        ''' </summary>
        Private GetJobRunRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoginAutomatically completes independently of the LogInByStaffIDAuto operation above.
        ''' </summary>
        Private LoginAutomaticallyOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScheduleJob and ScheduleJobStep are separate operations. Step scheduling that depends on
        ''' the job schedule should start from ScheduleJobCompleted.
        ''' </summary>
        Private ScheduleJobOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ScheduleJobStep completes independently of ReleaseScheduleJobStep below.
        ''' </summary>
        Private ScheduleJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Releasing a step that is still being scheduled should be chained to
        ''' ScheduleJobStepCompleted.
        ''' </summary>
        Private ReleaseScheduleJobStepOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_SITE keeps its own callback.
        ''' </summary>
        Private Update_SITEOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Clear_WhoseOn and Update_WhoseOn complete independently. An update started just after a
        ''' clear may finish before it.
        ''' </summary>
        Private Clear_WhoseOnOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start Update_WhoseOn from Clear_WhoseOnCompleted if the clear must come first.
        ''' </summary>
        Private Update_WhoseOnOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddDistributionContact has its own callback.
        ''' </summary>
        Private AddDistributionContactOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddRecordGetID and addRecordGetRGUID are distinct operations; note the lowercase first
        ''' letter of the second name.
        ''' </summary>
        Private AddRecordGetIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase name is kept as is so that it matches its event,
        ''' addRecordGetRGUIDCompleted.
        ''' </summary>
        Private addRecordGetRGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTables completes independently of the Script operations above.
        ''' </summary>
        Private GetTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFileAgent keeps its own callback.
        ''' </summary>
        Private GetFileAgentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteShifts, GetShiftByID and Update_Shift each complete separately.
        ''' </summary>
        Private GetSiteShiftsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetShiftByID does not wait for a pending Update_Shift.
        ''' </summary>
        Private GetShiftByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Read a shift back from Update_ShiftCompleted if the read must include the change.
        ''' </summary>
        Private Update_ShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_PTOAdd and Personnel_PTOremove use separate callbacks; note the lowercase r in
        ''' the second name.
        ''' </summary>
        Private Personnel_PTOAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the PTO add above.
        ''' </summary>
        Private Personnel_PTOremoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_Offline_Times, Personnel_Shift and Personnel_Site_Offline_Times are separate
        ''' queries.
        ''' </summary>
        Private Personnel_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_Shift completes separately from the offline-times queries.
        ''' </summary>
        Private Personnel_ShiftOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The site-wide offline-times query has its own callback.
        ''' </summary>
        Private Personnel_Site_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Resource_OfflineAdd and Resource_OfflineRemove complete independently.
        ''' </summary>
        Private Resource_OfflineAddOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Chain this to Resource_OfflineAddCompleted when removing an entry that is still being
        ''' added.
        ''' </summary>
        Private Resource_OfflineRemoveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Resource_Offline_Times and Resource_Site_Offline_Times are separate queries.
        ''' </summary>
        Private Resource_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion says nothing about the resource offline-times query above.
        ''' </summary>
        Private Resource_Site_Offline_TimesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UploadHelp is separate from Update_Help and Delete_Help further down.
        ''' </summary>
        Private UploadHelpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetClientSLA keeps its own callback.
        ''' </summary>
        Private GetClientSLAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsClientProjectionEnabled completes independently of the other enabled-checks.
        ''' </summary>
        Private IsClientProjectionEnabledOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delete_Requestors and Update_Requestors complete independently of each other and of
        ''' GetRequestor.
        ''' </summary>
        Private Delete_RequestorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' A requestor read started during this update may return the earlier values.
        ''' </summary>
        Private Update_RequestorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRequestor has its own callback.
        ''' </summary>
        Private GetRequestorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Help and Delete_Help use separate callbacks.
        ''' </summary>
        Private Update_HelpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of UploadHelp above.
        ''' </summary>
        Private Delete_HelpOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAppFileList and GetAppVersion are separate queries.
        ''' </summary>
        Private GetAppFileListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAppVersion completes independently of the file list query.
        ''' </summary>
        Private GetAppVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DuplicateJobTemplate is separate from the job template deletes below.
        ''' </summary>
        Private DuplicateJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' DeleteJobTemplate, DeleteJobTemplateField, DeleteJobTemplatelabel and
        ''' DeleteJobTemplateCategory each keep a callback; deletes of a template and its parts can
        ''' finish in any order.
        ''' </summary>
        Private DeleteJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The template field delete completes independently of the template delete.
        ''' </summary>
        Private DeleteJobTemplateFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The lowercase l in label is kept as is so that the field matches its event.
        ''' </summary>
        Private DeleteJobTemplatelabelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The category delete has its own completion.
        ''' </summary>
        Private DeleteJobTemplateCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetFirmUserAutoFillData is distinct from GetFirmUserAutoFill and its Columns variant.
        ''' </summary>
        Private GetFirmUserAutoFillDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsUserValidForSite and IsUserValid are separate checks with separate callbacks.
        ''' </summary>
        Private IsUserValidForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the per-site check above.
        ''' </summary>
        Private IsUserValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ExecuteValidationRule keeps its own callback.
        ''' </summary>
        Private ExecuteValidationRuleOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ReturnValue has its own callback, separate from the ExecuteScalar operations below.
        ''' </summary>
        Private ReturnValueOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ExecuteScalar and ExecuteScalarInTran are separate operations. Their completions arrive
        ''' on separate callbacks and separate events.
        ''' </summary>
        Private ExecuteScalarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ExecuteScalarInTran completes on its own. Calls that must run in a fixed order should be
        ''' chained through completed events.
        ''' </summary>
        Private ExecuteScalarInTranOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCostCodesForSite and GetCostCodeInfoForSite are separate queries.
        ''' </summary>
        Private GetCostCodesForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the cost codes list above.
        ''' </summary>
        Private GetCostCodeInfoForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetEvents is separate from LogEvent further down. A read started alongside a log call
        ''' may miss the new event.
        ''' </summary>
        Private GetEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetLastError keeps its own callback, so its result is independent of whichever other
        ''' call finished most recently.
        ''' </summary>
        Private GetLastErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsValidJobTicket completes independently of GetJobTicket below.
        ''' </summary>
        Private IsValidJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetJobTicket and GetJobTicketArchive are separate queries.
        ''' </summary>
        Private GetJobTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The archive query has its own completion.
        ''' </summary>
        Private GetJobTicketArchiveOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_All_Metered_Resources and Get_All_NonMetered_Resources are separate queries.
        ''' </summary>
        Private Get_All_Metered_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the metered query above.
        ''' </summary>
        Private Get_All_NonMetered_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetResourceByName and GetResourceByGUID complete separately.
        ''' </summary>
        Private GetResourceByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GUID lookup keeps its own callback.
        ''' </summary>
        Private GetResourceByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonByRow and GetPersonnelByID are distinct operations.
        ''' </summary>
        Private GetPersonByRowOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of GetPersonByRow above.
        ''' </summary>
        Private GetPersonnelByIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetProductionResources has its own callback.
        ''' </summary>
        Private GetProductionResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Equipment_Configuration is separate from Get_Equipment_Resources_For_JobType.
        ''' </summary>
        Private Get_Equipment_ConfigurationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The job-type equipment query completes independently.
        ''' </summary>
        Private Get_Equipment_Resources_For_JobTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Personnel_Resources and Get_Personnel_Resources_For_JobType are separate queries.
        ''' </summary>
        Private Get_Personnel_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion says nothing about the personnel resources query above.
        ''' </summary>
        Private Get_Personnel_Resources_For_JobTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Personnel_Available and Resource_Available are separate checks. An availability result
        ''' may be out of date by the time its event is handled.
        ''' </summary>
        Private Personnel_AvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Resource_Available completes independently of Personnel_Available.
        ''' </summary>
        Private Resource_AvailableOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Material_Resources keeps its own callback.
        ''' </summary>
        Private Get_Material_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Personnel and Get_PersonnelForSite are distinct operations.
        ''' </summary>
        Private Get_PersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of Get_Personnel above.
        ''' </summary>
        Private Get_PersonnelForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelBySearchForSite is distinct from GetPersonnelBySearch above.
        ''' </summary>
        Private GetPersonnelBySearchForSiteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetPersonnelConfigurationData has its own callback.
        ''' </summary>
        Private GetPersonnelConfigurationDataOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_TimeclockPersonnel completes independently of the time clock entry queries.
        ''' </summary>
        Private Get_TimeclockPersonnelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTCITypeForGuid keeps its own callback.
        ''' </summary>
        Private GetTCITypeForGuidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetTimeclockEntryByRowID is separate from GetTimeClockEntriesByStaffID.
        ''' </summary>
        Private GetTimeclockEntryByRowIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_SALESREPS completes independently of the SALESREP update and delete.
        ''' </summary>
        Private Get_SALESREPSOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Get_Job_Resources is distinct from Get_Project_Resources.
        ''' </summary>
        Private Get_Job_ResourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetRoles and GetRoleInfo are separate queries.
        ''' </summary>
        Private GetRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of GetRoles above.
        ''' </summary>
        Private GetRoleInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteClients and GetSiteClientsByName complete separately.
        ''' </summary>
        Private GetSiteClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The by-name query keeps its own callback, so overlapping name searches each report on
        ''' their own.
        ''' </summary>
        Private GetSiteClientsByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllSiteClients is distinct from GetSiteClients.
        ''' </summary>
        Private GetAllSiteClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllSiteCustomersByName and GetAllSiteCustomers complete independently.
        ''' </summary>
        Private GetAllSiteCustomersByNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion says nothing about the by-name customer query.
        ''' </summary>
        Private GetAllSiteCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetCustomerInfo has its own callback, separate from Update_Customer.
        ''' </summary>
        Private GetCustomerInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllSiteVendors and GetAllSiteShippers are separate queries.
        ''' </summary>
        Private GetAllSiteVendorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The shipper list completes independently of the vendor list.
        ''' </summary>
        Private GetAllSiteShippersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobTemplate is separate from CreateJobTemplate below. A template read started
        ''' during a create may not include it.
        ''' </summary>
        Private GetSiteJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobTypes and GetMeteredJobTypes complete independently.
        ''' </summary>
        Private GetSiteJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the site job types query above.
        ''' </summary>
        Private GetMeteredJobTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobCategories, GetSiteJobCategory and GetSiteJobCategoryByGUID are three separate
        ''' queries.
        ''' </summary>
        Private GetSiteJobCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Start template edits from CreateJobTemplateCompleted.
        ''' </summary>
        Private CreateJobTemplateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteJobCategory, singular, completes separately from the plural query.
        ''' </summary>
        Private GetSiteJobCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The GUID lookup keeps its own callback.
        ''' </summary>
        Private GetSiteJobCategoryByGUIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteOpenPT, GetSiteOpenJT and GetSiteBillableJT are separate from the by-StaffID and
        ''' by-Status variants above.
        ''' </summary>
        Private GetSiteOpenPTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the PT query above.
        ''' </summary>
        Private GetSiteOpenJTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteBillableJT has its own callback.
        ''' </summary>
        Private GetSiteBillableJTOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetActiveSites and GetSites are separate queries.
        ''' </summary>
        Private GetActiveSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSites completes independently of GetActiveSites.
        ''' </summary>
        Private GetSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetSiteInfo keeps its own callback, separate from Update_SITE.
        ''' </summary>
        Private GetSiteInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserAccessList has its own callback.
        ''' </summary>
        Private GetUserAccessListOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetAllUsers, GetUserWeight and GetUsersInfo complete separately.
        ''' </summary>
        Private GetAllUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of GetAllUsers.
        ''' </summary>
        Private GetUserWeightOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUsersInfo keeps its own callback.
        ''' </summary>
        Private GetUsersInfoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetUserSites and GetSitesForUser are distinct operations.
        ''' </summary>
        Private GetUserSitesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion says nothing about GetUserSites above.
        ''' </summary>
        Private GetSitesForUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsClientValid and IsMatterValid are separate checks.
        ''' </summary>
        Private IsClientValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of the client check above.
        ''' </summary>
        Private IsMatterValidOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogEvent and LogProcessingTime complete independently. Log calls started together may be
        ''' stored in either order.
        ''' </summary>
        Private LogEventOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LogProcessingTime is separate from IsProcessingTimeValid.
        ''' </summary>
        Private LogProcessingTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' VerifyUser keeps its own callback, separate from IsUserValid.
        ''' </summary>
        Private VerifyUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' PS_GetCustomers and PS_GetContacts are separate queries.
        ''' </summary>
        Private PS_GetCustomersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its completion is independent of PS_GetCustomers.
        ''' </summary>
        Private PS_GetContactsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Update_Clients completes independently of Delete_Clients above.
        ''' </summary>
        Private Update_ClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AdjustToClientTimeZone and AdjustToServerTimeZone complete independently. A value
        ''' converted one way and then back takes two round trips, and the second call should start
        ''' only after the first one's completed event.
        ''' </summary>
        Private AdjustToClientTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AdjustToServerTimeZone keeps its own callback, separate from AdjustToClientTimeZone
        ''' above.
        ''' </summary>
        Private AdjustToServerTimeZoneOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field is not one of the per-operation callbacks. As an uninitialized VB Boolean
        ''' field, it starts as False.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Callers subscribe with AddHandler, or with a Handles clause on a WithEvents variable of
        ''' this class. A RaiseEvent with no subscribers does nothing.
        ''' </summary>
        Public Event GetStatusJPMyJobsCompleted As GetStatusJPMyJobsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attached to one event run one after another, in the order they were added, on
        ''' the thread that raises the event.
        ''' </summary>
        Public Event GetStatusJPMyProjectsCompleted As GetStatusJPMyProjectsCompletedEventHandler
        
        ''' <summary>
        ''' Adding the same handler twice makes it run twice for each raise. It has to be removed
        ''' the same number of times to detach fully.
        ''' </summary>
        Public Event GetJobUnusedFieldsFilterCompleted As GetJobUnusedFieldsFilterCompletedEventHandler
        
        ''' <summary>
        ''' The event holds a reference to each subscriber, so a form that subscribed stays
        ''' reachable as long as this proxy does unless the handler is removed.
        ''' </summary>
        Public Event GetSiteProjectUnusedFieldsFilterCompleted As GetSiteProjectUnusedFieldsFilterCompletedEventHandler
        
        ''' <summary>
        ''' GetPreviewImageByIDCompleted and GetPreviewImageCompleted are separate events. A handler
        ''' on one is not called for the other.
        ''' </summary>
        Public Event GetPreviewImageByIDCompleted As GetPreviewImageByIDCompletedEventHandler
        
        ''' <summary>
        ''' The event's type is a delegate, so a subscriber's method must match that delegate's
        ''' signature.
        ''' </summary>
        Public Event GetPreviewImageCompleted As GetPreviewImageCompletedEventHandler
        
        ''' <summary>
        ''' GetUserSettingCompleted and UpdateUserSettingCompleted are separate events.
        ''' Read-after-write code should start the read from the update's handler.
        ''' </summary>
        Public Event GetUserSettingCompleted As GetUserSettingCompletedEventHandler
        
        ''' <summary>
        ''' Subscribe before starting UpdateUserSetting; a handler added after the raise does not
        ''' see it.
        ''' </summary>
        Public Event UpdateUserSettingCompleted As UpdateUserSettingCompletedEventHandler
        
        ''' <summary>
        ''' A handler that throws stops the handlers after it for that raise, and the exception
        ''' reaches the code that raised the event.
        ''' </summary>
        Public Event GetUserRelationsCompleted As GetUserRelationsCompletedEventHandler
        
        ''' <summary>
        ''' DeleteUserProxyCompleted and InsertUserProxyCompleted are separate events. Chain an
        ''' insert from this handler when a delete must come first.
        ''' </summary>
        Public Event DeleteUserProxyCompleted As DeleteUserProxyCompletedEventHandler
        
        ''' <summary>
        ''' Fires separately from DeleteUserProxyCompleted.
        ''' </summary>
        Public Event InsertUserProxyCompleted As InsertUserProxyCompletedEventHandler
        
        ''' <summary>
        ''' Removing a handler that was never added does nothing.
        ''' </summary>
        Public Event GetUserActivityCompleted As GetUserActivityCompletedEventHandler
        
        ''' <summary>
        ''' GetUserRequestViewersCompleted and GetUserRequestSubscriptionsCompleted are raised
        ''' independently.
        ''' </summary>
        Public Event GetUserRequestViewersCompleted As GetUserRequestViewersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the viewers event above.
        ''' </summary>
        Public Event GetUserRequestSubscriptionsCompleted As GetUserRequestSubscriptionsCompletedEventHandler
        
        ''' <summary>
        ''' Overlapping SearchTeamBuilder calls each raise this event. A handler showing results may
        ''' need to ignore an older search that finishes after a newer one.
        ''' </summary>
        Public Event SearchTeamBuilderCompleted As SearchTeamBuilderCompletedEventHandler
        
        ''' <summary>
        ''' Separate from UpdateFirmUserDockCompleted. Both must have fired before the dock state
        ''' reflects both updates.
        ''' </summary>
        Public Event UpdateFirmUserDockVisibilityCompleted As UpdateFirmUserDockVisibilityCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are not told about the visibility update.
        ''' </summary>
        Public Event UpdateFirmUserDockCompleted As UpdateFirmUserDockCompletedEventHandler
        
        ''' <summary>
        ''' UpdateFirmUserSearchCompleted and UpdateFirmUserResultsCompleted are raised
        ''' independently.
        ''' </summary>
        Public Event UpdateFirmUserSearchCompleted As UpdateFirmUserSearchCompletedEventHandler
        
        ''' <summary>
        ''' Fires separately from the search update event.
        ''' </summary>
        Public Event UpdateFirmUserResultsCompleted As UpdateFirmUserResultsCompletedEventHandler
        
        ''' <summary>
        ''' Insert and delete field events are separate. A delete-then-insert sequence should start
        ''' the insert from the delete's handler.
        ''' </summary>
        Public Event InsertFirmUserSearchFieldsCompleted As InsertFirmUserSearchFieldsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the search fields insert event.
        ''' </summary>
        Public Event InsertFirmUserResultsFieldsCompleted As InsertFirmUserResultsFieldsCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the search fields delete only.
        ''' </summary>
        Public Event DeleteFirmUserSearchFieldsCompleted As DeleteFirmUserSearchFieldsCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the results fields delete only.
        ''' </summary>
        Public Event DeleteFirmUserResultsFieldsCompleted As DeleteFirmUserResultsFieldsCompletedEventHandler
        
        ''' <summary>
        ''' DeleteUserSettingsCompleted is separate from UpdateUserSettingCompleted and
        ''' GetUserSettingCompleted.
        ''' </summary>
        Public Event DeleteUserSettingsCompleted As DeleteUserSettingsCompletedEventHandler
        
        ''' <summary>
        ''' This event is separate from AddBannerConfiguration1Completed. A handler for one is not
        ''' called when the other operation finishes.
        ''' </summary>
        Public Event AddBannerConfigurationCompleted As AddBannerConfigurationCompletedEventHandler
        
        ''' <summary>
        ''' GetFirmPortalConfigurationCompleted is separate from
        ''' GetFirmPortalConfiguration1Completed further down. Attach to the event that matches the
        ''' call you start.
        ''' </summary>
        Public Event GetFirmPortalConfigurationCompleted As GetFirmPortalConfigurationCompletedEventHandler
        
        ''' <summary>
        ''' GetFirmPortalBannerCompleted is separate from both AddBannerConfiguration events.
        ''' </summary>
        Public Event GetFirmPortalBannerCompleted As GetFirmPortalBannerCompletedEventHandler
        
        ''' <summary>
        ''' The range summary events from here to GetSummaryOnTimeForRangeCompleted are raised
        ''' independently. A report needing all four must track which have fired.
        ''' </summary>
        Public Event GetSummaryClosedJobsForRangeCompleted As GetSummaryClosedJobsForRangeCompletedEventHandler
        
        ''' <summary>
        ''' Fires independently of the closed-jobs range event.
        ''' </summary>
        Public Event GetSummaryCompletedForRangeCompleted As GetSummaryCompletedForRangeCompletedEventHandler
        
        ''' <summary>
        ''' Raised separately from the other range summaries.
        ''' </summary>
        Public Event GetSummaryRequestedForRangeCompleted As GetSummaryRequestedForRangeCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are not told when the other range summaries finish.
        ''' </summary>
        Public Event GetSummaryOnTimeForRangeCompleted As GetSummaryOnTimeForRangeCompletedEventHandler
        
        ''' <summary>
        ''' GetCurrentStaffStatusInfoCompleted and GetCurrentStaffStatusCompleted are different
        ''' events.
        ''' </summary>
        Public Event GetCurrentStaffStatusInfoCompleted As GetCurrentStaffStatusInfoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from LogActivityByStaffIDCompleted.
        ''' </summary>
        Public Event GetCurrentActivityCompleted As GetCurrentActivityCompletedEventHandler
        
        ''' <summary>
        ''' LogTCIByStaffIDCompleted and LogActivityByStaffIDCompleted are raised independently.
        ''' </summary>
        Public Event LogTCIByStaffIDCompleted As LogTCIByStaffIDCompletedEventHandler
        
        ''' <summary>
        ''' Chain later log calls from this handler if their order matters.
        ''' </summary>
        Public Event LogActivityByStaffIDCompleted As LogActivityByStaffIDCompletedEventHandler
        
        ''' <summary>
        ''' Start a dependent logout from this handler if it must follow the login.
        ''' </summary>
        Public Event LogInByStaffIDAutoCompleted As LogInByStaffIDAutoCompletedEventHandler
        
        ''' <summary>
        ''' Fires separately from the auto login event.
        ''' </summary>
        Public Event LogOutByStaffIDAutoCompleted As LogOutByStaffIDAutoCompletedEventHandler
        
        ''' <summary>
        ''' GetPersonnelMatchesCompleted and GetStaffAvailabilityCompleted are separate events.
        ''' </summary>
        Public Event GetPersonnelMatchesCompleted As GetPersonnelMatchesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the personnel match event.
        ''' </summary>
        Public Event GetStaffAvailabilityCompleted As GetStaffAvailabilityCompletedEventHandler
        
        ''' <summary>
        ''' AppendPersonnelSkillsCompleted and DeletePersonnelSkillsCompleted are separate events.
        ''' </summary>
        Public Event AppendPersonnelSkillsCompleted As AppendPersonnelSkillsCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the delete only, not for the append.
        ''' </summary>
        Public Event DeletePersonnelSkillsCompleted As DeletePersonnelSkillsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteSiteHolidaysCompleted.
        ''' </summary>
        Public Event GetSiteHolidaysCompleted As GetSiteHolidaysCompletedEventHandler
        
        ''' <summary>
        ''' Refresh a holiday list from this handler rather than from the call site.
        ''' </summary>
        Public Event DeleteSiteHolidaysCompleted As DeleteSiteHolidaysCompletedEventHandler
        
        ''' <summary>
        ''' GetFirmPortalResultsCompleted and GetFirmPortalResults1Completed (next) fire for
        ''' different operations. Attach to the one that matches the call you start.
        ''' </summary>
        Public Event GetFirmPortalResultsCompleted As GetFirmPortalResultsCompletedEventHandler
        
        ''' <summary>
        ''' This event fires only for GetFirmPortalResults1, never for GetFirmPortalResults.
        ''' </summary>
        Public Event GetFirmPortalResults1Completed As GetFirmPortalResults1CompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetRoutingPartnersForSiteCompleted further down.
        ''' </summary>
        Public Event GetSiteRoutingPartnersCompleted As GetSiteRoutingPartnersCompletedEventHandler
        
        ''' <summary>
        ''' AppendRoutingPartnerCompleted and DeleteRoutingPartnerCompleted are raised
        ''' independently.
        ''' </summary>
        Public Event AppendRoutingPartnerCompleted As AppendRoutingPartnerCompletedEventHandler
        
        ''' <summary>
        ''' A partner list refresh started from this handler follows the delete.
        ''' </summary>
        Public Event DeleteRoutingPartnerCompleted As DeleteRoutingPartnerCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the floor append and delete events.
        ''' </summary>
        Public Event GetSiteFloorsCompleted As GetSiteFloorsCompletedEventHandler
        
        ''' <summary>
        ''' The enabled-check events are separate. A form using several must wait for each.
        ''' </summary>
        Public Event IsTimeClockEnabledCompleted As IsTimeClockEnabledCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of IsTimeClockEnabledCompleted.
        ''' </summary>
        Public Event IncludeFeedbackLinkCompleted As IncludeFeedbackLinkCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the object lock events further down.
        ''' </summary>
        Public Event IsJobLockingEnabledCompleted As IsJobLockingEnabledCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetRouteLimitedMessage.
        ''' </summary>
        Public Event GetRouteLimitedMessageCompleted As GetRouteLimitedMessageCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the time clock append, update and delete events below.
        ''' </summary>
        Public Event GetTimeClockEntriesByStaffIDCompleted As GetTimeClockEntriesByStaffIDCompletedEventHandler
        
        ''' <summary>
        ''' Chain a dependent update from this handler when the entry must exist first.
        ''' </summary>
        Public Event AppendTimeClockEntriesCompleted As AppendTimeClockEntriesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the append event above.
        ''' </summary>
        Public Event UpdateTimeClockEntriesCompleted As UpdateTimeClockEntriesCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the delete only.
        ''' </summary>
        Public Event DeleteTimeClockEntriesCompleted As DeleteTimeClockEntriesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPersonnelBySearchForSiteCompleted.
        ''' </summary>
        Public Event GetPersonnelBySearchCompleted As GetPersonnelBySearchCompletedEventHandler
        
        ''' <summary>
        ''' IsAttachmentsEnabledCompleted and IsReservationsEnabledCompleted are separate events.
        ''' </summary>
        Public Event IsAttachmentsEnabledCompleted As IsAttachmentsEnabledCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the attachments check event.
        ''' </summary>
        Public Event IsReservationsEnabledCompleted As IsReservationsEnabledCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetWarningMessageCompleted.
        ''' </summary>
        Public Event WarningsEnabledCompleted As WarningsEnabledCompletedEventHandler
        
        ''' <summary>
        ''' AllowFirmDuplicationCompleted and AllowDuplicationCompleted are different events.
        ''' </summary>
        Public Event AllowFirmDuplicationCompleted As AllowFirmDuplicationCompletedEventHandler
        
        ''' <summary>
        ''' Fires separately from the firm duplication check.
        ''' </summary>
        Public Event AllowDuplicationCompleted As AllowDuplicationCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the append and delete site feedback events.
        ''' </summary>
        Public Event GetSiteFeedbackCompleted As GetSiteFeedbackCompletedEventHandler
        
        ''' <summary>
        ''' Start a feedback list refresh from this handler if the list must include the new entry.
        ''' </summary>
        Public Event AppendSiteFeedbackCompleted As AppendSiteFeedbackCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the delete only.
        ''' </summary>
        Public Event DeleteSiteFeedbackCompleted As DeleteSiteFeedbackCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteRoutingPartnersCompleted above.
        ''' </summary>
        Public Event GetRoutingPartnersForSiteCompleted As GetRoutingPartnersForSiteCompletedEventHandler
        
        ''' <summary>
        ''' GetVouchersForSiteCompleted and GetListOfVouchersCompleted are separate events.
        ''' </summary>
        Public Event GetVouchersForSiteCompleted As GetVouchersForSiteCompletedEventHandler
        
        ''' <summary>
        ''' AppendVoucherCompleted and DeleteVoucherCompleted are raised independently.
        ''' </summary>
        Public Event AppendVoucherCompleted As AppendVoucherCompletedEventHandler
        
        ''' <summary>
        ''' A voucher refresh started here follows the delete.
        ''' </summary>
        Public Event DeleteVoucherCompleted As DeleteVoucherCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetVouchersForSiteCompleted.
        ''' </summary>
        Public Event GetListOfVouchersCompleted As GetListOfVouchersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobTicketCompleted and GetJobTicketArchiveCompleted.
        ''' </summary>
        Public Event GetJobTicketByGUIDCompleted As GetJobTicketByGUIDCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSummaryStaffingNext24Completed.
        ''' </summary>
        Public Event GetStaffForNext24HoursCompleted As GetStaffForNext24HoursCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetWorkFlowForecast.
        ''' </summary>
        Public Event GetWorkFlowForecastCompleted As GetWorkFlowForecastCompletedEventHandler
        
        ''' <summary>
        ''' The three email notification read events are separate. Match each handler to the call it
        ''' follows.
        ''' </summary>
        Public Event GetEmailNotificationsCompleted As GetEmailNotificationsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the plural GetEmailNotificationsCompleted.
        ''' </summary>
        Public Event GetEmailNotificationRecordCompleted As GetEmailNotificationRecordCompletedEventHandler
        
        ''' <summary>
        ''' AppendNotificationAddressCompleted and DeleteNotificationAddressCompleted are separate
        ''' events.
        ''' </summary>
        Public Event AppendNotificationAddressCompleted As AppendNotificationAddressCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteNotificationCompleted.
        ''' </summary>
        Public Event DeleteNotificationAddressCompleted As DeleteNotificationAddressCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DropTransactionCompleted.
        ''' </summary>
        Public Event GetTransactionLogForSiteCompleted As GetTransactionLogForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobTicketHeadersCompleted.
        ''' </summary>
        Public Event GetSiteJobHeadersByJobtypeCompleted As GetSiteJobHeadersByJobtypeCompletedEventHandler
        
        ''' <summary>
        ''' The singular email notification event, distinct from the other two.
        ''' </summary>
        Public Event GetEmailNotificationCompleted As GetEmailNotificationCompletedEventHandler
        
        ''' <summary>
        ''' Refresh a transaction log from this handler.
        ''' </summary>
        Public Event DropTransactionCompleted As DropTransactionCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteNotificationAddressCompleted.
        ''' </summary>
        Public Event DeleteNotificationCompleted As DeleteNotificationCompletedEventHandler
        
        ''' <summary>
        ''' The three firm user autofill read events are separate from each other.
        ''' </summary>
        Public Event GetFirmUserAutoFillCompleted As GetFirmUserAutoFillCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetFirmUserAutoFillCompleted.
        ''' </summary>
        Public Event GetFirmUserAutoFillColumnsCompleted As GetFirmUserAutoFillColumnsCompletedEventHandler
        
        ''' <summary>
        ''' AppendSiteFirmUserAutoFillCompleted and DeleteSiteFirmUserAutoFillCompleted are separate
        ''' events.
        ''' </summary>
        Public Event AppendSiteFirmUserAutoFillCompleted As AppendSiteFirmUserAutoFillCompletedEventHandler
        
        ''' <summary>
        ''' Fires for the delete only.
        ''' </summary>
        Public Event DeleteSiteFirmUserAutoFillCompleted As DeleteSiteFirmUserAutoFillCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the site QC append and delete events.
        ''' </summary>
        Public Event GetSiteJobQCCompleted As GetSiteJobQCCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of DeleteSiteJobQCCompleted.
        ''' </summary>
        Public Event AppendSiteJobQCCompleted As AppendSiteJobQCCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ArchiveQC's event.
        ''' </summary>
        Public Event DeleteSiteJobQCCompleted As DeleteSiteJobQCCompletedEventHandler
        
        ''' <summary>
        ''' GetQCForJobStepCompleted and GetQCForJobStepRowCompleted are separate events.
        ''' </summary>
        Public Event GetQCForJobStepCompleted As GetQCForJobStepCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the step QC event above.
        ''' </summary>
        Public Event GetQCForJobStepRowCompleted As GetQCForJobStepRowCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetSymphonySetting.
        ''' </summary>
        Public Event GetSymphonySettingCompleted As GetSymphonySettingCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ReleaseObjectLockCompleted and ReleaseAllObjectLocksCompleted.
        ''' </summary>
        Public Event ReleaseLockedObjectsCompleted As ReleaseLockedObjectsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetRolesCompleted and GetRoleInfoCompleted.
        ''' </summary>
        Public Event GetRoleSearchCompleted As GetRoleSearchCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetUserSitesCompleted and GetSitesForUserCompleted.
        ''' </summary>
        Public Event GetPersonnelSitesCompleted As GetPersonnelSitesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the JSD layout and tabs events.
        ''' </summary>
        Public Event GetJSDFormattedColumnsCompleted As GetJSDFormattedColumnsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the site feedback events.
        ''' </summary>
        Public Event UpdateClientFeedbackCompleted As UpdateClientFeedbackCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetCategoryOptionsCompleted.
        ''' </summary>
        Public Event GetJobCategoryOptionsCompleted As GetJobCategoryOptionsCompletedEventHandler
        
        ''' <summary>
        ''' Several recorded attempts each raise this event, in whatever order they finish.
        ''' </summary>
        Public Event RecordEmailNotificationAttemptCompleted As RecordEmailNotificationAttemptCompletedEventHandler
        
        ''' <summary>
        ''' AcceptJobTicketCompleted, UpdateJobTicketCompleted and CreateJobTicketCompleted are
        ''' separate events.
        ''' </summary>
        Public Event AcceptJobTicketCompleted As AcceptJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the accept event above.
        ''' </summary>
        Public Event UpdateJobTicketCompleted As UpdateJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' Start dependent ticket edits from this handler.
        ''' </summary>
        Public Event CreateJobTicketCompleted As CreateJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about IsActiveOnAnotherJob.
        ''' </summary>
        Public Event IsActiveOnAnotherJobCompleted As IsActiveOnAnotherJobCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_CostCodesCompleted.
        ''' </summary>
        Public Event Update_Customer_Cost_CodesCompleted As Update_Customer_Cost_CodesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Delete_CostCodesCompleted.
        ''' </summary>
        Public Event Delete_Customer_Cost_CodesCompleted As Delete_Customer_Cost_CodesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the vendor add and clone events.
        ''' </summary>
        Public Event GetJobTicketVendorsCompleted As GetJobTicketVendorsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of WarningsEnabledCompleted.
        ''' </summary>
        Public Event GetWarningMessageCompleted As GetWarningMessageCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetProjectsInDispatchQueueCompleted.
        ''' </summary>
        Public Event GetJobsInDispatchQueueCompleted As GetJobsInDispatchQueueCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteJobTicketWorkflow's event.
        ''' </summary>
        Public Event GetJobTicketWorkFlowCompleted As GetJobTicketWorkFlowCompletedEventHandler
        
        ''' <summary>
        ''' Separate from AddChargeToJobCompleted.
        ''' </summary>
        Public Event GetJobTicketChargesCompleted As GetJobTicketChargesCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetJobsPending.
        ''' </summary>
        Public Event GetJobsPendingCompleted As GetJobsPendingCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the job dispatch queue event.
        ''' </summary>
        Public Event GetProjectsInDispatchQueueCompleted As GetProjectsInDispatchQueueCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_Job_ResourcesCompleted.
        ''' </summary>
        Public Event Get_Project_ResourcesCompleted As Get_Project_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' GetProjectTicketCompleted and GetArchiveProjectTicketCompleted are separate events.
        ''' </summary>
        Public Event GetProjectTicketCompleted As GetProjectTicketCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the live project ticket event.
        ''' </summary>
        Public Event GetArchiveProjectTicketCompleted As GetArchiveProjectTicketCompletedEventHandler
        
        ''' <summary>
        ''' Separate from UpdateUserProfileCompleted.
        ''' </summary>
        Public Event GetAllowProfileEditCompleted As GetAllowProfileEditCompletedEventHandler
        
        ''' <summary>
        ''' The archive and live project notes events are separate.
        ''' </summary>
        Public Event GetArchiveProjectNotesCompleted As GetArchiveProjectNotesCompletedEventHandler
        
        ''' <summary>
        ''' Start this read from InsertProjectNotesCompleted if it must include a new note.
        ''' </summary>
        Public Event GetProjectNotesCompleted As GetProjectNotesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the project attachment insert and delete events.
        ''' </summary>
        Public Event GetProjectAttachmentsCompleted As GetProjectAttachmentsCompletedEventHandler
        
        ''' <summary>
        ''' The archive and live project workflow events are separate.
        ''' </summary>
        Public Event GetArchiveProjectWorkflowCompleted As GetArchiveProjectWorkflowCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the archive workflow event.
        ''' </summary>
        Public Event GetProjectWorkflowCompleted As GetProjectWorkflowCompletedEventHandler
        
        ''' <summary>
        ''' Several note inserts each raise this event in whatever order they finish.
        ''' </summary>
        Public Event InsertProjectNotesCompleted As InsertProjectNotesCompletedEventHandler
        
        ''' <summary>
        ''' InsertProjectFileAttachmentCompleted and DeleteProjectFileAttachmentCompleted are
        ''' separate events.
        ''' </summary>
        Public Event InsertProjectFileAttachmentCompleted As InsertProjectFileAttachmentCompletedEventHandler
        
        ''' <summary>
        ''' Refresh project attachments from this handler.
        ''' </summary>
        Public Event DeleteProjectFileAttachmentCompleted As DeleteProjectFileAttachmentCompletedEventHandler
        
        ''' <summary>
        ''' GetPSDLayoutCompleted and GetPSDInfoCompleted are separate events.
        ''' </summary>
        Public Event GetPSDLayoutCompleted As GetPSDLayoutCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the layout event.
        ''' </summary>
        Public Event GetPSDInfoCompleted As GetPSDInfoCompletedEventHandler
        
        ''' <summary>
        ''' The archive and live project component events are separate.
        ''' </summary>
        Public Event GetArchiveProjectComponentsCompleted As GetArchiveProjectComponentsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the archive components event.
        ''' </summary>
        Public Event GetProjectComponentsCompleted As GetProjectComponentsCompletedEventHandler
        
        ''' <summary>
        ''' Project reads that must show the new status should start from this handler.
        ''' </summary>
        Public Event UpdateProjectStatusCancelledCompleted As UpdateProjectStatusCancelledCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetProjectJobMenu.
        ''' </summary>
        Public Event GetProjectJobMenuCompleted As GetProjectJobMenuCompletedEventHandler
        
        ''' <summary>
        ''' Lock events can arrive in a different order from the calls that started them. Do not
        ''' assume a lock is held until EstablishObjectLockCompleted has fired for that call.
        ''' </summary>
        Public Event GetObjectLocksCompleted As GetObjectLocksCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetObjectLocksCompleted; the two results may describe different moments.
        ''' </summary>
        Public Event GetObjectLockInfoCompleted As GetObjectLockInfoCompletedEventHandler
        
        ''' <summary>
        ''' The answer delivered here reflects the time the request was served.
        ''' </summary>
        Public Event IsObjectLockedCompleted As IsObjectLockedCompletedEventHandler
        
        ''' <summary>
        ''' A handler here is the place to start work that needs the lock step finished.
        ''' </summary>
        Public Event EstablishObjectLockCompleted As EstablishObjectLockCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of EstablishObjectLockCompleted.
        ''' </summary>
        Public Event ReleaseObjectLockCompleted As ReleaseObjectLockCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ReleaseObjectLockCompleted and ReleaseLockedObjectsCompleted.
        ''' </summary>
        Public Event ReleaseAllObjectLocksCompleted As ReleaseAllObjectLocksCompletedEventHandler
        
        ''' <summary>
        ''' InsertProjectTaskEstimateCompleted and InsertProjectTaskCompleted are separate events.
        ''' </summary>
        Public Event InsertProjectTaskEstimateCompleted As InsertProjectTaskEstimateCompletedEventHandler
        
        ''' <summary>
        ''' Start a dependent estimate insert from this handler.
        ''' </summary>
        Public Event InsertProjectTaskCompleted As InsertProjectTaskCompletedEventHandler
        
        ''' <summary>
        ''' The Script events from here to ScriptIndexesCompleted are raised independently. Collect
        ''' scripts by event, not by call order.
        ''' </summary>
        Public Event ScriptDefaultCompleted As ScriptDefaultCompletedEventHandler
        
        ''' <summary>
        ''' Raised separately from ScriptDefaultCompleted.
        ''' </summary>
        Public Event ScriptRuleCompleted As ScriptRuleCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about ScriptStoredProcedure.
        ''' </summary>
        Public Event ScriptStoredProcedureCompleted As ScriptStoredProcedureCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other Script events.
        ''' </summary>
        Public Event ScriptTableCompleted As ScriptTableCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ScriptTableCompleted.
        ''' </summary>
        Public Event ScriptTriggerCompleted As ScriptTriggerCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about ScriptUDF.
        ''' </summary>
        Public Event ScriptUDFCompleted As ScriptUDFCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other Script events.
        ''' </summary>
        Public Event ScriptViewCompleted As ScriptViewCompletedEventHandler
        
        ''' <summary>
        ''' Firing of this event does not mean the other Script operations are done.
        ''' </summary>
        Public Event ScriptIndexesCompleted As ScriptIndexesCompletedEventHandler
        
        ''' <summary>
        ''' Start a dependent AssignJobToProject from this handler.
        ''' </summary>
        Public Event ReleaseJobFromProjectCompleted As ReleaseJobFromProjectCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of ReleaseJobFromProjectCompleted.
        ''' </summary>
        Public Event AssignJobToProjectCompleted As AssignJobToProjectCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobListCompleted.
        ''' </summary>
        Public Event GetProjectListCompleted As GetProjectListCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetJobTableColumns.
        ''' </summary>
        Public Event GetJobTableColumnsCompleted As GetJobTableColumnsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from CreateJobTicketCompleted.
        ''' </summary>
        Public Event CreateGCSJobTicketCompleted As CreateGCSJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' AppendFloorToSiteCompleted and DeleteFloorInSiteCompleted are separate events.
        ''' </summary>
        Public Event AppendFloorToSiteCompleted As AppendFloorToSiteCompletedEventHandler
        
        ''' <summary>
        ''' AppendPersonnelHoursCompleted and DeletePersonnelHoursCompleted are separate events.
        ''' </summary>
        Public Event AppendPersonnelHoursCompleted As AppendPersonnelHoursCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the hours append event.
        ''' </summary>
        Public Event DeletePersonnelHoursCompleted As DeletePersonnelHoursCompletedEventHandler
        
        ''' <summary>
        ''' Refresh a floor list from this handler.
        ''' </summary>
        Public Event DeleteFloorInSiteCompleted As DeleteFloorInSiteCompletedEventHandler
        
        ''' <summary>
        ''' GetInstanceLogoCompleted and UpdateInstanceLogoCompleted are separate events.
        ''' </summary>
        Public Event GetInstanceLogoCompleted As GetInstanceLogoCompletedEventHandler
        
        ''' <summary>
        ''' Redraw with the new logo from this handler.
        ''' </summary>
        Public Event UpdateInstanceLogoCompleted As UpdateInstanceLogoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from both preview image read events.
        ''' </summary>
        Public Event InsertPreviewImageCompleted As InsertPreviewImageCompletedEventHandler
        
        ''' <summary>
        ''' The doubled Completed in this event's name is kept as is; it belongs to
        ''' GetStatusJPCompleted.
        ''' </summary>
        Public Event GetStatusJPCompletedCompleted As GetStatusJPCompletedCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other GetStatusJP events.
        ''' </summary>
        Public Event GetStatusJPCancelledCompleted As GetStatusJPCancelledCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetStatusJPEmails.
        ''' </summary>
        Public Event GetStatusJPEmailsCompleted As GetStatusJPEmailsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other status events.
        ''' </summary>
        Public Event GetStatusJPUsersCompleted As GetStatusJPUsersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the GetStatusJP group.
        ''' </summary>
        Public Event GetStatusJobPanelDataCompleted As GetStatusJobPanelDataCompletedEventHandler
        
        ''' <summary>
        ''' GetSitePersonnelLevelsCompleted and DeleteSitePersonnelLevelsCompleted are separate
        ''' events.
        ''' </summary>
        Public Event GetSitePersonnelLevelsCompleted As GetSitePersonnelLevelsCompletedEventHandler
        
        ''' <summary>
        ''' Refresh personnel levels from this handler.
        ''' </summary>
        Public Event DeleteSitePersonnelLevelsCompleted As DeleteSitePersonnelLevelsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteSiteSkillCompleted.
        ''' </summary>
        Public Event GetSiteSkillsCompleted As GetSiteSkillsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteTimeClockEntriesCompleted.
        ''' </summary>
        Public Event DeleteSiteTimeClockItemCompleted As DeleteSiteTimeClockItemCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeletePersonnelSkillsCompleted.
        ''' </summary>
        Public Event DeleteSiteSkillCompleted As DeleteSiteSkillCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteTimeClockItemsByStaffIDCompleted.
        ''' </summary>
        Public Event GetSiteTimeclockCompleted As GetSiteTimeclockCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetSiteTimeclockCompleted.
        ''' </summary>
        Public Event GetSiteTimeClockItemsByStaffIDCompleted As GetSiteTimeClockItemsByStaffIDCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_PersonnelForSiteCompleted.
        ''' </summary>
        Public Event GetSitePersonnelCompleted As GetSitePersonnelCompletedEventHandler
        
        ''' <summary>
        ''' GetStaffScheduleByStaffIDCompleted and GetMyScheduleCompleted are separate events.
        ''' </summary>
        Public Event GetStaffScheduleByStaffIDCompleted As GetStaffScheduleByStaffIDCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the by-StaffID schedule event.
        ''' </summary>
        Public Event GetMyScheduleCompleted As GetMyScheduleCompletedEventHandler
        
        ''' <summary>
        ''' UpdateStaffScheduleDayCompleted and DeleteStaffScheduleDayCompleted are separate events.
        ''' </summary>
        Public Event UpdateStaffScheduleDayCompleted As UpdateStaffScheduleDayCompletedEventHandler
        
        ''' <summary>
        ''' Chain a dependent update from this handler if the delete must come first.
        ''' </summary>
        Public Event DeleteStaffScheduleDayCompleted As DeleteStaffScheduleDayCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetCurrentStaffStatusInfoCompleted.
        ''' </summary>
        Public Event GetCurrentStaffStatusCompleted As GetCurrentStaffStatusCompletedEventHandler
        
        ''' <summary>
        ''' Several recorded attempts each raise this event in whatever order they finish.
        ''' </summary>
        Public Event RecordLoginAttemptCompleted As RecordLoginAttemptCompletedEventHandler
        
        ''' <summary>
        ''' Start a read of the attempts from this handler if it must follow the clear.
        ''' </summary>
        Public Event ClearLoginAttemptsCompleted As ClearLoginAttemptsCompletedEventHandler
        
        ''' <summary>
        ''' GetLockOutLimitCompleted and GetLockOutDurationCompleted are separate events.
        ''' </summary>
        Public Event GetLockOutLimitCompleted As GetLockOutLimitCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the lockout limit event.
        ''' </summary>
        Public Event GetLockOutDurationCompleted As GetLockOutDurationCompletedEventHandler
        
        ''' <summary>
        ''' Separate from RecordLoginAttemptCompleted and ClearLoginAttemptsCompleted.
        ''' </summary>
        Public Event GetLoginAttemptsCompleted As GetLoginAttemptsCompletedEventHandler
        
        ''' <summary>
        ''' Overlapping SHA1_Encrypt calls each raise this event, so a handler must tell the results
        ''' apart.
        ''' </summary>
        Public Event SHA1_EncryptCompleted As SHA1_EncryptCompletedEventHandler
        
        ''' <summary>
        ''' The color events from here come in fore and back pairs and are raised independently.
        ''' </summary>
        Public Event GetStandardForeColorCompleted As GetStandardForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the standard fore color event.
        ''' </summary>
        Public Event GetStandardBackColorCompleted As GetStandardBackColorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetProjectedBackColorCompleted.
        ''' </summary>
        Public Event GetProjectedForeColorCompleted As GetProjectedForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the projected fore color event.
        ''' </summary>
        Public Event GetProjectedBackColorCompleted As GetProjectedBackColorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetEstimatedBackColorCompleted.
        ''' </summary>
        Public Event GetEstimatedForeColorCompleted As GetEstimatedForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the estimated fore color event.
        ''' </summary>
        Public Event GetEstimatedBackColorCompleted As GetEstimatedBackColorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetRushBackColorCompleted.
        ''' </summary>
        Public Event GetRushForeColorCompleted As GetRushForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the rush fore color event.
        ''' </summary>
        Public Event GetRushBackColorCompleted As GetRushBackColorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPriorityBackColorCompleted.
        ''' </summary>
        Public Event GetPriorityForeColorCompleted As GetPriorityForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the priority fore color event.
        ''' </summary>
        Public Event GetPriorityBackColorCompleted As GetPriorityBackColorCompletedEventHandler
        
        ''' <summary>
        ''' The spelling Mulit is kept as is to match its callback field.
        ''' </summary>
        Public Event GetMulitSiteForeColorCompleted As GetMulitSiteForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the MulitSite fore color event.
        ''' </summary>
        Public Event GetMulitSiteBackColorCompleted As GetMulitSiteBackColorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetVendedBackColorCompleted.
        ''' </summary>
        Public Event GetVendedForeColorCompleted As GetVendedForeColorCompletedEventHandler
        
        ''' <summary>
        ''' Firing of this event does not mean the other color events have fired.
        ''' </summary>
        Public Event GetVendedBackColorCompleted As GetVendedBackColorCompletedEventHandler
        
        ''' <summary>
        ''' GetAllowedFileExtensionCompleted and GetMaxFileSizeCompleted are separate events.
        ''' </summary>
        Public Event GetAllowedFileExtensionCompleted As GetAllowedFileExtensionCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetMaxRequestLengthCompleted and GetFileSizeCompleted.
        ''' </summary>
        Public Event GetMaxFileSizeCompleted As GetMaxFileSizeCompletedEventHandler
        
        ''' <summary>
        ''' RecordJobFileAttachmentCompleted and DeleteJobFileAttachmentCompleted are separate
        ''' events.
        ''' </summary>
        Public Event RecordJobFileAttachmentCompleted As RecordJobFileAttachmentCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteAttachedFileCompleted.
        ''' </summary>
        Public Event DeleteJobFileAttachmentCompleted As DeleteJobFileAttachmentCompletedEventHandler
        
        ''' <summary>
        ''' Separate from RetrieveChuckAttachedFileCompleted.
        ''' </summary>
        Public Event GetAttachedFileCompleted As GetAttachedFileCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about DeleteTempFiles.
        ''' </summary>
        Public Event DeleteTempFilesCompleted As DeleteTempFilesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of DeleteJobFileAttachmentCompleted.
        ''' </summary>
        Public Event DeleteAttachedFileCompleted As DeleteAttachedFileCompletedEventHandler
        
        ''' <summary>
        ''' Separate from SetPasswordCompleted.
        ''' </summary>
        Public Event QueuePasswordResetCompleted As QueuePasswordResetCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the AllowDuplication events.
        ''' </summary>
        Public Event DuplicateSiteCompleted As DuplicateSiteCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetMaxRequestLength; a chunked send that needs this
        ''' value should start from this handler.
        ''' </summary>
        Public Event GetMaxRequestLengthCompleted As GetMaxRequestLengthCompletedEventHandler
        
        ''' <summary>
        ''' Subscribe here before sending the first chunk. Sending the next chunk from this handler
        ''' keeps appends from overlapping.
        ''' </summary>
        Public Event AppendChunkToClientFileCompleted As AppendChunkToClientFileCompletedEventHandler
        
        ''' <summary>
        ''' Read the file size from this handler only after the last chunk's append event.
        ''' </summary>
        Public Event GetFileSizeCompleted As GetFileSizeCompletedEventHandler
        
        ''' <summary>
        ''' The spelling Chuck is kept as is to match its callback field.
        ''' </summary>
        Public Event RetrieveChuckAttachedFileCompleted As RetrieveChuckAttachedFileCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJSDFormattedColumnsCompleted and GetJSDTabsCompleted.
        ''' </summary>
        Public Event GetJSDLayoutCompleted As GetJSDLayoutCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPopupSelectionCompleted.
        ''' </summary>
        Public Event GetPopupSelectionsCompleted As GetPopupSelectionsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPopupConfigurationCompleted.
        ''' </summary>
        Public Event GetPopupConfigurationListCompleted As GetPopupConfigurationListCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of AddPopupSearchonItemCompleted.
        ''' </summary>
        Public Event DeletePopupSearchonItemCompleted As DeletePopupSearchonItemCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeletePopupSearchonItemCompleted.
        ''' </summary>
        Public Event DeletePopupDisplayFieldCompleted As DeletePopupDisplayFieldCompletedEventHandler
        
        ''' <summary>
        ''' Start this add from the delete's handler when replacing an item.
        ''' </summary>
        Public Event AddPopupSearchonItemCompleted As AddPopupSearchonItemCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other popup write events.
        ''' </summary>
        Public Event AddPopupDisplayFieldCompleted As AddPopupDisplayFieldCompletedEventHandler
        
        ''' <summary>
        ''' Refresh popup configuration from a write's handler if it must include that write.
        ''' </summary>
        Public Event GetPopupConfigurationCompleted As GetPopupConfigurationCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the plural GetPopupSelectionsCompleted.
        ''' </summary>
        Public Event GetPopupSelectionCompleted As GetPopupSelectionCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetPopupSelectionSource.
        ''' </summary>
        Public Event GetPopupSelectionSourceCompleted As GetPopupSelectionSourceCompletedEventHandler
        
        ''' <summary>
        ''' Separate from LogProcessingTimeCompleted.
        ''' </summary>
        Public Event IsProcessingTimeValidCompleted As IsProcessingTimeValidCompletedEventHandler
        
        ''' <summary>
        ''' This event fires only for AddBannerConfiguration1, never for AddBannerConfiguration.
        ''' </summary>
        Public Event AddBannerConfiguration1Completed As AddBannerConfiguration1CompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteJobHeadersByJobtypeCompleted.
        ''' </summary>
        Public Event GetJobTicketHeadersCompleted As GetJobTicketHeadersCompletedEventHandler
        
        ''' <summary>
        ''' This event fires only for GetFirmPortalConfiguration1, never for
        ''' GetFirmPortalConfiguration.
        ''' </summary>
        Public Event GetFirmPortalConfiguration1Completed As GetFirmPortalConfiguration1CompletedEventHandler
        
        ''' <summary>
        ''' Separate from UpdateMenuConfiguration1Completed and from the menu item events.
        ''' </summary>
        Public Event UpdateMenuConfigurationCompleted As UpdateMenuConfigurationCompletedEventHandler
        
        ''' <summary>
        ''' This event fires only for UpdateMenuConfiguration1, never for UpdateMenuConfiguration.
        ''' </summary>
        Public Event UpdateMenuConfiguration1Completed As UpdateMenuConfiguration1CompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetSiteProjectCodes.
        ''' </summary>
        Public Event GetSiteProjectCodesCompleted As GetSiteProjectCodesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from CreateProjectTemplateCompleted.
        ''' </summary>
        Public Event GetSiteProjectTemplateCompleted As GetSiteProjectTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Start dependent template edits from this handler.
        ''' </summary>
        Public Event CreateProjectTemplateCompleted As CreateProjectTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteProjectUnusedFieldsFilterCompleted.
        ''' </summary>
        Public Event GetSiteProjectUnusedFieldsCompleted As GetSiteProjectUnusedFieldsCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetSiteProjectCategoryInfo.
        ''' </summary>
        Public Event GetSiteProjectCategoryInfoCompleted As GetSiteProjectCategoryInfoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteSiteProjectTemplateFieldCompleted.
        ''' </summary>
        Public Event GetSiteProjectTemplateFieldCompleted As GetSiteProjectTemplateFieldCompletedEventHandler
        
        ''' <summary>
        ''' The project template delete events for field, option, category and whole template are
        ''' raised independently.
        ''' </summary>
        Public Event DeleteSiteProjectTemplateFieldCompleted As DeleteSiteProjectTemplateFieldCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the field delete event.
        ''' </summary>
        Public Event DeleteSiteProjectTemplateOptionCompleted As DeleteSiteProjectTemplateOptionCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the option delete event.
        ''' </summary>
        Public Event DeleteSiteProjectTemplateCategoryCompleted As DeleteSiteProjectTemplateCategoryCompletedEventHandler
        
        ''' <summary>
        ''' Firing of this event does not mean the part deletes have fired.
        ''' </summary>
        Public Event DeleteSiteProjectTemplateCompleted As DeleteSiteProjectTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DuplicateJobTemplateCompleted.
        ''' </summary>
        Public Event DuplicateSiteProjectTemplateCompleted As DuplicateSiteProjectTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobCategoryOptionsCompleted.
        ''' </summary>
        Public Event DeleteJobCategoryOptionCompleted As DeleteJobCategoryOptionCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobUnusedFieldsFilterCompleted.
        ''' </summary>
        Public Event GetJobUnusedFieldsCompleted As GetJobUnusedFieldsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DeleteJobTemplateFieldCompleted.
        ''' </summary>
        Public Event GetJobTemplateFieldCompleted As GetJobTemplateFieldCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobCategoryOptionsCompleted.
        ''' </summary>
        Public Event GetCategoryOptionsCompleted As GetCategoryOptionsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the task insert and delete events.
        ''' </summary>
        Public Event GetProjectTasksCompleted As GetProjectTasksCompletedEventHandler
        
        ''' <summary>
        ''' Separate from InsertProjectTaskCompleted.
        ''' </summary>
        Public Event InsertSiteProjectTaskCompleted As InsertSiteProjectTaskCompletedEventHandler
        
        ''' <summary>
        ''' Refresh a task list from this handler.
        ''' </summary>
        Public Event DeleteSiteProjectTaskCompleted As DeleteSiteProjectTaskCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the user proxy insert and delete events.
        ''' </summary>
        Public Event GetProxiesForUserCompleted As GetProxiesForUserCompletedEventHandler
        
        ''' <summary>
        ''' Time zone adjustments that must use the new setting should start from this handler.
        ''' </summary>
        Public Event SetUserTimeZoneCompleted As SetUserTimeZoneCompletedEventHandler
        
        ''' <summary>
        ''' The AddXToJob events are raised independently, so several additions to one job report in
        ''' any order.
        ''' </summary>
        Public Event AddResourceToJobCompleted As AddResourceToJobCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of AddResourceToJobCompleted.
        ''' </summary>
        Public Event AddStaffMemberToJobCompleted As AddStaffMemberToJobCompletedEventHandler
        
        ''' <summary>
        ''' Separate from CloneStepOnJobCompleted.
        ''' </summary>
        Public Event AddStepToJobCompleted As AddStepToJobCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetAllowSpoilage.
        ''' </summary>
        Public Event GetAllowSpoilageCompleted As GetAllowSpoilageCompletedEventHandler
        
        ''' <summary>
        ''' Start a dependent vendor clone from this handler.
        ''' </summary>
        Public Event AddVendorToJobCompleted As AddVendorToJobCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of AddVendorToJobCompleted.
        ''' </summary>
        Public Event CloneVendorOnJobCompleted As CloneVendorOnJobCompletedEventHandler
        
        ''' <summary>
        ''' Separate from CloneStepOnProjectCompleted.
        ''' </summary>
        Public Event CloneStepOnJobCompleted As CloneStepOnJobCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the job step clone event.
        ''' </summary>
        Public Event CloneStepOnProjectCompleted As CloneStepOnProjectCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobTicketChargesCompleted.
        ''' </summary>
        Public Event AddChargeToJobCompleted As AddChargeToJobCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSymphonySettingCompleted.
        ''' </summary>
        Public Event GetSettingsForSiteCompleted As GetSettingsForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetJSDTabs.
        ''' </summary>
        Public Event GetJSDTabsCompleted As GetJSDTabsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_ClientsCompleted.
        ''' </summary>
        Public Event Delete_ClientsCompleted As Delete_ClientsCompletedEventHandler
        
        ''' <summary>
        ''' Update_MattersCompleted and Delete_MattersCompleted are separate events.
        ''' </summary>
        Public Event Update_MattersCompleted As Update_MattersCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the matters update event.
        ''' </summary>
        Public Event Delete_MattersCompleted As Delete_MattersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_Customer_Cost_CodesCompleted.
        ''' </summary>
        Public Event Update_CostCodesCompleted As Update_CostCodesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Delete_Customer_Cost_CodesCompleted.
        ''' </summary>
        Public Event Delete_CostCodesCompleted As Delete_CostCodesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from QueuePasswordResetCompleted.
        ''' </summary>
        Public Event SetPasswordCompleted As SetPasswordCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetAllowProfileEditCompleted.
        ''' </summary>
        Public Event UpdateUserProfileCompleted As UpdateUserProfileCompletedEventHandler
        
        ''' <summary>
        ''' Update_MenuItemsCompleted and Delete_MenuItemsCompleted are separate events.
        ''' </summary>
        Public Event Update_MenuItemsCompleted As Update_MenuItemsCompletedEventHandler
        
        ''' <summary>
        ''' Refresh menu items from this handler.
        ''' </summary>
        Public Event Delete_MenuItemsCompleted As Delete_MenuItemsCompletedEventHandler
        
        ''' <summary>
        ''' Update_EquipmentCompleted and Delete_EquipmentCompleted are separate events.
        ''' </summary>
        Public Event Update_EquipmentCompleted As Update_EquipmentCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the equipment update event.
        ''' </summary>
        Public Event Delete_EquipmentCompleted As Delete_EquipmentCompletedEventHandler
        
        ''' <summary>
        ''' Update_PersonnelCompleted and Delete_PersonnelCompleted are separate events.
        ''' </summary>
        Public Event Update_PersonnelCompleted As Update_PersonnelCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the personnel update event.
        ''' </summary>
        Public Event Delete_PersonnelCompleted As Delete_PersonnelCompletedEventHandler
        
        ''' <summary>
        ''' Update_CustomerCompleted and Delete_CustomerCompleted are separate events.
        ''' </summary>
        Public Event Update_CustomerCompleted As Update_CustomerCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the customer update event.
        ''' </summary>
        Public Event Delete_CustomerCompleted As Delete_CustomerCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the vendor contact events.
        ''' </summary>
        Public Event Update_VendorCompleted As Update_VendorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the vendor update event.
        ''' </summary>
        Public Event Delete_VendorCompleted As Delete_VendorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the shipper contact events.
        ''' </summary>
        Public Event Update_ShipperCompleted As Update_ShipperCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the shipper update event.
        ''' </summary>
        Public Event Delete_ShipperCompleted As Delete_ShipperCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Delete_ContactCompleted.
        ''' </summary>
        Public Event Update_Customer_ContactCompleted As Update_Customer_ContactCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of both contact update events.
        ''' </summary>
        Public Event Delete_ContactCompleted As Delete_ContactCompletedEventHandler
        
        ''' <summary>
        ''' Update_SALESREPCompleted and Delete_SALESREPCompleted are separate events.
        ''' </summary>
        Public Event Update_SALESREPCompleted As Update_SALESREPCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_SALESREPSCompleted.
        ''' </summary>
        Public Event Delete_SALESREPCompleted As Delete_SALESREPCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetOperatingHours.
        ''' </summary>
        Public Event GetOperatingHoursCompleted As GetOperatingHoursCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the schedule job and step events.
        ''' </summary>
        Public Event GetJobSchedulesCompleted As GetJobSchedulesCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetJobRunRate.
        ''' </summary>
        Public Event GetJobRunRateCompleted As GetJobRunRateCompletedEventHandler
        
        ''' <summary>
        ''' Separate from LogInByStaffIDAutoCompleted.
        ''' </summary>
        Public Event LoginAutomaticallyCompleted As LoginAutomaticallyCompletedEventHandler
        
        ''' <summary>
        ''' Start dependent step scheduling from this handler.
        ''' </summary>
        Public Event ScheduleJobCompleted As ScheduleJobCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ReleaseScheduleJobStepCompleted.
        ''' </summary>
        Public Event ScheduleJobStepCompleted As ScheduleJobStepCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of ScheduleJobStepCompleted.
        ''' </summary>
        Public Event ReleaseScheduleJobStepCompleted As ReleaseScheduleJobStepCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteInfoCompleted.
        ''' </summary>
        Public Event Update_SITECompleted As Update_SITECompletedEventHandler
        
        ''' <summary>
        ''' Start a dependent Update_WhoseOn from this handler.
        ''' </summary>
        Public Event Clear_WhoseOnCompleted As Clear_WhoseOnCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of Clear_WhoseOnCompleted.
        ''' </summary>
        Public Event Update_WhoseOnCompleted As Update_WhoseOnCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about AddDistributionContact.
        ''' </summary>
        Public Event AddDistributionContactCompleted As AddDistributionContactCompletedEventHandler
        
        ''' <summary>
        ''' Separate from addRecordGetRGUIDCompleted.
        ''' </summary>
        Public Event AddRecordGetIDCompleted As AddRecordGetIDCompletedEventHandler
        
        ''' <summary>
        ''' The lowercase first letter of this event's name is kept as is to match its callback
        ''' field.
        ''' </summary>
        Public Event addRecordGetRGUIDCompleted As addRecordGetRGUIDCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetTables.
        ''' </summary>
        Public Event GetTablesCompleted As GetTablesCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetFileAgent.
        ''' </summary>
        Public Event GetFileAgentCompleted As GetFileAgentCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetShiftByIDCompleted and Update_ShiftCompleted.
        ''' </summary>
        Public Event GetSiteShiftsCompleted As GetSiteShiftsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetSiteShiftsCompleted.
        ''' </summary>
        Public Event GetShiftByIDCompleted As GetShiftByIDCompletedEventHandler
        
        ''' <summary>
        ''' Read a shift back from this handler if the read must include the change.
        ''' </summary>
        Public Event Update_ShiftCompleted As Update_ShiftCompletedEventHandler
        
        ''' <summary>
        ''' Personnel_PTOAddCompleted and Personnel_PTOremoveCompleted are separate events.
        ''' </summary>
        Public Event Personnel_PTOAddCompleted As Personnel_PTOAddCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the PTO add event.
        ''' </summary>
        Public Event Personnel_PTOremoveCompleted As Personnel_PTOremoveCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Personnel_Site_Offline_TimesCompleted.
        ''' </summary>
        Public Event Personnel_Offline_TimesCompleted As Personnel_Offline_TimesCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about Personnel_Shift.
        ''' </summary>
        Public Event Personnel_ShiftCompleted As Personnel_ShiftCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the per-person offline-times event.
        ''' </summary>
        Public Event Personnel_Site_Offline_TimesCompleted As Personnel_Site_Offline_TimesCompletedEventHandler
        
        ''' <summary>
        ''' Resource_OfflineAddCompleted and Resource_OfflineRemoveCompleted are separate events.
        ''' </summary>
        Public Event Resource_OfflineAddCompleted As Resource_OfflineAddCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the resource offline add event.
        ''' </summary>
        Public Event Resource_OfflineRemoveCompleted As Resource_OfflineRemoveCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Resource_Site_Offline_TimesCompleted.
        ''' </summary>
        Public Event Resource_Offline_TimesCompleted As Resource_Offline_TimesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the per-resource offline-times event.
        ''' </summary>
        Public Event Resource_Site_Offline_TimesCompleted As Resource_Site_Offline_TimesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_HelpCompleted and Delete_HelpCompleted.
        ''' </summary>
        Public Event UploadHelpCompleted As UploadHelpCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetClientSLA.
        ''' </summary>
        Public Event GetClientSLACompleted As GetClientSLACompletedEventHandler
        
        ''' <summary>
        ''' Separate from the other enabled-check events.
        ''' </summary>
        Public Event IsClientProjectionEnabledCompleted As IsClientProjectionEnabledCompletedEventHandler
        
        ''' <summary>
        ''' Delete_RequestorsCompleted and Update_RequestorsCompleted are separate events.
        ''' </summary>
        Public Event Delete_RequestorsCompleted As Delete_RequestorsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the requestor delete event.
        ''' </summary>
        Public Event Update_RequestorsCompleted As Update_RequestorsCompletedEventHandler
        
        ''' <summary>
        ''' Start this read from Update_RequestorsCompleted if it must include the change.
        ''' </summary>
        Public Event GetRequestorCompleted As GetRequestorCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of UploadHelpCompleted.
        ''' </summary>
        Public Event Update_HelpCompleted As Update_HelpCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_HelpCompleted.
        ''' </summary>
        Public Event Delete_HelpCompleted As Delete_HelpCompletedEventHandler
        
        ''' <summary>
        ''' GetAppFileListCompleted and GetAppVersionCompleted are separate events.
        ''' </summary>
        Public Event GetAppFileListCompleted As GetAppFileListCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the file list event.
        ''' </summary>
        Public Event GetAppVersionCompleted As GetAppVersionCompletedEventHandler
        
        ''' <summary>
        ''' Separate from DuplicateSiteProjectTemplateCompleted.
        ''' </summary>
        Public Event DuplicateJobTemplateCompleted As DuplicateJobTemplateCompletedEventHandler
        
        ''' <summary>
        ''' The job template delete events are raised independently of each other.
        ''' </summary>
        Public Event DeleteJobTemplateCompleted As DeleteJobTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of DeleteJobTemplateCompleted.
        ''' </summary>
        Public Event DeleteJobTemplateFieldCompleted As DeleteJobTemplateFieldCompletedEventHandler
        
        ''' <summary>
        ''' The lowercase l in label is kept as is to match its callback field.
        ''' </summary>
        Public Event DeleteJobTemplatelabelCompleted As DeleteJobTemplatelabelCompletedEventHandler
        
        ''' <summary>
        ''' Firing of this event does not mean the other template deletes have fired.
        ''' </summary>
        Public Event DeleteJobTemplateCategoryCompleted As DeleteJobTemplateCategoryCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the other firm user autofill events.
        ''' </summary>
        Public Event GetFirmUserAutoFillDataCompleted As GetFirmUserAutoFillDataCompletedEventHandler
        
        ''' <summary>
        ''' IsUserValidForSiteCompleted and IsUserValidCompleted are separate events.
        ''' </summary>
        Public Event IsUserValidForSiteCompleted As IsUserValidForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the per-site validity event.
        ''' </summary>
        Public Event IsUserValidCompleted As IsUserValidCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about ExecuteValidationRule.
        ''' </summary>
        Public Event ExecuteValidationRuleCompleted As ExecuteValidationRuleCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the ExecuteScalar events.
        ''' </summary>
        Public Event ReturnValueCompleted As ReturnValueCompletedEventHandler
        
        ''' <summary>
        ''' Separate from ExecuteScalarInTranCompleted; attach to the one matching the call.
        ''' </summary>
        Public Event ExecuteScalarCompleted As ExecuteScalarCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of ExecuteScalarCompleted.
        ''' </summary>
        Public Event ExecuteScalarInTranCompleted As ExecuteScalarInTranCompletedEventHandler
        
        ''' <summary>
        ''' GetCostCodesForSiteCompleted and GetCostCodeInfoForSiteCompleted are separate events.
        ''' </summary>
        Public Event GetCostCodesForSiteCompleted As GetCostCodesForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the cost codes list event.
        ''' </summary>
        Public Event GetCostCodeInfoForSiteCompleted As GetCostCodeInfoForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Separate from LogEventCompleted.
        ''' </summary>
        Public Event GetEventsCompleted As GetEventsCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetLastError.
        ''' </summary>
        Public Event GetLastErrorCompleted As GetLastErrorCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetJobTicketCompleted.
        ''' </summary>
        Public Event IsValidJobTicketCompleted As IsValidJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' GetJobTicketCompletedEventHandler is the delegate type; subscribers must match its
        ''' signature.
        ''' </summary>
        Public Event GetJobTicketCompleted As GetJobTicketCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetJobTicketCompleted.
        ''' </summary>
        Public Event GetJobTicketArchiveCompleted As GetJobTicketArchiveCompletedEventHandler
        
        ''' <summary>
        ''' The metered and non-metered resource events are separate.
        ''' </summary>
        Public Event Get_All_Metered_ResourcesCompleted As Get_All_Metered_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the metered resource event.
        ''' </summary>
        Public Event Get_All_NonMetered_ResourcesCompleted As Get_All_NonMetered_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' GetResourceByNameCompleted and GetResourceByGUIDCompleted are separate events.
        ''' </summary>
        Public Event GetResourceByNameCompleted As GetResourceByNameCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the by-name resource event.
        ''' </summary>
        Public Event GetResourceByGUIDCompleted As GetResourceByGUIDCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPersonnelByIDCompleted.
        ''' </summary>
        Public Event GetPersonByRowCompleted As GetPersonByRowCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetPersonByRowCompleted.
        ''' </summary>
        Public Event GetPersonnelByIDCompleted As GetPersonnelByIDCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetProductionResources.
        ''' </summary>
        Public Event GetProductionResourcesCompleted As GetProductionResourcesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_Equipment_Resources_For_JobTypeCompleted.
        ''' </summary>
        Public Event Get_Equipment_ConfigurationCompleted As Get_Equipment_ConfigurationCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the equipment configuration event.
        ''' </summary>
        Public Event Get_Equipment_Resources_For_JobTypeCompleted As Get_Equipment_Resources_For_JobTypeCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_Personnel_Resources_For_JobTypeCompleted.
        ''' </summary>
        Public Event Get_Personnel_ResourcesCompleted As Get_Personnel_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the personnel resources event.
        ''' </summary>
        Public Event Get_Personnel_Resources_For_JobTypeCompleted As Get_Personnel_Resources_For_JobTypeCompletedEventHandler
        
        ''' <summary>
        ''' Personnel_AvailableCompleted and Resource_AvailableCompleted are separate events.
        ''' </summary>
        Public Event Personnel_AvailableCompleted As Personnel_AvailableCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the personnel availability event.
        ''' </summary>
        Public Event Resource_AvailableCompleted As Resource_AvailableCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about Get_Material_Resources.
        ''' </summary>
        Public Event Get_Material_ResourcesCompleted As Get_Material_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_PersonnelForSiteCompleted.
        ''' </summary>
        Public Event Get_PersonnelCompleted As Get_PersonnelCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of Get_PersonnelCompleted.
        ''' </summary>
        Public Event Get_PersonnelForSiteCompleted As Get_PersonnelForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetPersonnelBySearchCompleted.
        ''' </summary>
        Public Event GetPersonnelBySearchForSiteCompleted As GetPersonnelBySearchForSiteCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetPersonnelConfigurationData.
        ''' </summary>
        Public Event GetPersonnelConfigurationDataCompleted As GetPersonnelConfigurationDataCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the time clock entry events.
        ''' </summary>
        Public Event Get_TimeclockPersonnelCompleted As Get_TimeclockPersonnelCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetTCITypeForGuid.
        ''' </summary>
        Public Event GetTCITypeForGuidCompleted As GetTCITypeForGuidCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetTimeClockEntriesByStaffIDCompleted.
        ''' </summary>
        Public Event GetTimeclockEntryByRowIDCompleted As GetTimeclockEntryByRowIDCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the SALESREP update and delete events.
        ''' </summary>
        Public Event Get_SALESREPSCompleted As Get_SALESREPSCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Get_Project_ResourcesCompleted.
        ''' </summary>
        Public Event Get_Job_ResourcesCompleted As Get_Job_ResourcesCompletedEventHandler
        
        ''' <summary>
        ''' GetRolesCompleted and GetRoleInfoCompleted are separate events.
        ''' </summary>
        Public Event GetRolesCompleted As GetRolesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetRolesCompleted.
        ''' </summary>
        Public Event GetRoleInfoCompleted As GetRoleInfoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteClientsByNameCompleted.
        ''' </summary>
        Public Event GetSiteClientsCompleted As GetSiteClientsCompletedEventHandler
        
        ''' <summary>
        ''' Overlapping name searches each raise this event; a handler may need to drop results from
        ''' an older search.
        ''' </summary>
        Public Event GetSiteClientsByNameCompleted As GetSiteClientsByNameCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteClientsCompleted.
        ''' </summary>
        Public Event GetAllSiteClientsCompleted As GetAllSiteClientsCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetAllSiteCustomersCompleted.
        ''' </summary>
        Public Event GetAllSiteCustomersByNameCompleted As GetAllSiteCustomersByNameCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the by-name customer event.
        ''' </summary>
        Public Event GetAllSiteCustomersCompleted As GetAllSiteCustomersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_CustomerCompleted.
        ''' </summary>
        Public Event GetCustomerInfoCompleted As GetCustomerInfoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetAllSiteShippersCompleted.
        ''' </summary>
        Public Event GetAllSiteVendorsCompleted As GetAllSiteVendorsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the vendor list event.
        ''' </summary>
        Public Event GetAllSiteShippersCompleted As GetAllSiteShippersCompletedEventHandler
        
        ''' <summary>
        ''' Separate from CreateJobTemplateCompleted.
        ''' </summary>
        Public Event GetSiteJobTemplateCompleted As GetSiteJobTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetMeteredJobTypesCompleted and GetAllSiteJobTypesCompleted.
        ''' </summary>
        Public Event GetSiteJobTypesCompleted As GetSiteJobTypesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetSiteJobTypesCompleted.
        ''' </summary>
        Public Event GetMeteredJobTypesCompleted As GetMeteredJobTypesCompletedEventHandler
        
        ''' <summary>
        ''' The three site job category events are separate.
        ''' </summary>
        Public Event GetSiteJobCategoriesCompleted As GetSiteJobCategoriesCompletedEventHandler
        
        ''' <summary>
        ''' Start dependent template edits from this handler.
        ''' </summary>
        Public Event CreateJobTemplateCompleted As CreateJobTemplateCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the plural categories event.
        ''' </summary>
        Public Event GetSiteJobCategoryCompleted As GetSiteJobCategoryCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSiteJobCategoryCompleted.
        ''' </summary>
        Public Event GetSiteJobCategoryByGUIDCompleted As GetSiteJobCategoryByGUIDCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the by-StaffID and by-Status open PT events.
        ''' </summary>
        Public Event GetSiteOpenPTCompleted As GetSiteOpenPTCompletedEventHandler
        
        ''' <summary>
        ''' Separate from the by-StaffID and by-Status open JT events.
        ''' </summary>
        Public Event GetSiteOpenJTCompleted As GetSiteOpenJTCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetSiteBillableJT.
        ''' </summary>
        Public Event GetSiteBillableJTCompleted As GetSiteBillableJTCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSitesCompleted.
        ''' </summary>
        Public Event GetActiveSitesCompleted As GetActiveSitesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetActiveSitesCompleted.
        ''' </summary>
        Public Event GetSitesCompleted As GetSitesCompletedEventHandler
        
        ''' <summary>
        ''' Separate from Update_SITECompleted.
        ''' </summary>
        Public Event GetSiteInfoCompleted As GetSiteInfoCompletedEventHandler
        
        ''' <summary>
        ''' Subscribers here are told only about GetUserAccessList.
        ''' </summary>
        Public Event GetUserAccessListCompleted As GetUserAccessListCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetUsersInfoCompleted and GetUserWeightCompleted.
        ''' </summary>
        Public Event GetAllUsersCompleted As GetAllUsersCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetAllUsersCompleted.
        ''' </summary>
        Public Event GetUserWeightCompleted As GetUserWeightCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the other user query events.
        ''' </summary>
        Public Event GetUsersInfoCompleted As GetUsersInfoCompletedEventHandler
        
        ''' <summary>
        ''' Separate from GetSitesForUserCompleted.
        ''' </summary>
        Public Event GetUserSitesCompleted As GetUserSitesCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of GetUserSitesCompleted.
        ''' </summary>
        Public Event GetSitesForUserCompleted As GetSitesForUserCompletedEventHandler
        
        ''' <summary>
        ''' IsClientValidCompleted and IsMatterValidCompleted are separate events.
        ''' </summary>
        Public Event IsClientValidCompleted As IsClientValidCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of the client validity event.
        ''' </summary>
        Public Event IsMatterValidCompleted As IsMatterValidCompletedEventHandler
        
        ''' <summary>
        ''' Several log calls each raise this event in whatever order they finish.
        ''' </summary>
        Public Event LogEventCompleted As LogEventCompletedEventHandler
        
        ''' <summary>
        ''' Separate from IsProcessingTimeValidCompleted.
        ''' </summary>
        Public Event LogProcessingTimeCompleted As LogProcessingTimeCompletedEventHandler
        
        ''' <summary>
        ''' Separate from IsUserValidCompleted.
        ''' </summary>
        Public Event VerifyUserCompleted As VerifyUserCompletedEventHandler
        
        ''' <summary>
        ''' PS_GetCustomersCompleted and PS_GetContactsCompleted are separate events.
        ''' </summary>
        Public Event PS_GetCustomersCompleted As PS_GetCustomersCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of PS_GetCustomersCompleted.
        ''' </summary>
        Public Event PS_GetContactsCompleted As PS_GetContactsCompletedEventHandler
        
        ''' <summary>
        ''' Raised independently of Delete_ClientsCompleted.
        ''' </summary>
        Public Event Update_ClientsCompleted As Update_ClientsCompletedEventHandler
        
        ''' <summary>
        ''' Start a conversion back to server time from this handler, since the two time zone events
        ''' fire separately.
        ''' </summary>
        Public Event AdjustToClientTimeZoneCompleted As AdjustToClientTimeZoneCompletedEventHandler
        
        ''' <summary>
        ''' This is the last event of the class. A value converted here is delivered only to
        ''' subscribers of this event.
        ''' </summary>
        Public Event AdjustToServerTimeZoneCompleted As AdjustToServerTimeZoneCompletedEventHandler
        
    End Class
    
End Namespace
