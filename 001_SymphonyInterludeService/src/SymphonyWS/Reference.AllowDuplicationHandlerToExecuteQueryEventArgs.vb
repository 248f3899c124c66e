Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AllowDuplicationCompletedEventHandler(ByVal sender As Object, ByVal e As AllowDuplicationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AllowFirmDuplicationCompletedEventHandler(ByVal sender As Object, ByVal e As AllowFirmDuplicationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.17929"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/MidaRix/SymphonyWebService")>  _
    Public Enum Databases
        
        '''<remarks/>
        JOBS
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AcceptJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As AcceptJobTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddBannerConfiguration1CompletedEventHandler(ByVal sender As Object, ByVal e As AddBannerConfiguration1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddBannerConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As AddBannerConfigurationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddChargeToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddChargeToJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddDistributionContactCompletedEventHandler(ByVal sender As Object, ByVal e As AddDistributionContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddPopupDisplayFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddPopupDisplayFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddPopupSearchonItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddPopupSearchonItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddRecordGetIDCompletedEventHandler(ByVal sender As Object, ByVal e As AddRecordGetIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddResourceToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddResourceToJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddStaffMemberToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddStaffMemberToJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddStepToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddStepToJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AddVendorToJobCompletedEventHandler(ByVal sender As Object, ByVal e As AddVendorToJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AdjustToClientTimeZoneCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustToClientTimeZoneCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AdjustToServerTimeZoneCompletedEventHandler(ByVal sender As Object, ByVal e As AdjustToServerTimeZoneCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendChunkToClientFileCompletedEventHandler(ByVal sender As Object, ByVal e As AppendChunkToClientFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendFloorToSiteCompletedEventHandler(ByVal sender As Object, ByVal e As AppendFloorToSiteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendNotificationAddressCompletedEventHandler(ByVal sender As Object, ByVal e As AppendNotificationAddressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendPersonnelHoursCompletedEventHandler(ByVal sender As Object, ByVal e As AppendPersonnelHoursCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendPersonnelSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As AppendPersonnelSkillsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendRoutingPartnerCompletedEventHandler(ByVal sender As Object, ByVal e As AppendRoutingPartnerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendSiteFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteFeedbackCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendSiteFirmUserAutoFillCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteFirmUserAutoFillCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendSiteJobQCCompletedEventHandler(ByVal sender As Object, ByVal e As AppendSiteJobQCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendTimeClockEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As AppendTimeClockEntriesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AppendVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As AppendVoucherCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ArchiveFeedBackCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveFeedBackCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ArchiveJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveJobTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ArchiveProjectCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveProjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ArchiveQCCompletedEventHandler(ByVal sender As Object, ByVal e As ArchiveQCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub AssignJobToProjectCompletedEventHandler(ByVal sender As Object, ByVal e As AssignJobToProjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckPersonnelExistsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckPersonnelExistsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckTimeKeeperExistsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckTimeKeeperExistsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CheckUserExistsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUserExistsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ClearLoginAttemptsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Clear_WhoseOnCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CloneStepOnJobCompletedEventHandler(ByVal sender As Object, ByVal e As CloneStepOnJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CloneStepOnProjectCompletedEventHandler(ByVal sender As Object, ByVal e As CloneStepOnProjectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CloneVendorOnJobCompletedEventHandler(ByVal sender As Object, ByVal e As CloneVendorOnJobCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CreateGCSJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As CreateGCSJobTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CreateJobTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateJobTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CreateJobTicketCompletedEventHandler(ByVal sender As Object, ByVal e As CreateJobTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CreateProjTicketCompletedEventHandler(ByVal sender As Object, ByVal e As CreateProjTicketCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub CreateProjectTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateProjectTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteAttachedFileCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAttachedFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteFirmUserResultsFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFirmUserResultsFieldsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteFirmUserSearchFieldsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFirmUserSearchFieldsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteFloorInSiteCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteFloorInSiteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobCategoryOptionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobCategoryOptionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobFileAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobTemplateCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobTemplateCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobTemplateFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobTemplateFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobTemplatelabelCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobTemplatelabelCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteJobTicketWorkflowCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteJobTicketWorkflowCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteNotificationAddressCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteNotificationAddressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteNotificationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeletePersonnelHoursCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePersonnelHoursCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeletePersonnelSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePersonnelSkillsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeletePopupDisplayFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePopupDisplayFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeletePopupSearchonItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePopupSearchonItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteProjectFileAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteProjectFileAttachmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteRoutingPartnerCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteRoutingPartnerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteDefinedReasonCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteDefinedReasonCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteFeedbackCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteFeedbackCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteFirmUserAutoFillCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteFirmUserAutoFillCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteHolidaysCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteHolidaysCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteJobQCCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteJobQCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSitePersonnelLevelsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSitePersonnelLevelsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteProjectTaskCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteProjectTaskCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteProjectTemplateCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteProjectTemplateCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteProjectTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteProjectTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteProjectTemplateFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteProjectTemplateFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteProjectTemplateOptionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteProjectTemplateOptionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteSkillCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteSkillCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteSiteTimeClockItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSiteTimeClockItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteStaffScheduleDayCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteStaffScheduleDayCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteTempFilesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTempFilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteTimeClockEntriesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTimeClockEntriesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteUserProxyCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserProxyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteUserSettingsCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUserSettingsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DeleteVoucherCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteVoucherCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_ClientsCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_ClientsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_ContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_CostCodesCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_CostCodesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_CustomerCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_CustomerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_Customer_Cost_CodesCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_Customer_Cost_CodesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_EquipmentCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_EquipmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_FleetCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_FleetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_HelpCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_HelpCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_MattersCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_MattersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_MenuItemsCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_MenuItemsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_PersonnelCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_PersonnelCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_RequestorsCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_RequestorsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_SALESREPCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_SALESREPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_ShipperCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_ShipperCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_Shipper_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_Shipper_ContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_VendorCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_VendorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub Delete_Vendor_ContactCompletedEventHandler(ByVal sender As Object, ByVal e As Delete_Vendor_ContactCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DropTransactionCompletedEventHandler(ByVal sender As Object, ByVal e As DropTransactionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DuplicateJobTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateJobTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DuplicateSiteCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateSiteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub DuplicateSiteProjectTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As DuplicateSiteProjectTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub EstablishObjectLockCompletedEventHandler(ByVal sender As Object, ByVal e As EstablishObjectLockCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ExecuteQueryCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteQueryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ExecuteScalarCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteScalarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929")>  _
    Public Delegate Sub ExecuteScalarInTranCompletedEventHandler(ByVal sender As Object, ByVal e As ExecuteScalarInTranCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.17929"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ExecuteQueryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values of the completed call. Only element 0 is ever read, as the
        ''' DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create it. The exception and cancelled flag go
        ''' to the base class, which decides whether Result may be read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' VB requires MyBase.New to be the first statement, so the base state is set before
            ' results is stored.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this keeps the caller's own array rather than a copy,
            ' and Result reads element 0 of it at the time Result is called. Nothing here checks
            ' the array's length or whether it is Nothing, so the constructor always succeeds and
            ' any problem with the array only shows up when Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' This must stay before the index below. If the call failed, reading Result throws
                ' a TargetInvocationException that wraps Error. If the call was cancelled, it
                ' throws an InvalidOperationException. So a handler should check e.Error and
                ' e.Cancelled before touching Result. A failed call then never reaches results(0),
                ' even when results holds nothing.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as Nothing. An element of any other type raises
                ' InvalidCastException. An empty or missing array raises an exception here rather
                ' than returning Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
End Namespace
