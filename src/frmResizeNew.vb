' Provides a Word dialog that resizes pictures and adds, changes or removes their borders. Load
' fills the border and scale controls, and it picks all-document or selective mode depending on
' whether the selection is empty. The radio-button and text handlers then keep the form-level
' colour, width and style fields, and the enabled state of the inputs, in step. loopThruShapes
' walks the inline pictures of the range held in rng and filters them by paragraph style. It hands
' each match to SetImageSizeAndBorder, which applies the border choice and then one of three
' sizing modes (percent, width or height). SetSelectionSizeAndBoarder does the same work for a
' floating shape.
Imports Microsoft.Office.Core
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word

Partial Public Class frmResizeNew
    Dim bFrame As Boolean = False
    Dim tCnt As Integer = 0
    Dim pCnt As Integer = 0
    Dim pCntr As Integer = 0
    ''' <summary>
    ''' Base style name of the picture cells that count as slide images; loopThruShapes compares
    ''' style names literally rather than through this field.
    ''' </summary>
    Dim stylename As String = "zLGPIconLCD"
    Dim iSize As String
    Dim rDoc As Word.Document
    Dim rng As Word.Range
    Dim iRng As Word.Range
    ''' <summary>
    ''' Running counter shown in the progress text. loopThruShapes increments it once for each
    ''' picture it resizes.
    ''' </summary>
    Dim sldNbr As Integer = 0
    Dim done As Boolean = False
    Dim SlideSize As Integer = 0
    Dim nTag As Boolean = False
    ''' <summary>
    ''' Passed by reference into the sizing routines. SetImageSizeAndBorder2 reads it as the target
    ''' ScaleHeight when the percent is 100, and treats an empty string as 100.
    ''' </summary>
    Private scaleSize As String
    ''' <summary>
    ''' Decides the dialog result when the Cancel button closes the form: OK if set, Cancel
    ''' otherwise.
    ''' </summary>
    Private doneOK As Boolean
    Dim colorIndex As Single
    Dim lineWidth As Integer
    ''' <summary>
    ''' Applied to the border's Line.Style and Line.Weight together with lineWidth; Load sets both
    ''' to 1.
    ''' </summary>
    Dim lineStyle As Single
    ''' <summary>
    ''' Border colour components, each held in 0 to 255. The colour presets and the R, G and B text
    ''' handlers are the only places that change them.
    ''' </summary>
    Dim Rcolor As Integer
    Dim Gcolor As Integer
    Dim Bcolor As Integer

    Public Sub New()
        InitializeComponent()
        ' These three buttons are wired here rather than with Handles clauses. Adding Handles to
        ' their methods as well would make each click run the handler twice.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
        AddHandler Mark_Button.Click, AddressOf Mark_Button_Click
        AddHandler Remove_Button.Click, AddressOf Remove_Button_Click
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        ' The Cancel button still reports OK when doneOK is set, so callers can tell that changes
        ' were applied before the form closed.
        If doneOK Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel
        End If
        Me.Close()
    End Sub


    Private Sub UserForm_QueryClose(cancel As Integer, CloseMode As Integer)
        ' A CloseMode of 0 means the window's own close control was used. The user is beeped and
        ' pointed to the Close button, and cancel is set.
        If CloseMode = 0 Then
            Beep()
            MsgText.Text = "Use the ""Close"" button."
            cancel = True
        End If
    End Sub

    Private Sub loopThruShapes()
        Dim oShape As InlineShape
        Dim oShapes As InlineShapes = rng.InlineShapes()
        Dim oStyle As Word.Style
        ' With Resume Next, a failing COM call on one shape moves on to the next statement instead
        ' of stopping the whole loop.
        On Error Resume Next
        For Each oShape In oShapes
            ' Only embedded or linked pictures are considered; other inline shapes such as OLE
            ' objects are skipped.
            If (oShape.Type = WdInlineShapeType.wdInlineShapePicture) Or (oShape.Type = WdInlineShapeType.wdInlineShapeLinkedPicture) Then
                'verifying the Style for selective is simple since it is a PowerPoint picture...
                oStyle = CType(oShape.Range.Style, Word.Style)
                ' InStr returns 0 when the text is absent, so any picture whose paragraph style
                ' name lacks the zLGPIcon prefix is skipped.
                If InStr(1, oStyle.NameLocal, "zLGPIcon") = 0 Then
                    Continue For
                End If
                'verifying the Style for New Code - Selective is more difficult since the picture is in a table...
                If oShape.Range.Information(Word.WdInformation.wdWithInTable) = True Then
                    ' The three option branches differ only in which cell styles they accept:
                    ' slide style only, the two picture styles only, or all three.
                    If pptImages.Checked Then
                        oStyle = CType(oShape.Range.Rows(1).Cells(1).Range.Style, Word.Style)
                        If oStyle.NameLocal = "zLGPIconLCD" Then
                            MsgText.Text = My.Resources.frmResize_Slide & " " & sldNbr
                            ' Refresh repaints the progress text now, because the form does not
                            ' get to process paint messages while this loop runs.
                            Me.Refresh()
                            SetImageSizeAndBorder(rDoc, oShape.Range, scaleSize)
                            sldNbr = sldNbr + 1
                        End If
                    ElseIf picImages.Checked Then
                        oStyle = CType(oShape.Range.Rows(1).Cells(1).Range.Style, Word.Style)
                        If oStyle.NameLocal = "zLGPIconPictureImage" Or oStyle.NameLocal = "zLGPIconPicHolder" Then
                            MsgText.Text = My.Resources.frmResize_Picture & " " & sldNbr
                            Me.Refresh()
                            SetImageSizeAndBorder(rDoc, oShape.Range, scaleSize)
                            sldNbr = sldNbr + 1
                        End If
                    Else
                        oStyle = CType(oShape.Range.Rows(1).Cells(1).Range.Style, Word.Style)
                        If oStyle.NameLocal = "zLGPIconPictureImage" Or oStyle.NameLocal = "zLGPIconLCD" Or oStyle.NameLocal = "zLGPIconPicHolder" Then
                            MsgText.Text = My.Resources.frmResize_Image & " " & sldNbr
                            Me.Refresh()
                            SetImageSizeAndBorder(rDoc, oShape.Range, scaleSize)
                            sldNbr = sldNbr + 1
                        End If
                    End If
                End If
            End If
        Next
    End Sub

    Private Sub SetImageSizeAndBorder2(ByRef rDoc As Word.Document, ByRef iRng As Word.Range, ByRef scaleSize As String)
        On Error Resume Next
        ' Returns early if the range holds no inline shape, since every later step addresses
        ' InlineShapes(1).
        If iRng.InlineShapes.Count = 0 Then Return
        Dim app As Word.Application = Common.wApp.Application
        Dim Scale As Single
        Dim scaleone As Single
        Dim nSize As Single
        Dim scl As Integer
        ' These defaults change Word's application-wide options for new borders, not just this
        ' picture.
        With app.Options
            .DefaultBorderLineStyle = Word.WdLineStyle.wdLineStyleSingle
            .DefaultBorderLineWidth = Word.WdLineWidth.wdLineWidth025pt
            .DefaultBorderColor = Word.WdColor.wdColorAutomatic
        End With
        If Border_Color_Auto.Checked Then
            iRng.InlineShapes(1).Line.Visible = MsoTriState.msoTrue
        Else
            iRng.InlineShapes(1).Line.Visible = MsoTriState.msoFalse
        End If
        iRng.InlineShapes(1).LockAspectRatio = MsoTriState.msoTrue
        ' An empty scaleSize falls back to 100. Any other text is converted implicitly to Single,
        ' e.g. "80" gives 80.
        If scaleSize = "" Then
            scaleone = 100
        Else
            scaleone = scaleSize
        End If
        Scale = iRng.InlineShapes(1).ScaleHeight
        scl = CInt(Percent_Amount.Text)
        ' At exactly 100 percent, the height scale is reset to scaleone instead of being
        ' multiplied. Otherwise the current scale is multiplied, e.g. ScaleHeight 80 with
        ' Percent_Amount 50 gives 80 × 0.5 = 40.
        If scl = 100 Then
            iRng.InlineShapes(1).ScaleHeight = scaleone
            Exit Sub
        End If
        Dim nScale As Single = scl / 100
        Scale = Scale * nScale
        iRng.InlineShapes(1).ScaleHeight = Scale
    End Sub

    Private Sub FindResolution(ByRef rDoc As Word.Document, ByRef iRng As Word.Range)
        Try
            Dim nHeight As Single
            Dim hIn As Single                   'height in inches/centimeters
            Dim nPixels As Single               'current DPI 
            Dim objScreen As Object
            iRng.InlineShapes(1).LockAspectRatio = MsoTriState.msoTrue
            If iRng.InlineShapes(1).ScaleWidth = 100 Then
                nHeight = iRng.InlineShapes(1).Height
                hIn = Common.wApp.PointsToInches(nHeight)
                ' PointsToPixels over 72 points gives pixels per inch. E.g. 144 pt mapping to 192
                ' pixels gives 192 × 72 / 144 = 96.
                nPixels = CSng(Common.wApp.PointsToPixels(nHeight, vertical:=True) * 72 / (nHeight))
            Else
                ' Divides out the current scale to recover the unscaled height. E.g. Height 144 at
                ' ScaleHeight 50 gives 144 / 0.5 = 288 pt, which is 4 inches.
                nHeight = iRng.InlineShapes(1).Height / (iRng.InlineShapes(1).ScaleHeight / 100)
                hIn = Common.wApp.PointsToInches(nHeight)
                nPixels = CSng(Common.wApp.PointsToPixels(nHeight, vertical:=True) * 72 / (nHeight))
                ' The ppi is then divided by the same scale fraction. At 50 percent this doubles
                ' it, e.g. 96 becomes 192.
                nPixels = nPixels / (iRng.InlineShapes(1).ScaleHeight / 100)
            End If
            MsgBox("ppi = " & nPixels.ToString() & ", height = " & hIn.ToString() & " inches")
        Catch ex As Exception
            MsgBox("FindResolution Error:" & vbCr & ex.Message, vbExclamation)
        End Try
    End Sub

    Private Sub FormatSlide(iRng As Word.Range, showFrame As Boolean)
        If iRng.InlineShapes.Count = 0 Then Return
        Dim Scale As Single
        Dim nSize As Single
        Dim scl As Integer
        Scale = iRng.InlineShapes(1).ScaleHeight
        Try
            If showFrame Then iRng.InlineShapes(1).Line.Visible = MsoTriState.msoTrue Else iRng.InlineShapes(1).Line.Visible = MsoTriState.msoFalse
            scl = CInt(Percent_Amount.Text)
            ' Here the percent is added to the current height scale rather than multiplied, e.g.
            ' ScaleHeight 80 plus 10 gives 90.
            nSize = Scale + scl
            ' Locking the aspect ratio first makes the width follow the new height scale.
            iRng.InlineShapes(1).LockAspectRatio = MsoTriState.msoTrue
            iRng.InlineShapes(1).ScaleHeight = nSize
        Catch ex As Exception
            MsgBox("frmResize_FormatSlide" & vbCr & ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, ThisAddIn.LGPVersion)
        End Try
    End Sub

    Private Sub frmResize_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ThisAddIn.ProductName = "Elements Pro" Then
            WrittenHelpLogo.Image = My.Resources.LGP_Elements_Small
        End If
        MsgText.Text = My.Resources.cMsg_ForHelp
        Border_Color_Auto.BackColor = Color.FromArgb(179, 179, 179)
        Border_Color_Blue.BackColor = Color.FromArgb(153, 204, 255)
        Border_Color_Green.BackColor = Color.FromArgb(153, 204, 0)
        Border_Color_Red.BackColor = Color.FromArgb(255, 153, 204)
        Border_Style.Items.Add("Single")
        Border_Style.Items.Add("ThinThin")
        Border_Style.Items.Add("ThinThick")
        Border_Style.Items.Add("ThickThin")
        Border_Style.Items.Add("ThinThickThin")
        Border_Style.Items.Add("Mixed")
        Border_Width.Items.Add("1")
        Border_Width.Items.Add("2")
        Border_Width.Items.Add("3")
        Border_Width.Items.Add("4")
        Border_Width.SelectedIndex = 0
        Border_Style.SelectedIndex = 0
        colorIndex = &HB3B3B3
        lineStyle = 1
        lineWidth = 1
        Rcolor = 179
        Gcolor = 179
        Bcolor = 179
        Border_Color_R.Text = Rcolor
        Border_Color_G.Text = Gcolor
        Border_Color_B.Text = Bcolor
        Border_Color_Sample.BackColor = Color.FromArgb(Rcolor, Gcolor, Bcolor)
        ' A collapsed selection (start equals end) defaults to adjusting the whole document; any
        ' selected text defaults to the selective mode.
        If Common.wApp.Selection.Range.Start = Common.wApp.Selection.Range.End Then Adj_All.Checked = True Else Adj_Selective.Checked = True
        ' A MeasurementUnit of 0 is inches. Every other unit is labelled centimeters, matching the
        ' two conversion branches used when sizing.
        If Common.wApp.Options.MeasurementUnit = 0 Then Scale_Inches.Text = "Inches" Else Scale_Inches.Text = "Centimeters"
        ' PerformClick checks Scale_Percent, and its CheckedChanged handler then enables the
        ' percent box and disables the width/height inputs.
        Scale_Percent.PerformClick()
        Border_NoChange.Checked = True
    End Sub

    Private Sub WrittenHelpLogo_Click(sender As Object, e As EventArgs) Handles WrittenHelpLogo.Click
        Dim HelpForm As New frmHelp
        HelpForm.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.frmResize_Image
        HelpForm.RichTextBox1.Text = My.Resources.frmResize_Help
        HelpForm.Show()
    End Sub

    Private Sub SetImageSizeAndBorder(doc As Document, picRng As Range, ByRef scaleSize As String)
        On Error Resume Next
        If picRng.InlineShapes.Count = 0 Then Return
        ' If neither Border_Add nor Border_Remove is checked, as with the Border_NoChange default,
        ' the existing border is left alone.
        If Border_Add.Checked Then
            picRng.InlineShapes(1).Line.Visible = MsoTriState.msoTrue
            picRng.InlineShapes(1).Line.ForeColor.RGB = RGB(Rcolor, Gcolor, Bcolor)
            picRng.InlineShapes(1).Line.Style = lineStyle
            picRng.InlineShapes(1).Line.Weight = lineWidth
            picRng.InlineShapes(1).Shadow.Visible = MsoTriState.msoFalse
        ElseIf Border_Remove.Checked Then
            picRng.InlineShapes(1).Line.Visible = MsoTriState.msoFalse
        End If
        ' The aspect ratio is locked before sizing, so setting only the width or only the height
        ' also scales the other dimension.
        picRng.InlineShapes(1).LockAspectRatio = MsoTriState.msoTrue
        Dim Scale As Single
        Dim nSize As Single
        Dim scl As Integer
        ' Percent mode multiplies the current width scale, e.g. ScaleWidth 100 with Percent_Amount
        ' 75 gives 75. Repeated runs compound, so 75 then 75 again gives 56.25.
        If Scale_Percent.Checked Then
            Scale = picRng.InlineShapes(1).ScaleWidth
            scl = CInt(Percent_Amount.Text)
            Dim nScale As Single = scl / 100
            Scale = Scale * nScale
            picRng.InlineShapes(1).ScaleWidth = Scale
            If picRng.Information(Word.WdInformation.wdWithInTable) = True And Not (picRng.Tables(1).AllowAutoFit) Then
                If picRng.InlineShapes(1).Width + picRng.InlineShapes(1).Line.Weight > picRng.Cells(1).Width - 10 Then
                    picRng.InlineShapes(1).Width = picRng.Cells(1).Width - 10 - picRng.InlineShapes(1).Line.Weight
                End If
            End If
        ElseIf Scale_Width.Checked Then
            Scale = CSng(Scale_Amount.Text)
            ' Converts the typed amount to points: pixels when chosen, otherwise inches if that is
            ' the document unit, and centimeters for any other unit.
            If Scale_Pixels.Checked Then
                Scale = Common.wApp.PixelsToPoints(Scale)
            ElseIf Common.wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                Scale = Common.wApp.InchesToPoints(Scale)
            Else
                Scale = Common.wApp.CentimetersToPoints(Scale)
            End If
            picRng.InlineShapes(1).Width = Scale
            If picRng.Information(Word.WdInformation.wdWithInTable) = True And Not (picRng.Tables(1).AllowAutoFit) Then
                If picRng.InlineShapes(1).Width + picRng.InlineShapes(1).Line.Weight > picRng.Cells(1).Width - 10 Then
                    picRng.InlineShapes(1).Width = picRng.Cells(1).Width - 10 - picRng.InlineShapes(1).Line.Weight
                End If
            End If
        Else
            ' Height mode sets the height in points. Because the aspect ratio is locked the width
            ' grows with it, so the same cell-fit check on width follows.
            nSize = CSng(Scale_Amount.Text)
            If Scale_Pixels.Checked Then
                nSize = Common.wApp.PixelsToPoints(nSize)
            ElseIf Common.wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                nSize = Common.wApp.InchesToPoints(nSize)
            Else
                nSize = Common.wApp.CentimetersToPoints(nSize)
            End If
            picRng.InlineShapes(1).Height = nSize
            If picRng.Information(Word.WdInformation.wdWithInTable) = True And Not (picRng.Tables(1).AllowAutoFit) Then
                If picRng.InlineShapes(1).Width + picRng.InlineShapes(1).Line.Weight > picRng.Cells(1).Width - 10 Then
                    picRng.InlineShapes(1).Width = picRng.Cells(1).Width - 10 - picRng.InlineShapes(1).Line.Weight
                End If
            End If
        End If
    End Sub

    Private Sub SetSelectionSizeAndBoarder(ByRef shp As Word.Shape, ByRef scaleSize As String)
        Dim Scale As Single
        Dim nSize As Single
        Dim scl As Integer
        ' GoTo 0 turns error trapping off, so a failing COM call here raises to the caller instead
        ' of being skipped.
        On Error GoTo 0
        If Border_Add.Checked Then
            ' The border is applied to the whole selection's ShapeRange, while the sizing below
            ' acts only on shp.
            Common.wApp.Selection.ShapeRange.Line.Visible = MsoTriState.msoTrue
            Common.wApp.Selection.ShapeRange.Line.ForeColor.RGB = RGB(Rcolor, Gcolor, Bcolor)
            Common.wApp.Selection.ShapeRange.Line.Style = lineStyle
            Common.wApp.Selection.ShapeRange.Line.Weight = lineWidth
        ElseIf Border_Remove.Checked Then
            Common.wApp.Selection.ShapeRange.Line.Visible = MsoTriState.msoFalse
        End If
        shp.LockAspectRatio = MsoTriState.msoTrue
        ' Percent mode works on the absolute width in points, e.g. 200 pt at 50 gives 100 pt.
        If Scale_Percent.Checked Then
            Scale = shp.Width
            scl = CInt(Percent_Amount.Text)
            Dim nScale As Single = scl / 100
            Scale = Scale * nScale
            shp.Width = Scale
        ElseIf Scale_Width.Checked Then
            Scale = CSng(Scale_Amount.Text)
            ' Unlike SetImageSizeAndBorder, the unit is chosen from Scale_Inches: when it is
            ' checked, the document unit decides between inches and centimeters; otherwise the
            ' amount is taken as pixels.
            If Scale_Inches.Checked = True Then
                If Common.wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    shp.Width = Common.wApp.InchesToPoints(Scale)
                Else
                    shp.Width = Common.wApp.CentimetersToPoints(Scale)
                End If
            Else
                shp.Width = Common.wApp.PixelsToPoints(Scale)
            End If
        Else
            nSize = CSng(Scale_Amount.Text)
            If Scale_Inches.Checked = True Then
                If Common.wApp.Options.MeasurementUnit = WdMeasurementUnits.wdInches Then
                    shp.Height = Common.wApp.InchesToPoints(nSize)
                Else
                    shp.Height = Common.wApp.CentimetersToPoints(nSize)
                End If
            Else
                shp.Height = Common.wApp.PixelsToPoints(nSize)
            End If
        End If
        ' Collapsing to the end leaves the cursor after the shape, so the shape is no longer
        ' selected.
        Common.wApp.Selection.Collapse(WdCollapseDirection.wdCollapseEnd)
    End Sub

    Private Sub Scale_Percent_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_Percent.CheckedChanged
        ' Only the checked side acts. The handler for the radio being unchecked does nothing, and
        ' the newly checked option sets the enabled state.
        If Scale_Percent.Checked Then
            Scale_Pixels.Enabled = False
            Scale_Inches.Enabled = False
            Scale_Amount.Enabled = False
            Percent_Amount.Enabled = True
            Percent_Amount.Focus()
        End If
    End Sub

    Private Sub Scale_Width_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_Width.CheckedChanged
        If Scale_Width.Checked Then
            Scale_Pixels.Enabled = True
            Scale_Inches.Enabled = True
            Scale_Amount.Enabled = True
            Percent_Amount.Enabled = False
            Scale_Amount.Focus()
        End If
    End Sub

    Private Sub Scale_Height_CheckedChanged(sender As Object, e As EventArgs) Handles Scale_Height.CheckedChanged
        If Scale_Height.Checked Then
            Scale_Pixels.Enabled = True
            Scale_Inches.Enabled = True
            Scale_Amount.Enabled = True
            Percent_Amount.Enabled = False
            Scale_Amount.Focus()
        End If
    End Sub

    Private Sub Border_Color_Auto_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Auto.CheckedChanged
        If Border_Color_Auto.Checked Then
            ' Each colour preset also checks Border_Add, so picking a colour implies adding a
            ' border. Writing the R, G and B boxes fires their TextChanged handlers, which repaint
            ' the sample.
            colorIndex = &HB3B3B3
            Border_Add.Checked = True
            Rcolor = 179
            Gcolor = 179
            Bcolor = 179
            Border_Color_R.Text = Rcolor
            Border_Color_G.Text = Gcolor
            Border_Color_B.Text = Bcolor
        End If
    End Sub

    Private Sub Border_Color_Blue_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Blue.CheckedChanged
        If Border_Color_Blue.Checked Then
            colorIndex = &HFFCC99
            Border_Add.Checked = True
            Rcolor = 153
            Gcolor = 204
            Bcolor = 255
            Border_Color_R.Text = Rcolor
            Border_Color_G.Text = Gcolor
            Border_Color_B.Text = Bcolor
        End If
    End Sub

    Private Sub Border_Color_Red_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Red.CheckedChanged
        If Border_Color_Red.Checked Then
            colorIndex = &HCC99FF
            Border_Add.Checked = True
            Rcolor = 255
            Gcolor = 153
            Bcolor = 204
            Border_Color_R.Text = Rcolor
            Border_Color_G.Text = Gcolor
            Border_Color_B.Text = Bcolor
        End If
    End Sub

    Private Sub Border_Color_Green_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_Green.CheckedChanged
        If Border_Color_Green.Checked Then
            colorIndex = &HCC99
            Border_Add.Checked = True
            Rcolor = 153
            Gcolor = 204
            Bcolor = 0
            Border_Color_R.Text = Rcolor
            Border_Color_G.Text = Gcolor
            Border_Color_B.Text = Bcolor
        End If
    End Sub

    Private Sub Border_Color_R_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_R.TextChanged
        ' Non-numeric or out-of-range text keeps the previous component value. Each value has to be 0 to 255,
        ' because Color.FromArgb throws outside that range.
        If IsNumeric(Border_Color_R.Text) AndAlso CDbl(Border_Color_R.Text) >= 0 AndAlso CDbl(Border_Color_R.Text) <= 255 Then
            Rcolor = CInt(Border_Color_R.Text)
            Border_Color_Sample.BackColor = Color.FromArgb(Rcolor, Gcolor, Bcolor)
        End If
    End Sub

    Private Sub Border_Color_G_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_G.TextChanged
        ' CInt rounds decimal input to the nearest whole number, e.g. "12.6" stores 13, while the
        ' range check runs on the unrounded value.
        If IsNumeric(Border_Color_G.Text) AndAlso CDbl(Border_Color_G.Text) >= 0 AndAlso CDbl(Border_Color_G.Text) <= 255 Then
            Gcolor = CInt(Border_Color_G.Text)
            Border_Color_Sample.BackColor = Color.FromArgb(Rcolor, Gcolor, Bcolor)
        End If
    End Sub

    Private Sub Border_Color_B_TextChanged(sender As Object, e As EventArgs) Handles Border_Color_B.TextChanged
        If IsNumeric(Border_Color_B.Text) AndAlso CDbl(Border_Color_B.Text) >= 0 AndAlso CDbl(Border_Color_B.Text) <= 255 Then
            Bcolor = CInt(Border_Color_B.Text)
            Border_Color_Sample.BackColor = Color.FromArgb(Rcolor, Gcolor, Bcolor)
        End If
    End Sub

    Private Sub Border_Color_RGB_CheckedChanged(sender As Object, e As EventArgs) Handles Border_Color_RGB.CheckedChanged
        If Border_Color_RGB.Checked Then
            ' Choosing a custom RGB colour also switches the border action to add.
            Border_Add.Checked = True
        End If
    End Sub

    Private Sub Adj_All_CheckedChanged(sender As Object, e As EventArgs) Handles Adj_All.CheckedChanged
        If Adj_All.Checked Then
            ' Mark and Remove are enabled only in marked mode; the all-document and selective
            ' modes disable both.
            Mark_Button.Enabled = False
            Remove_Button.Enabled = False
        End If
    End Sub

    Private Sub Adj_Marked_CheckedChanged(sender As Object, e As EventArgs) Handles Adj_Marked.CheckedChanged
        If Adj_Marked.Checked Then
            Mark_Button.Enabled = True
            Remove_Button.Enabled = True
        End If
    End Sub

    Private Sub Adj_Selective_CheckedChanged(sender As Object, e As EventArgs) Handles Adj_Selective.CheckedChanged
        If Adj_Selective.Checked Then
            Mark_Button.Enabled = False
            Remove_Button.Enabled = False
        End If
    End Sub

    Private Sub Border_Width_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Border_Width.SelectedIndexChanged
        ' Any change of width selection switches the border action to add, just as choosing a
        ' colour does.
        Border_Add.Checked = True
    End Sub

    Private Sub VideoHelpIcon_Click(sender As Object, e As EventArgs) Handles VideoHelpIcon.Click
        ' Process.Start with a web address opens it in the system's default browser.
        System.Diagnostics.Process.Start("https://www.help-videos.example/ribbon-help-videos/v/resize-and-border-pictures")
    End Sub
End Class
