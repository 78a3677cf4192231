' Stands in for Word's fields, content controls and tables of contents. A field is a span of
' result characters carrying the Field, with its code kept in a small story of its own (so
' Code.Text reads and writes); Update recomputes DOCVARIABLE, DOCPROPERTY, STYLEREF and TOC
' results and keeps any other result. Content controls are live ranges with a tag and title.
Namespace Microsoft.Office.Interop.Word

    Public Class Field
        Friend Doc As Document
        Friend CodeStory As Story
        Public Property Locked As Boolean
        Public Property ShowCodes As Boolean

        Friend Sub New(doc As Document, code As String)
            Me.Doc = doc
            CodeStory = New Story(doc, False)
            CodeStory.InsertText(0, code)
        End Sub

        Friend Sub Bind(d As Document)
            Doc = d
        End Sub

        Friend Function CopyField() As Field
            Return New Field(Doc, CodeText) With {.Locked = Locked}
        End Function

        Friend ReadOnly Property CodeText As String
            Get
                Return CodeStory.Txt.ToString()
            End Get
        End Property

        ' The story and span of the result, or Nothing when the field is gone.
        Friend Function Where() As Tuple(Of Story, Integer, Integer)
            For Each st In Doc.AllStories()
                Dim a = -1
                For i = 0 To st.Length - 1
                    If st.Fm(i).Field Is Me Then
                        If a < 0 Then a = i
                        Dim b = i + 1
                        Do While b < st.Length AndAlso st.Fm(b).Field Is Me
                            b += 1
                        Loop
                        Return Tuple.Create(st, a, b)
                    End If
                Next
            Next
            Return Nothing
        End Function

        Private Function Span() As Tuple(Of Story, Integer, Integer)
            Dim w = Where()
            If w Is Nothing Then Throw WordError("Object has been deleted.")
            Return w
        End Function

        Public ReadOnly Property Code As Range
            Get
                Return New Range(CodeStory, 0, CodeStory.Length)
            End Get
        End Property

        Public ReadOnly Property Result As Range
            Get
                Dim w = Span()
                Return New Range(w.Item1, w.Item2, w.Item3)
            End Get
        End Property

        ' WdFieldType from the code's first word.
        Public ReadOnly Property Type As WdFieldType
            Get
                Dim w = CodeText.Trim().Split(" "c)(0).ToUpperInvariant()
                Select Case w
                    Case "STYLEREF" : Return WdFieldType.wdFieldStyleRef
                    Case "DOCVARIABLE" : Return CType(64, WdFieldType)
                    Case "DOCPROPERTY" : Return CType(85, WdFieldType)
                    Case "TOC" : Return CType(13, WdFieldType)
                    Case "PAGE" : Return CType(33, WdFieldType)
                    Case "NUMPAGES" : Return CType(26, WdFieldType)
                    Case "MACROBUTTON" : Return CType(51, WdFieldType)
                    Case "REF" : Return CType(3, WdFieldType)
                    Case "SEQ" : Return CType(12, WdFieldType)
                    Case "INCLUDEPICTURE" : Return CType(67, WdFieldType)
                    Case "HYPERLINK" : Return CType(88, WdFieldType)
                    Case "DATE" : Return CType(31, WdFieldType)
                    Case "TITLE" : Return CType(15, WdFieldType)
                    Case "AUTHOR" : Return CType(17, WdFieldType)
                    Case "" : Return WdFieldType.wdFieldEmpty
                    Case Else : Return CType(-1, WdFieldType)
                End Select
            End Get
        End Property

        Public ReadOnly Property Kind As Integer
            Get
                Return 2 ' wdFieldKindHot
            End Get
        End Property

        ' The code's first quoted (or second) word: the style, variable or property it names.
        Private Function Argument() As String
            Dim m = Global.System.Text.RegularExpressions.Regex.Match(CodeText, """([^""]*)""")
            If m.Success Then Return m.Groups(1).Value
            Dim parts = CodeText.Trim().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Return If(parts.Length > 1, parts(1), "")
        End Function

        Public Function Update() As Boolean
            If Locked Then Return False
            Dim w = Where()
            If w Is Nothing Then Return False
            Dim res As String = Nothing
            Select Case Type
                Case WdFieldType.wdFieldStyleRef
                    res = StyleRefText(w)
                Case CType(64, WdFieldType)
                    Dim v = Doc.Variables.Find(Argument())
                    res = If(v Is Nothing, "Error! No document variable supplied.", v.Val)
                Case CType(85, WdFieldType)
                    Dim p = Doc.BuiltInProps.List.Concat(Doc.CustomProps.List).FirstOrDefault(Function(x) String.Equals(x.Name, Argument(), StringComparison.OrdinalIgnoreCase))
                    res = If(p Is Nothing, "Error! Unknown document property name.", CStr(p.Value))
                Case CType(13, WdFieldType)
                    Doc.RebuildToc(Me)
                    Return True
                Case CType(51, WdFieldType)
                    Dim parts = CodeText.Trim().Split(New Char() {" "c}, 3, StringSplitOptions.RemoveEmptyEntries)
                    res = If(parts.Length > 2, parts(2), "")
            End Select
            If res IsNot Nothing Then SetResult(w, res)
            Return True
        End Function

        Private Sub SetResult(w As Tuple(Of Story, Integer, Integer), text As String)
            If text.Length = 0 Then text = " "
            Dim st = w.Item1
            Dim f = st.Fm(w.Item2).Clone()
            st.RemoveRaw(w.Item2, w.Item3)
            Dim fm As New List(Of CharFmt)
            For Each c In text
                fm.Add(f.Clone())
            Next
            st.InsertRaw(w.Item2, text, fm)
        End Sub

        ' The text of the nearest paragraph in the named style: before the field in the main text,
        ' else the first one (headers and footers look from the start of their section).
        Private Function StyleRefText(w As Tuple(Of Story, Integer, Integer)) As String
            Dim name = Argument()
            Dim main = Doc.Main
            Dim limit = If(w.Item1 Is main, w.Item2, main.Length)
            If w.Item1 IsNot main AndAlso w.Item1.Owner IsNot Nothing Then limit = w.Item1.Owner.Sec.Span()(1)
            Dim found As Integer() = Nothing
            Dim firstAfter As Integer() = Nothing
            For Each sp In main.Paras()
                Dim sty = main.Fm(sp(1) - 1).Style
                If String.Equals(sty, name, StringComparison.OrdinalIgnoreCase) OrElse (sty.Contains(",") AndAlso sty.Split(","c).Any(Function(x) String.Equals(x.Trim(), name, StringComparison.OrdinalIgnoreCase))) Then
                    If sp(0) < limit Then
                        found = sp
                    ElseIf firstAfter Is Nothing Then
                        firstAfter = sp
                    End If
                End If
            Next
            If found Is Nothing Then found = firstAfter
            If found Is Nothing Then Return "Error! No text of specified style in document."
            Dim r As New Range(main, found(0), found(1))
            Return r.Text.TrimEnd(vbCr(0), CellMark)
        End Function

        ' Keeps the result as plain text.
        Public Function Unlink() As Object
            Dim w = Where()
            If w Is Nothing Then Return Nothing
            For i = w.Item2 To w.Item3 - 1
                w.Item1.Fm(i).Field = Nothing
            Next
            w.Item1.Changed()
            Return Nothing
        End Function

        Public Function Delete() As Object
            Dim w = Where()
            If w IsNot Nothing Then w.Item1.RemoveRaw(w.Item2, w.Item3)
            Return Nothing
        End Function

        Public Function [Select]() As Object
            Dim w = Span()
            Doc.ActiveWindow.Selection.SetTo(w.Item1, w.Item2, w.Item3)
            Return Nothing
        End Function

        Public Function Copy() As Object
            Dim w = Span()
            Doc.App.Clip = w.Item1.Extract(w.Item2, w.Item3)
            Return Nothing
        End Function

        Public Function Cut() As Object
            Copy()
            Return Delete()
        End Function

        Public ReadOnly Property [Next] As Field
            Get
                Dim all = Doc.Content.Fields.Items()
                Dim i = all.IndexOf(Me)
                Return If(i >= 0 AndAlso i + 1 < all.Count, all(i + 1), Nothing)
            End Get
        End Property
    End Class

    Public Class Fields
        Inherits WordCollection(Of Field)

        Private ReadOnly rng As Range

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Friend Overrides Function Items() As List(Of Field)
            Dim res As New List(Of Field)
            Dim st = rng.St
            If rng.S = rng.E Then
                If rng.S < st.Length AndAlso st.Fm(rng.S).Field IsNot Nothing Then res.Add(st.Fm(rng.S).Field)
                Return res
            End If
            For i = rng.S To rng.E - 1
                Dim f = st.Fm(i).Field
                If f IsNot Nothing AndAlso Not res.Contains(f) Then res.Add(f)
            Next
            Return res
        End Function

        ''' <summary>
        ''' Returns 0 even when a field's result becomes an error text. Word instead returns the
        ''' index of the first field whose update failed.
        ''' </summary>
        Public Function Update() As Integer
            For Each f In Items()
                f.Update()
            Next
            Return 0
        End Function

        ' Keeps each field's result; a linked picture (Word's INCLUDEPICTURE field) becomes a
        ' picture stored in the document.
        Public Function Unlink() As Object
            For Each f In Items()
                f.Unlink()
            Next
            For Each s As InlineShape In rng.InlineShapes
                If s.Type = WdInlineShapeType.wdInlineShapeLinkedPicture Then s.LinkFormat.BreakLink()
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Does nothing and leaves every field's ShowCodes as it is. Word switches the fields in
        ''' the range between showing their codes and their results.
        ''' </summary>
        Public Function ToggleShowCodes() As Object
            Return Nothing
        End Function

        ' Puts a field at Range: its code is Type's keyword plus Text (or Text alone for wdFieldEmpty).
        Public Function Add(Range As Range, Optional Type As Object = Nothing, Optional Text As Object = Nothing, Optional PreserveFormatting As Object = Nothing) As Field
            ' PreserveFormatting is ignored, so no \* MERGEFORMAT switch is added. Word adds that
            ' switch when the argument is true.
            Dim code = CStr(Arg(Text, ""))
            If Given(Type) AndAlso CInt(Type) <> -1 Then
                Dim kw = ""
                ' A Type not listed here adds no keyword, so the code is Text alone. Word writes
                ' the keyword of any field type it is given.
                Select Case CInt(Type)
                    Case 63 : kw = "STYLEREF"
                    Case 64 : kw = "DOCVARIABLE"
                    Case 85 : kw = "DOCPROPERTY"
                    Case 13 : kw = "TOC"
                    Case 33 : kw = "PAGE"
                    Case 26 : kw = "NUMPAGES"
                    Case 51 : kw = "MACROBUTTON"
                    Case 12 : kw = "SEQ"
                    Case 3 : kw = "REF"
                End Select
                code = (kw & " " & code).Trim()
            End If
            Dim st = Range.St
            Dim fld As New Field(st.Doc, code)
            Dim a = Range.S
            st.Delete(a, Range.E)
            Dim f = st.TextFmt(a)
            f.Field = fld
            st.InsertRaw(a, " ", New List(Of CharFmt) From {f})
            fld.Update()
            Return fld
        End Function
    End Class

    Public Class ContentControl
        Friend Doc As Document
        Friend Rng As Range
        Public Property Tag As String = ""
        Public Property Title As String = ""
        Public Property Type As Integer = 1 ' wdContentControlRichText
        Public Property LockContents As Boolean
        Public Property LockContentControl As Boolean
        Public Property PlaceholderText As Object

        Public ReadOnly Property Range As Range
            Get
                Return New ContentRange(Me)
            End Get
        End Property

        ' The range of a control's contents: text put into it stays inside the control, as in Word.
        Private Class ContentRange
            Inherits Range

            Private ReadOnly cc As ContentControl

            Friend Sub New(cc As ContentControl)
                MyBase.New(cc.Rng.St, cc.Rng.S, cc.Rng.E)
                Me.cc = cc
            End Sub

            Public Overrides Property Text As String
                Get
                    Return MyBase.Text
                End Get
                Set(value As String)
                    MyBase.Text = value
                    cc.Rng.S = S
                    cc.Rng.E = E
                End Set
            End Property
        End Class

        Public ReadOnly Property ShowingPlaceholderText As Boolean
            Get
                Return Rng.S = Rng.E
            End Get
        End Property

        Public Function Delete(Optional DeleteContents As Object = Nothing) As Object
            If Truth(DeleteContents) Then Rng.St.Delete(Rng.S, Rng.E)
            Doc.ContentControls.List.Remove(Me)
            Return Nothing
        End Function
    End Class

    Public Class ContentControls
        Inherits ListCollection(Of ContentControl)

        Private ReadOnly doc As Document
        Private ReadOnly scope As Range

        Friend Sub New(doc As Document, Optional list As List(Of ContentControl) = Nothing, Optional within As Range = Nothing)
            MyBase.New(list)
            Me.doc = doc
            Me.scope = within
        End Sub

        Friend Function Within(r As Range) As ContentControls
            Return New ContentControls(doc, List, New Range(r.St, r.S, r.E))
        End Function

        Friend Overrides Function Items() As List(Of ContentControl)
            Dim l = List.ToList()
            If scope IsNot Nothing Then l = l.Where(Function(c) c.Rng.St Is scope.St AndAlso (scope.Overlaps(c.Rng.S, Math.Max(c.Rng.E, c.Rng.S + 1)))).ToList()
            l.Sort(Function(a, b) a.Rng.S.CompareTo(b.Rng.S))
            Return l
        End Function

        Public Function Add(Optional Type As Object = Nothing, Optional Range As Object = Nothing) As ContentControl
            Dim r As Range = If(Given(Range), DirectCast(Range, Range), doc.ActiveWindow.Selection.Range)
            Dim c As New ContentControl With {.Doc = doc, .Rng = New Range(r.St, r.S, r.E), .Type = CInt(Arg(Type, 1))}
            List.Add(c)
            Return c
        End Function
    End Class

    Public Class TableOfContents
        Friend Fld As Field
        Public Property UpperHeadingLevel As Integer = 1
        Public Property LowerHeadingLevel As Integer = 3
        Public Property UseHeadingStyles As Boolean = True
        Public Property IncludePageNumbers As Boolean = True
        Public Property RightAlignPageNumbers As Boolean = True

        Public ReadOnly Property Range As Range
            Get
                Return Fld.Result
            End Get
        End Property

        Public Function Update() As Object
            Fld.Update()
            Return Nothing
        End Function

        ''' <summary>
        ''' Runs the same full field update as Update. Word's UpdatePageNumbers refreshes only the
        ''' page numbers.
        ''' </summary>
        Public Function UpdatePageNumbers() As Object
            Fld.Update()
            Return Nothing
        End Function

        Public Function Delete() As Object
            Fld.Delete()
            Return Nothing
        End Function
    End Class

    Public Class TablesOfContents
        Inherits WordCollection(Of TableOfContents)

        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Friend Overrides Function Items() As List(Of TableOfContents)
            Return doc.Content.Fields.Items().Where(Function(f) f.Type = CType(13, WdFieldType)).Select(Function(f) doc.TocFor(f)).ToList()
        End Function

        Public Function Add(Range As Range, Optional UseHeadingStyles As Object = Nothing, Optional UpperHeadingLevel As Object = Nothing, Optional LowerHeadingLevel As Object = Nothing,
                            Optional UseFields As Object = Nothing, Optional TableID As Object = Nothing, Optional RightAlignPageNumbers As Object = Nothing,
                            Optional IncludePageNumbers As Object = Nothing, Optional AddedStyles As Object = Nothing, Optional UseHyperlinks As Object = Nothing,
                            Optional HidePageNumbersInWeb As Object = Nothing, Optional UseOutlineLevels As Object = Nothing) As TableOfContents
            Dim up = CInt(Arg(UpperHeadingLevel, 1)), lo = CInt(Arg(LowerHeadingLevel, 3))
            ' the table of contents stands in paragraphs of its own
            Dim st = Range.St
            Dim at As New Range(st, Range.S, Range.E)
            If at.S > st.ParaAt(at.S)(0) Then at.InsertBefore(vbCr) : at.S += 1
            If at.E < st.Length AndAlso Not st.IsParaEnd(at.E) Then
                Dim keepS = at.S, keepE = at.E
                st.InsertText(keepE, vbCr)
                at.SetRange(keepS, keepE)
            End If
            Dim fld = doc.Content.Fields.Add(at, CType(13, WdFieldType), "\o """ & up.ToString() & "-" & lo.ToString() & """ \h \z \u")
            Dim toc = doc.TocFor(fld)
            toc.UpperHeadingLevel = up
            toc.LowerHeadingLevel = lo
            Return toc
        End Function

        Public Property Format As Integer
    End Class
End Namespace
