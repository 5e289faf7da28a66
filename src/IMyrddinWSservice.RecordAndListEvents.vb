' Declares, on one part of a partial SOAP client class, a public completion event for each of a
' set of service operations, each typed by its own handler delegate. The class inherits
' SoapHttpClientProtocol, which supplies SOAP-over-HTTP transport; these declarations hold no
' state, and an event does nothing until code in the class fires it with RaiseEvent.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Visual Basic lets only the declaring class raise these events, so outside code can subscribe
    ''' but never fire them.
    ''' </summary>
    Public Event GetPatientAdditionalDemographicsCompleted As GetPatientAdditionalDemographicsCompletedEventHandler
    
    Public Event GetPatientNoteLocationsCompleted As GetPatientNoteLocationsCompletedEventHandler
    
    Public Event GetPatientDemographicsCompleted As GetPatientDemographicsCompletedEventHandler
    
    Public Event GetGPDetailsCompleted As GetGPDetailsCompletedEventHandler
    
    ''' <summary>
    ''' GetGPDetails2 is a separate event with its own delegate type, so a handler attached to
    ''' GetGPDetails never receives its completions.
    ''' </summary>
    Public Event GetGPDetails2Completed As GetGPDetails2CompletedEventHandler
    
    Public Event GetGPsCompleted As GetGPsCompletedEventHandler
    
    Public Event SearchforGPCompleted As SearchforGPCompletedEventHandler
    
    Public Event GetPatientsCompleted As GetPatientsCompletedEventHandler
    
    Public Event GetClinicsCompleted As GetClinicsCompletedEventHandler
    
    Public Event GetClinicAppointmentsCompleted As GetClinicAppointmentsCompletedEventHandler
    
    Public Event GetInpatientWaitingListCompleted As GetInpatientWaitingListCompletedEventHandler
    
    Public Event GetInpatientWaitingListDetailsCompleted As GetInpatientWaitingListDetailsCompletedEventHandler
    
    Public Event GetOutpatientWaitingListCompleted As GetOutpatientWaitingListCompletedEventHandler
    
    Public Event GetOutpatientWaitingListDetailsCompleted As GetOutpatientWaitingListDetailsCompletedEventHandler
    
    ''' <summary>
    ''' Adding, deleting and transferring admissions and discharges each have their own event, so a
    ''' subscriber must attach to every one it needs.
    ''' </summary>
    Public Event AddAlterPatientAdmissionCompleted As AddAlterPatientAdmissionCompletedEventHandler
    
    Public Event DeletePatientAdmissionCompleted As DeletePatientAdmissionCompletedEventHandler
    
    Public Event TransferPatientDetailsCompleted As TransferPatientDetailsCompletedEventHandler
    
    Public Event AddAlterPatientDischargeCompleted As AddAlterPatientDischargeCompletedEventHandler
    
    Public Event DeletePatientDischargeCompleted As DeletePatientDischargeCompletedEventHandler
    
    Public Event GetTCIPatientsCompleted As GetTCIPatientsCompletedEventHandler
    
    Public Event SearchforPatientsVECompleted As SearchforPatientsVECompletedEventHandler
    
    Public Event DBMCompleted As DBMCompletedEventHandler
    
End Class
