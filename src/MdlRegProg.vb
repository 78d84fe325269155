''' <summary>
''' Gates startup on a product key unless Version.txt already exists beside the program or g_reprog
''' is below 2. Up to three times, since rep counts from 1 until it reaches 4, it shows
''' DialogRegProg and reads g_vernum: "Close" ends the program, the expected key creates an empty
''' Version.txt and returns, and anything else shows a retry message. After the third miss it starts
''' IExplore.exe with a support page and ends the program.
''' </summary>
Module MdlRegProg
    Public Sub MdlRegProg1()
        Dim versionfile As String = AppDomain.CurrentDomain.BaseDirectory + "\Version.txt"
        Dim Filecheck As Boolean = System.IO.File.Exists(versionfile)
        Dim objStreamWriter1 As System.IO.StreamWriter
        Dim rep As Integer

        If Filecheck = True Then


            Exit Sub

        End If

        If g_reprog < 2 Then


            Exit Sub

        End If
        rep = 1
        Do

            Sea_Angling_Tick_List.DialogRegProg.ShowDialog()
            If g_vernum = "Close" Then
                End

            End If

            If g_vernum = "PRODUCT_KEY_PLACEHOLDER" Then

                objStreamWriter1 = New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory + "\Version.txt")
                objStreamWriter1.Close()
                Exit Sub

            End If

            If g_vernum <> "PRODUCT_KEY_PLACEHOLDER" Then
                MsgBox("Sorry Product Key Entered Not Valid, Please Try Again")
            End If
            rep = rep + 1
        Loop Until rep = 4
        MsgBox("You Appear to not have the Correct Product Key, Please Consult With Customer Support")
        Process.Start("IExplore.exe", "http://www.harbourapps.example/index.html")
        End
    End Sub
End Module
