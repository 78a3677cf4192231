Option Explicit On

Imports Microsoft.Office.Interop
Imports Microsoft.Office.Interop.Word
Imports System.IO
Imports System.Drawing.Image

Partial Public Class NavPane

    'Variables for locating previous and next Module/Lesson
    Private ElementText(999) As String
    Private CurrentCollection As String
    Private doc As Word.Document
    Private rng As Word.Range
    Private sty As Word.Style
    Private index As Integer = 0
    Private FG As String = "Facilitator Group"
    Private PG As String = "Producer Group"

    'for listing Content Blocks
    Private MyText, MyPic As String    'to assist with sorting
    ''' <summary>
    ''' Maps a ListView item index to the template style name that GoToNext searches for.
    ''' </summary>
    Private CBlocks As New System.Collections.Generic.Dictionary(Of Integer, String)


    'prepare to load the NavPane
    Private Sub NavPane_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        'find active document
        doc = wApp.ActiveDocument

        MsgText.Text = My.Resources.ForHelp_QuestionLogo


        '----------------------------Load Content Blocks ListView----------------------------
        Dim icon As Image
        Dim countNum As Integer
        Dim loc As String
        Dim blockInfo() As String

        'location to find templates
        loc = ThisAddIn.LGPUserInterface & ThisAddIn.LGPContentBlocks

        'load template style names into a list and sort
        StyleArray = New List(Of String)
        LoadStyleArray(doc, loc, "ILT Blocks", 0)
        LoadStyleArray(doc, loc, "VILT Blocks", 0)
        LoadStyleArray(doc, loc, "Data Table Blocks", 0)
        LoadStyleArray(doc, loc, "Numbered Blocks", 0)
        LoadStyleArray(doc, loc, "Other Blocks", 0)
        ' Entries are compared as whole strings, so the list is ordered by the leading display
        ' text.
        StyleArray.Sort()

        countNum = 0

        For Each availBlock In StyleArray

            'get Text, style name and associated image file name
            blockInfo = Split(availBlock, ",")

            'show a block only if it has an associated image
            If blockInfo(2) = "Nothing" Or blockInfo(2) = "" Then

                'do nothing
            Else

                'know the difference between images stored as .PNG (converted from .TIF) and everything else
                'then add to imagelist for Content Blocks' ListView
                If blockInfo(2).EndsWith(".tif") Or blockInfo(2).EndsWith(".png") Then

                    'image stored as PNG in File System
                    icon = LoadPicture(ThisAddIn.LGPUserInterface & "CB\" & blockInfo(2))
                    ImageList1.Images.Add(icon)
                    ' Keying by countNum keeps three indices equal: the image position in
                    ' ImageList1, the ListView item index and the CBlocks key. countNum only rises
                    ' when an image is added, so a skipped block leaves no gap in any of them.
                    ImageList1.Images.SetKeyName(countNum, blockInfo(2))
                    ListView1.Items.Add(blockInfo(0), countNum)
                    '___________________________________
                Else

                    'stored in VSTO Project, not File system
                    icon = My.Resources.ResourceManager.GetObject(blockInfo(2))
                    ImageList1.Images.Add(icon)
                    ImageList1.Images.SetKeyName(countNum, blockInfo(2))
                    ListView1.Items.Add(blockInfo(0), countNum)
                    '_______________________________________
                End If

                'add template style name to icon and increment counter
                CBlocks.Add(countNum, blockInfo(1))
                ' This line runs only after an image and an item were added. For example, if the
                ' second of three blocks has no image, the third becomes item 1, image 1 and key
                ' 1.
                countNum = countNum + 1
            End If
        Next


        ' The active document is read again and rng is set to its whole content.
        doc = wApp.ActiveDocument
        rng = doc.Content
    End Sub

    'shut down the VSTO
    Private Sub Close_Button_Click(sender As Object, e As EventArgs) Handles Close_Button.Click
        'this will dispose of this control and remove it from Task Pane
        Me.Dispose()
        'this code will set the button to false on the Ribbon
        Globals.ThisAddIn.RemoveNavPane()
        'close the task pane
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
    End Sub

    'shut down both the VSTO and the ribbon
    Private Sub GoTo_Close(sender As Object, e As EventArgs) Handles Me.Disposed
        'this code will set the button to false on the Ribbon
        Globals.ThisAddIn.RemoveNavPane()
        'close the task pane
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
    End Sub


    'navigate using next Content Block
    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged

        'abort of no selected Content Block
        If ListView1.SelectedItems.Count = 0 Then

            'return focus to active document
            wApp.ActiveDocument.Activate()
            wApp.Selection.Range.Select()
            Exit Sub


            'setup for Content Block search
        Else

            'build collection
            Dim collectionIndex As ListView.SelectedIndexCollection = ListView1.SelectedIndices

            'get index numbers, in case user selects more than one Content Block (you never know . . .)
            Dim i As Integer
            For i = 0 To collectionIndex.Count - 1
                ' MultiSelect is False, so this loop handles at most one item. index keeps the
                ' last item handled.
                index = collectionIndex.Item(i)

                'look-up dictionary for paired values
                Dim dPair As String = Nothing
                ' An item with no CBlocks entry is ignored.
                If CBlocks.TryGetValue(index, dPair) Then

                    'run the GoToNext function, using the retrieved dictionary value
                    GoToNext(dPair)
                End If
            Next

            'clear listview selected indexes
            ListView1.FocusedItem.Focused = False
            ' Clearing the selection raises SelectedIndexChanged again with no items selected.
            ' That second pass returns focus to the document, and the same block can be picked
            ' again next time.
            ListView1.SelectedItems.Clear()

        End If
    End Sub


    'Manually navigate to Table of Contents
    Private Sub GoTOC_Click(sender As Object, e As EventArgs) Handles GoTOC.Click
        GoToTOC()
    End Sub
    'Manually navigate to Training at a Glance
    Private Sub GoTAG_Click(sender As Object, e As EventArgs) Handles GoTAG.Click
        GoToTAG()
    End Sub

    'Manually navigate to next Module
    Private Sub GoModule_Click(sender As Object, e As EventArgs) Handles GoModule.Click
        GoToNext("LGP Module Name")
    End Sub
    'Manually navigate to next Lesson
    Private Sub GoLesson_Click(sender As Object, e As EventArgs) Handles GoLesson.Click
        GoToNext("LGP Lesson Name")
    End Sub


    Private Sub TOCLabel_Click(sender As Object, e As EventArgs) Handles TOCLabel.Click
        GoToTOC()
    End Sub
    Private Sub TAGLabel_Click(sender As Object, e As EventArgs) Handles TAGLabel.Click
        GoToTAG()
    End Sub
    Private Sub ModuleLabel_Click(sender As Object, e As EventArgs) Handles ModuleLabel.Click
        GoToNext("LGP Module Name")
    End Sub
    Private Sub LessonLabel_Click(sender As Object, e As EventArgs) Handles LessonLabel.Click
        GoToNext("LGP Lesson Name")
    End Sub


    'perfrom the next repeat find function. 
    Private Sub Button_Repeat_Click(sender As Object, e As EventArgs) Handles Button_Repeat.Click
        RepeatGoToNext()
    End Sub
    Private Sub RepeatLabel_Click(sender As Object, e As EventArgs) Handles RepeatLabel.Click
        RepeatGoToNext()
    End Sub


    Private Sub Button_Refresh_Click(sender As Object, e As EventArgs) Handles Button_Refresh.Click
        'this will dispose of this control and remove it from Task Pane
        Me.Dispose()
        'this code will set the button to false on the Ribbon
        Globals.ThisAddIn.RemoveNavPane()
        'close the task pane
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
        ' Dispose has already raised Disposed, so GoTo_Close made these two calls first. Showing
        ' the pane again rebuilds it and reruns NavPane_Load, which reloads the block list from
        ' the templates.
        Globals.ThisAddIn.ShowNavPane()

    End Sub

    Private Sub RefreshLabel_Click(sender As Object, e As EventArgs) Handles RefreshLabel.Click
        'this will dispose of this control and remove it from Task Pane
        Me.Dispose()
        'this code will set the button to false on the Ribbon
        Globals.ThisAddIn.RemoveNavPane()
        'close the task pane
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
        ' Rebuilds the pane the same way as Button_Refresh_Click.
        Globals.ThisAddIn.ShowNavPane()
    End Sub
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        'get the resources, so you can respond in the correct language
        Dim myHelp As New frmHelp
        myHelp.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.rLbl_pDoc_ClkNavPane
        myHelp.RichTextBox1.Text = My.Resources.NavigationPane_Help
        myHelp.Show()
    End Sub


End Class
