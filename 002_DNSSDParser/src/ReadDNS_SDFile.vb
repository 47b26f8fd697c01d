Public Class ReadDNS_SDFile
    ''' <summary>
    ''' The records of the file being read. Each call starts a new set, so it returns only what
    ''' that file holds.
    ''' </summary>
    Dim DNSRecords As _DNS_SDRecords

    Public Function Read_DNSSD_File(ByVal FileContents As String) As _DNS_SDRecords

        Dim Chunks() As String
        Dim PrinterChunks As New List(Of String)
        Dim PTRRecord As String
        Dim SRVRecord As String
        Dim TXTRecord As String
        Dim CurrentPrinterRow As _DNS_SDRecords.PrinterRow

        DNSRecords = New _DNS_SDRecords

        ' this is a bit of a hack to populate the default DNS-SD Browse records

        CurrentPrinterRow = DNSRecords.Printer.AddPrinterRow("DNS-SD Browse Records", True)

        DNSRecords.PTRRecords.AddPTRRecordsRow(CurrentPrinterRow, "lb._dns-sd._udp", "")
        DNSRecords.PTRRecords.AddPTRRecordsRow(CurrentPrinterRow, "b._dns-sd._udp", "")
        DNSRecords.PTRRecords.AddPTRRecordsRow(CurrentPrinterRow, "db._dns-sd._udp", "")
        DNSRecords.PTRRecords.AddPTRRecordsRow(CurrentPrinterRow, "dr._dns-sd._udp", "")
        DNSRecords.PTRRecords.AddPTRRecordsRow(CurrentPrinterRow, "r._dns-sd._udp", "")

        ' Each chunk after the first starts just after a line-leading "_ipp._tcp" and runs to the
        ' next one, so a printer's SRV and TXT lines must follow its PTR line before the next such
        ' line. The line feed put in front makes a PTR line at the very start line-leading too.
        Chunks = (ControlChars.Lf & FileContents).Split(New String() {ControlChars.Lf & "_ipp._tcp"}, StringSplitOptions.None)

        ' Extract PTR Records
        For Each line As String In Chunks
            If line.Trim.StartsWith("PTR") Then
                ' Split consumed the "_ipp._tcp" prefix, so it is put back here.
                PrinterChunks.Add("_ipp._tcp " & line)
            End If
        Next line

        For Each line As String In PrinterChunks

            CurrentPrinterRow = DNSRecords.Printer.AddPrinterRow("NewPrinter", True)

            ' need to remove the extra text added to some PTR records; 
            ' the editor puts this on
            line = line.Replace("; Replace with unicast FQDN of target host", "")
            'strip out non printing characters
            line = StripNonPrintingChars(line)

            ' Text from the first literal "^C" onwards is dropped.
            If line.Contains("^C") Then
                line = line.Substring(0, line.IndexOf("^C"))
            End If

            ' start a new record with the PTR data:
            PTRRecord = line.Substring(0, line.IndexOf("._ipp._tcp") + 10)


            ' add the PTR record and populate the PrinterName

            ExtractPTRRecord(PTRRecord, CurrentPrinterRow)

            ' Extract the SRV Record

            line = line.Substring(line.IndexOf("._ipp._tcp") + 10)

            ' The +10 used above is the length of "._ipp._tcp". The SRV part ends where the TXT line
            ' starts with the same name as the SRV line, whatever the target host, and everything
            ' from there on becomes the TXT part.
            Dim SRVNameEnd As Integer = line.IndexOf("._ipp._tcp") + 10
            SRVRecord = line.Substring(0, line.IndexOf(line.Substring(0, SRVNameEnd).Trim, SRVNameEnd))
            ExtractSRVRecord(SRVRecord, CurrentPrinterRow)

            ' Extract the TXT Record

            line = line.Substring(SRVRecord.Length)

            ' Line breaks were stripped earlier, so this is one line holding all TXT strings.
            TXTRecord = line
            ExtractTXTRecord(TXTRecord, CurrentPrinterRow)

        Next line

        Return DNSRecords

    End Function

    Private Sub ExtractPTRRecord(ByVal PTRString As String, ByRef Printer As _DNS_SDRecords.PrinterRow)

        Dim ReturnPrinterName As String = ""
        Dim WorkString As String = ""

        ' we need to extract the Printer Name from the PTR record
        ' but also add the PTR records to the dataset for the Printer.

        ' clean the string up

        WorkString = PTRString

        ' first remove the non-printing characters
        WorkString = StripNonPrintingChars(WorkString)

        ' escaped characters need to be removed and replaced with their 
        ' ASCII equivalent.
        WorkString = ReplaceEscapedCharacters(WorkString)

        ' need to remove double spaces in the string in case
        ' additional spaces are found in the feed.
        WorkString = RemoveDoubleSpaces(WorkString)

        ' Get Printer Name

        ReturnPrinterName = Trim(WorkString.Substring(0, WorkString.IndexOf("PTR")))
        WorkString = Trim(WorkString.Substring(WorkString.IndexOf("PTR") + 3))
        ' The name lies between "PTR" and "._ipp._tcp"; the +3 skips "PTR".
        Printer.PrinterName = WorkString.Substring(0, WorkString.IndexOf("._ipp._tcp"))
        ' Spaces must become underscores before the filter below, which would otherwise delete
        ' them: "My Printer (2)" gives "My_Printer_(2)", then "My_Printer_2".
        Printer.PrinterName = Printer.PrinterName.Replace(" ", "_")
        ' remove chars in the printer name not suitable for DNS

        Printer.PrinterName = RemoveNonDNSChars(Printer.PrinterName)

        ' add 2 rows to the Printer PTRRecords datatable for our 2 PTR records.

        DNSRecords.PTRRecords.AddPTRRecordsRow(Printer, "_ipp._tcp", "<name>._ipp._tcp")

        ' The value column holds the literal text "<name>", not the printer name, which is kept
        ' only in PrinterName.
        DNSRecords.PTRRecords.AddPTRRecordsRow(Printer, "_universal._sub._ipp._tcp", "<name>._ipp._tcp")


    End Sub

    Private Sub ExtractSRVRecord(ByVal SRVString As String, ByRef Printer As _DNS_SDRecords.PrinterRow)

        Dim ReturnPrinterName As String = ""

        Dim WorkString As String

        Dim SRVParts() As String
        Dim SRVParams As String

        Dim Port As Integer = 0
        Dim Priority As Integer = 0
        Dim Weight As Integer = 0
        Dim Target As String = ""

        WorkString = SRVString

        ' first remove the non-printing characters
        WorkString = StripNonPrintingChars(WorkString)

        ' escaped characters need to be removed and replaced with their 
        ' ASCII equivalent.
        WorkString = ReplaceEscapedCharacters(WorkString)

        ' need to remove double spaces in the string in case
        ' additional spaces are found in the feed.
        WorkString = RemoveDoubleSpaces(WorkString)

        ' Get Printer Name

        ReturnPrinterName = Trim(WorkString.Substring(0, WorkString.IndexOf(" SRV ")))
        ' The +5 skips " SRV ".
        SRVParams = Trim(WorkString.Substring(WorkString.IndexOf(" SRV ") + 5))

        ' now process the SRV Parameters to get the rest of the SRV Record data
        SRVParts = SRVParams.Split(New String() {" "}, StringSplitOptions.None)
        ' Priority, weight and port are the first three space-separated tokens; double spaces were
        ' collapsed, so no empty tokens occur between them, and a non-numeric token throws.
        Priority = Convert.ToInt32(SRVParts(0))
        Weight = Convert.ToInt32(SRVParts(1))
        Port = Convert.ToInt32(SRVParts(2))

        ' The target is whatever follows the port in the parameters, e.g. "0 0 631 host.local."
        ' gives "host.local.".
        Target = Trim(String.Join(" ", SRVParts, 3, SRVParts.Length - 3))
        Target = RemoveAllSpaces(Target)


        ' Data is available so create a row in the SRVRecord datatable:
        DNSRecords.SRVRecord.AddSRVRecordRow(Printer, "<name>._ipp._tcp", Priority, Weight, Port, Target)

    End Sub

    Private Sub ExtractTXTRecord(ByVal TXTData As String, ByRef Printer As _DNS_SDRecords.PrinterRow)

        Dim ReturnPrinterName As String = ""
        Dim WorkString As String
        Dim TxtRelText As String = ""

        ' First clean up the string:

        WorkString = TXTData
        ' remove the non-printing characters
        WorkString = StripNonPrintingChars(WorkString)

        ' escaped characters need to be replaced with their 
        ' ASCII equivalent.
        WorkString = ReplaceEscapedCharacters(WorkString)

        ' need to remove double spaces in the string in case
        ' additional spaces are found in the feed.
        WorkString = RemoveDoubleSpaces(WorkString)

        ' Get Printer Name

        ReturnPrinterName = Trim(WorkString.Substring(0, WorkString.IndexOf("TXT")))

        ' We don't need to do anything with the return printer name from this routine
        ' as it is only used for referencing the DataSet table. Instead the printer
        ' name is available in the PrinterName column.

        ' Next, the contents of the TXTRecord need to be formatted so that
        ' each TXTRecord starts on a new line.

        TxtRelText = FormatTXTRecordString(Trim(WorkString.Substring(WorkString.IndexOf("TXT") + 3)))

        ' Data is available so create a row in the TXTRecord datatable:

        DNSRecords.TXTRecords.AddTXTRecordsRow(Printer, "<name>._ipp._tcp", TxtRelText)

    End Sub

    ''' <summary>
    ''' Every character with code below 31, which includes CR and LF, or above 127 is removed;
    ''' Replace drops all copies of it at once.
    ''' </summary>
    Private Function StripNonPrintingChars(ByRef InputString As String)


        ' Make sure the input string DOES NOT contain any non-printing chars as they
        ' will cause errors or rubbish to be output. The criteria that is used to
        ' determine if a char is printable is if its ascii value is <31 or >127.
        ' In addition, we want to retain CR characters so we will exclude these: 
        ' Dec 13 = CR
        ' Dec 31+ = Printing Characters

        Dim Idx As Integer
        Dim WorkingChar As Char
        Dim ReturnString As String

        ReturnString = InputString

        For Idx = 0 To InputString.Length - 1

            WorkingChar = InputString.Chars(Idx)

            If (Convert.ToInt32(WorkingChar) < 31) Or (Convert.ToInt32(WorkingChar) > 127 And Not Convert.ToInt32(WorkingChar) = 13) Then
                ReturnString = ReturnString.Replace(WorkingChar, "")
            End If

        Next Idx

        Return ReturnString

    End Function

    Private Function RemoveNonDNSChars(ByRef InputString As String)

        ' Need to extract the printername from the PTR record
        ' and ensure that only valid characters are returned
        ' Valid DNS Characters:
        ' a..z
        ' 0..9
        ' A..Z
        ' -
        ' _     our special extension to the DNS character set.

        ' Make sure the input string DOES NOT contain any non-dns chars

        Dim Idx As Integer
        Dim WorkingChar As Char
        Dim ReturnString As String

        ReturnString = InputString

        For Idx = 0 To InputString.Length - 1

            WorkingChar = InputString.Chars(Idx)

            ' Removes codes below 48 except "-", 58 to 64, 91 to 96 except "_", and above 122.
            If (Convert.ToInt32(WorkingChar) < 48 And Not Convert.ToInt32(WorkingChar) = 45) Or (Convert.ToInt32(WorkingChar) > 57 And Convert.ToInt32(WorkingChar) < 65) _
            Or (Convert.ToInt32(WorkingChar) > 90 And Convert.ToInt32(WorkingChar) < 97 And Not Convert.ToInt32(WorkingChar) = 95) Or Convert.ToInt32(WorkingChar) > 122 Then
                ReturnString = ReturnString.Replace(WorkingChar, "")
            End If

        Next Idx

        Return ReturnString

    End Function

    ''' <summary>
    ''' A backslash and three decimal digits stand for that character, e.g. "\032" becomes a space;
    ''' a backslash before any other character stands for that character, e.g. "\." or "\\".
    ''' </summary>
    Private Function ReplaceEscapedCharacters(ByRef InputString As String)

        Dim WorkString As String


        WorkString = InputString

        ' One pass reads each escape once, so a character that an escape gives is never read as
        ' the start of another.
        WorkString = System.Text.RegularExpressions.Regex.Replace(WorkString, "\\(\d{3}|.)", Function(Escape) If(Escape.Groups(1).Length = 3, Chr(Convert.ToInt32(Escape.Groups(1).Value)), Escape.Groups(1).Value))

        Return WorkString

    End Function

    Private Function RemoveDoubleSpaces(ByRef InputString As String)

        Dim WorkString As String

        WorkString = InputString

        ' One Replace pass leaves pairs behind ("    " becomes "  "), so it repeats until none
        ' remain.
        While Not WorkString.IndexOf("  ") = -1
            WorkString = WorkString.Replace("  ", " ")
        End While

        Return WorkString


    End Function

    Private Function RemoveAllSpaces(ByRef InputString As String)

        Dim WorkString As String

        WorkString = InputString

        While Not WorkString.IndexOf(" ") = -1
            WorkString = WorkString.Replace(" ", "")
        End While

        Return WorkString

    End Function

    Private Function FormatTXTRecordString(ByRef InputString As String)

        ' the contents of the TXTRecord need to be formatted so that
        ' each TXTRecord starts on a new line.

        Dim WorkString As String

        WorkString = InputString

        ' Adjacent quoted strings are joined by CR, e.g. "a=1" "b=2" gives a=1, CR, b=2; this CR
        ' is added after stripping, so it stays.
        WorkString = WorkString.Replace(""" """, ControlChars.Cr)
        ' The outer quote marks are then cut off, which needs at least two characters.
        WorkString = WorkString.Replace("""""", ControlChars.Cr)

        ' need to also remove the leading and trailing " marks:
        WorkString = WorkString.Substring(1, WorkString.Length - 2)

        Return WorkString


    End Function

End Class
