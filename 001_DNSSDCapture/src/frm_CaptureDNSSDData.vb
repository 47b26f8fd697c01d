Option Explicit On
Option Strict On


Imports System.IO
Imports System.Diagnostics.Process
Imports System.Threading.Thread


Public Class frm_CaptureDNSSDData

    Private Sub frm_CaptureDNSSDData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Add footer
        txt_Footer.Text = Chr(169) & " Alex Sample - 2013    http://www.alex-sample.example"

        'Add version
        txt_Version.Text = "Version " & My.Application.Info.Version.ToString

        'First, check that Bonjour Print Services exists in the default install path
        Dim gotBonjour As Boolean = System.IO.File.Exists("C:\Windows\System32\dns-sd.exe")
        ' The designer leaves the button disabled, so without dns-sd no capture can start.
        If gotBonjour = False Then
            MsgBox("Bonjour Print Services was not found on this machine. You cannot use the capture without Bonjour Print Services for Windows being installed", MsgBoxStyle.Exclamation, "No Bonjour")

            'If gotbonjour is true then enable the button.
        ElseIf gotBonjour = True Then
            btn_GetDNSSDRecords.Enabled = True
        End If

    End Sub

    Private Sub btn_GetDNSSDRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GetDNSSDRecords.Click

        'Get the records
        Dim DNSSDData As String = GetDNSSDRecords()

        'Check we have data
        If DNSSDData.Trim = "" Then
            MsgBox("There was no data found in the sample time. Please check that you are on a subnet with airprint printers and that there are no firewalls blocking the traffic", MsgBoxStyle.Exclamation, "No Data")
            Exit Sub
        End If

        'Show the save dialog
        If SaveDNSSDOuput.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub

        'Create a new file and write the records to it
        Dim objWriter As New System.IO.StreamWriter(SaveDNSSDOuput.FileName, False)
        ' The writer was opened with append False, so an existing file is overwritten.
        objWriter.Write(DNSSDData)
        objWriter.Close()

        'Tell the user it has been done
        MsgBox("The records have been collected and save to " & SaveDNSSDOuput.FileName & ".", MsgBoxStyle.Information, "Data Exported")
        ' The program quits only after a successful save. Empty data or a cancelled dialog keeps
        ' the form open.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Runs dns-sd for ScanTime milliseconds, 10000 by default or 10 seconds, and returns whatever
    ''' it printed. The form does not respond during the sleep because it runs on the UI thread.
    ''' </summary>
    Private Function GetDNSSDRecords(Optional ByVal ScanTime As Integer = 10000) As String

        'Create a new DNS-SD Process
        Dim myProcess As New System.Diagnostics.Process()

        'Setup its parameters
        myProcess.StartInfo.FileName = "dns-sd"
        ' Browses for the IPP printer service type and prints the results as zone-file records.
        myProcess.StartInfo.Arguments = "-Z _ipp._tcp"
        ' Shell execute must be off, or redirecting standard output makes Start throw.
        myProcess.StartInfo.UseShellExecute = False
        myProcess.StartInfo.RedirectStandardOutput = True

        'Start the process
        myProcess.Start()
        ' Read while dns-sd runs, or it stops writing once the pipe is full and the rest is lost.
        Dim ReadOutput As Task(Of String) = myProcess.StandardOutput().ReadToEndAsync

        'Sleep for the scan time
        Sleep(ScanTime)

        'Stop the process
        ' dns-sd has no window to close, so it is ended outright.
        If Not myProcess.HasExited Then myProcess.Kill()

        'Get the data
        Dim output As String = ReadOutput.Result
        Return output

    End Function

    Private Sub OpenHyperlinks(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles txt_Footer.LinkClicked, txt_Help.LinkClicked
        Process.Start(e.LinkText)
    End Sub

    Private Sub SaveDNSSDOuput_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveDNSSDOuput.FileOk

    End Sub
End Class
