Namespace My

    ' Startup runs before the main form is created: the set-up date check, the activation
    ' check and the product key check, in that order.
    Partial Friend Class MyApplication

        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Mdlcheckfilevalid()
            Mdlsecurity1()
            MdlRegProg1()
        End Sub

    End Class

End Namespace
