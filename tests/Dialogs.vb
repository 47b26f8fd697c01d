Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts a program, runs what a user does in its window and answers the message boxes and
''' dialogs that it opens, each with the next answer in Answers or else with its accept button,
''' from a timer that ticks in their modal loops on the test's own thread. An answer, like
''' WhenDone, runs after the tick, since a timer does not tick again inside its own Tick. WhenDone
''' runs once when every answer has been used and no dialog is open. Seen holds each dialog's
''' caption and message.
''' </summary>
Friend Class Dialogs
    Public ReadOnly Seen As New List(Of String)
    Public ReadOnly Answers As Queue(Of Action(Of Form))
    Private WhenDone As Action
    Private ReadOnly Answered As New HashSet(Of Form)

    Public Sub New(ByVal ParamArray Answers() As Action(Of Form))
        Me.Answers = New Queue(Of Action(Of Form))(Answers)
    End Sub

    ''' <summary>
    ''' Starts a program as its own start does; once its window is up and the answers are used,
    ''' hands the window to Use, then closes it if it is still open. What Use throws is thrown
    ''' once the program has ended.
    ''' </summary>
    Public Function Start(Of T As Form)(ByVal App As ApplicationServices.WindowsFormsApplicationBase, ByVal Use As Action(Of T)) As T
        Dim Window As T = Nothing
        Dim Failure As Exception = Nothing
        WhenDone = Sub()
                       Window = Application.OpenForms.OfType(Of T).Single
                       Window.BeginInvoke(Sub()
                                              Try
                                                  Use(Window)
                                              Catch ex As Exception
                                                  Failure = ex
                                              End Try
                                              If Not Window.IsDisposed Then Window.Close()
                                          End Sub)
                   End Sub
        Dim Ticker As New Timer With {.Interval = 100}
        AddHandler Ticker.Tick, AddressOf Tick
        Ticker.Start()
        Try
            App.Run(New String() {})
            Application.DoEvents()
        Finally
            Ticker.Dispose()
        End Try
        If Failure IsNot Nothing Then Throw New Exception("In the window: " & Failure.Message, Failure)
        Return Window
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        ' A dialog that is shown again is the same form, so a closed one may be answered again.
        Answered.RemoveWhere(Function(f) Not f.Modal)
        For Each Dialog As Form In Application.OpenForms.Cast(Of Form).ToList
            If Dialog.Modal AndAlso Answered.Add(Dialog) Then
                Dim Message = Dialog.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                Seen.Add(Dialog.Text & If(Message Is Nothing, "", ": " & Message.GetValue(Dialog)))
                Dim Answer As Action(Of Form) = If(Answers.Count > 0, Answers.Dequeue(), AddressOf Accept)
                Dialog.BeginInvoke(Answer, Dialog)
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

    ''' <summary>
    ''' Makes a new working folder, with Bonjour's marker file in it when asked, and puts the
    ''' stand-ins of stubs/ first on PATH, with the printers of Announcements on the subnet and
    ''' after them as many more as MorePrinters, named "Printer 1" and on.
    ''' </summary>
    Public Shared Function WorkIn(ByVal WithBonjour As Boolean, Optional ByVal Announcements As String = "", Optional ByVal MorePrinters As Integer = 0) As String
        Dim Stubs = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))
        If Not Environment.GetEnvironmentVariable("PATH").StartsWith(Stubs) Then
            Environment.SetEnvironmentVariable("PATH", Stubs & ":" & Environment.GetEnvironmentVariable("PATH"))
        End If
        Environment.SetEnvironmentVariable("DNSSD_ANNOUNCEMENTS", If(Announcements = "", "", IO.Path.Combine(Stubs, Announcements)))
        Dim Folder = IO.Path.Combine(IO.Path.GetTempPath, IO.Path.GetRandomFileName)
        IO.Directory.CreateDirectory(Folder)
        Environment.CurrentDirectory = Folder
        If MorePrinters > 0 Then
            IO.File.WriteAllLines("subnet.tsv", IO.File.ReadAllLines(Environment.GetEnvironmentVariable("DNSSD_ANNOUNCEMENTS")).Concat(
                Enumerable.Range(1, MorePrinters).Select(Function(i) String.Join(vbTab, "Printer " & i, "host" & i & ".local.", "631", "txtvers=1", "pdl=application/pdf,image/urf"))))
            Environment.SetEnvironmentVariable("DNSSD_ANNOUNCEMENTS", IO.Path.Combine(Folder, "subnet.tsv"))
        End If
        ' MONO_IOMAP would turn the marker's backslashes into folders, so touch makes it.
        If WithBonjour Then Process.Start(New ProcessStartInfo("touch", "'C:\Windows\System32\dns-sd.exe'") With {.UseShellExecute = False}).WaitForExit()
        Return Folder
    End Function
End Class
