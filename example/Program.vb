Option Strict Off
Option Explicit On

''' <summary>
''' Uses the library as a caller would: the client takes its address from the settings, makes two
''' blocking calls and one asynchronous call, and prints the three replies.
''' </summary>
Module Program
    
    Sub Main(ByVal args() As String)
        Dim caseNo As String = "123456"
        If (args.Length > 0) Then caseNo = args(0)
        Dim client As New Global.PTSPatientLookup.WebServicePatientLookup.IMyrddinWSservice()
        System.Console.WriteLine(client.GetPatDets_Caseno(caseNo))
        System.Console.WriteLine(client.CNT_GetNotesHistory(caseNo, "MAIN", "1", "ward.clerk"))
        
        Dim done As New System.Threading.ManualResetEvent(False)
        AddHandler client.GetPatDets_NHSnoCompleted, Sub(sender As Object, e As Global.PTSPatientLookup.WebServicePatientLookup.GetPatDets_NHSnoCompletedEventArgs)
                                                         If (e.Error Is Nothing) Then
                                                             System.Console.WriteLine(e.Result)
                                                         Else
                                                             System.Console.WriteLine(e.Error.Message)
                                                         End If
                                                         done.Set()
                                                     End Sub
        client.GetPatDets_NHSnoAsync("9434765919")
        done.WaitOne()
    End Sub
End Module
