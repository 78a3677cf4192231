' Fills a panel of sixteen picture slots from stored settings, and inserts the content each slot
' is set up for when it is clicked. On load, each slot number 01 to 16 is turned into keys such as
' "Pic05File" and "Pic05Name", which are looked up under CurrentCollection and the BlkType section
' to get the slot's picture and caption. A click passes the same two-digit number to
' InsertContentBlock. That method reads the slot's "Clik" key and either runs a picture import or
' inserts a styled block. Both steps read from CurrentCollection, so Load must run before any
' click can give a useful lookup.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word

Public Class ContentVILTControl
    ''' <summary>
    ''' Shared section name used in every settings lookup, so all instances read the same group of
    ''' keys.
    ''' </summary>
    Private Shared BlkType As String = "VILT Blocks"
    ''' <summary>
    ''' Built once in Load from the two add-in values; InsertContentBlock reuses it for each lookup.
    ''' </summary>
    Dim CurrentCollection As String
    ''' <summary>
    ''' Captures whichever document is active when the control loads.
    ''' </summary>
    Dim doc As Word.Document
    Dim i As Integer
    ''' <summary>
    ''' Set by each call to InsertContentBlock and overwritten by the next; it holds the slot's
    ''' click action key.
    ''' </summary>
    Dim PicClik As String
    Dim PicFile As String
    Dim PicName As String
    ''' <summary>
    ''' Style name read only when the click action is not one of the recognised picture commands.
    ''' </summary>
    Dim PicStyle As String

    Private Sub ContentVILTControl_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The document is taken once at load time, so switching documents later does not change
        ' this field.
        doc = Common.wApp.ActiveDocument
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
        For i = 1 To 16
            ' Format pads the number to two digits, so for i = 3 the keys become "Pic03File" and
            ' "Pic03Name". The click handlers pass this same "03" form.
            Dim val As String = Format(i, "00")
            PicFile = Common.wApp.System(CurrentCollection, BlkType, "Pic" & val & "File")
            PicName = Common.wApp.System(CurrentCollection, BlkType, "Pic" & val & "Name")

            ' A stored value of "Nothing" marks an empty slot; that slot's picture box and caption
            ' keep their designer state.
            If PicFile <> "Nothing" Then
                ' The Select maps the loop counter to the matching pair of controls. Adding a slot
                ' means adding a case here, a control pair and a click handler.
                Select Case i
                    Case 1
                        ' The ".tif" test is case-sensitive, so a name ending ".TIF" falls through
                        ' to the resource lookup instead of the file path.
                        If PicFile.EndsWith(".tif") Then
                            ' ImageLocation loads the file from the "CB" folder under the
                            ' user-interface path.
                            Pic01File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            ' Any other value is treated as an embedded resource name. GetObject
                            ' returns Nothing when no resource has that name, which leaves the box
                            ' without an image.
                            Pic01File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic01Name.Text = PicName
                    Case 2
                        If PicFile.EndsWith(".tif") Then
                            Pic02File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic02File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic02Name.Text = PicName
                    Case 3
                        If PicFile.EndsWith(".tif") Then
                            Pic03File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic03File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic03Name.Text = PicName
                    Case 4
                        If PicFile.EndsWith(".tif") Then
                            Pic04File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic04File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic04Name.Text = PicName
                    Case 5
                        If PicFile.EndsWith(".tif") Then
                            Pic05File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic05File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic05Name.Text = PicName
                    Case 6
                        If PicFile.EndsWith(".tif") Then
                            Pic06File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic06File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic06Name.Text = PicName
                    Case 7
                        If PicFile.EndsWith(".tif") Then
                            Pic07File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic07File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic07Name.Text = PicName
                    Case 8
                        If PicFile.EndsWith(".tif") Then
                            Pic08File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic08File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic08Name.Text = PicName
                    Case 9
                        If PicFile.EndsWith(".tif") Then
                            Pic09File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic09File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic09Name.Text = PicName
                    Case 10
                        If PicFile.EndsWith(".tif") Then
                            Pic10File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic10File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic10Name.Text = PicName
                    Case 11
                        If PicFile.EndsWith(".tif") Then
                            Pic11File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic11File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic11Name.Text = PicName
                    Case 12
                        If PicFile.EndsWith(".tif") Then
                            Pic12File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic12File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic12Name.Text = PicName
                    Case 13
                        If PicFile.EndsWith(".tif") Then
                            Pic13File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic13File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic13Name.Text = PicName
                    Case 14
                        If PicFile.EndsWith(".tif") Then
                            Pic14File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic14File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic14Name.Text = PicName
                    Case 15
                        If PicFile.EndsWith(".tif") Then
                            Pic15File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic15File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic15Name.Text = PicName
                    Case 16
                        If PicFile.EndsWith(".tif") Then
                            Pic16File.ImageLocation = ThisAddIn.LGPUserInterface & "CB\" & PicFile
                        Else
                            Pic16File.Image = My.Resources.ResourceManager.GetObject(PicFile)
                        End If
                        Pic16Name.Text = PicName
                End Select
            End If
        Next
    End Sub

    ''' <summary>
    ''' val is a two-digit slot number such as "07", used to build the keys "Pic07Clik" and
    ''' "Pic07Style". The handlers ignore the Boolean result.
    ''' </summary>
    Private Function InsertContentBlock(val As String) As Boolean
        ' An error in the lookup or the insert is shown to the user, and the function then
        ' returns False.
        On Error GoTo InsertFailed
        ' The action key is read fresh on every click, so a changed setting takes effect without
        ' reloading the panel.
        PicClik = Common.wApp.System(CurrentCollection, BlkType, "Pic" & val & "Clik")
        Select Case PicClik
            ' An empty value or "Nothing" does nothing, yet still counts as success.
            Case "Nothing", ""
            Case "ClkPicBlock"
                ImportSlides.InsertPics()
            Case "ClkPicWide"
                ImportSlides.InsertPicsInContainer()
            ' Any other action value means a block insert driven by the slot's separate "Style"
            ' key.
            Case Else
                PicStyle = Common.wApp.System(CurrentCollection, BlkType, "Pic" & val & "Style")
                ' A style of "Nothing" skips the insert, and the function still returns True.
                If PicStyle <> "Nothing" Then
                    Blocks.InsertBlock(PicStyle, 1)
                End If
        End Select
        ' Turns the handler off before the normal return, so execution cannot fall into the error
        ' label.
        On Error GoTo 0
        Return True
InsertFailed:
        ' Only errors raised after the handler was set reach here, and the user sees the error
        ' text in a message box.
        MsgBox(Err.Description)
        Return False
    End Function

    ''' <summary>
    ''' Each handler passes its own slot number, matching the keys that Load used for that picture
    ''' box.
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

    ''' <summary>
    ''' Closing is handed to the add-in, which removes the task pane that holds this control.
    ''' </summary>
    Private Sub Close_Ribbon_Click(sender As Object, e As EventArgs) Handles Close_Ribbon.Click
        Globals.ThisAddIn.RemoveContentVILTTaskPane()
    End Sub
End Class
