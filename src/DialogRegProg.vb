''' <summary>
''' Asks for the product key. It only collects what is typed: MdlRegProg1 checks g_vernum after
''' the dialog closes.
''' </summary>
Public Class DialogRegProg

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        g_vernum = TextBox1.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel and the window's close box both set "Close", on which MdlRegProg1 ends the program.
    ''' </summary>
    Private Sub DialogRegProg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then
            g_vernum = "Close"
        End If
    End Sub

End Class
