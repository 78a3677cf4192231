' Fills a grid of fifteen picture slots from entries in a Word private profile (ini-style) file,
' and inserts content into the document when a picture is clicked. On load, each slot reads a
' "PicNNFile" key for its image and a "PicNNName" key for its caption from the "Custom Blocks"
' section of the file named by CurrentCollection. Clicking picture NN calls InsertContentBlock
' with the same two-digit number, which reads "PicNNClik" and either runs an ImportSlides picture
' routine or inserts a block whose style comes from "PicNNStyle". Load must run before any click,
' because it sets the profile path that every later read uses.
Imports Microsoft.Office.Interop

Public Class CustomControl
    ''' <summary>
    ''' Full path of the profile file, built in Load; until then it is Nothing and the click
    ''' handlers' profile reads have no file to look in.
    ''' </summary>
    Private CurrentCollection As String
    ''' <summary>
    ''' Section name passed to every profile read, so all slot keys must sit under this one section.
    ''' </summary>
    Private Shared BlkType As String = "Custom Blocks"
    Private doc As Word.Document
    Private i As Integer
    ''' <summary>
    ''' Scratch fields that are overwritten on each profile read; their values only matter within
    ''' the method that reads them.
    ''' </summary>
    Private PicClik As String
    Private PicFile As String ' Icon Name 
    Private PicName As String
    Private PicStyle As String

    ''' <summary>
    ''' Runs once when the control loads, so profile edits made later only show after the control is
    ''' loaded again.
    ''' </summary>
    Private Sub ContentVILTControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        doc = Common.wApp.ActiveDocument
        ' Joins the two add-in values directly, so the first must end in a path separator for the
        ' file name to form correctly.
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks

        ' Slot numbers 1 to 15 map one-to-one onto the designer controls Pic01File/Pic01Name
        ' through Pic15File/Pic15Name; adding a slot needs a new Case below and a new click
        ' handler.
        For i = 1 To 15
            Dim j As String
            ' Pads to two digits so the key matches the click handlers, e.g. i = 7 gives "07" and
            ' the key "Pic07File", the same text Pic07File_Click passes to InsertContentBlock.
            j = Format(i, "00")

            PicFile = Common.wApp.System.PrivateProfileString(CurrentCollection, BlkType, "Pic" & j & "File")
            PicName = Common.wApp.System.PrivateProfileString(CurrentCollection, BlkType, "Pic" & j & "Name")

            ' Only the literal text "Nothing" leaves a slot as designed; any other value,
            ' including a blank one, goes on to set the image and caption.
            If PicFile <> "Nothing" Then
                Select Case i
                    Case 1
                        ' EndsWith here is case-sensitive, so "Logo.tif" loads from disk at
                        ' LGPUserInterface & "CB\Logo.tif", while "Logo.TIF" falls to the resource
                        ' branch. A name that matches no resource makes GetObject return Nothing,
                        ' which clears the picture.
                        If PicFile.EndsWith(".tif") Then
                            Pic01File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic01File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic01Name.Text() = PicName
                    Case 2
                        If PicFile.EndsWith(".tif") Then
                            Pic02File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic02File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic02Name.Text() = PicName
                    Case 3
                        If PicFile.EndsWith(".tif") Then
                            Pic03File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic03File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic03Name.Text() = PicName
                    Case 4
                        If PicFile.EndsWith(".tif") Then
                            Pic04File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic04File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic04Name.Text() = PicName
                    Case 5
                        If PicFile.EndsWith(".tif") Then
                            Pic05File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic05File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic05Name.Text() = PicName
                    Case 6
                        If PicFile.EndsWith(".tif") Then
                            Pic06File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic06File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic06Name.Text() = PicName
                    Case 7
                        If PicFile.EndsWith(".tif") Then
                            Pic07File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic07File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic07Name.Text() = PicName
                    Case 8
                        If PicFile.EndsWith(".tif") Then
                            Pic08File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic08File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic08Name.Text() = PicName
                    Case 9
                        If PicFile.EndsWith(".tif") Then
                            Pic09File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic09File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic09Name.Text() = PicName
                    Case 10
                        If PicFile.EndsWith(".tif") Then
                            Pic10File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic10File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic10Name.Text() = PicName
                    Case 11
                        If PicFile.EndsWith(".tif") Then
                            Pic11File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic11File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic11Name.Text() = PicName
                    Case 12
                        If PicFile.EndsWith(".tif") Then
                            Pic12File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic12File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic12Name.Text() = PicName
                    Case 13
                        If PicFile.EndsWith(".tif") Then
                            Pic13File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic13File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic13Name.Text() = PicName
                    Case 14
                        If PicFile.EndsWith(".tif") Then
                            Pic14File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic14File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic14Name.Text() = PicName
                    Case 15
                        If PicFile.EndsWith(".tif") Then
                            Pic15File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic15File.Image() = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic15Name.Text() = PicName
                End Select
            End If
        Next
    End Sub

    Private Function ControlRibbonFill(ByVal val As String) As Boolean


        Return True
    End Function

    ''' <summary>
    ''' Takes the two-digit slot text and returns True once an action has been run or skipped, or
    ''' False when the slot has no click action or an error occurs. The click handlers ignore the
    ''' result.
    ''' </summary>
    Private Function InsertContentBlock(ByVal val As String) As Boolean
        ' Errors from the ini read or the insert are reported to the user and False is returned.
        On Error GoTo InsertFailed
        ' The Clik key picks the action. It is read at click time, so a change to the profile
        ' takes effect without reloading the control.
        PicClik = Common.wApp.System.PrivateProfileString(CurrentCollection, BlkType, "Pic" & val & "Clik")
        ' Either the literal "Nothing" or an empty value means the slot has no action, and nothing
        ' is inserted.
        If (PicClik = "Nothing" Or PicClik = "") Then
            Return False
        End If
        ' Only these two exact names run the picture routines; any other value is taken to mean a
        ' styled block and is resolved through the Style key.
        Select Case PicClik
            Case "ClkPicBlock"
                ImportSlides.InsertPics()
            Case "ClkPicWide"
                ImportSlides.InsertPicsInContainer()
            Case Else
                PicStyle = Common.wApp.System.PrivateProfileString(CurrentCollection, BlkType, "Pic" & val & "Style")
                ' A Style value of "Nothing" skips the insert, but the function still returns True
                ' because no error was raised.
                If (PicStyle <> "Nothing") Then
                    Blocks.InsertBlock(PicStyle, 1)
                End If
        End Select 'PicClik
        ' Turns off the error handler before the normal return, so the InsertFailed label below is
        ' reached only by jumping there on an error.
        On Error GoTo 0
        Return True
