' Client-side SOAP proxy for the service bound as "IMyrddinWSbinding", inheriting the HTTP
' transport and XML serialization from SoapHttpClientProtocol. The constructor takes the endpoint
' address from application settings, and two shadowed properties together decide whether the
' process's default Windows credentials accompany requests. The per-operation SendOrPostCallback
' fields and the matching public events follow the event-based asynchronous pattern, in which a
' completion delegate is posted back to the caller's context and surfaces as a Completed event.
' The credential flag is shared state between the constructor and both property setters.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="IMyrddinWSbinding", [Namespace]:="http://myrddin.org/")>  _
Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' One callback slot per remote operation, each holding the delegate that a
    ''' SynchronizationContext would invoke when that operation's asynchronous call finishes; the
    ''' fields below repeat this for every other operation.
    ''' </summary>
    Private GetPatDets_CasenoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatDets_NHSnoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatDetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchforPatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchforPatientsGWOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchforPatientsPROperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAlertsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetInpatientAdmissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOutpatientAppointmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatientAdditionalDemographicsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatientNoteLocationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatientDemographicsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetGPDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetGPDetails2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetGPsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchforGPOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetPatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetClinicsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetClinicAppointmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetInpatientWaitingListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetInpatientWaitingListDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOutpatientWaitingListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOutpatientWaitingListDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddAlterPatientAdmissionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePatientAdmissionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private TransferPatientDetailsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddAlterPatientDischargeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePatientDischargeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetTCIPatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SearchforPatientsVEOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DBMOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetConsSpecsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetSpecsListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetCurrent_AEPatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetCurrentInpatsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetCurrent_OutpatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetDemographicsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetDemographics_NewOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetLocationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetPatientOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetScheduledInpatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetScheduledOutpatientsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_Pmi_ListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private Wcp_GetRecent_DischargesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CCC_GetTreatmentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CISS_GetPatDets_CasenoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetVolumeTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetNoteHoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetNoteLocationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetNoteSubLocationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetUserRightsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetNotesAvailableOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetNotesHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_MoveNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_RequestNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_ReturnNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_PassOnNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_CreateNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetLocalitiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetLibraryLocationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_ReceiveNotesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CNT_GetMaxTypeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AANDE_Stats_StaticOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AANDE_Stats_10MinsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AANDE_Stats_NowOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' False only when the constructor itself switched on default credentials because the URL was a
    ''' local file-system service. Any explicit assignment through the shadowed
    ''' UseDefaultCredentials property, or a non-local starting URL, sets it True.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    ''' <summary>
    ''' Assigning Me.Url goes through the shadowed setter below, so the URL from settings is applied
    ''' before the credential decision that follows is made.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.Url = Global.PTSPatientLookup.WebServicePatientLookup.My.MySettings.Default.PTSPatientLookup_WebServicePatientLookup_IMyrddinWSservice
        ' For a local file-system endpoint, default credentials are enabled automatically. The
        ' flag is left False so that a later move to a remote URL can undo this.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            ' For a remote starting URL, credentials are treated as the caller's responsibility,
            ' so later Url changes never touch UseDefaultCredentials.
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows rather than overrides the base Url, so this logic runs only when the proxy is
    ''' accessed through an IMyrddinWSservice reference. Code holding a SoapHttpClientProtocol
    ''' reference reaches the base property directly and bypasses it.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions are needed. For example, if the proxy is built with a local URL
            ' (credentials True, flag False) and Url is then set to a remote address, credentials
            ' are switched off. If the caller had set UseDefaultCredentials in between, the flag
            ' is True and the setting is kept.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            ' The base URL is assigned only after the check, because the check reads the old
            ' MyBase.Url to decide whether the proxy is leaving a local endpoint.
            MyBase.Url = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like Url, this is a shadowed, non-virtual property, so only assignments made through this
    ''' type record that the choice was explicit.
    ''' </summary>
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Set on every assignment, even if the value is unchanged, so any caller involvement
            ' stops the Url setter from later overriding the caller's choice.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each event is raised when the corresponding asynchronous operation completes and carries an
    ''' operation-specific handler type; the events that follow repeat this pattern for other
    ''' operations.
    ''' </summary>
    Public Event GetPatDets_CasenoCompleted As GetPatDets_CasenoCompletedEventHandler
    
    Public Event GetPatDets_NHSnoCompleted As GetPatDets_NHSnoCompletedEventHandler
    
    Public Event GetPatDetsCompleted As GetPatDetsCompletedEventHandler
    
    Public Event SearchforPatientsCompleted As SearchforPatientsCompletedEventHandler
    
    Public Event SearchforPatientsGWCompleted As SearchforPatientsGWCompletedEventHandler
    
    Public Event SearchforPatientsPRCompleted As SearchforPatientsPRCompletedEventHandler
    
    Public Event GetAlertsCompleted As GetAlertsCompletedEventHandler
    
    Public Event GetInpatientAdmissionsCompleted As GetInpatientAdmissionsCompletedEventHandler
    
    Public Event GetOutpatientAppointmentsCompleted As GetOutpatientAppointmentsCompletedEventHandler
    
End Class
