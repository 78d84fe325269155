''' <summary>
''' Lets the user pick the drive for MdlReInstall.installFiles, which reads drivelet (declared in
''' MdlBackup) after the dialog closes.
''' </summary>
Public Class DialogReInstall

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        drivelet = ComboBox1.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel and the window's close box both set "EXIT", which cancels the re-install.
    ''' </summary>
    Private Sub DialogReInstall_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then
            drivelet = "EXIT"
        End If
    End Sub

End Class
