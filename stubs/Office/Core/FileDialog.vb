' Stand-in for the Office file and folder picker (Microsoft.Office.Core.FileDialog) that
' Application.FileDialog(msoFileDialogFilePicker / msoFileDialogFolderPicker) returns.
' Show() shows a WinForms OpenFileDialog (FolderBrowserDialog for the folder picker) and returns
' -1 when the user chose, 0 when cancelled. The chosen paths come back with backslashes, as
' Office gives them. A test presets the answer instead: FileDialog.PresetAnswer = {"path"} (these
' paths are chosen), = {} (the user cancels), Nothing (the real dialog is shown); one Show uses
' it up and resets it to Nothing.
Imports System.Linq
Imports System.Windows.Forms

Namespace Microsoft.Office.Core
    Partial Public Class FileDialog
        Public Shared Property PresetAnswer As String()

        Public ReadOnly Property Type As MsoFileDialogType
        Public Property Title As String
        Public Property InitialFileName As String
        Public Property AllowMultiSelect As Boolean
        Public ReadOnly Property Filters As New FileDialogFilters
        Public ReadOnly Property SelectedItems As New FileDialogSelectedItems

        Public Sub New(type As MsoFileDialogType)
            Me.Type = type
        End Sub

        Public Function Show() As Integer
            Dim chosen As String() = PresetAnswer
            PresetAnswer = Nothing
            If chosen Is Nothing Then chosen = AskUser()
            SelectedItems.Paths.Clear()
            SelectedItems.Paths.AddRange(chosen)
            Return If(chosen.Length > 0, -1, 0)
        End Function

        Private Function AskUser() As String()
            Dim start As String = If(InitialFileName, "").Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Type = MsoFileDialogType.msoFileDialogFolderPicker Then
                Using dlg As New FolderBrowserDialog With {.Description = Title, .SelectedPath = start}
                    If dlg.ShowDialog() <> DialogResult.OK Then Return New String() {}
                    Return New String() {ToOfficePath(dlg.SelectedPath)}
                End Using
            End If
            Using dlg As New OpenFileDialog With {.Multiselect = AllowMultiSelect}
                If Title <> "" Then dlg.Title = Title
                dlg.Filter = String.Join("|", Filters.Items.Select(Function(f) f.Description & "|" & f.Extensions.Replace(" ", "")))
                If IO.Directory.Exists(start) Then
                    dlg.InitialDirectory = start
                ElseIf start <> "" Then
                    dlg.InitialDirectory = IO.Path.GetDirectoryName(start)
                    dlg.FileName = IO.Path.GetFileName(start)
                End If
                If dlg.ShowDialog() <> DialogResult.OK Then Return New String() {}
                Return dlg.FileNames.Select(AddressOf ToOfficePath).ToArray()
            End Using
        End Function

        Private Shared Function ToOfficePath(p As String) As String
            Return p.Replace("/"c, "\"c)
        End Function
    End Class

    Public Class FileDialogFilter
        Public Property Description As String
        Public Property Extensions As String
    End Class

    ' The filter list, 1-based as in Office.
    Public Class FileDialogFilters
        Implements IEnumerable
        Friend ReadOnly Items As New List(Of FileDialogFilter)

        Public Function Add(Description As String, Extensions As String, Optional Position As Object = Nothing) As FileDialogFilter
            Dim f As New FileDialogFilter With {.Description = Description, .Extensions = Extensions}
            Items.Insert(If(Position Is Nothing, Items.Count, Math.Min(CInt(Position) - 1, Items.Count)), f)
            Return f
        End Function

        Public Sub Clear()
            Items.Clear()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Integer) As FileDialogFilter
            Get
                Return Items(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items.GetEnumerator()
        End Function
    End Class

    ' The chosen paths, 1-based as in Office: Item(0) is out of range.
    Public Class FileDialogSelectedItems
        Implements IEnumerable
        Friend ReadOnly Paths As New List(Of String)

        Public ReadOnly Property Count As Integer
            Get
                Return Paths.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Integer) As String
            Get
                If Index < 1 OrElse Index > Paths.Count Then Throw New ArgumentException("Invalid procedure call or argument.", NameOf(Index))
                Return Paths(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Paths.GetEnumerator()
        End Function
    End Class
End Namespace
