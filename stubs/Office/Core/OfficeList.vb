' Stands in for what Excel's and PowerPoint's object models have in common: their collections
' (Workbooks, Sheets, Presentations, Slides, Shapes: Count, Item by position or by name in any case,
' For Each) and the way they take file paths (Windows paths work here too).
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Core
    ' A 1-based list of named items; a missing item raises the program's own error.
    Public MustInherit Class OfficeList(Of T As Class)
        Implements IEnumerable

        Friend ReadOnly List As List(Of T)
        Private ReadOnly named As Func(Of T, String)
        Private ReadOnly missing As String

        Friend Sub New(list As List(Of T), named As Func(Of T, String), missing As String)
            Me.List = list
            Me.named = named
            Me.missing = missing
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        ' By position (1-based) or by name (any case).
        Default Public ReadOnly Property Item(Index As Object) As T
            Get
                Dim x As T = Nothing
                If TypeOf Index Is String Then
                    x = List.Find(Function(i) String.Equals(named(i), CStr(Index), StringComparison.OrdinalIgnoreCase))
                ElseIf CInt(Index) >= 1 AndAlso CInt(Index) <= List.Count Then
                    x = List(CInt(Index) - 1)
                End If
                If x Is Nothing Then Throw New COMException(missing, &H8002000B)
                Return x
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.ToArray().GetEnumerator()
        End Function
    End Class

    Friend Module OfficePaths
        Public Function LocalPath(p As String) As String
            Return If(IO.Path.DirectorySeparatorChar = "/"c, p.Replace("\"c, "/"c), p)
        End Function

        Public Function SamePath(a As String, b As String) As Boolean
            Return String.Equals(IO.Path.GetFullPath(LocalPath(a)), IO.Path.GetFullPath(LocalPath(b)), StringComparison.OrdinalIgnoreCase)
        End Function

        ' The file name and the folder of a full name.
        Public Function FileNameOf(fullName As String) As String
            Return fullName.Substring(fullName.LastIndexOfAny({"\"c, "/"c}) + 1)
        End Function

        Public Function FolderOf(fullName As String) As String
            Return fullName.Substring(0, Math.Max(fullName.LastIndexOfAny({"\"c, "/"c}), 0))
        End Function
    End Module
End Namespace
