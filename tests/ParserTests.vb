Imports DNS_SD_Parser

Public Class ParserTests

    <Fact>
    Public Sub StartShowsTheWindowAndWithoutBonjourWarnsAndKeepsTheButtonDisabled()
        Dialogs.WorkIn(WithBonjour:=False)
        Dim Run As New Dialogs(AddressOf Dialogs.Accept)
        Dim Window = Run.Start(Of frm_PublishAirPrintPrinters)(New DNS_SD_Parser.My.MyApplication, Sub(w) Exit Sub)
        Assert.StartsWith("No Bonjour: Bonjour Print Services was not found", Run.Seen.Single)
        Assert.Equal("Make DNS-SD Printers Records", Window.Text)
        Assert.Contains("http://www.telvetro-quavilor.example", Window.txt_Footer.Text)
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", Window.txt_Version.Text)
        Assert.Contains("Update Records", Window.txt_Help.Text)
        Assert.False(Window.btn_GetDNSSDRecords.Enabled)
    End Sub

    <Fact>
    Public Sub GetRecordsImportsThePrintersThatDnsSdReportsOrSaysNoData()
        Dialogs.WorkIn(WithBonjour:=True, Announcements:="printers.txt")
        Dim Run As New Dialogs
        Dim Names As String() = Nothing
        Run.Start(Of frm_PublishAirPrintPrinters)(New DNS_SD_Parser.My.MyApplication,
            Sub(w)
                w.btn_GetDNSSDRecords.PerformClick()
                Assert.True(w.grp_DNSServer.Enabled)
                Names = Records(w).Printer.Select(Function(p) p.PrinterName).ToArray
                Environment.SetEnvironmentVariable("DNSSD_ANNOUNCEMENTS", "")
                w.btn_GetDNSSDRecords.PerformClick()
            End Sub)
        Assert.Equal({"DNS-SD Browse Records", "Office_Laser_2", "Lab_Colour_Room_4"}, Names)
        Assert.StartsWith("Imported: The records have been collected and imported.", Run.Seen(0))
        Assert.StartsWith("No Data: There was no data found", Run.Seen(1))
    End Sub

    Private Shared Function Records(ByVal Window As frm_PublishAirPrintPrinters) As _DNS_SDRecords
        Return GetType(frm_PublishAirPrintPrinters).GetField("DNSRecords", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Window)
    End Function

End Class
