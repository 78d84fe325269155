''' <summary>
''' Edits baitList.txt in the program folder, one bait to a line. FrmDiary_Activated reloads the
''' bait combo from the file after this window closes.
''' </summary>
Public Class FrmEditBaitDropList

    Private Sub FrmEditBaitDropList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Read line by line, as FrmDiary does, so the box shows one bait to a line whatever line
        ' endings the file has.
        Dim baits As New List(Of String)
        Dim objReader As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "\baitList.txt", True)
        Dim line As String = objReader.ReadLine
        Do While Not line Is Nothing
            baits.Add(line)
            line = objReader.ReadLine
        Loop
        objReader.Close()
        objReader.Dispose()
        ' The empty last line puts the caret on a fresh line, and the whole list is not selected,
        ' so typing adds a bait rather than replacing the list.
        baits.Add("")
        TextBox1.Text = String.Join(Environment.NewLine, baits.ToArray)
        TextBox1.Select(TextBox1.TextLength, 0)
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' False overwrites the file with the lines as they stand in the box.
        Dim objWriter As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "\baitList.txt", False)
        objWriter.Write(TextBox1.Text)
        objWriter.Close()
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
