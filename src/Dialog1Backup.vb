''' <summary>
''' Lets the user pick the drive for MdlBackup.backupdatabase, which reads drivelet after the
''' dialog closes.
''' </summary>
Public Class Dialog1Backup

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
    ''' Cancel and the window's close box both set "EXIT", which cancels the backup.
    ''' </summary>
    Private Sub Dialog1Backup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then
            drivelet = "EXIT"
        End If
    End Sub

End Class
