' Restores the program's bait list and database files from the root of a drive the user picks, but
' only while install.txt exists in the program's folder. Each pass of the loop shows
' DialogReInstall and then reads drivelet: "EXIT" deletes install.txt and returns, and any other
' value runs the bait-list probe and copy, then checks and copies six database files into
' BaseDirectory. A handled exception shows a message and the next pass shows the dialog again.
' Finishing the last copy for a listed letter leaves the loop, shows which drive was used and
' deletes install.txt, so later calls return at the first test.
Imports System.IO

Module MdlReInstall
    Public Sub installFiles()
        Dim installfile As String = AppDomain.CurrentDomain.BaseDirectory + "\install.txt"
        Dim Filecheck As Boolean = System.IO.File.Exists(installfile)

        ' The Then branch is empty, so only a missing install.txt leaves here; the file's presence
        ' alone, not its content, decides whether the restore runs.
        If Filecheck = True Then
        Else

            Exit Sub

        End If

        Dim pathstring2 As String
        Do
            ' drivelet is read only after the dialog closes, so every pass acts on the latest
            ' choice, including a retry after an error message.
            Sea_Angling_Tick_List.DialogReInstall.ShowDialog()
            ' The test is a plain string comparison against "EXIT", checked before the Try, so
            ' choosing it never touches any drive.
            If drivelet = "EXIT" Then
                pathstring2 = AppDomain.CurrentDomain.BaseDirectory + "\install.txt"
                ' Deleting install.txt here means the next call returns at the first test, so EXIT
                ' cancels the restore for good rather than postponing it.
                System.IO.File.Delete(pathstring2)
                Exit Sub
            End If

            ' Only four exception types are caught; each shows a message and the loop asks again.
            ' Any other exception leaves the method with install.txt still in place.
            Try
                ' BaitList.txt is probed at the root of A, C, D, E, F and H, in that order; G is
                ' not checked. Any hit reaches CopyBaitList, and no hit skips to CopyDatabases, so
                ' a missing bait list never stops the database restore. The copy uses drivelet,
                ' not the drive where the probe found the file, and is skipped when the chosen
                ' drive has no bait list.
                Dim pathstring As String = "a:\BaitList.txt"
                Dim fileexist As Boolean = System.IO.File.Exists(pathstring)
                ' A hit on A falls through to CopyBaitList without a GoTo.
                If fileexist = True Then
                Else
                    pathstring = "c:\BaitList.txt"
                    fileexist = System.IO.File.Exists(pathstring)
                    If fileexist = True Then
                        ' Both labels sit inside the same Try block as these GoTo statements,
                        ' which Visual Basic requires; a jump into a Try from outside it would not
                        ' compile.
                        GoTo CopyBaitList
                    End If
                    pathstring = "d:\BaitList.txt"
                    fileexist = System.IO.File.Exists(pathstring)
                    If fileexist = True Then
                        GoTo CopyBaitList
                    End If
                    pathstring = "e:\BaitList.txt"
                    fileexist = System.IO.File.Exists(pathstring)
                    If fileexist = True Then
                        GoTo CopyBaitList
                    End If
                    pathstring = "f:\BaitList.txt"
                    fileexist = System.IO.File.Exists(pathstring)
                    If fileexist = True Then
                        GoTo CopyBaitList
                    End If
                    pathstring = "h:\BaitList.txt"
                    fileexist = System.IO.File.Exists(pathstring)
                    If fileexist = True Then
                        GoTo CopyBaitList
                    End If
                    GoTo CopyDatabases
                End If
