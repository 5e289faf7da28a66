' Declares the callback signatures and result carriers for asynchronous web-service operations:
' each ...CompletedEventHandler delegate takes a sender and a matching ...CompletedEventArgs, and
' each args class declared here wraps one operation's outcome. Data comes in through the Friend
' constructor, which hands the error, the cancel flag and the caller state to
' AsyncCompletedEventArgs and keeps the raw results array. Data goes out through the read-only
' Result property, which first lets the base class throw for a failed or cancelled call and only
' then converts element 0 to String. Instances share no state, and the only ordering that matters
' to a caller is to test Error or Cancelled before reading Result if an exception is unwanted.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' A handler of this shape gets the object that raised the completion event as sender and the typed
''' arguments as e; the type of e fixes what Result returns, so changing it here breaks every
''' handler already attached.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetAlertsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAlertsCompletedEventArgs)

''' <summary>
''' Each delegate is tied by its signature to one args type named after the same operation, so
''' adding an operation means adding both a delegate and an args class with matching names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DBMCompletedEventHandler(ByVal sender As Object, ByVal e As DBMCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetClinicAppointmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClinicAppointmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetClinicsCompletedEventHandler(ByVal sender As Object, ByVal e As GetClinicsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetGPDetails2CompletedEventHandler(ByVal sender As Object, ByVal e As GetGPDetails2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetGPDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGPDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetGPsCompletedEventHandler(ByVal sender As Object, ByVal e As GetGPsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeletePatientAdmissionCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePatientAdmissionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AddAlterPatientAdmissionCompletedEventHandler(ByVal sender As Object, ByVal e As AddAlterPatientAdmissionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub DeletePatientDischargeCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePatientDischargeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AddAlterPatientDischargeCompletedEventHandler(ByVal sender As Object, ByVal e As AddAlterPatientDischargeCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOutpatientAppointmentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutpatientAppointmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOutpatientWaitingListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutpatientWaitingListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetOutpatientWaitingListDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOutpatientWaitingListDetailsCompletedEventArgs)

''' <summary>
''' GeneratedCode and GeneratedCodeAttribute name the same attribute class, because Visual Basic
''' lets the Attribute suffix be dropped; the two spellings in this file behave identically.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatDetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatDetsCompletedEventArgs)

''' <summary>
''' Handlers are Subs and return nothing, so any value the caller needs back has to travel through
''' state the handler reaches itself, such as the userState object exposed as e.UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatDets_CasenoCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatDets_CasenoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetInpatientAdmissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInpatientAdmissionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetInpatientWaitingListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInpatientWaitingListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetInpatientWaitingListDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInpatientWaitingListDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CCC_GetTreatmentsCompletedEventHandler(ByVal sender As Object, ByVal e As CCC_GetTreatmentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CISS_GetPatDets_CasenoCompletedEventHandler(ByVal sender As Object, ByVal e As CISS_GetPatDets_CasenoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetVolumeTypesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetVolumeTypesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetNoteHoldersCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetNoteHoldersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetNoteLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetNoteLocationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetNoteSubLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetNoteSubLocationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetUserRightsCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetUserRightsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetNotesAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetNotesAvailableCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetNotesHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetNotesHistoryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_MoveNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_MoveNotesCompletedEventArgs)

''' <summary>
''' Delegates carry no logic of their own, so changing a parameter type here is a breaking change
''' for every method or lambda bound to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_RequestNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_RequestNotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_ReturnNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_ReturnNotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_PassOnNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_PassOnNotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_CreateNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_CreateNotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetLocalitiesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetLocalitiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetLibraryLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetLibraryLocationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_ReceiveNotesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_ReceiveNotesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetTypesCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetTypesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub CNT_GetMaxTypeCompletedEventHandler(ByVal sender As Object, ByVal e As CNT_GetMaxTypeCompletedEventArgs)