InsertFailed:
        ' Shows the error text from the profile read or the insert, then reports failure to the
        ' caller.
        MsgBox(Err.Description, MsgBoxStyle.Exclamation)
        Return False

    End Function

    ''' <summary>
    ''' Each handler passes its slot number as fixed two-digit text, which must match the Format(i,
    ''' "00") keys read in Load, or the click would read another slot's settings.
    ''' </summary>
    Private Sub Pic01File_Click(sender As Object, e As EventArgs) Handles Pic01File.Click
        InsertContentBlock("01")
    End Sub

    Private Sub Pic02File_Click(sender As Object, e As EventArgs) Handles Pic02File.Click
        InsertContentBlock("02")
    End Sub

    Private Sub Pic03File_Click(sender As Object, e As EventArgs) Handles Pic03File.Click
        InsertContentBlock("03")
    End Sub

    Private Sub Pic04File_Click(sender As Object, e As EventArgs) Handles Pic04File.Click
        InsertContentBlock("04")
    End Sub

    Private Sub Pic05File_Click(sender As Object, e As EventArgs) Handles Pic05File.Click
        InsertContentBlock("05")
    End Sub

    Private Sub Pic06File_Click(sender As Object, e As EventArgs) Handles Pic06File.Click
        InsertContentBlock("06")
    End Sub

    Private Sub Pic07File_Click(sender As Object, e As EventArgs) Handles Pic07File.Click
        InsertContentBlock("07")
    End Sub

    Private Sub Pic08File_Click(sender As Object, e As EventArgs) Handles Pic08File.Click
        InsertContentBlock("08")
    End Sub

    Private Sub Pic09File_Click(sender As Object, e As EventArgs) Handles Pic09File.Click
        InsertContentBlock("09")
    End Sub

    Private Sub Pic10File_Click(sender As Object, e As EventArgs) Handles Pic10File.Click
        InsertContentBlock("10")
    End Sub

    Private Sub Pic11File_Click(sender As Object, e As EventArgs) Handles Pic11File.Click
        InsertContentBlock("11")
    End Sub

    Private Sub Pic12File_Click(sender As Object, e As EventArgs) Handles Pic12File.Click
        InsertContentBlock("12")
    End Sub

    Private Sub Pic13File_Click(sender As Object, e As EventArgs) Handles Pic13File.Click
        InsertContentBlock("13")
    End Sub

    Private Sub Pic14File_Click(sender As Object, e As EventArgs) Handles Pic14File.Click
        InsertContentBlock("14")
    End Sub

    Private Sub Pic15File_Click(sender As Object, e As EventArgs) Handles Pic15File.Click
        InsertContentBlock("15")
    End Sub

    Private Sub Close_Ribbon_Click(sender As Object, e As EventArgs) Handles Close_Ribbon.Click
        ' Close the Ribbon form.
        Globals.ThisAddIn.RemoveCustomTaskPane()
    End Sub
End Class
