''' <summary>
''' Checks how the program starts. The main-form hook and the diary's load run inside the test
''' process. A copy of the built program is launched as a separate process to watch the dialog that
''' follows the date check. The licence dialogs are driven to see what they store in the shared
''' globals. WaitForWindow finds the launched program's windows by polling xdotool for a title.
''' Dispose calls CloseAll after each test.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartMakesFrmDiaryTheMainFormAndItsLoadRunsThrough()
        OnUi(Sub()
                 Dim app As New MyApplication()
                 ' OnCreateMainForm and MainForm are not public, so they are reached by reflection
                 ' with NonPublic and Instance. The hook must set MainForm to the default FrmDiary
                 ' instance.
                 Dim nonPublicInstance = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
                 GetType(MyApplication).GetMethod("OnCreateMainForm", nonPublicInstance).Invoke(app, Nothing)
                 Assert.Same(MyProject.Forms.FrmDiary, GetType(MyApplication).GetProperty("MainForm", nonPublicInstance).GetValue(app))
                 MyProject.Forms.FrmDiary.Show()
                 Pump()
                 Dim diary = MyProject.Forms.FrmDiary
                 ' These checks read what the diary's load filled in: the bait list, a label,
                 ' g_google1 from the first line of googlea.txt, and a second data set with as
                 ' many MainTable rows as the first.
                 Assert.True(diary.BaitComboBox.Items.Contains("Lugworm"))
                 Assert.Equal("Define  :", diary.Label6.Text)
                 Assert.Equal(File.ReadAllLines(Path.Combine(Bin, "googlea.txt"))(0), g_google1)
                 Assert.Equal(diary.AnglersDiaryDataSet.MainTable.Rows.Count, diary.SecurityDataSet1.MainTable.Rows.Count)
             End Sub)
        ' Start-up must not raise any message.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub StartPastTheCutOffShowsTheSetUpFilesDialogAndEnds()
        ' The program as a user starts it, in a folder of its own: the date check shows its
        ' dialog before any main window, and the program ends when the dialog is closed.
        CloseAll()
        Dim folder = Path.Combine(WorkFolder, "start")
        Directory.CreateDirectory(folder)
        ' Only .exe, .dll, .config and .txt files are copied, so the launched program sees just
        ' the files the build put beside it.
        For Each f In Directory.GetFiles(Bin).Where(Function(n) n.EndsWith(".exe") OrElse n.EndsWith(".dll") OrElse n.EndsWith(".config") OrElse n.EndsWith(".txt"))
            File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        Dim exe = Path.Combine(folder, "SeaAnglingTickList.exe")
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Dim caption = ""
            ' A local instance of the dialog gives its caption, so the search uses whatever title
            ' the dialog really has.
            OnUi(Sub()
                     Using dialog As New DialogSetupFilesNotValid()
                         caption = dialog.Text
                     End Using
                 End Sub)
            Assert.True(WaitForWindow(caption), "the set-up files dialog did not show")
            ' The home page title is given only one second to appear, and it must not.
            Assert.False(WaitForWindow("Anglers Diary; Home Page", 1), "the diary opened past the cut-off")
            ' Return is sent to the dialog up to five times, with a four-second wait for exit
            ' after each, so the program has about 20 seconds in all to end.
            For attempt = 1 To 5
                Process.Start("xdotool", "search --onlyvisible --name """ & caption & """ windowfocus --sync key Return").WaitForExit()
                If program.WaitForExit(4000) Then Exit For
            Next
            Assert.True(program.HasExited, "the program did not end")
        End Using
        ' Ending at the dialog must leave no date.txt and no fish.txt in the folder.
        Assert.False(File.Exists(Path.Combine(folder, "date.txt")))
        Assert.False(File.Exists(Path.Combine(folder, "fish.txt")))
    End Sub

    <Fact>
    Public Sub LicenceDialogsOnlyCollectWhatIsTyped()
        OnUi(Sub()
                 ' ShowDialog does not return until the form closes, so the action for the next
                 ' shown dialog is registered before each call.
                 WhenShown(Of DialogRegProg)(Sub(f) f.Close())
                 MyProject.Forms.DialogRegProg.ShowDialog()
                 ' Closing the dialog without OK leaves g_vernum as 'Close'. OK stores exactly the
                 ' typed text. Cancel on the security dialog leaves g_security1 empty.
                 Assert.Equal("Close", g_vernum)
                 WhenShown(Of DialogRegProg)(Sub(f)
                                                 f.TextBox1.Text = "not a key"
                                                 f.OK_Button.PerformClick()
                                             End Sub)
                 MyProject.Forms.DialogRegProg.ShowDialog()
                 Assert.Equal("not a key", g_vernum)
                 WhenShown(Of DialogSecurity)(Sub(f)
                                                  f.TextBox1.Text = "not a code"
                                                  f.Cancel_Button.PerformClick()
                                              End Sub)
                 MyProject.Forms.DialogSecurity.ShowDialog()
                 Assert.Equal("", g_security1)
             End Sub)
    End Sub

    Private Shared Function WaitForWindow(title As String, Optional seconds As Integer = 30) As Boolean
        ' Polls every 250 ms until the deadline. xdotool prints one window id per match, so any
        ' non-blank output means a window with that name exists. With seconds = 1, at most about
        ' four searches run.
        Dim until = DateTime.Now.AddSeconds(seconds)
        Do While DateTime.Now < until
            Using search = Process.Start(New ProcessStartInfo("xdotool", "search --name """ & title & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Dim found = search.StandardOutput.ReadToEnd()
                search.WaitForExit()
                If found.Trim() <> "" Then Return True
            End Using
            Threading.Thread.Sleep(250)
        Loop
        Return False
    End Function
End Class
