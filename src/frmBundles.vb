''' <summary>
''' Lets the user build up to six content bundles, each an ordered sequence of block entries, and
''' store them through wApp.System under the Bundles section of CBColl. On load, block entries from
''' the ILT, VILT, Other and Numbered sections are read into ImageList1 and the parallel ElementText
''' table, with a header row before each group. Both are then listed in ListView1 by matching index.
''' Clicking a Bundle button picks slot b and clears the working strings, and each Add appends the
''' selected entry's four fields to four pipe-separated strings. Update writes those strings under
''' keys ending in b and refreshes the ribbon tip and label for that slot, so a slot must be chosen
''' first because b is 0 until then.
''' </summary>
Public Class frmBundles

    ''' <summary>
    ''' CBColl is the first argument of every wApp.System call that reads block entries or reads and
    ''' writes bundles, while RBTip and RBLbl are the first arguments for the tip and label text
    ''' stored under keys ClkBundle1 to ClkBundle6.
    ''' </summary>
    Dim CBColl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
    Dim RBTip As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconTip
    Dim RBLbl As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName
    Dim fName As String
    ''' <summary>
    ''' During load, i is the next free row, kept equal to the number of images added so far, so
    ''' ElementText row i always describes image i of ImageList1.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Slot number set by the Bundle buttons, from 1 to 6, and used as the key suffix by Update and
    ''' Clear; it stays 0 until a Bundle button is clicked.
    ''' </summary>
    Dim b As Integer
    Dim BundleClicked As Boolean = False
    ''' <summary>
    ''' These four strings collect the Clik, Name, File and Style fields of each added entry,
    ''' pipe-separated in the order added; they are reset when a slot is picked, on Start Over and
    ''' after Update.
    ''' </summary>
    Dim BundleClik As String = Nothing
    Dim BundleDesc As String = Nothing
    Dim BundleFile As String = Nothing
    Dim BundleStyle As String = Nothing
    Dim FG As String = "Bundles"
    ''' <summary>
    ''' Rows 0 to 999 and columns 0 Clik, 1 File, 2 Name shown in the list, 3 Style; all groups
    ''' together, headers included, must fit in these 1000 rows, and header rows set only column 2.
    ''' </summary>
    Dim ElementText(999, 3) As String
    ''' <summary>
    ''' Selected indices from the last selection change; it is Nothing until the user first selects
    ''' an item, which Add checks.
    ''' </summary>
    Dim ElementList As ListView.SelectedIndexCollection

    Private Sub Close_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged

        ElementList = Nothing
        ElementList = ListView1.SelectedIndices
        ' When the selection is emptied, the last icon stays on screen.
        If ElementList.Count = 0 Then Exit Sub
        ' The index can be used directly because list item a was created with image index a at the
        ' end of the load.
        CBicon.Image = ImageList1.Images.Item(ElementList.Item(0))

    End Sub

    Private Sub Add_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Add_Button.Click

        ' Nothing is added before any item has been selected.
        If ElementList Is Nothing OrElse ElementList.Count = 0 Then Exit Sub
        ' In VB, a String compared with = Nothing is also equal when it is "", so after a reset to
        ' "" the next Add starts without a leading pipe; adding Clik values A then B gives A|B,
        ' and adding a header row appends an empty field.
        If BundleClik = Nothing Then
            BundleClik = ElementText(ElementList(0), 0)
        Else
            BundleClik &= "|" & ElementText(ElementList(0), 0)
        End If
        If BundleDesc = Nothing Then
            BundleDesc = ElementText(ElementList(0), 2)
        Else
            BundleDesc &= "|" & ElementText(ElementList(0), 2)
        End If
        ' Only the description is shown as the sequence grows; the other three strings are kept
        ' but not displayed.
        NewBundleDesc.Text = BundleDesc
        If BundleFile = Nothing Then
            BundleFile = ElementText(ElementList(0), 1)
        Else
            BundleFile &= "|" & ElementText(ElementList(0), 1)
        End If
        If BundleStyle = Nothing Then
            BundleStyle = ElementText(ElementList(0), 3)
        Else
            BundleStyle &= "|" & ElementText(ElementList(0), 3)
        End If

    End Sub

    Private Sub StartOver_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartOver_Button.Click
        ' Clears the display and the working strings but keeps slot b and writes nothing to the
        ' store, so the saved bundle for the slot is unchanged.
        CBicon.Image = Nothing
        BundlePic.Image = Nothing
        NewBundleDesc.Text = ""
        Bundle_Description.Text = ""

        BundleClik = ""
        BundleDesc = ""
        BundleFile = ""
        BundleStyle = ""
    End Sub

    Private Sub Update_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Update_Button.Click

        ' Keys end in the slot number: with b = 3 this writes BundleClik3, BundleDesc3,
        ' BundleFile3 and BundleStyle3 in the Bundles section.
        wApp.System(CBColl, FG, "BundleClik" & b.ToString) = BundleClik
        wApp.System(CBColl, FG, "BundleDesc" & b.ToString) = BundleDesc
        wApp.System(CBColl, FG, "BundleFile" & b.ToString) = BundleFile
        wApp.System(CBColl, FG, "BundleStyle" & b.ToString) = BundleStyle
        wApp.System(RBTip, "Content Blocks", "ClkBundle" & b.ToString()) = "Inserts sequence: " & BundleDesc
        ' An empty description, as after Start Over with no Add, restores the default label; any
        ' other description marks the slot as assigned.
        If String.IsNullOrEmpty(BundleDesc) Then
            wApp.System(RBLbl, "Content Blocks", "ClkBundle" & b.ToString()) = "Content Bundle"
        Else
            wApp.System(RBLbl, "Content Blocks", "ClkBundle" & b.ToString()) = "Sequence Assigned"
        End If
        ' Reads the description back from the store, so the form shows what is now saved rather
        ' than the working string.
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc" & b.ToString)
        CBicon.Image = Nothing
        BundlePic.Image = Nothing
        NewBundleDesc.Text = ""
        ' Resetting here means the next Add for the same slot starts a new sequence instead of
        ' extending the saved one.
        BundleClik = ""
        BundleDesc = ""
        BundleFile = ""
        BundleStyle = ""
        ' Invalidate makes the ribbon refresh so the new label and tip are picked up.
        Ribbon1.MyRibbon.Invalidate()
    End Sub

    Private Sub Clear_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_Button.Click

        ' Writes placeholder text for description and file rather than empty values, and sets the
        ' label back to the same default Update uses for an empty description.
        wApp.System(CBColl, FG, "BundleClik" & b.ToString()) = ""
        wApp.System(CBColl, FG, "BundleDesc" & b.ToString()) = "Nothing Assigned"
        wApp.System(CBColl, FG, "BundleFile" & b.ToString()) = "Nothing"
        wApp.System(CBColl, FG, "BundleStyle" & b.ToString()) = ""
        wApp.System(RBTip, "Content Blocks", "ClkBundle" & b.ToString()) = "Nothing Currently Assigned"
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc" & b.ToString)
        wApp.System(RBLbl, "Content Blocks", "ClkBundle" & b.ToString()) = "Content Bundle"
        Ribbon1.MyRibbon.Invalidate()

    End Sub

    Private Sub Bundle01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundle01.Click
        ' Clears any sequence being built for another slot before this slot becomes the target;
        ' the other five Bundle handlers follow the same steps with their own number.
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr01
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc1")
        b = 1
    End Sub

    Private Sub Bundle02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bundle02.Click
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr02
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc2")
        b = 2
    End Sub

    Private Sub Bundle03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundle03.Click
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr03
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc3")
        b = 3
    End Sub

    Private Sub Bundle04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundle04.Click
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr04
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc4")
        b = 4
    End Sub

    Private Sub Bundle05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundle05.Click
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr05
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc5")
        b = 5
    End Sub

    Private Sub Bundle06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bundle06.Click
        InitBundleFields()
        BundlePic.Image = My.Resources.LGP17_Nbr06
        Bundle_Description.Text = wApp.System(CBColl, FG, "BundleDesc6")
        b = 6
    End Sub

    Private Sub Help_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Help_Button.Click

        ' Opens the help text in a non-modal window, so the bundle form stays usable; clicking the
        ' logo opens the same text.
        Dim f As New frmHelp
        f.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmBundles
        f.RichTextBox1.Text = My.Resources.frmBundles_Help
        f.Show()

    End Sub

    Private Sub LGProLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LGProLogo.Click

        Dim f As New frmHelp
        f.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmBundles
        f.RichTextBox1.Text = My.Resources.frmBundles_Help
        f.Show()

    End Sub

    ''' <summary>
    ''' Resets only the working strings and their display, leaving the pictures and the stored
    ''' description on screen.
    ''' </summary>
    Private Sub InitBundleFields()
        BundleClik = ""
        BundleDesc = ""
        BundleFile = ""
        BundleStyle = ""
        NewBundleDesc.Text = ""
    End Sub

    ''' <summary>
    ''' Builds the selectable list one group at a time, putting a header row before each group and
    ''' adding images and ElementText rows in step so their indices line up for the final ListView
    ''' fill.
    ''' </summary>
    Private Sub frmBundles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        MsgText.Text = ""
        MsgText.ForeColor = Color.Blue

        Dim YourPix As Image
        Dim Count As Integer
        ' A missing or non-numeric count leaves Count at its previous value, here 0, so only the
        ' header row is added; the later groups instead reuse the count left by the group before.
        If IsNumeric(wApp.System(CBColl, "ILT Blocks", "Count")) Then
            Count = wApp.System(CBColl, "ILT Blocks", "Count")
        End If

        i = 0
        Dim CB As String
        ' The pass with x = 0 (i = 0) writes the ILT header row; entries 01 to Count follow it.
        For x As Integer = 0 To Count
            ' i is 0 only on the first pass, because a skipped entry cancels its own increment.
            If i > 0 Then
                ' Format with 00 turns x = 7 into 07, which matches keys such as Pic07File.
                CB = Format(x, "00")
                If wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "Clik") = "ClkImportant" Then
                    ' An entry whose Clik is ClkImportant is left out: this cancels the i += 1 at
                    ' the end of the pass, so the next entry takes the same row.
                    i -= 1
                Else
                    fName = wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "File")
                    ' Only names ending in ".png" or ".tif" are loaded from the CB folder, and
                    ' that test is case-sensitive. Any other name is looked up as a resource.
                    ' LoadPicture keeps the file open while the image exists.
                    If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                        Else YourPix = My.Resources.ResourceManager.GetObject(fName)
                    ImageList1.Images.Add(YourPix)
                    ' SetKeyName at i relies on i being the index of the image just added.
                    ImageList1.Images.SetKeyName(i, fName)
                    ElementText(i, 0) = wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "Clik")
                    ElementText(i, 1) = wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "File")
                    ElementText(i, 2) = wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "Name")
                    ElementText(i, 3) = wApp.System(CBColl, "ILT Blocks", "Pic" & CB & "Style")
                End If
            Else
                ' Header rows use the arrow image and set only the list text, with no Clik, File
                ' or Style.
                YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
                ImageList1.Images.Add(YourPix)
                ImageList1.Images.SetKeyName(i, "ILTBlocks")
                ElementText(i, 2) = "------ ILT BLOCKS ------"
            End If
            i += 1
        Next
        'Load VILT Pictures
        YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
        ImageList1.Images.Add(YourPix)
        ImageList1.Images.SetKeyName(i, "VILTBlocks")
        ElementText(i, 2) = "------ VILT BLOCKS ------"
        i += 1

        ' If the VILT count is not numeric, the loop below runs with the ILT count.
        If IsNumeric(wApp.System(CBColl, "VILT Blocks", "Count")) Then
            Count = wApp.System(CBColl, "VILT Blocks", "Count")
        End If

        Dim numPx As String
        For x As Integer = 1 To Count
            numPx = Format(x, "00")
            fName = wApp.System(CBColl, "VILT Blocks", "Pic" & numPx & "File")
            ' File names are resolved by the same rule as in the ILT loop.
            If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                Else YourPix = My.Resources.ResourceManager.GetObject(fName)
            ImageList1.Images.Add(YourPix)
            ImageList1.Images.SetKeyName(i, fName)
            ElementText(i, 0) = wApp.System(CBColl, "VILT Blocks", "Pic" & numPx & "Clik")
            ElementText(i, 1) = wApp.System(CBColl, "VILT Blocks", "Pic" & numPx & "File")
            ElementText(i, 2) = wApp.System(CBColl, "VILT Blocks", "Pic" & numPx & "Name")
            ElementText(i, 3) = wApp.System(CBColl, "VILT Blocks", "Pic" & numPx & "Style")
            i += 1
        Next

        'Load UNIVERSAL Pictures
        YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
        ImageList1.Images.Add(YourPix)
        ImageList1.Images.SetKeyName(i, "OtherBlocks")
        ElementText(i, 2) = "---- UNIVERSAL BLOCKS ----"
        i += 1

        If IsNumeric(wApp.System(CBColl, "Other Blocks", "Count")) Then
            Count = wApp.System(CBColl, "Other Blocks", "Count")
        End If

        Dim NamePic As String
        For x As Integer = 1 To Count
            numPx = Format(x, "00")
            ' Only entries whose Style is one of these four names are listed; any other entry is
            ' dropped by the same decrement used for ClkImportant in the ILT loop.
            NamePic = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "Style")
            If NamePic = "zLGPIconAssessment" OrElse NamePic = "zLGPIconCaseStudy" _
                    OrElse NamePic = "zLGPIconHandouts" OrElse NamePic = "zLGPIconCapture" Then
                fName = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "File")
                If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                    Else YourPix = My.Resources.ResourceManager.GetObject(fName)
                ImageList1.Images.Add(YourPix)
                ImageList1.Images.SetKeyName(i, fName)
                ElementText(i, 0) = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "Clik")
                ElementText(i, 1) = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "File")
                ElementText(i, 2) = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "Name")
                ElementText(i, 3) = wApp.System(CBColl, "Other Blocks", "Pic" & numPx & "Style")
            Else
                i -= 1
            End If
            i += 1
        Next
        'NUMBERED BLOCKS Standard
        YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
        ImageList1.Images.Add(YourPix)
        ImageList1.Images.SetKeyName(i, "NbrBlocks")
        ElementText(i, 2) = "---- NUMBERED BLOCKS ----"
        i += 1

        If IsNumeric(wApp.System(CBColl, "Numbered Blocks", "Count")) Then
            Count = wApp.System(CBColl, "Numbered Blocks", "Count")
        End If

        ' Numbered entries are split by number into three fixed groups under their own headers: 01
        ' to 11 standard, 12 to 22 narrow and 23 to 33 nested, all read from the Numbered Blocks
        ' section.
        For x As Integer = 1 To 11
            numPx = Format(x, "00")
            fName = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")

            If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                Else YourPix = My.Resources.ResourceManager.GetObject(fName)
            ImageList1.Images.Add(YourPix)
            ImageList1.Images.SetKeyName(i, fName)
            ElementText(i, 0) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Clik")
            ElementText(i, 1) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")
            ElementText(i, 2) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Name")
            ElementText(i, 3) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Style")
            i += 1
        Next
        'NUMBERED BLOCKS NARROW
        YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
        ImageList1.Images.Add(YourPix)
        ImageList1.Images.SetKeyName(i, "NbrNroBlocks")
        ElementText(i, 2) = "---- NARROW # BLOCKS ----"
        i += 1

        If IsNumeric(wApp.System(CBColl, "Numbered Blocks", "Count")) Then
            Count = wApp.System(CBColl, "Numbered Blocks", "Count")
        End If

        ' Entries 12 to 22 of the Numbered Blocks section make up the narrow group.
        For x As Integer = 12 To 22
            numPx = Format(x, "00")
            fName = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")

            If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                Else YourPix = My.Resources.ResourceManager.GetObject(fName)
            ImageList1.Images.Add(YourPix)
            ImageList1.Images.SetKeyName(i, fName)
            ElementText(i, 0) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Clik")
            ElementText(i, 1) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")
            ElementText(i, 2) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Name")
            ElementText(i, 3) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Style")
            i += 1
        Next
        'NUMBERED BLOCKS NESTED
        YourPix = My.Resources.ResourceManager.GetObject("LGPro_ArrowRight")
        ImageList1.Images.Add(YourPix)
        ImageList1.Images.SetKeyName(i, "NbrNstBlocks")
        ElementText(i, 2) = "---- NESTED # BLOCKS ----"
        i += 1

        If IsNumeric(wApp.System(CBColl, "Numbered Blocks", "Count")) Then
            Count = wApp.System(CBColl, "Numbered Blocks", "Count")
        End If
        ' Entries 23 to 33 of the Numbered Blocks section make up the nested group.
        For x As Integer = 23 To 33
            numPx = Format(x, "00")
            fName = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")

            If fName.EndsWith(".png") Or fName.EndsWith(".tif") Then YourPix = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & fName) _
                Else YourPix = My.Resources.ResourceManager.GetObject(fName)
            ImageList1.Images.Add(YourPix)
            ImageList1.Images.SetKeyName(i, fName)
            ElementText(i, 0) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Clik")
            ElementText(i, 1) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "File")
            ElementText(i, 2) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Name")
            ElementText(i, 3) = wApp.System(CBColl, "Numbered Blocks", "Pic" & numPx & "Style")
            i += 1
        Next

        ' Each list item a gets ElementText(a, 2) as its text and image a, so there is one item
        ' per image; for example, one ILT header plus two ILT entries fill rows 0 to 2.
        For a As Integer = 0 To ImageList1.Images.Count - 1
            ListView1.Items.Add(ElementText(a, 2), a)
        Next

    End Sub
End Class
