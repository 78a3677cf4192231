' Lets a user look up a source document's entry in a local registry workbook, a master registry
' workbook, or both, and then append a new registration row for it. Load attaches to Excel and
' takes references to the open registry workbooks named by ThisAddIn. Find activates each registry
' in turn and calls FindMasterOk, which scans the active sheet and copies a matching row into the
' form's boxes. OK activates the registries in the same order and calls RegisterSourceDoc to
' write, sort and save. Every read and write goes through xApp.Cells, so the workbook activated
' just before each call decides which registry is touched.
Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Excel
Imports Word = Microsoft.Office.Interop.Word
Imports Microsoft.Office.Tools.Ribbon
Imports Microsoft.Office.Core
Imports System.Windows
Imports Microsoft.VisualBasic.ApplicationServices
Imports Microsoft.Office.Tools
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Public Class frmLibrarianAssociate
    ''' <summary>
    ''' Excel instance that all cell access goes through; its Cells means the active sheet of
    ''' whichever workbook was last activated.
    ''' </summary>
    Dim xApp As Microsoft.Office.Interop.Excel.Application
    ''' <summary>
    ''' Scratch cursor reused by both scans, so after a call it points at the last cell read or at
    ''' the sorted block.
    ''' </summary>
    Dim xRng As Range
    ''' <summary>
    ''' Shared, so they outlive the form; the caller sets all three before it is shown. A Find in
    ''' both registries that misses the master switches these to local only for the rest of the run.
    ''' </summary>
    Public Shared localOnly As Boolean = False
    Public Shared masterOnly As Boolean = False
    Public Shared bothLibs As Boolean = False
    Dim localReg As Workbook
    Dim masterReg As Workbook
    ''' <summary>
    ''' r and EndRow are shared by FindMasterOk and RegisterSourceDoc; each recomputes EndRow as the
    ''' first empty row in column A before using it.
    ''' </summary>
    Dim r As Integer
    Dim EndRow As Integer
    ''' <summary>
    ''' Row of the last match Find located, recorded alongside the boxes it filled.
    ''' </summary>
    Dim rSaved As Integer
    Dim done As Boolean
    Dim newXL As Boolean = False
    ''' <summary>
    ''' Set by RegisterSourceDoc when its write fails, so OK stops before saving or touching the
    ''' second registry.
    ''' </summary>
    Dim registerFailed As Boolean = False


    ''' <summary>
    ''' Looks up the document named in NameBox. In both mode the local registry must match first; a
    ''' miss in the master then downgrades the run to local only, so OK registers only locally.
    ''' </summary>
    Private Sub Find_Button_Click(sender As Object, e As EventArgs) Handles Find_Button.Click
        Try
            If localOnly = True Or bothLibs = True Then
                localReg.Activate()
            Else
                masterReg.Activate()
            End If

            If localOnly = True Or masterOnly = True Then
                'Find and retrieve source doc entry in registry, if present
                If FindMasterOk() = True Then
                    Label1.Text = My.Resources.frmLibrarianAssoc_CompleteMissingItems
                    Label1.ForeColor = Color.Blue
                    OK_Button.Enabled = True
                    Me.Refresh()
                    Beep()
                    Exit Sub
                Else
                    Label2.Text = Nothing
                    Me.Refresh()
                    Exit Sub
                End If
            ElseIf bothLibs = True Then
                ' Re-activation matters because FindMasterOk reads whatever workbook is active.
                localReg.Activate()
                'Find and retrieve source doc entry in registry, if present
                If FindMasterOk() = True Then
                    masterReg.Activate()
                    If FindMasterOk() = True Then
                        Label1.Text = My.Resources.frmLibrarianAssoc_CompleteMissingItems
                        Label1.ForeColor = Color.Blue
                        OK_Button.Enabled = True
                        Me.Refresh()
                        Beep()
                        Exit Sub
                    Else
                        ' FindMasterOk has already set the not-found text and disabled OK. These
                        ' lines turn the label blue and re-enable OK so registration proceeds
                        ' against the local registry alone. The flag changes persist because the
                        ' flags are shared.
                        Label2.Text = My.Resources.frmLibrarianAssoc_LocalOnly
                        localOnly = True
                        bothLibs = False
                        Label1.ForeColor = Color.Blue
                        OK_Button.Enabled = True
                        Me.Refresh()
                        Beep()
                        Exit Sub
                    End If
                Else
                    Label2.Text = Nothing
                    Me.Refresh()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox("frmLibrarianAssociate_ClickFind" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' Registers in the same workbook order as Find: local (or master when master only), then
    ''' master in both mode. A failure in the first registry exits before the second is touched,
    ''' leaving OK enabled and the Cancel caption unchanged.
    ''' </summary>
    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            'Register source document
            If localOnly = True Or bothLibs = True Then
                localReg.Activate()
            Else
                masterReg.Activate()
            End If

            RegisterSourceDoc()
            If registerFailed Then Exit Sub
            xApp.ActiveWorkbook.Save()

            If bothLibs = True Then
                masterReg.Activate()
                RegisterSourceDoc()
                If registerFailed Then Exit Sub
                xApp.ActiveWorkbook.Save()
            End If

            ' After success, disabling Find and OK leaves Close as the only action.
            Cancel_Button.Text = My.Resources.cMsg_Close
            OK_Button.Enabled = False
            Find_Button.Enabled = False

            Label1.ForeColor = Color.Blue
            ' Chosen from the flags as they stand now, so a run downgraded by Find reports local
            ' registration.
            If localOnly = True Then
                Label1.Text = My.Resources.frmLibrarianAssoc_RegisteredLocal
            ElseIf masterOnly = True Then
                Label1.Text = My.Resources.frmLibrarianAssoc_RegisteredMaster
            ElseIf bothLibs = True Then
                Label1.Text = My.Resources.frmLibrarianAssoc_RegisteredBoth
            End If
            Me.Refresh()
            Beep()
            Exit Sub
        Catch ex As Exception
            MsgBox("frmLibrarianAssociate_ClickOk" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Attaches to a running Excel via GetActiveObject when any EXCEL process exists, otherwise
    ''' starts one. The registry workbooks are looked up by name in Workbooks, so they must already
    ''' be open in that instance; if not, Item throws and the error message is shown.
    ''' </summary>
    Private Sub frmLibrarianAssociate_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Get a reference variable for working with the Excel application instance
            If Process.GetProcessesByName("EXCEL").Count > 0 Then
                xApp = DirectCast(Runtime.InteropServices.Marshal.GetActiveObject("Excel.Application"), Microsoft.Office.Interop.Excel.Application)
            Else
                xApp = New Microsoft.Office.Interop.Excel.Application
            End If
            xApp.Visible = True

            OK_Button.Enabled = False

            Label2.Text = Nothing
            Label2.ForeColor = Color.Blue

            If localOnly = True Or bothLibs = True Then
                localReg = xApp.Workbooks.Item(ThisAddIn.LocalRegistry)
            End If

            If masterOnly = True Or bothLibs = True Then
                masterReg = xApp.Workbooks.Item(ThisAddIn.MasterRegistry)
            End If

        Catch ex As Exception
            MsgBox("frmLibrarianAssociate_Load" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' The first pass finds EndRow, the first row whose column A cell is empty; with A1:A7 filled,
    ''' EndRow is 8. The second pass tests rows 3 through EndRow - 1 and stops at the first match.
    ''' </summary>
    Private Function FindMasterOk() As Boolean

        FindMasterOk = False
        Try
            Label1.Text = Nothing
            Label2.Text = Nothing

            r = 1
            xRng = CType(xApp.Cells(r, 1), Excel.Range)
            ' Parsed as (Value = Nothing) = False, so the loop runs while column A has a value;
            ' EndRow is assigned only when the loop reaches the empty cell.
            While xRng.Value = Nothing = False
                r = r + 1
                xRng = xApp.Cells(r, 1)
                If xRng.Value = Nothing Then
                    EndRow = xRng.Row
                End If
            End While

            ' Scanning starts at row 3, skipping rows 1 and 2.
            r = 3
            done = False
            While done = False
                xRng = xApp.Cells(r, 1)
                If r >= EndRow Then
                    done = True
                ElseIf xRng.Value2 = "1" Then
                    xRng = xApp.Cells(r, 3)
                    'Check for match on Curriculum
                    If CurriculumBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or xRng.Value2 = CurriculumBox.Text Then
                        xRng = xApp.Cells(r, 4)
                        'Check for match on Subject
                        If SubjectBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or xRng.Value2 = SubjectBox.Text Then
                            xRng = xApp.Cells(r, 5)
                            'Check for match on Name of Doc
                            If xRng.Value2 = NameBox.Text Then
                                xRng = xApp.Cells(r, 6)
                                'Check for match on Audience
                                If AudienceBox.Text = My.Resources.frmLibrarianAssoc_SelectFromList Or xRng.Value2 = AudienceBox.Text Then
                                    'Match found - retrieve values
                                    done = True
                                    rSaved = r
                                    ' Copying the row back replaces the wildcard prompts with the
                                    ' stored values, so a second Find or the later registration
                                    ' uses concrete values.
                                    CurriculumBox.Text = xApp.Cells(r, 3).Value              'Curriculum
                                    SubjectBox.Text = xApp.Cells(r, 4).Value               'Subject
                                    NameBox.Text = xApp.Cells(r, 5).Value                 'Source Doc Name
                                    AudienceBox.Text = xApp.Cells(r, 6).Value              'Audience
                                    Meta1Box.Text = xApp.Cells(r, 10).Value             'Lesson Name
                                    Meta2Box.Text = xApp.Cells(r, 11).Value                   'Meta2
                                    Meta3Box.Text = xApp.Cells(r, 12).Value                   'Meta3
                                    TimeBox.Text = xApp.Cells(r, 13).Value              'Time
                                    ClassSizeBox.Text = xApp.Cells(r, 15).Value             'Class Size
                                    DateBox.Text = xApp.Cells(r, 16).Value

                                    Return True
                                End If
                            End If
                        End If
                    End If
                End If
                r = r + 1
            End While
            ' Reached when the scan passes EndRow - 1 without a match. It also disables OK, so
            ' nothing is registered from a failed lookup.
            Label1.Text = My.Resources.frmLibrarianAssoc_MatchNotFound
            Label1.ForeColor = Color.Red
            Label2.ForeColor = Color.Red
            OK_Button.Enabled = False
            Beep()
            Return False
        Catch ex As Exception
            MsgBox("frmLibrarianAssociate_FindMasterOk" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends one row at EndRow in the active workbook, re-sorts and saves. Errors are caught here
    ''' and reported through registerFailed rather than rethrown, which is how OK learns to stop.
    ''' </summary>
    Public Sub RegisterSourceDoc()
        'Register source doc in registry

        Dim Doctype As String = Nothing
        Dim csRange As String = Nothing
        registerFailed = False

        Try
            Label1.Text = Nothing
            Label2.Text = Nothing

            'Find last FILLED row to scan
            r = 1 'row in sheet1
            xRng = xApp.Cells(r, 1)
            While xRng.Value = Nothing = False
                r = r + 1
                xRng = xApp.Cells(r, 1)
                If xRng.Value = Nothing Then
                    EndRow = xRng.Row
                End If
            End While

            ' The first checked radio button wins. For Other, the free text in TextBoxOther is
            ' stored instead of the button caption. With none checked, Doctype stays Nothing.
            If ButtonAssessment.Checked = True Then
                Doctype = ButtonAssessment.Text
            ElseIf ButtonCaseStudy.Checked = True Then
                Doctype = ButtonCaseStudy.Text
            ElseIf ButtonHandout.Checked = True Then
                Doctype = ButtonHandout.Text
            ElseIf ButtonLG.Checked = True Then
                Doctype = ButtonLG.Text
            ElseIf ButtonOther.Checked = True Then
                Doctype = TextBoxOther.Text
            ElseIf ButtonPG.Checked = True Then
                Doctype = ButtonPG.Text
            ElseIf ButtonPPT.Checked = True Then
                Doctype = ButtonPPT.Text
            End If

            ' Writing at EndRow fills the first empty column A row; EndRow 8 puts the entry in row
            ' 8, which the next scan then counts.
            r = EndRow
            xApp.Cells(r, 1).Value = "2"                                 '"A"     'File Type
            xApp.Cells(r, 2).Value = Doctype                             '"B"     'Doc Type
            xApp.Cells(r, 3).Value = CurriculumBox.Text                  '"C"     'Curriculum
            xApp.Cells(r, 4).Value = SubjectBox.Text                     '"D"     'Subject
            xApp.Cells(r, 5).Value = NameBox.Text                        '"E"     'Source Doc Name
            xApp.Cells(r, 6).Value = AudienceBox.Text                    '"F"     'Audience
            xApp.Cells(r, 10).Value = Meta1Box.Text                   '"J"     'Meta1 (Lesson)
            xApp.Cells(r, 11).Value = Meta2Box.Text                   '"K"     'Meta2
            xApp.Cells(r, 12).Value = Meta3Box.Text                   '"L"     'Meta3
            xApp.Cells(r, 13).Value = TimeBox.Text                       '"M"     'Time
            xApp.Cells(r, 15).Value = ClassSizeBox.Text                  '"O"     'Class Size
            ' Stores the current date rather than the DateBox value.
            xApp.Cells(r, 16).Value = Today                              '"P"     'Date certified to master reg
            xApp.Cells(r, 23).value = SourcePathBox.Text                        'Path to current doc (may be Local Teacher or local Library folder)

            'Sort entries for Associate
            csRange = "2" & ":" & r.ToString
            xRng = xApp.Rows(csRange)
            xRng.Sort(Key1:=xRng.Columns(1), Order1:=XlSortOrder.xlAscending, _
                      Key2:=xRng.Columns(3), Order2:=XlSortOrder.xlAscending, _
                      Key3:=xRng.Columns(4), Order3:=XlSortOrder.xlAscending, Header:=XlYesNoGuess.xlYes)


            xApp.ActiveWorkbook.Save()
        Catch ex As Exception
            registerFailed = True
            MsgBox("frmLibrarianAssociate_RegisterSourceDoc" & vbCr & ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' Releases the COM wrapper for obj and forces a garbage collection in Finally whether or not
    ''' the release throws. obj is ByVal, so clearing it affects only this local copy.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub


End Class
