Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event Wcp_GetConsSpecsCompleted As Wcp_GetConsSpecsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetSpecsListCompleted As Wcp_GetSpecsListCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetCurrent_AEPatientsCompleted As Wcp_GetCurrent_AEPatientsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetCurrentInpatsCompleted As Wcp_GetCurrentInpatsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetCurrent_OutpatientsCompleted As Wcp_GetCurrent_OutpatientsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetDemographicsCompleted As Wcp_GetDemographicsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetDemographics_NewCompleted As Wcp_GetDemographics_NewCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetLocationsCompleted As Wcp_GetLocationsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetPatientCompleted As Wcp_GetPatientCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetScheduledInpatientsCompleted As Wcp_GetScheduledInpatientsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetScheduledOutpatientsCompleted As Wcp_GetScheduledOutpatientsCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_Pmi_ListCompleted As Wcp_Pmi_ListCompletedEventHandler
    
    '''<remarks/>
    Public Event Wcp_GetRecent_DischargesCompleted As Wcp_GetRecent_DischargesCompletedEventHandler
    
    '''<remarks/>
    Public Event CCC_GetTreatmentsCompleted As CCC_GetTreatmentsCompletedEventHandler
    
    '''<remarks/>
    Public Event CISS_GetPatDets_CasenoCompleted As CISS_GetPatDets_CasenoCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetVolumeTypesCompleted As CNT_GetVolumeTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetNoteHoldersCompleted As CNT_GetNoteHoldersCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetNoteLocationsCompleted As CNT_GetNoteLocationsCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetNoteSubLocationsCompleted As CNT_GetNoteSubLocationsCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetUserRightsCompleted As CNT_GetUserRightsCompletedEventHandler
    
End Class
