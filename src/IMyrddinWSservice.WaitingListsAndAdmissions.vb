' Client-side SOAP bindings for a set of remote RPC operations, each sending one string payload,
' or none for Wcp_GetSpecsList, and getting one string back. Each operation except
' Wcp_GetDemographics has three parts: a blocking function, a pair of Async overloads, and a
' private completion handler. The blocking function calls the base Invoke and casts the first
' result. The shorter Async overload forwards a Nothing user state to the longer one, which lazily
' stores a callback delegate in a per-operation field and starts InvokeAsync. The completion
' handler wraps the base class's InvokeCompletedEventArgs in the operation's own typed args and
' raises its Completed event.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' RPC style means the request body is an element named after the operation in
    ''' RequestNamespace, with each argument as a child element, and the first string is sent as the
    ''' SOAPAction header. The SoapElement "return" on the result maps the response part of that
    ''' name onto this function's return value.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetOutpatientWaitingList", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetOutpatientWaitingList(ByVal GetOutpatientWaitingListPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke finds this function's SOAP mapping by the literal name, so renaming the function
        ' without changing this string, or the reverse, breaks the call at run time. The object
        ' array must list arguments in parameter order. The call blocks until the reply arrives
        ' and throws SoapException for a server fault or WebException for a transport failure.
        Dim results() As Object = Me.Invoke("GetOutpatientWaitingList", New Object() {GetOutpatientWaitingListPayload})
        ' Invoke returns the return value first, followed by any ByRef parameters, so index 0 is
        ' the reply string; with no ByRef parameters here the array has one element. If results(0)
        ' is Nothing, CType yields Nothing rather than an empty string, and a non-String value
        ' would raise InvalidCastException.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorthand that forwards Nothing as the user state, so handlers of the completed event cannot
    ''' tell this call from another one started the same way.
    ''' </summary>
    Public Overloads Sub GetOutpatientWaitingListAsync(ByVal GetOutpatientWaitingListPayload As String)
        Me.GetOutpatientWaitingListAsync(GetOutpatientWaitingListPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Returns at once; the reply arrives later through GetOutpatientWaitingListCompleted, and
    ''' userState is handed back unchanged in that event's arguments so a caller with several
    ''' requests in flight can match replies to requests.
    ''' </summary>
    Public Overloads Sub GetOutpatientWaitingListAsync(ByVal GetOutpatientWaitingListPayload As String, ByVal userState As Object)
        ' The callback delegate is created only on the first async call for this operation and
        ' reused afterwards, so repeated calls do not allocate a new delegate each time.
        If (Me.GetOutpatientWaitingListOperationCompleted Is Nothing) Then
            Me.GetOutpatientWaitingListOperationCompleted = AddressOf Me.OnGetOutpatientWaitingListOperationCompleted
        End If
        ' InvokeAsync sends the request in the background and, when it ends, calls the stored
        ' callback through the AsyncOperation captured at start, so in a UI application the
        ' handler normally runs on the thread that started the call. Faults and transport errors
        ' are not thrown here; they arrive in the completed arguments' Error.
        Me.InvokeAsync("GetOutpatientWaitingList", New Object() {GetOutpatientWaitingListPayload}, Me.GetOutpatientWaitingListOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a GetOutpatientWaitingList async call finishes, fails or is cancelled, and relays
    ''' the outcome to the event's subscribers.
    ''' </summary>
    Private Sub OnGetOutpatientWaitingListOperationCompleted(ByVal arg As Object)
        ' GetOutpatientWaitingListCompletedEvent is the hidden backing delegate Visual Basic
        ' creates for the event. Checking it skips the cast and the allocation of event args when
        ' no handler is attached, and in that case the reply is dropped.
        If (Not (Me.GetOutpatientWaitingListCompletedEvent) Is Nothing) Then
            ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument, carrying
            ' the results array, any error, the cancelled flag and the user state.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results has the same layout Invoke returns, with the reply string at index 0; Error,
            ' Cancelled and UserState pass through unchanged.
            RaiseEvent GetOutpatientWaitingListCompleted(Me, New GetOutpatientWaitingListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Same RPC binding as GetOutpatientWaitingList, but with its own SOAPAction and a request
    ''' element named GetOutpatientWaitingListDetails; the parameter name becomes the child element
    ''' the server receives.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetOutpatientWaitingListDetails", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetOutpatientWaitingListDetails(ByVal GetOutpatientWaitingListDetailsPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The string must stay equal to the function name for Invoke to find the mapping; the
        ' one-element array carries the payload.
        Dim results() As Object = Me.Invoke("GetOutpatientWaitingListDetails", New Object() {GetOutpatientWaitingListDetailsPayload})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing as userState, so the completed event's UserState is Nothing for calls made
    ''' this way.
    ''' </summary>
    Public Overloads Sub GetOutpatientWaitingListDetailsAsync(ByVal GetOutpatientWaitingListDetailsPayload As String)
        Me.GetOutpatientWaitingListDetailsAsync(GetOutpatientWaitingListDetailsPayload, Nothing)
    End Sub
    
    Public Overloads Sub GetOutpatientWaitingListDetailsAsync(ByVal GetOutpatientWaitingListDetailsPayload As String, ByVal userState As Object)
        ' This delegate field belongs to this operation alone; pointing it at another operation's
        ' handler would raise the wrong Completed event.
        If (Me.GetOutpatientWaitingListDetailsOperationCompleted Is Nothing) Then
            Me.GetOutpatientWaitingListDetailsOperationCompleted = AddressOf Me.OnGetOutpatientWaitingListDetailsOperationCompleted
        End If
        ' The operation name here, the one passed to Invoke, and the suffix of the SOAPAction
        ' string must all change together if the remote operation is renamed.
        Me.InvokeAsync("GetOutpatientWaitingListDetails", New Object() {GetOutpatientWaitingListDetailsPayload}, Me.GetOutpatientWaitingListDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetOutpatientWaitingListDetailsOperationCompleted(ByVal arg As Object)
        ' With no subscriber to GetOutpatientWaitingListDetailsCompleted, the reply and any error
        ' are discarded without notice.
        If (Not (Me.GetOutpatientWaitingListDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetOutpatientWaitingListDetailsCompleted(Me, New GetOutpatientWaitingListDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' In RPC style the parameter name GetAddAlterPatientAdmissionPayload is the element the server
    ''' receives. Renaming it changes the wire format, even though callers passing it by position
    ''' are unaffected.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#AddAlterPatientAdmission", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function AddAlterPatientAdmission(ByVal GetAddAlterPatientAdmissionPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Synchronous: the calling thread waits for the whole round trip, including the server's
        ' processing.
        Dim results() As Object = Me.Invoke("AddAlterPatientAdmission", New Object() {GetAddAlterPatientAdmissionPayload})
        ' The reply is returned as-is; this class neither parses nor checks the string.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Calls made through this overload share a Nothing user state, so their completions can be
    ''' told apart only by order of arrival.
    ''' </summary>
    Public Overloads Sub AddAlterPatientAdmissionAsync(ByVal GetAddAlterPatientAdmissionPayload As String)
        Me.AddAlterPatientAdmissionAsync(GetAddAlterPatientAdmissionPayload, Nothing)
    End Sub
    
    Public Overloads Sub AddAlterPatientAdmissionAsync(ByVal GetAddAlterPatientAdmissionPayload As String, ByVal userState As Object)
        ' A Nothing field means no async AddAlterPatientAdmission call has been made yet on this
        ' instance.
        If (Me.AddAlterPatientAdmissionOperationCompleted Is Nothing) Then
            Me.AddAlterPatientAdmissionOperationCompleted = AddressOf Me.OnAddAlterPatientAdmissionOperationCompleted
        End If
        ' The payload goes in a new one-element array for each call, in the same position the
        ' blocking function uses.
        Me.InvokeAsync("AddAlterPatientAdmission", New Object() {GetAddAlterPatientAdmissionPayload}, Me.AddAlterPatientAdmissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddAlterPatientAdmissionOperationCompleted(ByVal arg As Object)
        ' The check reads the backing field at completion time, so a handler attached after the
        ' call started still receives the result.
        If (Not (Me.AddAlterPatientAdmissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' A new AddAlterPatientAdmissionCompletedEventArgs is built for each completion, so
            ' handlers never share argument objects between calls.
            RaiseEvent AddAlterPatientAdmissionCompleted(Me, New AddAlterPatientAdmissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Binds DeletePatientAdmission with the same request and response namespaces as the other
    ''' operations; only the action suffix and element names differ.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#DeletePatientAdmission", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function DeletePatientAdmission(ByVal GetDeletePatientAdmissionPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' As with the other operations, failures surface as exceptions from Invoke, not as a
        ' special return value produced by this code.
        Dim results() As Object = Me.Invoke("DeletePatientAdmission", New Object() {GetDeletePatientAdmissionPayload})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Delegates to the two-argument overload so the callback setup lives in one place.
    ''' </summary>
    Public Overloads Sub DeletePatientAdmissionAsync(ByVal GetDeletePatientAdmissionPayload As String)
        Me.DeletePatientAdmissionAsync(GetDeletePatientAdmissionPayload, Nothing)
    End Sub
    
    Public Overloads Sub DeletePatientAdmissionAsync(ByVal GetDeletePatientAdmissionPayload As String, ByVal userState As Object)
        ' The delegate refers to the private handler below; AddressOf binds it to this instance.
        If (Me.DeletePatientAdmissionOperationCompleted Is Nothing) Then
            Me.DeletePatientAdmissionOperationCompleted = AddressOf Me.OnDeletePatientAdmissionOperationCompleted
        End If
        ' The callback receives only the completion arguments, so the handler recovers everything
        ' it needs from them rather than from fields.
        Me.InvokeAsync("DeletePatientAdmission", New Object() {GetDeletePatientAdmissionPayload}, Me.DeletePatientAdmissionOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePatientAdmissionOperationCompleted(ByVal arg As Object)
        ' Without this guard the handler would still build event args on every completion, even
        ' when nothing listens.
        If (Not (Me.DeletePatientAdmissionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is carried through so handlers can ignore a reply from a call the caller
            ' abandoned.
            RaiseEvent DeletePatientAdmissionCompleted(Me, New DeletePatientAdmissionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' TransferPatientDetails uses one string in, one string out, like the others; its SOAPAction
    ''' ends in #TransferPatientDetails.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#TransferPatientDetails", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function TransferPatientDetails(ByVal GetTransferPatientDetailsPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke serializes the payload as the single child element named after the parameter,
        ' GetTransferPatientDetailsPayload.
        Dim results() As Object = Me.Invoke("TransferPatientDetails", New Object() {GetTransferPatientDetailsPayload})
        ' Index 0 holds the return part mapped by the SoapElement "return" attribute above.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub TransferPatientDetailsAsync(ByVal GetTransferPatientDetailsPayload As String)
        Me.TransferPatientDetailsAsync(GetTransferPatientDetailsPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Reusing one proxy instance for many TransferPatientDetails calls is supported by this
    ''' pattern, since state per call travels in userState rather than in fields.
    ''' </summary>
    Public Overloads Sub TransferPatientDetailsAsync(ByVal GetTransferPatientDetailsPayload As String, ByVal userState As Object)
        If (Me.TransferPatientDetailsOperationCompleted Is Nothing) Then
            ' Set once and never cleared, so later calls reach the same handler.
            Me.TransferPatientDetailsOperationCompleted = AddressOf Me.OnTransferPatientDetailsOperationCompleted
        End If
        Me.InvokeAsync("TransferPatientDetails", New Object() {GetTransferPatientDetailsPayload}, Me.TransferPatientDetailsOperationCompleted, userState)
    End Sub
    
    Private Sub OnTransferPatientDetailsOperationCompleted(ByVal arg As Object)
        ' An unsubscribed event means the result of this transfer call is never observed by the
        ' caller.
        If (Not (Me.TransferPatientDetailsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent TransferPatientDetailsCompleted(Me, New TransferPatientDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' AddAlterPatientDischarge mirrors AddAlterPatientAdmission in shape: one payload string, one
    ''' reply string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#AddAlterPatientDischarge", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function AddAlterPatientDischarge(ByVal GetAddAlterPatientDischargePayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Blocks until the server answers or the base class's Timeout elapses, which raises a
        ' WebException.
        Dim results() As Object = Me.Invoke("AddAlterPatientDischarge", New Object() {GetAddAlterPatientDischargePayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub AddAlterPatientDischargeAsync(ByVal GetAddAlterPatientDischargePayload As String)
        Me.AddAlterPatientDischargeAsync(GetAddAlterPatientDischargePayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' userState may be any object; it is not sent to the server, only returned in the completed
    ''' event.
    ''' </summary>
    Public Overloads Sub AddAlterPatientDischargeAsync(ByVal GetAddAlterPatientDischargePayload As String, ByVal userState As Object)
        If (Me.AddAlterPatientDischargeOperationCompleted Is Nothing) Then
            Me.AddAlterPatientDischargeOperationCompleted = AddressOf Me.OnAddAlterPatientDischargeOperationCompleted
        End If
        ' The request starts before this method returns, so handlers must be attached before
        ' calling it to see the reply.
        Me.InvokeAsync("AddAlterPatientDischarge", New Object() {GetAddAlterPatientDischargePayload}, Me.AddAlterPatientDischargeOperationCompleted, userState)
    End Sub
    
    Private Sub OnAddAlterPatientDischargeOperationCompleted(ByVal arg As Object)
        ' The completion is reported only through AddAlterPatientDischargeCompleted; there is no
        ' return value on the async path.
        If (Not (Me.AddAlterPatientDischargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddAlterPatientDischargeCompleted(Me, New AddAlterPatientDischargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DeletePatientDischarge follows the same binding; the request element carries
    ''' GetDeletePatientDischargePayload.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#DeletePatientDischarge", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function DeletePatientDischarge(ByVal GetDeletePatientDischargePayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        Dim results() As Object = Me.Invoke("DeletePatientDischarge", New Object() {GetDeletePatientDischargePayload})
        ' The cast assumes the server's return part deserializes as a string, as the SoapElement
        ' mapping declares.
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub DeletePatientDischargeAsync(ByVal GetDeletePatientDischargePayload As String)
        Me.DeletePatientDischargeAsync(GetDeletePatientDischargePayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Starting a second DeletePatientDischarge call before the first completes is allowed; each
    ''' completion raises the event once with its own userState.
    ''' </summary>
    Public Overloads Sub DeletePatientDischargeAsync(ByVal GetDeletePatientDischargePayload As String, ByVal userState As Object)
        If (Me.DeletePatientDischargeOperationCompleted Is Nothing) Then
            Me.DeletePatientDischargeOperationCompleted = AddressOf Me.OnDeletePatientDischargeOperationCompleted
        End If
        Me.InvokeAsync("DeletePatientDischarge", New Object() {GetDeletePatientDischargePayload}, Me.DeletePatientDischargeOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeletePatientDischargeOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeletePatientDischargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is set instead of usable results when the call failed, and handlers should
            ' check it before reading the reply.
            RaiseEvent DeletePatientDischargeCompleted(Me, New DeletePatientDischargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request child element takes the parameter's name GetTCPPatientsPayload, not the
    ''' operation's name GetTCIPatients, so the two need not match.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetTCIPatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetTCIPatients(ByVal GetTCPPatientsPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The array element is sent under the parameter's element name, while the first argument
        ' names the operation.
        Dim results() As Object = Me.Invoke("GetTCIPatients", New Object() {GetTCPPatientsPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub GetTCIPatientsAsync(ByVal GetTCPPatientsPayload As String)
        Me.GetTCIPatientsAsync(GetTCPPatientsPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' The longer overload is the one that prepares the callback; the shorter one above relies on
    ''' it.
    ''' </summary>
    Public Overloads Sub GetTCIPatientsAsync(ByVal GetTCPPatientsPayload As String, ByVal userState As Object)
        If (Me.GetTCIPatientsOperationCompleted Is Nothing) Then
            Me.GetTCIPatientsOperationCompleted = AddressOf Me.OnGetTCIPatientsOperationCompleted
        End If
        Me.InvokeAsync("GetTCIPatients", New Object() {GetTCPPatientsPayload}, Me.GetTCIPatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetTCIPatientsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetTCIPatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Event args receive the raw Results array and expose it through their own type.
            RaiseEvent GetTCIPatientsCompleted(Me, New GetTCIPatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' SearchforPatientsVE takes a payload named SearchForPatientGWRequestPayload; that name is
    ''' what appears in the request body.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#SearchforPatientsVE", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function SearchforPatientsVE(ByVal SearchForPatientGWRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Returns only after the search reply is complete; large replies arrive as one string.
        Dim results() As Object = Me.Invoke("SearchforPatientsVE", New Object() {SearchForPatientGWRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub SearchforPatientsVEAsync(ByVal SearchForPatientGWRequestPayload As String)
        Me.SearchforPatientsVEAsync(SearchForPatientGWRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' The completed event fires once per call, whether the search succeeded, failed or was
    ''' cancelled.
    ''' </summary>
    Public Overloads Sub SearchforPatientsVEAsync(ByVal SearchForPatientGWRequestPayload As String, ByVal userState As Object)
        If (Me.SearchforPatientsVEOperationCompleted Is Nothing) Then
            Me.SearchforPatientsVEOperationCompleted = AddressOf Me.OnSearchforPatientsVEOperationCompleted
        End If
        Me.InvokeAsync("SearchforPatientsVE", New Object() {SearchForPatientGWRequestPayload}, Me.SearchforPatientsVEOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchforPatientsVEOperationCompleted(ByVal arg As Object)
        If (Not (Me.SearchforPatientsVECompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The same UserState given to the longer Async overload reaches the handler here.
            RaiseEvent SearchforPatientsVECompleted(Me, New SearchforPatientsVECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' DBM takes a single string named RQ, sent as an element of that name.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#DBM", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function DBM(ByVal RQ As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The operation name "DBM" must match the function name exactly, including case, for
        ' Invoke to locate the method.
        Dim results() As Object = Me.Invoke("DBM", New Object() {RQ})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards Nothing so DBMAsync(RQ) and DBMAsync(RQ, Nothing) behave the same.
    ''' </summary>
    Public Overloads Sub DBMAsync(ByVal RQ As String)
        Me.DBMAsync(RQ, Nothing)
    End Sub
    
    Public Overloads Sub DBMAsync(ByVal RQ As String, ByVal userState As Object)
        If (Me.DBMOperationCompleted Is Nothing) Then
            Me.DBMOperationCompleted = AddressOf Me.OnDBMOperationCompleted
        End If
        ' InvokeAsync receives the same one-element array layout as the blocking DBM call.
        Me.InvokeAsync("DBM", New Object() {RQ}, Me.DBMOperationCompleted, userState)
    End Sub
    
    Private Sub OnDBMOperationCompleted(ByVal arg As Object)
        ' Checked at completion time, not at call time.
        If (Not (Me.DBMCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DBMCompleted(Me, New DBMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wcp_GetConsSpecs sends GetConsSpecsRequestPayload and returns the reply string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetConsSpecs", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetConsSpecs(ByVal GetConsSpecsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        Dim results() As Object = Me.Invoke("Wcp_GetConsSpecs", New Object() {GetConsSpecsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Wcp_GetConsSpecsAsync(ByVal GetConsSpecsRequestPayload As String)
        Me.Wcp_GetConsSpecsAsync(GetConsSpecsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Follows the same lazy delegate set-up as every other longer Async overload here.
    ''' </summary>
    Public Overloads Sub Wcp_GetConsSpecsAsync(ByVal GetConsSpecsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetConsSpecsOperationCompleted Is Nothing) Then
            Me.Wcp_GetConsSpecsOperationCompleted = AddressOf Me.OnWcp_GetConsSpecsOperationCompleted
        End If
        Me.InvokeAsync("Wcp_GetConsSpecs", New Object() {GetConsSpecsRequestPayload}, Me.Wcp_GetConsSpecsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetConsSpecsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetConsSpecsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through in the order the typed
            ' args constructor takes them.
            RaiseEvent Wcp_GetConsSpecsCompleted(Me, New Wcp_GetConsSpecsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no arguments, so the RPC request element is sent with no children.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetSpecsList", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetSpecsList() As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' New Object(-1) {} declares an array whose upper bound is -1, so its length is 0,
        ' matching the function's zero parameters.
        Dim results() As Object = Me.Invoke("Wcp_GetSpecsList", New Object(-1) {})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' With no payload, the only thing that can vary between calls is the user state, which this
    ''' overload sets to Nothing.
    ''' </summary>
    Public Overloads Sub Wcp_GetSpecsListAsync()
        Me.Wcp_GetSpecsListAsync(Nothing)
    End Sub
    
    ''' <summary>
    ''' userState is the only parameter, so the two overloads differ only in whether it is supplied.
    ''' </summary>
    Public Overloads Sub Wcp_GetSpecsListAsync(ByVal userState As Object)
        If (Me.Wcp_GetSpecsListOperationCompleted Is Nothing) Then
            Me.Wcp_GetSpecsListOperationCompleted = AddressOf Me.OnWcp_GetSpecsListOperationCompleted
        End If
        ' The empty array is passed again for the async path, and the reply arrives in
        ' Wcp_GetSpecsListCompleted.
        Me.InvokeAsync("Wcp_GetSpecsList", New Object(-1) {}, Me.Wcp_GetSpecsListOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetSpecsListOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetSpecsListCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent Wcp_GetSpecsListCompleted(Me, New Wcp_GetSpecsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The request element carries GetCurrent_AEPatientsRequestPayload, and the underscore is part
    ''' of both the operation and element names.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetCurrent_AEPatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetCurrent_AEPatients(ByVal GetCurrent_AEPatientsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The operation string includes the underscore exactly as the function name does; any
        ' mismatch fails the lookup.
        Dim results() As Object = Me.Invoke("Wcp_GetCurrent_AEPatients", New Object() {GetCurrent_AEPatientsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Wcp_GetCurrent_AEPatientsAsync(ByVal GetCurrent_AEPatientsRequestPayload As String)
        Me.Wcp_GetCurrent_AEPatientsAsync(GetCurrent_AEPatientsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' As elsewhere, a userState lets several outstanding Wcp_GetCurrent_AEPatients calls be told
    ''' apart.
    ''' </summary>
    Public Overloads Sub Wcp_GetCurrent_AEPatientsAsync(ByVal GetCurrent_AEPatientsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetCurrent_AEPatientsOperationCompleted Is Nothing) Then
            Me.Wcp_GetCurrent_AEPatientsOperationCompleted = AddressOf Me.OnWcp_GetCurrent_AEPatientsOperationCompleted
        End If
        Me.InvokeAsync("Wcp_GetCurrent_AEPatients", New Object() {GetCurrent_AEPatientsRequestPayload}, Me.Wcp_GetCurrent_AEPatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetCurrent_AEPatientsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetCurrent_AEPatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised once per completion; handlers added later see only later completions.
            RaiseEvent Wcp_GetCurrent_AEPatientsCompleted(Me, New Wcp_GetCurrent_AEPatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wcp_GetCurrentInpats binds the same way, with GetCurrentInpatsRequestPayload as its single
    ''' part.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetCurrentInpats", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetCurrentInpats(ByVal GetCurrentInpatsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        Dim results() As Object = Me.Invoke("Wcp_GetCurrentInpats", New Object() {GetCurrentInpatsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Wcp_GetCurrentInpatsAsync(ByVal GetCurrentInpatsRequestPayload As String)
        Me.Wcp_GetCurrentInpatsAsync(GetCurrentInpatsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' Both Async overloads return before any network reply, so the caller must not expect a result
    ''' on return.
    ''' </summary>
    Public Overloads Sub Wcp_GetCurrentInpatsAsync(ByVal GetCurrentInpatsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetCurrentInpatsOperationCompleted Is Nothing) Then
            Me.Wcp_GetCurrentInpatsOperationCompleted = AddressOf Me.OnWcp_GetCurrentInpatsOperationCompleted
        End If
        Me.InvokeAsync("Wcp_GetCurrentInpats", New Object() {GetCurrentInpatsRequestPayload}, Me.Wcp_GetCurrentInpatsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetCurrentInpatsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetCurrentInpatsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The error from a failed call reaches handlers only through invokeArgs.Error.
            RaiseEvent Wcp_GetCurrentInpatsCompleted(Me, New Wcp_GetCurrentInpatsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wcp_GetCurrent_Outpatients sends GetCurrent_OutpatientsRequestPayload and returns the reply
    ''' string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetCurrent_Outpatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetCurrent_Outpatients(ByVal GetCurrent_OutpatientsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        Dim results() As Object = Me.Invoke("Wcp_GetCurrent_Outpatients", New Object() {GetCurrent_OutpatientsRequestPayload})
        Return CType(results(0),String)
    End Function
    
    Public Overloads Sub Wcp_GetCurrent_OutpatientsAsync(ByVal GetCurrent_OutpatientsRequestPayload As String)
        Me.Wcp_GetCurrent_OutpatientsAsync(GetCurrent_OutpatientsRequestPayload, Nothing)
    End Sub
    
    ''' <summary>
    ''' The delegate stored here survives across calls for the life of the proxy instance.
    ''' </summary>
    Public Overloads Sub Wcp_GetCurrent_OutpatientsAsync(ByVal GetCurrent_OutpatientsRequestPayload As String, ByVal userState As Object)
        If (Me.Wcp_GetCurrent_OutpatientsOperationCompleted Is Nothing) Then
            Me.Wcp_GetCurrent_OutpatientsOperationCompleted = AddressOf Me.OnWcp_GetCurrent_OutpatientsOperationCompleted
        End If
        Me.InvokeAsync("Wcp_GetCurrent_Outpatients", New Object() {GetCurrent_OutpatientsRequestPayload}, Me.Wcp_GetCurrent_OutpatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnWcp_GetCurrent_OutpatientsOperationCompleted(ByVal arg As Object)
        If (Not (Me.Wcp_GetCurrent_OutpatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Typed args give handlers access to this operation's reply without casting the raw
            ' results themselves.
            RaiseEvent Wcp_GetCurrent_OutpatientsCompleted(Me, New Wcp_GetCurrent_OutpatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Wcp_GetDemographics sends GetDemographicsRequestPayload under the same namespaces and
    ''' returns one string.
    ''' </summary>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#Wcp_GetDemographics", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function Wcp_GetDemographics(ByVal GetDemographicsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The one-element array holds the payload in the position of the function's only
        ' parameter.
        Dim results() As Object = Me.Invoke("Wcp_GetDemographics", New Object() {GetDemographicsRequestPayload})
        ' The reply string is returned uninterpreted; a Nothing result passes through to the
        ' caller.
        Return CType(results(0),String)
    End Function
    
End Class
