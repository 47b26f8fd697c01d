''' <summary>
''' Shows the help text from Help.rtf in the application's directory when the form loads, or a short
''' RTF notice if that file is missing. Clicked links are handed to the shell, and the close button
''' closes the form.
''' </summary>
Public Class frm_Help

    Private Sub frm_Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Check if the Help file exists in the Application's Directory
        Dim HelpExists As Boolean = System.IO.File.Exists( _
                                    My.Application.Info.DirectoryPath & "\Help.rtf")

        If HelpExists = False Then

            ' The fallback is assigned as raw RTF through the Rtf property, so the notice keeps
            ' its formatting.
            Me.RichTextBox1.Rtf = "{\rtf1\ansi\ansicpg1252\deff0\deflang2057{\fonttbl{\f0\fnil\fcharset0 Calibri;}{\f1\fnil\fcharset2 Symbol;}}" & _
                                  "{\colortbl ;\red0\green0\blue255;}" & _
                                  "{\*\generator Msftedit 5.41.21.2510;}\viewkind4\uc1\pard\sa200\sl276\slmult1\qc\lang9\ul\b\f0\fs28 Ooops! Can't find the Help file!\fs22"
        Else
            Me.RichTextBox1.LoadFile(My.Application.Info.DirectoryPath & "\Help.rtf", RichTextBoxStreamType.RichText)
        End If

    End Sub

    Private Sub btn_CloseHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_CloseHelp.Click
        Me.Close()
    End Sub

    Private Sub RichTextBox1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' Process.Start passes the link text to the shell, which opens it with its registered
        ' handler, such as the default browser for a web address.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
End Class
