' Lets the user rename six terms across a fixed set of Word template files, and remembers which
' names are in use. On load, the six current names are read from fName under section "Names" into
' the Current boxes. Update fills any blank Replace box with its current value and runs
' UpdateMasters; only if that succeeds are the new names written back and moved into the Current
' boxes. UpdateMasters fills fileNameArray through LoadFileNameTable, then opens each file in
' turn, calls ReplaceName for each changed term, and saves and closes the file. Terms 1 to 3 go to
' files 0–6 and 11–12, terms 4 to 6 to files 7–10 and 13–14, and headers and footers are searched
' only in files 11 to 14.
Imports System.Reflection
Imports Microsoft.Office.Interop.Word
Public Class frmNamingConventions

	''' <summary>
	''' Settings file that is read on load and written after a successful update; each name is
	''' stored under section "Names" with the keys Current1 to Current6.
	''' </summary>
	Private fName As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPNamingConventions
	''' <summary>
	''' Holds fifteen file names in slots 0 to 14, filled by LoadFileNameTable; the loop ranges in
	''' UpdateMasters depend on this exact grouping.
	''' </summary>
	Private fileNameArray(14) As String

	Private Sub frmNamingConventions_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
		MsgText.Text = My.Resources.ForHelp
		StatusMessage.Text = ""

		' The Current boxes hold the names now in the templates; UpdateMasters compares each
		' Replace box with its Current box to decide which passes to run.
		TextBox_Current1.Text = Common.wApp.System(fName, "Names", "Current1")
		TextBox_Current2.Text = Common.wApp.System(fName, "Names", "Current2")
		TextBox_Current3.Text = Common.wApp.System(fName, "Names", "Current3")
		TextBox_Current4.Text = Common.wApp.System(fName, "Names", "Current4")
		TextBox_Current5.Text = Common.wApp.System(fName, "Names", "Current5")
		TextBox_Current6.Text = Common.wApp.System(fName, "Names", "Current6")

		TextBox_Replace1.Focus()
		TextBox_Replace1.Select()

	End Sub

	Private Sub frmNamingConventions_Disposed(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed

	End Sub

	Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PictureBox1.Click

	End Sub

	Private Sub Button_Update_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_Update.Click
		MsgText.Text = My.Resources.ForHelp

		' A blank field means "keep this term". Copying the current value makes Replace equal
		' Current, so UpdateMasters skips that term. For example, if only Replace4 is filled, only
		' the term-4 pass runs, though every file is still opened.
		If TextBox_Replace1.Text = "" Then TextBox_Replace1.Text = TextBox_Current1.Text
		If TextBox_Replace2.Text = "" Then TextBox_Replace2.Text = TextBox_Current2.Text
		If TextBox_Replace3.Text = "" Then TextBox_Replace3.Text = TextBox_Current3.Text
		If TextBox_Replace4.Text = "" Then TextBox_Replace4.Text = TextBox_Current4.Text
		If TextBox_Replace5.Text = "" Then TextBox_Replace5.Text = TextBox_Current5.Text
		If TextBox_Replace6.Text = "" Then TextBox_Replace6.Text = TextBox_Current6.Text

		' Disabling the button stops clicks handled during the DoEvents calls in UpdateMasters
		' from starting a second update; Finally re-enables it even if UpdateMasters throws.
		Button_Update.Enabled = False
		Dim updated As Boolean
		Try
			updated = UpdateMasters()
		Finally
			Button_Update.Enabled = True
		End Try
		' On failure the stored names and the boxes stay as they were, but files saved before the
		' failing one keep their replacements.
		If Not updated Then
			MsgText.Text = My.Resources.cMsg_ActionFailed
			Beep()
			Exit Sub
		End If

		' The replacements are stored as the new current names only after every file has been
		' processed, so the next load and the next update compare against them.
		Common.wApp.System(fName, "Names", "Current1") = TextBox_Replace1.Text
		Common.wApp.System(fName, "Names", "Current2") = TextBox_Replace2.Text
		Common.wApp.System(fName, "Names", "Current3") = TextBox_Replace3.Text
		Common.wApp.System(fName, "Names", "Current4") = TextBox_Replace4.Text
		Common.wApp.System(fName, "Names", "Current5") = TextBox_Replace5.Text
		Common.wApp.System(fName, "Names", "Current6") = TextBox_Replace6.Text

		' Each Replace value moves into its Current box and the Replace box is cleared, ready for
		' the next round.
		TextBox_Current1.Text = TextBox_Replace1.Text
		TextBox_Replace1.Text = ""
		TextBox_Current2.Text = TextBox_Replace2.Text
		TextBox_Replace2.Text = ""
		TextBox_Current3.Text = TextBox_Replace3.Text
		TextBox_Replace3.Text = ""
		TextBox_Current4.Text = TextBox_Replace4.Text
		TextBox_Replace4.Text = ""
		TextBox_Current5.Text = TextBox_Replace5.Text
		TextBox_Replace5.Text = ""
		TextBox_Current6.Text = TextBox_Replace6.Text
		TextBox_Replace6.Text = ""

		MsgText.Text = My.Resources.cMsg_ActionSuccessful
		Beep()

	End Sub

	Private Function UpdateMasters() As Boolean
		Dim wDoc As Document = Nothing
		' The "N" format gives 32 hex digits with no hyphens, so tmpName & "3" is a single word
		' that whole-word matching can find, and it is unlikely to appear in the templates
		' already.
		Dim tmpName As String = Guid.NewGuid().ToString("N")

		' Turns off any active handler; each file below sets its own handler.
		On Error GoTo 0

		' The table is refilled on each run. filePath is LGPUserInterface with its last three
		' characters dropped (LSet cuts to the given length), and each table entry is appended to
		' it.
		LoadFileNameTable()

		' Set file path
		Dim filePath As String = LSet(ThisAddIn.LGPUserInterface, Len(ThisAddIn.LGPUserInterface) - 3)

		' Process Naming Table files from table
		For ndx As Integer = 0 To 6
			' A template that fails to open is reported and the update ends with False.
			On Error Resume Next
			' Resume Next lets an open failure fall through to the Err.Number test; wDoc is then
			' set to Nothing so that Err1 does not try to close it.
			With Common.wApp.Documents
				wDoc = .Open(filePath & fileNameArray(ndx), ConfirmConversions:=Missing.Value, ReadOnly:=Missing.Value,
							 AddToRecentFiles:=False, PasswordDocument:=Missing.Value,
							 PasswordTemplate:=Missing.Value, Revert:=Missing.Value,
							 WritePasswordDocument:=Missing.Value, WritePasswordTemplate:=Missing.Value,
							 Format:=Missing.Value, Encoding:=Missing.Value, Visible:=True,
							 OpenAndRepair:=Missing.Value, DocumentDirection:=Missing.Value,
							 NoEncodingDialog:=Missing.Value, XMLTransform:=Missing.Value)
			End With

			If Err.Number <> 0 Then
				wDoc = Nothing : GoTo Err1
			Else
				' From here any error jumps to Err1, which closes this document without saving.
				On Error GoTo Err1

				' Terms 3 and 2 are first renamed to temporary words and given their new text after
				' the term-1 pass, so no pass renames text inserted by another pass.
				' When either term changed, both passes run.
				If TextBox_Replace3.Text <> TextBox_Current3.Text _
				  Or TextBox_Replace2.Text <> TextBox_Current2.Text Then _
					ReplaceName(wDoc, TextBox_Current3.Text, tmpName & "3", False) : _
					ReplaceName(wDoc, TextBox_Current2.Text, tmpName & "2", False)

				' Term 1 is replaced while terms 2 and 3 are placeholders, so a new term-1 name
				' equal to an old term-2 or term-3 name is not renamed again.
				If TextBox_Replace1.Text <> TextBox_Current1.Text _
				  Then ReplaceName(wDoc, TextBox_Current1.Text, TextBox_Replace1.Text, False)

				' Example: Current2 "Alpha", Current3 "Beta", Replace2 "Beta", Replace3 "Alpha".
				' The placeholders become Alpha and Beta again in swapped roles, which is a clean
				' swap, whereas renaming Beta to Alpha and then Alpha to Beta would leave both as
				' Beta.
				If TextBox_Replace3.Text <> TextBox_Current3.Text _
				  Or TextBox_Replace2.Text <> TextBox_Current2.Text Then _
					ReplaceName(wDoc, tmpName & "3", TextBox_Replace3.Text, False) : _
					ReplaceName(wDoc, tmpName & "2", TextBox_Replace2.Text, False)

				' Save runs only when Word reports unsaved changes, so a file with no matches is
				' closed without being rewritten.
				If Not wDoc.Saved Then wDoc.Save()

				' Lets pending messages run before and after each close.
				System.Windows.Forms.Application.DoEvents()
				wDoc.Close()
				System.Windows.Forms.Application.DoEvents()
			End If
		Next

		' Process Definitions files from table
		For ndx As Integer = 7 To 10
			On Error Resume Next
			With Common.wApp.Documents
				wDoc = .Open(filePath & fileNameArray(ndx), ConfirmConversions:=Missing.Value, ReadOnly:=Missing.Value,
							 AddToRecentFiles:=False, PasswordDocument:=Missing.Value,
							 PasswordTemplate:=Missing.Value, Revert:=Missing.Value,
							 WritePasswordDocument:=Missing.Value, WritePasswordTemplate:=Missing.Value,
							 Format:=Missing.Value, Encoding:=Missing.Value, Visible:=True,
							 OpenAndRepair:=Missing.Value, DocumentDirection:=Missing.Value,
							 NoEncodingDialog:=Missing.Value, XMLTransform:=Missing.Value)
			End With

			If Err.Number <> 0 Then
				wDoc = Nothing : GoTo Err1
			Else
				On Error GoTo Err1

				' Files 7 to 10 get the same placeholder scheme, with terms 6 and 5 placed around
				' the direct term-4 pass; only body text is searched.
				If TextBox_Replace6.Text <> TextBox_Current6.Text _
				  Or TextBox_Replace5.Text <> TextBox_Current5.Text _
				  Then ReplaceName(wDoc, TextBox_Current6.Text, tmpName & "6", False) : _
					   ReplaceName(wDoc, TextBox_Current5.Text, tmpName & "5", False)

				If TextBox_Replace4.Text <> TextBox_Current4.Text _
				  Then ReplaceName(wDoc, TextBox_Current4.Text, TextBox_Replace4.Text, False)

				If TextBox_Replace6.Text <> TextBox_Current6.Text _
				  Or TextBox_Replace5.Text <> TextBox_Current5.Text _
				  Then ReplaceName(wDoc, tmpName & "6", TextBox_Replace6.Text, False) : _
					   ReplaceName(wDoc, tmpName & "5", TextBox_Replace5.Text, False)

				If Not wDoc.Saved Then wDoc.Save()

				System.Windows.Forms.Application.DoEvents()
				wDoc.Close()
				System.Windows.Forms.Application.DoEvents()
			End If
		Next

		' Process Headers/Footers files from table
		For ndx As Integer = 11 To 12
			On Error Resume Next
			With Common.wApp.Documents
				wDoc = .Open(filePath & fileNameArray(ndx), ConfirmConversions:=Missing.Value, ReadOnly:=Missing.Value,
							 AddToRecentFiles:=False, PasswordDocument:=Missing.Value,
							 PasswordTemplate:=Missing.Value, Revert:=Missing.Value,
							 WritePasswordDocument:=Missing.Value, WritePasswordTemplate:=Missing.Value,
							 Format:=Missing.Value, Encoding:=Missing.Value, Visible:=True,
							 OpenAndRepair:=Missing.Value, DocumentDirection:=Missing.Value,
							 NoEncodingDialog:=Missing.Value, XMLTransform:=Missing.Value)
			End With

			If Err.Number <> 0 Then
				wDoc = Nothing : GoTo Err1
			Else
				On Error GoTo Err1

				' bHF True makes ReplaceName also search every section's headers and footers in
				' files 11 and 12.
				If TextBox_Replace3.Text <> TextBox_Current3.Text _
				  Or TextBox_Replace2.Text <> TextBox_Current2.Text _
				  Then ReplaceName(wDoc, TextBox_Current3.Text, tmpName & "3", True) : _
					   ReplaceName(wDoc, TextBox_Current2.Text, tmpName & "2", True)

				If TextBox_Replace1.Text <> TextBox_Current1.Text _
				  Then ReplaceName(wDoc, TextBox_Current1.Text, TextBox_Replace1.Text, True)

				If TextBox_Replace3.Text <> TextBox_Current3.Text _
				  Or TextBox_Replace2.Text <> TextBox_Current2.Text _
				  Then ReplaceName(wDoc, tmpName & "3", TextBox_Replace3.Text, True) : _
					   ReplaceName(wDoc, tmpName & "2", TextBox_Replace2.Text, True)

				If Not wDoc.Saved Then wDoc.Save()

				System.Windows.Forms.Application.DoEvents()
				wDoc.Close()
				System.Windows.Forms.Application.DoEvents()
			End If
		Next

		' Process Headers/Footers files from table
		For ndx As Integer = 13 To 14
			On Error Resume Next
			With Common.wApp.Documents
				wDoc = .Open(filePath & fileNameArray(ndx), ConfirmConversions:=Missing.Value, ReadOnly:=Missing.Value,
							 AddToRecentFiles:=False, PasswordDocument:=Missing.Value,
							 PasswordTemplate:=Missing.Value, Revert:=Missing.Value,
							 WritePasswordDocument:=Missing.Value, WritePasswordTemplate:=Missing.Value,
							 Format:=Missing.Value, Encoding:=Missing.Value, Visible:=True,
							 OpenAndRepair:=Missing.Value, DocumentDirection:=Missing.Value,
							 NoEncodingDialog:=Missing.Value, XMLTransform:=Missing.Value)
			End With

			If Err.Number <> 0 Then
				wDoc = Nothing : GoTo Err1
			Else
				On Error GoTo Err1

				' Files 13 and 14 use the term 4 to 6 scheme, with headers and footers included.
				If TextBox_Replace6.Text <> TextBox_Current6.Text _
				  Or TextBox_Replace5.Text <> TextBox_Current5.Text _
				  Then ReplaceName(wDoc, TextBox_Current6.Text, tmpName & "6", True) : _
					   ReplaceName(wDoc, TextBox_Current5.Text, tmpName & "5", True)

				If TextBox_Replace4.Text <> TextBox_Current4.Text _
				  Then ReplaceName(wDoc, TextBox_Current4.Text, TextBox_Replace4.Text, True)

				If TextBox_Replace6.Text <> TextBox_Current6.Text _
				  Or TextBox_Replace5.Text <> TextBox_Current5.Text _
				  Then ReplaceName(wDoc, tmpName & "6", TextBox_Replace6.Text, True) : _
					   ReplaceName(wDoc, tmpName & "5", TextBox_Replace5.Text, True)

				If Not wDoc.Saved Then wDoc.Save()

				System.Windows.Forms.Application.DoEvents()
				wDoc.Close()
				System.Windows.Forms.Application.DoEvents()
			End If
		Next

		' Reached only when all fifteen files opened and were processed without error.
		Return True

Err1:
		' Shows the Word error text, with the window titled by LGPVersion.
		MsgBox("Err: Updating Masters" & vbCr & Err.Description, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
		Err.Clear()

		' wDoc is Nothing when Open failed; Exit Function then returns the default False.
		If wDoc Is Nothing Then Exit Function
		' Discards unsaved replacements in the failing file only.
		wDoc.Close(WdSaveOptions.wdDoNotSaveChanges)

		Return False

	End Function
	''' <summary>
	''' Replaces whole-word, case-sensitive matches of findName with newName. A failed replacement
	''' passes its error on to the caller.
	''' </summary>
	Private Function ReplaceName(ByRef doc As Document, ByRef findName As String, ByRef newName As String, ByRef bHF As Boolean) As Boolean
		' doc.Content covers the main text story. With ReplaceAll and wdFindContinue, one Execute
		' replaces every match in the range. For example, "Alpha" matches neither "Alphabet" nor
		' "alpha".
		Dim objRange As Range = doc.Content

		Try
			With objRange.Find
				.ClearFormatting()
				.Forward = True
				.MatchCase = True
				.MatchWholeWord = True

				.Text = findName

				.Wrap = WdFindWrap.wdFindContinue
				.Replacement.ClearFormatting()
				.Replacement.Text = newName
				.Execute(Replace:=WdReplace.wdReplaceAll)
			End With

			' With bHF False, headers and footers are left unchanged.
			If Not bHF Then Return True
			' Sections are 1-based. Each section's Headers and Footers collections are walked, and
			' each range gets the same find settings, because the main-text pass does not reach
			' these stories.
			For i As Integer = 1 To doc.Sections.Count
				For Each oHeader As HeaderFooter In doc.Sections(i).Headers
					objRange = oHeader.Range
					With objRange.Find
						.ClearFormatting()
						.Forward = True
						.MatchCase = True
						.MatchWholeWord = True

						.Text = findName

						.Wrap = WdFindWrap.wdFindContinue
						.Replacement.ClearFormatting()
						.Replacement.Text = newName
						.Execute(Replace:=WdReplace.wdReplaceAll)
					End With
				Next oHeader

				For Each oFooter As HeaderFooter In doc.Sections(i).Footers
					objRange = oFooter.Range
					With objRange.Find
						.ClearFormatting()
						.Forward = True
						.MatchCase = True
						.MatchWholeWord = True

						.Text = findName

						.Wrap = WdFindWrap.wdFindContinue
						.Replacement.ClearFormatting()
						.Replacement.Text = newName
						.Execute(Replace:=WdReplace.wdReplaceAll)
					End With
				Next oFooter
			Next

			Return True

		Catch ex As Exception
			' Any Word error during the passes is passed on to the caller; replacements already
			' made stay in the document.
			Err.Clear()               ' Clear the error.
			' Rethrows the original exception, which the caller's On Error GoTo Err1 then reports.
			Throw
		End Try

	End Function
	''' <summary>
	''' Fills all fifteen slots from resources; it always returns True, and UpdateMasters ignores
	''' the result.
	''' </summary>
	Private Function LoadFileNameTable() As Boolean
		' Slots 0 to 6 receive terms 1 to 3 in body text only.
		fileNameArray(0) = My.Resources.fileName_DPLG_Horizontal_Cover
		fileNameArray(1) = My.Resources.fileName_DPLG_Horizontal_Credits
		fileNameArray(2) = My.Resources.fileName_DPLG_Horizontal_Intro

		fileNameArray(3) = My.Resources.fileName_DPLG_Vertical_Cover
		fileNameArray(4) = My.Resources.fileName_DPLG_Vertical_Credits
		fileNameArray(5) = My.Resources.fileName_DPLG_Vertical_Intro_Regular
		fileNameArray(6) = My.Resources.fileName_DPLG_Vertical_Intro_Wide

		' Slots 7 to 10 receive terms 4 to 6 in body text only.
		fileNameArray(7) = My.Resources.fileName_DPPG_Horizontal_Cover
		fileNameArray(8) = My.Resources.fileName_DPPG_Horizontal_Credits
		fileNameArray(9) = My.Resources.fileName_DPPG_Vertical_Cover
		fileNameArray(10) = My.Resources.fileName_DPPG_Vertical_Credits

		' Slots 11 and 12 take terms 1 to 3, and slots 13 and 14 take terms 4 to 6; both groups
		' include headers and footers.
		fileNameArray(11) = My.Resources.fileName_HFLG_Horizontal
		fileNameArray(12) = My.Resources.fileName_HFLG_Vertical
		fileNameArray(13) = My.Resources.fileName_HFPG_Horizontal
		fileNameArray(14) = My.Resources.fileName_HFPG_Vertical

		Return True
	End Function

End Class
