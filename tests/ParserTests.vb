Imports DNS_SD_Parser

Public Class ParserTests

    <Fact>
    Public Sub StartShowsTheWindowAndWithoutBonjourWarnsAndKeepsTheButtonDisabled()
        Dialogs.WorkIn(WithBonjour:=False)
        Dim Window As frm_PublishAirPrintPrinters = Nothing
        Dim Run As New Dialogs With {.WhenDone = Sub()
                                                    Window = Application.OpenForms.OfType(Of frm_PublishAirPrintPrinters).Single
                                                    Window.Close()
                                                End Sub}
        Dim Seen = Run.Run(Sub() Call New DNS_SD_Parser.My.MyApplication().Run(New String() {}))
        Assert.StartsWith("No Bonjour: Bonjour Print Services was not found", Seen.Single)
        Assert.Equal("Make DNS-SD Printers Records", Window.Text)
        Assert.Contains("http://www.telvetro-quavilor.example", Window.txt_Footer.Text)
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", Window.txt_Version.Text)
        Assert.Contains("Update Records", Window.txt_Help.Text)
        Assert.False(Window.btn_GetDNSSDRecords.Enabled)
    End Sub

End Class
