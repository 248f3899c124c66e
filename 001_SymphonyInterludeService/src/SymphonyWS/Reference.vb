' A SOAP client for the Symphony web service, built on SoapHttpClientProtocol, whose endpoint
' comes from application settings. The constructor, the shadowed Url property and the shadowed
' UseDefaultCredentials property share the useDefaultCredentialsSetExplicitly flag. That flag
' records whether a caller chose the credential mode; while it is false, moving Url off a local
' file-system address turns default credentials back off. The class also exposes one completion
' event per named service operation, each typed by its own handler delegate.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below, not straight to the base
            ' property.
            Me.Url = My.MySettings.Default.Symphony_Interlude_Service_SymphonyWS_SymphonyWebService
            ' If IsLocalFileSystemWebService reports the URL as local, default credentials are
            ' switched on automatically; for any other URL the base setting is left as it was.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Must follow the previous line. That assignment went through the shadowed setter,
                ' which marks the flag true, so it is reset here to record that the choice was
                ' automatic and not the caller's.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set true, so later Url changes never alter
                ' UseDefaultCredentials on their own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can undo an automatic credential
        ''' choice; code holding the object through a base-class reference bypasses this logic.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Worked case: built with a local URL, the flag is false and default credentials
                ' are on. Setting Url to a remote address then meets all three conditions, so
                ' credentials are turned off. Had the caller set UseDefaultCredentials first, the
                ' flag would be true and that choice would stay.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly, leaving the flag false, so this reset
                    ' does not count as a caller's explicit choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base Url is updated last because the checks above compare the old base Url
                ' with the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadowed so that every assignment by a caller is remembered as explicit, which stops the
        ''' Url setter from overriding it later.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Set even when the value is unchanged. Once true, only the constructor's
                ' local-URL branch sets it back to false.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' One completion event per service operation, each with a delegate type named after that
        ''' operation; handlers attached here receive that operation's completion notice.
        ''' </summary>
        Public Event GetSummaryImpressionsForRangeCompleted As GetSummaryImpressionsForRangeCompletedEventHandler
        
        Public Event GetUtilizationForRangeCompleted As GetUtilizationForRangeCompletedEventHandler
        
        Public Event GetTurnAroundForRangeCompleted As GetTurnAroundForRangeCompletedEventHandler
        
        Public Event CheckUserExistsCompleted As CheckUserExistsCompletedEventHandler
        
        Public Event CheckPersonnelExistsCompleted As CheckPersonnelExistsCompletedEventHandler
        
        Public Event CheckTimeKeeperExistsCompleted As CheckTimeKeeperExistsCompletedEventHandler
        
        Public Event GetPersonnelJobTypesCompleted As GetPersonnelJobTypesCompletedEventHandler
        
        Public Event GetPersonnelProjectTypesCompleted As GetPersonnelProjectTypesCompletedEventHandler
        
        Public Event GetListOfReportsCompleted As GetListOfReportsCompletedEventHandler
        
        Public Event GenerateFirmNoCompleted As GenerateFirmNoCompletedEventHandler
        
        Public Event GetResourceInfoForOrchestraCompleted As GetResourceInfoForOrchestraCompletedEventHandler
        
        Public Event GetUserSiteDashboardsCompleted As GetUserSiteDashboardsCompletedEventHandler
        
        Public Event GetClientAttachmentsCompleted As GetClientAttachmentsCompletedEventHandler
        
        Public Event GetOperatorAttachmentsCompleted As GetOperatorAttachmentsCompletedEventHandler
        
        Public Event DeleteJobTicketWorkflowCompleted As DeleteJobTicketWorkflowCompletedEventHandler
        
        Public Event FeedBackLegendCompleted As FeedBackLegendCompletedEventHandler
        
        Public Event SupportDetailsCompleted As SupportDetailsCompletedEventHandler
        
        Public Event GetCyvitraBillInfoCompleted As GetCyvitraBillInfoCompletedEventHandler
        
        Public Event GetVendorInfoCompleted As GetVendorInfoCompletedEventHandler
        
        Public Event Update_Vendor_ContactCompleted As Update_Vendor_ContactCompletedEventHandler
        
        Public Event Delete_Vendor_ContactCompleted As Delete_Vendor_ContactCompletedEventHandler
        
        Public Event GetJobTicketNotesCompleted As GetJobTicketNotesCompletedEventHandler
        
        Public Event GetJobTicketAuditsCompleted As GetJobTicketAuditsCompletedEventHandler
        
        Public Event GetJobTicketAttachmentsCompleted As GetJobTicketAttachmentsCompletedEventHandler
        
        Public Event GetArchiveTransactionRequestCompleted As GetArchiveTransactionRequestCompletedEventHandler
        
        Public Event ArchiveJobTicketCompleted As ArchiveJobTicketCompletedEventHandler
        
        Public Event ArchiveProjectCompleted As ArchiveProjectCompletedEventHandler
        
        Public Event ArchiveFeedBackCompleted As ArchiveFeedBackCompletedEventHandler
        
        Public Event ArchiveQCCompleted As ArchiveQCCompletedEventHandler
        
        Public Event GetSiteDefinedReasonsCompleted As GetSiteDefinedReasonsCompletedEventHandler
        
        Public Event DeleteSiteDefinedReasonCompleted As DeleteSiteDefinedReasonCompletedEventHandler
        
        Public Event GetShippersInfoCompleted As GetShippersInfoCompletedEventHandler
        
        Public Event Update_Shippers_ContactCompleted As Update_Shippers_ContactCompletedEventHandler
        
        Public Event Delete_Shipper_ContactCompleted As Delete_Shipper_ContactCompletedEventHandler
        
        Public Event Get_FleetCompleted As Get_FleetCompletedEventHandler
        
        Public Event GetFleetByIDCompleted As GetFleetByIDCompletedEventHandler
        
        Public Event Update_FleetCompleted As Update_FleetCompletedEventHandler
        
        Public Event Delete_FleetCompleted As Delete_FleetCompletedEventHandler
        
        Public Event IsValidPersonnelCompleted As IsValidPersonnelCompletedEventHandler
        
        Public Event GetSalesPersonByRowCompleted As GetSalesPersonByRowCompletedEventHandler
        
        Public Event GetJobListCompleted As GetJobListCompletedEventHandler
        
        Public Event GetProjectInfoCompleted As GetProjectInfoCompletedEventHandler
        
        Public Event CreateProjTicketCompleted As CreateProjTicketCompletedEventHandler
        
        Public Event UpdateProjTicketCompleted As UpdateProjTicketCompletedEventHandler
        
        Public Event GetAllSiteJobTypesCompleted As GetAllSiteJobTypesCompletedEventHandler
        
        Public Event GetSiteSuperUsersCompleted As GetSiteSuperUsersCompletedEventHandler
        
        Public Event GetSiteOpenJTbyStaffIDCompleted As GetSiteOpenJTbyStaffIDCompletedEventHandler
        
        Public Event GetSiteOpenJTbyStatusCompleted As GetSiteOpenJTbyStatusCompletedEventHandler
        
        Public Event GetSiteOpenPTbyStaffIDCompleted As GetSiteOpenPTbyStaffIDCompletedEventHandler
        
        Public Event GetSiteOpenPTbyStatusCompleted As GetSiteOpenPTbyStatusCompletedEventHandler
        
        Public Event GetSummaryOpenJobsByTypeCompleted As GetSummaryOpenJobsByTypeCompletedEventHandler
        
        Public Event GetSummaryStaffingNext12Completed As GetSummaryStaffingNext12CompletedEventHandler
        
        Public Event GetSummaryStaffingNext24Completed As GetSummaryStaffingNext24CompletedEventHandler
        
        Public Event GetSummaryOpenProjectsByTypeCompleted As GetSummaryOpenProjectsByTypeCompletedEventHandler
        
        Public Event GetSummaryOfEmailNotifactionsCompleted As GetSummaryOfEmailNotifactionsCompletedEventHandler
        
        Public Event GetJobsCompletedCompleted As GetJobsCompletedCompletedEventHandler
        
        Public Event GetJobsCancelledCompleted As GetJobsCancelledCompletedEventHandler
        
        Public Event GetMyStatusPanelCompleted As GetMyStatusPanelCompletedEventHandler
        
        ''' <summary>
        ''' Last of the completion events. Like the others, it has no handler until a caller
        ''' attaches one with AddHandler or through a WithEvents field.
        ''' </summary>
        Public Event UpdateSiteThemeCompleted As UpdateSiteThemeCompletedEventHandler
        
    End Class
    
End Namespace
