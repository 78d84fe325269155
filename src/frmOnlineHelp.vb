''' <summary>
''' Opens the online help centre page in the embedded browser when the form loads.
''' </summary>
Public Class FrmOnlineHelp

    Private Sub FrmOnlineHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser1.Navigate("http://www.diary-help.example/Anglers_Diary_Help_Centre.html")
    End Sub

End Class