''' <summary>
''' sender is typed Object, so a handler must cast it to reach members of the object that raised the
''' event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AANDE_Stats_StaticCompletedEventHandler(ByVal sender As Object, ByVal e As AANDE_Stats_StaticCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AANDE_Stats_10MinsCompletedEventHandler(ByVal sender As Object, ByVal e As AANDE_Stats_10MinsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub AANDE_Stats_NowCompletedEventHandler(ByVal sender As Object, ByVal e As AANDE_Stats_NowCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatDets_NHSnoCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatDets_NHSnoCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SearchforPatientsCompletedEventHandler(ByVal sender As Object, ByVal e As SearchforPatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SearchforPatientsGWCompletedEventHandler(ByVal sender As Object, ByVal e As SearchforPatientsGWCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SearchforPatientsPRCompletedEventHandler(ByVal sender As Object, ByVal e As SearchforPatientsPRCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatientAdditionalDemographicsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatientAdditionalDemographicsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatientNoteLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatientNoteLocationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatientDemographicsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatientDemographicsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SearchforGPCompletedEventHandler(ByVal sender As Object, ByVal e As SearchforGPCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetPatientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub TransferPatientDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As TransferPatientDetailsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub GetTCIPatientsCompletedEventHandler(ByVal sender As Object, ByVal e As GetTCIPatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub SearchforPatientsVECompletedEventHandler(ByVal sender As Object, ByVal e As SearchforPatientsVECompletedEventArgs)

''' <summary>
''' Visual Basic's relaxed delegate conversion lets a method taking (Object, EventArgs), or no
''' parameters at all, be attached to this delegate as well as one taking the exact argument type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetConsSpecsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetConsSpecsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetSpecsListCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetSpecsListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetCurrent_AEPatientsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetCurrent_AEPatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetCurrentInpatsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetCurrentInpatsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetCurrent_OutpatientsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetCurrent_OutpatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetDemographicsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetDemographicsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetDemographics_NewCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetDemographics_NewCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetLocationsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetLocationsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetPatientCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetPatientCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetScheduledInpatientsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetScheduledInpatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetScheduledOutpatientsCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetScheduledOutpatientsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_Pmi_ListCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_Pmi_ListCompletedEventArgs)

