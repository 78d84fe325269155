''' <summary>
''' Loads a picture search page in an embedded browser, with a toolbar Back button.
''' </summary>
Public Class FrmPicSearch


    Private Sub FrmPicSearch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The address is three shared global strings joined in order, so all must be set before
        ' this form loads.
        WebBrowser1.Navigate(g_google1 & g_google2 & g_google3)
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        WebBrowser1.GoBack()
    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
    End Sub
End Class
