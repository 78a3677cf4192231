' Inserts AutoText content blocks from the attached template at the selection, then formats each
' one: it sizes the first row's cells for the document's layout, sets the cell-1 icon, the
' headline text and the column-3 styling from settings looked up by the style of cell 1, and
' places the insertion point. InsertBlock is the central path. It refreshes Start's docLayout and
' docBlock from the document, calls Start.LoadCellWidthVariables, inserts the block, trims the
' third cell and then calls AdjustCellsWidths. The column-table helpers call InsertBlock with val
' 99 and then title the table. Bundles call it with val 7 once for each style listed in a settings
' entry. The row helpers work on whatever table holds the selection.
Option Explicit On
Imports Microsoft.Office.Interop
Module Blocks
''Functions to open content blocks

	Public Function AdjustCellsWidths(ByRef rng As Word.Range, ByVal BlockName As String, ByVal docLayout As String, ByVal docBlock As String, ByVal val As Integer) As Boolean
	''Adjusts table cells widths according to Layout of Document Block
		Dim cell3Extra As Decimal = 0

		' Only a range inside a table with more than one cell is resized; otherwise the method
		' changes nothing and still returns True.
		If rng.Information(Word.WdInformation.wdWithInTable) = True Then
			If rng.Cells.Count > 1 Then
				' docLayout is a String matched against numeric cases, so "1", "3" and "4" select
				' those branches and every other value uses Case Else.
				Select Case docLayout
					Case 1	''Content Block Tables
						' Layout 1 sizes only cells 1 and 2 from Start's widths and leaves any
						' third cell as inserted.
						rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(Start.Cell1Width)
						rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)

					Case 3	''Document Block 1, and 2 Content Blocks in 2 Column Layout
						Select Case BlockName
							' These block names get fixed widths of 0.5 in and 9.3 in, whatever
							' Start holds.
							Case "zLGPIconPicHolder", "zLGPIconCapturePage", "Block,Case Text", "Block,Handout Text", "Block,2-Column Table", "Block,3-Column Table", "Block,4-Column Table"
								rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
								rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(9.3)
							Case Else
								rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(Start.Cell1Width)
								' A row of two cells has no third cell to size or separate.
								If rng.Rows(1).Cells.Count < 3 Then Exit Select
								rng.Rows(1).Cells(3).Width = Common.wApp.InchesToPoints(Start.Cell3Width)
								If rng.Rows(1).Cells.Count = 3 Then
									' When the row has three cells, cell 2 is set to
									' Start.Cell2Width after cell 3 has been sized.
									rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)
								End If
								' The separator is a thin gray50 left border on cell 3, drawn only
								' when Start.Cell3Separator is True; the same border is applied in
								' three later branches.
								If Start.Cell3Separator = True Then
									With rng.Rows(1).Cells(3).Borders(Word.WdBorderType.wdBorderLeft)
										.LineStyle = Word.WdLineStyle.wdLineStyleSingle
										.LineWidth = Word.WdLineWidth.wdLineWidth025pt
										.ColorIndex = Word.WdColorIndex.wdGray50
									End With
								End If
						End Select

					Case 4	''Document Block 1, and 2 Content Blocks in 1 Column Layout
						' Layout 4 always makes cell 1 0.5 in wide; the listed blocks give cell 2
						' 10 in, and all others split 6 in and 4 in across cells 2 and 3.
						rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
						Select Case BlockName
							Case "zLGPIconPicHolder", "zLGPIconCapturePage", "Block,Case Text", "Block,Handout Text", "Block,2-Column Table", "Block,3-Column Table", "Block,4-Column Table"
								rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(10)
							Case Else
								rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(6)
								rng.Rows(1).Cells(3).Width = Common.wApp.InchesToPoints(4)
						End Select

					Case Else	''Default Layout for Document Block 1, and 2 Content Blocks in 2 Column Layout
						Select Case BlockName
							Case "zLGPIconPicHolder", "zLGPIconCapturePage", "Block,Case Text", "Block,Handout Text", "Block,2-Column Table", "Block,3-Column Table", "Block,4-Column Table"
								rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
								rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(6.8)
								' The table blocks also set every column of the nested table in
								' cell 2 to one width: 2 × 3.3, 3 × 2.2 and 4 × 1.65 all total 6.6
								' in, inside cell 2's 6.8 in.
								Select Case BlockName
									Case "Block,2-Column Table"
										rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
										rng.Rows(1).Cells(2).Tables(1).Columns.Width = Common.wApp.InchesToPoints(3.3)
									Case "Block,3-Column Table"
										rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
										rng.Rows(1).Cells(2).Tables(1).Columns.Width = Common.wApp.InchesToPoints(2.2)
									Case "Block,4-Column Table"
										rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
										rng.Rows(1).Cells(2).Tables(1).Columns.Width = Common.wApp.InchesToPoints(1.65)
								End Select
							Case "zLGPIconNbr0", "zLGPIconNbr1", "zLGPIconNbr2", "zLGPIconNbr3", "zLGPIconNbr4", "zLGPIconNbr5", "zLGPIconNbr6", "zLGPIconNbr7", "zLGPIconNbr8", "zLGPIconNbr9", "zLGPIconNbr10"
								' For the numbered icons, val 81 leaves all widths as inserted,
								' val 71 uses fixed inch widths, and any other val uses Start's
								' widths.
								If val = 81 Then
								ElseIf val = 71 Then
									rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(0.5)
									If docBlock = "3" Then
										If rng.Rows(1).Cells.Count = 2 Then
											rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(6.8)
										Else
											' In a three-cell row, cell 2 gets 6.8 in minus cell
											' 3's width so the two together still span 6.8 in;
											' with Cell3Width 2, cell 2 becomes 4.8 in (345.6 pt).
											rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(6.8) - Common.wApp.InchesToPoints(Start.Cell3Width)
											rng.Rows(1).Cells(3).Width = Common.wApp.InchesToPoints(Start.Cell3Width)
											If Start.Cell3Separator = True Then
												With rng.Rows(1).Cells(3).Borders(Word.WdBorderType.wdBorderLeft)
													.LineStyle = Word.WdLineStyle.wdLineStyleSingle
													.LineWidth = Word.WdLineWidth.wdLineWidth025pt
													.ColorIndex = Word.WdColorIndex.wdGray50
												End With
											End If
										End If
									Else
										rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(6.8)
									End If
								Else
									rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(Start.Cell1Width)
									If docBlock = "3" Then
										If rng.Rows(1).Cells.Count = 2 Then
											' A two-cell row in a docBlock "3" document gives cell
											' 2 the combined width of cells 2 and 3, so the row
											' keeps the three-cell total; for example 4.5 + 2.3
											' makes 6.8 in.
											cell3Extra = Start.Cell2Width + Start.Cell3Width
											rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(cell3Extra)
										Else
											rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)
											rng.Rows(1).Cells(3).Width = Common.wApp.InchesToPoints(Start.Cell3Width)
											If Start.Cell3Separator = True Then
												With rng.Rows(1).Cells(3).Borders(Word.WdBorderType.wdBorderLeft)
													.LineStyle = Word.WdLineStyle.wdLineStyleSingle
													.LineWidth = Word.WdLineWidth.wdLineWidth025pt
													.ColorIndex = Word.WdColorIndex.wdGray50
												End With
											End If
										End If
									Else
										rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)
									End If
								End If
							' Every other block name follows the same Start-based sizing as the
							' numbered icons with an unlisted val.
							Case Else
								rng.Rows(1).Cells(1).Width = Common.wApp.InchesToPoints(Start.Cell1Width)
								If docBlock = "3" Then
									If rng.Rows(1).Cells.Count = 2 Then
										cell3Extra = Start.Cell2Width + Start.Cell3Width
										rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(cell3Extra)
									Else
										rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)
										rng.Rows(1).Cells(3).Width = Common.wApp.InchesToPoints(Start.Cell3Width)
										If Start.Cell3Separator = True Then
											With rng.Rows(1).Cells(3).Borders(Word.WdBorderType.wdBorderLeft)
												.LineStyle = Word.WdLineStyle.wdLineStyleSingle
												.LineWidth = Word.WdLineWidth.wdLineWidth025pt
												.ColorIndex = Word.WdColorIndex.wdGray50
											End With
										End If
									End If
								Else
									rng.Rows(1).Cells(2).Width = Common.wApp.InchesToPoints(Start.Cell2Width)
								End If
						End Select
				End Select
			End If
		End If

		' Every path returns True, and InsertBlock ignores the result.
		Return True
	End Function

	Public Function InsertBlock(ByVal name As String, ByVal val As Integer) As Boolean
		''Insert the content block "name" from the attached template at the selection; False when it failed
		' val 99 marks the table blocks, which are sized under their "Block," name and leave the
		' insertion point below the block, as do the bundles (7). Any other val leaves it at the
		' end of the block's content cell.
		Dim doc As Word.Document = Common.wApp.ActiveDocument
		Dim UI As String = ThisAddIn.LGPUserInterface
		Dim tbl As Word.Table
		Dim iRng As Word.Range
		Dim BlockStyle As String
		Dim IconFile As String
		Dim IconVar As String = Nothing
		Dim Setting As String

		Try
			' These values are re-read from the active document on every insert, so
			' AdjustCellsWidths sees this document's layout and not one left over from another
			' document.
			Start.docLayout = getDocVar("docLayout", doc)
			Start.docBlock = getDocVar("docBlock", doc)
			Start.LoadCellWidthVariables()

			' The entry is found by name in the attached template, and its first table is taken as
			' the block; a missing entry or one without a table throws into the Catch.
			tbl = doc.AttachedTemplate.AutoTextEntries(name).Insert(Where:=Common.wApp.Selection.Range, RichText:=True).Tables(1)

			' Only documents with 3-cell blocks keep the third cell.
			If Start.docBlock <> "3" And tbl.Rows(1).Cells.Count = 3 Then
				' Once cell 3 is deleted the row has two cells, so the headline loop and the
				' column-3 check below see only two.
				tbl.Rows(1).Cells(3).Delete()
			End If

			If val = 99 Then
				' With val 99 the "Block," prefix matches the names AdjustCellsWidths expects; for
				' example "2-Column Table" becomes "Block,2-Column Table" and so gets the nested
				' column widths.
				AdjustCellsWidths(tbl.Rows(1).Range, "Block," & name, Start.docLayout, Start.docBlock, val)
			Else
				AdjustCellsWidths(tbl.Rows(1).Range, name, Start.docLayout, Start.docBlock, val)
			End If

			' The icon, headlines and column-3 settings are keyed by the style of cell 1.
			BlockStyle = CType(tbl.Rows(1).Cells(1).Range.Paragraphs(1).Style, Word.Style).NameLocal
			' GetBlockIconFile returns the icon path and may set IconVar to a temporary file name;
			' that file is deleted once the picture is added. An empty path leaves cell 1 alone.
			IconFile = GetBlockIconFile(BlockStyle, IconVar)
			If IconFile <> "" Then
				iRng = tbl.Rows(1).Cells(1).Range
				' An existing picture in cell 1 is deleted and the new one goes where it was;
				' otherwise the new picture goes at the start of the cell.
				If iRng.InlineShapes.Count > 0 Then
					iRng = iRng.InlineShapes(1).Range
					iRng.Delete()
				Else
					iRng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
				End If
				iRng.InlineShapes.AddPicture(IconFile)
				If IconVar <> "" Then Kill(ThisAddIn.LGPUserTempDir & IconVar)
				' The alternative text joins a resource description with the resource string named
				' after the block's style.
				tbl.Rows(1).Cells(1).Range.InlineShapes(1).AlternativeText = My.Resources.acc_Description1 & " " & My.Resources.ResourceManager.GetString(BlockStyle)
			End If

			' Cells 2 and 3 take the headlines the collection gives the block.
			For c As Integer = 2 To tbl.Rows(1).Cells.Count
				' The settings file is read with the section "Cell n Headline" and the block style
				' as key; an empty value keeps the template's headline.
				Setting = Common.wApp.System(UI & ThisAddIn.LGPCBHeadlines, "Cell " & c & " Headline", BlockStyle)
				If Setting <> "" Then
					iRng = tbl.Rows(1).Cells(c).Range.Paragraphs(1).Range
					' Dropping the paragraph mark from the range lets the text be replaced while
					' the paragraph and its style stay.
					iRng.MoveEnd(Word.WdUnits.wdCharacter, -1)
					iRng.Text = Setting
				End If
			Next

			If tbl.Rows(1).Cells.Count = 3 Then
				' "Nothing" leaves column 3 unshaded; a colour is an OLE value.
				Setting = Common.wApp.System(UI & ThisAddIn.LGPBlockColumn3Shading, "Content Blocks", BlockStyle)
				If Setting <> "" And Setting <> "Nothing" Then
					' CInt of a value that is not numeric throws, and the error is reported
					' through the Catch.
					tbl.Rows(1).Cells(3).Shading.BackgroundPatternColor = CInt(Setting)
				End If
				' The first paragraph of column 3 is its title, the rest its text.
				Setting = Common.wApp.System(UI & ThisAddIn.LGPBlockColumn3TitleStyle, "Content Blocks", BlockStyle)
				If Setting <> "" Then
					tbl.Rows(1).Cells(3).Range.Paragraphs(1).Style = Setting
				End If
				Setting = Common.wApp.System(UI & ThisAddIn.LGPBlockColumn3TextStyle, "Content Blocks", BlockStyle)
				If Setting <> "" Then
					' The loop starts at 2 because paragraph 1 takes the title style set above.
					For p As Integer = 2 To tbl.Rows(1).Cells(3).Range.Paragraphs.Count
						tbl.Rows(1).Cells(3).Range.Paragraphs(p).Style = Setting
					Next
				End If
			End If

			' For tables (99) and bundle members (7), collapsing the whole table range puts the
			' insertion point after the table, so the next bundle block is inserted below the
			' previous one; otherwise it lands at the end of cell 2's text, before the end-of-cell
			' mark.
			If val = 99 Or val = 7 Then
				iRng = tbl.Range
			Else
				iRng = tbl.Rows(1).Cells(2).Range
				iRng.MoveEnd(Word.WdUnits.wdCharacter, -1)
			End If
			iRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
			iRng.Select()
			Return True
		Catch ex As Exception
			' After the message the function falls out of the Try and returns the default False.
			MsgBox(My.Resources.mod_Blocks_InsertError & vbCr & ex.Message, vbExclamation + vbOKOnly, ThisAddIn.LGPVersion)
		End Try
	End Function

	Public Function TableTwoColumn() As Boolean
		''Insert NEW 2 Column Table Block
		Dim Success As Boolean = True

		If Not InsertBlock("2-Column Table", 99) Then Return False

		' Moving up four lines from below the inserted table is expected to land inside it, so
		' that Selection.Tables(1) is the new table.
		Common.wApp.Selection.MoveUp(Unit:=Word.WdUnits.wdLine, Count:=4)

		' Table.Title exists from Word version 14.0, so the title and the repeating heading row
		' are set only when this check passes.
		If Common.wApp.Version >= "14.0" Then
			Common.wApp.Selection.Tables(1).Title = My.Resources.rLbl_pDoc_Clk2Column
			Common.wApp.Selection.Tables(1).Rows(1).HeadingFormat = True
		End If
		Return Success

	End Function

	Public Function TableThreeColumn() As Boolean
		''Insert NEW 3-Column Table Block

		Dim Success As Boolean = True

		' Same steps as TableTwoColumn, with the 3-column block and title.
		If Not InsertBlock("3-Column Table", 99) Then Return False

		Common.wApp.Selection.MoveUp(Unit:=Word.WdUnits.wdLine, Count:=4)

		If Common.wApp.Version >= "14.0" Then
			Common.wApp.Selection.Tables(1).Title = My.Resources.rLbl_pDoc_Clk3Column
			Common.wApp.Selection.Tables(1).Rows(1).HeadingFormat = True
		End If

		Return Success

	End Function


	Public Function TableFourColumn() As Boolean
		''Insert NEW 4-Column Table Block
		Dim Success As Boolean = True

		' Same steps as TableTwoColumn, with the 4-column block and title.
		If Not InsertBlock("4-Column Table", 99) Then Return False

		Common.wApp.Selection.MoveUp(Unit:=Word.WdUnits.wdLine, Count:=4)

		If Common.wApp.Version >= "14.0" Then
			Common.wApp.Selection.Tables(1).Title = My.Resources.rLbl_pDoc_Clk4Column
			Common.wApp.Selection.Tables(1).Rows(1).HeadingFormat = True
		End If

		Return Success

	End Function

	Public Function InsertTblRow() As Boolean
	''Add Row Below to End of Table

		If Common.wApp.Selection.Information(Word.WdInformation.wdWithInTable) = False Then
			Beep()
			MsgBox(My.Resources.mod_Blocks_NotInTable, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
			Return False
		Else
			' The first cell of the current row goes through the clipboard, replacing its
			' contents, and is pasted into the first cell of the new row, which the selection
			' occupies after InsertRowsBelow.
			Common.wApp.Selection.Rows(1).Range.Cells(1).Range.Copy()
			Common.wApp.Selection.InsertRowsBelow()
			Common.wApp.Selection.Rows(1).Range.Cells(1).Range.Paste()
			Return True
		End If
	End Function

	Public Function DeleteTblRow() As Boolean
		''Delete current or selected rows from table

		Dim rng As Word.Range

		If Common.wApp.Selection.Information(Word.WdInformation.wdWithInTable) = False Then
			Beep()
			MsgBox(My.Resources.mod_Blocks_NotInTable, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
			Return False
		Else
			' Several selected rows are deleted from last to first so the lower indices still
			' point at the right rows while rows are removed.
			If Common.wApp.Selection.Rows.Count > 1 Then
				rng = Common.wApp.Selection.Range
				For rws As Integer = rng.Rows.Count To 1 Step -1
					rng.Rows(rws).Delete()
				Next
			Else
				rng = Common.wApp.Selection.Rows(1).Range
				rng.Select()
				Common.wApp.Selection.Rows(1).Delete()
			End If

			Return True
		End If
	End Function

	Private Function UpdateGraphicCues(ByRef BlockName As Object) As Boolean
		''Replace Graphic in Cell with selected Content Block Graphic
		Dim CBlockGraphic As String = Nothing
		Dim FileName As String = Nothing

		Dim doc As Word.Document = Common.wApp.ActiveDocument
		' Exactly one inline picture must be selected; it is replaced through the selection with
		' the icon for BlockName, and any temporary icon file is then deleted.
		If Common.wApp.Selection.InlineShapes.Count <> 1 Then
			MsgBox(My.Resources.cMsg_InvalidSelection, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
			Return False
		Else
			CBlockGraphic = Common.GetBlockIconFile(BlockName, FileName)
			Common.wApp.Selection.InlineShapes.AddPicture(CBlockGraphic)
			If FileName <> "" Then
				Kill((ThisAddIn.LGPUserTempDir & FileName))
			End If
			Return True
		End If
	End Function

	Public Function InsertCBlkBundle(ByRef Str As String) As Boolean
		Dim CBBClik As String = Nothing
		Dim CBBFile As String = Nothing
		Dim CBBDesc As String = Nothing
		Dim CBBStyle As String = Nothing

		Dim myCLIKstringarray() As String = Nothing
		Dim myFILEstringarray() As String = Nothing
		Dim myDESCstringarray() As String = Nothing
		Dim myStylestringarray() As String = Nothing

		Dim XMLPath As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks
		Dim section As String = "Bundles"	''Bundles XML Node

		Dim k As Integer
		Dim BlockArray() As String

		' The four entries are keys in the "Bundles" section, each suffixed with Str, and each
		' holds a "|"-separated list.
		CBBClik = Common.wApp.System.PrivateProfileString(XMLPath, section, ("BundleClik" & Str))
		CBBFile = Common.wApp.System.PrivateProfileString(XMLPath, section, ("BundleFile" & Str))
		CBBDesc = Common.wApp.System.PrivateProfileString(XMLPath, section, ("BundleDesc" & Str))
		CBBStyle = Common.wApp.System.PrivateProfileString(XMLPath, section, ("BundleStyle" & Str))

		' A String compared to Nothing is also equal to "", so a missing or empty entry returns
		' False before any block is inserted.
		If CBBClik = Nothing Then
			Return False
		End If
		If CBBFile = Nothing Then
			Return False
		End If
		If CBBDesc = Nothing Then
			Return False
		End If
		If CBBStyle = Nothing Then
			Return False
		End If

		myCLIKstringarray = Split(CBBClik, "|")
		myFILEstringarray = Split(CBBFile, "|")
		myDESCstringarray = Split(CBBDesc, "|")
		myStylestringarray = Split(CBBStyle, "|")

		BlockArray = myStylestringarray
		' Only the style list drives insertion; for example "A|B|C" inserts blocks A, B and C in
		' that order, each with val 7. The function returns True whatever InsertBlock returns.
		For k = 0 To BlockArray.Count - 1
			Call InsertBlock(BlockArray(k), 7)
		Next

		Return True

	End Function

End Module
