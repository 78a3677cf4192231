Imports System.IO
Imports Microsoft.Office.Core
''' <summary>
''' Editing form for the personal icon list. NameArray rows, ImageList1 images and ListView1 items
''' are matched by position, so every add, remove and move has to change all three together.
''' </summary>
Public Class frmMyIconsReorder
    Dim MyIconsCollection As String = ThisAddIn.LGPUserInterface + ThisAddIn.LGPMYIcons
    Dim fName As String ' File Name to be added
    Dim x As Integer '        Loop counter
    Dim tot As Integer
    Dim Str As String
    Dim i As Integer
    Dim ChgsMade As Boolean
    Dim img As Image
    Dim CurrentImage As Image
    Dim index As Integer
    Dim isMoving As Boolean
    Dim isAdding As Boolean
    Dim firstTime As Boolean
    Dim SelectChg As Boolean
    Dim clearSelection As Boolean
    ''' <summary>
    ''' Rows 0 to 199, so at most 200 entries. Columns: 0 three-digit number, 1 short name, 2 file
    ''' name, 3 script text.
    ''' </summary>
    Dim NameArray(199, 3) As String
    ''' <summary>
    ''' Indexed by ImageList1 position, not by stored number, so it holds text only for entries
    ''' whose image loaded.
    ''' </summary>
    Dim ElementText(199) As String
    Dim ElementList As ListView.SelectedIndexCollection

    Private Sub frmMyIconsReorder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        MsgText.Text = My.Resources.cMsg_ForHelp

        '   Names are not always sequential. Names maybe deleted leaving gaps.

        tot = wApp.System(MyIconsCollection, "Master Controls", "Number") ' Maximum used
        ' tot comes from the stored Number value and must not exceed 200, the row count of
        ' NameArray.
        For x = 0 To tot - 1
            ' Stored keys are 1-based while rows are 0-based. Row 0 reads Name001, File001 and
            ' Text001.
            Str = Format(x + 1, "000")
            NameArray(x, 0) = Str
            NameArray(x, 1) = wApp.System(MyIconsCollection, "Icon Names", "Name" + Str)
            NameArray(x, 2) = wApp.System(MyIconsCollection, "Icon Files", "File" + Str)
            NameArray(x, 3) = wApp.System(MyIconsCollection, "Icon Script", "Text" + Str)
        Next
        i = 0
        For x As Integer = 1 To tot ' Max Index
            Str = Format(x, "000")
            '   Load file name
            fName = wApp.System(MyIconsCollection, "Icon Files", "File" + Str)
            ' Names ending in .png or .tif are read from the user icon folder. Any other name is
            ' looked up as an embedded resource. EndsWith here is case-sensitive.
            If (fName.EndsWith(".png") = True) Or (fName.EndsWith(".tif") = True) Then ' Pick source based on file type
                img = If(File.Exists(ThisAddIn.LGPUserMYIcons + fName), LoadPicture(ThisAddIn.LGPUserMYIcons + fName), Nothing)
            Else
                img = DirectCast(My.Resources.ResourceManager.GetObject(fName), Image)
            End If
            ' An entry whose image can't be found keeps its row with a blank image, so list
            ' positions stay those of NameArray.
            If img Is Nothing Then img = New Bitmap(ImageList1.ImageSize.Width, ImageList1.ImageSize.Height)
            ImageList1.Images.Add(img) ' * ********Store string and variable contains image ********
            ' The key is the file name. The selection handler reads it back to fill the file
            ' name boxes.
            ImageList1.Images.SetKeyName(i, fName) ' * *************Set key with image
            ElementText(i) = wApp.System(MyIconsCollection, "Icon Script", "Text" + Str) ' *****Store string and variable contains text
            i += 1
        Next
        For x As Integer = 0 To ImageList1.Images.Count - 1
            ListView1.Items.Add(ElementText(x), x) ' * *************Add text script then image to the listview
        Next
        ' Needs at least one loaded entry, or Items(0) has nothing to select.
        ListView1.Items(0).Selected = True ' First item is selected
        firstTime = (ImageList1.Images.Count = 0) ' Use only once, for a list that starts empty
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' Any error in this handler is ignored and execution goes on with the next statement.
        On Error Resume Next
        MsgText.Text = My.Resources.cMsg_ForHelp
        '   List View event just like combo box selected item
        ElementList = Nothing ' *** Load objects selected
        ElementList = ListView1.SelectedIndices ' *** Number of indexes
        If ElementList.Count = 0 Then
            Exit Sub
        End If
        ' Moves change the selection. Leaving here keeps the edit boxes from reloading halfway
        ' through a swap.
        If isMoving = True Then
            Exit Sub
        End If
        ' MultiSelect is off, so index 0 is the only selection.
        IconImage.Image = ImageList1.Images(ElementList(0))
        ' Only keys ending in .png go to CustomFileName. Every other key, including .tif, goes to
        ' LGProFileName.
        If ImageList1.Images.Keys(ElementList.Item(0)).EndsWith(".png") Then ' *** Custom icon with path
            LGProFileName.Text = ""
            CustomFileName.Text = ImageList1.Images.Keys(ElementList(0))
        Else
            LGProFileName.Text = ImageList1.Images.Keys(ElementList.Item(0)) ' *** Leader icon
            CustomFileName.Text = ""
        End If
        ICueText.Text = ListView1.Items(ElementList.Item(0)).Text
        LGProName.Text = NameArray(ElementList.Item(0), 1)
        Button_AddOrUpdate.Text = "Update"
        isAdding = False
        MsgText.Text = _
            "Only the Short Name and Optional Text can be edited. To change the icon, delete the old entry then add a new one and reposition."
        SelectChg = True
        ' Checking EditICue runs EditICue_CheckedChanged, which reloads the text and short name.
        EditICue.Checked = True
    End Sub

    Private Sub AddICue_CheckedChanged(sender As Object, e As EventArgs) Handles AddICue.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If AddICue.Checked = True Then
            Button_AddOrUpdate.Text = "Add"
            isAdding = True
            ' Clearing the selection raises SelectedIndexChanged with nothing selected. That
            ' handler exits early, so the boxes cleared below stay blank.
            ListView1.SelectedItems.Clear()
            LGProName.Text = ""
            LGProFileName.Text = ""
            CustomFileName.Text = ""
            ICueText.Text = ""
            IconImage.Image = Nothing
        End If
    End Sub

    Private Sub EditICue_CheckedChanged(sender As Object, e As EventArgs) Handles EditICue.CheckedChanged
        MsgText.Text = My.Resources.cMsg_ForHelp
        If EditICue.Checked = True Then
            Button_AddOrUpdate.Text = "Update"
            isAdding = False
            ElementList = Nothing
            ElementList = ListView1.SelectedIndices
            If ElementList.Count = 0 Then
                ' SelectedIndices follows the list as it changes, so ElementList(0) below reads
                ' the item just selected.
                ListView1.Items(0).Selected = True
                ListView1.Items(0).EnsureVisible()
            End If
            i = ElementList(0)
            ICueText.Text = ListView1.Items(i).Text
            LGProName.Text = NameArray(i, 1)
        End If
    End Sub

    Private Sub Save_Button_Click(sender As Object, e As EventArgs) Handles Save_Button.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim MyIconsCollection_Temp As String
        ' The list is written to a side file named by swapping that text in the path. The old file
        ' is then deleted, the side file copied over it, and the side file deleted.
        MyIconsCollection_Temp = Replace(MyIconsCollection, "LGPro_MY_Icons", "LGPro_MYnew_Icons")
        tot = ListView1.Items.Count
        ' Entries are written as keys 001 up to this count, in list order.
        wApp.System(MyIconsCollection_Temp, "Master Controls", "Number") = CStr(tot) ' Maximum used
        For x As Integer = 0 To tot - 1
            Str = Format(x + 1, "000")
            wApp.System(MyIconsCollection_Temp, "Icon Names", "Name" + Str) = NameArray(x, 1)
            wApp.System(MyIconsCollection_Temp, "Icon Files", "File" + Str) = NameArray(x, 2)
            wApp.System(MyIconsCollection_Temp, "Icon Script", "Text" + Str) = NameArray(x, 3)
        Next
        Kill(MyIconsCollection)
        File.Copy(MyIconsCollection_Temp, MyIconsCollection, True) ' ****Replaces file
        Kill(MyIconsCollection_Temp)
        Close_Button.Focus()
        ChgsMade = False
        MsgText.Text = My.Resources.cMsg_ActionSuccessful
    End Sub

    Private Sub Close_Button_Click(sender As Object, e As EventArgs) Handles Close_Button.Click
        If ChgsMade = True Then
            ' Yes saves and then closes, No closes without saving, Cancel leaves the form open.
            Select Case MsgBox(
                "Changes were made but not saved." & vbCr & "Do you want to save them?",
                MsgBoxStyle.YesNoCancel, "Save Custom ICue Changes?")
                Case vbCancel
                    Exit Sub
                Case vbYes
                    ' PerformClick runs the save handler before Close below.
                    Save_Button.PerformClick()
            End Select
        End If
        Me.Close()
    End Sub

    Private Sub ButtonBrowse_Click(sender As Object, e As EventArgs) Handles ButtonBrowse.Click
        '   Search for file to load.  Found, load it. If not found ask user to try again or cancel
        MsgText.Text = My.Resources.cMsg_ForHelp
        Try
            Dim Str As String = System.Environment.CurrentDirectory, dlg As Microsoft.Office.Core.FileDialog
            '   Get File dialog to find file.
            '       Form, can't be there
            TopMost = False
            Me.Refresh()
            dlg = wApp.FileDialog(MsoFileDialogType.msoFileDialogFilePicker)
            With dlg
                .Title = My.Resources.frmPics_Text1
                .InitialFileName = System.Environment.CurrentDirectory
                .AllowMultiSelect = False
                .Filters.Clear()
                .Filters.Add(My.Resources.cMsg_AllPictures, "*.png", 1)
                ' Show returns 0 when the user cancels the dialog.
                If .Show = 0 Then
                    .Filters.Clear()
                    TopMost = True ' Form is back
                    Me.Refresh()
                    Exit Sub
                Else
                    .Filters.Clear()
                End If
                ' Only the file name is kept. The picture is copied into the MY folder and later
                ' found by name.
                fName = Path.GetFileName(.SelectedItems(1)) '    Returns short name
                strPathName = ThisAddIn.LGPUserInterface + "MY\"
                ' A file with the same name is reused, not overwritten. A different picture with
                ' that name shows the old image.
                If File.Exists(strPathName + fName) Then
                    MsgText.Text = "File name already exists. Using existing image."
                    Beep()
                Else
                    File.Copy(.SelectedItems(1), strPathName + fName) ' ****Replaces file
                End If
                CustomFileName.Text = fName
                IconImage.ImageLocation = (strPathName + fName)
                LGProFileName.Text = ""
                .Filters.Clear() '    Clear to avoid reuse of this filter.
                TopMost = True ' Form is back
                Me.Refresh()
            End With
            dlg = Nothing
        Catch ex As Exception
            Err.Clear()
            MsgBox("Browse_Button_Click" + vbCr + ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            TopMost = True ' Form is back
            Me.Refresh()
        End Try
    End Sub

    Private Sub ButtonVerify_Click(sender As Object, e As EventArgs) Handles ButtonVerify.Click
        ' GetObject returns Nothing for an unknown resource name, which clears the preview.
        IconImage.Image = DirectCast(My.Resources.ResourceManager.GetObject(LGProFileName.Text), Image)
    End Sub

    Private Sub Button_AddOrUpdate_Click(sender As Object, e As EventArgs) Handles Button_AddOrUpdate.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        ' In VB a String equals Nothing when it is empty, so blank boxes count as missing.
        If (LGProFileName.Text = Nothing) And (CustomFileName.Text = Nothing) Then ' Missing File Name
            Beep()
            MsgText.Text = "File Name Missing"
            Exit Sub
        End If
        If LGProName.Text = Nothing Then
            Beep()
            MsgText.Text = "Short Name Missing"
            Exit Sub
        End If
        If EditICue.Checked = True Then ' A selection must be made for updating
            ElementList = Nothing
            ElementList = ListView1.SelectedIndices ' *** Number of indexes
            If ElementList.Count = 0 Then
                Beep()
                MsgText.Text = My.Resources.cMsg_InvalidSelection
                Exit Sub
            End If
        End If
        If AddICue.Checked = True Then ' Add to custom icue
            ' If both boxes are filled, the custom file name wins over the leader name.
            If CustomFileName.Text = Nothing Then 'Custom over rules leader icue
                fName = LGProFileName.Text
            Else
                fName = CustomFileName.Text
            End If
            If (fName.EndsWith(".png") = True) Or (fName.EndsWith(".tif") = True) Then ' Pick source based on file type
                img = If(File.Exists(ThisAddIn.LGPUserMYIcons + fName), LoadPicture(ThisAddIn.LGPUserMYIcons + fName), Nothing)
            Else
                img = DirectCast(My.Resources.ResourceManager.GetObject(fName), Image)
            End If
            If img Is Nothing Then
                Beep()
                MsgText.Text = My.Resources.cMsg_MissingFile + ": " + fName
                Exit Sub
            End If
            ImageList1.Images.Add(img) ' *** Store string and variable contains image
            x = ImageList1.Images.Count - 1 '          Calculate position
            ImageList1.Images.SetKeyName(x, fName) ' *** Set key with image
            If firstTime = True Then ' When the image list starts empty, it fills with default icon on indexes 0 and 1 with zero size 
                ListView1.Items.Item(x).Remove()
                firstTime = False
            End If
            ListView1.Items.Add(ICueText.Text, x) ' *** Add text script then image to the listview
            ListView1.Refresh()
            ListView1.Update()
            '   Move to last image, so the image can be verified.
            '   Dims must be ordered by size smallest to largest
            i = ListView1.Items.Count - 1 ' *** Number of entries, x is max index
            Str = Format(i, "000")
            NameArray(i, 0) = Str
            NameArray(i, 1) = LGProName.Text
            NameArray(i, 2) = fName
            NameArray(i, 3) = ICueText.Text
            ' Tell Listview to select the entry, so it is showing
            ListView1.Items(i).Selected = True ' Last item is selected
            ListView1.Items(i).EnsureVisible() ' Make sure the last entry is visible
            ' Switches back to Update mode. The handler then reloads the boxes from the new last
            ' item.
            EditICue.Checked = True
        Else ' Updating custom icon
            '   ElementList(0) is the index selected
            '   Assume names, lGP Icon file, custom file, and text may have changed
            i = ElementList(0)
            NameArray(ElementList(0), 1) = LGProName.Text
            NameArray(ElementList(0), 3) = ICueText.Text
            '   Custom icue text changed
            ListView1.Items(i).Text = ICueText.Text
            '   Determine passed file name
            If CustomFileName.Text = Nothing Then 'Custom over rules leader icue
                fName = LGProFileName.Text
            Else
                fName = CustomFileName.Text
            End If
            ' Did file name change
            If fName <> NameArray(i, 2) Then
                '   Assumes leader icue changed
                'CHANGE NAME then load icon image
                NameArray(ElementList(0), 2) = fName
                '   Refresh imagelist
                tot = ListView1.Items.Count ' Entries in the list, saved or not
                ' Both are cleared so image indexes restart at 0 and match list positions.
                ListView1.Items.Clear()
                ImageList1.Images.Clear()
                i = 0
                For x = 0 To tot - 1
                    Str = Format(x + 1, "000")
                    '   Load file name
                    fName = NameArray(x, 2)
                    If (fName.EndsWith(".png") = True) Or (fName.EndsWith(".tif") = True) Then ' Pick source based on file type
                        img = If(File.Exists(ThisAddIn.LGPUserMYIcons + fName), LoadPicture(ThisAddIn.LGPUserMYIcons + fName), Nothing)
                    Else
                        img = DirectCast(My.Resources.ResourceManager.GetObject(fName), Image)
                    End If
                    If img Is Nothing Then img = New Bitmap(ImageList1.ImageSize.Width, ImageList1.ImageSize.Height)
                    ImageList1.Images.Add(img) ' * ********Store string and variable contains image ********
                    ImageList1.Images.SetKeyName(i, fName) ' * *************Set key with image
                    ElementText(i) = NameArray(x, 3) ' *****Store string and variable contains text
                    i += 1
                Next
                '   Load List View
                For x As Integer = 0 To ImageList1.Images.Count - 1
                    ListView1.Items.Add(ElementText(x), x) ' * *************Add text script then image to the listview
                Next
                ListView1.Update()
            End If
            '   Changes to name, leadericue file name or text
        End If
        ' Makes Close ask about saving.
        ChgsMade = True
        Me.Refresh()
        MsgText.Text = My.Resources.frmMyIcons_Updated
    End Sub

    Private Sub ButtonRemove_Click(sender As Object, e As EventArgs) Handles ButtonRemove.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        Dim MyIconsCollection_Temp As String = ThisAddIn.LGPUserInterface + "LGPro_MY_Icons_Temp.ini"
        ElementList = Nothing ' *** Load objects selected
        ElementList = ListView1.SelectedIndices ' *** Number of indexes
        If ElementList.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.cMsg_InvalidSelection
            Exit Sub
        End If
        ' Taken before Remove, because the selection changes once the item is gone.
        Dim theIndex As Integer = ElementList(0)
        Dim x As Integer
        ' tot is the count before removal, so the shift reaches the old last row and blanks it.
        ' With 5 entries, removing index 1 moves rows 2 to 4 into 1 to 3 and clears row 4.
        tot = ListView1.Items.Count
        ' The removed image goes too, and the items after it point at their images' new places.
        ListView1.Items.Item(ElementList(0)).Remove()
        ImageList1.Images.RemoveAt(theIndex)
        For x = theIndex To ListView1.Items.Count - 1
            ListView1.Items(x).ImageIndex = x
        Next
        ListView1.Refresh()
        For x = theIndex To tot - 1
            If x = tot - 1 Then ' If last entry in list
                NameArray(x, 0) = ""
                NameArray(x, 1) = ""
                NameArray(x, 2) = ""
                NameArray(x, 3) = ""
                Exit For
            Else
                ' Move array entry down by one
                NameArray(x, 0) = NameArray(x + 1, 0)
                NameArray(x, 1) = NameArray(x + 1, 1)
                NameArray(x, 2) = NameArray(x + 1, 2)
                NameArray(x, 3) = NameArray(x + 1, 3)
            End If
        Next
        tot = ListView1.Items.Count
        ' Removal is written to the stored file at once through its own side file, without waiting
        ' for Save.
        wApp.System(MyIconsCollection_Temp, "Master Controls", "Number") = CStr(tot)
        For x = 0 To tot - 1
            Str = Format(x + 1, "000")
            wApp.System(MyIconsCollection_Temp, "Icon Names", "Name" + Str) = NameArray(x, 1)
            wApp.System(MyIconsCollection_Temp, "Icon Files", "File" + Str) = NameArray(x, 2)
            wApp.System(MyIconsCollection_Temp, "Icon Script", "Text" + Str) = NameArray(x, 3)
        Next
        Kill(MyIconsCollection)
        File.Copy(MyIconsCollection_Temp, MyIconsCollection, True) ' ****Replaces file
        Kill(MyIconsCollection_Temp)
        LGProFileName.Text = ""
        CustomFileName.Text = ""
        ICueText.Text = ""
        IconImage.Image = Nothing
        ChgsMade = True
        MsgText.Text = My.Resources.frmMyIcons_Removed
    End Sub

    Private Sub Button_OpenReference_Click(sender As Object, e As EventArgs) Handles Button_OpenReference.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        OpenExcel()
    End Sub

    Private Sub ButtonMoveUp_Click(sender As Object, e As EventArgs) Handles ButtonMoveUp.Click
        MsgText.Text = ""
        ElementList = Nothing
        ElementList = ListView1.SelectedIndices
        If ElementList.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.cMsg_InvalidSelection
            Exit Sub
        End If
        ' Stops SelectedIndexChanged from reloading the boxes during the swap.
        isMoving = True
        Dim i = ElementList(0), j As Integer
        ' Slots 1 to 3 match NameArray columns 1 to 3.
        Dim ts(4), ts1(4) As String, Img0, Img1 As Image
        ' The top entry cannot move up, so nothing changes.
        If i <> 0 Then
            j = i - 1
            ts(1) = NameArray(j, 1)
            ts(2) = NameArray(j, 2)
            ' Column 3 is taken from the list text, which may hold an edit.
            ts(3) = ListView1.Items(j).Text
            Img0 = ImageList1.Images(j)
            ts1(1) = NameArray(i, 1)
            ts1(2) = NameArray(i, 2)
            ts1(3) = ListView1.Items(i).Text
            Img1 = ImageList1.Images(i)
            '   Swap entries
            NameArray(j, 1) = ts1(1)
            NameArray(j, 2) = ts1(2)
            NameArray(j, 3) = ts1(3)
            ListView1.Items(j).Text = ts1(3)
            ' Images are swapped by index, so each item's image index now shows the swapped
            ' picture.
            ImageList1.Images(j) = Img1 '     Store string and variable contains image
            NameArray(i, 1) = ts(1)
            NameArray(i, 2) = ts(2)
            NameArray(i, 3) = ts(3)
            ListView1.Items(i).Text = ts(3)
            ImageList1.Images(i) = Img0 '          Store string and variable contains image
            ' The keys hold the file names and move with their images.
            ImageList1.Images.SetKeyName(j, ts1(2))
            ImageList1.Images.SetKeyName(i, ts(2))
            ' Moves the highlight with the entry. MultiSelect is off, so the old item is
            ' deselected.
            ListView1.Items(j).Selected = True
            MsgText.Text = My.Resources.frmMyIconsReorder_Apply
            ChgsMade = True
        End If
        isMoving = False
    End Sub

    Private Sub ButtonMoveDown_Click(sender As Object, e As EventArgs) Handles ButtonMoveDown.Click
        MsgText.Text = ""
        ElementList = ListView1.SelectedIndices
        If ElementList.Count = 0 Then
            Beep()
            MsgText.Text = My.Resources.cMsg_InvalidSelection
            Exit Sub
        End If
        isMoving = True
        Dim i = ElementList(0), j As Integer
        Dim ts(4), ts1(4) As String, Img0, Img1 As Image
        ' The last entry cannot move down, so nothing changes.
        If i <> ListView1.Items.Count - 1 Then
            j = i + 1
            ts(1) = NameArray(j, 1)
            ts(2) = NameArray(j, 2)
            ts(3) = ListView1.Items(j).Text
            Img0 = ImageList1.Images(j)
            ts1(1) = NameArray(i, 1)
            ts1(2) = NameArray(i, 2)
            ts1(3) = ListView1.Items(i).Text
            Img1 = ImageList1.Images(i)
            '   Swap entries
            NameArray(j, 1) = ts1(1)
            NameArray(j, 2) = ts1(2)
            NameArray(j, 3) = ts1(3)
            ListView1.Items(j).Text = ts1(3)
            ImageList1.Images(j) = Img1 ' *** Store string and variable contains image
            NameArray(i, 1) = ts(1)
            NameArray(i, 2) = ts(2)
            NameArray(i, 3) = ts(3)
            ListView1.Items(i).Text = ts(3)
            ImageList1.Images(i) = Img0 ' *** Store string and variable contains image
            ImageList1.Images.SetKeyName(j, ts1(2))
            ImageList1.Images.SetKeyName(i, ts(2))
            ListView1.Items(j).Selected = True
            MsgText.Text = My.Resources.frmMyIconsReorder_Apply
            ChgsMade = True
        End If
        isMoving = False
    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        '   Show help message
        Dim thisMessage As New frmHelp ' ***Create new frm object
        thisMessage.Text = My.Resources.rLbl_pDoc_Group8 + " ... " + My.Resources.frmMyIconsReorder_Reorder
        thisMessage.RichTextBox1.Text = My.Resources.frmMyIconsReorder_Help
        thisMessage.Show()
    End Sub
End Class