' Copies BaitList.txt from the chosen drive's root into the program's folder
' (AppDomain.CurrentDomain.BaseDirectory), overwriting any copy there.
CopyBaitList:
                ' Example: the probe finds c:\BaitList.txt while drivelet is "E" and E has no bait
                ' list; this test jumps to CopyDatabases and nothing is copied from C.
                If Not System.IO.File.Exists(drivelet & ":\BaitList.txt") Then
                    GoTo CopyDatabases
                End If
                ' At most one of these six blocks runs because drivelet holds one value; a letter
                ' outside A, C, D, E, F and H passes this test only if its bait list exists, and
                ' then copies nothing.
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\BaitList.txt"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\BaitList.txt"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
' Always reached, whether or not the bait list was copied. Files go in this order, each
' overwriting its target: AnglersDiary.mdf, AnglersDiary_log.ldf, Location.mdf, Location_log.ldf,
' Species.mdf, Species_log.ldf. A database file missing from the chosen drive stops the pass
' before any of them is copied. The next pass starts again from the probe.
CopyDatabases:
                ' AndAlso stops at the first false test, so a Nothing or multi-letter drivelet
                ' never reaches Contains or Directory.Exists. When the drive root is missing the
                ' check is skipped and the failure is left to the first File.Copy below.
                If Len(drivelet) = 1 AndAlso "ACDEFH".Contains(drivelet) AndAlso System.IO.Directory.Exists(drivelet & ":\") Then
                    ' The array lists the files in the same order as the copy blocks below, so a
                    ' check failure names the first missing file in copy order.
                    For Each dbFile As String In New String() {"AnglersDiary.mdf", "AnglersDiary_log.ldf", "Location.mdf", "Location_log.ldf", "Species.mdf", "Species_log.ldf"}
                        If Not System.IO.File.Exists(drivelet & ":\" & dbFile) Then
                            ' The message argument is just the file name and the second argument
                            ' the full path, for example "E:\Location.mdf"; the Catch below shows
                            ' its own fixed text and uses neither. Because this loop finishes
                            ' before any copy, a missing Species_log.ldf still leaves
                            ' AnglersDiary.mdf untouched.
                            Throw New FileNotFoundException(dbFile, drivelet & ":\" & dbFile)
                        End If
                    Next
                End If
                ' Each of the six files has its own run of six If blocks, one per letter, and only
                ' the block matching drivelet copies.
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    ' A copy that fails after the check, for example an IOException on
                    ' Location.mdf because it is in use, leaves the files already copied in this
                    ' pass replaced and the later ones unchanged; the next pass copies all six
                    ' again from the start.
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\AnglersDiary.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\AnglersDiary_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\AnglersDiary_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\Location.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\Location_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Location_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\Species.mdf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species.mdf"
                    System.IO.File.Copy(fromPath, toPath, True)
                End If
                If drivelet = "A" Then
                    Dim fromPath As String = "a:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    ' Exit Do appears only in the Species_log.ldf blocks, so the loop ends only
                    ' after all six database copies for a listed letter succeed. A letter outside
                    ' A, C, D, E, F and H matches no block here and the loop shows the dialog
                    ' again with no message.
                    Exit Do
                End If
                If drivelet = "C" Then
                    Dim fromPath As String = "c:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    Exit Do
                End If
                If drivelet = "D" Then
                    Dim fromPath As String = "d:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    Exit Do
                End If
                If drivelet = "E" Then
                    Dim fromPath As String = "e:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    Exit Do
                End If
                If drivelet = "F" Then
                    Dim fromPath As String = "f:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    Exit Do
                End If
                If drivelet = "H" Then
                    Dim fromPath As String = "h:\Species_log.ldf"
                    Dim toPath As String = AppDomain.CurrentDomain.BaseDirectory + "\Species_log.ldf"
                    System.IO.File.Copy(fromPath, toPath, True)
                    Exit Do
                End If

            Catch dirnotfoundException As DirectoryNotFoundException
                ' Raised when the chosen drive or a folder on either path does not exist.
                MsgBox("!!CANNOT FIND THIS DRIVE ON YOUR SYSTEM!!, Try again with another drive letter")
            Catch e As UnauthorizedAccessException
                ' File.Copy raises this when access to the source or to the destination in the
                ' program's folder is denied, so the message can appear even when the chosen drive
                ' is readable.
                MsgBox("!!SYSTEM SECURITY IS PREVENTING YOU WRITING TO THIS DRIVE!!, Try again with another drive letter, preferably an external drive i.e a USB Flash drive. If you are using Windows Vista you may need to turn off 'User Account Control'")
            Catch filenotfoundException As FileNotFoundException
                ' This Catch and the DirectoryNotFoundException one sit above the IOException
                ' Catch because both types derive from IOException; placed below it, they would
                ' never run.
                MsgBox("!!THE FILE COULD NOT BE FOUND ON THIS DRIVE, CHECK THAT IT IS NOT IN A FOLDER!!")
            Catch ioException As IOException
                ' Raised when the drive is not ready or a file is in use.
                MsgBox("!!THE DRIVE IS NOT READY OR A FILE IS IN USE!!, Try again with another drive letter")
            End Try
        Loop
        ' Reached only through Exit Do, so drivelet is one of the six listed letters. Example: "E"
        ' shows "installed from - E:".
        If drivelet <> "C" Then
            MsgBox("Your Database has been installed from - " & drivelet & ":")
        End If
        ' "C" gets a trailing backslash, showing "installed from - C:\".
        If drivelet = "C" Then
            MsgBox("Your Database has been installed from - " & drivelet & ":\")
        End If

        ' Deleting the flag file makes the first test in the next call fail, so a completed
        ' restore is not offered again.
        pathstring2 = AppDomain.CurrentDomain.BaseDirectory + "\install.txt"
        System.IO.File.Delete(pathstring2)
    End Sub
End Module
