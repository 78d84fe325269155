<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Joins the tests to the program as it runs: one UI thread for every window (My.Forms keeps
''' its default instances per thread), the SQL Server stand-in on a free port with the program's
''' folder (the domain's base, not C:\Program Files) as its data folder, and a working folder that
''' holds the drives that the backup and re-install modules name.
''' Message boxes are answered with MessageAnswer and their texts kept in Messages.
''' </summary>
Public Module Harness
    Public ReadOnly Messages As New List(Of String)
    Public MessageAnswer As DialogResult = DialogResult.OK
    Private work As String
    Private ReadOnly programBin As String = AppDomain.CurrentDomain.BaseDirectory
    Private uiControl As Control
    Private ReadOnly polls As New List(Of Timer)
    Private standIn As Process

    Private Sub Start()
        If uiControl IsNot Nothing Then Return
        work = Path.Combine(Path.GetTempPath(), "anglers-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(work)
        Environment.CurrentDirectory = work
        For Each name In {"backup.txt", "install.txt", "define1.txt", "define2.txt", "AnglersDiary.mdf", "AnglersDiary_log.ldf", "Species.mdf", "Species_log.ldf", "Location.mdf", "Location_log.ldf"}
            File.Delete(Path.Combine(programBin, name))
        Next

        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim root = programBin
        Do Until Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        Loop
        Dim dll = Path.Combine(root, "stubs/SqlServerStandIn/bin/Release/net10.0/SqlServerStandIn.dll")
        Dim scripts = String.Join(" ", {"AnglersDiary", "Species", "Location"}.Select(Function(n) """" & Path.Combine(programBin, n & ".sql") & """"))
        standIn = Process.Start(New ProcessStartInfo("dotnet", $"""{dll}"" {port} ""{programBin}"" {scripts}") With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Do
            Dim line = standIn.StandardOutput.ReadLine()
            If line Is Nothing Then Throw New Exception("the SQL Server stand-in did not start")
            If line.Contains("listening") Then Exit Do
        Loop
        AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf Finish
        For Each db In {"AnglersDiary", "Species", "Location"}
            MySettings.Default(db & "ConnectionString") = $"Data Source=127.0.0.1,{port};Initial Catalog={db};User ID=angler;Password=angler"
        Next

        Dim started As New Threading.ManualResetEvent(False)
        Dim ui As New Threading.Thread(
            Sub()
                Application.SetUnhandledExceptionMode(UnhandledExceptionMode.ThrowException)
                uiControl = New Control()
                uiControl.CreateControl()
                Dim answerer As New Timer() With {.Interval = 50}
                AddHandler answerer.Tick, AddressOf AnswerMessageBoxes
                answerer.Start()
                started.Set()
                Application.Run()
            End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.IsBackground = True
        ui.Start()
        started.WaitOne()
    End Sub

    ''' <summary>Ends the stand-in, then the windows and their thread, before the test domain unloads.</summary>
    Private Sub Finish(sender As Object, e As EventArgs)
        standIn.Kill()
        uiControl.Invoke(New MethodInvoker(
            Sub()
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    f.Dispose()
                Next
                Application.ExitThread()
            End Sub))
    End Sub

    ''' <summary>The program folder of the tests' run (the domain's base): baitList.txt, define1.txt, backup.txt, the databases ...</summary>
    Public ReadOnly Property Bin As String
        Get
            Start()
            Return programBin
        End Get
    End Property

    ''' <summary>The working folder: the drive folders such as d:.</summary>
    Public ReadOnly Property WorkFolder As String
        Get
            Start()
            Return work
        End Get
    End Property

    ''' <summary>Runs the action on the UI thread and waits for it; its exception is thrown here.</summary>
    Public Sub OnUi(action As Action)
        Start()
        Dim failure As Exception = Nothing
        Dim done = uiControl.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    action()
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub))
        If Not done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(60)) Then
            ' A window left waiting for an answer: close them all so the next test can run.
            uiControl.BeginInvoke(New MethodInvoker(Sub() Application.OpenForms.Cast(Of Form)().ToList().ForEach(Sub(f) f.Dispose())))
            done.AsyncWaitHandle.WaitOne(TimeSpan.FromSeconds(10))
            Throw New TimeoutException("a window was left waiting")
        End If
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>On the UI thread: once a window of type T that was not open before is shown, act on it, as a user would.</summary>
    Public Sub WhenShown(Of T As Form)(act As Action(Of T))
        Dim before = Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Visible).ToList()
        Dim poll As New Timer() With {.Interval = 50}
        polls.Add(poll)
        AddHandler poll.Tick,
            Sub()
                Dim shown = Application.OpenForms.Cast(Of Form)().OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso Not before.Contains(f) AndAlso f.GetType().Name <> "MessageBoxForm")
                If shown Is Nothing Then Return
                poll.Stop()
                poll.Dispose()
                act(shown)
            End Sub
        poll.Start()
    End Sub

    ''' <summary>On the UI thread: answers the next file dialog with this file.</summary>
    Public Sub WhenFileAsked(file As String)
        ' Mono's file dialog draws picture thumbnails on a thread that waits for this one while it
        ' holds a lock that closing the dialog takes: the answer waits until they are drawn.
        WhenShown(Of Form)(Sub(dialog)
                               Dim drawn As New Timer() With {.Interval = 1000}
                               polls.Add(drawn)
                               AddHandler drawn.Tick,
                                   Sub()
                                       drawn.Dispose()
                                       dialog.Controls.OfType(Of ComboBox)().Last(Function(c) c.GetType() Is GetType(ComboBox)).Text = file
                                       dialog.AcceptButton.PerformClick()
                                   End Sub
                               drawn.Start()
                           End Sub)
    End Sub

    ''' <summary>Lets the UI thread handle its pending messages for a moment.</summary>
    Public Sub Pump(Optional milliseconds As Integer = 200)
        Dim until = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub AnswerMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm" AndAlso f.Visible).ToList()
            If box.DialogResult <> DialogResult.None Then Continue For
            Messages.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            box.DialogResult = MessageAnswer
        Next
    End Sub

    ''' <summary>Closes every window the program has open, so the next test gets new default instances.</summary>
    Public Sub CloseAll()
        OnUi(Sub()
                 polls.ForEach(Sub(p) p.Dispose())
                 polls.Clear()
                 For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                     Try
                         f.Close()
                     Catch ex As Exception
                         ' A save that fails on close is the closing test's business, not teardown's.
                     Finally
                         f.Dispose()
                     End Try
                 Next
                 Pump(100)
             End Sub)
        Messages.Clear()
        MessageAnswer = DialogResult.OK
    End Sub
End Module

''' <summary>Small steps a user takes, done through the program's own controls.</summary>
Public Module UserSteps
    Private ReadOnly NonPublicInstance As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance

    ''' <summary>Types into a field and tabs out of it, so its binding takes the text.</summary>
    Public Sub Enter(box As Control, text As String)
        box.Focus()
        box.Text = text
        box.FindForm().SelectNextControl(box, True, True, True, True)
    End Sub

    ''' <summary>Raises a control's own event (Click on a picture or label, Leave, Activated ...).</summary>
    Public Sub Raise(target As Object, eventName As String)
        target.GetType().GetMethod("On" & eventName, NonPublicInstance, Nothing, {GetType(EventArgs)}, Nothing).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Opens FrmDiary as the start does, on the UI thread.</summary>
    Public Function OpenDiary() As FrmDiary
        Dim diary = MyProject.Forms.FrmDiary
        diary.Show()
        Pump()
        Return diary
    End Function

    ''' <summary>Opens FrmDiary on the record of this species.</summary>
    Public Function DiaryAt(species As String) As FrmDiary
        Dim diary = OpenDiary()
        diary.MainTableBindingSource.Position = Column(diary.AnglersDiaryDataSet.MainTable, "Species").IndexOf(species)
        Return diary
    End Function

    ''' <summary>Adds a diary record through FrmDiary's own table and adapter; the values go by column name.</summary>
    Public Sub Seed(diary As FrmDiary, ParamArray values() As Object)
        Dim row = diary.AnglersDiaryDataSet.MainTable.NewMainTableRow()
        For i = 0 To values.Length - 1 Step 2
            row(CStr(values(i))) = values(i + 1)
        Next
        diary.AnglersDiaryDataSet.MainTable.AddMainTableRow(row)
        diary.MainTableTableAdapter.Update(diary.AnglersDiaryDataSet.MainTable)
        diary.MainTableBindingSource.ResetBindings(False)
    End Sub

    ''' <summary>A small blank PNG picture in the working folder, for the file dialogs.</summary>
    Public Function PictureFile(name As String, size As Integer) As String
        Dim file = Path.Combine(WorkFolder, name)
        Using picture As New Bitmap(size, size)
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    Public Function Column(table As DataTable, name As String) As List(Of String)
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) If(r.IsNull(name), "", r(name).ToString())).ToList()
    End Function
End Module
