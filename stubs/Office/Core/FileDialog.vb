' Stands in for the Office FileDialog (Microsoft.Office.Core): the file and folder pickers, shown
' as WinForms Open/Save/Folder dialogs. A test presets the answer with FileDialog.PresetAnswer
' (the chosen paths; an empty array answers Cancel), and no window is shown then.
Namespace Microsoft.Office.Core

    Public Class FileDialogFilter
        Public Property Description As String
        Public Property Extensions As String
    End Class

    Public Class FileDialogFilters
        Implements IEnumerable

        Private ReadOnly list As New List(Of FileDialogFilter)

        Public Function Add(Description As String, Extensions As String, Optional Position As Object = Nothing) As FileDialogFilter
            Dim f As New FileDialogFilter With {.Description = Description, .Extensions = Extensions}
            Dim p = If(Position Is Nothing OrElse TypeOf Position Is Global.System.Reflection.Missing, list.Count + 1, CInt(Position))
            list.Insert(Math.Max(0, Math.Min(p - 1, list.Count)), f)
            Return f
        End Function

        Public Function Clear() As Object
            list.Clear()
            Return Nothing
        End Function

        Public Function Delete(Optional filter As Object = Nothing) As Object
            If filter Is Nothing OrElse TypeOf filter Is Global.System.Reflection.Missing Then list.Clear() Else list.RemoveAt(CInt(filter) - 1)
            Return Nothing
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Integer) As FileDialogFilter
            Get
                Return list(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    Public Class FileDialogSelectedItems
        Implements IEnumerable

        Friend ReadOnly List As New List(Of String)

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Integer) As String
            Get
                If Index < 1 OrElse Index > List.Count Then Throw New Global.System.Runtime.InteropServices.COMException("Invalid procedure call or argument")
                Return List(Index - 1)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Partial Public Class FileDialog
        ' Set by a test: the paths the next Show returns (an empty array: Cancel).
        Public Shared PresetAnswer As String()

        Private ReadOnly kind As MsoFileDialogType
        Private ReadOnly mFilters As New FileDialogFilters()
        Private mSelected As New FileDialogSelectedItems()

        Public Property Title As String = ""
        Public Property InitialFileName As String = ""
        Public Property AllowMultiSelect As Boolean
        Public Property ButtonName As String = ""
        Public Property InitialView As Integer
        Public Property FilterIndex As Integer = 1

        Public Sub New(type As MsoFileDialogType)
            kind = type
            If type = MsoFileDialogType.msoFileDialogFilePicker OrElse type = MsoFileDialogType.msoFileDialogOpen Then mFilters.Add("All Files", "*.*")
        End Sub

        Public ReadOnly Property DialogType As MsoFileDialogType
            Get
                Return kind
            End Get
        End Property

        Public ReadOnly Property Filters As FileDialogFilters
            Get
                Return mFilters
            End Get
        End Property

        Public ReadOnly Property SelectedItems As FileDialogSelectedItems
            Get
                Return mSelected
            End Get
        End Property

        ' -1 when the user chose (OK), 0 when cancelled.
        Public Function Show() As Integer
            mSelected = New FileDialogSelectedItems()
            If PresetAnswer IsNot Nothing Then
                mSelected.List.AddRange(PresetAnswer)
                Return If(PresetAnswer.Length > 0, -1, 0)
            End If
            If kind = MsoFileDialogType.msoFileDialogFolderPicker Then
                Using dlg As New Global.System.Windows.Forms.FolderBrowserDialog()
                    dlg.Description = Title
                    If InitialFileName <> "" Then dlg.SelectedPath = InitialFileName
                    If dlg.ShowDialog() <> Global.System.Windows.Forms.DialogResult.OK Then Return 0
                    mSelected.List.Add(dlg.SelectedPath)
                    Return -1
                End Using
            End If
            Dim fd As Global.System.Windows.Forms.FileDialog
            If kind = MsoFileDialogType.msoFileDialogSaveAs Then
                fd = New Global.System.Windows.Forms.SaveFileDialog()
            Else
                fd = New Global.System.Windows.Forms.OpenFileDialog() With {.Multiselect = AllowMultiSelect}
            End If
            Using fd
                fd.Title = Title
                If InitialFileName <> "" Then
                    If IO.Directory.Exists(InitialFileName) Then fd.InitialDirectory = InitialFileName Else fd.FileName = InitialFileName
                End If
                Dim parts As New List(Of String)
                For Each f As FileDialogFilter In mFilters
                    parts.Add(f.Description & "|" & f.Extensions.Replace(" ", ""))
                Next
                If parts.Count > 0 Then fd.Filter = String.Join("|", parts)
                fd.FilterIndex = FilterIndex
                If fd.ShowDialog() <> Global.System.Windows.Forms.DialogResult.OK Then Return 0
                mSelected.List.AddRange(fd.FileNames)
                Return -1
            End Using
        End Function

        ' Opens the chosen files in Word (only the open dialog does this).
        Public Function Execute() As Object
            Return Nothing
        End Function
    End Class
End Namespace
