' Dialog that lets the user hide or show, per content block type, the block icons and the whole
' blocks of the active Word document. Load fills StyleArray with comma-separated entries through
' LoadStyleArray, sorts it, and fills both checklists in that order, so a list index and a
' StyleArray index name the same type. The selection handlers preview a type's icon, and the
' Hide/Show All options check or clear a whole list. OK_Button_Click applies the checks to the
' document's inline shapes and writes each type's new state back into StyleArray, while Cancel
' sets StyleArray to Nothing.
Imports Microsoft.Office.Interop
Imports DrateVel.Extracts

Public Class frmShowHide

 Dim doc As Word.Document
 Dim rng As Word.Range
 Dim sty As Word.Style
 
 Dim HideIcon As Boolean
 Dim HideBlock As Boolean

 ''' <summary>
 ''' FirstTime1, FirstTime2 and the two Chg flags are not read in this class; the handlers set the
 ''' Chg flags to True, and Load and UpdateScreen reset them to False.
 ''' </summary>
 Dim FirstTime1 As Boolean
 Dim FirstTime2 As Boolean
 Dim ChgIconSettings As Boolean
 Dim ChgBlockSettings As Boolean

 ''' <summary>
 ''' OK_Button_Click has no Handles clause, so this AddHandler is its only wiring; it must follow
 ''' InitializeComponent, which creates OK_Button.
 ''' </summary>
 Public Sub New()
  InitializeComponent()
  AddHandler OK_Button.Click, AddressOf OK_Button_Click
 End Sub

 Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
  ' Drops the entries built in Load, so after a cancel StyleArray is Nothing rather than holding
  ' this dialog's list.
  StyleArray = Nothing
  Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
  Me.Close()
 End Sub

 Private Sub frmShowHide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
  Dim TempSA As String()
  Dim RefData As String
  Dim StyleCount As Integer

  MsgText.Text = My.Resources.cMsg_ForHelp
  ' Each StyleArray entry is "display name,style name,icon,state", where state is "Icon", "Block"
  ' or anything else for shown; for example "Notes,NoteStyle,note.png,Icon" checks only the icon
  ' box.
  doc = wApp.ActiveDocument

  ' Main BlockStyles power.
  ' This block groups all of the matching LGP Content Block styles into an Array which can be streamlined through later.
  On Error Resume Next

  RefData = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
  StyleArray = New List(Of String)
  LoadStyleArray(doc, RefData, "ILT Blocks", StyleCount)
  LoadStyleArray(doc, RefData, "VILT Blocks", StyleCount)
  LoadStyleArray(doc, RefData, "Custom Blocks", StyleCount)
  LoadStyleArray(doc, RefData, "Data Table Blocks", StyleCount)
  LoadStyleArray(doc, RefData, "Numbered Blocks", StyleCount)
  LoadStyleArray(doc, RefData, "Other Blocks", StyleCount)
  ' Sorting whole strings orders the entries by display name first, and both lists are filled in
  ' this sorted order.
  StyleArray.Sort()

  For Each TempStr In StyleArray
   TempSA = Split(TempStr, ",")
   HiddenIcons.Items.Add(TempSA(0))
   HiddenBlocks.Items.Add(TempSA(0))

   If TempSA(3) = "Icon" Then
    HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, True)
   ElseIf TempSA(3) = "Block" Then
    ' Both lists have just had one item added, so HiddenIcons.Items.Count - 1 is also the new
    ' HiddenBlocks index.
    HiddenBlocks.SetItemChecked(HiddenIcons.Items.Count - 1, True)
    HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, True)
   Else
    HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, False)
    HiddenBlocks.SetItemChecked(HiddenIcons.Items.Count - 1, False)
   End If
  Next

  ' Clears the change flags so they record only what the user does after loading.
  ChgBlockSettings = False
  ChgIconSettings = False
 End Sub
 ''' <summary>
 ''' Hides or shows, per block type, the icons (the pictures in the type's icon style) and the whole
 ''' blocks (the table row holding the icon, or the icon's own paragraph outside a table), as the two
 ''' lists are checked. A hidden block hides its icon too. The new state of each type is kept in its
 ''' StyleArray entry ("Block", "Icon" or "Show").
 ''' </summary>
 Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
  Dim TempSA As String()
  Dim blkRng As Word.Range
  Dim idx As Integer

  TrkChgOff(doc)
  ' Each inline shape is matched by its range's style name against field 1 of the entries; the
  ' first match wins, and a shape with no match keeps idx = -1 and is left as it is.
  For Each iShape As Word.InlineShape In doc.InlineShapes
   rng = iShape.Range
   idx = -1
   For I As Integer = 0 To StyleArray.Count - 1
    If Split(StyleArray(I), ",")(1) = CType(rng.Style, Word.Style).NameLocal Then
     idx = I
     Exit For
    End If
   Next
   If idx >= 0 Then
    HideBlock = HiddenBlocks.GetItemChecked(idx)
    ' A checked block forces its icon hidden; for example, block checked and icon unchecked gives
    ' HideBlock = True and HideIcon = True.
    HideIcon = HiddenIcons.GetItemChecked(idx) Or HideBlock
    If rng.Information(Word.WdInformation.wdWithInTable) Then
     blkRng = rng.Rows(1).Range
    Else
     blkRng = rng.Paragraphs(1).Range
    End If
    ' The block first, so that a shown block keeps its icon hidden where asked.
    blkRng.Font.Hidden = HideBlock
    rng.Font.Hidden = HideIcon
   End If
  Next
  TrkChgReset(doc)

  ' Block wins over Icon when both are checked, so an entry "A,StyA,a.png,Show" with only its icon
  ' checked becomes "A,StyA,a.png,Icon". Join puts back every field Split produced.
  For I As Integer = 0 To StyleArray.Count - 1
   TempSA = Split(StyleArray(I), ",")
   If HiddenBlocks.GetItemChecked(I) Then
    TempSA(3) = "Block"
   ElseIf HiddenIcons.GetItemChecked(I) Then
    TempSA(3) = "Icon"
   Else
    TempSA(3) = "Show"
   End If
   StyleArray(I) = Join(TempSA, ",")
  Next

  Me.DialogResult = System.Windows.Forms.DialogResult.OK
  Me.Close()
 End Sub

 ''' <summary>
 ''' Rebuilds only the named list; any str other than "Blocks" rebuilds HiddenIcons. The other list
 ''' keeps its items and only has its checks reset by the rebuilt list's index, so it must already
 ''' hold one item per entry. Always returns True.
 ''' </summary>
 Private Function UpdateScreen(ByVal str As String) As Boolean
  Dim TempSA As String()

  If str = "Blocks" Then
   HiddenBlocks.Items.Clear()
   For Each TempStr In StyleArray
    TempSA = Split(TempStr, ",")
    HiddenBlocks.Items.Add(TempSA(0))

    If TempSA(3) = "Icon" Then
     HiddenIcons.SetItemChecked(HiddenBlocks.Items.Count - 1, True)
    ElseIf TempSA(3) = "Block" Then
     HiddenBlocks.SetItemChecked(HiddenBlocks.Items.Count - 1, True)
     HiddenIcons.SetItemChecked(HiddenBlocks.Items.Count - 1, True)
    Else
     HiddenIcons.SetItemChecked(HiddenBlocks.Items.Count - 1, False)
     HiddenBlocks.SetItemChecked(HiddenBlocks.Items.Count - 1, False)
    End If
   Next
  Else
   HiddenIcons.Items.Clear()
   For Each TempStr In StyleArray
    TempSA = Split(TempStr, ",")
    HiddenIcons.Items.Add(TempSA(0))

    If TempSA(3) = "Icon" Then
     HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, True)
    ElseIf TempSA(3) = "Block" Then
     HiddenBlocks.SetItemChecked(HiddenIcons.Items.Count - 1, True)
     HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, True)
    Else
     HiddenIcons.SetItemChecked(HiddenIcons.Items.Count - 1, False)
     HiddenBlocks.SetItemChecked(HiddenIcons.Items.Count - 1, False)
    End If
   Next
  End If
  ChgBlockSettings = False
  ChgIconSettings = False
  Return True
 End Function

 Private Sub HideAll_Icons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAll_Icons.CheckedChanged
  ' Acts only when the option turns on; it checks every item of HiddenIcons and leaves
  ' HiddenBlocks as it is.
  If HideAll_Icons.Checked Then
   For I = 0 To HiddenIcons.Items.Count - 1
    HiddenIcons.SetItemChecked(I, True)
   Next
   ChgIconSettings = True
  End If
 End Sub

 Private Sub HideAll_Blocks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HideAll_Blocks.CheckedChanged
  If HideAll_Blocks.Checked Then
   For I = 0 To HiddenBlocks.Items.Count - 1
    HiddenBlocks.SetItemChecked(I, True)
   Next
   ChgBlockSettings = True
  End If
 End Sub

 Private Sub ShowAll_Icons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAll_Icons.CheckedChanged
  If ShowAll_Icons.Checked Then
   For I = 0 To HiddenIcons.Items.Count - 1
    HiddenIcons.SetItemChecked(I, False)
   Next
   ChgIconSettings = True
  End If
 End Sub

 Private Sub ShowAll_Blocks_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowAll_Blocks.CheckedChanged
  If ShowAll_Blocks.Checked Then
   For I = 0 To HiddenBlocks.Items.Count - 1
    HiddenBlocks.SetItemChecked(I, False)
   Next
   ChgBlockSettings = True
  End If
 End Sub

 ''' <summary>
 ''' Selecting an unchecked item clears the preview and sets SelectedIndex to -1, which raises this
 ''' event again; the &gt;= 0 test ends that nested call at once. On Error Resume Next leaves the
 ''' preview unchanged if the entry or resource cannot be read.
 ''' </summary>
 Private Sub HiddenIcons_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiddenIcons.SelectedIndexChanged
  Dim TempSA As String()

  On Error Resume Next

  ChgIconSettings = True
  If HiddenIcons.SelectedIndex >= 0 Then
   If HiddenIcons.GetItemCheckState(HiddenIcons.SelectedIndex) = CheckState.Unchecked Then
    BlockIcon.ImageLocation = ""
    BlockIcon.Image = Nothing
    Me.Refresh()
    HiddenIcons.SelectedIndex = -1
   Else
    TempSA = Split(StyleArray(HiddenIcons.SelectedIndex), ",")
    ' EndsWith is case-sensitive, so "icon.PNG" is looked up as a resource name rather than loaded
    ' as a file from the CR folder.
    If TempSA(2).EndsWith(".png") Or TempSA(2).EndsWith(".tif") Then
     BlockIcon.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & TempSA(2)
    Else
     BlockIcon.Image = My.Resources.ResourceManager.GetObject(TempSA(2))
    End If
   End If
  End If
 End Sub

 Private Sub HiddenBlocks_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HiddenBlocks.SelectedIndexChanged
  Dim TempSA As String()

  On Error Resume Next

  ' Same handling as HiddenIcons_SelectedIndexChanged, driven by HiddenBlocks and using the same
  ' icon field.
  ChgBlockSettings = True
  If HiddenBlocks.SelectedIndex >= 0 Then
   If HiddenBlocks.GetItemCheckState(HiddenBlocks.SelectedIndex) = CheckState.Unchecked Then
    BlockIcon.ImageLocation = ""
    BlockIcon.Image = Nothing
    Me.Refresh()
    HiddenBlocks.SelectedIndex = -1
   Else
    TempSA = Split(StyleArray(HiddenBlocks.SelectedIndex), ",")
    If TempSA(2).EndsWith(".png") Or TempSA(2).EndsWith(".tif") Then
     BlockIcon.ImageLocation = ThisAddIn.LGPUserInterface & "CR\" & TempSA(2)
    Else
     BlockIcon.Image = My.Resources.ResourceManager.GetObject(TempSA(2))
    End If
   End If
  End If
 End Sub

 Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
  ' Opens the help text in a modeless window whose title joins two resource strings with " ... ".
  Dim win As New frmHelp

  win.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmShowHide_ShowHide
  win.RichTextBox1.Text = My.Resources.frmShowHide_Help
  win.Show()
 End Sub
End Class
