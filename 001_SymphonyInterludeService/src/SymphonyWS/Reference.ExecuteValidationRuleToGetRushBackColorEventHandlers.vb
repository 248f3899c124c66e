Namespace SymphonyWS
    
    ''' <summary>
    ''' These delegate types are generated from the service description by the System.Web.Services
    ''' tooling, as the attribute records. Hand edits here are replaced when the service reference
    ''' is updated, so signature changes belong in the service contract. Each delegate pairs with
    ''' the EventArgs type of the same prefix, and a handler must take exactly (Object, that
    ''' EventArgs type).
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ExecuteValidationRuleCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteValidationRuleCompletedEventArgs)
    
    ''' <summary>
    ''' FeedBackLegend results reach code only through this delegate type. Because it is declared as
    ''' a Sub, a handler returns nothing to whatever raised the event, so any outcome a handler
    ''' works out must be stored somewhere else to be used later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub FeedBackLegendCompletedEventHandler(ByVal sender As Object, ByVal e As FeedBackLegendCompletedEventArgs)
    
    ''' <summary>
    ''' A GenerateFirmNo handler gets its sender typed only as Object. Code that needs the raising
    ''' instance has to cast it, for example with TryCast, and check the result for Nothing before
    ''' using it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GenerateFirmNoCompletedEventHandler(ByVal sender As Object, ByVal e As GenerateFirmNoCompletedEventArgs)
    
    ''' <summary>
    ''' GetActiveSites has its own argument class. A method whose second parameter is the EventArgs
    ''' type of any other operation in this file will not convert to this delegate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetActiveSitesCompletedEventHandler(ByVal sender As Object, ByVal e As GetActiveSitesCompletedEventArgs)
    
    ''' <summary>
    ''' A Delegate Sub type is multicast, so several handlers can be attached to one
    ''' GetAllSiteClients event. They run one after another, in the order they were added.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteClientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteClientsCompletedEventArgs)
    
    ''' <summary>
    ''' GetAllSiteCustomersByName and GetAllSiteCustomers, declared next, are separate types.
    ''' Results for the by-name operation come only through this handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteCustomersByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteCustomersByNameCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the by-name callback above. Attaching a handler here never
    ''' delivers by-name results, and the reverse is also true.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteCustomersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteCustomersCompletedEventArgs)
    
    ''' <summary>
    ''' In a multicast invocation of GetAllSiteJobTypes handlers, an exception thrown by one handler
    ''' stops every handler after it from running.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteJobTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteJobTypesCompletedEventArgs)
    
    ''' <summary>
    ''' An event of this GetAllSiteShippers type that has no handlers attached holds Nothing.
    ''' RaiseEvent on such an event does nothing and does not throw.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteShippersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteShippersCompletedEventArgs)
    
    ''' <summary>
    ''' RemoveHandler with AddressOf the same method on the same instance detaches a
    ''' GetAllSiteVendors handler. This works because delegate equality compares the target object
    ''' and the method, not the delegate instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllSiteVendorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllSiteVendorsCompletedEventArgs)
    
    ''' <summary>
    ''' GetAllUsers handlers can be attached with AddHandler at run time, or through a WithEvents
    ''' field and a Handles clause on the handler method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllUsersCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllUsersCompletedEventArgs)
    
    ''' <summary>
    ''' GetAllowProfileEdit and GetAllowSpoilage, next, are two separate callbacks with separate
    ''' argument types, so each one must be subscribed on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllowProfileEditCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllowProfileEditCompletedEventArgs)
    
    ''' <summary>
    ''' Raising a GetAllowSpoilage event calls only the handlers attached at that moment. A handler
    ''' added after the event has fired does not receive that earlier result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllowSpoilageCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllowSpoilageCompletedEventArgs)
    
    ''' <summary>
    ''' GetAllowedFileExtension results arrive only through this type, which pairs with
    ''' GetAllowedFileExtensionCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAllowedFileExtensionCompletedEventHandler(ByVal sender As Object, ByVal e As GetAllowedFileExtensionCompletedEventArgs)
    
    ''' <summary>
    ''' GetAppFileList and GetAppVersion, next, are distinct types. A screen that needs both results
    ''' must handle two events, and nothing in these signatures sets which one completes first.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAppFileListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAppFileListCompletedEventArgs)
    
    ''' <summary>
    ''' The GetAppVersion callback has its own argument class, separate from the file-list handler
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAppVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GetAppVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Declaration order inside the namespace has no effect at run time. This type can be used
    ''' anywhere as SymphonyWS.GetArchiveProjectComponentsCompletedEventHandler, or by its short
    ''' name after Imports SymphonyWS.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetArchiveProjectComponentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchiveProjectComponentsCompletedEventArgs)
    
    ''' <summary>
    ''' In a GetArchiveProjectNotes handler, e is passed ByVal. Assigning a new object to e inside
    ''' the handler is therefore not seen by the raiser or by handlers that run later.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetArchiveProjectNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchiveProjectNotesCompletedEventArgs)
    
    ''' <summary>
    ''' Archive and current lookups are separate callbacks. GetArchiveProjectTicket here and
    ''' GetProjectTicket further down carry different argument types, and the archive notes,
    ''' components and workflow handlers likewise differ from their current counterparts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetArchiveProjectTicketCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchiveProjectTicketCompletedEventArgs)
    
    ''' <summary>
    ''' GetArchiveProjectWorkflow results come only through this type, paired with
    ''' GetArchiveProjectWorkflowCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetArchiveProjectWorkflowCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchiveProjectWorkflowCompletedEventArgs)
    
    ''' <summary>
    ''' Like every handler in this file, the GetArchiveTransactionRequest delegate has exactly two
    ''' parameters and no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetArchiveTransactionRequestCompletedEventHandler(ByVal sender As Object, ByVal e As GetArchiveTransactionRequestCompletedEventArgs)
    
    ''' <summary>
    ''' One method can be attached to several GetAttachedFile events at once. It can tell the
    ''' sources apart by comparing sender against each instance it subscribed to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetAttachedFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetAttachedFileCompletedEventArgs)
    
    ''' <summary>
    ''' GetCategoryOptions and GetJobCategoryOptions, further down, are separate types with separate
    ''' argument classes. Wiring one handler for both does not compile.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCategoryOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetCategoryOptionsCompletedEventArgs)
    
    ''' <summary>
    ''' GetClientAttachments, GetOperatorAttachments, GetProjectAttachments and
    ''' GetJobTicketAttachments each have their own argument type. Each kind of attachment result is
    ''' therefore subscribed to separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetClientAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClientAttachmentsCompletedEventArgs)
    
    ''' <summary>
    ''' The GetClientSLA callback pairs only with GetClientSLACompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetClientSLACompletedEventHandler(ByVal sender As Object, ByVal e As GetClientSLACompletedEventArgs)
    
    ''' <summary>
    ''' GetCostCodeInfoForSite and GetCostCodesForSite, next, are distinct operations with distinct
    ''' argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCostCodeInfoForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetCostCodeInfoForSiteCompletedEventArgs)
    
    ''' <summary>
    ''' This is the counterpart of the cost-code info handler above. The results of one are never
    ''' delivered through the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCostCodesForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetCostCodesForSiteCompletedEventArgs)
    
    ''' <summary>
    ''' GetCurrentActivity is declared Public, so code outside the SymphonyWS namespace can declare
    ''' handlers, fields and parameters of this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCurrentActivityCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentActivityCompletedEventArgs)
    
    ''' <summary>
    ''' GetCurrentStaffStatus and GetCurrentStaffStatusInfo, next, are separate callbacks with
    ''' separate argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCurrentStaffStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentStaffStatusCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Info variant of the staff-status callback above, and it is subscribed
    ''' independently of it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCurrentStaffStatusInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCurrentStaffStatusInfoCompletedEventArgs)
    
    ''' <summary>
    ''' GetCustomerInfo results arrive only through this type. A handler for any other customer
    ''' operation in this file does not match its signature.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetCustomerInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetCustomerInfoCompletedEventArgs)
    
    ''' <summary>
    ''' GetEmailNotification, GetEmailNotificationRecord and GetEmailNotifications are three
    ''' separate types. The singular and plural forms are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEmailNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailNotificationCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Record variant of the e-mail notification callbacks. It has its own argument
    ''' class and its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEmailNotificationRecordCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailNotificationRecordCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plural form. Its handler takes GetEmailNotificationsCompletedEventArgs, not the
    ''' singular argument type declared two entries above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEmailNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEmailNotificationsCompletedEventArgs)
    
    ''' <summary>
    ''' Back and fore colours arrive through separate callbacks, one per operation. Nothing in these
    ''' signatures ties the two results together or fixes which one completes first, so a display
    ''' needing both must wait for each independently.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEstimatedBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetEstimatedBackColorCompletedEventArgs)
    
    ''' <summary>
    ''' This is the fore-colour half of the estimated pair. Its handler takes
    ''' GetEstimatedForeColorCompletedEventArgs and cannot be attached to the back-colour event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEstimatedForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetEstimatedForeColorCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers in a multicast invocation run one after another on the raising call. A slow
    ''' GetEvents handler therefore delays every handler attached after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetEventsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEventsCompletedEventArgs)
    
    ''' <summary>
    ''' GetFileAgent results come only through this delegate type and its matching argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFileAgentCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileAgentCompletedEventArgs)
    
    ''' <summary>
    ''' GetFileSize and GetMaxFileSize, further down, are different operations with different
    ''' argument types, so their handlers are separate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFileSizeCompletedEventHandler(ByVal sender As Object, ByVal e As GetFileSizeCompletedEventArgs)
    
    ''' <summary>
    ''' The GetFirmPortalBanner callback is separate from the configuration and results callbacks
    ''' that follow, and each has its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmPortalBannerCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmPortalBannerCompletedEventArgs)
    
    ''' <summary>
    ''' GetFirmPortalConfiguration1 and GetFirmPortalConfiguration, declared next, are distinct
    ''' delegate types with distinct argument classes. A handler written for one cannot be attached
    ''' to the other's event, and each receives only its own operation's results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmPortalConfiguration1CompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmPortalConfiguration1CompletedEventArgs)
    
    ''' <summary>
    ''' Handlers meant for the unnumbered GetFirmPortalConfiguration operation attach here, with
    ''' GetFirmPortalConfigurationCompletedEventArgs as their second parameter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmPortalConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmPortalConfigurationCompletedEventArgs)
    
    ''' <summary>
    ''' Like the configuration pair above, GetFirmPortalResults1 and GetFirmPortalResults are
    ''' separate callbacks with separate argument types, and subscribing to one never delivers the
    ''' other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmPortalResults1CompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmPortalResults1CompletedEventArgs)
    
    ''' <summary>
    ''' The unnumbered GetFirmPortalResults callback takes GetFirmPortalResultsCompletedEventArgs,
    ''' so a handler typed for the 1 variant does not convert to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmPortalResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmPortalResultsCompletedEventArgs)
    
    ''' <summary>
    ''' GetFirmUserAutoFillColumns, GetFirmUserAutoFill and GetFirmUserAutoFillData are three
    ''' distinct callbacks. Code that issues more than one of these operations needs a handler on
    ''' each event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmUserAutoFillColumnsCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmUserAutoFillColumnsCompletedEventArgs)
    
    ''' <summary>
    ''' This is the middle member of the auto-fill trio. Its argument type is
    ''' GetFirmUserAutoFillCompletedEventArgs and nothing else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmUserAutoFillCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmUserAutoFillCompletedEventArgs)
    
    ''' <summary>
    ''' The Data variant of auto-fill is subscribed separately from the two auto-fill handlers
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFirmUserAutoFillDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetFirmUserAutoFillDataCompletedEventArgs)
    
    ''' <summary>
    ''' GetFleetByID results arrive only through this type and its paired argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetFleetByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetFleetByIDCompletedEventArgs)
    
    ''' <summary>
    ''' GetInstanceLogo has its own callback type. A handler attached here receives nothing from the
    ''' portal banner operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetInstanceLogoCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstanceLogoCompletedEventArgs)
    
    ''' <summary>
    ''' GetJSDFormattedColumns, GetJSDLayout and GetJSDTabs are three separate types, each with its
    ''' own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJSDFormattedColumnsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJSDFormattedColumnsCompletedEventArgs)
    
    ''' <summary>
    ''' GetJSDLayout is distinct from GetPSDLayout further down. The two prefixes differ by one
    ''' letter, so check the argument type when wiring a handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJSDLayoutCompletedEventHandler(ByVal sender As Object, ByVal e As GetJSDLayoutCompletedEventArgs)
    
    ''' <summary>
    ''' The GetJSDTabs callback pairs only with GetJSDTabsCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJSDTabsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJSDTabsCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobCategoryOptions is distinct from GetCategoryOptions above, even though the two names
    ''' overlap.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobCategoryOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobCategoryOptionsCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobList and GetProjectList, further down, are separate callbacks with separate argument
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobListCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobListCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobRunRate results arrive through this type alone.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobRunRateCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobRunRateCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobSchedules and GetMySchedule, further down, are separate types. Note the plural here
    ''' and the singular there.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobSchedulesCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobSchedulesCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTableColumns is distinct from the JSD formatted-columns and auto-fill-columns
    ''' callbacks, and each has its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTableColumnsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTableColumnsCompletedEventArgs)
    
    ''' <summary>
    ''' The GetJobTemplateField callback pairs only with GetJobTemplateFieldCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTemplateFieldCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTemplateFieldCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketArchive is a job-ticket callback distinct from GetArchiveProjectTicket above,
    ''' with its own argument type, so the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketArchiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketArchiveCompletedEventArgs)
    
    ''' <summary>
    ''' Each GetJobTicket callback in this file, this Attachments one included, has its own argument
    ''' class. A handler written for one cannot be attached to another.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketAttachmentsCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketAudits results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketAuditsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketAuditsCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketByGUID has its own argument type, separate from GetJobTicket below. Code that
    ''' issues both kinds of lookup must subscribe to both events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketByGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketByGUIDCompletedEventArgs)
    
    ''' <summary>
    ''' The GetJobTicketCharges callback is separate from the headers, notes and vendors callbacks
    ''' that follow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketChargesCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketChargesCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plain GetJobTicket callback, paired only with GetJobTicketCompletedEventArgs.
    ''' The Archive and ByGUID operations report through their own events.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketHeaders has its own callback type and argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketHeadersCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketHeadersCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketNotes is distinct from GetProjectNotes and GetArchiveProjectNotes, each of which
    ''' has its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketNotesCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobTicketVendors is separate from GetAllSiteVendors above, and the two do not share
    ''' handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketVendorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketVendorsCompletedEventArgs)
    
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive. A second type whose name differed from
    ''' GetJobTicketWorkFlowCompletedEventHandler only in the case of Flow would clash with this
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobTicketWorkFlowCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobTicketWorkFlowCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobUnusedFields and GetJobUnusedFieldsFilter, next, are distinct callbacks with distinct
    ''' argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobUnusedFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobUnusedFieldsCompletedEventArgs)
    
    ''' <summary>
    ''' This is the Filter variant of the unused-fields callback, and it is subscribed separately
    ''' from the one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobUnusedFieldsFilterCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobUnusedFieldsFilterCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobsCancelled, GetJobsCompleted, GetJobsInDispatchQueue and GetJobsPending are four
    ''' separate types, one event each.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobsCancelledCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobsCancelledCompletedEventArgs)
    
    ''' <summary>
    ''' The doubled word is the operation name GetJobsCompleted followed by the Completed suffix
    ''' that every handler here carries. It is the callback for that one operation, not a general
    ''' completion hook for job calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobsCompletedCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobsCompletedCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobsInDispatchQueue and GetProjectsInDispatchQueue, further down, are different
    ''' operations with different argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobsInDispatchQueueCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobsInDispatchQueueCompletedEventArgs)
    
    ''' <summary>
    ''' GetJobsPending results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetJobsPendingCompletedEventHandler(ByVal sender As Object, ByVal e As GetJobsPendingCompletedEventArgs)
    
    ''' <summary>
    ''' GetLastError is delivered in the same way as the other operations here, through its own
    ''' delegate and argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetLastErrorCompletedEventHandler(ByVal sender As Object, ByVal e As GetLastErrorCompletedEventArgs)
    
    ''' <summary>
    ''' GetListOfReports and GetListOfVouchers, next, are separate callbacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetListOfReportsCompletedEventHandler(ByVal sender As Object, ByVal e As GetListOfReportsCompletedEventArgs)
    
    ''' <summary>
    ''' The GetListOfVouchers callback pairs only with GetListOfVouchersCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetListOfVouchersCompletedEventHandler(ByVal sender As Object, ByVal e As GetListOfVouchersCompletedEventArgs)
    
    ''' <summary>
    ''' GetLockOutDuration, GetLockOutLimit and GetLoginAttempts are three distinct types. A form
    ''' that shows all three needs three handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetLockOutDurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetLockOutDurationCompletedEventArgs)
    
    ''' <summary>
    ''' GetLockOutLimit has its own callback, separate from the duration callback above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetLockOutLimitCompletedEventHandler(ByVal sender As Object, ByVal e As GetLockOutLimitCompletedEventArgs)
    
    ''' <summary>
    ''' GetLoginAttempts results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetLoginAttemptsCompletedEventHandler(ByVal sender As Object, ByVal e As GetLoginAttemptsCompletedEventArgs)
    
    ''' <summary>
    ''' GetMaxFileSize is distinct from GetFileSize above and from GetMaxRequestLength, next.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMaxFileSizeCompletedEventHandler(ByVal sender As Object, ByVal e As GetMaxFileSizeCompletedEventArgs)
    
    ''' <summary>
    ''' The GetMaxRequestLength callback has its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMaxRequestLengthCompletedEventHandler(ByVal sender As Object, ByVal e As GetMaxRequestLengthCompletedEventArgs)
    
    ''' <summary>
    ''' GetMeteredJobTypes is separate from GetAllSiteJobTypes and GetPersonnelJobTypes, and each
    ''' has its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMeteredJobTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetMeteredJobTypesCompletedEventArgs)
    
    ''' <summary>
    ''' The spelling GetMulitSite must stay as it is, because it matches the
    ''' GetMulitSiteBackColorCompletedEventArgs type. Correcting it here alone would break every
    ''' handler declared against this name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMulitSiteBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetMulitSiteBackColorCompletedEventArgs)
    
    ''' <summary>
    ''' This uses the same spelling as the back-colour handler above and is tied to
    ''' GetMulitSiteForeColorCompletedEventArgs in the same way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMulitSiteForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetMulitSiteForeColorCompletedEventArgs)
    
    ''' <summary>
    ''' GetMySchedule and GetMyStatusPanel, next, are separate callbacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMyScheduleCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyScheduleCompletedEventArgs)
    
    ''' <summary>
    ''' GetMyStatusPanel results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetMyStatusPanelCompletedEventHandler(ByVal sender As Object, ByVal e As GetMyStatusPanelCompletedEventArgs)
    
    ''' <summary>
    ''' GetObjectLockInfo and GetObjectLocks, next, are distinct types. Their names differ only in
    ''' the ending.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetObjectLockInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetObjectLockInfoCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plural lock callback. It takes GetObjectLocksCompletedEventArgs, not the
    ''' LockInfo argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetObjectLocksCompletedEventHandler(ByVal sender As Object, ByVal e As GetObjectLocksCompletedEventArgs)
    
    ''' <summary>
    ''' GetOperatingHours has its own callback type and argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetOperatingHoursCompletedEventHandler(ByVal sender As Object, ByVal e As GetOperatingHoursCompletedEventArgs)
    
    ''' <summary>
    ''' GetOperatorAttachments is separate from the client, project and job-ticket attachment
    ''' callbacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetOperatorAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOperatorAttachmentsCompletedEventArgs)
    
    ''' <summary>
    ''' GetPSDInfo and GetPSDLayout, next, are distinct callbacks with distinct argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPSDInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetPSDInfoCompletedEventArgs)
    
    ''' <summary>
    ''' GetPSDLayout is not interchangeable with GetJSDLayout above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPSDLayoutCompletedEventHandler(ByVal sender As Object, ByVal e As GetPSDLayoutCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonByRow uses Person rather than Personnel. It is a separate type from
    ''' GetPersonnelByID, next.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonByRowCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonByRowCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelByID results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelByIDCompletedEventArgs)
    
    ''' <summary>
    ''' The GetPersonnelBySearch callback takes GetPersonnelBySearchCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelBySearchCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelBySearchCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelBySearchForSite is a separate operation from GetPersonnelBySearch above. Its
    ''' results arrive only through this handler type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelBySearchForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelBySearchForSiteCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelConfigurationData has its own callback, separate from the other Personnel
    ''' callbacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelConfigurationDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelConfigurationDataCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelJobTypes and GetPersonnelProjectTypes, further down, are separate types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelJobTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelJobTypesCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelMatches results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelMatchesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelMatchesCompletedEventArgs)
    
    ''' <summary>
    ''' This is the project-types counterpart of the job-types callback two entries above, and each
    ''' one is subscribed on its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelProjectTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelProjectTypesCompletedEventArgs)
    
    ''' <summary>
    ''' GetPersonnelSites is distinct from GetActiveSites above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPersonnelSitesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPersonnelSitesCompletedEventArgs)
    
    ''' <summary>
    ''' GetPopupConfiguration and GetPopupConfigurationList, next, are separate callbacks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPopupConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopupConfigurationCompletedEventArgs)
    
    ''' <summary>
    ''' This is the List variant of popup configuration, with its own argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPopupConfigurationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopupConfigurationListCompletedEventArgs)
    
    ''' <summary>
    ''' GetPopupSelection, GetPopupSelectionSource and GetPopupSelections are three distinct types.
    ''' The singular and plural forms do not share handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPopupSelectionCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopupSelectionCompletedEventArgs)
    
    ''' <summary>
    ''' The Source variant of popup selection is subscribed separately.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPopupSelectionSourceCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopupSelectionSourceCompletedEventArgs)
    
    ''' <summary>
    ''' This is the plural popup-selection callback. It takes GetPopupSelectionsCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPopupSelectionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPopupSelectionsCompletedEventArgs)
    
    ''' <summary>
    ''' GetPreviewImageByID and GetPreviewImage, next, are separate callbacks with separate argument
    ''' types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviewImageByIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviewImageByIDCompletedEventArgs)
    
    ''' <summary>
    ''' The plain GetPreviewImage callback does not receive ByID results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPreviewImageCompletedEventHandler(ByVal sender As Object, ByVal e As GetPreviewImageCompletedEventArgs)
    
    ''' <summary>
    ''' Priority colours follow the same split as the estimated colours: one callback for the back
    ''' colour and one for the fore colour, each with its own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPriorityBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetPriorityBackColorCompletedEventArgs)
    
    ''' <summary>
    ''' This is the fore-colour half of the priority pair. It pairs only with
    ''' GetPriorityForeColorCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetPriorityForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetPriorityForeColorCompletedEventArgs)
    
    ''' <summary>
    ''' GetProductionResources is separate from the GetResource callbacks further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProductionResourcesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProductionResourcesCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectAttachments results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectAttachmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectAttachmentsCompletedEventArgs)
    
    ''' <summary>
    ''' A GetProjectComponents handler receives GetProjectComponentsCompletedEventArgs and nothing
    ''' else.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectComponentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectComponentsCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectInfo has its own callback type and argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectInfoCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectJobMenu results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectJobMenuCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectJobMenuCompletedEventArgs)
    
    ''' <summary>
    ''' The GetProjectList callback is separate from GetJobList above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectListCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectListCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectNotes has its own argument class, distinct from the job-ticket notes callback.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectNotesCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectNotesCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectTasks results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectTasksCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectTasksCompletedEventArgs)
    
    ''' <summary>
    ''' A GetProjectTicket handler takes GetProjectTicketCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectTicketCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectTicketCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectWorkflow is separate from GetJobTicketWorkFlow above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectWorkflowCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectWorkflowCompletedEventArgs)
    
    ''' <summary>
    ''' Projected colours are likewise split into a back-colour callback and a fore-colour callback
    ''' with separate argument types.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectedBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectedBackColorCompletedEventArgs)
    
    ''' <summary>
    ''' This is the fore-colour half of the projected pair. Projected and Project differ by two
    ''' letters, so match the argument type carefully when wiring handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectedForeColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectedForeColorCompletedEventArgs)
    
    ''' <summary>
    ''' GetProjectsInDispatchQueue is separate from GetJobsInDispatchQueue above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProjectsInDispatchQueueCompletedEventHandler(ByVal sender As Object, ByVal e As GetProjectsInDispatchQueueCompletedEventArgs)
    
    ''' <summary>
    ''' GetProxiesForUser results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetProxiesForUserCompletedEventHandler(ByVal sender As Object, ByVal e As GetProxiesForUserCompletedEventArgs)
    
    ''' <summary>
    ''' The GetQCForJobStep callback pairs only with GetQCForJobStepCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetQCForJobStepCompletedEventHandler(ByVal sender As Object, ByVal e As GetQCForJobStepCompletedEventArgs)
    
    ''' <summary>
    ''' GetQCForJobStepRow has its own argument type, distinct from GetQCForJobStep above, so
    ''' handlers for the two are not interchangeable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetQCForJobStepRowCompletedEventHandler(ByVal sender As Object, ByVal e As GetQCForJobStepRowCompletedEventArgs)
    
    ''' <summary>
    ''' GetRequestor has its own callback type and argument class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRequestorCompletedEventHandler(ByVal sender As Object, ByVal e As GetRequestorCompletedEventArgs)
    
    ''' <summary>
    ''' GetResourceByGUID and GetResourceByName, next, are distinct callbacks. A lookup by one key
    ''' reports only through its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetResourceByGUIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceByGUIDCompletedEventArgs)
    
    ''' <summary>
    ''' This is the by-name resource callback, subscribed separately from the by-GUID one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetResourceByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceByNameCompletedEventArgs)
    
    ''' <summary>
    ''' GetResourceInfoForOrchestra is separate from both resource lookups above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetResourceInfoForOrchestraCompletedEventHandler(ByVal sender As Object, ByVal e As GetResourceInfoForOrchestraCompletedEventArgs)
    
    ''' <summary>
    ''' GetRoleInfo, GetRoleSearch and GetRoles are three distinct types, each with its own event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRoleInfoCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleInfoCompletedEventArgs)
    
    ''' <summary>
    ''' GetRoleSearch results arrive only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRoleSearchCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoleSearchCompletedEventArgs)
    
    ''' <summary>
    ''' The plural GetRoles callback takes GetRolesCompletedEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRolesCompletedEventHandler(ByVal sender As Object, ByVal e As GetRolesCompletedEventArgs)
    
    ''' <summary>
    ''' GetRouteLimitedMessage has its own callback type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRouteLimitedMessageCompletedEventHandler(ByVal sender As Object, ByVal e As GetRouteLimitedMessageCompletedEventArgs)
    
    ''' <summary>
    ''' GetRoutingPartnersForSite results come only through this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRoutingPartnersForSiteCompletedEventHandler(ByVal sender As Object, ByVal e As GetRoutingPartnersForSiteCompletedEventArgs)
    
    ''' <summary>
    ''' GetRushBackColor is one of several back-colour callbacks in this file, alongside the
    ''' estimated, MulitSite, priority and projected ones. Each has its own argument class, so a
    ''' single handler signature cannot serve more than one of them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub GetRushBackColorCompletedEventHandler(ByVal sender As Object, ByVal e As GetRushBackColorCompletedEventArgs)
    
End Namespace
