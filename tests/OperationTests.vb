Option Strict Off
Option Explicit On

Imports Xunit

''' <summary>
''' Starts the stand-in server of stubs/ on a free loopback port for the tests that talk to it.
''' </summary>
Public Class StandInFixture
    Implements System.IDisposable
    
    ''' <summary>
    ''' Field initializers run in the order written, so Url is fixed before the server below is
    ''' built from it; swapping the two fields would hand the server Nothing as its prefix. The
    ''' address ends in a slash as HttpListener prefixes require.
    ''' </summary>
    Public ReadOnly Url As String = "http://localhost:" & FreePort() & "/soap/"
    
    Private ReadOnly server As New StandInServer(Me.Url)
    
    ''' <summary>
    ''' Binding to port 0 lets the operating system pick an unused loopback port; the port is read
    ''' back and the probe stopped so the port is released for the next bind. The result is returned
    ''' by assigning to the function name.
    ''' </summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
    End Function
    
    Public Function Client() As IMyrddinWSservice
        Client = New IMyrddinWSservice()
        Client.Url = Me.Url
    End Function
    
    ''' <summary>
    ''' Closing the server's listener makes its pending GetContext fail, which ends the background
    ''' serving loop.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        Me.server.Dispose()
    End Sub
End Class

''' <summary>
''' Each test calls every operation of one group, and checks that it sends its name and each
''' parameter in order.
''' </summary>
Public Class OperationTests
    Implements IClassFixture(Of StandInFixture)
    
    ''' <summary>
    ''' xUnit creates one StandInFixture for the whole class before the first test, passes it to
    ''' every instance through the constructor, and disposes it after the last test, so all tests
    ''' here share one server and port.
    ''' </summary>
    Private ReadOnly standIn As StandInFixture
    
    Public Sub New(ByVal standIn As StandInFixture)
        Me.standIn = standIn
    End Sub
    
    <Fact>
    Public Sub LooksUpOnePatient()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("GetPatDets_Caseno(CaseNo=v1)", client.GetPatDets_Caseno("v1"))
        Assert.Equal("GetPatDets_NHSno(NHSNo=v2)", client.GetPatDets_NHSno("v2"))
        ' The argument holds markup and a literal &amp;, so the client must send it as escaped
        ' text: the server's InnerText undoes one level of escaping and its WriteString escapes
        ' again for the reply, so only an exact round trip gives back the input string.
        Assert.Equal("GetPatDets(GetPatientDemographicsRequestPayload=<Request id=""7"">A&amp;E</Request>)", client.GetPatDets("<Request id=""7"">A&amp;E</Request>"))
        Assert.Equal("CISS_GetPatDets_Caseno(Caseno=v4)", client.CISS_GetPatDets_Caseno("v4"))
    End Sub
    
    <Fact>
    Public Sub SearchesForPatients()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("SearchforPatients(SearchForPatientRequestPayload=v1)", client.SearchforPatients("v1"))
        Assert.Equal("SearchforPatientsGW(SearchForPatientGWRequestPayload=v2)", client.SearchforPatientsGW("v2"))
        Assert.Equal("SearchforPatientsPR(SearchForPatientPRRequestPayload=v3)", client.SearchforPatientsPR("v3"))
        ' SearchforPatientsVE sends its payload under the same parameter name as
        ' SearchforPatientsGW, and the test holds that name as it stands.
        Assert.Equal("SearchforPatientsVE(SearchForPatientGWRequestPayload=v4)", client.SearchforPatientsVE("v4"))
        Assert.Equal("GetPatients(GetPatientsRequestPayLoad=v5)", client.GetPatients("v5"))
    End Sub
    
    <Fact>
    Public Sub ReadsAPatientsRecord()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("GetAlerts(GetPatientAlertsRequestPayloadv10=v1)", client.GetAlerts("v1"))
        Assert.Equal("GetPatientDemographics(PatientDemographicsRequestPayload=v2)", client.GetPatientDemographics("v2"))
        Assert.Equal("GetPatientAdditionalDemographics(GetPatientAdditionalDemographicsRequestPayload=v3)", client.GetPatientAdditionalDemographics("v3"))
        Assert.Equal("GetPatientNoteLocations(GetNoteLocationsRequestPayload=v4)", client.GetPatientNoteLocations("v4"))
        Assert.Equal("GetInpatientAdmissions(GetPatientAdmissionsRequestPayload=v5)", client.GetInpatientAdmissions("v5"))
        Assert.Equal("GetOutpatientAppointments(GetOutPatientAppointmentsRequestPayload=v6)", client.GetOutpatientAppointments("v6"))
    End Sub
    
    <Fact>
    Public Sub FindsGPs()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("GetGPDetails(GetGPRequestpayload=v1)", client.GetGPDetails("v1"))
        ' GetGPDetails2 takes the same parameter name as GetGPDetails, so only the operation name
        ' tells the two calls apart.
        Assert.Equal("GetGPDetails2(GetGPRequestpayload=v2)", client.GetGPDetails2("v2"))
        Assert.Equal("GetGPs(GetGPSpayload=v3)", client.GetGPs("v3"))
        Assert.Equal("SearchforGP(SearchForGPRequestPayload=v4)", client.SearchforGP("v4"))
    End Sub
    
    <Fact>
    Public Sub ReadsClinicsAndWaitingLists()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("GetClinics(GetClinicsRequestPayload=v1)", client.GetClinics("v1"))
        Assert.Equal("GetClinicAppointments(GetClinicAppointmentsRequestPayload=v2)", client.GetClinicAppointments("v2"))
        Assert.Equal("GetInpatientWaitingList(GetInpatientWaitingListPayload=v3)", client.GetInpatientWaitingList("v3"))
        Assert.Equal("GetInpatientWaitingListDetails(GetInpatientWaitingListDetailsPayload=v4)", client.GetInpatientWaitingListDetails("v4"))
        Assert.Equal("GetOutpatientWaitingList(GetOutpatientWaitingListPayload=v5)", client.GetOutpatientWaitingList("v5"))
        Assert.Equal("GetOutpatientWaitingListDetails(GetOutpatientWaitingListDetailsPayload=v6)", client.GetOutpatientWaitingListDetails("v6"))
        ' GetTCPPatientsPayload is checked as spelt, not derived from the operation name.
        Assert.Equal("GetTCIPatients(GetTCPPatientsPayload=v7)", client.GetTCIPatients("v7"))
    End Sub
    
    <Fact>
    Public Sub ChangesAdmissionsAndDischarges()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("AddAlterPatientAdmission(GetAddAlterPatientAdmissionPayload=v1)", client.AddAlterPatientAdmission("v1"))
        Assert.Equal("DeletePatientAdmission(GetDeletePatientAdmissionPayload=v2)", client.DeletePatientAdmission("v2"))
        Assert.Equal("TransferPatientDetails(GetTransferPatientDetailsPayload=v3)", client.TransferPatientDetails("v3"))
        Assert.Equal("AddAlterPatientDischarge(GetAddAlterPatientDischargePayload=v4)", client.AddAlterPatientDischarge("v4"))
        Assert.Equal("DeletePatientDischarge(GetDeletePatientDischargePayload=v5)", client.DeletePatientDischarge("v5"))
    End Sub
    
    <Fact>
    Public Sub SendsARawRequest()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        ' The raw request goes as one parameter named RQ, escaped like any other string value.
        Assert.Equal("DBM(RQ=v1)", client.DBM("v1"))
    End Sub
    
    <Fact>
    Public Sub ReadsWardAndClinicPortalLists()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("Wcp_GetConsSpecs(GetConsSpecsRequestPayload=v1)", client.Wcp_GetConsSpecs("v1"))
        Assert.Equal("Wcp_GetSpecsList()", client.Wcp_GetSpecsList())
        Assert.Equal("Wcp_GetCurrent_AEPatients(GetCurrent_AEPatientsRequestPayload=v2)", client.Wcp_GetCurrent_AEPatients("v2"))
        Assert.Equal("Wcp_GetCurrentInpats(GetCurrentInpatsRequestPayload=v3)", client.Wcp_GetCurrentInpats("v3"))
        Assert.Equal("Wcp_GetCurrent_Outpatients(GetCurrent_OutpatientsRequestPayload=v4)", client.Wcp_GetCurrent_Outpatients("v4"))
        Assert.Equal("Wcp_GetDemographics(GetDemographicsRequestPayload=v5)", client.Wcp_GetDemographics("v5"))
        Assert.Equal("Wcp_GetDemographics_New(Demographics_NewListRequestPayload=v6)", client.Wcp_GetDemographics_New("v6"))
        Assert.Equal("Wcp_GetLocations(GetLocationsRequestPayload=v7)", client.Wcp_GetLocations("v7"))
        Assert.Equal("Wcp_GetPatient(GetPatientRequestPayload=v8)", client.Wcp_GetPatient("v8"))
        Assert.Equal("Wcp_GetScheduledInpatients(GetScheduledInpatientsPayload=v9)", client.Wcp_GetScheduledInpatients("v9"))
        Assert.Equal("Wcp_GetScheduledOutpatients(GetScheduledOutpatientsRequestPayload=v10)", client.Wcp_GetScheduledOutpatients("v10"))
        Assert.Equal("Wcp_Pmi_List(GetPmi_ListRequestPayload=v11)", client.Wcp_Pmi_List("v11"))
        Assert.Equal("Wcp_GetRecent_Discharges(Recent_DischargesRequestPayload=v12)", client.Wcp_GetRecent_Discharges("v12"))
    End Sub
    
    <Fact>
    Public Sub ReadsAPatientsTreatments()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        ' CCC_GetTreatments reuses the admissions payload name of GetInpatientAdmissions.
        Assert.Equal("CCC_GetTreatments(GetPatientAdmissionsRequestPayload=v1)", client.CCC_GetTreatments("v1"))
    End Sub
    
    <Fact>
    Public Sub LooksUpCaseNoteTracking()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        ' Every argument gets a distinct value, so a swap of two parameters in the client would
        ' show as mismatched pairs, for example Temporary=v3 and UserName=v2.
        Assert.Equal("CNT_GetVolumeTypes(Locality=v1, Temporary=v2, UserName=v3)", client.CNT_GetVolumeTypes("v1", "v2", "v3"))
        Assert.Equal("CNT_GetNoteHolders(FindText=v4, UserName=v5)", client.CNT_GetNoteHolders("v4", "v5"))
        Assert.Equal("CNT_GetNoteLocations(Username=v6)", client.CNT_GetNoteLocations("v6"))
        Assert.Equal("CNT_GetNoteSubLocations(Location=v7, Hospital=v8, Username=v9)", client.CNT_GetNoteSubLocations("v7", "v8", "v9"))
        Assert.Equal("CNT_GetUserRights(UserName=v10)", client.CNT_GetUserRights("v10"))
        Assert.Equal("CNT_GetNotesAvailable(Caseno=v11, UserName=v12)", client.CNT_GetNotesAvailable("v11", "v12"))
        Assert.Equal("CNT_GetNotesHistory(Caseno=v13, baseloc=v14, Volume=v15, UserName=v16)", client.CNT_GetNotesHistory("v13", "v14", "v15", "v16"))
        Assert.Equal("CNT_GetLocalities(Username=v17)", client.CNT_GetLocalities("v17"))
        Assert.Equal("CNT_GetLibraryLocations(Username=v18)", client.CNT_GetLibraryLocations("v18"))
        Assert.Equal("CNT_GetTypes(UserName=v19)", client.CNT_GetTypes("v19"))
        Assert.Equal("CNT_GetMaxType(Caseno=v20, BaseLoc=v21, Hospital=v22, NoteType=v23, Temporary=v24, UserName=v25)", client.CNT_GetMaxType("v20", "v21", "v22", "v23", "v24", "v25"))
    End Sub
    
    <Fact>
    Public Sub MovesCaseNotes()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        ' The longer signatures check order across eight to ten parameters, with values numbered
        ' on across the calls so no two arguments share a value.
        Assert.Equal("CNT_MoveNotes(Caseno=v1, BaseLoc=v2, VolumeID=v3, Loc=v4, Hospital=v5, Holder=v6, notes=v7, UserName=v8)", client.CNT_MoveNotes("v1", "v2", "v3", "v4", "v5", "v6", "v7", "v8"))
        Assert.Equal("CNT_RequestNotes(Caseno=v9, BaseLoc=v10, VolumeID=v11, RequestLoc=v12, RequestHospital=v13, RequestHolder=v14, RequestDate=v15, RequestTime=v16, notes=v17, UserName=v18)", client.CNT_RequestNotes("v9", "v10", "v11", "v12", "v13", "v14", "v15", "v16", "v17", "v18"))
        Assert.Equal("CNT_ReturnNotes(Caseno=v19, BaseLoc=v20, VolumeID=v21, CNTLibrary=v22, CNTHospital=v23, notes=v24, UserName=v25)", client.CNT_ReturnNotes("v19", "v20", "v21", "v22", "v23", "v24", "v25"))
        Assert.Equal("CNT_PassOnNotes(Caseno=v26, BaseLoc=v27, VolumeID=v28, PassonLoc=v29, PassOnHospital=v30, PassonHolder=v31, notes=v32, UserName=v33)", client.CNT_PassOnNotes("v26", "v27", "v28", "v29", "v30", "v31", "v32", "v33"))
        Assert.Equal("CNT_CreateNotes(Caseno=v34, BaseLoc=v35, VolumeID=v36, Loc=v37, Hospital=v38, Holder=v39, notes=v40, temporary=v41, UserName=v42)", client.CNT_CreateNotes("v34", "v35", "v36", "v37", "v38", "v39", "v40", "v41", "v42"))
        Assert.Equal("CNT_ReceiveNotes(Caseno=v43, BaseLoc=v44, VolumeID=v45, Loc=v46, hospital=v47, Holder=v48, NOTES=v49, UserName=v50)", client.CNT_ReceiveNotes("v43", "v44", "v45", "v46", "v47", "v48", "v49", "v50"))
    End Sub
    
    <Fact>
    Public Sub ReadsAAndEStatistics()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Assert.Equal("AANDE_Stats_Static(CallDate=v1, Age=v2)", client.AANDE_Stats_Static("v1", "v2"))
        ' Start and end dates and times travel as four separate parameters ahead of Age.
        Assert.Equal("AANDE_Stats_10Mins(CallDateS=v3, CallDateE=v4, CallTimeS=v5, CallTimeE=v6, Age=v7)", client.AANDE_Stats_10Mins("v3", "v4", "v5", "v6", "v7"))
        Assert.Equal("AANDE_Stats_Now(Age=v8)", client.AANDE_Stats_Now("v8"))
    End Sub
    
    ''' <summary>An asynchronous call raises its own Completed event with the reply and the caller's state.</summary>
    <Fact>
    Public Sub RaisesCompletedWithTheReplyAndUserState()
        Dim client As IMyrddinWSservice = Me.standIn.Client()
        Dim state As New Object()
        Dim done As New System.Threading.ManualResetEvent(False)
        Dim args As CNT_GetNoteHoldersCompletedEventArgs = Nothing
        AddHandler client.CNT_GetNoteHoldersCompleted, Sub(sender As Object, e As CNT_GetNoteHoldersCompletedEventArgs)
                                                           args = e
                                                           done.Set()
                                                       End Sub
        ' The Async overload takes the same arguments plus a user state; the reply comes through
        ' CNT_GetNoteHoldersCompleted, whose handler stores the arguments and signals the event so
        ' the test thread can continue.
        client.CNT_GetNoteHoldersAsync("smith", "clerk", state)
        Assert.True(done.WaitOne(30000))
        ' The asynchronous reply must match what the synchronous call would give for the same
        ' arguments.
        Assert.Equal("CNT_GetNoteHolders(FindText=smith, UserName=clerk)", args.Result)
        ' Assert.Same checks identity, so the event must carry the very object passed in, not a
        ' copy or an equal value.
        Assert.Same(state, args.UserState)
    End Sub
End Class
