' Runs a Windows Forms dialog that works on the Word document active in wApp. On load it reads
' document variables to classify the document as LGP or PGP, fill column labels and layout values
' on the shared Start object, and call LoadListBox. It then makes sure both table-format files
' exist in the user interface folder and sets column widths. The OK button stays disabled until
' the user picks an entry in ListBox1. Cancel clears the librarian bookmarks in the active
' document and closes with a Cancel result. Helpers find a tagged table cell, fill a table of
' metadata labels from resources, and decrypt a value read from the registry.
Imports System.Runtime.InteropServices
Imports Microsoft.Office.Interop

Partial Public Class frmLibrarianArchive

#Region " DECLARATIONS "
    'Array for for user selection
    Private Array2ItemCount As Integer = 0
    ''' <summary>
    ''' Indices run 0 to 999 by 0 to 1, giving 1000 rows of two strings each.
    ''' </summary>
    Private ListArray(999, 1) As String
    Private newDoc As Microsoft.Office.Interop.Word.Document = Nothing
    Private newDocName As String = Nothing
    Private newDocFullName As String = Nothing
    ''' <summary>
    ''' Assigning Nothing to a Boolean gives False, and to the Integer below gives 0, so both start
    ''' at their default values.
    ''' </summary>
    Private ModRecord As Boolean = Nothing
    Private index As Integer = Nothing
    Private iPath As String
    Private RegError As Boolean = Nothing
    ''' <summary>
    ''' Eight slots, indices 0 to 7, each filled by LoadMetaTagsTbl.
    ''' </summary>
    Private metaTagsTbl(7) As String
    Private docType As String = Nothing
    Private doc As Word.Document
#End Region

    Public Sub New()
        InitializeComponent()
        ' The OK click handler is attached here at run time instead of through a Handles clause.
        AddHandler OK_Button.Click, AddressOf OK_Button_Click
    End Sub

#Region " Cancel_Button_Click "
    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Dim oDoc As Word.Document
        ' Works on whatever document is active now, not the doc field captured at load, so
        ' switching documents while the dialog is open changes which one is cleared.
        oDoc = wApp.ActiveDocument
        ClearLibrarianBookmarks(oDoc)
        ' Drops the form's reference to the new document so nothing is kept after a cancel.
        newDoc = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region

