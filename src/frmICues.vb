' Edits a grid of 24 icon slots and six icon bundles whose values live as keys in a settings file,
' read and written through the host application's PrivateProfileString. On load, FormUpdate draws
' each slot's picture and name, and the user's own icon library is loaded into an ImageList and
' ListView from a second settings file. Clicking a slot stores its number in the shared field i.
' In normal mode that click fills the LGPro or custom edit panel, and that panel's Update button
' writes the slot's Name, File and Text keys back. Clicking a bundle button switches to bundle
' mode: slot clicks then only preview the icon, Add appends the slot's values to three pipe-joined
' strings, and Update Bundle saves them under the bundle number b. File names ending in .png or
' .tif are loaded from the user icon folder, and any other name is looked up in the project
' resources.
Imports System.IO

Public Class frmICues
    ''' <summary>
    ''' Settings file that holds the slot keys (Name, File, Text plus slot number) and the bundle
    ''' keys (ComboDesc, ComboFile, ComboText plus bundle number), all in the FG section.
    ''' </summary>
    Dim CurrentCollection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons
    ''' <summary>
    ''' Settings file that lists the user's icon library, read only in Load to fill the ListView.
    ''' Its keys use three-digit numbers, unlike the unpadded numbers in CurrentCollection.
    ''' </summary>
    Dim MyIconsCollection As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons
    ''' <summary>
    ''' Section name used for every read and write against CurrentCollection.
    ''' </summary>
    Dim FG As String = "Facilitator Group"
    ''' <summary>
    ''' Scratch file name shared by Load, SetBundleFields and FormUpdate; each overwrites it before
    ''' use, so it carries nothing between calls.
    ''' </summary>
    Dim fName As String
    ''' <summary>
    ''' i is the slot most recently clicked and is read later by both Update buttons and by
    ''' Button_Add, so a slot click must come before those actions. Load also uses i as its loop and
    ''' image counter. b is the bundle number set by the BundleNN handlers and is used as the key
    ''' suffix when a bundle is saved.
    ''' </summary>
    Dim i, b As Integer
    ''' <summary>
    ''' Mode flag set by InitBundleFields and reset by Button_ClearBundle. While it is True, slot
    ''' clicks show a preview through SetBundleFields instead of opening the edit panels.
    ''' </summary>
    Dim BundleClicked As Boolean = False
    ''' <summary>
    ''' The three Combo strings collect pipe-separated Name, File and Text values in the order slots
    ''' are added. Entry n in each string comes from the same slot, so they must always be appended
    ''' together.
    ''' </summary>
    Dim ComboDesc As String = Nothing
    Dim ComboFile As String = Nothing
    Dim ComboText As String = Nothing
    ''' <summary>
    ''' Captions for the ListView, filled at the same index as each image added to ImageList1.
    ''' Indexes 0 to 999 are available.
    ''' </summary>
    Dim ElementText(999) As String

    ''' <summary>
    ''' Draws all slots, then builds the user icon list: it reads the icon count, loads one image
    ''' and one caption per numbered entry, and adds one ListView item for each image.
    ''' </summary>
    Private Sub frmICues_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue
        ' Every editing group starts disabled; a slot or bundle click is what enables the matching
        ' group.
        GroupBundles.Enabled = False
        GroupCustomIcons.Enabled = False
        GroupLGProIcons.Enabled = False
        Button_ClearBundle.Enabled = False
        ListView1.Enabled = False

        ' This loop runs on the field i, so i is left changed; it is reset to 0 below before
        ' counting icons.
        For i = 1 To 25
            FormUpdate(i)
        Next

        Dim iNbr As Integer
        ' A missing or non-numeric count leaves iNbr at 0, so the loop adds no images and the
        ' ListView stays empty.
        If (IsNumeric(wApp.System.PrivateProfileString(MyIconsCollection, "Master Controls", "Number"))) Then iNbr = (wApp.System.PrivateProfileString(MyIconsCollection, "Master Controls", "Number"))
        Dim strANbr As String

        'Create the ImageList and populate the ListView
        Dim iconImage As Drawing.Image

        'Obtains the number of icons in this Collection and creates the List object
        i = 0
        ' j runs from 1, while i (reset to 0 just above) tracks the zero-based ImageList index.
        ' After the loop, i equals the number of images added.
        For j = 1 To iNbr
            ' Pads the entry number to three digits, so j = 7 reads keys File007 and Text007.
            strANbr = Format(j, "000")
            fName = wApp.System.PrivateProfileString(MyIconsCollection, "Icon Files", "File" & strANbr)

            ' Picture file names are loaded from the user icon folder; any other name is treated
            ' as a resource name.
            If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then ' those icons indicated by a png file extension are links in the ..MY\ directory, and not in  ..\GraphicsLib\ directory
                iconImage = LoadPicture(ThisAddIn.LGPUserMYIcons & fName)
            Else
                ' ResourceManager.GetObject returns Nothing for a name with no resource, which the
                ' blank-bitmap check below covers.
                iconImage = My.Resources.ResourceManager.GetObject(fName)
            End If
            ' A name that finds no picture is shown with a blank image.
            If iconImage Is Nothing Then iconImage = New Bitmap(ImageList1.ImageSize.Width, ImageList1.ImageSize.Height)

            ImageList1.Images.Add(iconImage)
            ' Tags the image just added with its file name. Because i equals Images.Count - 1
            ' here, the index lines up with the Add call above.
            ImageList1.Images.SetKeyName(i, fName)
            ' The caption is stored at the same index as the image, so the ListView loop can use
            ' one index for both.
            ElementText(i) = wApp.System.PrivateProfileString(MyIconsCollection, "Icon Script", "Text" & strANbr)
            i = i + 1
        Next

        'Populate the list view with both the text and the icon
        For j = 0 To ImageList1.Images.Count - 1
            ' Each item uses its index j as both the caption position in ElementText and the image
            ' index in ImageList1.
            ListView1.Items.Add(ElementText(j), j)
        Next

    End Sub

    ''' <summary>
    ''' Closes with an OK result. Every settings change was already written by the Update buttons,
    ''' so nothing is saved here.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button_Icons_Ref_Click(sender As Object, e As EventArgs) Handles Button_Icons_Ref.Click
        OpenExcel()
    End Sub

    ''' <summary>
    ''' Lets the user pick a .png, shows its bare name in CustomFileName and copies the file into
    ''' the user MY folder so the custom panel can reference it by name alone.
    ''' </summary>
    Private Sub Button_Browse_Click(sender As Object, e As EventArgs) Handles Button_Browse.Click
        Try
            Dim FD As Microsoft.Office.Core.FileDialog = wApp.FileDialog(Microsoft.Office.Core.MsoFileDialogType.msoFileDialogFilePicker)
            With FD
                .Title = My.Resources.frmPics_Text1
                .InitialFileName = Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
                .AllowMultiSelect = False
                .Filters.Clear()
                ' Only .png files are offered, which matches the .png rule enforced in
                ' UpdateCustom_Click.
                .Filters.Add(My.Resources.cMsg_AllPictures, "*.png", 1)

                ' Show returns False on cancel; the filters are cleared and nothing else changes.
                If .Show() = False Then .Filters.Clear() : Exit Sub

                .Filters.Clear()
                ' Office file dialog collections are 1-based, so item 1 is the single selected
                ' file.
                Dim PicName As String = Path.GetFileName(.SelectedItems(1))
                CustomFileName.Text = PicName

                'copy the picture to LGPUserMY directory if it not already there
                strPathName = ThisAddIn.LGPUserInterface & "MY\"
                ' The whole target path is compared with the chosen path; when the file was picked
                ' from the MY folder itself, no copy is made.
                If Not strPathName & PicName = .SelectedItems(1) Then
                    ' File.Copy without an overwrite flag fails when the target exists, so any
                    ' same-named file is deleted first and then replaced.
                    If File.Exists(strPathName & PicName) Then
                        File.Delete(strPathName & PicName)
                    End If
                    File.Copy(.SelectedItems(1), strPathName & PicName)

                End If
            End With
            Refresh()
            FD = Nothing
        Catch ex As Exception
            ' Any failure in the dialog or the copy ends up here. The message names this handler
            ' and shows the exception text, with the add-in version as the title.
            Err.Clear()
            MsgBox("Browse_Button_Click" & vbCr & ex.Message, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the LGPro panel's values into slot i, which is whichever slot was clicked last, then
    ''' redraws that tile and clears both panels.
    ''' </summary>
    Private Sub UpdateIcon_Click(sender As Object, e As EventArgs) Handles UpdateIcon.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue
        ' With Or, both checks run; either blank field stops the save and shows a red message.
        If LGProFileName.Text = "" Or LGProLabel.Text = "" Then
            MsgText.ForeColor = Color.Red
            MsgText.Text = "File Name and Label are required."
            Beep()
            Exit Sub
        End If
        ' LGPro icons are resource names, so any dot is rejected. For example, "arrow.png" is
        ' refused here but accepted by the custom panel.
        If LGProFileName.Text.Contains(".") Then
            MsgText.ForeColor = Color.Red
            MsgText.Text = "LGPro icon files do not include a file type extension."
            Beep()
            Exit Sub
        End If

        'updaate the Collection
        wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i)) = LGProLabel.Text
        ' All three keys use the unpadded slot number; with i = 7 the keys written are Name7,
        ' File7 and Text7.
        wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i)) = LGProFileName.Text
        wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & (i)) = LGProICueText.Text

        ' Redraws only tile i from the values just written, so the grid shows the change without a
        ' reload.
        FormUpdate(i)
        LGProLabel.Text = Nothing
        LGProFileName.Text = Nothing
        LGProICueText.Text = Nothing
        CustomLabel.Text = Nothing
        CustomFileName.Text = Nothing
        CustomICueText.Text = Nothing

        ' Both panels are disabled again, so the user must click a slot before the next edit.
        GroupLGProIcons.Enabled = False
        GroupCustomIcons.Enabled = False
    End Sub

    ''' <summary>
    ''' Same flow as UpdateIcon_Click, but for a user picture in the MY folder.
    ''' </summary>
    Private Sub UpdateCustom_Click(sender As Object, e As EventArgs) Handles UpdateCustom.Click
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue
        If CustomFileName.Text = "" Or CustomLabel.Text = "" Then
            MsgText.ForeColor = Color.Red
            MsgText.Text = "File Name and Label are required."
            Beep()
            Exit Sub
        End If
        ' EndsWith is case-sensitive here, so "ICON.PNG" is refused. A .tif name, which FormUpdate
        ' can display, is also refused from this panel.
        If Not CustomFileName.Text.EndsWith(".png") Then
            MsgText.ForeColor = Color.Red
            MsgText.Text = "Custom icon file names must include a '.png' extension."
            Beep()
            Exit Sub
        End If
        'updaate the Collection
        wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i)) = CustomLabel.Text
        ' Writes the slot's Name, File and Text keys. FormUpdate then routes the .png name to the
        ' user icon folder.
        wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i)) = CustomFileName.Text
        wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & (i)) = CustomICueText.Text

        FormUpdate(i)
        LGProLabel.Text = Nothing
        LGProFileName.Text = Nothing
        LGProICueText.Text = Nothing
        CustomLabel.Text = Nothing
        CustomFileName.Text = Nothing
        CustomICueText.Text = Nothing

        GroupLGProIcons.Enabled = False
        GroupCustomIcons.Enabled = False
    End Sub

    'ICue Image Pic Clicks
    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        ' The slot number set here stays in i and is used by the Update buttons and by Button_Add
        ' until another slot is clicked or the bundle is cleared.
        i = 1
        ' In normal mode, both edit groups are enabled and SetIconFields decides which panel gets
        ' the file name. In bundle mode, the only effect is a preview of the icon in
        ' ICueImageSelected.
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If

    End Sub
    ''' <summary>
    ''' Identical to Pic1_Click except for the slot number. All 24 Pic handlers share this body, so
    ''' a change to the pattern has to be repeated in each one.
    ''' </summary>
    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        i = 2
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub

    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        i = 3
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        i = 4
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub

    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        i = 5
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        i = 6
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        i = 7
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        i = 8
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic9_Click(sender As Object, e As EventArgs) Handles Pic9.Click
        i = 9
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic10_Click(sender As Object, e As EventArgs) Handles Pic10.Click
        i = 10
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic11_Click(sender As Object, e As EventArgs) Handles Pic11.Click
        i = 11
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic12_Click(sender As Object, e As EventArgs) Handles Pic12.Click
        i = 12
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic13_Click(sender As Object, e As EventArgs) Handles Pic13.Click
        i = 13
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic14_Click(sender As Object, e As EventArgs) Handles Pic14.Click
        i = 14
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic15_Click(sender As Object, e As EventArgs) Handles Pic15.Click
        i = 15
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic16_Click(sender As Object, e As EventArgs) Handles Pic16.Click
        i = 16
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic17_Click(sender As Object, e As EventArgs) Handles Pic17.Click
        i = 17
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic18_Click(sender As Object, e As EventArgs) Handles Pic18.Click
        i = 18
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic19_Click(sender As Object, e As EventArgs) Handles Pic19.Click
        i = 19
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic20_Click(sender As Object, e As EventArgs) Handles Pic20.Click
        i = 20
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic21_Click(sender As Object, e As EventArgs) Handles Pic21.Click
        i = 21
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic22_Click(sender As Object, e As EventArgs) Handles Pic22.Click
        i = 22
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic23_Click(sender As Object, e As EventArgs) Handles Pic23.Click
        i = 23
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    Private Sub Pic24_Click(sender As Object, e As EventArgs) Handles Pic24.Click
        i = 24
        If Not BundleClicked Then
            GroupLGProIcons.Enabled = True
            GroupCustomIcons.Enabled = True

            SetIconFields(i)
            Exit Sub
        Else
            SetBundleFields(i)
        End If
    End Sub
    ''' <summary>
    ''' Loads slot i into the edit panels after clearing them. The file name goes only to the panel
    ''' that matches its type, while label and text are copied into both panels, so either Update
    ''' button keeps them.
    ''' </summary>
    Private Sub SetIconFields(i As Integer)
        InitICuesUpdateFields()
        ' Only a .png name selects the custom panel; a .tif name or a resource name falls through
        ' to the LGPro branch.
        If wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & i.ToString).EndsWith(".png") Then
            CustomLabel.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & i.ToString)
            CustomFileName.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & i.ToString)
            CustomICueText.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & i.ToString)

            ' LGProFileName is left empty here, so the empty file name shows that this slot holds
            ' a custom picture.
            LGProLabel.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & i.ToString)
            LGProICueText.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & i.ToString)
            Exit Sub


        End If

        ' Setting LGProFileName to a non-empty value triggers LGProFileName_TextChanged, which
        ' clears CustomFileName. That box is already empty after InitICuesUpdateFields.
        LGProLabel.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & i.ToString)
        LGProFileName.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & i.ToString)
        LGProICueText.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & i.ToString)

        CustomLabel.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & i.ToString)
        CustomICueText.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & i.ToString)

    End Sub
    ''' <summary>
    ''' Shows slot i's icon in the bundle preview, using the same path-or-resource choice as
    ''' FormUpdate.
    ''' </summary>
    Private Sub SetBundleFields(i As Integer)

        fName = wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i))
        ' ImageLocation makes the PictureBox load the file from disk. The Else branch assigns an
        ' in-memory resource image instead.
        If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
            ICueImageSelected.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
        Else
            ICueImageSelected.Image = My.Resources.ResourceManager.GetObject(fName)
        End If

    End Sub

    ''' <summary>
    ''' Enters bundle mode, shows this bundle's number image and saved description, and sets b so
    ''' that Update Bundle writes to ComboDesc1, ComboFile1 and ComboText1.
    ''' </summary>
    Private Sub Bundle01_Click(sender As Object, e As EventArgs) Handles Bundle01.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr01
        ' Shows what is currently stored for the bundle. The pending ComboDesc string is shown
        ' separately in NewBundleDesc.
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc1")
        b = 1
    End Sub
    ''' <summary>
    ''' Same as Bundle01_Click with bundle number 2. The six bundle handlers differ only in the
    ''' number, the picture and the keys read.
    ''' </summary>
    Private Sub Bundle02_Click(sender As Object, e As EventArgs) Handles Bundle02.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr02
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc2")
        b = 2
    End Sub
    Private Sub Bundle03_Click(sender As Object, e As EventArgs) Handles Bundle03.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr03
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc3")
        b = 3
    End Sub
    Private Sub Bundle04_Click(sender As Object, e As EventArgs) Handles Bundle04.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr04
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc4")
        b = 4
    End Sub
    Private Sub Bundle05_Click(sender As Object, e As EventArgs) Handles Bundle05.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr05
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc5")
        b = 5
    End Sub
    Private Sub Bundle06_Click(sender As Object, e As EventArgs) Handles Bundle06.Click
        InitBundleFields()
        BundlePicSelected.Image = My.Resources.LGP17_Nbr06
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc6")
        b = 6
    End Sub

    ''' <summary>
    ''' Appends slot i's Name, File and Text to the three pending bundle strings. For example,
    ''' adding slot 3 and then slot 7 gives ComboDesc = "&lt;Name3&gt;|&lt;Name7&gt;". Nothing is
    ''' written to the settings file until Update Bundle runs.
    ''' </summary>
    Private Sub Button_Add_Click(sender As Object, e As EventArgs) Handles Button_Add.Click
        ' In VB a string equals Nothing both when it is Nothing and when it is "", so after Clear
        ' or Update has set it to "", the next Add starts a new list without a leading pipe.
        If ComboDesc = Nothing Then
            ComboDesc = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i.ToString))
        Else
            ComboDesc &= "|" & wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i.ToString))
        End If
        NewBundleDesc.Text = ComboDesc

        ' ComboFile and ComboText follow the same first-entry rule as ComboDesc, which keeps all
        ' three lists the same length.
        If ComboFile = Nothing Then
            ComboFile = wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i.ToString))
        Else
            ComboFile &= "|" & wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i.ToString))
        End If
        If ComboText = Nothing Then
            ComboText = wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & (i.ToString))
        Else
            ComboText &= "|" & wApp.System.PrivateProfileString(CurrentCollection, FG, "Text" & (i.ToString))
        End If
    End Sub

    ''' <summary>
    ''' Leaves bundle mode without saving: it resets the preview, the pending strings and both
    ''' numbers. Slot clicks open the edit panels again afterwards.
    ''' </summary>
    Private Sub Button_ClearBundle_Click(sender As Object, e As EventArgs) Handles Button_ClearBundle.Click
        BundleClicked = False
        ICueBundle_Description.Text = ""
        ICueImageSelected.Image = Nothing
        BundlePicSelected.Image = Nothing
        GroupBundles.Enabled = False
        Button_ClearBundle.Enabled = False
        ' Set to "" rather than Nothing; Button_Add treats both the same way.
        ComboDesc = ""
        ComboFile = ""
        ComboText = ""
        b = 0
        ' Clears the selected slot as well, so Add, or an Update without a new slot click, works
        ' with slot 0.
        i = 0
    End Sub

    ''' <summary>
    ''' Saves the three pending strings under bundle b. b is 1 to 6 after a BundleNN click, and 0 at
    ''' startup or after Clear, which would produce keys ending in 0.
    ''' </summary>
    Private Sub Button_UpdateBundle_Click(sender As Object, e As EventArgs) Handles Button_UpdateBundle.Click

        ' Overwrites whatever the bundle held before; the pending lists are not merged with the
        ' stored ones.
        wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc" & (b.ToString)) = ComboDesc
        wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboFile" & (b.ToString)) = ComboFile
        wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboText" & (b.ToString)) = ComboText

        ' Reads the description back so the label shows what was stored.
        ICueBundle_Description.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "ComboDesc" & (b.ToString))
        ICueImageSelected.Image = Nothing
        BundlePicSelected.Image = Nothing
        NewBundleDesc.Text = ""
        ' The pending lists are emptied, but bundle mode and b stay set, so a new list can be
        ' built and saved to the same bundle.
        ComboDesc = ""
        ComboFile = ""
        ComboText = ""
    End Sub

    ''' <summary>
    ''' Keeps at most one file name filled across the two panels. Only a non-empty value clears the
    ''' other box, so clearing that box does not bounce back and clear this one.
    ''' </summary>
    Private Sub CustomFileName_TextChanged(sender As Object, e As EventArgs) Handles CustomFileName.TextChanged
        If CustomFileName.Text <> "" Then LGProFileName.Text = ""
    End Sub

    ''' <summary>
    ''' Mirror of CustomFileName_TextChanged for the LGPro panel.
    ''' </summary>
    Private Sub LGProFileName_TextChanged(sender As Object, e As EventArgs) Handles LGProFileName.TextChanged
        If LGProFileName.Text <> "" Then CustomFileName.Text = ""
    End Sub
    ''' <summary>
    ''' Redraws tile i from its File and Name keys. Load calls it for every slot, and both Update
    ''' buttons call it for the slot they saved.
    ''' </summary>
    Private Sub FormUpdate(i As Integer)
        fName = wApp.System.PrivateProfileString(CurrentCollection, FG, "File" & (i))
        ' The cases cover slots 1 to 24; any other number only reads the File key and leaves the
        ' tiles unchanged.
        Select Case i
            Case 1
                ' For example, File5 = "x.png" sets Pic5.ImageLocation to the user icon folder
                ' plus "x.png". A name with no extension is fetched from the resources instead.
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic1.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    ' A name with no matching resource gives Nothing, which leaves the tile
                    ' without a picture.
                    Pic1.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                ' The caption under the tile comes from the slot's Name key.
                Name1.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 2
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic2.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic2.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name2.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 3
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic3.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic3.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name3.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 4
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic4.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic4.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name4.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 5
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic5.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic5.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name5.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 6
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic6.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic6.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name6.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 7
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic7.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic7.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name7.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 8
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic8.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic8.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name8.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 9
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic9.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic9.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name9.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 10
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic10.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic10.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name10.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 11
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic11.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic11.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name11.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 12
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic12.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic12.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name12.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 13
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic13.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic13.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name13.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 14
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic14.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic14.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name14.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 15
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic15.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic15.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name15.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 16
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic16.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic16.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name16.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 17
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic17.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic17.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name17.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 18
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic18.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic18.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name18.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 19
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic19.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic19.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name19.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 20
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic20.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic20.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name20.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 21
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic21.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic21.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name21.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 22
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic22.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic22.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name22.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 23
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic23.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic23.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name23.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
            Case 24
                If fName.EndsWith(".tif") Or fName.EndsWith(".png") Then
                    Pic24.ImageLocation = ThisAddIn.LGPUserMYIcons & fName
                Else
                    Pic24.Image = My.Resources.ResourceManager.GetObject(fName)
                End If
                Name24.Text = wApp.System.PrivateProfileString(CurrentCollection, FG, "Name" & (i))
                Exit Sub
        End Select
    End Sub


    ''' <summary>
    ''' Opens the reorder dialog when Yes is checked. CheckedChanged also fires when Yes becomes
    ''' unchecked, and the If ignores that case.
    ''' </summary>
    Private Sub Modify_MyCustomCues_Yes_CheckedChanged(sender As Object, e As EventArgs) Handles Modify_MyCustomCues_Yes.CheckedChanged
        If Modify_MyCustomCues_Yes.Checked Then
            ' This form is hidden while the modal dialog is open and shown again once the dialog
            ' closes.
            Hide()
            Dim f As New frmMyIconsReorder
            f.ShowDialog()
            ' Moving the choice back to No unchecks Yes, so the next click on Yes raises
            ' CheckedChanged again and reopens the dialog.
            Modify_MyCustomCues_No.Checked = True
            Show()
        End If
    End Sub
    ''' <summary>
    ''' Opens the help text in a separate, non-modal window, so this form stays usable.
    ''' </summary>
    Private Sub LGProLogo_Click(sender As Object, e As EventArgs) Handles LGProLogo.Click
        'Show Help
        Dim frmB As New frmHelp()
        ' The window title joins two resource strings with " ... ".
        frmB.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmICues
        frmB.RichTextBox1.Text = My.Resources.frmICues_Help
        frmB.Show()
    End Sub

    ''' <summary>
    ''' Resets the message line to its blue help prompt and empties all six edit boxes. The empty
    ''' values do not trigger the file-name clearing in the TextChanged handlers.
    ''' </summary>
    Private Sub InitICuesUpdateFields()
        MsgText.Text = My.Resources.cMsg_ForHelp
        MsgText.ForeColor = Color.Blue
        CustomLabel.Text = ""
        CustomFileName.Text = ""
        CustomICueText.Text = ""

        LGProLabel.Text = ""
        LGProFileName.Text = ""
        LGProICueText.Text = ""

    End Sub
    ''' <summary>
    ''' Switches the form into bundle mode, clearing the edit boxes first so that no slot values are
    ''' left in the panels.
    ''' </summary>
    Private Sub InitBundleFields()
        InitICuesUpdateFields()

        GroupLGProIcons.Enabled = False
        GroupCustomIcons.Enabled = False
        ' Enables the bundle controls and the Clear button; Button_ClearBundle_Click reverses
        ' both.
        GroupBundles.Enabled = True
        Button_ClearBundle.Enabled = True
        ' From here on, every Pic click goes to SetBundleFields until Clear resets the flag.
        BundleClicked = True
        Exit Sub

    End Sub

End Class
