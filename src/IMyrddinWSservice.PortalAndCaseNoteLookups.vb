' Provides a client proxy for a SOAP RPC web service in which every remote operation funnels into
' the base class's Invoke or InvokeAsync. A synchronous function sends its string arguments,
' blocks until the reply arrives and returns the string held in the first result slot. Each
' one-argument Async overload forwards to a second overload with a Nothing user state. That
' overload creates a completion callback once per operation, caches it in a field and queues the
' call. When the reply arrives, the callback raises the operation's Completed event, so a handler
' must be attached before the Async call or the reply is dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetDemographicsAsync(ByVal GetDemographicsRequestPayload As String)
        ' Passing Nothing as the user state lets several of these calls be pending at once,
        ' because the base class only requires distinct states when a state is supplied; the
        ' trade-off is that CancelAsync cannot single out one of these calls.
        Me.Wcp_GetDemographicsAsync(GetDemographicsRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetDemographicsAsync(ByVal GetDemographicsRequestPayload As String, ByVal userState As Object)
        ' The callback delegate is built on the first async call and then reused by every later
        ' call of this operation on the same proxy instance, so no new delegate is allocated per
        ' call.
        If (Me.Wcp_GetDemographicsOperationCompleted Is Nothing) Then
            ' The cached delegate carries no per-call data; each call's own results and user state
            ' reach it through the argument the base class passes in, so concurrent calls do not
            ' overwrite each other.
            Me.Wcp_GetDemographicsOperationCompleted = AddressOf Me.OnWcp_GetDemographicsOperationCompleted
        End If
        ' InvokeAsync returns at once. The method name string must match an attributed method on
        ' this class, because the base class takes the SOAP action and namespaces from it. A
        ' non-Nothing userState that is already used by a pending call makes the base class throw
        ' ArgumentException, so give each concurrent call its own state object.
        Me.InvokeAsync("Wcp_GetDemographics", New Object() {GetDemographicsRequestPayload}, Me.Wcp_GetDemographicsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the queued Wcp_GetDemographics call ends, whether it succeeded, failed or was
    ''' cancelled. The base class posts it through the synchronization context captured when the
    ''' call was started, so in a UI application it runs on the thread that called the Async method.
    ''' </summary>
    Private Sub OnWcp_GetDemographicsOperationCompleted(ByVal arg As Object)
        ' The delegate VB keeps behind the Completed event is Nothing while no handler is
        ' attached; in that case the reply, including any error, is discarded without notice.
        If (Not (Me.Wcp_GetDemographicsCompletedEvent) Is Nothing) Then
            ' The base class hands its completion data over as Object, and the cast recovers the
            ' Results array, Error, Cancelled flag and UserState from it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error and Cancelled are passed through unchanged rather than thrown here, so a
            ' handler must check them before reading the result; after a fault or a cancellation
            ' the results carry no usable reply.
            RaiseEvent Wcp_GetDemographicsCompleted(Me, New Wcp_GetDemographicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetDemographics_New", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetDemographics_New(ByVal Demographics_NewListRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke serialises the argument as a single RPC part named after the parameter, so
        ' renaming the parameter changes the element the server receives. A SOAP fault from the
        ' server surfaces here as a SoapException, and a transport failure surfaces as a
        ' WebException.
        Dim results() As Object = Me.Invoke("Wcp_GetDemographics_New", New Object() {Demographics_NewListRequestPayload})
        ' The attribute on the return type maps the response element named return into slot 0 of
        ' the results array; if slot 0 holds Nothing, CType yields Nothing rather than an empty
        ' string, so callers should test for Nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetDemographics_NewAsync(ByVal Demographics_NewListRequestPayload As String)
        ' Forwards to the two-argument overload so that both overloads share one cached callback
        ' and one path into InvokeAsync.
        Me.Wcp_GetDemographics_NewAsync(Demographics_NewListRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetDemographics_NewAsync(ByVal Demographics_NewListRequestPayload As String, ByVal userState As Object)
        ' The callback is created lazily, as for the other operations; if an overload built its
        ' own delegate instead, that delegate would not be stored in this field.
        If (Me.Wcp_GetDemographics_NewOperationCompleted Is Nothing) Then
            Me.Wcp_GetDemographics_NewOperationCompleted = AddressOf Me.OnWcp_GetDemographics_NewOperationCompleted
        End If
        ' The name Wcp_GetDemographics_New appears both here and in the synchronous function's
        ' Invoke call; if the function is renamed without updating both strings, the base class
        ' can no longer find the attributed method.
        Me.InvokeAsync("Wcp_GetDemographics_New", New Object() {Demographics_NewListRequestPayload}, Me.Wcp_GetDemographics_NewOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Works like the Wcp_GetDemographics handler; only the event that is raised and its argument
    ''' type differ.
    ''' </summary>
    Private Sub OnWcp_GetDemographics_NewOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetDemographics_NewCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Results array from the base class is handed on whole; the event argument object
            ' is where slot 0 is read as this operation's string reply.
            RaiseEvent Wcp_GetDemographics_NewCompleted(Me, New Wcp_GetDemographics_NewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetLocations", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetLocations(ByVal GetLocationsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' For example, Wcp_GetLocations(p) builds the one-element array {p}, blocks until a
        ' response arrives or the proxy's inherited Timeout expires, and then returns results(0).
        Dim results() As Object = Me.Invoke("Wcp_GetLocations", New Object() {GetLocationsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetLocationsAsync(ByVal GetLocationsRequestPayload As String)
        ' Uses the same pattern as the other single-payload operations: a Nothing user state, then
        ' the shared two-argument path.
        Me.Wcp_GetLocationsAsync(GetLocationsRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetLocationsAsync(ByVal GetLocationsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetLocationsOperationCompleted Is Nothing) Then
            ' AddressOf binds the private handler of this instance, so completions are always
            ' raised from the proxy that started the call.
            Me.Wcp_GetLocationsOperationCompleted = AddressOf Me.OnWcp_GetLocationsOperationCompleted
        End If
        ' Like all async calls on this proxy, the request runs in the background and the caller's
        ' thread continues at once; the only way to observe the reply is the
        ' Wcp_GetLocationsCompleted event.
        Me.InvokeAsync("Wcp_GetLocations", New Object() {GetLocationsRequestPayload}, Me.Wcp_GetLocationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetLocationsOperationCompleted(ByVal arg As Object)
        ' A handler attached after the reply has arrived receives nothing for that call; attach it
        ' before calling the Async method.
        If (Not (Me.Wcp_GetLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetLocationsCompleted(Me, New Wcp_GetLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetPatient", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetPatient(ByVal GetPatientRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends the patient request payload as one string part named GetPatientRequestPayload and
        ' returns the server's string reply unchanged; this proxy does not parse or validate
        ' either string.
        Dim results() As Object = Me.Invoke("Wcp_GetPatient", New Object() {GetPatientRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetPatientAsync(ByVal GetPatientRequestPayload As String)
        ' Forwarding with Nothing means that a later CancelAsync call cannot target this request
        ' individually.
        Me.Wcp_GetPatientAsync(GetPatientRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetPatientAsync(ByVal GetPatientRequestPayload As String, ByVal userState As Object)
        ' The field is shared by every Wcp_GetPatient async call on this instance and is assigned
        ' only once, while it is still Nothing.
        If (Me.Wcp_GetPatientOperationCompleted Is Nothing) Then
            Me.Wcp_GetPatientOperationCompleted = AddressOf Me.OnWcp_GetPatientOperationCompleted
        End If
        ' Every overload builds a fresh argument array, so changing the payload string after this
        ' call has no effect on the queued request.
        Me.InvokeAsync("Wcp_GetPatient", New Object() {GetPatientRequestPayload}, Me.Wcp_GetPatientOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetPatientOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the completed call has no effect at all, which can hide server
        ' errors during testing.
        If (Not (Me.Wcp_GetPatientCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetPatientCompleted(Me, New Wcp_GetPatientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetScheduledInpatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetScheduledInpatients(ByVal GetScheduledInpatientsPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The part name GetScheduledInpatientsPayload has no Request in it, unlike its neighbours;
        ' keep it as written, because the name forms part of the message the server receives.
        Dim results() As Object = Me.Invoke("Wcp_GetScheduledInpatients", New Object() {GetScheduledInpatientsPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetScheduledInpatientsAsync(ByVal GetScheduledInpatientsPayload As String)
        ' Supplies the Nothing user state that the base class allows to be shared by many pending
        ' calls.
        Me.Wcp_GetScheduledInpatientsAsync(GetScheduledInpatientsPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetScheduledInpatientsAsync(ByVal GetScheduledInpatientsPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetScheduledInpatientsOperationCompleted Is Nothing) Then
            Me.Wcp_GetScheduledInpatientsOperationCompleted = AddressOf Me.OnWcp_GetScheduledInpatientsOperationCompleted
        End If
        ' The operation name string doubles as the key for finding the attributed synchronous
        ' method, which supplies the SOAP action ending in #Wcp_GetScheduledInpatients.
        Me.InvokeAsync("Wcp_GetScheduledInpatients", New Object() {GetScheduledInpatientsPayload}, Me.Wcp_GetScheduledInpatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetScheduledInpatientsOperationCompleted(ByVal arg As Object)
        ' The check and the raise both go through the event, so the outcome reaches only handlers
        ' attached at the moment of completion.
        If (Not (Me.Wcp_GetScheduledInpatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetScheduledInpatientsCompleted(Me, New Wcp_GetScheduledInpatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetScheduledOutpatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetScheduledOutpatients(ByVal GetScheduledOutpatientsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Blocks the calling thread for the whole round trip; use the Async overloads from a UI
        ' thread to avoid freezing it.
        Dim results() As Object = Me.Invoke("Wcp_GetScheduledOutpatients", New Object() {GetScheduledOutpatientsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetScheduledOutpatientsAsync(ByVal GetScheduledOutpatientsRequestPayload As String)
        ' The state is cast to Object so that the call resolves to the two-argument overload
        ' rather than recursing into this one.
        Me.Wcp_GetScheduledOutpatientsAsync(GetScheduledOutpatientsRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetScheduledOutpatientsAsync(ByVal GetScheduledOutpatientsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetScheduledOutpatientsOperationCompleted Is Nothing) Then
            Me.Wcp_GetScheduledOutpatientsOperationCompleted = AddressOf Me.OnWcp_GetScheduledOutpatientsOperationCompleted
        End If
        ' The user state passed in is returned as-is in the completion event's UserState, so
        ' callers can match replies to requests when several calls are pending.
        Me.InvokeAsync("Wcp_GetScheduledOutpatients", New Object() {GetScheduledOutpatientsRequestPayload}, Me.Wcp_GetScheduledOutpatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetScheduledOutpatientsOperationCompleted(ByVal arg As Object)
        ' Cancelled calls also reach this point, with Cancelled set to True, so handlers see
        ' cancellations as well as successes and failures.
        If (Not (Me.Wcp_GetScheduledOutpatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetScheduledOutpatientsCompleted(Me, New Wcp_GetScheduledOutpatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_Pmi_List", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_Pmi_List(ByVal GetPmi_ListRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends one payload string and returns slot 0; any shape or encoding inside the string is
        ' left entirely to the caller and the server.
        Dim results() As Object = Me.Invoke("Wcp_Pmi_List", New Object() {GetPmi_ListRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_Pmi_ListAsync(ByVal GetPmi_ListRequestPayload As String)
        ' Shares the lazy callback set up in the next overload.
        Me.Wcp_Pmi_ListAsync(GetPmi_ListRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_Pmi_ListAsync(ByVal GetPmi_ListRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_Pmi_ListOperationCompleted Is Nothing) Then
            Me.Wcp_Pmi_ListOperationCompleted = AddressOf Me.OnWcp_Pmi_ListOperationCompleted
        End If
        ' Queues the request under the name Wcp_Pmi_List; that string must keep the same spelling,
        ' underscores included, as the method name.
        Me.InvokeAsync("Wcp_Pmi_List", New Object() {GetPmi_ListRequestPayload}, Me.Wcp_Pmi_ListOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_Pmi_ListOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_Pmi_ListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event arguments are built from the four values the base class supplied, with
            ' nothing added or dropped.
            RaiseEvent Wcp_Pmi_ListCompleted(Me, New Wcp_Pmi_ListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetRecent_Discharges", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetRecent_Discharges(ByVal Recent_DischargesRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The parameter name Recent_DischargesRequestPayload becomes the name of the request part,
        ' so it must match what the service expects.
        Dim results() As Object = Me.Invoke("Wcp_GetRecent_Discharges", New Object() {Recent_DischargesRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetRecent_DischargesAsync(ByVal Recent_DischargesRequestPayload As String)
        ' The user state is Nothing, so CancelAsync with a state object cannot target this call.
        Me.Wcp_GetRecent_DischargesAsync(Recent_DischargesRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub Wcp_GetRecent_DischargesAsync(ByVal Recent_DischargesRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetRecent_DischargesOperationCompleted Is Nothing) Then
            Me.Wcp_GetRecent_DischargesOperationCompleted = AddressOf Me.OnWcp_GetRecent_DischargesOperationCompleted
        End If
        ' Returns before any network activity completes, and errors surface only in the event's
        ' Error property.
        Me.InvokeAsync("Wcp_GetRecent_Discharges", New Object() {Recent_DischargesRequestPayload}, Me.Wcp_GetRecent_DischargesOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetRecent_DischargesOperationCompleted(ByVal arg As Object)
        ' If no handler is attached, the reply is dropped, exactly as with the other operations.
        If (Not (Me.Wcp_GetRecent_DischargesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetRecent_DischargesCompleted(Me, New Wcp_GetRecent_DischargesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CCC_GetTreatments", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CCC_GetTreatments(ByVal GetPatientAdmissionsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The parameter is named GetPatientAdmissionsRequestPayload although the operation is
        ' CCC_GetTreatments; that name is sent on the wire as the part name, so keep it when
        ' editing.
        Dim results() As Object = Me.Invoke("CCC_GetTreatments", New Object() {GetPatientAdmissionsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CCC_GetTreatmentsAsync(ByVal GetPatientAdmissionsRequestPayload As String)
        ' Passes the same admissions-named payload through unchanged.
        Me.CCC_GetTreatmentsAsync(GetPatientAdmissionsRequestPayload, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CCC_GetTreatmentsAsync(ByVal GetPatientAdmissionsRequestPayload As String, ByVal userState As Object)
        If (Me.CCC_GetTreatmentsOperationCompleted Is Nothing) Then
            Me.CCC_GetTreatmentsOperationCompleted = AddressOf Me.OnCCC_GetTreatmentsOperationCompleted
        End If
        ' The array order matches the synchronous function's single parameter, so Results and the
        ' message layout agree between the two paths.
        Me.InvokeAsync("CCC_GetTreatments", New Object() {GetPatientAdmissionsRequestPayload}, Me.CCC_GetTreatmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCCC_GetTreatmentsOperationCompleted(ByVal arg As Object)
        ' Only the event raised here reports the outcome of CCC_GetTreatmentsAsync.
        If (Not (Me.CCC_GetTreatmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CCC_GetTreatmentsCompleted(Me, New CCC_GetTreatmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CISS_GetPatDets_Caseno", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CISS_GetPatDets_Caseno(ByVal Caseno As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends the case number itself as the sole argument, not a wrapped payload; for example,
        ' CISS_GetPatDets_Caseno(c) sends one part named Caseno holding c and returns the reply
        ' string.
        Dim results() As Object = Me.Invoke("CISS_GetPatDets_Caseno", New Object() {Caseno})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CISS_GetPatDets_CasenoAsync(ByVal Caseno As String)
        Me.CISS_GetPatDets_CasenoAsync(Caseno, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CISS_GetPatDets_CasenoAsync(ByVal Caseno As String, ByVal userState As Object)
        If (Me.CISS_GetPatDets_CasenoOperationCompleted Is Nothing) Then
            Me.CISS_GetPatDets_CasenoOperationCompleted = AddressOf Me.OnCISS_GetPatDets_CasenoOperationCompleted
        End If
        ' The part name Caseno is taken from the synchronous function's parameter, not from this
        ' overload.
        Me.InvokeAsync("CISS_GetPatDets_Caseno", New Object() {Caseno}, Me.CISS_GetPatDets_CasenoOperationCompleted, userState)
    End Sub
    
    Private Sub OnCISS_GetPatDets_CasenoOperationCompleted(ByVal arg As Object)
        ' The outcome of the case lookup reaches callers only through the
        ' CISS_GetPatDets_CasenoCompleted event.
        If (Not (Me.CISS_GetPatDets_CasenoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CISS_GetPatDets_CasenoCompleted(Me, New CISS_GetPatDets_CasenoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetVolumeTypes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetVolumeTypes(ByVal Locality As String, ByVal Temporary As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends three parts in the order Locality, Temporary, UserName; for example, the call
        ' ("L","T","U") builds the array {"L","T","U"}, and the parts are named after the
        ' parameters in that order, so the array order must follow the parameter list.
        Dim results() As Object = Me.Invoke("CNT_GetVolumeTypes", New Object() {Locality, Temporary, UserName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetVolumeTypesAsync(ByVal Locality As String, ByVal Temporary As String, ByVal UserName As String)
        ' Keeps the same three-argument order as the synchronous function and adds Nothing as the
        ' fourth, user-state argument.
        Me.CNT_GetVolumeTypesAsync(Locality, Temporary, UserName, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetVolumeTypesAsync(ByVal Locality As String, ByVal Temporary As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.CNT_GetVolumeTypesOperationCompleted Is Nothing) Then
            Me.CNT_GetVolumeTypesOperationCompleted = AddressOf Me.OnCNT_GetVolumeTypesOperationCompleted
        End If
        ' The argument array must match the order of the synchronous function's parameters,
        ' because the base class pairs the values with that method's parts by position.
        Me.InvokeAsync("CNT_GetVolumeTypes", New Object() {Locality, Temporary, UserName}, Me.CNT_GetVolumeTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnCNT_GetVolumeTypesOperationCompleted(ByVal arg As Object)
        ' Attach the handler before the call so that the string describing the volume types is not
        ' lost.
        If (Not (Me.CNT_GetVolumeTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CNT_GetVolumeTypesCompleted(Me, New CNT_GetVolumeTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetNoteHolders", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetNoteHolders(ByVal FindText As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends FindText first and UserName second; if the two values are swapped at a call site,
        ' the server receives them under each other's names without any error here.
        Dim results() As Object = Me.Invoke("CNT_GetNoteHolders", New Object() {FindText, UserName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteHoldersAsync(ByVal FindText As String, ByVal UserName As String)
        ' Forwards the two strings in the same order and adds a Nothing user state.
        Me.CNT_GetNoteHoldersAsync(FindText, UserName, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteHoldersAsync(ByVal FindText As String, ByVal UserName As String, ByVal userState As Object)
        If (Me.CNT_GetNoteHoldersOperationCompleted Is Nothing) Then
            Me.CNT_GetNoteHoldersOperationCompleted = AddressOf Me.OnCNT_GetNoteHoldersOperationCompleted
        End If
        ' The two-element array must keep the order FindText, UserName to match the synchronous
        ' function's parameters.
        Me.InvokeAsync("CNT_GetNoteHolders", New Object() {FindText, UserName}, Me.CNT_GetNoteHoldersOperationCompleted, userState)
    End Sub
    
    Private Sub OnCNT_GetNoteHoldersOperationCompleted(ByVal arg As Object)
        If (Not (Me.CNT_GetNoteHoldersCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CNT_GetNoteHoldersCompleted(Me, New CNT_GetNoteHoldersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetNoteLocations", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetNoteLocations(ByVal Username As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The parameter is spelled Username here but UserName elsewhere; the exact spelling is
        ' what the server receives, so leave it as it is.
        Dim results() As Object = Me.Invoke("CNT_GetNoteLocations", New Object() {Username})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteLocationsAsync(ByVal Username As String)
        ' Reuses the lazy-callback path in the next overload with no user state.
        Me.CNT_GetNoteLocationsAsync(Username, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteLocationsAsync(ByVal Username As String, ByVal userState As Object)
        If (Me.CNT_GetNoteLocationsOperationCompleted Is Nothing) Then
            Me.CNT_GetNoteLocationsOperationCompleted = AddressOf Me.OnCNT_GetNoteLocationsOperationCompleted
        End If
        ' Sends one part named Username, spelled as in the synchronous function.
        Me.InvokeAsync("CNT_GetNoteLocations", New Object() {Username}, Me.CNT_GetNoteLocationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCNT_GetNoteLocationsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CNT_GetNoteLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CNT_GetNoteLocationsCompleted(Me, New CNT_GetNoteLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetNoteSubLocations", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetNoteSubLocations(ByVal Location As String, ByVal Hospital As String, ByVal Username As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends Location, Hospital and Username in that order; for example, the call ("A","B","C")
        ' sends Location=A, Hospital=B and Username=C.
        Dim results() As Object = Me.Invoke("CNT_GetNoteSubLocations", New Object() {Location, Hospital, Username})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteSubLocationsAsync(ByVal Location As String, ByVal Hospital As String, ByVal Username As String)
        ' Preserves the three-value order and appends the Nothing user state.
        Me.CNT_GetNoteSubLocationsAsync(Location, Hospital, Username, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNoteSubLocationsAsync(ByVal Location As String, ByVal Hospital As String, ByVal Username As String, ByVal userState As Object)
        If (Me.CNT_GetNoteSubLocationsOperationCompleted Is Nothing) Then
            Me.CNT_GetNoteSubLocationsOperationCompleted = AddressOf Me.OnCNT_GetNoteSubLocationsOperationCompleted
        End If
        ' If the parameter order in the synchronous function changes, this array must change with
        ' it.
        Me.InvokeAsync("CNT_GetNoteSubLocations", New Object() {Location, Hospital, Username}, Me.CNT_GetNoteSubLocationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCNT_GetNoteSubLocationsOperationCompleted(ByVal arg As Object)
        ' Raising the sublocation event only when a handler exists keeps the reply from being
        ' processed needlessly.
        If (Not (Me.CNT_GetNoteSubLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent CNT_GetNoteSubLocationsCompleted(Me, New CNT_GetNoteSubLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetUserRights", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetUserRights(ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends the user name as the only part and returns the rights reply as a raw string;
        ' interpreting that string is left to the caller.
        Dim results() As Object = Me.Invoke("CNT_GetUserRights", New Object() {UserName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetUserRightsAsync(ByVal UserName As String)
        ' Forwarding with Nothing allows several rights lookups to be pending at once.
        Me.CNT_GetUserRightsAsync(UserName, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetUserRightsAsync(ByVal UserName As String, ByVal userState As Object)
        If (Me.CNT_GetUserRightsOperationCompleted Is Nothing) Then
            Me.CNT_GetUserRightsOperationCompleted = AddressOf Me.OnCNT_GetUserRightsOperationCompleted
        End If
        ' The result reaches callers only through CNT_GetUserRightsCompleted, never as a return
        ' value.
        Me.InvokeAsync("CNT_GetUserRights", New Object() {UserName}, Me.CNT_GetUserRightsOperationCompleted, userState)
    End Sub
    
    Private Sub OnCNT_GetUserRightsOperationCompleted(ByVal arg As Object)
        If (Not (Me.CNT_GetUserRightsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The Cancelled flag is passed through, so a handler can tell a cancelled rights
            ' lookup apart from an empty reply.
            RaiseEvent CNT_GetUserRightsCompleted(Me, New CNT_GetUserRightsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetNotesAvailable", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function CNT_GetNotesAvailable(ByVal Caseno As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends Caseno then UserName, with the same naming rule as CISS_GetPatDets_Caseno for the
        ' first part.
        Dim results() As Object = Me.Invoke("CNT_GetNotesAvailable", New Object() {Caseno, UserName})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNotesAvailableAsync(ByVal Caseno As String, ByVal UserName As String)
        ' Keeps the order Caseno, UserName and adds a Nothing user state.
        Me.CNT_GetNotesAvailableAsync(Caseno, UserName, CType(Nothing,Object))
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNotesAvailableAsync(ByVal Caseno As String, ByVal UserName As String, ByVal userState As Object)
        ' Uses the same lazy setup as every other operation; the field is shared by all
        ' CNT_GetNotesAvailable async calls on this proxy.
        If (Me.CNT_GetNotesAvailableOperationCompleted Is Nothing) Then
            Me.CNT_GetNotesAvailableOperationCompleted = AddressOf Me.OnCNT_GetNotesAvailableOperationCompleted
        End If
        ' The reply is delivered through the cached callback, not returned here, so callers must
        ' use the completion event to get it.
        Me.InvokeAsync("CNT_GetNotesAvailable", New Object() {Caseno, UserName}, Me.CNT_GetNotesAvailableOperationCompleted, userState)
    End Sub
    
End Class
