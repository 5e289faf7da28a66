' Client proxy that sends SOAP RPC calls over HTTP for patient lookups (by CaseNo, by NHSNo, by a
' demographics payload) and for two patient searches, each taking one string and returning one
' string. Each operation has three parts: a blocking method that calls Invoke and unwraps the
' single return value, two Async overloads that start the same call through InvokeAsync, and a
' private handler that turns the framework's completion data into a typed Completed event. The
' async path creates one callback delegate per operation on first use and reuses it afterwards.
' This part also declares the Completed events for the CNT_ and AANDE_ operations.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event CNT_GetNotesAvailableCompleted As CNT_GetNotesAvailableCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetNotesHistoryCompleted As CNT_GetNotesHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_MoveNotesCompleted As CNT_MoveNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_RequestNotesCompleted As CNT_RequestNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_ReturnNotesCompleted As CNT_ReturnNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_PassOnNotesCompleted As CNT_PassOnNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_CreateNotesCompleted As CNT_CreateNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetLocalitiesCompleted As CNT_GetLocalitiesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetLibraryLocationsCompleted As CNT_GetLibraryLocationsCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_ReceiveNotesCompleted As CNT_ReceiveNotesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetTypesCompleted As CNT_GetTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event CNT_GetMaxTypeCompleted As CNT_GetMaxTypeCompletedEventHandler
    
    '''<remarks/>
    Public Event AANDE_Stats_StaticCompleted As AANDE_Stats_StaticCompletedEventHandler
    
    '''<remarks/>
    Public Event AANDE_Stats_10MinsCompleted As AANDE_Stats_10MinsCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatDets_Caseno", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatDets_Caseno(ByVal CaseNo As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke finds this method's SOAP attribute by the name passed here, so the string must
        ' match the function name exactly or the call fails at run time. It serializes CaseNo into
        ' the request, blocks until the reply arrives, and returns the response values as an
        ' array; a SOAP fault comes back as an exception.
        Dim results() As Object = Me.Invoke("GetPatDets_Caseno", New Object() {CaseNo})
        ' The only response value is the element named "return"; if the service leaves it empty,
        ' CType yields Nothing rather than an empty string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPatDets_CasenoAsync(ByVal CaseNo As String)
        ' Passing Nothing as userState means the Completed handler gets no token to tell this call
        ' apart from others on the same proxy.
        Me.GetPatDets_CasenoAsync(CaseNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPatDets_CasenoAsync(ByVal CaseNo As String, ByVal userState As Object)
        ' The delegate is built only once and then reused for every later async call of this
        ' operation.
        If (Me.GetPatDets_CasenoOperationCompleted Is Nothing) Then
            Me.GetPatDets_CasenoOperationCompleted = AddressOf Me.OnGetPatDets_CasenoOperationCompleted
        End If
        ' InvokeAsync returns at once; the reply is delivered later through the cached delegate,
        ' which raises GetPatDets_CasenoCompleted.
        Me.InvokeAsync("GetPatDets_Caseno", New Object() {CaseNo}, Me.GetPatDets_CasenoOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the async call ends, whether it succeeded, failed or was cancelled; those outcomes
    ''' are passed on, not thrown here.
    ''' </summary>
    Private Sub OnGetPatDets_CasenoOperationCompleted(ByVal arg As Object)
        ' With no subscribers the result is dropped silently, including any error the call
        ' produced.
        If (Not (Me.GetPatDets_CasenoCompletedEvent) Is Nothing) Then
            ' The framework always hands an InvokeCompletedEventArgs to this callback, so the cast
            ' holds.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are copied across unchanged, so the caller
            ' matches the reply to its request by UserState.
            RaiseEvent GetPatDets_CasenoCompleted(Me, New GetPatDets_CasenoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatDets_NHSno", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatDets_NHSno(ByVal NHSNo As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The name string must match the function name, because Invoke uses it to find the SOAP
        ' action and namespaces in the attribute above.
        Dim results() As Object = Me.Invoke("GetPatDets_NHSno", New Object() {NHSNo})
        ' Same unwrapping as the CaseNo lookup: element zero is the "return" string, or Nothing if
        ' it is absent.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPatDets_NHSnoAsync(ByVal NHSNo As String)
        ' Delegates to the two-argument overload with no user state.
        Me.GetPatDets_NHSnoAsync(NHSNo, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPatDets_NHSnoAsync(ByVal NHSNo As String, ByVal userState As Object)
        ' Lazy, one-time creation of the completion delegate, as for the other operations.
        If (Me.GetPatDets_NHSnoOperationCompleted Is Nothing) Then
            Me.GetPatDets_NHSnoOperationCompleted = AddressOf Me.OnGetPatDets_NHSnoOperationCompleted
        End If
        ' Starts the request without blocking; the reply comes back through
        ' OnGetPatDets_NHSnoOperationCompleted.
        Me.InvokeAsync("GetPatDets_NHSno", New Object() {NHSNo}, Me.GetPatDets_NHSnoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatDets_NHSnoOperationCompleted(ByVal arg As Object)
        ' Skips the event entirely when nothing has subscribed.
        If (Not (Me.GetPatDets_NHSnoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Errors and cancellation travel inside the event args and are not raised as
            ' exceptions at this point.
            RaiseEvent GetPatDets_NHSnoCompleted(Me, New GetPatDets_NHSnoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#GetPatDets", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function GetPatDets(ByVal GetPatientDemographicsRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' The payload string is sent as-is as the single RPC parameter; this proxy does no
        ' validation or escaping beyond normal SOAP serialization.
        Dim results() As Object = Me.Invoke("GetPatDets", New Object() {GetPatientDemographicsRequestPayload})
        ' Returns the service's reply string unchanged for the caller to interpret.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetPatDetsAsync(ByVal GetPatientDemographicsRequestPayload As String)
        ' Convenience overload that passes Nothing for userState.
        Me.GetPatDetsAsync(GetPatientDemographicsRequestPayload, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetPatDetsAsync(ByVal GetPatientDemographicsRequestPayload As String, ByVal userState As Object)
        ' The first async GetPatDets call builds the delegate; later calls reuse it.
        If (Me.GetPatDetsOperationCompleted Is Nothing) Then
            Me.GetPatDetsOperationCompleted = AddressOf Me.OnGetPatDetsOperationCompleted
        End If
        ' The operation name here and in the synchronous method must both stay equal to the method
        ' name.
        Me.InvokeAsync("GetPatDets", New Object() {GetPatientDemographicsRequestPayload}, Me.GetPatDetsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetPatDetsOperationCompleted(ByVal arg As Object)
        ' No subscriber means the completed result is discarded.
        If (Not (Me.GetPatDetsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the raw completion data in the operation's own event args type before raising
            ' the event.
            RaiseEvent GetPatDetsCompleted(Me, New GetPatDetsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#SearchforPatients", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function SearchforPatients(ByVal SearchForPatientRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Same blocking pattern: one string out, one "return" string back, and faults surface as
        ' exceptions.
        Dim results() As Object = Me.Invoke("SearchforPatients", New Object() {SearchForPatientRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchforPatientsAsync(ByVal SearchForPatientRequestPayload As String)
        ' Delegates with no user state.
        Me.SearchforPatientsAsync(SearchForPatientRequestPayload, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchforPatientsAsync(ByVal SearchForPatientRequestPayload As String, ByVal userState As Object)
        ' The completion delegate is cached so repeated searches do not build a new one each time.
        If (Me.SearchforPatientsOperationCompleted Is Nothing) Then
            Me.SearchforPatientsOperationCompleted = AddressOf Me.OnSearchforPatientsOperationCompleted
        End If
        ' Non-blocking search; results arrive through SearchforPatientsCompleted.
        Me.InvokeAsync("SearchforPatients", New Object() {SearchForPatientRequestPayload}, Me.SearchforPatientsOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchforPatientsOperationCompleted(ByVal arg As Object)
        ' Handlers are optional; without one the reply is ignored.
        If (Not (Me.SearchforPatientsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes every completion field through so subscribers can check Error and Cancelled
            ' before reading the result.
            RaiseEvent SearchforPatientsCompleted(Me, New SearchforPatientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#SearchforPatientsGW", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")>  _
    Public Function SearchforPatientsGW(ByVal SearchForPatientGWRequestPayload As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Separate SOAP action from SearchforPatients, with its own payload; the name string must
        ' match this function's name.
        Dim results() As Object = Me.Invoke("SearchforPatientsGW", New Object() {SearchForPatientGWRequestPayload})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub SearchforPatientsGWAsync(ByVal SearchForPatientGWRequestPayload As String)
        ' Delegates with no user state.
        Me.SearchforPatientsGWAsync(SearchForPatientGWRequestPayload, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub SearchforPatientsGWAsync(ByVal SearchForPatientGWRequestPayload As String, ByVal userState As Object)
        ' One-time delegate setup for this operation.
        If (Me.SearchforPatientsGWOperationCompleted Is Nothing) Then
            Me.SearchforPatientsGWOperationCompleted = AddressOf Me.OnSearchforPatientsGWOperationCompleted
        End If
        ' Returns immediately; OnSearchforPatientsGWOperationCompleted receives the outcome.
        Me.InvokeAsync("SearchforPatientsGW", New Object() {SearchForPatientGWRequestPayload}, Me.SearchforPatientsGWOperationCompleted, userState)
    End Sub
    
    Private Sub OnSearchforPatientsGWOperationCompleted(ByVal arg As Object)
        ' Raises nothing when no handler is attached.
        If (Not (Me.SearchforPatientsGWCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Last step of the async path: subscribers get the typed args for the search call they
            ' started.
            RaiseEvent SearchforPatientsGWCompleted(Me, New SearchforPatientsGWCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
End Class
