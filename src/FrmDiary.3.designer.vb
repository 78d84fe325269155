Partial Class FrmDiary
    Inherits System.Windows.Forms.Form

End Class
