''' <summary>
''' Turns DNS-SD announcements for IPP printers into PTR, SRV and TXT records for a unicast DNS
''' zone, and writes scripts that add and remove those records. The announcements come either from a
''' live dns-sd capture or from a saved export. Either way, ReadDNS_SDFile parses them into
''' DNSRecords, and GenerateOutputRecords then rebuilds the OutputRecords preview from each Printer
''' row's child PTR, SRV and TXT rows. The grids and the two text boxes bind to that dataset, so
''' edits to a printer's SRV host or TXT data reach its rows and trigger a rebuild of the preview.
''' Script generation reads the same child rows for printers marked Include, escapes each value for
''' PowerShell or cmd, and saves an add file and a remove file into a chosen folder under dated
''' names that do not clash with existing files.
''' </summary>
Public Class frm_PublishAirPrintPrinters
    ''' <summary>
    ''' One reader instance serves both the live-capture path and the file-import path.
    ''' </summary>
    Dim DNSSDReader As New ReadDNS_SDFile
    ''' <summary>
    ''' Holds no dataset until an import handler creates one; every later handler reads the dataset
    ''' that the most recent import left here.
    ''' </summary>
    Dim DNSRecords As _DNS_SDRecords
    ''' <summary>
    ''' Blocks the UI thread for ScanTime milliseconds (default 10000, so 10 seconds) while dns-sd
    ''' collects announcements, reading them as they come, then ends dns-sd, which has no window to
    ''' close; the reading returns once dns-sd has closed its standard output.
    ''' </summary>
    Private Function GetDNSSDRecords(Optional ByVal ScanTime As Integer = 10000) As String
        Dim RunBrowse As New Process
        RunBrowse.StartInfo.FileName = "dns-sd"
        ' Browses for IPP services, and -Z asks dns-sd to print what it finds as zone-file lines,
        ' which are later handed to Read_DNSSD_File.
        RunBrowse.StartInfo.Arguments = "-Z _ipp._tcp"
        RunBrowse.StartInfo.UseShellExecute = False
        RunBrowse.StartInfo.RedirectStandardOutput = True
        RunBrowse.Start()
        ' The read starts before the wait so the output pipe keeps draining while dns-sd runs.
        Dim ReadOutput As Task(Of String) = RunBrowse.StandardOutput.ReadToEndAsync
        System.Threading.Thread.Sleep(ScanTime)
        If Not RunBrowse.HasExited Then RunBrowse.Kill()
        Dim Output As String = ReadOutput.Result
        Return Output
    End Function
    ''' <summary>
    ''' Puts the printer name in place of every "&lt;name&gt;" marker, and maps a bare "." to empty.
    ''' Example: Host "&lt;name&gt;._ipp._tcp" plus "." with printer "Office" gives
    ''' "Office._ipp._tcp."; an empty Host gives "." and so becomes "", leaving just the location
    ''' text as the PTR target.
    ''' </summary>
    Private Function RepName(ByVal InputString As String, ByVal PrinterName As String)
        RepName = InputString.Replace("<name>", PrinterName)
        If RepName = "." Then
            RepName = ""
        End If
    End Function
    Private Sub GenerateOutputRecords()
        ' Clearing first matters because this runs after every edit; without it each run would
        ' append a second copy of every record.
        DNSRecords.OutputRecords.Clear()
        For Each printerrow As _DNS_SDRecords.PrinterRow In DNSRecords.Printer
            For Each PTRRecord As _DNS_SDRecords.PTRRecordsRow In printerrow.GetPTRRecordsRows
                ' Only the PTR target goes through RepName, not its name. Example with location
                ' "print.example": the name is "_ipp._tcp.print.example" and the target is
                ' "Office._ipp._tcp.print.example".
                DNSRecords.OutputRecords.AddOutputRecordsRow(printerrow, PTRRecord.RecordName & "." & txt_DNSLocation.Text, "PTR", RepName(PTRRecord.Host & ".", printerrow.PrinterName) & txt_DNSLocation.Text)
            Next
            For Each SRVRecord As _DNS_SDRecords.SRVRecordRow In printerrow.GetSRVRecordRows
                ' SRV data is laid out as "priority weight port host", the order a zone file
                ' expects; the target host is not substituted.
                DNSRecords.OutputRecords.AddOutputRecordsRow(printerrow, RepName(SRVRecord.RecordName, printerrow.PrinterName) & "." & txt_DNSLocation.Text, "SRV", SRVRecord.Priority & " " & SRVRecord.Weight & " " & SRVRecord.Port & " " & SRVRecord.Host)
            Next
            For Each TXTRecord As _DNS_SDRecords.TXTRecordsRow In printerrow.GetTXTRecordsRows()
                DNSRecords.OutputRecords.AddOutputRecordsRow(printerrow, RepName(TXTRecord.RecordName, printerrow.PrinterName) & "." & txt_DNSLocation.Text, "TXT", TXTRecord.TXTData)
            Next
        Next
    End Sub
    Private Function ChangeCRtoPSEscape(ByVal InputString As String) As String
        ' Quote doubling runs first. Each CR then closes the single-quoted string, adds "`r`n", a
        ' line break in PowerShell's double quotes, and opens the next one, so the caller wraps the
        ' result in ('...'). LF characters are left as they are.
        ChangeCRtoPSEscape = EscapePSSingleQuoted(InputString).Replace(vbCr, "' + ""`r`n"" + '")
    End Function
    ''' <summary>
    ''' Doubles the apostrophe and the four curly single-quote characters, because PowerShell treats
    ''' each of them as a single-quote delimiter and reads a doubled one as one literal character.
    ''' Example: "O'Brien" becomes "O''Brien".
    ''' </summary>
    Private Function EscapePSSingleQuoted(ByVal InputString As String) As String
        Dim Output As New System.Text.StringBuilder
        For Each c As Char In InputString
            If c = "'"c OrElse c = ChrW(&H2018) OrElse c = ChrW(&H2019) OrElse c = ChrW(&H201A) OrElse c = ChrW(&H201B) Then
                Output.Append(c)
            End If
            Output.Append(c)
        Next
        Return Output.ToString
    End Function
    ''' <summary>
    ''' Makes a value safe as one token on a cmd line. % is doubled because batch files expand
    ''' %VAR%, the listed metacharacters take a caret escape, and line breaks become spaces so the
    ''' command stays on one line. Example: "a&amp;b" becomes "a^&amp;b".
    ''' </summary>
    Private Function EscapeForBatch(ByVal InputString As String) As String
        Dim Output As New System.Text.StringBuilder
        For Each c As Char In InputString
            Select Case c
                Case "%"c
                    Output.Append("%%")
                Case "^"c, "&"c, "|"c, "<"c, ">"c, "("c, ")"c, """"c
                    Output.Append("^"c).Append(c)
                Case ControlChars.Cr, ControlChars.Lf
                    Output.Append(" "c)
                Case Else
                    Output.Append(c)
            End Select
        Next
        Return Output.ToString
    End Function
    Private Function CreatePowerShellScripts()
        Dim PSAddStringBuilder As New System.Text.StringBuilder
        Dim PSTextFile As System.IO.StreamWriter
        Dim TextFileSave As MsgBoxResult
        Dim PSRemoveStringBuilder As New System.Text.StringBuilder
        Dim DomainToPublish As String = ""
        ' The zone name is cut out of the DNS location to leave a zone-relative suffix. Example:
        ' location "printers.corp.example" and zone "corp.example" give "printers.", then
        ' ".printers." with the dot prefixed.
        DomainToPublish = "." & txt_DNSLocation.Text.Replace(txt_ZoneFile.Text, "")
        ' Drops the trailing dot, so the example ends as ".printers"; if the location equals the
        ' zone, the result is "" and the names sit at the zone apex.
        DomainToPublish = DomainToPublish.Substring(0, DomainToPublish.Length - 1)
        For Each printerrow As _DNS_SDRecords.PrinterRow In DNSRecords.Printer
            ' Only included printers reach the scripts, while the preview grid lists every
            ' printer.
            If printerrow.Include = True Then
                For Each PTRRecord As _DNS_SDRecords.PTRRecordsRow In printerrow.GetPTRRecordsRows
                    ' -Name is zone-relative through DomainToPublish, while the PTR target is
                    ' fully qualified by appending the whole location text.
                    PSAddStringBuilder.AppendLine("Add-DnsServerResourceRecordPtr -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(PTRRecord.RecordName & DomainToPublish) & "' -PTRDomainName '" & EscapePSSingleQuoted(RepName(PTRRecord.Host & ".", printerrow.PrinterName) & txt_DNSLocation.Text) & "'")
                    ' The remove command names only the record's name and type, with no record
                    ' data.
                    PSRemoveStringBuilder.AppendLine("Remove-DnsServerResourceRecord -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(PTRRecord.RecordName & DomainToPublish) & "' -RRType PTR -Force")
                Next
                For Each SRVRecord As _DNS_SDRecords.SRVRecordRow In printerrow.GetSRVRecordRows
                    PSAddStringBuilder.AppendLine("Add-DnsServerResourceRecord -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(RepName(SRVRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & "' -Srv -Priority " & SRVRecord.Priority & " -Weight " & SRVRecord.Weight & " -Port " & SRVRecord.Port & " -DomainName '" & EscapePSSingleQuoted(SRVRecord.Host) & "'")
                    PSRemoveStringBuilder.AppendLine("Remove-DnsServerResourceRecord -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(RepName(SRVRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & "' -RRType SRV -Force")
                Next
                For Each TXTRecord As _DNS_SDRecords.TXTRecordsRow In printerrow.GetTXTRecordsRows()
                    ' ChangeCRtoPSEscape splits multi-line text into single-quoted pieces joined
                    ' by +, so the surrounding ('...') is what turns them into one argument.
                    PSAddStringBuilder.AppendLine("Add-DnsServerResourceRecord -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(RepName(TXTRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & "' -Txt -DescriptiveText ('" & ChangeCRtoPSEscape(TXTRecord.TXTData) & "')")
                    PSRemoveStringBuilder.AppendLine("Remove-DnsServerResourceRecord -ZoneName " & txt_ZoneFile.Text & " -Name '" & EscapePSSingleQuoted(RepName(TXTRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & "' -RRType TXT -Force")
                Next
            End If
        Next
        ' The add file and the remove file both go to the one folder chosen here.
        Do
            TextFileSave = SaveScriptsFolder.ShowDialog
        Loop Until TextFileSave = MsgBoxResult.Ok
        PSTextFile = New System.IO.StreamWriter(GiveMeAFileName(SaveScriptsFolder.SelectedPath, "\CreateAirprintDNSRecords", ".ps1"), False)
        PSTextFile.Write(PSAddStringBuilder.ToString)
        PSTextFile.Close()
        PSTextFile = New System.IO.StreamWriter(GiveMeAFileName(SaveScriptsFolder.SelectedPath, "\RemoveAirprintDNSRecords", ".ps1"), False)
        PSTextFile.Write(PSRemoveStringBuilder.ToString)
        PSTextFile.Close()
        Return SaveScriptsFolder.SelectedPath
    End Function
    ''' <summary>
    ''' Builds Folder\Name_yyyyMMdd and uses it if that file is absent; otherwise it tries -01, -02
    ''' and so on until it finds a free name. Example: when Name_yyyyMMdd.ps1 and
    ''' Name_yyyyMMdd-01.ps1 both exist, it returns Name_yyyyMMdd-02.ps1.
    ''' </summary>
    Private Function GiveMeAFileName(ByVal FolderName As String, ByVal FileName As String, ByVal Extension As String) As String
        Dim CheckName As String = FolderName & "\" & FileName & "_" & Now.Year & Me.Make2DigitLength(Now.Month) & Me.Make2DigitLength(Now.Day)
        Dim ReturnName As String = ""
        Dim i As Integer
        If System.IO.File.Exists(CheckName & Extension) = False Then
            ReturnName = CheckName & Extension
        Else
            i = 1
            Do Until System.IO.File.Exists(CheckName & "-" & Make2DigitLength(i) & Extension) = False
                i = i + 1
            Loop
            ReturnName = CheckName & "-" & Make2DigitLength(i) & Extension
        End If
        Return ReturnName
    End Function
    ''' <summary>
    ''' Pads a one-character number with a leading zero and leaves longer ones alone: 7 gives "07",
    ''' 12 gives "12", 100 gives "100".
    ''' </summary>
    Private Function Make2DigitLength(ByVal [Int] As Integer)
        Dim OutputString As String = [Int]
        If OutputString.Length = 1 Then
            OutputString = "0" & OutputString
        End If
        Return OutputString
    End Function
    Private Function CreateDNSCMDScripts()
        Dim DNSCMDAddStringBuilder As New System.Text.StringBuilder
        Dim DNSCMDTextFile As System.IO.StreamWriter
        Dim TextFileSave As MsgBoxResult
        Dim DNSCMDRemoveStringBuilder As New System.Text.StringBuilder
        Dim DomainToPublish As String = ""
        DomainToPublish = "." & txt_DNSLocation.Text.Replace(txt_ZoneFile.Text, "")
        DomainToPublish = DomainToPublish.Substring(0, DomainToPublish.Length - 1)
        For Each printerrow As _DNS_SDRecords.PrinterRow In DNSRecords.Printer
            If printerrow.Include = True Then
                For Each PTRRecord As _DNS_SDRecords.PTRRecordsRow In printerrow.GetPTRRecordsRows
                    ' dnscmd takes the zone, the zone-relative node name, the type and then the
                    ' data; the delete line repeats the same data so it targets the matching
                    ' record, and /f skips the confirmation prompt.
                    DNSCMDAddStringBuilder.AppendLine("dnscmd /recordadd " & txt_ZoneFile.Text & " " & EscapeForBatch(PTRRecord.RecordName & DomainToPublish) & " PTR " & EscapeForBatch(RepName(PTRRecord.Host & ".", printerrow.PrinterName) & txt_DNSLocation.Text))
                    DNSCMDRemoveStringBuilder.AppendLine("dnscmd /recorddelete " & txt_ZoneFile.Text & " " & EscapeForBatch(PTRRecord.RecordName & DomainToPublish) & " PTR " & EscapeForBatch(RepName(PTRRecord.Host & ".", printerrow.PrinterName) & txt_DNSLocation.Text) & " /f")
                Next
                For Each SRVRecord As _DNS_SDRecords.SRVRecordRow In printerrow.GetSRVRecordRows
                    ' Priority, weight and port go through unescaped as separate numeric
                    ' arguments, followed by the escaped target host.
                    DNSCMDAddStringBuilder.AppendLine("dnscmd /recordadd " & txt_ZoneFile.Text & " " & EscapeForBatch(RepName(SRVRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & " SRV " & SRVRecord.Priority & " " & SRVRecord.Weight & " " & SRVRecord.Port & " " & EscapeForBatch(SRVRecord.Host))
                    DNSCMDRemoveStringBuilder.AppendLine("dnscmd /recorddelete " & txt_ZoneFile.Text & " " & EscapeForBatch(RepName(SRVRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & " SRV " & SRVRecord.Priority & " " & SRVRecord.Weight & " " & SRVRecord.Port & " " & EscapeForBatch(SRVRecord.Host) & " /f")
                Next
                For Each TXTRecord As _DNS_SDRecords.TXTRecordsRow In printerrow.GetTXTRecordsRows()
                    ' TXT data is wrapped in double quotes, so only %, quotes and line breaks need
                    ' special handling, and ChangeCRtoBatchFormat deals with all three.
                    DNSCMDAddStringBuilder.AppendLine("dnscmd /recordadd " & txt_ZoneFile.Text & " " & EscapeForBatch(RepName(TXTRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & " TXT """ & ChangeCRtoBatchFormat(TXTRecord.TXTData) & """")
                    DNSCMDRemoveStringBuilder.AppendLine("dnscmd /recorddelete " & txt_ZoneFile.Text & " " & EscapeForBatch(RepName(TXTRecord.RecordName, printerrow.PrinterName) & DomainToPublish) & " TXT """ & ChangeCRtoBatchFormat(TXTRecord.TXTData) & """ /f")
                Next
            End If
        Next
        Do
            TextFileSave = SaveScriptsFolder.ShowDialog
        Loop Until TextFileSave = MsgBoxResult.Ok
        DNSCMDTextFile = New System.IO.StreamWriter(GiveMeAFileName(SaveScriptsFolder.SelectedPath, "\CreateAirprintDNSRecords", ".cmd"), False)
        DNSCMDTextFile.Write(DNSCMDAddStringBuilder.ToString)
        DNSCMDTextFile.Close()
        DNSCMDTextFile = New System.IO.StreamWriter(GiveMeAFileName(SaveScriptsFolder.SelectedPath, "\RemoveAirprintDNSRecords", ".cmd"), False)
        DNSCMDTextFile.Write(DNSCMDRemoveStringBuilder.ToString)
        DNSCMDTextFile.Close()
        Return SaveScriptsFolder.SelectedPath
    End Function
    ''' <summary>
    ''' First folds CRLF and lone LF into CR, so every line break counts once. Each break closes the
    ''' quote and opens a new one, making each line its own quoted argument. Example: "a=1" CRLF
    ''' "b=2" inside the caller's quotes becomes "a=1" "b=2".
    ''' </summary>
    Private Function ChangeCRtoBatchFormat(ByVal InputString As String) As String
        Dim Output As New System.Text.StringBuilder
        For Each c As Char In InputString.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr)
            Select Case c
                Case ControlChars.Cr
                    Output.Append(""" """)
                Case "%"c
                    Output.Append("%%")
                Case """"c
                    ' Closes the quoted text, then emits a quote escaped by a caret for cmd and by
                    ' a backslash for dnscmd's argument parsing, then reopens the quotes, so the
                    ' quote reaches dnscmd as a literal character in the same argument.
                    Output.Append("""\^""""")
                Case Else
                    Output.Append(c)
            End Select
        Next
        ChangeCRtoBatchFormat = Output.ToString
    End Function
    ''' <summary>
    ''' The live-capture button is enabled only when dns-sd.exe is found in System32; otherwise a
    ''' warning is shown instead.
    ''' </summary>
    Private Sub frm_PublishAirPrintPrinters_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txt_Footer.Text = Chr(169) & " Telvetro Quavilor - 2013    http://www.telvetro-quavilor.example"
        txt_Version.Text = "Version " & My.Application.Info.Version.ToString
        'Check that the Dns-SD Binary is present on this machine
        Dim BrowseBinary As Boolean = IO.File.Exists("C:\Windows\System32\dns-sd.exe")
        If BrowseBinary = False Then
            MsgBox("Bonjour Print Services was not found on this machine. You cannot use the capture without Bonjour Print Services for Windows being installed", MsgBoxStyle.Exclamation, "No Bonjour")
        Else
            btn_GetDNSSDRecords.Enabled = True
        End If
    End Sub
    Private Sub btn_OpenDNSSDExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OpenDNSSDExport.Click
        ' The dataset is replaced before the dialog opens, so cancelling leaves an empty dataset
        ' rather than the previous import.
        DNSRecords = New _DNS_SDRecords
        ' The dialog's result is compared with MsgBoxResult values, which works because OK and
        ' Cancel have the same numbers in both enums.
        Dim SelectTask As MsgBoxResult = GetDNSSDOutput.ShowDialog
        Select Case SelectTask
            Case MsgBoxResult.Ok
                Dim FileReader As New System.IO.StreamReader(GetDNSSDOutput.FileName)
                DNSRecords = DNSSDReader.Read_DNSSD_File(FileReader.ReadToEnd)
                FileReader.Close()

                ' The preview is built with whatever location text is present; enabling
                ' grp_DNSServer lets the user then enter the zone and location.
                GenerateOutputRecords()
                grp_DNSServer.Enabled = True
                MsgBox("The records have been imported. Please enter the DNS Zone and the DNS Domain which will host the records.", MsgBoxStyle.Information, "Imported")
            Case MsgBoxResult.Cancel
                MsgBox("You have not selected a file. Please try again")
        End Select
    End Sub
    Private Sub btn_GetDNSSDRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GetDNSSDRecords.Click
        DNSRecords = New _DNS_SDRecords
        Dim DNSSDOutput As String = GetDNSSDRecords(10000)
        ' Empty or whitespace-only output means dns-sd printed nothing within the ten-second
        ' window.
        If DNSSDOutput.Trim = "" Then
            MsgBox("There was no data found in the sample time. Please check that you are on a subnet with airprint printers and that there are no firewalls blocking the traffic", MsgBoxStyle.Exclamation, "No Data")
        Else
            DNSRecords = DNSSDReader.Read_DNSSD_File(DNSSDOutput)
            GenerateOutputRecords()
            grp_DNSServer.Enabled = True
            MsgBox("The records have been collected and imported. Please enter the DNS Zone and the DNS Domain which will host the records.", MsgBoxStyle.Information, "Imported")
        End If
    End Sub
    Private Sub btn_UpdateDNSLocation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_UpdateDNSLocation.Click
        ' The grid is detached before the rebuild so it does not stay bound to rows that
        ' GenerateOutputRecords clears.
        dgv_ResourceRecords.DataSource = Nothing
        GenerateOutputRecords()
        ' Columns come from the designer rather than being generated from the Printer table.
        dgv_Printers.AutoGenerateColumns = False
        dgv_Printers.DataSource = DNSRecords.Printer
        ' Needs a selected grid row; its DataBoundItem is a DataRowView whose Row is the typed
        ' PrinterRow.
        Dim CurrentPrinter As _DNS_SDRecords.PrinterRow = dgv_Printers.SelectedRows(0).DataBoundItem.Row
        dgv_ResourceRecords.DataSource = CurrentPrinter.GetOutputRecordsRows
        grp_RecordPreview.Enabled = True
        grp_Output.Enabled = True
    End Sub
    ''' <summary>
    ''' The text boxes push their values into the bound SRV and TXT rows on validation, so
    ''' rebuilding at that point picks up the edited host or TXT data, and the same applies to grid
    ''' edits such as Include.
    ''' </summary>
    Private Sub UpdateRecordsWithEdits(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dgv_Printers.CellEndEdit, txt_TXTRecord.Validated, txt_SRVHost.Validated
        dgv_ResourceRecords.DataSource = Nothing
        GenerateOutputRecords()
        Dim CurrentPrinter As _DNS_SDRecords.PrinterRow = dgv_Printers.SelectedRows(0).DataBoundItem.Row
        dgv_ResourceRecords.DataSource = CurrentPrinter.GetOutputRecordsRows
    End Sub
    Private Sub dgv_Printers_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgv_Printers.SelectionChanged
        ' Mono's DataBindings.Clear leaves a binding hooked to its box's Validating event, where it
        ' would write the box into its old printer's record; Never stops that (.NET detaches it anyway).
        For Each OldBinding As Binding In txt_TXTRecord.DataBindings.Cast(Of Binding).Concat(txt_SRVHost.DataBindings.Cast(Of Binding))
            OldBinding.DataSourceUpdateMode = DataSourceUpdateMode.Never
        Next
        txt_TXTRecord.DataBindings.Clear()
        txt_SRVHost.DataBindings.Clear()
        txt_TXTRecord.Enabled = False
        txt_SRVHost.Enabled = False
        txt_TXTRecord.Text = ""
        txt_SRVHost.Text = ""
        ' Both boxes stay blank and disabled unless exactly one printer is selected.
        If dgv_Printers.SelectedRows.Count = 1 Then
            dgv_ResourceRecords.AutoGenerateColumns = False
            Dim CurrentPrinter As _DNS_SDRecords.PrinterRow = dgv_Printers.SelectedRows(0).DataBoundItem.Row
            dgv_ResourceRecords.DataSource = CurrentPrinter.GetOutputRecordsRows
            ' A box is bound only when the printer has exactly one SRV row, or one TXT row,
            ' because a single text box cannot stand for several records.
            If CurrentPrinter.GetSRVRecordRows.Count = 1 Then
                txt_SRVHost.DataBindings.Add("Text", CurrentPrinter.GetSRVRecordRows.First, "Host")
                txt_SRVHost.Enabled = True
            End If
            If CurrentPrinter.GetTXTRecordsRows.Count = 1 Then
                txt_TXTRecord.DataBindings.Add("Text", CurrentPrinter.GetTXTRecordsRows.First, "TXTData")
                txt_TXTRecord.Enabled = True
            End If
        End If
    End Sub
    Private Sub btn_PSScripts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_PSScripts.Click
        CreatePowerShellScripts()
        MsgBox("Script Creation Complete. Please check your chosen directory to find your scripts", MsgBoxStyle.Information, "Completed")
    End Sub
    Private Sub btn_DNSCMDScripts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_DNSCMDScripts.Click
        CreateDNSCMDScripts()
        MsgBox("Script Creation Complete. Please check your chosen directory to find your scripts", MsgBoxStyle.Information, "Completed")

    End Sub
    ''' <summary>
    ''' Opens the clicked link text through the shell.
    ''' </summary>
    Private Sub OpenHyperlinks(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles txt_Help.LinkClicked, txt_Footer.LinkClicked
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub btn_MoreHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_MoreHelp.Click
        ' Shows the help form's default instance without blocking this form.
        frm_Help.Show()
    End Sub
End Class
