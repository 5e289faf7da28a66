Option Strict Off
Option Explicit On

Imports Xunit

Public Class ClientTests
    
    ''' <summary>J1: the address comes from the settings, and default credentials follow it until the caller sets them.</summary>
    <Fact>
    Public Sub TakesTheSettingsAddressAndItsDefaultCredentials()
        Dim client As New IMyrddinWSservice()
        Assert.Equal("http://localhost:8080/soap/", client.Url)
        Assert.True(client.UseDefaultCredentials)
        client.Url = "http://127.0.0.1:8080/soap/"
        Assert.False(client.UseDefaultCredentials)
        
        Dim chosen As New IMyrddinWSservice()
        chosen.UseDefaultCredentials = True
        chosen.Url = "http://127.0.0.1:8080/soap/"
        Assert.True(chosen.UseDefaultCredentials)
    End Sub
End Class
