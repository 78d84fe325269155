''' <summary>
''' Copies the program's data files from its base directory to the root of a drive the user picks,
''' but only while a backup.txt flag file sits beside the program. backupdatabase shows
''' Dialog1Backup modally and then reads the shared drivelet field. "EXIT" removes the flag and
''' stops, one of the letters A, C, D, E, F or H copies seven files in a fixed order, and any other
''' value shows the dialog again. A copy error is reported in a message box and the dialog
''' reappears, so the loop ends only on the exit choice or once the seventh copy succeeds. On
''' success the flag file is deleted, so later calls return at once until the flag exists again.
''' </summary>
Module MdlBackup
    ''' <summary>
    ''' Holds the choice that is read after each ShowDialog call, compared against "EXIT" and the
    ''' exact strings A, C, D, E, F and H. Any other value, including Nothing, matches no branch, so
    ''' the dialog is simply shown again. The value stays in place after the method returns.
    ''' </summary>
    Public drivelet As String
    ''' <summary>
    ''' Runs one backup session and checks the flag itself, so callers need not. Every copy passes
    ''' True for overwrite, so an earlier backup at the same drive root is replaced file by file.
    ''' </summary>
    Public Sub backupdatabase()

        ' The flag file in the program's base directory gates the whole backup; only its existence
        ' matters, and its contents are never read.
        Dim FlagFile As String = System.AppDomain.CurrentDomain.BaseDirectory & "\backup.txt"
        ' The Then branch is empty and the work sits in Else: when the flag is absent the method
        ' returns before any dialog appears.
        If System.IO.File.Exists(FlagFile) = True Then
        Else
            Exit Sub
        End If


        ' Each pass asks for a drive once. The loop has no condition of its own and leaves only
        ' through Exit Sub on "EXIT" or Exit Do after the final copy.
        Do

            ' The dialog is modal, so drivelet is read only after it closes; the dialog's return
            ' value is ignored and drivelet alone decides the next step.
            Dialog1Backup.ShowDialog()
            ' This check runs before the Try, so choosing exit never touches any drive. The flag
            ' is deleted here too, so exiting switches off later backups just as a successful run
            ' does.
            If drivelet = "EXIT" Then

                ' This recomputes the same path FlagFile already holds; File.Delete does not throw
                ' if the file is already gone.
                FlagFile = System.AppDomain.CurrentDomain.BaseDirectory & "\backup.txt"
                System.IO.File.Delete(FlagFile)
                Exit Sub
            End If
            ' All copies sit inside one Try, so the first failing copy skips every later one in
            ' that pass. Files already copied stay on the target drive and are overwritten on the
            ' retry.
            Try

                ' The blocks are grouped by file, not by drive: all six letter checks run for
                ' BaitList.txt, then for each database file in turn. For a choice of "E" the
                ' copies run BaitList.txt, AnglersDiary.mdf, AnglersDiary_log.ldf, Location.mdf,
                ' Location_log.ldf, Species.mdf and Species_log.ldf, each to e:\ under the same
                ' name.
                If drivelet = "A" Then

                    Dim SourceFile As String =
                               System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    ' The destination is always the drive root plus the source file name. No
                    ' folder is created, so the drive itself must exist and accept writes.
                    Dim DestFile As String = "a:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                ' These are separate If blocks rather than ElseIf, so all six comparisons run for
                ' every file. Only one can match, because drivelet holds a single value.
                If drivelet = "C" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    Dim DestFile As String = "c:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    Dim DestFile As String = "d:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                            System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    Dim DestFile As String = "e:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    Dim DestFile As String = "f:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\BaitList.txt"
                    Dim DestFile As String = "h:\BaitList.txt"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                ' Each database is copied as its .mdf followed by its _log.ldf, each as a plain
                ' File.Copy of the whole file.
                If drivelet = "A" Then

                    Dim SourceFile As String =
                        System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "a:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "C" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "c:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "d:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                           System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "e:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "f:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary.mdf"
                    Dim DestFile As String = "h:\AnglersDiary.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "A" Then

                    Dim SourceFile As String =
                        System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    Dim DestFile As String = "a:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "C" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    Dim DestFile As String = "c:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                        System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    Dim DestFile As String = "d:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    Dim DestFile As String = "e:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    Dim DestFile As String = "f:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\AnglersDiary_log.ldf"
                    ' The uppercase H: names the same drive as h:, since Windows drive letters
                    ' ignore case.
                    Dim DestFile As String = "H:\AnglersDiary_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "A" Then

                    Dim SourceFile As String =
                         System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "a:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "C" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "c:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "d:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                           System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "e:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "f:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Location.mdf"
                    Dim DestFile As String = "h:\Location.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "A" Then

                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "a:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "C" Then


                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "c:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                 System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "d:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "e:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "f:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Location_log.ldf"
                    Dim DestFile As String = "H:\Location_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "A" Then

                    Dim SourceFile As String =
                     System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "a:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "C" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "c:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "D" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "d:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "E" Then


                    Dim SourceFile As String =
                   System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "e:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "F" Then


                    Dim SourceFile As String =
                      System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "f:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                If drivelet = "H" Then


                    Dim SourceFile As String =
                  System.AppDomain.CurrentDomain.BaseDirectory & "\Species.mdf"
                    Dim DestFile As String = "h:\Species.mdf"
                    System.IO.File.Copy(SourceFile, DestFile, True)


                End If
                ' This last group is the only one that contains Exit Do, so the loop ends only
                ' after all seven copies for the chosen letter have finished without an exception.
                If drivelet = "A" Then

                    Dim SourceFile As String =
                     System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "a:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    ' This line is reached only after the six earlier copies for this letter
                    ' succeeded in the same pass.
                    Exit Do

                End If
                If drivelet = "C" Then

                    Dim SourceFile As String =
                     System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "c:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    Exit Do
                End If
                If drivelet = "D" Then

                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "d:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    Exit Do
                End If
                If drivelet = "E" Then

                    Dim SourceFile As String =
                     System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "e:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    Exit Do
                End If
                If drivelet = "F" Then

                    Dim SourceFile As String =
                    System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "f:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    Exit Do
                End If
                If drivelet = "H" Then

                    Dim SourceFile As String =
                     System.AppDomain.CurrentDomain.BaseDirectory & "\Species_log.ldf"
                    Dim DestFile As String = "H:\Species_log.ldf"
                    System.IO.File.Copy(SourceFile, DestFile, True)
                    Exit Do

                End If
            Catch ex As System.IO.DirectoryNotFoundException
                ' DirectoryNotFoundException derives from IOException, so this handler must stay
                ' ahead of the IOException one or that handler would take these errors. A missing
                ' source file raises FileNotFoundException, which is also an IOException, so it
                ' reaches the not-ready message below. Exceptions of other types are not caught
                ' and leave the method. After any handled error, Loop shows the dialog again.
                MsgBox("!!CANNOT FIND THIS DRIVE ON YOUR SYSTEM!!, Try again with another drive letter")

            Catch ex As UnauthorizedAccessException
                ' This is raised when the destination refuses the write, for example a protected
                ' drive root or a read-only file of the same name; the user is sent back to pick
                ' another letter.
                MsgBox("!!SYSTEM SECURITY IS PREVENTING YOU WRITING TO THIS DRIVE!!, Try again with another drive letter, preferably an external drive i.e a USB Flash drive. If you are using Windows Vista you may need to turn off 'User Account Control'")

            Catch ex As System.IO.IOException
                ' Raised when the drive is not ready or a file is in use.
                MsgBox("!!THE DRIVE IS NOT READY OR A FILE IS IN USE!!, Try again with another drive letter")

            End Try



        Loop
        ' These two lines are mutually exclusive and differ only in the suffix: a choice of "E"
        ' shows "drive- E:", while "C" shows "drive- C:\".
        If drivelet <> "C" Then MsgBox(("Your Database has been backed up to drive- " & drivelet & ":"))
        If drivelet = "C" Then MsgBox(("Your Database has been backed up to drive- " & drivelet & ":\"))

        ' The flag is deleted only after the loop, so a failed attempt leaves it in place until
        ' the user either succeeds or chooses exit.
        FlagFile = System.AppDomain.CurrentDomain.BaseDirectory & "\backup.txt"
        System.IO.File.Delete(FlagFile)


    End Sub
    

End Module
