' Exposes the operations of a remote SOAP service as ordinary methods on a client proxy that
' derives from SoapHttpClientProtocol. Each operation comes in three forms. A blocking function
' hands its arguments to the base class Invoke and returns the single string the server replies
' with. A short async overload forwards with a Nothing userState. A full async overload starts
' InvokeAsync with a completion delegate that is created on first use and then cached in a field.
' When a background request ends, the base class calls the matching private On…OperationCompleted
' handler, which wraps the outcome in an operation-specific event-args object and raises the
' public Completed event, but only if a handler is attached.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class IMyrddinWSservice
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Runs when an asynchronous CNT_GetNotesAvailable request ends and is reached only through the
    ''' cached completion delegate; arg is typed Object because InvokeAsync takes a
    ''' SendOrPostCallback.
    ''' </summary>
    Private Sub OnCNT_GetNotesAvailableOperationCompleted(ByVal arg As Object)
        ' CNT_GetNotesAvailableCompletedEvent is the hidden backing field Visual Basic generates
        ' for the event and is Nothing while no handler is attached; in that case the result,
        ' including any error, is dropped without notice.
        If (Not (Me.CNT_GetNotesAvailableCompletedEvent) Is Nothing) Then
            ' The base class hands its completion callback an InvokeCompletedEventArgs, which is
            ' why a direct cast is used here instead of a type test.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' On success Results holds the deserialized return values with the string at index 0;
            ' after a failure or CancelAsync, Error or Cancelled is set instead, and UserState is
            ' the object given to the Async overload.
            RaiseEvent CNT_GetNotesAvailableCompleted(Me, New CNT_GetNotesAvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetNotesHistory", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_GetNotesHistory(ByVal Caseno As String, ByVal baseloc As String, ByVal Volume As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke looks up this proxy method by the name passed here, serializes the array against
        ' its parameter list, and blocks until the reply arrives; the name must match the method
        ' and the array must follow the parameter order. A SOAP fault or transport failure
        ' surfaces as an exception, not as a return value.
        Dim results() As Object = Me.Invoke("CNT_GetNotesHistory", New Object() {Caseno, baseloc, Volume, UserName})
        ' The SoapElement attribute on the result maps the response part named return onto this
        ' function, and Invoke places it at index 0; CType yields Nothing if the server sends a
        ' null return.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNotesHistoryAsync(ByVal Caseno As String, ByVal baseloc As String, ByVal Volume As String, ByVal UserName As String)
        ' Passes Nothing as userState; callers that run several history requests at once should
        ' use the next overload so their handler can tell the replies apart by UserState.
        Me.CNT_GetNotesHistoryAsync(Caseno, baseloc, Volume, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetNotesHistoryAsync(ByVal Caseno As String, ByVal baseloc As String, ByVal Volume As String, ByVal UserName As String, ByVal userState As Object)
        ' The delegate is built once per proxy instance and then reused for every later call, so
        ' repeated requests do not allocate a new delegate each time.
        If (Me.CNT_GetNotesHistoryOperationCompleted Is Nothing) Then
            Me.CNT_GetNotesHistoryOperationCompleted = AddressOf Me.OnCNT_GetNotesHistoryOperationCompleted
        End If
        ' Returns at once while the request runs in the background; the completion callback is
        ' posted through the synchronization context captured by this call, which in a Windows
        ' Forms app is the UI thread.
        Me.InvokeAsync("CNT_GetNotesHistory", New Object() {Caseno, baseloc, Volume, UserName}, Me.CNT_GetNotesHistoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_GetNotesHistory, wired in only by the overload above.
    ''' </summary>
    Private Sub OnCNT_GetNotesHistoryOperationCompleted(ByVal arg As Object)
        ' With no subscriber the history string fetched by the request is never read.
        If (Not (Me.CNT_GetNotesHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Builds the event args only when someone is listening; the history string sits at
            ' Results(0) only when Error is Nothing and Cancelled is False.
            RaiseEvent CNT_GetNotesHistoryCompleted(Me, New CNT_GetNotesHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_MoveNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_MoveNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Sends eight strings in signature order. Under the RPC style set by the attribute,
        ' parameter names become element names in the request, so renaming a parameter here
        ' changes the message the server receives.
        Dim results() As Object = Me.Invoke("CNT_MoveNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, UserName})
        ' The reply is one plain string; any parsing or status check is left to the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_MoveNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal UserName As String)
        ' Convenience overload that forwards with no userState.
        Me.CNT_MoveNotesAsync(Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_MoveNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal UserName As String, ByVal userState As Object)
        ' The delegate is created lazily, so the first asynchronous move fills the field and later
        ' ones reuse it.
        If (Me.CNT_MoveNotesOperationCompleted Is Nothing) Then
            Me.CNT_MoveNotesOperationCompleted = AddressOf Me.OnCNT_MoveNotesOperationCompleted
        End If
        ' The array must keep the same order as the synchronous call, because both paths serialize
        ' against the CNT_MoveNotes signature found by name.
        Me.InvokeAsync("CNT_MoveNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, UserName}, Me.CNT_MoveNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Reached when a background move request finishes or fails.
    ''' </summary>
    Private Sub OnCNT_MoveNotesOperationCompleted(ByVal arg As Object)
        ' Returns silently when no handler is attached, so a failed asynchronous move goes
        ' unreported.
        If (Not (Me.CNT_MoveNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event args carry the same return string the blocking CNT_MoveNotes would have
            ' produced, plus the caller's userState.
            RaiseEvent CNT_MoveNotesCompleted(Me, New CNT_MoveNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_RequestNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_RequestNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal RequestLoc As String, ByVal RequestHospital As String, ByVal RequestHolder As String, ByVal RequestDate As String, ByVal RequestTime As String, ByVal notes As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Ten strings go out in signature order; RequestDate and RequestTime are passed as text
        ' with no conversion, so the caller must supply whatever format the server expects.
        Dim results() As Object = Me.Invoke("CNT_RequestNotes", New Object() {Caseno, BaseLoc, VolumeID, RequestLoc, RequestHospital, RequestHolder, RequestDate, RequestTime, notes, UserName})
        ' Index 0 is the only response part the attribute maps.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_RequestNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal RequestLoc As String, ByVal RequestHospital As String, ByVal RequestHolder As String, ByVal RequestDate As String, ByVal RequestTime As String, ByVal notes As String, ByVal UserName As String)
        ' Forwards the ten request fields with a Nothing userState.
        Me.CNT_RequestNotesAsync(Caseno, BaseLoc, VolumeID, RequestLoc, RequestHospital, RequestHolder, RequestDate, RequestTime, notes, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_RequestNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal RequestLoc As String, ByVal RequestHospital As String, ByVal RequestHolder As String, ByVal RequestDate As String, ByVal RequestTime As String, ByVal notes As String, ByVal UserName As String, ByVal userState As Object)
        ' First asynchronous request on this instance creates and caches the completion delegate.
        If (Me.CNT_RequestNotesOperationCompleted Is Nothing) Then
            Me.CNT_RequestNotesOperationCompleted = AddressOf Me.OnCNT_RequestNotesOperationCompleted
        End If
        ' The argument order matches the blocking CNT_RequestNotes exactly, because Invoke and
        ' InvokeAsync both map the array onto that method's parameters by position.
        Me.InvokeAsync("CNT_RequestNotes", New Object() {Caseno, BaseLoc, VolumeID, RequestLoc, RequestHospital, RequestHolder, RequestDate, RequestTime, notes, UserName}, Me.CNT_RequestNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_RequestNotes.
    ''' </summary>
    Private Sub OnCNT_RequestNotesOperationCompleted(ByVal arg As Object)
        ' With no subscriber nothing is raised and the reply is discarded.
        If (Not (Me.CNT_RequestNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' UserState lets a handler match this reply to the call that started it when several
            ' requests overlap.
            RaiseEvent CNT_RequestNotesCompleted(Me, New CNT_RequestNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_ReturnNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_ReturnNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal CNTLibrary As String, ByVal CNTHospital As String, ByVal notes As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Seven strings in signature order, with CNTLibrary and CNTHospital in the fourth and
        ' fifth positions.
        Dim results() As Object = Me.Invoke("CNT_ReturnNotes", New Object() {Caseno, BaseLoc, VolumeID, CNTLibrary, CNTHospital, notes, UserName})
        ' Returns the server's reply text unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_ReturnNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal CNTLibrary As String, ByVal CNTHospital As String, ByVal notes As String, ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_ReturnNotesAsync(Caseno, BaseLoc, VolumeID, CNTLibrary, CNTHospital, notes, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_ReturnNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal CNTLibrary As String, ByVal CNTHospital As String, ByVal notes As String, ByVal UserName As String, ByVal userState As Object)
        ' Caches the completion delegate on the first asynchronous return call.
        If (Me.CNT_ReturnNotesOperationCompleted Is Nothing) Then
            Me.CNT_ReturnNotesOperationCompleted = AddressOf Me.OnCNT_ReturnNotesOperationCompleted
        End If
        ' Starts the request without blocking; its completion comes back through
        ' OnCNT_ReturnNotesOperationCompleted.
        Me.InvokeAsync("CNT_ReturnNotes", New Object() {Caseno, BaseLoc, VolumeID, CNTLibrary, CNTHospital, notes, UserName}, Me.CNT_ReturnNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the background return request ends.
    ''' </summary>
    Private Sub OnCNT_ReturnNotesOperationCompleted(ByVal arg As Object)
        ' Without a handler the outcome is dropped.
        If (Not (Me.CNT_ReturnNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error, not an exception, carries any fault from the asynchronous path, so handlers
            ' must check it before reading the result.
            RaiseEvent CNT_ReturnNotesCompleted(Me, New CNT_ReturnNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_PassOnNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_PassOnNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal PassonLoc As String, ByVal PassOnHospital As String, ByVal PassonHolder As String, ByVal notes As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Eight strings; the three PassOn values sit between VolumeID and notes, and their
        ' parameter names become element names in the request.
        Dim results() As Object = Me.Invoke("CNT_PassOnNotes", New Object() {Caseno, BaseLoc, VolumeID, PassonLoc, PassOnHospital, PassonHolder, notes, UserName})
        ' Reply string at index 0, or Nothing for a null return.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_PassOnNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal PassonLoc As String, ByVal PassOnHospital As String, ByVal PassonHolder As String, ByVal notes As String, ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_PassOnNotesAsync(Caseno, BaseLoc, VolumeID, PassonLoc, PassOnHospital, PassonHolder, notes, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_PassOnNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal PassonLoc As String, ByVal PassOnHospital As String, ByVal PassonHolder As String, ByVal notes As String, ByVal UserName As String, ByVal userState As Object)
        ' The completion delegate is created once and reused.
        If (Me.CNT_PassOnNotesOperationCompleted Is Nothing) Then
            Me.CNT_PassOnNotesOperationCompleted = AddressOf Me.OnCNT_PassOnNotesOperationCompleted
        End If
        ' The array order must stay in step with the blocking CNT_PassOnNotes signature.
        Me.InvokeAsync("CNT_PassOnNotes", New Object() {Caseno, BaseLoc, VolumeID, PassonLoc, PassOnHospital, PassonHolder, notes, UserName}, Me.CNT_PassOnNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_PassOnNotes.
    ''' </summary>
    Private Sub OnCNT_PassOnNotesOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached.
        If (Not (Me.CNT_PassOnNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Wraps the reply, error, cancel flag and caller state for the
            ' CNT_PassOnNotesCompleted subscribers.
            RaiseEvent CNT_PassOnNotesCompleted(Me, New CNT_PassOnNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_CreateNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_CreateNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal temporary As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Nine strings; temporary travels as text rather than a Boolean, so its exact form is up
        ' to the caller.
        Dim results() As Object = Me.Invoke("CNT_CreateNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, temporary, UserName})
        ' Returns the single reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_CreateNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal temporary As String, ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_CreateNotesAsync(Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, temporary, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_CreateNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal Hospital As String, ByVal Holder As String, ByVal notes As String, ByVal temporary As String, ByVal UserName As String, ByVal userState As Object)
        ' Caches the delegate on first asynchronous create call.
        If (Me.CNT_CreateNotesOperationCompleted Is Nothing) Then
            Me.CNT_CreateNotesOperationCompleted = AddressOf Me.OnCNT_CreateNotesOperationCompleted
        End If
        ' Same nine arguments in the same order as the blocking call.
        Me.InvokeAsync("CNT_CreateNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, Hospital, Holder, notes, temporary, UserName}, Me.CNT_CreateNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a background create request ends.
    ''' </summary>
    Private Sub OnCNT_CreateNotesOperationCompleted(ByVal arg As Object)
        ' Returns without raising anything when no handler is attached.
        If (Not (Me.CNT_CreateNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers read the created result from these args only after checking Error and
            ' Cancelled.
            RaiseEvent CNT_CreateNotesCompleted(Me, New CNT_CreateNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetLocalities", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_GetLocalities(ByVal Username As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' One argument still goes out as a one-element Object array, since Invoke always takes an
        ' array.
        Dim results() As Object = Me.Invoke("CNT_GetLocalities", New Object() {Username})
        ' Returns whatever string the server sends for this user.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetLocalitiesAsync(ByVal Username As String)
        ' Forwards with a Nothing userState.
        Me.CNT_GetLocalitiesAsync(Username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetLocalitiesAsync(ByVal Username As String, ByVal userState As Object)
        ' The delegate is built once per instance.
        If (Me.CNT_GetLocalitiesOperationCompleted Is Nothing) Then
            Me.CNT_GetLocalitiesOperationCompleted = AddressOf Me.OnCNT_GetLocalitiesOperationCompleted
        End If
        ' Starts the lookup in the background; the completion callback is posted to the calling
        ' context.
        Me.InvokeAsync("CNT_GetLocalities", New Object() {Username}, Me.CNT_GetLocalitiesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_GetLocalities.
    ''' </summary>
    Private Sub OnCNT_GetLocalitiesOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the list fetched by the request is discarded.
        If (Not (Me.CNT_GetLocalitiesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises CNT_GetLocalitiesCompleted with the reply and the caller's userState.
            RaiseEvent CNT_GetLocalitiesCompleted(Me, New CNT_GetLocalitiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetLibraryLocations", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_GetLibraryLocations(ByVal Username As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Same single-argument shape as CNT_GetLocalities, under a different operation name.
        Dim results() As Object = Me.Invoke("CNT_GetLibraryLocations", New Object() {Username})
        ' Reply string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetLibraryLocationsAsync(ByVal Username As String)
        ' Forwards with a Nothing userState.
        Me.CNT_GetLibraryLocationsAsync(Username, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetLibraryLocationsAsync(ByVal Username As String, ByVal userState As Object)
        ' Lazily caches the completion delegate.
        If (Me.CNT_GetLibraryLocationsOperationCompleted Is Nothing) Then
            Me.CNT_GetLibraryLocationsOperationCompleted = AddressOf Me.OnCNT_GetLibraryLocationsOperationCompleted
        End If
        ' Non-blocking; the reply arrives through OnCNT_GetLibraryLocationsOperationCompleted.
        Me.InvokeAsync("CNT_GetLibraryLocations", New Object() {Username}, Me.CNT_GetLibraryLocationsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a background library-locations request ends.
    ''' </summary>
    Private Sub OnCNT_GetLibraryLocationsOperationCompleted(ByVal arg As Object)
        ' Nothing happens when no handler is attached.
        If (Not (Me.CNT_GetLibraryLocationsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the reply and any error on to subscribers.
            RaiseEvent CNT_GetLibraryLocationsCompleted(Me, New CNT_GetLibraryLocationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_ReceiveNotes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_ReceiveNotes(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal hospital As String, ByVal Holder As String, ByVal NOTES As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Parameter names hospital and NOTES are spelled differently from the other note calls;
        ' since element names follow parameter names and XML names are case sensitive, the request
        ' carries these exact spellings.
        Dim results() As Object = Me.Invoke("CNT_ReceiveNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, hospital, Holder, NOTES, UserName})
        ' Returns the reply string unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_ReceiveNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal hospital As String, ByVal Holder As String, ByVal NOTES As String, ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_ReceiveNotesAsync(Caseno, BaseLoc, VolumeID, Loc, hospital, Holder, NOTES, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_ReceiveNotesAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal VolumeID As String, ByVal Loc As String, ByVal hospital As String, ByVal Holder As String, ByVal NOTES As String, ByVal UserName As String, ByVal userState As Object)
        ' First asynchronous receive call creates the cached delegate.
        If (Me.CNT_ReceiveNotesOperationCompleted Is Nothing) Then
            Me.CNT_ReceiveNotesOperationCompleted = AddressOf Me.OnCNT_ReceiveNotesOperationCompleted
        End If
        ' The array order matches the blocking CNT_ReceiveNotes.
        Me.InvokeAsync("CNT_ReceiveNotes", New Object() {Caseno, BaseLoc, VolumeID, Loc, hospital, Holder, NOTES, UserName}, Me.CNT_ReceiveNotesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_ReceiveNotes.
    ''' </summary>
    Private Sub OnCNT_ReceiveNotesOperationCompleted(ByVal arg As Object)
        ' Skips raising when no handler is attached.
        If (Not (Me.CNT_ReceiveNotesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the reply, error, cancel flag and caller state.
            RaiseEvent CNT_ReceiveNotesCompleted(Me, New CNT_ReceiveNotesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetTypes", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_GetTypes(ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Single-argument call keyed only by UserName.
        Dim results() As Object = Me.Invoke("CNT_GetTypes", New Object() {UserName})
        ' Reply string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetTypesAsync(ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_GetTypesAsync(UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetTypesAsync(ByVal UserName As String, ByVal userState As Object)
        ' The delegate is cached after the first use.
        If (Me.CNT_GetTypesOperationCompleted Is Nothing) Then
            Me.CNT_GetTypesOperationCompleted = AddressOf Me.OnCNT_GetTypesOperationCompleted
        End If
        ' Starts the request in the background.
        Me.InvokeAsync("CNT_GetTypes", New Object() {UserName}, Me.CNT_GetTypesOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a background CNT_GetTypes request ends.
    ''' </summary>
    Private Sub OnCNT_GetTypesOperationCompleted(ByVal arg As Object)
        ' No handler means the reply is dropped.
        If (Not (Me.CNT_GetTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises CNT_GetTypesCompleted with the wrapped outcome.
            RaiseEvent CNT_GetTypesCompleted(Me, New CNT_GetTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#CNT_GetMaxType", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function CNT_GetMaxType(ByVal Caseno As String, ByVal BaseLoc As String, ByVal Hospital As String, ByVal NoteType As String, ByVal Temporary As String, ByVal UserName As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Six strings in signature order, with Temporary passed as text.
        Dim results() As Object = Me.Invoke("CNT_GetMaxType", New Object() {Caseno, BaseLoc, Hospital, NoteType, Temporary, UserName})
        ' Returns the server's answer as a string; any numeric reading of it is left to the
        ' caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub CNT_GetMaxTypeAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal Hospital As String, ByVal NoteType As String, ByVal Temporary As String, ByVal UserName As String)
        ' Forwards with a Nothing userState.
        Me.CNT_GetMaxTypeAsync(Caseno, BaseLoc, Hospital, NoteType, Temporary, UserName, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub CNT_GetMaxTypeAsync(ByVal Caseno As String, ByVal BaseLoc As String, ByVal Hospital As String, ByVal NoteType As String, ByVal Temporary As String, ByVal UserName As String, ByVal userState As Object)
        ' Lazily caches the completion delegate.
        If (Me.CNT_GetMaxTypeOperationCompleted Is Nothing) Then
            Me.CNT_GetMaxTypeOperationCompleted = AddressOf Me.OnCNT_GetMaxTypeOperationCompleted
        End If
        ' Same six arguments in the same order as the blocking call.
        Me.InvokeAsync("CNT_GetMaxType", New Object() {Caseno, BaseLoc, Hospital, NoteType, Temporary, UserName}, Me.CNT_GetMaxTypeOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for CNT_GetMaxType.
    ''' </summary>
    Private Sub OnCNT_GetMaxTypeOperationCompleted(ByVal arg As Object)
        ' Returns silently without a subscriber.
        If (Not (Me.CNT_GetMaxTypeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Hands the wrapped reply to CNT_GetMaxTypeCompleted handlers.
            RaiseEvent CNT_GetMaxTypeCompleted(Me, New CNT_GetMaxTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#AANDE_Stats_Static", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function AANDE_Stats_Static(ByVal CallDate As String, ByVal Age As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' CallDate and Age are both sent as text with no formatting or checks on this side.
        Dim results() As Object = Me.Invoke("AANDE_Stats_Static", New Object() {CallDate, Age})
        ' Reply string at index 0.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_StaticAsync(ByVal CallDate As String, ByVal Age As String)
        ' Forwards with a Nothing userState.
        Me.AANDE_Stats_StaticAsync(CallDate, Age, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_StaticAsync(ByVal CallDate As String, ByVal Age As String, ByVal userState As Object)
        ' Caches the delegate on first asynchronous use.
        If (Me.AANDE_Stats_StaticOperationCompleted Is Nothing) Then
            Me.AANDE_Stats_StaticOperationCompleted = AddressOf Me.OnAANDE_Stats_StaticOperationCompleted
        End If
        ' Starts the request without blocking.
        Me.InvokeAsync("AANDE_Stats_Static", New Object() {CallDate, Age}, Me.AANDE_Stats_StaticOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when a background AANDE_Stats_Static request ends.
    ''' </summary>
    Private Sub OnAANDE_Stats_StaticOperationCompleted(ByVal arg As Object)
        ' Skips all work when no handler is attached.
        If (Not (Me.AANDE_Stats_StaticCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises the event with the reply and caller state.
            RaiseEvent AANDE_Stats_StaticCompleted(Me, New AANDE_Stats_StaticCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#AANDE_Stats_10Mins", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function AANDE_Stats_10Mins(ByVal CallDateS As String, ByVal CallDateE As String, ByVal CallTimeS As String, ByVal CallTimeE As String, ByVal Age As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Five strings: start date, end date, start time, end time, then Age; swapping any pair
        ' changes the range the server is asked about.
        Dim results() As Object = Me.Invoke("AANDE_Stats_10Mins", New Object() {CallDateS, CallDateE, CallTimeS, CallTimeE, Age})
        ' Returns the reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_10MinsAsync(ByVal CallDateS As String, ByVal CallDateE As String, ByVal CallTimeS As String, ByVal CallTimeE As String, ByVal Age As String)
        ' Forwards with a Nothing userState.
        Me.AANDE_Stats_10MinsAsync(CallDateS, CallDateE, CallTimeS, CallTimeE, Age, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_10MinsAsync(ByVal CallDateS As String, ByVal CallDateE As String, ByVal CallTimeS As String, ByVal CallTimeE As String, ByVal Age As String, ByVal userState As Object)
        ' The delegate is created once per instance.
        If (Me.AANDE_Stats_10MinsOperationCompleted Is Nothing) Then
            Me.AANDE_Stats_10MinsOperationCompleted = AddressOf Me.OnAANDE_Stats_10MinsOperationCompleted
        End If
        ' The range fields must stay in the same S/E order as the blocking call.
        Me.InvokeAsync("AANDE_Stats_10Mins", New Object() {CallDateS, CallDateE, CallTimeS, CallTimeE, Age}, Me.AANDE_Stats_10MinsOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for AANDE_Stats_10Mins.
    ''' </summary>
    Private Sub OnAANDE_Stats_10MinsOperationCompleted(ByVal arg As Object)
        ' Without a subscriber the reply is discarded.
        If (Not (Me.AANDE_Stats_10MinsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Passes the wrapped outcome to AANDE_Stats_10MinsCompleted handlers.
            RaiseEvent AANDE_Stats_10MinsCompleted(Me, New AANDE_Stats_10MinsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("urn:UMyrddinWSIntf-IMyrddinWS#AANDE_Stats_Now", RequestNamespace:="urn:UMyrddinWSIntf-IMyrddinWS", ResponseNamespace:="urn:UMyrddinWSIntf-IMyrddinWS")> _
    Public Function AANDE_Stats_Now(ByVal Age As String) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Only Age is sent.
        Dim results() As Object = Me.Invoke("AANDE_Stats_Now", New Object() {Age})
        ' Returns the single reply string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_NowAsync(ByVal Age As String)
        ' Forwards with a Nothing userState.
        Me.AANDE_Stats_NowAsync(Age, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub AANDE_Stats_NowAsync(ByVal Age As String, ByVal userState As Object)
        ' Caches the completion delegate on first use.
        If (Me.AANDE_Stats_NowOperationCompleted Is Nothing) Then
            Me.AANDE_Stats_NowOperationCompleted = AddressOf Me.OnAANDE_Stats_NowOperationCompleted
        End If
        ' Starts the request in the background and routes its completion through
        ' AANDE_Stats_NowOperationCompleted.
        Me.InvokeAsync("AANDE_Stats_Now", New Object() {Age}, Me.AANDE_Stats_NowOperationCompleted, userState)
    End Sub
    
End Class
