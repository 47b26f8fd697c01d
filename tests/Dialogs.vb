Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs what a user does in a window and answers the message boxes and dialogs that it opens,
''' each with the next answer or else with its accept button, from a timer that ticks in their
''' modal loops on the test's own thread. WhenDone runs once when every answer has been used and
''' no dialog is open. Seen holds each dialog's caption and message.
''' </summary>
Friend Class Dialogs
    Public ReadOnly Seen As New List(Of String)
    Public WhenDone As Action
    Private ReadOnly Answers As Queue(Of Action(Of Form))
    Private ReadOnly Answered As New HashSet(Of Form)

    Public Sub New(ByVal ParamArray Answers() As Action(Of Form))
        Me.Answers = New Queue(Of Action(Of Form))(Answers)
    End Sub

    Public Function Run(ByVal UserAction As Action) As List(Of String)
        Dim Ticker As New Timer With {.Interval = 100}
        AddHandler Ticker.Tick, AddressOf Tick
        Ticker.Start()
        Try
            UserAction()
            Application.DoEvents()
        Finally
            Ticker.Dispose()
        End Try
        Return Seen
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList
            If Dialog.Modal AndAlso Answered.Add(Dialog) Then
                Dim Message = Dialog.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(Dialog.Text & If(Message Is Nothing, "", ": " & Message.GetValue(Dialog)))
                If Answers.Count > 0 Then Answers.Dequeue()(Dialog) Else Accept(Dialog)
                Exit Sub
            End If
        Next
        If Answers.Count = 0 AndAlso WhenDone IsNot Nothing Then
            Dim Done = WhenDone
            WhenDone = Nothing
            Done()
        End If
    End Sub

    Public Shared Sub Accept(ByVal Dialog As Form)
        DirectCast(Dialog.AcceptButton, Button).PerformClick()
    End Sub

    Public Shared Sub Cancel(ByVal Dialog As Form)
        Dialog.Controls.OfType(Of Button).First(Function(b) b.Text = "Cancel").PerformClick()
    End Sub

    ''' <summary>Types a path into a file dialog's file name box and accepts it.</summary>
    Public Shared Function ChooseFile(ByVal Path As String) As Action(Of Form)
        Return Sub(Dialog)
                   Dialog.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown AndAlso c.GetType Is GetType(ComboBox)).Text = Path
                   Accept(Dialog)
               End Sub
    End Function

    ''' <summary>Calls a form's private handler as its control's event would.</summary>
    Public Shared Sub Raise(ByVal Target As Form, ByVal Handler As String, ByVal e As EventArgs)
        Target.GetType.GetMethod(Handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Target, New Object() {Target, e})
    End Sub

    ''' <summary>Makes a new working folder, with Bonjour's marker file in it when asked.</summary>
    Public Shared Function WorkIn(ByVal WithBonjour As Boolean) As String
        Dim Folder = IO.Path.Combine(IO.Path.GetTempPath, IO.Path.GetRandomFileName)
        IO.Directory.CreateDirectory(Folder)
        If WithBonjour Then IO.File.WriteAllText(IO.Path.Combine(Folder, "C:\Windows\System32\dns-sd.exe"), "")
        Environment.CurrentDirectory = Folder
        Return Folder
    End Function
End Class
