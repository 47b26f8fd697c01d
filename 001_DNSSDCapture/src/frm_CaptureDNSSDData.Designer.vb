<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_CaptureDNSSDData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_CaptureDNSSDData))
        Me.btn_GetDNSSDRecords = New System.Windows.Forms.Button()
        Me.SaveDNSSDOuput = New System.Windows.Forms.SaveFileDialog()
        Me.txt_Footer = New System.Windows.Forms.RichTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_Help = New System.Windows.Forms.RichTextBox()
        Me.txt_Version = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'btn_GetDNSSDRecords
        '
        Me.btn_GetDNSSDRecords.Enabled = False
        Me.btn_GetDNSSDRecords.Location = New System.Drawing.Point(102, 129)
        Me.btn_GetDNSSDRecords.Name = "btn_GetDNSSDRecords"
        Me.btn_GetDNSSDRecords.Size = New System.Drawing.Size(207, 23)
        Me.btn_GetDNSSDRecords.TabIndex = 1
        Me.btn_GetDNSSDRecords.Text = "Get Records From This Machine"
        Me.btn_GetDNSSDRecords.UseVisualStyleBackColor = True
        '
        'SaveDNSSDOuput
        '
        Me.SaveDNSSDOuput.DefaultExt = "txt"
        Me.SaveDNSSDOuput.FileName = "DNSSDOutput.txt"
        Me.SaveDNSSDOuput.Filter = "Text files (*.txt)|*.txt"
        '
        'txt_Footer
        '
        Me.txt_Footer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Footer.Location = New System.Drawing.Point(6, 166)
        Me.txt_Footer.Name = "txt_Footer"
        Me.txt_Footer.ReadOnly = True
        Me.txt_Footer.Size = New System.Drawing.Size(398, 21)
        Me.txt_Footer.TabIndex = 10
        Me.txt_Footer.Text = "This is footer text. Replaced at runtime"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Instructions"
        '
        'txt_Help
        '
        Me.txt_Help.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Help.Location = New System.Drawing.Point(6, 27)
        Me.txt_Help.Name = "txt_Help"
        Me.txt_Help.ReadOnly = True
        Me.txt_Help.Size = New System.Drawing.Size(398, 103)
        Me.txt_Help.TabIndex = 11
        Me.txt_Help.Text = resources.GetString("txt_Help.Text")
        '
        'txt_Version
        '
        Me.txt_Version.BackColor = System.Drawing.SystemColors.Control
        Me.txt_Version.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_Version.DetectUrls = False
        Me.txt_Version.Location = New System.Drawing.Point(300, 166)
        Me.txt_Version.Multiline = False
        Me.txt_Version.Name = "txt_Version"
        Me.txt_Version.ReadOnly = True
        Me.txt_Version.Size = New System.Drawing.Size(104, 21)
        Me.txt_Version.TabIndex = 13
        Me.txt_Version.Text = "Version:"
        '
        'frm_CaptureDNSSDData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(411, 190)
        Me.Controls.Add(Me.txt_Version)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_Help)
        Me.Controls.Add(Me.txt_Footer)
        Me.Controls.Add(Me.btn_GetDNSSDRecords)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_CaptureDNSSDData"
        Me.Text = "Capture DNS-SD Data"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_GetDNSSDRecords As System.Windows.Forms.Button
    Friend WithEvents SaveDNSSDOuput As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txt_Footer As System.Windows.Forms.RichTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_Help As System.Windows.Forms.RichTextBox
    Friend WithEvents txt_Version As System.Windows.Forms.RichTextBox

End Class
