' Stand-in for Word's window: Word's own commands, the ribbon tabs the add-in describes, the
' add-in's docked task panes and the active document shown as plain text.
Imports Microsoft.Office.Tools

''' <summary>
''' Shows Word's state in a plain form, unlike Word's rendered window: toolbar buttons pass Word
''' command ids to WordHost.Command and the window list calls WordHost.SwitchTo, with Run catching
''' any error into a message box. ShowDocuments takes a snapshot, so it must be called again after
''' changes; the showing flag stops its own list refill from switching documents. Paragraphs appear
''' as their bracketed style name and text, each table once as pipe-separated rows. DockPanes
''' rebuilds holders for visible task panes on each call.
''' </summary>
Friend Class HostWindow
    Inherits Form

    Private ReadOnly host As WordHost
    Private ReadOnly commandBar As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden}
    Private ReadOnly windows As New ToolStripComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 220}
    Private ReadOnly statusLabel As New ToolStripStatusLabel()
    Private ReadOnly docArea As New Panel With {.Dock = DockStyle.Fill}
    Private ReadOnly paneHolders As New List(Of Control)
    Private openDocuments As New List(Of Object)
    Private showing As Boolean
    Friend ReadOnly RibbonTabs As New TabControl With {.Dock = DockStyle.Top, .Height = 215}
    Friend ReadOnly DocumentView As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False, .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9)}

    Public Sub New(host As WordHost)
        Me.host = host
        Text = "Word (stand-in)"
        Size = New Size(1200, 800)
        For Each command As String() In {({"New", "FileNew"}), ({"Open", "FileOpen"}), ({"Save", "FileSave"}), ({"Print", "FilePrint"}), ({"Close", "FileClose"}),
                                         ({"Header", "HeaderFooterInsert"}), ({"Replace", "ReplaceDialog"}), ({"Templates", "DocumentTemplate"})}
            Dim idMso As String = command(1)
            commandBar.Items.Add(command(0), Nothing, Sub() Run(Sub() host.Command(idMso)))
        Next
        commandBar.Items.Add(New ToolStripSeparator())
        commandBar.Items.Add(New ToolStripLabel("Window:"))
        commandBar.Items.Add(windows)
        AddHandler windows.SelectedIndexChanged, Sub()
                                                     If Not showing AndAlso windows.SelectedIndex >= 0 Then Run(Sub() host.SwitchTo(openDocuments(windows.SelectedIndex)))
                                                 End Sub
        Dim status As New StatusStrip()
        status.Items.Add(statusLabel)
        docArea.Controls.Add(DocumentView)
        Controls.AddRange({docArea, RibbonTabs, commandBar, status})
    End Sub

    Public WriteOnly Property Status As String
        Set(value As String)
            statusLabel.Text = value
        End Set
    End Property

    Private Sub Run(action As Action)
        Try
            action()
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "Error")
        End Try
    End Sub

    ''' <summary>Shows the open documents in the window switch and the active one as text.</summary>
    Public Sub ShowDocuments(word As Object)
        showing = True
        Try
            openDocuments = New List(Of Object)
            windows.Items.Clear()
            Dim count As Integer = word.Documents.Count
            For i As Integer = 1 To count
                openDocuments.Add(word.Documents.Item(i))
                windows.Items.Add(openDocuments(i - 1).Name)
            Next
            Dim active As Object = If(count > 0, word.ActiveDocument, Nothing)
            windows.SelectedIndex = openDocuments.IndexOf(active)
            DocumentView.Text = If(active Is Nothing, "", DocumentText(active))
        Finally
            showing = False
        End Try
    End Sub

    Private Shared Function DocumentText(doc As Object) As String
        Dim text As New System.Text.StringBuilder()
        Dim tablesShown As New HashSet(Of Integer)
        For Each paragraph As Object In doc.Paragraphs
            If Not paragraph.Range.Information(Microsoft.Office.Interop.Word.WdInformation.wdWithInTable) Then
                text.AppendLine("[" & CStr(paragraph.Style.NameLocal) & "] " & CStr(paragraph.Range.Text).TrimEnd(ChrW(13)))
                Continue For
            End If
            ' A table shows once, where its first paragraph is, a row to a line.
            Dim table As Object = paragraph.Range.Tables(1)
            If Not tablesShown.Add(CInt(table.Range.Start)) Then Continue For
            For Each row As Object In table.Rows
                Dim cells As New List(Of String)
                For Each cell As Object In row.Cells
                    cells.Add(CStr(cell.Range.Text).TrimEnd(ChrW(13), ChrW(7)).Replace(ChrW(13), " / "))
                Next
                text.AppendLine("| " & String.Join(" | ", cells) & " |")
            Next
        Next
        Return text.ToString()
    End Function

    ''' <summary>Docks each visible pane's control at its side, with its width or height.</summary>
    Public Sub DockPanes(panes As CustomTaskPaneCollection)
        For Each holder As Control In paneHolders
            holder.Controls.Clear()
            docArea.Controls.Remove(holder)
        Next
        paneHolders.Clear()
        For Each pane As CustomTaskPane In panes
            If Not pane.Visible OrElse pane.Control Is Nothing Then Continue For
            Dim holder As New Panel With {.Width = pane.Width, .Height = pane.Height, .BorderStyle = BorderStyle.FixedSingle}
            Select Case pane.DockPosition
                Case Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionLeft : holder.Dock = DockStyle.Left
                Case Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionTop : holder.Dock = DockStyle.Top
                Case Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionBottom : holder.Dock = DockStyle.Bottom
                Case Else : holder.Dock = DockStyle.Right
            End Select
            pane.Control.Dock = DockStyle.Fill
            holder.Controls.Add(pane.Control)
            holder.Controls.Add(New Label With {.Text = pane.Title, .Dock = DockStyle.Top})
            docArea.Controls.Add(holder)
            paneHolders.Add(holder)
        Next
        DocumentView.BringToFront()
    End Sub
End Class
