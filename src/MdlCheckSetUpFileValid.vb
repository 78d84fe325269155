''' <summary>
''' Returns at once when date.txt exists beside the program; otherwise compares DateString with
''' "02-28-11" as text, showing DialogSetupFilesNotValid and ending the program when greater, and
''' creating date.txt when less.
''' </summary>
Module MdlCheckSetUpFileValid
    Public Sub Mdlcheckfilevalid()
        Dim DateFileName As String = AppDomain.CurrentDomain.BaseDirectory + "\date.txt"

        Dim Filecheck As Boolean = System.IO.File.Exists(DateFileName)
        Dim objStreamWriter1 As System.IO.StreamWriter

        Dim strain As String

        If Filecheck = True Then

            Exit Sub

        End If

        strain = DateString

        If strain > "02-28-11" Then

            DialogSetupFilesNotValid.ShowDialog()
            End

        End If

        If strain < "02-28-11" Then
            objStreamWriter1 = New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory + "\date.txt")
        End If

    End Sub
End Module
