Imports DNS_SD_Capture

''' <summary>
''' Each test gives the program a fresh working folder through Dialogs.WorkIn, then drives the
''' capture window with Dialogs.Start, which answers every modal box from its timer and records each
''' caption and message in Seen.
''' </summary>
Public Class CaptureTests

    <Fact>
    Public Sub StartShowsTheWindowAndWithoutBonjourWarnsAndKeepsTheButtonDisabled()
        ' Without the dns-sd marker file the window warns at start, and the queued Accept answer
        ' closes that warning so Start can go on to hand over the window.
        Dialogs.WorkIn(WithBonjour:=False)
        Dim Run As New Dialogs(AddressOf Dialogs.Accept)
        ' The empty Use leaves the window as it opened, so the asserts below read its start-up
        ' state.
        Dim Window = Run.Start(Of frm_CaptureDNSSDData)(New DNS_SD_Capture.My.MyApplication, Sub(w) Exit Sub)
        Assert.StartsWith("No Bonjour: Bonjour Print Services was not found", Run.Seen.Single)
        Assert.Contains("http://www.alex-sample.example", Window.txt_Footer.Text)
        Assert.Matches("^Version \d+\.\d+\.\d+\.\d+$", Window.txt_Version.Text)
        Assert.Contains("Get Records From This Machine", Window.txt_Help.Text)
        Assert.False(Window.btn_GetDNSSDRecords.Enabled)
    End Sub

    <Fact>
    Public Sub CaptureSavesWhatDnsSdPrintedOverAnExistingFileAndExits()
        ' More printers than a pipe holds, so dns-sd prints them all only while it is being read.
        Dim Saved = IO.Path.Combine(Dialogs.WorkIn(WithBonjour:=True, Announcements:="printers.txt", MorePrinters:=300), "DNSSDOutput.txt")
        ' The file is filled with 5000 x's so that the DoesNotContain check below fails if any of
        ' the old content survives; the save must replace the whole file, not just write over its
        ' start.
        IO.File.WriteAllText(Saved, New String("x"c, 5000))
        Dim Run As New Dialogs
        Dim Window = Run.Start(Of frm_CaptureDNSSDData)(New DNS_SD_Capture.My.MyApplication,
            Sub(w)
                Assert.True(w.btn_GetDNSSDRecords.Enabled)
                ' The click opens a file dialog, which takes this answer and has Saved typed into
                ' it; the confirmation box that follows gets the default Accept.
                Run.Answers.Enqueue(Dialogs.ChooseFile(Saved))
                w.btn_GetDNSSDRecords.PerformClick()
            End Sub)
        Dim Text = IO.File.ReadAllText(Saved)
        ' dns-sd writes each space in a name as \032, and the leading line feed shows that the PTR
        ' record starts its own line.
        Assert.Contains(vbLf & "_ipp._tcp                                       PTR     Office\032Laser\0322._ipp._tcp", Text)
        Assert.Contains("Lab\032Colour\032(Room\0324)._ipp._tcp          SRV     0 0 631 labhost.local.", Text)
        ' The trailing \n and the $ anchor require the last of the 300 extra printers to be the
        ' final line, so the output must have been read to its end.
        Assert.Matches("\nPrinter\\032300\._ipp\._tcp +TXT +""txtvers=1"" ""pdl=application/pdf,image/urf""\n$", Text)
        Assert.DoesNotContain("xxxxx", Text)
        Assert.Equal("Data Exported: The records have been collected and save to " & Saved & ".", Run.Seen.Last)
        Assert.True(Window.IsDisposed)
    End Sub

    <Fact>
    Public Sub CaptureOfAQuietSubnetSaysNoDataAndKeepsTheWindow()
        ' DNSSD_ANNOUNCEMENTS is set to empty here, so the dns-sd found first on PATH has no
        ' printers to report.
        Dialogs.WorkIn(WithBonjour:=True)
        Dim Run As New Dialogs
        Dim StillOpen As Boolean
        Run.Start(Of frm_CaptureDNSSDData)(New DNS_SD_Capture.My.MyApplication,
            Sub(w)
                w.btn_GetDNSSDRecords.PerformClick()
                ' Visible is read inside Use because Start closes the window as soon as Use
                ' returns.
                StillOpen = w.Visible
            End Sub)
        Assert.StartsWith("No Data: There was no data found", Run.Seen.Single)
        Assert.True(StillOpen)
        ' WorkIn made a new current folder, so any .txt file in it could only have been written by
        ' this capture.
        Assert.Empty(IO.Directory.GetFiles(Environment.CurrentDirectory, "*.txt"))
    End Sub

End Class
