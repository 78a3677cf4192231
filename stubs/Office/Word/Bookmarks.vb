' Stands in for Word's Bookmark and Bookmarks: named live ranges. A document's Bookmarks list by
' name (hidden "_" names only with ShowHidden), a range's by position; a bookmark whose text is
' deleted goes with it.
Namespace Microsoft.Office.Interop.Word

    Public Class Bookmark
        Friend ReadOnly Owner As Bookmarks
        Friend ReadOnly Rng As Range
        Private ReadOnly mName As String

        Friend Sub New(owner As Bookmarks, name As String, rng As Range)
            Me.Owner = owner
            mName = name
            Me.Rng = rng
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property Range As Range
            Get
                Return New Range(Rng.St, Rng.S, Rng.E)
            End Get
        End Property

        Public Property Start As Integer
            Get
                Return Rng.S
            End Get
            Set(value As Integer)
                Rng.Start = value
            End Set
        End Property

        Public Property [End] As Integer
            Get
                Return Rng.E
            End Get
            Set(value As Integer)
                Rng.End = value
            End Set
        End Property

        Public ReadOnly Property Empty As Boolean
            Get
                Return Rng.S = Rng.E
            End Get
        End Property

        Public ReadOnly Property StoryType As Integer
            Get
                Return Rng.StoryType
            End Get
        End Property

        Public Function [Select]() As Object
            Return Range.Select()
        End Function

        Public Function Delete() As Object
            Owner.Remove(Me)
            Return Nothing
        End Function

        Public Function Copy(Name As String) As Bookmark
            Return Owner.AddAt(Name, Rng.St, Rng.S, Rng.E)
        End Function
    End Class

    Public Class Bookmarks
        Inherits WordCollection(Of Bookmark)

        Private ReadOnly doc As Document
        Private ReadOnly all As List(Of Bookmark)
        Private ReadOnly scope As Range

        Public Property ShowHidden As Boolean
        Public Property DefaultSorting As Integer

        Friend Sub New(doc As Document)
            Me.doc = doc
            all = New List(Of Bookmark)
        End Sub

        Private Sub New(doc As Document, all As List(Of Bookmark), within As Range)
            Me.doc = doc
            Me.all = all
            Me.scope = within
        End Sub

        Friend Function Within(r As Range) As Bookmarks
            Return New Bookmarks(doc, all, New Range(r.St, r.S, r.E)) With {.ShowHidden = ShowHidden}
        End Function

        Friend Overrides Function Items() As List(Of Bookmark)
            Dim l = all.Where(Function(b) ShowHidden OrElse Not b.Name.StartsWith("_")).ToList()
            If scope Is Nothing Then
                l.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))
                Return l
            End If
            Dim r = scope
            l = l.Where(Function(b) b.Rng.St Is r.St AndAlso Touches(b.Rng, r)).ToList()
            l.Sort(Function(a, b) If(a.Rng.S <> b.Rng.S, a.Rng.S.CompareTo(b.Rng.S), a.Rng.E.CompareTo(b.Rng.E)))
            Return l
        End Function

        Private Shared Function Touches(b As Range, r As Range) As Boolean
            If r.S = r.E Then Return b.S <= r.S AndAlso r.S <= b.E
            If b.S = b.E Then Return b.S >= r.S AndAlso b.S < r.E
            Return b.S < r.E AndAlso b.E > r.S
        End Function

        Friend Function Find(name As String) As Bookmark
            Return all.FirstOrDefault(Function(b) String.Equals(b.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Overrides Function ByName(name As String) As Bookmark
            Return Found(Find(name))
        End Function

        Public Function Exists(Name As String) As Boolean
            Return Find(Name) IsNot Nothing
        End Function

        Public Function Add(Name As String, Optional Range As Object = Nothing) As Bookmark
            If Not Global.System.Text.RegularExpressions.Regex.IsMatch(If(Name, ""), "^[A-Za-z_][A-Za-z0-9_]{0,39}$") Then Throw WordError("Bad bookmark name.")
            Dim r As Range = If(Given(Range), DirectCast(Range, Range), doc.ActiveWindow.Selection.Range)
            Return AddAt(Name, r.St, r.S, r.E)
        End Function

        ' Adds (or moves) a bookmark over [s, e) of a story.
        Friend Function AddAt(name As String, st As Story, s As Integer, e As Integer) As Bookmark
            Dim old = Find(name)
            If old IsNot Nothing Then all.Remove(old)
            Dim b As New Bookmark(Me, name, New Range(st, s, e))
            all.Add(b)
            doc.Dirty()
            Return b
        End Function

        Friend Sub Remove(b As Bookmark)
            all.Remove(b)
            doc.Dirty()
        End Sub

        Friend Function InStory(st As Story) As List(Of Bookmark)
            Return all.Where(Function(b) b.Rng.St Is st).ToList()
        End Function

        ' Bookmarks wholly inside deleted text [a, b) go with it.
        Friend Sub DropInside(st As Story, a As Integer, b As Integer)
            all.RemoveAll(Function(x) x.Rng.St Is st AndAlso x.Rng.S >= a AndAlso x.Rng.E <= b AndAlso
                              ((x.Rng.S < x.Rng.E) OrElse (x.Rng.S > a AndAlso x.Rng.S < b)))
        End Sub
    End Class
End Namespace
