' Fills a panel of up to 27 picture slots from stored settings and turns a click on a slot into an
' insert into the Word document. On load, each slot number from 01 to 27 is looked up under the
' collection path and the block type to get an image and a caption. A slot whose file setting is
' the text "Nothing" keeps whatever the designer gave it. A click hands the slot's two-digit
' number to InsertContentBlock, which looks up that slot's click action and then inserts pictures
' or a styled block. The two-digit key text must be built the same way in the load loop and in the
' click handlers, or a slot reads another slot's settings.
Imports Microsoft.Office.Interop

Public Class ContentBlockControl
    ''' <summary>
    ''' Second key of every settings lookup in this class. It is Shared, so all instances of the
    ''' control read under the same block type.
    ''' </summary>
    Private Shared BlkType As String = "ILT Blocks"

    ''' <summary>
    ''' Set once in Load from the active document and not reassigned here, so it keeps pointing at
    ''' the document that was active when the control loaded.
    ''' </summary>
    Dim doc As Word.Document
    ''' <summary>
    ''' Settings path made of the user-interface folder followed by the content-block name. It is
    ''' Nothing until Load runs, so InsertContentBlock depends on Load having run first to look up
    ''' the right collection.
    ''' </summary>
    Private CurrentCollection As String
    ''' <summary>
    ''' Loop counter of Load kept as a field rather than a local; after the loop finishes it holds
    ''' 28.
    ''' </summary>
    Private i As Integer
    ''' <summary>
    ''' These fields hold the last values read from settings: PicFile and PicName are written by
    ''' Load, and PicClik and PicStyle by InsertContentBlock. Each lookup overwrites them, so they
    ''' only ever describe the most recent slot.
    ''' </summary>
    Private PicClik As String
    Private PicFile As String
    Private PicName As String
    Private PicStyle As String
    ''' <summary>
    ''' Runs when the control loads. For each slot it reads a file key and a name key, then either
    ''' loads the image from disk or from the project resources, and sets the caption label. Only
    ''' slots with a file setting are touched.
    ''' </summary>
    Private Sub ContentBlockControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        doc = wApp.ActiveDocument

        ' Every lookup in the loop below and in InsertContentBlock uses this path as its first
        ' key.
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks

        'import images
        For i = 1 To 27
            ' Format with "00" pads to two digits. For example, i = 5 gives "05", so the keys
            ' become Pic05File and Pic05Name, the same text the click handler for slot 5 passes.
            Dim Pic As String = Format(i, "00")
            ' The caption is read for every slot, even one that turns out to be unused.
            PicFile = wApp.System(CurrentCollection, BlkType, "Pic" & Pic & "File")
            PicName = wApp.System(CurrentCollection, BlkType, "Pic" & Pic & "Name")

            ' The literal text "Nothing", not a null, marks an unused slot. Such a slot is left
            ' exactly as the designer set it, caption included.
            If PicFile <> "Nothing" Then
                ' Each case repeats the same steps for one slot. Adding a slot needs a new case
                ' here, a matching click handler below and a higher loop bound.
                Select Case i
                    Case 1
                        ' EndsWith with no comparison argument is case-sensitive, so a name ending
                        ' in ".TIF" goes to the resource branch. A ".tif" name is loaded by path
                        ' from the CB folder under the user-interface path through ImageLocation;
                        ' any other name is treated as a resource name.
                        If PicFile.EndsWith(".tif") = True Then
                            Pic01File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            ' GetObject returns Nothing for a name that is not in the resources,
                            ' which leaves the box with no image. The Object result is assigned to
                            ' Image without an explicit cast.
                            Pic01File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        ' The caption is set whether or not the image could be found.
                        Pic01Name.Text = PicName
                    Case 2
                        If PicFile.EndsWith(".tif") = True Then
                            Pic02File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic02File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic02Name.Text = PicName
                    Case 3
                        If PicFile.EndsWith(".tif") = True Then
                            Pic03File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic03File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic03Name.Text = PicName
                    Case 4
                        If PicFile.EndsWith(".tif") = True Then
                            Pic04File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic04File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic04Name.Text = PicName
                    Case 5
                        If PicFile.EndsWith(".tif") = True Then
                            Pic05File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic05File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic05Name.Text = PicName
                    Case 6
                        If PicFile.EndsWith(".tif") = True Then
                            Pic06File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic06File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic06Name.Text = PicName
                    Case 7
                        If PicFile.EndsWith(".tif") = True Then
                            Pic07File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic07File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic07Name.Text = PicName
                    Case 8
                        If PicFile.EndsWith(".tif") = True Then
                            Pic08File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic08File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic08Name.Text = PicName
                    Case 9
                        If PicFile.EndsWith(".tif") = True Then
                            Pic09File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic09File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic09Name.Text = PicName
                    Case 10
                        If PicFile.EndsWith(".tif") = True Then
                            Pic10File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic10File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic10Name.Text = PicName
                    Case 11
                        If PicFile.EndsWith(".tif") = True Then
                            Pic11File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic11File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic11Name.Text = PicName
                    Case 12
                        If PicFile.EndsWith(".tif") = True Then
                            Pic12File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic12File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic12Name.Text = PicName
                    Case 13
                        If PicFile.EndsWith(".tif") = True Then
                            Pic13File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic13File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic13Name.Text = PicName
                    Case 14
                        If PicFile.EndsWith(".tif") = True Then
                            Pic14File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic14File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic14Name.Text = PicName
                    Case 15
                        If PicFile.EndsWith(".tif") = True Then
                            Pic15File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic15File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic15Name.Text = PicName
                    Case 16
                        If PicFile.EndsWith(".tif") = True Then
                            Pic16File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic16File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic16Name.Text = PicName
                    Case 17
                        If PicFile.EndsWith(".tif") = True Then
                            Pic17File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic17File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic17Name.Text = PicName
                    Case 18
                        If PicFile.EndsWith(".tif") = True Then
                            Pic18File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic18File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic18Name.Text = PicName
                    Case 19
                        If PicFile.EndsWith(".tif") = True Then
                            Pic19File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic19File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic19Name.Text = PicName
                    Case 20
                        If PicFile.EndsWith(".tif") = True Then
                            Pic20File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic20File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic20Name.Text = PicName
                    Case 21
                        If PicFile.EndsWith(".tif") = True Then
                            Pic21File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic21File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic21Name.Text = PicName
                    Case 22
                        If PicFile.EndsWith(".tif") = True Then
                            Pic22File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic22File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic22Name.Text = PicName
                    Case 23
                        If PicFile.EndsWith(".tif") = True Then
                            Pic23File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic23File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic23Name.Text = PicName
                    Case 24
                        If PicFile.EndsWith(".tif") = True Then
                            Pic24File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic24File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic24Name.Text = PicName
                    Case 25
                        If PicFile.EndsWith(".tif") = True Then
                            Pic25File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic25File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic25Name.Text = PicName
                    Case 26
                        If PicFile.EndsWith(".tif") = True Then
                            Pic26File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic26File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic26Name.Text = PicName
                    Case 27
                        If PicFile.EndsWith(".tif") = True Then
                            Pic27File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic27File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        ' Last slot; it matches the loop bound of 27, and an index past it would
                        ' fall through the Select with no effect.
                        Pic27Name.Text = PicName
                End Select
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Dispatches a click on slot val, a two-digit string such as "05". Returns False when an
    ''' error stopped the insert.
    ''' </summary>
    Private Function InsertContentBlock(val As String) As Boolean
        ' An error in the lookup or the insert is shown to the user, and the function then
        ' returns False.
        On Error GoTo InsertFailed

        ' For slot "05" the key is Pic05Clik. Its value names the action to take for that slot.
        PicClik = wApp.System(CurrentCollection, BlkType, "Pic" & val & "Clik")

        ' The info icon action is renamed to the trainer note action before dispatch. Both values
        ' fall to the Case Else branch below, so the slot's Style key decides what is inserted
        ' either way.
        Select Case PicClik
            Case "zLGPIconInfo" : PicClik = "zLGPIconTrainerNote"
        End Select

        'Select Action
        If PicClik <> "Nothing" And PicClik <> "" Then
            ' A click setting of "Nothing" or an empty string does nothing at all, and the
            ' function still returns True.
            Select Case PicClik
                ' ClkPicture and ClkPicWide call the picture inserts without the slot number. Any
                ' slot with one of these actions therefore behaves the same as any other slot with
                ' that action.
                Case "ClkPicture" : InsertPics()
                Case "ClkPicWide" : InsertPicsInContainer()
                Case Else
                    ' Every other action reads the slot's Style key, for example Pic05Style.
                    ' InsertBlock gets that style and the constant 1. A Style value of "Nothing"
                    ' makes the click a no-op that still returns True.
                    PicStyle = wApp.System(CurrentCollection, BlkType, "Pic" & val & "Style")
                    If PicStyle <> "Nothing" Then
                        InsertBlock(PicStyle, 1)
                    End If
            End Select
        End If

        ' Clearing the handler before Return means the label below is reached only by a jump. An
        ' error raised inside InsertPics, InsertPicsInContainer or InsertBlock that reaches this
        ' function also jumps there.
        On Error GoTo 0
        Return True
InsertFailed:
        ' The message box is the only report of the failure. The click handlers below ignore the
        ' Boolean result.
        MsgBox(Err.Description)
        Return False
    End Function

    ''' <summary>
    ''' Each handler passes its slot number as two digits. The text must match the padding used in
    ''' Load, or the click reads another slot's keys.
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

    Private Sub Pic16File_Click(sender As Object, e As EventArgs) Handles Pic16File.Click
        InsertContentBlock("16")
    End Sub

    Private Sub Pic17File_Click(sender As Object, e As EventArgs) Handles Pic17File.Click
        InsertContentBlock("17")
    End Sub

    Private Sub Pic18File_Click(sender As Object, e As EventArgs) Handles Pic18File.Click
        InsertContentBlock("18")
    End Sub

    Private Sub Pic19File_Click(sender As Object, e As EventArgs) Handles Pic19File.Click
        InsertContentBlock("19")
    End Sub

    Private Sub Pic20File_Click(sender As Object, e As EventArgs) Handles Pic20File.Click
        InsertContentBlock("20")
    End Sub
    ''' <summary>
    ''' Slots 21 to 27 follow the same pattern as the handlers above, each with its own fixed
    ''' number.
    ''' </summary>
    Private Sub Pic21File_Click(sender As Object, e As EventArgs) Handles Pic21File.Click
        InsertContentBlock("21")
    End Sub

    Private Sub Pic22File_Click(sender As Object, e As EventArgs) Handles Pic22File.Click
        InsertContentBlock("22")
    End Sub

    Private Sub Pic23File_Click(sender As Object, e As EventArgs) Handles Pic23File.Click
        InsertContentBlock("23")
    End Sub

    Private Sub Pic24File_Click(sender As Object, e As EventArgs) Handles Pic24File.Click
        InsertContentBlock("24")
    End Sub

    Private Sub Pic25File_Click(sender As Object, e As EventArgs) Handles Pic25File.Click
        InsertContentBlock("25")
    End Sub

    Private Sub Pic26File_Click(sender As Object, e As EventArgs) Handles Pic26File.Click
        InsertContentBlock("26")
    End Sub

    ''' <summary>
    ''' Slot 27 is the last one; Load has no case beyond it.
    ''' </summary>
    Private Sub Pic27File_Click(sender As Object, e As EventArgs) Handles Pic27File.Click
        InsertContentBlock("27")
    End Sub
    ''' <summary>
    ''' Closing asks the add-in to remove the content-block task pane. Nothing in this control is
    ''' reset first.
    ''' </summary>
    Private Sub Close_Ribbon_Click(sender As Object, e As EventArgs) Handles Close_Ribbon.Click
        Globals.ThisAddIn.RemoveContentBlockTaskPane()
    End Sub

End Class