#Region " frmModulesArchive_Load "
    Private Sub frmModulesArchive_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Any error below is skipped and execution resumes at the next statement, so a failed file
        ' copy or document variable read does not stop the load.
        On Error Resume Next
        doc = wApp.ActiveDocument
        MsgText.Text = Nothing
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText2.Text = Nothing
        MsgText2.ForeColor = Drawing.Color.Blue
        VideoHelp.Text = ""
        '-------------------------------------------------------------------------------------
        ' Determine the type of document this is LGP / PGP
        '-------------------------------------------------------------------------------------
        If (getDocVar("LGProDoc", doc) = "1") Then
            ' A document flagged as LGP takes its column headings from the document first and
            ' falls back to the user preference, writing that preference back so the document
            ' keeps it.
            docType = "LGP"
            '-------------------------------------------------------------------------------------
            ' Get column hdings if they are saved in the document
            '-------------------------------------------------------------------------------------
            Start.Col2Label = getDocVar("Col2Label", doc)
            Start.Col3Label = getDocVar("Col3Label", doc)
            ' An empty stored label with an empty preference leaves the label empty and writes
            ' nothing to the document.
            If Start.Col2Label = "" Then
                If uPrefCol2Hding <> "" Then
                    Start.Col2Label = uPrefCol2Hding
                    setDocVar("Col2Label", Start.Col2Label, doc)
                End If
            End If
            If Start.Col3Label = "" Then
                If uPrefCol3Hding <> "" Then
                    Start.Col3Label = uPrefCol3Hding
                    setDocVar("Col3Label", Start.Col3Label, doc)
                End If
            End If
        Else
            '-------------------------------------------------------------------------------------
            ' Determine the type of document this is LGP / PGP
            '-------------------------------------------------------------------------------------
            If (getDocVar("PGProDoc", doc) = "1") Then
                docType = "PGP"
            Else
                ' A document with neither flag set is treated as LGP, but without the column label
                ' setup above.
                docType = "LGP"
            End If
        End If
        '-------------------------------------------------------------------------------------
        ' Get the document layout and block the user selected.
        '-------------------------------------------------------------------------------------
        Start.docLayout = getDocVar("docLayout", doc)
        Start.docBlock = getDocVar("docBlock", doc)
        ' If the list cannot be loaded, RegError is set and the screen is restored before leaving,
        ' so the file checks and width setup below never run.
        If LoadListBox(doc) = False Then
            RegError = True
            ScreenOn()
            Exit Sub
        End If
        '-------------------------------------------------------------------------------------
        ' test for the version control table format file in UserInterface folder, if not exists copy file from defaults
        '-------------------------------------------------------------------------------------
        If Not System.IO.File.Exists(LGPUserInterface & LGPTableFormat_VC) Then
            ' Copies the default only when the user copy is missing, so an existing user-edited
            ' file is never overwritten.
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPTableFormat_VC, LGPUserInterface & LGPTableFormat_VC)
        End If
        '-------------------------------------------------------------------------------------
        ' test for the table format file in UserInterface folder, if not exists copy file from defaults
        '-------------------------------------------------------------------------------------
        If Not System.IO.File.Exists(LGPUserInterface & LGPTableFormat) Then
            System.IO.File.Copy(zPfMstr & LGPDefault & "UI\" & LGPTableFormat, LGPUserInterface & LGPTableFormat)
        End If
        '-------------------------------------------------------------------------------------
        ' Set the cell widths for the document layout, from the document if saved there.
        '-------------------------------------------------------------------------------------
        Select Case Start.docLayout
            Case "1"
                ' In VB, comparing a String to Nothing also matches an empty string, so both a
                ' missing and a blank variable select the default.
                If (getDocVar("Cell1Width", doc) = Nothing) Then
                    Start.Cell1Width = 1.2
                Else
                    ' A stored value that is not a number, such as "abc", fails TryParse and gives
                    ' 1.2.
                    If Not Decimal.TryParse(getDocVar("Cell1Width", doc), Start.Cell1Width) Then
                        Start.Cell1Width = 1.2
                    End If
                End If
                If (getDocVar("Cell2Width", doc) = Nothing) Then
                    Start.Cell2Width = 5.13
                Else
                    If Not Decimal.TryParse(getDocVar("Cell2Width", doc), Start.Cell2Width) Then
                        Start.Cell2Width = 5.13
                    End If
                End If
            ' Layout 3 uses three columns, e.g. with no stored widths it gives 1.2, 5.9 and 2.7.
            Case "3"
                If (getDocVar("Cell1Width", doc) = Nothing) Then
                    Start.Cell1Width = 1.2
                Else
                    If Not Decimal.TryParse(getDocVar("Cell1Width", doc), Start.Cell1Width) Then
                        Start.Cell1Width = 1.2
                    End If
                End If
                If (getDocVar("Cell2Width", doc) = Nothing) Then
                    Start.Cell2Width = 5.9
                Else
                    If Not Decimal.TryParse(getDocVar("Cell2Width", doc), Start.Cell2Width) Then
                        Start.Cell2Width = 5.9
                    End If
                End If
                If (getDocVar("Cell3Width", doc) = Nothing) Then
                    Start.Cell3Width = 2.7
                Else
                    If Not Decimal.TryParse(getDocVar("Cell3Width", doc), Start.Cell3Width) Then
                        Start.Cell3Width = 2.7
                    End If
                End If
            ' Layout 4 ignores any widths stored in the document and always uses fixed values.
            Case "4"
                Start.Cell1Width = 1.2
                Start.Cell2Width = 5.9
                Start.Cell3Width = 3.4
            ' Covers every other layout value, including an empty docLayout. Block "2" gives two
            ' columns (1.2 and 6.1 by default), while any other block gives three (1.2, 4 and
            ' 2.1).
            Case Else
                If Start.docBlock = "2" Then
                    If (getDocVar("Cell1Width", doc) = Nothing) Then
                        Start.Cell1Width = 1.2
                    Else
                        If Not Decimal.TryParse(getDocVar("Cell1Width", doc), Start.Cell1Width) Then
                            Start.Cell1Width = 1.2
                        End If
                    End If
                    If (getDocVar("Cell2Width", doc) = Nothing) Then
                        Start.Cell2Width = 6.1
                    Else
                        If Not Decimal.TryParse(getDocVar("Cell2Width", doc), Start.Cell2Width) Then
                            Start.Cell2Width = 6.1
                        End If
                    End If
                Else
                    If (getDocVar("Cell1Width", doc) = Nothing) Then
                        Start.Cell1Width = 1.2
                    Else
                        If Not Decimal.TryParse(getDocVar("Cell1Width", doc), Start.Cell1Width) Then
                            Start.Cell1Width = 1.2
                        End If
                    End If
                    If (getDocVar("Cell2Width", doc) = Nothing) Then
                        Start.Cell2Width = 4
                    Else
                        If Not Decimal.TryParse(getDocVar("Cell2Width", doc), Start.Cell2Width) Then
                            Start.Cell2Width = 4
                        End If
                    End If
                    If (getDocVar("Cell3Width", doc) = Nothing) Then
                        Start.Cell3Width = 2.1
                    Else
                        If Not Decimal.TryParse(getDocVar("Cell3Width", doc), Start.Cell3Width) Then
                            Start.Cell3Width = 2.1
                        End If
                    End If
                End If
        End Select
        '-------------------------------------------------------------------------------------
        ' minimize all open apps except the focus app.
        '-------------------------------------------------------------------------------------
        Dim itm As Shell32.Shell
        itm = New Shell32.Shell
        ' Minimizes every window on the desktop through the Windows shell before the dialog is
        ' shown.
        itm.MinimizeAll()
        GoHome()
        ScreenOn()
        ' The OK button is re-enabled only by a selection in ListBox1.
        OK_Button.Enabled = False
    End Sub
#End Region

#Region " ListBox1_SelectedIndexChanged "
    Private Sub ListBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        OK_Button.Enabled = True
        ' Any selection change enables OK, so the user must have picked an item before confirming.
        OK_Button.ForeColor = Drawing.Color.Blue
    End Sub
#End Region

#Region " LoadMetaTagsTbl "
    Private Sub LoadMetaTagsTbl()
        metaTagsTbl(0) = My.Resources.frmLibrarianArchive_MetaCurriculum
        metaTagsTbl(1) = My.Resources.frmLibrarianArchive_MetaSubject
        metaTagsTbl(2) = My.Resources.frmLibrarianArchive_MetaCompetency
        metaTagsTbl(3) = My.Resources.frmLibrarianArchive_MetaTargetAudience
        metaTagsTbl(4) = My.Resources.frmLibrarianArchive_MetaDeliverySource
        metaTagsTbl(5) = My.Resources.frmLibrarianArchive_MetaOwner
        metaTagsTbl(6) = My.Resources.frmLibrarianArchive_MetaTag2Names
        metaTagsTbl(7) = My.Resources.frmLibrarianArchive_MetaTag3Names
    End Sub
#End Region

#Region " FindTags "
    ''' <summary>
    ''' Find moves rng onto the matched text, which is why rng can be tested for being in a table.
    ''' The search runs forward only and stops at the end of the range without wrapping.
    ''' </summary>
    Private Function FindTags(rng As Word.Range, ByVal StrText As String) As Word.Range
        With rng.Find
            .ClearFormatting()
            .Text = StrText
            .Forward = True
            .Wrap = Word.WdFindWrap.wdFindStop
            .Execute()
            If rng.Find.Found Then
                If CBool(rng.Information(Word.WdInformation.wdWithInTable)) Then
                    ' Returns the first cell of the second column of the first table holding the
                    ' match, not the matched cell itself. It collapses to the cell start and
                    ' extends one cell so the range covers exactly that cell.
                    rng = rng.Tables(1).Columns(2).Cells(1).Range
                    rng.Collapse(Word.WdCollapseDirection.wdCollapseStart)
                    rng.MoveEnd(Word.WdUnits.wdCell, 1)
                    FindTags = rng
                Else
                    ' A match outside any table counts as not found.
                    FindTags = Nothing
                End If
            Else
                FindTags = Nothing
                Exit Function
            End If
        End With
    End Function
#End Region

#Region " GetLGPword "
    Private Function GetLGPword() As String
        Dim tDoc As String
        Dim [enD] As String
        Dim cry As New Simple3Des("ENCRYPTION_KEY_PLACEHOLDER")

        ' Reads value Q1 under HKEY_CU_Path. If it is absent, Nothing is passed on to DecryptData.
        tDoc = My.Computer.Registry.GetValue(HKEY_CU_Path, "Q1", Nothing)
        [enD] = cry.DecryptData(tDoc)
        ' The encrypted string is cleared before returning, and only the decrypted text leaves the
        ' function.
        tDoc = Nothing
        Return [enD]
    End Function
#End Region

    Private Sub VideoHelpIcon_Click(sender As System.Object, e As System.EventArgs) Handles VideoHelpIcon.Click
        ' Opens the help video page in the default browser.
        System.Diagnostics.Process.Start("https://www.vendor.example/syvatec-pro-ribbon-help-videos/v/archive-modules-and-lessons")
    End Sub

    Private Sub VideoHelpIcon_MouseHover(sender As System.Object, e As System.EventArgs) Handles VideoHelpIcon.MouseHover
        ' Help text shows only while the pointer is over the icon and is cleared on MouseLeave.
        VideoHelp.Text = My.Resources.cMsg_VideoHelp
    End Sub

    Private Sub VideoHelpIcon_MouseLeave(sender As System.Object, e As System.EventArgs) Handles VideoHelpIcon.MouseLeave
        VideoHelp.Text = ""
    End Sub
End Class
