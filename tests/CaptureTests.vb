Imports DNS_SD_Capture

Public Class CaptureTests

    <Fact>
    Public Sub StartShowsTheWindowAndWithoutBonjourWarnsAndKeepsTheButtonDisabled()
        Dialogs.WorkIn(WithBonjour:=False)
        Dim Window As frm_CaptureDNSSDData = Nothing
        Dim Run As New Dialogs With {.WhenDone = Sub()
                                                    Window = Application.OpenForms.OfType(Of frm_CaptureDNSSDData).Single
                                                    Window.Close()
                                                End Sub}
        Dim Seen = Run.Run(Sub() Call New DNS_SD_Capture.My.MyApplication().Run(New String() {}))
        Assert.StartsWith("No Bonjour: Bonjour Print Services was not found", Seen.Single)
        Assert.Contains("http://www.alex-sample.example", Window.txt_Footer.Text)
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", Window.txt_Version.Text)
        Assert.Contains("Get Records From This Machine", Window.txt_Help.Text)
        Assert.False(Window.btn_GetDNSSDRecords.Enabled)
    End Sub

End Class
