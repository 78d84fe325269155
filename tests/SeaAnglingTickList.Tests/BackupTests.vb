''' <summary>
''' Tests drive the backup and reinstall dialogs end to end on the UI thread. Each test seeds the
''' diary, writes an empty marker file into Bin and reopens the diary, and Choose answers whichever
''' dialog then appears. The tests expect the marker to be removed afterwards. Dispose calls
''' CloseAll so every test ends with the same cleanup used between its steps.
''' </summary>
Public Class BackupTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>
    ''' Files the backup test expects to find in the drive folder, both data and log files for each
    ''' database.
    ''' </summary>
    Private Shared ReadOnly Saved As String() = {"BaitList.txt", "AnglersDiary.mdf", "AnglersDiary_log.ldf", "Location.mdf", "Location_log.ldf", "Species.mdf", "Species_log.ldf"}

    ''' <summary>Chooses these drive letters in turn, one each time the drive dialog shows, as a user would; "EXIT" cancels.</summary>
    Private Shared Sub Choose(Of T As Form)(ParamArray letters() As String)
        ' Answers are used in order, one per appearance of the dialog.
        Dim answers As New Queue(Of String)(letters)
        Dim answered As Form = Nothing
        Dim poll As New Timer() With {.Interval = 50}
        AddHandler poll.Tick,
            Sub()
                Dim dialog = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                ' Skipping the dialog already answered stops a still-visible dialog from taking a
                ' second letter on the next tick. Hiding it resets answered, so a reshown dialog
                ' gets the next answer.
                If dialog Is Nothing OrElse dialog Is answered Then Return
                answered = dialog
                Dim hidden As EventHandler = Nothing
                hidden = Sub()
                             answered = Nothing
                             RemoveHandler dialog.VisibleChanged, hidden
                         End Sub
                AddHandler dialog.VisibleChanged, hidden
                Dim letter = answers.Dequeue()
                ' Polling stops once the last answer is used: with ("E", "EXIT"), after the second
                ' showing.
                If answers.Count = 0 Then poll.Dispose()
                If letter = "EXIT" Then
                    CType(dialog.CancelButton, Button).PerformClick()
                Else
                    ' Single throws unless the dialog holds exactly one ComboBox.
                    dialog.Controls.OfType(Of ComboBox)().Single().SelectedItem = letter
                    CType(dialog.AcceptButton, Button).PerformClick()
                End If
            End Sub
        poll.Start()
    End Sub

    <Fact>
    Public Sub BackupCopiesTheFilesToTheDriveAndReinstallBringsThemBack()
        ' The assertions expect files backed up to letter D to land in this folder under
        ' WorkFolder.
        Dim drive = Path.Combine(WorkFolder, "d:")
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2005, 1, 1), "Species", "Backed Up Bass")
             End Sub)
        CloseAll()
        Directory.CreateDirectory(drive)
        File.WriteAllText(Path.Combine(Bin, "backup.txt"), "")
        OnUi(Sub()
                 Choose(Of Dialog1Backup)("D")
                 OpenDiary()
             End Sub)
        CloseAll()
        Assert.All(Saved, Sub(name) Assert.True(File.Exists(Path.Combine(drive, name)), name))
        Assert.False(File.Exists(Path.Combine(Bin, "backup.txt")))

        ' This row is added after the backup, so the reinstall must drop it.
        OnUi(Sub()
                 Dim d = OpenDiary()
                 Seed(d, "Date", New Date(2005, 1, 2), "Species", "Not Backed Up")
             End Sub)
        CloseAll()
        File.WriteAllText(Path.Combine(Bin, "install.txt"), "")
        OnUi(Sub()
                 Choose(Of DialogReInstall)("D")
                 Dim species = Column(OpenDiary().AnglersDiaryDataSet.MainTable, "Species")
                 Assert.Contains("Backed Up Bass", species)
                 Assert.DoesNotContain("Not Backed Up", species)
             End Sub)
        Assert.False(File.Exists(Path.Combine(Bin, "install.txt")))
        Assert.Equal("Your Database has been installed from - D:", Messages.Last())
    End Sub

    <Fact>
    Public Sub MissingDriveAsksAgainAndExitCopiesNothing()
        File.WriteAllText(Path.Combine(Bin, "backup.txt"), "")
        OnUi(Sub()
                 Choose(Of Dialog1Backup)("E", "EXIT")
                 OpenDiary()
             End Sub)
        ' Exactly one message is expected: the missing-drive warning for "E". Cancelling adds
        ' none.
        Assert.Equal({"!!CANNOT FIND THIS DRIVE ON YOUR SYSTEM!!, Try again with another drive letter"}, Messages)
        Assert.False(File.Exists(Path.Combine(Bin, "backup.txt")))
        Assert.False(Directory.Exists(Path.Combine(WorkFolder, "e:")))
    End Sub
End Class