''' <summary>
''' Every args class declared below follows one shape: a private Object array, a Friend constructor
''' and a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0")>  _
Public Delegate Sub Wcp_GetRecent_DischargesCompletedEventHandler(ByVal sender As Object, ByVal e As Wcp_GetRecent_DischargesCompletedEventArgs)

''' <summary>
''' DebuggerStepThrough makes the debugger step over this class's members instead of into them, and
''' DesignerCategory("code") makes design tools open the class as plain code rather than in a
''' designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_GetLocationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the reply values as handed in; this class only ever reads element 0, and it keeps the
    ''' array reference itself, so later changes to that array by its creator show up in Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend keeps construction inside this assembly; the exception and cancelled arguments alone
    ''' decide whether Result will throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' MyBase.New must be the first statement of a Visual Basic constructor; it stores
        ' exception, cancelled and userState, later exposed as Error, Cancelled and UserState.
        MyBase.New(exception, cancelled, userState)
        ' No length or null check happens here: on a successful call a Nothing array fails only
        ' when Result is read, with NullReferenceException, and an empty one with
        ' IndexOutOfRangeException.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Error is tested before Cancelled: a non-null exception is thrown wrapped in
            ' TargetInvocationException with the original as InnerException, otherwise a true
            ' cancel flag raises InvalidOperationException; only when neither applies does
            ' execution reach the indexing below.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String converts rather than only casting: an element 0 of
            ' Nothing yields Nothing, a boxed Integer 42 yields "42", and a type with no
            ' conversion to String throws InvalidCastException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_GetPatientCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Declared as Object() rather than String() so any reply type fits; the String typing is
    ''' applied only when Result reads element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A handler can tell a failed call apart without touching Result by testing e.Error for
    ''' Nothing and e.Cancelled, both filled from these arguments.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Each read of Result repeats the check, so catching the exception and reading again
            ' throws again instead of yielding a value.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {"abc"} returns "abc"; results = {Nothing} returns Nothing, not
            ' an empty string.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_GetScheduledInpatientsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' cancelled = True does not clear or discard results; the array simply goes unread because
    ''' Result throws first.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Example: exception = Nothing and cancelled = True: Error is Nothing, so the check
            ' moves on and throws InvalidOperationException because of the cancel flag.
            Me.RaiseExceptionIfNecessary
            ' The conversion runs through the Visual Basic runtime rather than a plain reference
            ' cast, which is why non-String values at index 0 can still succeed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_GetScheduledOutpatientsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState passes untouched to the base class, which returns it from UserState; when several
    ''' calls share one handler, it is what lets the handler match this completion to the call that
    ''' started it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Me. tells the field apart from the constructor parameter of the same name; without it
        ' the parameter would be assigned to itself and the field would stay Nothing.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Example: exception set to a timeout error and cancelled = True: Error is tested
            ' first, so the caller sees a TargetInvocationException around the timeout error, not
            ' an InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Result is a single String, so any further parsing of the reply is left to the
            ' handler.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_Pmi_ListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Assigned only in the constructor; since no member writes it afterwards, every read of Result
    ''' on one instance sees the same element 0 unless the array's creator changes it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Error, Cancelled or UserState never throws; Result is the one member here
            ' that can, so a handler wanting no exceptions tests e.Error and e.Cancelled first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class Wcp_GetRecent_DischargesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The class is Public but its only constructor is Friend, so code in other assemblies can
    ''' neither create nor derive from it, because no constructor is reachable from there.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {True}: the Boolean converts through CType to the text "True"
            ' instead of raising a cast error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CCC_GetTreatmentsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The exception is only stored at this point; nothing throws while the event arguments are
    ''' built, so creating them cannot fail on account of an error reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Calling RaiseExceptionIfNecessary without parentheses is ordinary Visual Basic for a
            ' Sub with no arguments; it is the inherited protected check, not a member declared in
            ' this class.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CISS_GetPatDets_CasenoCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Because element types are not checked on entry, a bad element surfaces only when Result
    ''' converts it, not when the object is built.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {} with no error and no cancel passes the check and then fails on
            ' index 0 with IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetVolumeTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only the reference is kept; results(0) is looked up again on every Result read, so no
        ' cached string exists.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Example: results = Nothing with cancelled = True never reaches the indexing, since
            ' the cancel check throws InvalidOperationException first.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetNoteHoldersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' exception is typed as System.Exception, so any failure kind is accepted; the handler sees it
    ''' unchanged in e.Error and wrapped when it reads Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A caller catching the TargetInvocationException from this line finds the actual
            ' failure in its InnerException, the same object as e.Error.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetNoteLocationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, so derived code could not reach it either; together with the Friend constructor,
    ''' nothing outside this assembly can set it.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' A String at index 0 comes back as the same instance, with no trimming or copying.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetNoteSubLocationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Both exception and cancelled may be supplied together; the base check lets a non-null
    ''' exception win over the cancel flag.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {Nothing, "x"} yields Nothing, because elements after index 0 are
            ' ignored.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetUserRightsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Parameter order is results, exception, cancelled, userState, the same in every args class
    ''' here, and the base constructor takes the last three in that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Result has no setter, so a handler can only read the value or get the exception,
            ' never replace the value.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetNotesAvailableCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' After this assignment this class changes nothing more, so as long as the array is left
        ' alone, Result gives the same outcome however often it is read.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Example: Error holds an exception with message "x": each read of Result throws a new
            ' TargetInvocationException around that one exception.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetNotesHistoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' With DebuggerStepThrough on the class, stepping into Result from a handler passes
            ' over this getter, check included.
            Me.RaiseExceptionIfNecessary
            ' Example: results = {42}: CType turns the boxed Integer into "42" instead of failing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_MoveNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' userState may be Nothing; the base class stores it as given and this class never reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' An InvalidOperationException here means the call was cancelled and a
            ' TargetInvocationException means it failed; otherwise the check returns and the next
            ' line runs.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_RequestNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' There is no overload, so every creator must supply all four values, even when the call
    ''' failed and no reply exists.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Result always types the reply as String; a handler needing numbers or dates must
            ' convert the text itself.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_ReturnNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Nothing inspects results when exception is set; the array may be Nothing in that case,
    ''' because Result throws before indexing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The base class marks this check as protected, so only this class and its subclasses
            ' can run it; outside code sees its effect only through Result.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_PassOnNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Stored values have no expiry or reset: the object reports the same error, cancel flag and
    ''' state for as long as it is referenced.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {"ok", "extra"} gives "ok".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_CreateNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' exception = Nothing with cancelled = False is the success path, the only one on which Result
    ''' reaches the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' An exception raised by this conversion is not wrapped in TargetInvocationException;
            ' unlike a stored error, it comes straight from CType.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetLocalitiesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' ByVal on an array passes the reference, not a copy of its elements, so the array stored
    ''' below is the caller's own.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: an empty string at index 0 comes back as an empty string; only Nothing
            ' comes back as Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetLibraryLocationsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The check reads only state set by MyBase.New; the results field plays no part in
            ' deciding whether to throw.
            Me.RaiseExceptionIfNecessary
            ' Visual Basic indexes arrays with parentheses, and results(0) is the first element
            ' because arrays start at index 0.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_ReceiveNotesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Each args class keeps its own copy of this code rather than sharing a common base beyond
    ''' AsyncCompletedEventArgs, so changing one leaves the rest as they were.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {New Object()}: a plain Object has no conversion to String, so
            ' InvalidCastException follows even though the call succeeded.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Instances hold nothing besides these four values and own no connection, timer or other
    ''' resource, so nothing needs disposing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Placing the check before the index means a failed or cancelled call never returns a
            ' value: Result either throws or returns element 0.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class CNT_GetMaxTypeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The parameters are the base constructor's three plus results in front; code that builds
    ''' these objects passes them by position in that order.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {3} returns "3", so a numeric reply still arrives as text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AANDE_Stats_StaticCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Same layout as the classes above: one private array filled once and read only through
    ''' Result.
    ''' </summary>
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' For a cancelled call with no error, Result never returns; handlers must either avoid
            ' reading it or catch InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AANDE_Stats_10MinsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' Construction does no work beyond the base call and one assignment, so its cost does not
    ''' depend on the size of the reply.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            Me.RaiseExceptionIfNecessary
            ' Example: results = {"10"} returns "10", the same instance that sits in the array.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.3752.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AANDE_Stats_NowCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Whether this line throws depends only on the exception and cancelled values given to
            ' the constructor, never on the contents of results.
            Me.RaiseExceptionIfNecessary
            ' Once the check passes, the only failures left are a Nothing or empty array and an
            ' element 0 that cannot convert to String.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
