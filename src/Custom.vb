' Two user commands for the add-in, each ending in a message box. ChangeFileLocations checks the
' license and shows the directory-locations dialog. If the shared chgsMade flag comes back True,
' it offers to close the document and quit Word. UseLocalHelpVideos switches between online and
' local help videos, unpacking MP4 files from a zip in the user's Downloads folder into the
' support directory. It keeps the LocalHelp preference in the preference file in step with
' ThisAddIn.uPrefLocalHelp.
Option Explicit On

Imports DrateVel.Common
Imports System.IO
Imports System.IO.Compression

Module Custom

    ''' <summary>
    ''' Cleared before the locations dialog opens and read after it closes, so only a change made
    ''' while the dialog is open brings up the restart prompt.
    ''' </summary>
    Public chgsMade As Boolean

    ' License issue errors
    Private RUmessage As String = My.Resources.mod_Custom_RUmessage
    ''' <summary>
    ''' The trailing space separates this text from the user name added after it in the message box
    ''' caption.
    ''' </summary>
    Private ATmessage As String = My.Resources.mod_Custom_ATmessage & " "
    Public Sub ChangeFileLocations()
        ' A failing step is skipped and the next line runs, so a failure here is never reported to
        ' the user.
        On Error Resume Next
        If Not ThisAddIn.ProductIsLicensed Then
            MsgBox(RUmessage, vbExclamation, ATmessage & wApp.UserName)
        Else
            chgsMade = False
            Dim frmLoc As New frmDirectoryLocations
            frmLoc.ShowDialog()
            frmLoc = Nothing
            If chgsMade Then
                chgsMade = False
                If MsgBox(My.Resources.ribbon_DefaultUpdateEffective & vbCr &
                          vbCr & My.Resources.ribbon_DefaultUpdateCloseReady,
                          vbYesNo + vbInformation, ThisAddIn.LGPVersion) = vbYes Then
                    ' Yes closes only the active document, and Word quits only when that leaves no
                    ' document open.
                    wApp.ActiveDocument.Close()
                    If wApp.Documents.Count = 0 Then
                        wApp.Application.Quit()
                    End If
                End If
            End If
        End If
    End Sub
    Public Sub UseLocalHelpVideos()

        Dim downloadPath As String = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Downloads\"
        Dim LGP_SupportDir As String = ThisAddIn.LGPSupport
        Dim gPrefFile As String = ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile

        On Error GoTo Err_Handler

        'See if currently set to use local help files
        If ThisAddIn.uPrefLocalHelp Then
            If MsgBox("You are currently set to use local video help files." & vbCr & vbCr &
                      "Do you want to disable the feature and return to using online help?",
                      vbYesNo, ThisAddIn.LGPVersion) = vbYes Then
                wApp.System(gPrefFile, "Pref", "LocalHelp") = "False"
                ThisAddIn.uPrefLocalHelp = False
                MsgBox("You are now set to use online help videos.", vbInformation, ThisAddIn.LGPVersion)
            End If
            Exit Sub
        End If

        'See if the MP4 file exists. Implies that the setup has already been done.
        Dim testFile As String = ThisAddIn.LGPSupport & "Add Pictues.mp4"
        ' The presence of this one video is taken as proof that setup has already run.
        If System.IO.File.Exists(testFile) Then
            Dim answer As MsgBoxResult = MsgBox("Local video help files already exist on your system. Do want to use these?" & vbCr & vbCr &
                      "The files may not be current. Respond ""No"" if you would rather use ones that you have recently downloaded.",
                      vbYesNoCancel, ThisAddIn.LGPVersion)
            ' Cancel changes nothing, Yes reuses the files already there without needing the zip,
            ' and No falls through to reinstall from a fresh download.
            If answer = vbCancel Then
                Exit Sub
            ElseIf answer = vbYes Then
                wApp.System(gPrefFile, "Pref", "LocalHelp") = "True"
                ThisAddIn.uPrefLocalHelp = True
                MsgBox("Local video help files are now setup and ready to use.")
                Exit Sub
            End If
        End If

        'Not installed yet. See if they want to.
        If MsgBox("Do you want to use locally installed help videos?" & vbCr & vbCr &
                  "If you do, this will take a few minutes while we unzip the downloaded MP4 files and transfer them to your directory. " &
                  "Your screen will go blank and Word may put up a ""not responding"" message." & vbCr & vbCr &
                  "Wait for our completion message.",
                  vbYesNo, ThisAddIn.LGPVersion) <> vbYes Then
            ' Declining also records online help, so the preference is written as False even if it
            ' was never set.
            wApp.System(gPrefFile, "Pref", "LocalHelp") = "False"
            ThisAddIn.uPrefLocalHelp = False
            Exit Sub
        End If

        'If there's no zip file, tell them to download it.
        If Not System.IO.File.Exists(downloadPath & "Support_LGPro.zip") Then
            MsgBox("A current ""Support_LGPro.zip"" is not in your Downloads folder." & vbCr & vbCr &
                      "Execute the download again and make sure you SAVE the file.",
                      vbExclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        'Read entries from the Zip file and copy/overwrite the MP4 files
        Using archive As ZipArchive = ZipFile.OpenRead(downloadPath & "Support_LGPro.zip")
            For Each entry As ZipArchiveEntry In archive.Entries
                ' Only MP4 entries are taken, and entry.Name drops any folder path, so every video
                ' lands directly in the support directory and a later entry with the same name
                ' replaces an earlier one.
                If entry.FullName.EndsWith(".mp4", StringComparison.OrdinalIgnoreCase) Then
                    ' ExtractToFile without an overwrite flag throws when the target exists, so
                    ' the old copy is deleted first.
                    If System.IO.File.Exists(LGP_SupportDir & entry.Name) Then
                        System.IO.File.Delete(LGP_SupportDir & entry.Name)
                    End If
                    If Not entry.FullName.Contains("MACOSX") Then   'some funky thing
                        entry.ExtractToFile(Path.Combine(LGP_SupportDir, entry.Name))
                    End If
                End If
            Next
        End Using

        'Delete the ZIP file
        File.Delete(downloadPath & "Support_LGPro.zip")
        ' The preference is written only once the videos are in place.
        wApp.System(gPrefFile, "Pref", "LocalHelp") = "True"
        ThisAddIn.uPrefLocalHelp = True

        MsgBox("Local video help files are now setup and ready to use.")

' The success path also reaches this label, but Err.Number is 0 then, so the error box appears
' only after a jump from a failure.
Err_Handler:
        If Err.Number <> 0 Then MsgBox("Error setting up local video help files." & vbCr & Err.Description, vbExclamation, ThisAddIn.LGPVersion)

    End Sub

End Module
