' Wraps sixteen operations of one RPC-style SOAP web service as methods on a client proxy; each
' operation takes a single request payload string and returns the single string the service sends
' back. Every operation has three forms: a blocking call through Invoke, two Async overloads that
' start the same request through InvokeAsync, and a private callback that turns the base class's
' completion data into an operation-specific Completed event. Both paths find the operation's SOAP
' metadata by the name string they pass, so the Async forms rely on the attribute placed on the
' blocking method. Each operation keeps its own completion delegate field, created on first async
' use and reused after that.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' The action URI is sent as the SOAPAction header, and the two namespaces qualify the RPC
    ''' wrapper elements of request and response; the service matches on these, so they must equal
    ''' what it publishes. In RPC style the parameter name below becomes the argument element name,
    ''' and the reply is read from an element named return, so renaming the parameter changes the
    ''' message.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#SearchforPatientsPR", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function SearchforPatientsPR(ByVal SearchForPatientPRRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke looks up this operation's metadata by the method name string, so the string must
        ' match this method's own name or the call fails. It blocks until the response arrives and
        ' throws on a SOAP fault or transport error instead of returning.
        Dim results() As Object = Me.Invoke("SearchforPatientsPR", New Object() {SearchForPatientPRRequestPayload})
        ' The results array holds the return value first and then any ByRef arguments; this method
        ' has none, so the array has exactly one element. CType passes Nothing through unchanged,
        ' so a null return reaches the caller as Nothing.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Starts the request with no user state; the outcome arrives only through the
    ''' SearchforPatientsPRCompleted event, never as a return value.
    ''' </summary>
    Public Overloads Sub SearchforPatientsPRAsync(ByVal SearchForPatientPRRequestPayload As String)
        Me.SearchforPatientsPRAsync(SearchForPatientPRRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once without waiting for the reply. userState comes back unchanged in the
    ''' completion data, which lets a handler tell concurrent calls apart. The base class rejects a
    ''' new call whose userState matches one still outstanding, and CancelAsync takes that same
    ''' object to cancel a single call.
    ''' </summary>
    Public Overloads Sub SearchforPatientsPRAsync(ByVal SearchForPatientPRRequestPayload As String, ByVal userState As Object)
        ' The delegate is created on the first async call and kept in a field, so later calls
        ' reuse one delegate instead of building a new one each time.
        If (Me.SearchforPatientsPROperationCompleted Is Nothing) Then
            Me.SearchforPatientsPROperationCompleted = AddressOf Me.OnSearchforPatientsPROperationCompleted
        End If
        ' InvokeAsync captures the caller's synchronization context, so the callback and the event
        ' normally run on the thread that started the call, such as a UI thread, rather than on a
        ' worker thread.
        Me.InvokeAsync("SearchforPatientsPR", New Object() {SearchForPatientPRRequestPayload}, Me.SearchforPatientsPROperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The base class hands over the completion data typed as Object; it holds the results array,
    ''' any error, the cancelled flag and the caller's userState.
    ''' </summary>
    Private Sub OnSearchforPatientsPROperationCompleted(ByVal arg As Object)
        ' SearchforPatientsPRCompletedEvent is the hidden delegate field behind the
        ' SearchforPatientsPRCompleted event. Checking it first skips building event arguments
        ' when no handler is attached, so an unobserved call ends silently, along with any error
        ' it had.
        If (Not (Me.SearchforPatientsPRCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values are forwarded so that a handler can check Error and Cancelled before
            ' using the result, because a failed or cancelled call delivers no reply in the
            ' results.
            RaiseEvent SearchforPatientsPRCompleted(Me, New SearchforPatientsPRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Only the action suffix GetAlerts and the argument element name
    ''' GetPatientAlertsRequestPayloadv10 set this request apart on the wire, so both must match the
    ''' service's definition exactly.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetAlerts", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetAlerts(ByVal GetPatientAlertsRequestPayloadv10 As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' A fault from the service surfaces here as an exception, so callers that must keep going
        ' on failure need their own handling around this call.
        Dim results() As Object = Me.Invoke("GetAlerts", New Object() {GetPatientAlertsRequestPayloadv10})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState, so a GetAlertsCompleted handler sees Nothing there and cannot
    ''' tell overlapping calls apart.
    ''' </summary>
    Public Overloads Sub GetAlertsAsync(ByVal GetPatientAlertsRequestPayloadv10 As String)
        Me.GetAlertsAsync(GetPatientAlertsRequestPayloadv10, Nothing)
    End Sub
    
    Public Overloads Sub GetAlertsAsync(ByVal GetPatientAlertsRequestPayloadv10 As String, ByVal userState As Object)
        ' One-time hookup of OnGetAlertsOperationCompleted, stored in GetAlertsOperationCompleted
        ' for reuse.
        If (Me.GetAlertsOperationCompleted Is Nothing) Then
            Me.GetAlertsOperationCompleted = AddressOf Me.OnGetAlertsOperationCompleted
        End If
        ' The name string must be GetAlerts, the name of the attributed blocking method, because
        ' the async path reads that method's SOAP metadata.
        Me.InvokeAsync("GetAlerts", New Object() {GetPatientAlertsRequestPayloadv10}, Me.GetAlertsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetAlertsOperationCompleted(ByVal arg As Object)
        ' GetAlertsCompleted is raised only when a handler exists; a completion with no subscriber
        ' is dropped.
        If (Not (Me.GetAlertsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetAlertsCompleted(Me, New GetAlertsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request wrapper GetInpatientAdmissions carries one argument element,
    ''' GetPatientAdmissionsRequestPayload; the reply is one string taken from the return element.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetInpatientAdmissions", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetInpatientAdmissions(ByVal GetPatientAdmissionsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The argument array pairs with the method's parameters by position, so adding a parameter
        ' to the signature needs a matching entry here in the same order.
        Dim results() As Object = Me.Invoke("GetInpatientAdmissions", New Object() {GetPatientAdmissionsRequestPayload})
        ' For a reply whose return element holds text, results(0) is that string and CType returns
        ' it as it is.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetInpatientAdmissionsAsync(ByVal GetPatientAdmissionsRequestPayload As String)
        Me.GetInpatientAdmissionsAsync(GetPatientAdmissionsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' This method returns nothing; the reply reaches callers only through
    ''' GetInpatientAdmissionsCompleted.
    ''' </summary>
    Public Overloads Sub GetInpatientAdmissionsAsync(ByVal GetPatientAdmissionsRequestPayload As String, ByVal userState As Object)
        If (Me.GetInpatientAdmissionsOperationCompleted Is Nothing) Then
            Me.GetInpatientAdmissionsOperationCompleted = AddressOf Me.OnGetInpatientAdmissionsOperationCompleted
        End If
        Me.InvokeAsync("GetInpatientAdmissions", New Object() {GetPatientAdmissionsRequestPayload}, Me.GetInpatientAdmissionsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInpatientAdmissionsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetInpatientAdmissionsCompletedEvent) Is Nothing) Then
            ' The cast is needed because the callback delegate receives the completion data typed
            ' as Object.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInpatientAdmissionsCompleted(Me, New GetInpatientAdmissionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The parameter is spelled GetOutPatientAppointmentsRequestPayload, with a capital P, while
    ''' the operation is GetOutpatientAppointments; the parameter spelling is what goes on the wire
    ''' as the argument element name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetOutpatientAppointments", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetOutpatientAppointments(ByVal GetOutPatientAppointmentsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Blocks the calling thread for the full round trip, bounded by the proxy's Timeout
        ' setting.
        Dim results() As Object = Me.Invoke("GetOutpatientAppointments", New Object() {GetOutPatientAppointmentsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetOutpatientAppointmentsAsync(ByVal GetOutPatientAppointmentsRequestPayload As String)
        Me.GetOutpatientAppointmentsAsync(GetOutPatientAppointmentsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting this operation twice while the first is pending needs two different userState
    ''' objects, or the base class rejects the second start.
    ''' </summary>
    Public Overloads Sub GetOutpatientAppointmentsAsync(ByVal GetOutPatientAppointmentsRequestPayload As String, ByVal userState As Object)
        If (Me.GetOutpatientAppointmentsOperationCompleted Is Nothing) Then
            Me.GetOutpatientAppointmentsOperationCompleted = AddressOf Me.OnGetOutpatientAppointmentsOperationCompleted
        End If
        Me.InvokeAsync("GetOutpatientAppointments", New Object() {GetOutPatientAppointmentsRequestPayload}, Me.GetOutpatientAppointmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOutpatientAppointmentsOperationCompleted(ByVal arg As Object)
        ' Reading the backing field sees handlers added through AddHandler and through Handles
        ' clauses alike.
        If (Not (Me.GetOutpatientAppointmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOutpatientAppointmentsCompleted(Me, New GetOutpatientAppointmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix GetPatientAdditionalDemographics; the argument element is
    ''' GetPatientAdditionalDemographicsRequestPayload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatientAdditionalDemographics", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatientAdditionalDemographics(ByVal GetPatientAdditionalDemographicsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The payload travels as a plain string, so any markup inside it is escaped as text rather
        ' than embedded as XML elements.
        Dim results() As Object = Me.Invoke("GetPatientAdditionalDemographics", New Object() {GetPatientAdditionalDemographicsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetPatientAdditionalDemographicsAsync(ByVal GetPatientAdditionalDemographicsRequestPayload As String)
        Me.GetPatientAdditionalDemographicsAsync(GetPatientAdditionalDemographicsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' The userState given here is the one returned in GetPatientAdditionalDemographicsCompleted.
    ''' </summary>
    Public Overloads Sub GetPatientAdditionalDemographicsAsync(ByVal GetPatientAdditionalDemographicsRequestPayload As String, ByVal userState As Object)
        If (Me.GetPatientAdditionalDemographicsOperationCompleted Is Nothing) Then
            Me.GetPatientAdditionalDemographicsOperationCompleted = AddressOf Me.OnGetPatientAdditionalDemographicsOperationCompleted
        End If
        Me.InvokeAsync("GetPatientAdditionalDemographics", New Object() {GetPatientAdditionalDemographicsRequestPayload}, Me.GetPatientAdditionalDemographicsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatientAdditionalDemographicsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply and any error from this call are discarded.
        If (Not (Me.GetPatientAdditionalDemographicsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPatientAdditionalDemographicsCompleted(Me, New GetPatientAdditionalDemographicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix GetPatientNoteLocations; the argument element is
    ''' GetNoteLocationsRequestPayload, whose name differs from the operation's and must stay as the
    ''' service defines it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatientNoteLocations", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatientNoteLocations(ByVal GetNoteLocationsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The string GetPatientNoteLocations must match this method's name for Invoke to find its
        ' metadata.
        Dim results() As Object = Me.Invoke("GetPatientNoteLocations", New Object() {GetNoteLocationsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetPatientNoteLocationsAsync(ByVal GetNoteLocationsRequestPayload As String)
        Me.GetPatientNoteLocationsAsync(GetNoteLocationsRequestPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetPatientNoteLocationsAsync(ByVal GetNoteLocationsRequestPayload As String, ByVal userState As Object)
        ' GetPatientNoteLocationsOperationCompleted stays Nothing until the first async call of
        ' this operation on this instance.
        If (Me.GetPatientNoteLocationsOperationCompleted Is Nothing) Then
            Me.GetPatientNoteLocationsOperationCompleted = AddressOf Me.OnGetPatientNoteLocationsOperationCompleted
        End If
        Me.InvokeAsync("GetPatientNoteLocations", New Object() {GetNoteLocationsRequestPayload}, Me.GetPatientNoteLocationsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatientNoteLocationsOperationCompleted(ByVal arg As Object)
        ' This operation raises its own event, GetPatientNoteLocationsCompleted, so handlers for
        ' other operations never see its results.
        If (Not (Me.GetPatientNoteLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPatientNoteLocationsCompleted(Me, New GetPatientNoteLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument element PatientDemographicsRequestPayload has no Get prefix, unlike the
    ''' operation name GetPatientDemographics; the wire format uses it as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatientDemographics", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatientDemographics(ByVal PatientDemographicsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The call blocks, and a network failure throws here instead of returning Nothing.
        Dim results() As Object = Me.Invoke("GetPatientDemographics", New Object() {PatientDemographicsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetPatientDemographicsAsync(ByVal PatientDemographicsRequestPayload As String)
        Me.GetPatientDemographicsAsync(PatientDemographicsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns before any reply exists; read the outcome in GetPatientDemographicsCompleted.
    ''' </summary>
    Public Overloads Sub GetPatientDemographicsAsync(ByVal PatientDemographicsRequestPayload As String, ByVal userState As Object)
        If (Me.GetPatientDemographicsOperationCompleted Is Nothing) Then
            Me.GetPatientDemographicsOperationCompleted = AddressOf Me.OnGetPatientDemographicsOperationCompleted
        End If
        Me.InvokeAsync("GetPatientDemographics", New Object() {PatientDemographicsRequestPayload}, Me.GetPatientDemographicsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatientDemographicsOperationCompleted(ByVal arg As Object)
        ' An unobserved GetPatientDemographics call ends without any sign of success or failure.
        If (Not (Me.GetPatientDemographicsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPatientDemographicsCompleted(Me, New GetPatientDemographicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument element name GetGPRequestpayload uses a lowercase p, and that exact spelling
    ''' goes on the wire.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetGPDetails", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetGPDetails(ByVal GetGPRequestpayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The string GetGPDetails selects this operation; the lookup is by the exact method name.
        Dim results() As Object = Me.Invoke("GetGPDetails", New Object() {GetGPRequestpayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetGPDetailsAsync(ByVal GetGPRequestpayload As String)
        Me.GetGPDetailsAsync(GetGPRequestpayload, Nothing)
    End Sub
    
    Public Overloads Sub GetGPDetailsAsync(ByVal GetGPRequestpayload As String, ByVal userState As Object)
        ' Each operation has a separate delegate field, so this one serves GetGPDetails only.
        If (Me.GetGPDetailsOperationCompleted Is Nothing) Then
            Me.GetGPDetailsOperationCompleted = AddressOf Me.OnGetGPDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetGPDetails", New Object() {GetGPRequestpayload}, Me.GetGPDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGPDetailsOperationCompleted(ByVal arg As Object)
        ' Guards GetGPDetailsCompleted with the same subscriber check the other callbacks use.
        If (Not (Me.GetGPDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGPDetailsCompleted(Me, New GetGPDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Shares the parameter name GetGPRequestpayload with GetGPDetails but has its own action URI,
    ''' so the service treats the two as different operations.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetGPDetails2", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetGPDetails2(ByVal GetGPRequestpayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Because the name string GetGPDetails2 selects the metadata, this call cannot be
        ' redirected to GetGPDetails simply by changing the payload.
        Dim results() As Object = Me.Invoke("GetGPDetails2", New Object() {GetGPRequestpayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetGPDetails2Async(ByVal GetGPRequestpayload As String)
        Me.GetGPDetails2Async(GetGPRequestpayload, Nothing)
    End Sub
    
    Public Overloads Sub GetGPDetails2Async(ByVal GetGPRequestpayload As String, ByVal userState As Object)
        ' Keeps a delegate separate from GetGPDetails, so completions of the two operations raise
        ' separate events.
        If (Me.GetGPDetails2OperationCompleted Is Nothing) Then
            Me.GetGPDetails2OperationCompleted = AddressOf Me.OnGetGPDetails2OperationCompleted
        End If
        Me.InvokeAsync("GetGPDetails2", New Object() {GetGPRequestpayload}, Me.GetGPDetails2OperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGPDetails2OperationCompleted(ByVal arg As Object)
        ' Only GetGPDetails2Completed handlers receive this reply; GetGPDetailsCompleted handlers
        ' do not.
        If (Not (Me.GetGPDetails2CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGPDetails2Completed(Me, New GetGPDetails2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument element is GetGPSpayload, spelled with a capital S, under the action suffix
    ''' GetGPs.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetGPs", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetGPs(ByVal GetGPSpayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Exactly one argument is sent, matching the method's single parameter.
        Dim results() As Object = Me.Invoke("GetGPs", New Object() {GetGPSpayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetGPsAsync(ByVal GetGPSpayload As String)
        Me.GetGPsAsync(GetGPSpayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is passed through untouched and is not sent to the service.
    ''' </summary>
    Public Overloads Sub GetGPsAsync(ByVal GetGPSpayload As String, ByVal userState As Object)
        If (Me.GetGPsOperationCompleted Is Nothing) Then
            Me.GetGPsOperationCompleted = AddressOf Me.OnGetGPsOperationCompleted
        End If
        Me.InvokeAsync("GetGPs", New Object() {GetGPSpayload}, Me.GetGPsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetGPsOperationCompleted(ByVal arg As Object)
        ' Dropped when GetGPsCompleted has no handlers attached.
        If (Not (Me.GetGPsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetGPsCompleted(Me, New GetGPsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix SearchforGP, with a lowercase f; the argument element is
    ''' SearchForGPRequestPayload, with a capital F. Each spelling must stay as the service defines
    ''' it.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#SearchforGP", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function SearchforGP(ByVal SearchForGPRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Throws on a fault instead of returning an error string.
        Dim results() As Object = Me.Invoke("SearchforGP", New Object() {SearchForGPRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SearchforGPAsync(ByVal SearchForGPRequestPayload As String)
        Me.SearchforGPAsync(SearchForGPRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Concurrent searches need distinct userState objects, both to be accepted and to be told
    ''' apart in SearchforGPCompleted.
    ''' </summary>
    Public Overloads Sub SearchforGPAsync(ByVal SearchForGPRequestPayload As String, ByVal userState As Object)
        If (Me.SearchforGPOperationCompleted Is Nothing) Then
            Me.SearchforGPOperationCompleted = AddressOf Me.OnSearchforGPOperationCompleted
        End If
        Me.InvokeAsync("SearchforGP", New Object() {SearchForGPRequestPayload}, Me.SearchforGPOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchforGPOperationCompleted(ByVal arg As Object)
        ' SearchforGPCompletedEvent is the implicit field behind SearchforGPCompleted.
        If (Not (Me.SearchforGPCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SearchforGPCompleted(Me, New SearchforGPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument element GetPatientsRequestPayLoad has a capital L, and it is sent exactly as
    ''' spelled.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatients(ByVal GetPatientsRequestPayLoad As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Matches the method name GetPatients so that Invoke can find the attribute above.
        Dim results() As Object = Me.Invoke("GetPatients", New Object() {GetPatientsRequestPayLoad})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetPatientsAsync(ByVal GetPatientsRequestPayLoad As String)
        Me.GetPatientsAsync(GetPatientsRequestPayLoad, Nothing)
    End Sub
    
    Public Overloads Sub GetPatientsAsync(ByVal GetPatientsRequestPayLoad As String, ByVal userState As Object)
        ' The delegate is created lazily, once per proxy instance.
        If (Me.GetPatientsOperationCompleted Is Nothing) Then
            Me.GetPatientsOperationCompleted = AddressOf Me.OnGetPatientsOperationCompleted
        End If
        Me.InvokeAsync("GetPatients", New Object() {GetPatientsRequestPayLoad}, Me.GetPatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatientsOperationCompleted(ByVal arg As Object)
        ' GetPatientsCompleted is raised only when it has subscribers.
        If (Not (Me.GetPatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetPatientsCompleted(Me, New GetPatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix GetClinics; the argument element is GetClinicsRequestPayload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetClinics", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetClinics(ByVal GetClinicsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' A blocking round trip; callers on a UI thread freeze until it returns or times out.
        Dim results() As Object = Me.Invoke("GetClinics", New Object() {GetClinicsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetClinicsAsync(ByVal GetClinicsRequestPayload As String)
        Me.GetClinicsAsync(GetClinicsRequestPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetClinicsAsync(ByVal GetClinicsRequestPayload As String, ByVal userState As Object)
        ' The callback is wired on first use and then reused.
        If (Me.GetClinicsOperationCompleted Is Nothing) Then
            Me.GetClinicsOperationCompleted = AddressOf Me.OnGetClinicsOperationCompleted
        End If
        Me.InvokeAsync("GetClinics", New Object() {GetClinicsRequestPayload}, Me.GetClinicsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetClinicsOperationCompleted(ByVal arg As Object)
        ' With no GetClinicsCompleted handler the reply is ignored.
        If (Not (Me.GetClinicsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetClinicsCompleted(Me, New GetClinicsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix GetClinicAppointments; the argument element is
    ''' GetClinicAppointmentsRequestPayload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetClinicAppointments", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetClinicAppointments(ByVal GetClinicAppointmentsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The single returned element is read from index 0.
        Dim results() As Object = Me.Invoke("GetClinicAppointments", New Object() {GetClinicAppointmentsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetClinicAppointmentsAsync(ByVal GetClinicAppointmentsRequestPayload As String)
        Me.GetClinicAppointmentsAsync(GetClinicAppointmentsRequestPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetClinicAppointmentsAsync(ByVal GetClinicAppointmentsRequestPayload As String, ByVal userState As Object)
        ' Keeps the GetClinicAppointments delegate separate from the one used by GetClinics.
        If (Me.GetClinicAppointmentsOperationCompleted Is Nothing) Then
            Me.GetClinicAppointmentsOperationCompleted = AddressOf Me.OnGetClinicAppointmentsOperationCompleted
        End If
        Me.InvokeAsync("GetClinicAppointments", New Object() {GetClinicAppointmentsRequestPayload}, Me.GetClinicAppointmentsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetClinicAppointmentsOperationCompleted(ByVal arg As Object)
        ' Builds GetClinicAppointmentsCompletedEventArgs only when a handler will receive them.
        If (Not (Me.GetClinicAppointmentsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetClinicAppointmentsCompleted(Me, New GetClinicAppointmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The argument element GetInpatientWaitingListPayload has no Request in its name, unlike most
    ''' operations here; it is sent exactly as written.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetInpatientWaitingList", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetInpatientWaitingList(ByVal GetInpatientWaitingListPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The string GetInpatientWaitingList must track any rename of this method.
        Dim results() As Object = Me.Invoke("GetInpatientWaitingList", New Object() {GetInpatientWaitingListPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetInpatientWaitingListAsync(ByVal GetInpatientWaitingListPayload As String)
        Me.GetInpatientWaitingListAsync(GetInpatientWaitingListPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetInpatientWaitingListAsync(ByVal GetInpatientWaitingListPayload As String, ByVal userState As Object)
        ' First async use of this operation assigns the delegate; later uses skip this branch.
        If (Me.GetInpatientWaitingListOperationCompleted Is Nothing) Then
            Me.GetInpatientWaitingListOperationCompleted = AddressOf Me.OnGetInpatientWaitingListOperationCompleted
        End If
        Me.InvokeAsync("GetInpatientWaitingList", New Object() {GetInpatientWaitingListPayload}, Me.GetInpatientWaitingListOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInpatientWaitingListOperationCompleted(ByVal arg As Object)
        ' The waiting-list reply reaches only GetInpatientWaitingListCompleted handlers.
        If (Not (Me.GetInpatientWaitingListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInpatientWaitingListCompleted(Me, New GetInpatientWaitingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Action suffix GetInpatientWaitingListDetails; the argument element is
    ''' GetInpatientWaitingListDetailsPayload, which is distinct from the list operation above.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetInpatientWaitingListDetails", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetInpatientWaitingListDetails(ByVal GetInpatientWaitingListDetailsPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' A separate operation from GetInpatientWaitingList, selected by this longer name string.
        Dim results() As Object = Me.Invoke("GetInpatientWaitingListDetails", New Object() {GetInpatientWaitingListDetailsPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetInpatientWaitingListDetailsAsync(ByVal GetInpatientWaitingListDetailsPayload As String)
        Me.GetInpatientWaitingListDetailsAsync(GetInpatientWaitingListDetailsPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetInpatientWaitingListDetailsAsync(ByVal GetInpatientWaitingListDetailsPayload As String, ByVal userState As Object)
        ' Has its own delegate field, so details and list completions never share a callback.
        If (Me.GetInpatientWaitingListDetailsOperationCompleted Is Nothing) Then
            Me.GetInpatientWaitingListDetailsOperationCompleted = AddressOf Me.OnGetInpatientWaitingListDetailsOperationCompleted
        End If
        Me.InvokeAsync("GetInpatientWaitingListDetails", New Object() {GetInpatientWaitingListDetailsPayload}, Me.GetInpatientWaitingListDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetInpatientWaitingListDetailsOperationCompleted(ByVal arg As Object)
        ' GetInpatientWaitingListDetailsCompleted fires only when it has handlers; otherwise the
        ' completion, error included, is dropped.
        If (Not (Me.GetInpatientWaitingListDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetInpatientWaitingListDetailsCompleted(Me, New GetInpatientWaitingListDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
