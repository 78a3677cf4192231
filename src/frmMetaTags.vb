''' <summary>
''' Edits the Keywords built-in property of the Word document that is active when the form loads,
''' treating it as a list of tags. Load opens a reference document from the add-in's library path,
''' fills eight combo boxes from labelled tables in it, and splits the current Keywords on ";" into
''' ListBox1 before closing the reference document. Choosing a combo item copies it into
''' TextBox_Tag, Add moves that text into the list, and Remove deletes the selected entry. Done
''' joins the list back into Keywords and saves the document. The doc and DocProps fields are set in
''' Load and used by Done, so Load must run first.
''' </summary>
Public Class frmMetaTags

    ''' <summary>
    ''' The document that was active at load time; Done writes to and saves this one even if another
    ''' document has become active since.
    ''' </summary>
    Dim doc As Microsoft.Office.Interop.Word.Document
    ''' <summary>
    ''' The reference document that holds the tag tables. Load, Edit and Reload each reassign it,
    ''' and getPreDefinedTags reads whichever document it points at when called.
    ''' </summary>
    Dim mDoc As Microsoft.Office.Interop.Word.Document
    ''' <summary>
    ''' Held as Object so the late-bound call DocProps("Keywords") can look a property up by name.
    ''' </summary>
    Dim DocProps As Object
    ''' <summary>
    ''' Holds the split Keywords pieces only while Load fills the list.
    ''' </summary>
    Private sTags As Array

    Public Sub New()
        InitializeComponent()
        ' Button2_Click has no Handles clause, so this line is what connects it to Button_Reload.
        AddHandler Button_Reload.Click, AddressOf Button2_Click
    End Sub

    Private Sub frmMetaTags_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If ThisAddIn.ProductName = "Elements Pro" Then
            PictureBox1.Image = My.Resources.LGP_Elements_Small
            Me.Icon = My.Resources.LGProElements
        End If
        MsgText.Text = My.Resources.ForHelp
        doc = Common.wApp.ActiveDocument
        ' This must be opened before getPreDefinedTags, which reads mDoc. It is closed at the end
        ' of Load, once the tables and keywords have been read.
        mDoc = Common.wApp.Documents.Open(ThisAddIn.LGProLibLclz + ThisAddIn.MetaTagsDoc)
        getPreDefinedTags()

        DocProps = doc.BuiltInDocumentProperties
        ' Example: "Math; Grade 5;" splits into "Math", " Grade 5" and "". The empty piece is
        ' skipped, and the others are trimmed to "Math" and "Grade 5".
        sTags = Split(DocProps("Keywords").value, ";")
        For i As Integer = 0 To UBound(sTags, 1)
            If sTags(i) <> "" Then
                Dim mTag As String = Trim(sTags(i))
                ListBox1.Items.Add(mTag)
            End If
        Next
        ' The combo boxes and list keep plain strings, so nothing reads the reference document
        ' after it is closed.
        mDoc.Close()
    End Sub

    Private Sub getPreDefinedTags()
        ' The second cell of the matched table's first row. That row must have at least two cells.
        Dim mODC As Microsoft.Office.Interop.Word.Range
        Dim mPara As Microsoft.Office.Interop.Word.Paragraph

        ' The labels are matched with Contains, so a first cell may hold more text than the label.
        ' When a cell holds several labels, the earliest branch in this chain wins.
        For Each tbl As Microsoft.Office.Interop.Word.Table In mDoc.Tables
            ' A table is picked by the label text in its first cell. Its values are the paragraphs
            ' of the second cell, without their paragraph and cell marks. Paragraphs containing
            ' "Do not" or "Leave" are skipped, and Continue For stops a table from filling more
            ' than one list.
            If tbl.Rows(1).Cells(1).Range.Text.Contains("Curriculum Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                ' Clearing first makes a Reload replace the items instead of appending duplicates.
                Combo_Curriculum.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        ' Example: the last paragraph of a cell reads "Science" followed by
                        ' Chr(13) and Chr(7), and TrimEnd leaves "Science". Other paragraphs end
                        ' in Chr(13) only.
                        Combo_Curriculum.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Subject Area Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_Subject.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_Subject.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Competency/KPI Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_Competency.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_Competency.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Target Audience Levels:") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_TargetAudience.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_TargetAudience.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Delivery Source Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_Source.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_Source.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Owner/Author Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_Owner.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_Owner.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Meta Tag 2 Names") Then
                ' The "Meta Tag 2" table fills Combo_OptionTag1, and the "Meta Tag 3" table fills
                ' Combo_OptionTag2.
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_OptionTag1.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_OptionTag1.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
                Continue For
            ElseIf tbl.Rows(1).Cells(1).Range.Text.Contains("Meta Tag 3 Names") Then
                mODC = tbl.Rows(1).Cells(2).Range
                Combo_OptionTag2.Items.Clear()
                For Each mPara In mODC.Paragraphs
                    If mPara.Range.Text.Contains("Do not") Or
                       mPara.Range.Text.Contains("Leave") Then
                    Else
                        Combo_OptionTag2.Items.Add(mPara.Range.Text.TrimEnd(Chr(13), Chr(7)))
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub Combo_Curriculum_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Curriculum.SelectedIndexChanged
        ' Choosing an item only stages it in the text box; nothing reaches the list until Add is
        ' pressed. Each combo handler below does the same with its own box.
        TextBox_Tag.Text = Combo_Curriculum.SelectedItem
    End Sub

    Private Sub Combo_Subject_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Subject.SelectedIndexChanged
        TextBox_Tag.Text = Combo_Subject.SelectedItem
    End Sub

    Private Sub Combo_Competency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Competency.SelectedIndexChanged
        TextBox_Tag.Text = Combo_Competency.SelectedItem
    End Sub

    Private Sub Combo_TargetAudience_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_TargetAudience.SelectedIndexChanged
        TextBox_Tag.Text = Combo_TargetAudience.SelectedItem
    End Sub

    Private Sub Combo_Source_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Source.SelectedIndexChanged
        TextBox_Tag.Text = Combo_Source.SelectedItem
    End Sub

    Private Sub Combo_Owner_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_Owner.SelectedIndexChanged
        TextBox_Tag.Text = Combo_Owner.SelectedItem
    End Sub

    Private Sub Combo_OptionTag1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_OptionTag1.SelectedIndexChanged
        TextBox_Tag.Text = Combo_OptionTag1.SelectedItem
    End Sub

    Private Sub Combo_OptionTag2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_OptionTag2.SelectedIndexChanged
        TextBox_Tag.Text = Combo_OptionTag2.SelectedItem
    End Sub

    Private Sub AddTag_Click(sender As Object, e As EventArgs) Handles AddTag.Click
        MsgText.Text = ""
        ' The text is added as it stands, with no check for empty or repeated entries.
        ListBox1.Items.Add(TextBox_Tag.Text)
        TextBox_Tag.Text = ""
    End Sub

    Private Sub RemoveTag_Click(sender As Object, e As EventArgs) Handles RemoveTag.Click
        MsgText.Text = ""
        ' SelectedIndex is -1 when no entry is selected, which is the case handled below.
        Dim selected = ListBox1.SelectedIndex()
        If selected = -1 Then
            MsgText.Text = My.Resources.frmSync_NothingSelected
            Exit Sub
        Else
            ListBox1.Items.RemoveAt(selected)
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button_Edit.Click
        ' The reference document is left open so the user can edit it. Reload then reopens it,
        ' re-reads the tables and closes it.
        mDoc = Common.wApp.Documents.Open(ThisAddIn.LGProLibLclz + ThisAddIn.MetaTagsDoc)
    End Sub

    ''' <summary>
    ''' Fills the lists again from the reference document, so changes made to it through Edit are
    ''' offered; the tags already chosen stay. As in Load, the document is closed afterwards.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs)
        MsgText.Text = ""
        mDoc = Common.wApp.Documents.Open(ThisAddIn.LGProLibLclz + ThisAddIn.MetaTagsDoc)
        getPreDefinedTags()
        mDoc.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The help window shows the text of this form's own RichTextBox1.
        Dim Form101 As New frmHelp
        Form101.Text = My.Resources.Help_WithMetaTagging
        Form101.RichTextBox1.Text = RichTextBox1.Text
        Form101.Show()
    End Sub

    Private Sub Button_Done_Click(sender As Object, e As EventArgs) Handles Button_Done.Click
        If ListBox1.Items.Count = 0 Then
            ' An empty list clears Keywords instead of leaving the old value in place.
            DocProps("Keywords").Value = ""
        Else
            Dim MetaTags As String = Nothing
            For i As Integer = 0 To ListBox1.Items.Count - 1
                ' Each entry is followed by "; ", and the trailing pair is removed below.
                MetaTags = MetaTags & ListBox1.Items(i) & "; "
            Next
            ' Example: the entries "Math" and "Grade 5" build "Math; Grade 5; ", which is 15
            ' characters long. LSet to 13 characters gives "Math; Grade 5". Load trims the spaces
            ' when it splits this on ";".
            DocProps("Keywords").Value = LSet(MetaTags, Len(MetaTags) - 2)
        End If
        ' Without the save, the new Keywords value would stay only in the open document and would
        ' be lost if it were closed unsaved.
        doc.Save()
        Me.Close()
    End Sub

End Class
