''' <summary>
''' Asks for the activation code. It only collects what is typed: Mdlsecurity1 checks g_security1
''' after the dialog closes.
''' </summary>
Public Class DialogSecurity

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        g_security1 = TextBox1.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancel and the window's close box both leave an empty code, which counts as a wrong one.
    ''' </summary>
    Private Sub DialogSecurity_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> System.Windows.Forms.DialogResult.OK Then
            g_security1 = ""
        End If
    End Sub

End Class
