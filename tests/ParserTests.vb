Imports DNS_SD_Parser

''' <summary>
''' Drives the parser window through Dialogs and StartParser. Most tests import the TwoPrinters
''' export and then check the grid, the record preview or the generated scripts. The last test calls
''' the reader directly, with no window.
''' </summary>
Public Class ParserTests

    <Fact>
    Public Sub StartShowsTheWindowAndWithoutBonjourWarnsAndKeepsTheButtonDisabled()
        Dialogs.WorkIn(WithBonjour:=False)
        Dim Run As New Dialogs(AddressOf Dialogs.Accept)
        ' This window's title is checked too, along with the same start-up warning and texts as
        ' the capture program.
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
        ' The 300 extra printers are written to a generated subnet.tsv after those from
        ' printers.txt, so the import has to take every record that dns-sd prints.
        Dialogs.WorkIn(WithBonjour:=True, Announcements:="printers.txt", MorePrinters:=300)
        Dim Names As String() = Nothing
        Dim Run = StartParser(
            Sub(Answering, w)
                w.btn_GetDNSSDRecords.PerformClick()
                Assert.True(w.grp_DNSServer.Enabled)
                ' Records reads the private DNSRecords field. Its first printer entry is the
                ' browse-records row, not a real printer.
                Names = Records(w).Printer.Select(Function(p) p.PrinterName).ToArray
                ' Clearing the variable before the second click leaves the subnet empty, so this
                ' same window must then show the No Data box.
                Environment.SetEnvironmentVariable("DNSSD_ANNOUNCEMENTS", "")
                w.btn_GetDNSSDRecords.PerformClick()
            End Sub)
        ' Names are reduced to underscores and DNS characters. Lab\032Colour\032(Room\0324)
        ' becomes Lab Colour (Room 4), and then Lab_Colour_Room_4; Printer 1 becomes Printer_1.
        Assert.Equal({"DNS-SD Browse Records", "Office_Laser_2", "Lab_Colour_Room_4"}.Concat(Enumerable.Range(1, 300).Select(Function(i) "Printer_" & i)), Names)
        ' With the marker present there is no start-up warning, so Seen(0) and Seen(1) are the
        ' boxes from the two clicks, in that order.
        Assert.StartsWith("Imported: The records have been collected and imported.", Run.Seen(0))
        Assert.StartsWith("No Data: There was no data found", Run.Seen(1))
    End Sub

    <Fact>
    Public Sub OpenReadsTheExportFileAndASecondImportReplacesTheFirst()
        Dialogs.WorkIn(WithBonjour:=True)
        Dim Imported As _DNS_SDRecords = Nothing
        Dim Run = StartParser(
            Sub(Answering, w)
                ' Cancelling the first file dialog must leave the DNS server group disabled; the
                ' box it raises is closed by the default Accept.
                Answering.Answers.Enqueue(AddressOf Dialogs.Cancel)
                w.btn_OpenDNSSDExport.PerformClick()
                Assert.False(w.grp_DNSServer.Enabled)
                ' The same file is opened twice, and the expectations below list each record only
                ' once, so the second import must replace the first rather than add to it.
                For i = 1 To 2
                    Answering.Answers.Enqueue(Dialogs.ChooseFile(Export))
                    w.btn_OpenDNSSDExport.PerformClick()
                Next
                Assert.True(w.grp_DNSServer.Enabled)
                Imported = Records(w)
            End Sub)
        ' Seen(0) is the cancelled file dialog itself, because every modal form is recorded, so
        ' the not-selected box is Seen(1).
        Assert.EndsWith(": You have not selected a file. Please try again", Run.Seen(1))
        Assert.StartsWith("Imported: The records have been imported.", Run.Seen.Last)
        Assert.Equal({"DNS-SD Browse Records", "Office_Laser_2", "Lab_Colour"}, Imported.Printer.Select(Function(p) p.PrinterName))
        ' There are nine PTR names: the five browse-domain records, then two for each printer.
        Assert.Equal({"lb._dns-sd._udp", "b._dns-sd._udp", "db._dns-sd._udp", "dr._dns-sd._udp", "r._dns-sd._udp", "_ipp._tcp", "_universal._sub._ipp._tcp", "_ipp._tcp", "_universal._sub._ipp._tcp"},
                     Imported.PTRRecords.Select(Function(r) r.RecordName))
        ' After import an SRV name still holds the <name> placeholder; the printer's own name
        ' appears only once the records are shown under a location.
        Assert.Equal({"<name>._ipp._tcp 0 0 631 officehost.local.", "<name>._ipp._tcp 0 0 631 labhost.local."},
                     Imported.SRVRecord.Select(Function(r) r.RecordName & " " & r.Priority & " " & r.Weight & " " & r.Port & " " & r.Host))
        ' The lines of a TXT record are joined with carriage returns, and apostrophes, ampersands
        ' and percent signs are kept as read.
        Assert.Equal({"txtvers=1" & vbCr & "note=Bob's & Ann's 100%" & vbCr & "rp=printers/office", "txtvers=1" & vbCr & "ty=Lab Colour"},
                     Imported.TXTRecords.Select(Function(r) r.TXTData))
    End Sub

    <Fact>
    Public Sub UpdateRecordsShowsTheSelectedPrintersRecordsUnderTheLocation()
        Dialogs.WorkIn(WithBonjour:=True)
        StartParser(
            Sub(Answering, w)
                OpenAndUpdate(Answering, w)
                ' Cell 1 holds the printer name; cell 0 is the Include box that Untick toggles.
                Assert.Equal({"DNS-SD Browse Records", "Office_Laser_2", "Lab_Colour"}, w.dgv_Printers.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(1).Value))
                ' While the browse-records row is current, only the five domain PTRs are shown,
                ' each pointing at the location itself.
                Assert.Equal({"lb", "b", "db", "dr", "r"}.Select(Function(n) n & "._dns-sd._udp.sub.airprint.internal PTR sub.airprint.internal"), Shown(w))
                Assert.True(w.grp_RecordPreview.Enabled)
                Assert.True(w.grp_Output.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub SelectingAPrinterShowsItsRecordsAndBindsItsSrvHostAndTxtData()
        Dialogs.WorkIn(WithBonjour:=True)
        StartParser(
            Sub(Answering, w)
                OpenAndUpdate(Answering, w)
                ' Setting CurrentCell in code changes the grid's selection without a mouse, and
                ' the preview then shows that printer's records.
                w.dgv_Printers.CurrentCell = w.dgv_Printers.Rows(1).Cells(1)
                Assert.Equal({"_ipp._tcp.sub.airprint.internal PTR Office_Laser_2._ipp._tcp.sub.airprint.internal",
                              "_universal._sub._ipp._tcp.sub.airprint.internal PTR Office_Laser_2._ipp._tcp.sub.airprint.internal",
                              "Office_Laser_2._ipp._tcp.sub.airprint.internal SRV 0 0 631 officehost.local.",
                              "Office_Laser_2._ipp._tcp.sub.airprint.internal TXT txtvers=1" & vbCr & "note=Bob's & Ann's 100%" & vbCr & "rp=printers/office"}, Shown(w))
                Assert.True(w.txt_SRVHost.Enabled)
                Assert.Equal("officehost.local.", w.txt_SRVHost.Text)
                Assert.True(w.txt_TXTRecord.Enabled)
                Assert.Contains("note=Bob's & Ann's 100%", w.txt_TXTRecord.Text)
                w.dgv_Printers.CurrentCell = w.dgv_Printers.Rows(0).Cells(1)
                ' The browse-records row has no SRV or TXT record, so both boxes are cleared and
                ' disabled again.
                Assert.False(w.txt_SRVHost.Enabled)
                Assert.Equal("", w.txt_SRVHost.Text)
                Assert.False(w.txt_TXTRecord.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditingTheSrvHostOrTheTxtDataRegeneratesThePrintersRecords()
        Dialogs.WorkIn(WithBonjour:=True)
        StartParser(
            Sub(Answering, w)
                OpenAndUpdate(Answering, w)
                w.dgv_Printers.CurrentCell = w.dgv_Printers.Rows(1).Cells(1)
                ' Office is selected first and Lab second, so the edits below must go only to the
                ' current printer.
                w.dgv_Printers.CurrentCell = w.dgv_Printers.Rows(2).Cells(1)
                w.txt_SRVHost.Text = "printserver.airprint.internal."
                w.txt_TXTRecord.Text = "txtvers=1" & vbLf & "ty=Edited"
                ' ValidateChildren raises the text boxes' validation events, after which the test
                ' expects Lab's SRV and TXT records to have been rebuilt.
                w.ValidateChildren()
                ' Preview rows 2 and 3 are the SRV and TXT records, which come after the printer's
                ' two PTRs; the edited TXT keeps its line feed.
                Assert.Equal("Lab_Colour._ipp._tcp.sub.airprint.internal SRV 0 0 631 printserver.airprint.internal.", Shown(w)(2))
                Assert.Equal("Lab_Colour._ipp._tcp.sub.airprint.internal TXT txtvers=1" & vbLf & "ty=Edited", Shown(w)(3))
                ' A printer selected before the edited one keeps its own host and TXT data.
                Dim Office = Records(w).Printer(1)
                Assert.Equal("officehost.local.", Office.GetSRVRecordRows.Single.Host)
                Assert.Equal("txtvers=1" & vbCr & "note=Bob's & Ann's 100%" & vbCr & "rp=printers/office", Office.GetTXTRecordsRows.Single.TXTData)
            End Sub)
    End Sub

    <Fact>
    Public Sub DnscmdScriptsHoldTheIncludedPrintersRecordsBatchEscapedUnderANewNameEachTime()
        Dim Folder = Dialogs.WorkIn(WithBonjour:=True)
        Dim Run = StartParser(
            Sub(Answering, w)
                OpenAndUpdate(Answering, w)
                ' Unticking row 2 leaves Lab_Colour out, so the scripts hold only the domain
                ' records and Office's records.
                Untick(w, 2)
                w.dgv_Printers.CurrentCell = w.dgv_Printers.Rows(1).Cells(1)
                ' The quotes, ampersand and percent sign exercise the batch escaping in the .cmd
                ' output.
                w.txt_TXTRecord.Text = "txtvers=1" & vbLf & "note=""A&B"" 100%"
                w.ValidateChildren()
                w.SaveScriptsFolder.SelectedPath = Folder
                ' The button is pressed twice on the same day, so the second run must write -01
                ' files instead of overwriting the first pair.
                w.btn_DNSCMDScripts.PerformClick()
                w.btn_DNSCMDScripts.PerformClick()
            End Sub)
        Assert.Equal("Completed: Script Creation Complete. Please check your chosen directory to find your scripts", Run.Seen.Last)
        Dim Day = Now.ToString("yyyyMMdd")
        Dim Create = IO.File.ReadAllLines(IO.Path.Combine(Folder, "CreateAirprintDNSRecords_" & Day & ".cmd"))
        ' Each TXT line is quoted on its own. Embedded quotes come out escaped with \^ and the
        ' percent sign is doubled, as the expected last line shows.
        Assert.Equal({"lb", "b", "db", "dr", "r"}.Select(Function(n) "dnscmd /recordadd airprint.internal " & n & "._dns-sd._udp.sub PTR sub.airprint.internal").Concat({
                     "dnscmd /recordadd airprint.internal _ipp._tcp.sub PTR Office_Laser_2._ipp._tcp.sub.airprint.internal",
                     "dnscmd /recordadd airprint.internal _universal._sub._ipp._tcp.sub PTR Office_Laser_2._ipp._tcp.sub.airprint.internal",
                     "dnscmd /recordadd airprint.internal Office_Laser_2._ipp._tcp.sub SRV 0 0 631 officehost.local.",
                     "dnscmd /recordadd airprint.internal Office_Laser_2._ipp._tcp.sub TXT ""txtvers=1"" ""note=""\^""""A&B""\^"""" 100%%"""}), Create)
        ' The remove script repeats the create script line for line, with /recorddelete and a
        ' trailing /f.
        Assert.Equal(Create.Select(Function(l) l.Replace("/recordadd", "/recorddelete") & " /f"),
                     IO.File.ReadAllLines(IO.Path.Combine(Folder, "RemoveAirprintDNSRecords_" & Day & ".cmd")))
        ' The -01 create script from the second press holds the same lines as the first.
        Assert.Equal(Create, IO.File.ReadAllLines(IO.Path.Combine(Folder, "CreateAirprintDNSRecords_" & Day & "-01.cmd")))
        Assert.True(IO.File.Exists(IO.Path.Combine(Folder, "RemoveAirprintDNSRecords_" & Day & "-01.cmd")))
    End Sub

    <Fact>
    Public Sub PowerShellScriptsRemoveTheRecordsTheyAddWithQuotesDoubledAndTxtLinesAsLineBreaks()
        Dim Folder = Dialogs.WorkIn(WithBonjour:=True)
        StartParser(
            Sub(Answering, w)
                OpenAndUpdate(Answering, w)
                w.SaveScriptsFolder.SelectedPath = Folder
                w.btn_PSScripts.PerformClick()
            End Sub)
        Dim Day = Now.ToString("yyyyMMdd")
        Dim Create = IO.File.ReadAllLines(IO.Path.Combine(Folder, "CreateAirprintDNSRecords_" & Day & ".ps1"))
        ' PowerShell strings are single-quoted, so Bob's becomes Bob''s, and the TXT lines are
        ' joined with "`r`n".
        Assert.Contains("Add-DnsServerResourceRecordPtr -ZoneName airprint.internal -Name '_universal._sub._ipp._tcp.sub' -PTRDomainName 'Lab_Colour._ipp._tcp.sub.airprint.internal'", Create)
        Assert.Contains("Add-DnsServerResourceRecord -ZoneName airprint.internal -Name 'Office_Laser_2._ipp._tcp.sub' -Txt -DescriptiveText ('txtvers=1' + ""`r`n"" + 'note=Bob''s & Ann''s 100%' + ""`r`n"" + 'rp=printers/office')", Create)
        Dim Remove = IO.File.ReadAllLines(IO.Path.Combine(Folder, "RemoveAirprintDNSRecords_" & Day & ".ps1"))
        Dim Names = Function(Lines As String()) Lines.Select(Function(l) Text.RegularExpressions.Regex.Match(l, "-Name '([^']*)'").Groups(1).Value)
        ' Thirteen lines: the five domain PTRs plus four records (two PTR, one SRV, one TXT) for
        ' each of the two printers.
        Assert.Equal(13, Remove.Length)
        ' Names pulls the -Name value from each line, so the remove script must name exactly the
        ' added records, in the same order.
        Assert.Equal(Names(Create), Names(Remove))
    End Sub

    <Fact>
    Public Sub MoreHelpShowsHelpRtfOrTellsThatItIsMissing()
        Dialogs.WorkIn(WithBonjour:=True)
        Dim HelpFile = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help.rtf")
        Dim Texts As New List(Of String)
        Try
            StartParser(
                Sub(Answering, w)
                    For Each Present In {True, False}
                        ' The second pass hides Help.rtf by renaming it; the Finally below puts
                        ' the file back even if an assertion fails.
                        If Not Present Then IO.File.Move(HelpFile, HelpFile & ".away")
                        w.btn_MoreHelp.PerformClick()
                        ' The help window is looked up among the open forms right after the click,
                        ' so it must still be open when the click returns.
                        Dim Help = Application.OpenForms.OfType(Of frm_Help).Single
                        Texts.Add(Help.RichTextBox1.Text)
                        Help.btn_CloseHelp.PerformClick()
                        ' Closing must dispose the help window; otherwise the next pass would find
                        ' two of them and Single would throw.
                        Assert.True(Help.IsDisposed)
                    Next
                End Sub)
        Finally
            If IO.File.Exists(HelpFile & ".away") Then IO.File.Move(HelpFile & ".away", HelpFile)
        End Try
        Assert.Contains("The Create script adds the records of the included printers", Texts(0))
        ' Trim allows for line breaks around the message in the rich text box.
        Assert.Equal("Ooops! Can't find the Help file!", Texts(1).Trim)
    End Sub

    <Fact>
    Public Sub ReadingTakesTheSrvTargetAfterThePortDecodesEveryEscapeAndKeepsOnlyDnsCharactersInTheName()
        ' Read_DNSSD_File takes the dns-sd text itself, so the parsing is tested without a window
        ' or a file.
        Dim Printers = New ReadDNS_SDFile().Read_DNSSD_File(
            "Browsing for _ipp._tcp" & vbLf &
            "_ipp._tcp PTR Room\032631\032{Lab}._ipp._tcp" & vbLf &
            "Room\032631\032{Lab}._ipp._tcp SRV 0 0 631 labhost.local. ; Replace with unicast FQDN of target host" & vbLf &
            "Room\032631\032{Lab}._ipp._tcp TXT ""txtvers=1"" ""ty=Room\032631""" & vbLf &
            "_ipp._tcp PTR Lab\0322\.0._ipp._tcp" & vbLf &
            "Lab\0322\.0._ipp._tcp SRV 0 0 631 printserver.airprint.internal." & vbLf &
            "Lab\0322\.0._ipp._tcp TXT ""txtvers=1"" ""note=\""A\"" C:\\""" & vbLf).Printer
        ' Printers(0) is the browse-records entry. \032 decodes to spaces, which become
        ' underscores, and the braces are dropped, so Room 631 {Lab} gives Room_631_Lab.
        Assert.Equal("Room_631_Lab", Printers(1).PrinterName)
        ' The host is the field after the port; the "; Replace with ..." text that follows it is
        ' not taken.
        Assert.Equal("labhost.local.", Printers(1).GetSRVRecordRows.Single.Host)
        ' Inside TXT data \032 decodes to a real space, unlike in the name.
        Assert.Equal("txtvers=1" & vbCr & "ty=Room 631", Printers(1).GetTXTRecordsRows.Single.TXTData)
        ' A unicast target host, and an escaped dot, quote and backslash.
        Assert.Equal("Lab_20", Printers(2).PrinterName)
        ' Lab\0322\.0 decodes to Lab 2.0. The name drops the dot and gives Lab_20, while the
        ' unicast target is kept whole.
        Assert.Equal("printserver.airprint.internal.", Printers(2).GetSRVRecordRows.Single.Host)
        ' \" and \\ decode to a quote and a backslash within a TXT string.
        Assert.Equal("txtvers=1" & vbCr & "note=""A"" C:\", Printers(2).GetTXTRecordsRows.Single.TXTData)
    End Sub

    ''' <summary>Starts the parser as its own start does and hands its window to Use.</summary>
    Private Shared Function StartParser(ByVal Use As Action(Of Dialogs, frm_PublishAirPrintPrinters)) As Dialogs
        Dim Run As New Dialogs
        ' Use gets the Dialogs as well, so it can queue answers for the boxes it is about to open.
        Run.Start(Of frm_PublishAirPrintPrinters)(New DNS_SD_Parser.My.MyApplication, Sub(w) Use(Run, w))
        Return Run
    End Function

    ''' <summary>
    ''' The export lies three folders above the test build folder and is resolved to a full path,
    ''' because it is typed into the file dialog.
    ''' </summary>
    Private Shared ReadOnly Export As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../data/TwoPrinters.txt"))

    ''' <summary>Opens the export file, then presses Update Records for sub.airprint.internal.</summary>
    Private Shared Sub OpenAndUpdate(ByVal Run As Dialogs, ByVal Window As frm_PublishAirPrintPrinters)
        ' The answer has to be queued before the click, since Tick takes the next queued answer as
        ' soon as the dialog appears.
        Run.Answers.Enqueue(Dialogs.ChooseFile(Export))
        Window.btn_OpenDNSSDExport.PerformClick()
        Window.txt_DNSLocation.Text = "sub.airprint.internal"
        Window.btn_UpdateDNSLocation.PerformClick()
    End Sub

    ''' <summary>Unticks a printer's Include box as a click in the grid does.</summary>
    Private Shared Sub Untick(ByVal Window As frm_PublishAirPrintPrinters, ByVal Row As Integer)
        Window.dgv_Printers.CurrentCell = Window.dgv_Printers.Rows(Row).Cells(0)
        ' Begin, set, mark dirty, end: the value goes through the grid's editing path, as a click
        ' on the box would, rather than being set on the cell directly.
        Window.dgv_Printers.BeginEdit(False)
        CType(Window.dgv_Printers.CurrentCell, IDataGridViewEditingCell).EditingCellFormattedValue = False
        Window.dgv_Printers.NotifyCurrentCellDirty(True)
        Window.dgv_Printers.EndEdit()
    End Sub

    ''' <summary>The preview's records, one "node type data" string each.</summary>
    Private Shared Function Shown(ByVal Window As frm_PublishAirPrintPrinters) As String()
        ' String.Join turns a null cell into an empty string, so empty columns still give three
        ' fields.
        Return Window.dgv_ResourceRecords.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(" ", r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value)).ToArray
    End Function

    Private Shared Function Records(ByVal Window As frm_PublishAirPrintPrinters) As _DNS_SDRecords
        ' DNSRecords is private, so it is read by reflection, and renaming that field breaks these
        ' tests only when they run.
        Return GetType(frm_PublishAirPrintPrinters).GetField("DNSRecords", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Window)
    End Function

End Class
