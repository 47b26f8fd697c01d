<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_PublishAirPrintPrinters
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_PublishAirPrintPrinters))
        Me.btn_OpenDNSSDExport = New System.Windows.Forms.Button()
        Me.GetDNSSDOutput = New System.Windows.Forms.OpenFileDialog()
        Me.grp_DNSSDFile = New System.Windows.Forms.GroupBox()
        Me.btn_GetDNSSDRecords = New System.Windows.Forms.Button()
        Me.grp_RecordPreview = New System.Windows.Forms.GroupBox()
        Me.txt_TXTRecord = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_SRVHost = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgv_ResourceRecords = New System.Windows.Forms.DataGridView()
        Me.col_NodeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_RRType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col_RRData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgv_Printers = New System.Windows.Forms.DataGridView()
        Me.col_PrinterSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.col_PrinterName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grp_DNSServer = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_ZoneFile = New System.Windows.Forms.TextBox()
        Me.btn_UpdateDNSLocation = New System.Windows.Forms.Button()
        Me.txt_DNSLocation = New System.Windows.Forms.TextBox()
        Me.btn_PSScripts = New System.Windows.Forms.Button()
        Me.grp_Output = New System.Windows.Forms.GroupBox()
        Me.btn_DNSCMDScripts = New System.Windows.Forms.Button()
        Me.SaveScriptsFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.txt_Help = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Footer = New System.Windows.Forms.RichTextBox()
        Me.btn_MoreHelp = New System.Windows.Forms.Button()
        Me.txt_Version = New System.Windows.Forms.RichTextBox()
        Me.grp_DNSSDFile.SuspendLayout()
        Me.grp_RecordPreview.SuspendLayout()
        CType(Me.dgv_ResourceRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_Printers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_DNSServer.SuspendLayout()
        Me.grp_Output.SuspendLayout()
        Me.SuspendLayout()
        '
        'btn_OpenDNSSDExport
        '
        Me.btn_OpenDNSSDExport.Location = New System.Drawing.Point(233, 19)
        Me.btn_OpenDNSSDExport.Name = "btn_OpenDNSSDExport"
        Me.btn_OpenDNSSDExport.Size = New System.Drawing.Size(207, 23)
        Me.btn_OpenDNSSDExport.TabIndex = 1
        Me.btn_OpenDNSSDExport.Text = "Open DNS-SD Export File"
        Me.btn_OpenDNSSDExport.UseVisualStyleBackColor = True
        '
        'GetDNSSDOutput
        '
        Me.GetDNSSDOutput.DefaultExt = "txt"
        Me.GetDNSSDOutput.FileName = "Locate DNS SD File"
        Me.GetDNSSDOutput.Filter = "Text files (*.txt)|*.txt"
        '
        'grp_DNSSDFile
        '
        Me.grp_DNSSDFile.BackColor = System.Drawing.SystemColors.Control
        Me.grp_DNSSDFile.Controls.Add(Me.btn_GetDNSSDRecords)
        Me.grp_DNSSDFile.Controls.Add(Me.btn_OpenDNSSDExport)
        Me.grp_DNSSDFile.Location = New System.Drawing.Point(12, 12)
        Me.grp_DNSSDFile.Name = "grp_DNSSDFile"
        Me.grp_DNSSDFile.Size = New System.Drawing.Size(448, 51)
        Me.grp_DNSSDFile.TabIndex = 2
        Me.grp_DNSSDFile.TabStop = False
        Me.grp_DNSSDFile.Text = "1. Get AirPrint Printers"
        '
        'btn_GetDNSSDRecords
        '
        Me.btn_GetDNSSDRecords.Enabled = False
        Me.btn_GetDNSSDRecords.Location = New System.Drawing.Point(9, 19)
        Me.btn_GetDNSSDRecords.Name = "btn_GetDNSSDRecords"
        Me.btn_GetDNSSDRecords.Size = New System.Drawing.Size(207, 23)
        Me.btn_GetDNSSDRecords.TabIndex = 0
        Me.btn_GetDNSSDRecords.Text = "Get Records From This Machine"
        Me.btn_GetDNSSDRecords.UseVisualStyleBackColor = True
        '
        'grp_RecordPreview
        '
        Me.grp_RecordPreview.BackColor = System.Drawing.SystemColors.Control
        Me.grp_RecordPreview.Controls.Add(Me.txt_TXTRecord)
        Me.grp_RecordPreview.Controls.Add(Me.Label4)
        Me.grp_RecordPreview.Controls.Add(Me.txt_SRVHost)
        Me.grp_RecordPreview.Controls.Add(Me.Label3)
        Me.grp_RecordPreview.Controls.Add(Me.dgv_ResourceRecords)
        Me.grp_RecordPreview.Controls.Add(Me.dgv_Printers)
        Me.grp_RecordPreview.Enabled = False
        Me.grp_RecordPreview.Location = New System.Drawing.Point(12, 147)
        Me.grp_RecordPreview.Name = "grp_RecordPreview"
        Me.grp_RecordPreview.Size = New System.Drawing.Size(1021, 353)
        Me.grp_RecordPreview.TabIndex = 3
        Me.grp_RecordPreview.TabStop = False
        Me.grp_RecordPreview.Text = "3. Review DNS Records"
        '
        'txt_TXTRecord
        '
        Me.txt_TXTRecord.Location = New System.Drawing.Point(446, 55)
        Me.txt_TXTRecord.Name = "txt_TXTRecord"
        Me.txt_TXTRecord.Size = New System.Drawing.Size(566, 148)
        Me.txt_TXTRecord.TabIndex = 2
        Me.txt_TXTRecord.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(301, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Published Properties"
        '
        'txt_SRVHost
        '
        Me.txt_SRVHost.Location = New System.Drawing.Point(446, 26)
        Me.txt_SRVHost.Name = "txt_SRVHost"
        Me.txt_SRVHost.Size = New System.Drawing.Size(566, 20)
        Me.txt_SRVHost.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(301, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(139, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Host Providing Print Service"
        '
        'dgv_ResourceRecords
        '
        Me.dgv_ResourceRecords.AllowUserToAddRows = False
        Me.dgv_ResourceRecords.AllowUserToDeleteRows = False
        Me.dgv_ResourceRecords.AllowUserToResizeRows = False
        Me.dgv_ResourceRecords.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv_ResourceRecords.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ResourceRecords.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_NodeName, Me.col_RRType, Me.col_RRData})
        Me.dgv_ResourceRecords.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgv_ResourceRecords.Location = New System.Drawing.Point(283, 209)
        Me.dgv_ResourceRecords.Name = "dgv_ResourceRecords"
        Me.dgv_ResourceRecords.ReadOnly = True
        Me.dgv_ResourceRecords.RowHeadersVisible = False
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        Me.dgv_ResourceRecords.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_ResourceRecords.Size = New System.Drawing.Size(729, 138)
        Me.dgv_ResourceRecords.TabIndex = 1
        '
        'col_NodeName
        '
        Me.col_NodeName.DataPropertyName = "NodeName"
        Me.col_NodeName.FillWeight = 50.0!
        Me.col_NodeName.HeaderText = "Node Name"
        Me.col_NodeName.Name = "col_NodeName"
        Me.col_NodeName.ReadOnly = True
        '
        'col_RRType
        '
        Me.col_RRType.DataPropertyName = "RRType"
        Me.col_RRType.FillWeight = 20.0!
        Me.col_RRType.HeaderText = "Type"
        Me.col_RRType.Name = "col_RRType"
        Me.col_RRType.ReadOnly = True
        '
        'col_RRData
        '
        Me.col_RRData.DataPropertyName = "RRData"
        Me.col_RRData.HeaderText = "Record Data"
        Me.col_RRData.Name = "col_RRData"
        Me.col_RRData.ReadOnly = True
        '
        'dgv_Printers
        '
        Me.dgv_Printers.AllowUserToAddRows = False
        Me.dgv_Printers.AllowUserToDeleteRows = False
        Me.dgv_Printers.AllowUserToResizeColumns = False
        Me.dgv_Printers.AllowUserToResizeRows = False
        Me.dgv_Printers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Printers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.col_PrinterSelected, Me.col_PrinterName})
        Me.dgv_Printers.Location = New System.Drawing.Point(6, 19)
        Me.dgv_Printers.Name = "dgv_Printers"
        Me.dgv_Printers.RowHeadersVisible = False
        Me.dgv_Printers.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_Printers.Size = New System.Drawing.Size(271, 328)
        Me.dgv_Printers.TabIndex = 0
        '
        'col_PrinterSelected
        '
        Me.col_PrinterSelected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.col_PrinterSelected.DataPropertyName = "Include"
        Me.col_PrinterSelected.HeaderText = "Include?"
        Me.col_PrinterSelected.Name = "col_PrinterSelected"
        Me.col_PrinterSelected.Width = 54
        '
        'col_PrinterName
        '
        Me.col_PrinterName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.col_PrinterName.DataPropertyName = "PrinterName"
        Me.col_PrinterName.HeaderText = "Name"
        Me.col_PrinterName.Name = "col_PrinterName"
        '
        'grp_DNSServer
        '
        Me.grp_DNSServer.BackColor = System.Drawing.SystemColors.Control
        Me.grp_DNSServer.Controls.Add(Me.Label2)
        Me.grp_DNSServer.Controls.Add(Me.Label1)
        Me.grp_DNSServer.Controls.Add(Me.txt_ZoneFile)
        Me.grp_DNSServer.Controls.Add(Me.btn_UpdateDNSLocation)
        Me.grp_DNSServer.Controls.Add(Me.txt_DNSLocation)
        Me.grp_DNSServer.Enabled = False
        Me.grp_DNSServer.Location = New System.Drawing.Point(12, 69)
        Me.grp_DNSServer.Name = "grp_DNSServer"
        Me.grp_DNSServer.Size = New System.Drawing.Size(448, 72)
        Me.grp_DNSServer.TabIndex = 4
        Me.grp_DNSServer.TabStop = False
        Me.grp_DNSServer.Text = "2. Specify DNS Location to publish AirPrint Printers From"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(138, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Location in DNS for records"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Zone File Name"
        '
        'txt_ZoneFile
        '
        Me.txt_ZoneFile.Location = New System.Drawing.Point(150, 42)
        Me.txt_ZoneFile.Name = "txt_ZoneFile"
        Me.txt_ZoneFile.Size = New System.Drawing.Size(216, 20)
        Me.txt_ZoneFile.TabIndex = 1
        Me.txt_ZoneFile.Text = "airprint.internal"
        '
        'btn_UpdateDNSLocation
        '
        Me.btn_UpdateDNSLocation.Location = New System.Drawing.Point(372, 16)
        Me.btn_UpdateDNSLocation.Name = "btn_UpdateDNSLocation"
        Me.btn_UpdateDNSLocation.Size = New System.Drawing.Size(68, 46)
        Me.btn_UpdateDNSLocation.TabIndex = 2
        Me.btn_UpdateDNSLocation.Text = "Update Records"
        Me.btn_UpdateDNSLocation.UseVisualStyleBackColor = True
        '
        'txt_DNSLocation
        '
        Me.txt_DNSLocation.Location = New System.Drawing.Point(150, 16)
        Me.txt_DNSLocation.Name = "txt_DNSLocation"
        Me.txt_DNSLocation.Size = New System.Drawing.Size(216, 20)
        Me.txt_DNSLocation.TabIndex = 0
        Me.txt_DNSLocation.Text = "subdomain.airprint.internal"
        '
        'btn_PSScripts
        '
        Me.btn_PSScripts.Location = New System.Drawing.Point(512, 19)
        Me.btn_PSScripts.Name = "btn_PSScripts"
        Me.btn_PSScripts.Size = New System.Drawing.Size(500, 23)
        Me.btn_PSScripts.TabIndex = 0
        Me.btn_PSScripts.Text = "Save Create && Delete PowerShell Scripts (Windows Server 2012)"
        Me.btn_PSScripts.UseVisualStyleBackColor = True
        '
        'grp_Output
        '
        Me.grp_Output.Controls.Add(Me.btn_DNSCMDScripts)
        Me.grp_Output.Controls.Add(Me.btn_PSScripts)
        Me.grp_Output.Enabled = False
        Me.grp_Output.Location = New System.Drawing.Point(12, 506)
        Me.grp_Output.Name = "grp_Output"
        Me.grp_Output.Size = New System.Drawing.Size(1021, 52)
        Me.grp_Output.TabIndex = 6
        Me.grp_Output.TabStop = False
        Me.grp_Output.Text = "4. Output"
        '
        'btn_DNSCMDScripts
        '
        Me.btn_DNSCMDScripts.Location = New System.Drawing.Point(6, 19)
        Me.btn_DNSCMDScripts.Name = "btn_DNSCMDScripts"
        Me.btn_DNSCMDScripts.Size = New System.Drawing.Size(500, 23)
        Me.btn_DNSCMDScripts.TabIndex = 1
        Me.btn_DNSCMDScripts.Text = "Save Create && Delete DNSCMD Scripts"
        Me.btn_DNSCMDScripts.UseVisualStyleBackColor = True
        '
        'txt_Help
        '
        Me.txt_Help.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Help.Location = New System.Drawing.Point(466, 25)
        Me.txt_Help.Name = "txt_Help"
        Me.txt_Help.ReadOnly = True
        Me.txt_Help.Size = New System.Drawing.Size(567, 127)
        Me.txt_Help.TabIndex = 7
        Me.txt_Help.Text = resources.GetString("txt_Help.Text")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(466, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Instructions"
        '
        'txt_Footer
        '
        Me.txt_Footer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Footer.Location = New System.Drawing.Point(5, 564)
        Me.txt_Footer.Name = "txt_Footer"
        Me.txt_Footer.ReadOnly = True
        Me.txt_Footer.Size = New System.Drawing.Size(890, 21)
        Me.txt_Footer.TabIndex = 9
        Me.txt_Footer.Text = "This is footer text. Replaced at runtime"
        '
        'btn_MoreHelp
        '
        Me.btn_MoreHelp.Location = New System.Drawing.Point(902, 20)
        Me.btn_MoreHelp.Name = "btn_MoreHelp"
        Me.btn_MoreHelp.Size = New System.Drawing.Size(122, 23)
        Me.btn_MoreHelp.TabIndex = 10
        Me.btn_MoreHelp.Text = "More Help"
        Me.btn_MoreHelp.UseVisualStyleBackColor = True
        '
        'txt_Version
        '
        Me.txt_Version.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Version.DetectUrls = False
        Me.txt_Version.Location = New System.Drawing.Point(901, 564)
        Me.txt_Version.Multiline = False
        Me.txt_Version.Name = "txt_Version"
        Me.txt_Version.ReadOnly = True
        Me.txt_Version.Size = New System.Drawing.Size(132, 21)
        Me.txt_Version.TabIndex = 11
        Me.txt_Version.Text = "Version:"
        '
        'frm_PublishAirPrintPrinters
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1041, 584)
        Me.Controls.Add(Me.txt_Version)
        Me.Controls.Add(Me.btn_MoreHelp)
        Me.Controls.Add(Me.txt_Footer)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Help)
        Me.Controls.Add(Me.grp_Output)
        Me.Controls.Add(Me.grp_DNSServer)
        Me.Controls.Add(Me.grp_RecordPreview)
        Me.Controls.Add(Me.grp_DNSSDFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_PublishAirPrintPrinters"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Make DNS-SD Printers Records"
        Me.grp_DNSSDFile.ResumeLayout(False)
        Me.grp_RecordPreview.ResumeLayout(False)
        Me.grp_RecordPreview.PerformLayout()
        CType(Me.dgv_ResourceRecords, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_Printers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_DNSServer.ResumeLayout(False)
        Me.grp_DNSServer.PerformLayout()
        Me.grp_Output.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_OpenDNSSDExport As System.Windows.Forms.Button
    Friend WithEvents GetDNSSDOutput As System.Windows.Forms.OpenFileDialog
    Friend WithEvents grp_DNSSDFile As System.Windows.Forms.GroupBox
    Friend WithEvents grp_RecordPreview As System.Windows.Forms.GroupBox
    Friend WithEvents dgv_Printers As System.Windows.Forms.DataGridView
    Friend WithEvents col_PrinterSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents col_PrinterName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgv_ResourceRecords As System.Windows.Forms.DataGridView
    Friend WithEvents grp_DNSServer As System.Windows.Forms.GroupBox
    Friend WithEvents txt_DNSLocation As System.Windows.Forms.TextBox
    Friend WithEvents btn_UpdateDNSLocation As System.Windows.Forms.Button
    Friend WithEvents btn_PSScripts As System.Windows.Forms.Button
    Friend WithEvents grp_Output As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_ZoneFile As System.Windows.Forms.TextBox
    Friend WithEvents SaveScriptsFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents col_NodeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_RRType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col_RRData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_SRVHost As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_TXTRecord As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_Help As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_GetDNSSDRecords As System.Windows.Forms.Button
    Friend WithEvents btn_DNSCMDScripts As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Footer As System.Windows.Forms.RichTextBox
    Friend WithEvents btn_MoreHelp As System.Windows.Forms.Button
    Friend WithEvents txt_Version As System.Windows.Forms.RichTextBox
End Class
