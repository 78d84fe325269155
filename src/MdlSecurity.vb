''' <summary>
''' Asks for an activation code unless fish.txt already exists beside the program. Up to three times
''' it shows DialogSecurity and compares g_security1 with the expected code: a match creates an
''' empty fish.txt and returns, so later calls return at once; a miss shows a retry message. After
''' the third miss it ends the program.
''' </summary>
Module MdlSecurity
    Public Sub Mdlsecurity1()
        Dim securityfishfile As String = AppDomain.CurrentDomain.BaseDirectory + "\fish.txt"
        Dim Filecheck As Boolean = System.IO.File.Exists(securityfishfile)
        Dim objStreamWriter1 As System.IO.StreamWriter
        Dim secrep As Integer

        If Filecheck = True Then


            Exit Sub

        End If

        secrep = 1
        Do
            Sea_Angling_Tick_List.DialogSecurity.ShowDialog()


            If g_security1 = "ACTIVATION_CODE_PLACEHOLDER" Then

                objStreamWriter1 = New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory + "\fish.txt")
                objStreamWriter1.Close()
                Exit Sub

            End If

            If g_security1 <> "ACTIVATION_CODE_PLACEHOLDER" Then
                MsgBox("Sorry Activation Code Not Valid, Please Try Again")
            End If
            secrep = secrep + 1
        Loop Until secrep = 4
        MsgBox("You Appear to not have the Correct activation code, Please Consult With Customer Support")
        End
    End Sub
End Module
