' Stands in for Word's Range: a start/end span over one story, kept live (edits before or inside
' it shift it as in Word), with the reading, editing and moving members the add-in calls.
Namespace Microsoft.Office.Interop.Word

    Public Class Range
        Friend St As Story
        Friend S As Integer
        Friend E As Integer
        Private fnd As Find

        Friend Sub New(st As Story, s As Integer, e As Integer)
            Me.St = st
            Me.S = Math.Max(0, Math.Min(s, st.Length))
            Me.E = Math.Max(Me.S, Math.Min(e, st.Length))
            st.Track(Me)
        End Sub

        ' ---- position ----

        Public Property Start As Integer
            Get
                Return S
            End Get
            Set(value As Integer)
                S = Math.Max(0, Math.Min(value, St.Length))
                If E < S Then E = S
            End Set
        End Property

        Public Property [End] As Integer
            Get
                Return E
            End Get
            Set(value As Integer)
                E = Math.Max(0, Math.Min(value, St.Length))
                If S > E Then S = E
            End Set
        End Property

        Public Function SetRange(Start As Integer, [End] As Integer) As Object
            S = Math.Max(0, Math.Min(Start, St.Length))
            E = Math.Max(S, Math.Min([End], St.Length))
            Return Nothing
        End Function

        Public ReadOnly Property Duplicate As Range
            Get
                Return New Range(St, S, E)
            End Get
        End Property

        Public ReadOnly Property Document As Document
            Get
                Return St.Doc
            End Get
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return St.Doc.App
            End Get
        End Property

        Public ReadOnly Property StoryLength As Integer
            Get
                Return St.Length
            End Get
        End Property

        Public ReadOnly Property StoryType As Integer
            Get
                Return If(St.Owner Is Nothing, 1, St.Owner.StoryKind)
            End Get
        End Property

        ' The next header or footer story of the same kind (the next section's own one).
        Public ReadOnly Property NextStoryRange As Range
            Get
                If St.Owner Is Nothing Then Return Nothing
                Dim secs = St.Doc.SectionList()
                Dim kind = St.Owner.StoryKind
                For j = secs.IndexOf(St.Owner.Sec) + 1 To secs.Count - 1
                    For Each hf In secs(j).Hdr.Concat(secs(j).Ftr)
                        If hf.StoryKind = kind AndAlso Not hf.Link Then Return hf.Range
                    Next
                Next
                Return Nothing
            End Get
        End Property

        Public Function InRange(Range As Range) As Boolean
            Return Range IsNot Nothing AndAlso Range.St Is St AndAlso S >= Range.S AndAlso E <= Range.E
        End Function

        Public Function InStory(Range As Range) As Boolean
            Return Range IsNot Nothing AndAlso Range.St Is St
        End Function

        Public Function IsEqual(Range As Range) As Boolean
            Return Range IsNot Nothing AndAlso Range.St Is St AndAlso S = Range.S AndAlso E = Range.E
        End Function

        ' ---- text ----

        Public Overridable Property Text As String
            Get
                Return TextOf(S, E)
            End Get
            Set(value As String)
                Replace(value)
            End Set
        End Property

        Friend Function TextOf(a As Integer, b As Integer) As String
            Dim sb As New Global.System.Text.StringBuilder()
            For i = a To b - 1
                Dim c = St.Txt(i)
                If c = CellMark Then sb.Append(vbCr)
                sb.Append(c)
            Next
            Return sb.ToString()
        End Function

        ' Replaces the range with plain text; the range then covers the new text.
        Friend Sub Replace(value As String)
            Dim a = S
            St.Delete(a, E)
            Dim n = St.InsertText(Math.Min(a, St.Length), If(value, ""))
            S = a : E = a + n
        End Sub

        Public Property FormattedText As Range
            Get
                Return New Range(St, S, E)
            End Get
            Set(value As Range)
                Dim fr = value.St.Extract(value.S, value.E)
                ' Floating shapes anchored in the copied text come with it, as in Word.
                Dim shps = If(value.St.Doc Is Nothing, New List(Of Shape), value.St.Doc.Shapes.AnchoredIn(value))
                Dim a = S
                St.Delete(a, E)
                Dim n = St.InsertFragment(a, fr)
                a = St.LastInsertStart
                S = a : E = a + n
                For Each sh In shps
                    sh.CopyTo(New Range(St, a + sh.Anchor0.S - value.S, a + sh.Anchor0.S - value.S))
                Next
                ' Text copied from another document brings the styles it uses that this one lacks.
                If value.St.Doc IsNot St.Doc Then
                    For Each f In fr.Fmts
                        For Each nm In {f.Style, f.CharStyle}
                            If Not String.IsNullOrEmpty(nm) AndAlso St.Doc.Styles.Find(nm) Is Nothing AndAlso value.St.Doc.Styles.Find(nm) IsNot Nothing Then
                                St.Doc.Styles.Put(value.St.Doc.Styles.Find(nm).Copy(St.Doc))
                            End If
                        Next
                    Next
                End If
            End Set
        End Property

        Public Function InsertAfter(Text As String) As Object
            Dim p = E
            If p >= St.Length Then p = St.LastEditable()
            Dim keepS = S
            Dim n = St.InsertText(p, Text)
            S = Math.Min(keepS, p) : E = Math.Max(E, p + n)
            Return Nothing
        End Function

        Public Function InsertBefore(Text As String) As Object
            Dim a = Math.Min(S, St.LastEditable())
            Dim n = St.InsertText(a, Text)
            S = a : E = Math.Max(E, a + n)
            Return Nothing
        End Function

        Public Function InsertParagraphAfter() As Object
            Return InsertAfter(vbCr)
        End Function

        Public Function InsertParagraphBefore() As Object
            Return InsertBefore(vbCr)
        End Function

        Public Function InsertParagraph() As Object
            Replace(vbCr)
            Return Nothing
        End Function

        Public Function InsertBreak(Optional Type As Object = Nothing) As Object
            Dim kind = CInt(Arg(Type, 7))
            Dim a = S
            St.Delete(a, E)
            Dim fm = St.TextFmt(a)
            Select Case kind
                Case 6 ' line break
                    St.InsertRaw(a, ChrW(11), New List(Of CharFmt) From {fm})
                Case 8 ' column break
                    St.InsertRaw(a, ChrW(14), New List(Of CharFmt) From {fm})
                Case 0, 2, 3, 4, 5 ' section breaks
                    If St.TablesAt(Math.Min(a, St.Length - 1)).Count > 0 AndAlso a < St.Length Then Throw WordError("This command is not available: a section break cannot go in a table.")
                    If St.Owner Is Nothing AndAlso St.Doc IsNot Nothing Then
                        Dim cur = St.Doc.SectionAt(a)
                        fm.Section = cur.Split()
                        cur.PageSetup.SectionStart = If(kind = 3, 0, If(kind = 0, 2, kind))
                    End If
                    St.InsertRaw(a, ChrW(12), New List(Of CharFmt) From {fm})
                Case Else ' page break
                    ' Any break type not matched above becomes a page break here, including Word's
                    ' text-wrapping breaks, for which Word inserts a line-type break instead.
                    St.InsertRaw(a, ChrW(12), New List(Of CharFmt) From {fm})
            End Select
            S = a + 1 : E = a + 1
            Return Nothing
        End Function

        Public Overridable Function Delete(Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Integer
            If E = S Then
                Dim n = CInt(Arg(Count, 1))
                If n >= 0 Then
                    E = NextBoundary(CInt(Arg(Unit, 1)), S, n)
                Else
                    S = NextBoundary(CInt(Arg(Unit, 1)), S, n)
                End If
            End If
            Dim len = E - S
            St.Delete(S, E)
            ' This returns 1 whenever anything was deleted and 0 otherwise, whereas Word's
            ' Range.Delete returns the number of units it deleted.
            Return If(len > 0, 1, 0)
        End Function

        ' ---- formatting ----

        Public Property Style As Object
            Get
                Dim names As New HashSet(Of String)
                For Each sp In ParaSpans()
                    names.Add(St.Fm(sp(1) - 1).Style)
                Next
                If names.Count <> 1 Then Return Nothing
                Return St.Doc.Styles.Find(names.First())
            End Get
            Set(value As Object)
                Dim sty = St.Doc.Styles.Resolve(value)
                If sty.Type = WdStyleType.wdStyleTypeCharacter Then
                    For i = S To E - 1
                        St.Fm(i).CharStyle = sty.NameLocal
                    Next
                Else
                    For Each sp In ParaSpans()
                        For i = sp(0) To sp(1) - 1
                            St.Fm(i).Style = sty.NameLocal
                        Next
                    Next
                End If
                St.Changed()
            End Set
        End Property

        Public Property Font As Font
            Get
                Return New Font(Me)
            End Get
            Set(value As Font)
                value.CopyTo(New Font(Me))
            End Set
        End Property

        Public Property Bold As Integer
            Get
                Return CInt(Font.Bold)
            End Get
            Set(value As Integer)
                Font.Bold = value
            End Set
        End Property

        Public Property Italic As Integer
            Get
                Return CInt(Font.Italic)
            End Get
            Set(value As Integer)
                Font.Italic = value
            End Set
        End Property

        Public Property HighlightColorIndex As Integer
            Get
                Return CInt(New Font(Me).GetValue("HighlightColorIndex", 0))
            End Get
            Set(value As Integer)
                Call New Font(Me).SetValue("HighlightColorIndex", value)
            End Set
        End Property

        ''' <summary>
        ''' Setting ParagraphFormat has no effect in this stub because its setter is empty. In Word,
        ''' assigning a ParagraphFormat applies its settings to the range's paragraphs.
        ''' </summary>
        Public Property ParagraphFormat As ParagraphFormat
            Get
                Return New ParagraphFormat(Me)
            End Get
            Set(value As ParagraphFormat)
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Dim cl = CellList()
                If cl.Count > 0 Then Return Borders.Over(cl.Select(Function(c) c.Borders))
                Return Borders.Over(ParaSpans().Select(Function(sp) St.ParaBorders(sp(1) - 1)))
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Dim cl = CellList()
                If cl.Count > 0 Then Return Shading.Over(cl.Select(Function(c) c.Shading))
                Return Shading.Over(ParaSpans().Select(Function(sp) St.ParaShading(sp(1) - 1)))
            End Get
        End Property

        Public ReadOnly Property ListFormat As ListFormat
            Get
                Return New ListFormat(Me)
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return Sections.PageSetup
            End Get
        End Property

        ' ---- parts ----

        ' Paragraph spans the range touches (a collapsed range: the paragraph holding it).
        Friend Function ParaSpans() As List(Of Integer())
            Dim res = St.Paras().Where(Function(sp) Overlaps(sp)).ToList()
            If res.Count = 0 AndAlso St.Length > 0 Then res.Add(St.ParaAt(Math.Min(S, St.Length - 1)))
            Return res
        End Function

        Friend Function Overlaps(a As Integer, b As Integer) As Boolean
            If S = E Then Return a <= S AndAlso S < b
            Return a < E AndAlso b > S
        End Function

        Friend Function Overlaps(sp As Integer()) As Boolean
            Return Overlaps(sp(0), sp(1))
        End Function

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return New Paragraphs(Me)
            End Get
        End Property

        Public ReadOnly Property Characters As Characters
            Get
                Return New Characters(Me, WdUnits.wdCharacter)
            End Get
        End Property

        Public ReadOnly Property Words As Characters
            Get
                Return New Characters(Me, WdUnits.wdWord)
            End Get
        End Property

        Public ReadOnly Property Sentences As Characters
            Get
                Return New Characters(Me, WdUnits.wdSentence)
            End Get
        End Property

        Public ReadOnly Property Sections As Sections
            Get
                Return New Sections(St.Doc, Me)
            End Get
        End Property

        ' Tables at the range's level: the table of the innermost cell holding all of it, or the
        ' outermost tables it touches.
        Friend Function TableList() As List(Of Table)
            Dim res As New List(Of Table)
            Dim common = St.CommonCells(S, E)
            If St.Length = 0 Then Return res
            If common.Count > 0 AndAlso Not (S = E AndAlso S < St.Length AndAlso St.Fm(S).RowEnd IsNot Nothing) Then
                Dim inner = St.TablesAt(Math.Min(S, St.Length - 1))
                If S = E AndAlso inner.Count > 0 Then
                    res.Add(inner(0))
                Else
                    ' The innermost table holding the whole range: a nested row's range is in its
                    ' own table, not in the outer cell that holds both its ends.
                    res.Add(If(inner.Find(Function(t) St.SpanOf(t)(0) <= S AndAlso St.SpanOf(t)(1) >= E), common(0).Row.Table))
                End If
                Return res
            End If
            res.AddRange(St.AllTables().Where(Function(t) Story.Depth(t) = common.Count AndAlso Overlaps(St.SpanOf(t))))
            Return res
        End Function

        Friend Function RowList() As List(Of Row)
            Return TableList().SelectMany(Function(t) St.RowsOf(t)).Where(Function(r) Overlaps(St.SpanOf(r))).ToList()
        End Function

        Friend Function CellList() As List(Of Cell)
            Return RowList().SelectMany(Function(r) St.CellsOf(r)).Where(Function(c) Overlaps(St.SpanOf(c))).ToList()
        End Function

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(Me, Function() TableList())
            End Get
        End Property

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(Function() RowList())
            End Get
        End Property

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Function() CellList())
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Dim ts = TableList()
                If ts.Count = 0 Then Throw WordError("The requested member of the collection does not exist.")
                Dim idx As New HashSet(Of Integer)
                For Each c In CellList()
                    idx.Add(c.ColumnIndex)
                Next
                Return New Columns(ts(0), idx)
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return New InlineShapes(Me)
            End Get
        End Property

        Public Overridable ReadOnly Property ShapeRange As ShapeRange
            Get
                Return New ShapeRange(St.Doc.Shapes.AnchoredIn(Me).Cast(Of Object)())
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return St.Doc.Bookmarks.Within(Me)
            End Get
        End Property

        Public ReadOnly Property ContentControls As ContentControls
            Get
                Return St.Doc.ContentControls.Within(Me)
            End Get
        End Property

        Public Overridable ReadOnly Property Find As Find
            Get
                If fnd Is Nothing Then fnd = New Find(Me)
                Return fnd
            End Get
        End Property

        Public ReadOnly Property Information(Type As WdInformation) As Object
            Get
                Dim p = Math.Min(S, Math.Max(0, St.Length - 1))
                Select Case CInt(Type)
                    Case 12 ' wdWithInTable
                        Return St.TablesAt(p).Count > 0
                    Case 31 ' wdAtEndOfRowMarker
                        Return S < St.Length AndAlso St.Txt(S) = CellMark AndAlso St.Fm(S).RowEnd IsNot Nothing
                    Case 1, 3 ' active end (adjusted) page number
                        Return PageAt(E)
                    Case 4 ' pages in the document
                        Return PageAt(St.Length)
                    Case 2 ' section number
                        Return If(St.Owner Is Nothing, St.Doc.SectionIndexAt(S), 1)
                    Case 13, 14, 16, 17 ' row / column of range start or end
                        Dim cs = If(CInt(Type) = 14 OrElse CInt(Type) = 17, St.CellsAt(Math.Max(S, E - 1)), St.CellsAt(p))
                        If cs.Count = 0 Then Return -1
                        Return If(CInt(Type) < 15, cs(0).RowIndex, cs(0).ColumnIndex)
                    Case 15, 18 ' maximum rows / columns
                        Dim ts = TableList()
                        If ts.Count = 0 Then Return -1
                        Return If(CInt(Type) = 15, ts(0).Rows.Count, ts(0).Columns.Count)
                    Case 28 ' in header or footer
                        Return St.Owner IsNot Nothing
                    Case 10 ' line number: paragraphs stand for lines
                        Return St.Paras().FindIndex(Function(sp) sp(1) > p) + 1
                    ' Any information type not handled above gives 0 here, whereas Word returns a
                    ' real value for each type, such as positions on the page.
                    Case Else
                        Return 0
                End Select
            End Get
        End Property

        Private Function PageAt(p As Integer) As Integer
            Return St.PageStarts().FindLastIndex(Function(x) x <= p) + 1
        End Function

        ' ---- moving ----

        ' Unit starts in the story (sorted, including 0 and the story length).
        Friend Function Boundaries(unit As Integer) As List(Of Integer)
            Dim res As New List(Of Integer) From {0}
            Dim n = St.Length
            Select Case unit
                Case WdUnits.wdCharacter
                    For i = 1 To n
                        res.Add(i)
                    Next
                    Return res
                ' wdLine is treated the same as wdParagraph here, so moving by line jumps whole
                ' paragraphs. Word moves by the lines as they are laid out on the page.
                Case WdUnits.wdParagraph, WdUnits.wdLine
                    For Each sp In St.Paras()
                        res.Add(sp(1))
                    Next
                Case WdUnits.wdWord
                    For i = 1 To n - 1
                        Dim a = St.Txt(i - 1), b = St.Txt(i)
                        If WordClass(a) <> WordClass(b) AndAlso Not (b = " "c AndAlso WordClass(a) <> 0) Then res.Add(i)
                        If WordClass(a) = 3 AndAlso WordClass(b) = 3 Then res.Add(i)
                    Next
                Case WdUnits.wdSentence
                    For i = 1 To n - 1
                        Dim a = St.Txt(i - 1), b = St.Txt(i)
                        If St.IsParaEnd(i - 1) Then
                            res.Add(i)
                        ElseIf a = " "c AndAlso b <> " "c Then
                            Dim k = i - 1
                            Do While k > 0 AndAlso St.Txt(k) = " "c
                                k -= 1
                            Loop
                            If ".!?".IndexOf(St.Txt(k)) >= 0 Then res.Add(i)
                        End If
                    Next
                Case WdUnits.wdCell
                    For Each t In St.AllTables()
                        For Each r In St.RowsOf(t)
                            For Each c In St.CellsOf(r)
                                res.Add(St.SpanOf(c)(0))
                            Next
                            res.Add(St.SpanOf(r)(1) - 1)
                            res.Add(St.SpanOf(r)(1))
                        Next
                    Next
                Case WdUnits.wdRow
                    For Each t In St.AllTables()
                        For Each r In St.RowsOf(t)
                            res.Add(St.SpanOf(r)(0))
                            res.Add(St.SpanOf(r)(1))
                        Next
                    Next
                Case WdUnits.wdTable
                    For Each t In St.AllTables()
                        If Story.Depth(t) > 0 Then Continue For
                        res.Add(St.SpanOf(t)(0))
                        res.Add(St.SpanOf(t)(1))
                    Next
                Case CType(8, WdUnits)
                    For i = 0 To n - 1
                        If St.Txt(i) = ChrW(12) AndAlso St.Fm(i).Section IsNot Nothing Then res.Add(i + 1)
                    Next
            End Select
            res.Add(n)
            res = res.Distinct().Where(Function(x) x >= 0 AndAlso x <= n).ToList()
            res.Sort()
            Return res
        End Function

        Private Shared Function WordClass(c As Char) As Integer
            If Char.IsLetterOrDigit(c) OrElse c = "'"c OrElse c = "_"c Then Return 0
            If c = " "c OrElse c = vbTab(0) Then Return 1
            If c = vbCr(0) OrElse c = CellMark OrElse c = ChrW(12) OrElse c = ChrW(1) Then Return 3
            Return 2
        End Function

        ' The position count units away from p (negative: backwards).
        Friend Function NextBoundary(unit As Integer, p As Integer, count As Integer) As Integer
            If unit = WdUnits.wdStory Then Return If(count > 0, St.Length, 0)
            Dim b = Boundaries(unit)
            Dim q = p
            If count > 0 Then
                For k = 1 To count
                    Dim nx = FirstAfter(b, q)
                    If nx < 0 Then Exit For
                    q = nx
                Next
            Else
                For k = 1 To -count
                    Dim pv = LastBefore(b, q)
                    If pv < 0 Then Exit For
                    q = pv
                Next
            End If
            Return q
        End Function

        Private Shared Function FirstAfter(b As List(Of Integer), q As Integer) As Integer
            For Each x In b
                If x > q Then Return x
            Next
            Return -1
        End Function

        Private Shared Function LastBefore(b As List(Of Integer), q As Integer) As Integer
            For k = b.Count - 1 To 0 Step -1
                If b(k) < q Then Return b(k)
            Next
            Return -1
        End Function

        ' The furthest a collapsed insertion point may stand: before the final paragraph mark.
        Friend Function MaxPoint() As Integer
            Return St.LastEditable()
        End Function

        Public Overridable Function Collapse(Optional Direction As Object = Nothing) As Object
            If CInt(Arg(Direction, WdCollapseDirection.wdCollapseStart)) = WdCollapseDirection.wdCollapseEnd Then
                If E >= St.Length AndAlso E > S Then E = MaxPoint()
                S = E
            Else
                E = S
            End If
            Return Nothing
        End Function

        Public Overridable Function Move(Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Integer
            Dim u = CInt(Arg(Unit, 1)), n = CInt(Arg(Count, 1))
            If n = 0 Then Return 0
            Dim moved = 0
            If S <> E Then
                ' collapsing counts as one text unit; by table, row, cell or section it only
                ' starts the move
                If n > 0 Then S = E Else E = S
                If u <= WdUnits.wdLine Then
                    moved = 1
                    n -= Math.Sign(n)
                End If
            End If
            Dim q = NextBoundary(u, S, n)
            If u = WdUnits.wdCharacter Then moved += Math.Abs(q - S) Else If q <> S Then moved += Math.Abs(n)
            q = Math.Min(q, MaxPoint())
            S = q : E = q
            Return moved
        End Function

        Public Function MoveStart(Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Integer
            Dim u = CInt(Arg(Unit, 1)), n = CInt(Arg(Count, 1))
            Dim q = NextBoundary(u, S, n)
            Dim moved = If(u = WdUnits.wdCharacter, q - S, Math.Sign(q - S))
            S = q
            If E < S Then E = S
            Return moved
        End Function

        Public Function MoveEnd(Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Integer
            Dim u = CInt(Arg(Unit, 1)), n = CInt(Arg(Count, 1))
            Dim q = NextBoundary(u, E, n)
            Dim moved = If(u = WdUnits.wdCharacter, q - E, Math.Sign(q - E))
            E = q
            If S > E Then S = E
            Return moved
        End Function

        ' Moves the range (collapsed) until one of the characters in Cset is found.
        Public Function MoveUntil(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim cs = CStr(Cset)
            Dim start = If(n > 0, E, S)
            Dim p = FindChar(cs, start, n, True)
            If p < 0 Then Return 0
            S = p : E = p
            Return Math.Abs(p - start)
        End Function

        Public Function MoveStartUntil(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim p = FindChar(CStr(Cset), S, n, True)
            If p < 0 Then Return 0
            Dim d = p - S
            S = p : If E < S Then E = S
            Return d
        End Function

        Public Function MoveEndUntil(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim p = FindChar(CStr(Cset), E, n, True)
            If p < 0 Then Return 0
            Dim d = p - E
            E = p : If S > E Then S = E
            Return d
        End Function

        Public Function MoveWhile(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim start = If(n > 0, E, S)
            Dim p = FindChar(CStr(Cset), start, n, False)
            If p < 0 Then p = If(n > 0, St.Length, 0)
            S = p : E = p
            Return Math.Abs(p - start)
        End Function

        Public Function MoveEndWhile(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim p = FindChar(CStr(Cset), E, n, False)
            If p < 0 Then p = If(n > 0, St.Length, 0)
            Dim d = p - E
            E = p : If S > E Then S = E
            Return d
        End Function

        Public Function MoveStartWhile(Cset As Object, Optional Count As Object = Nothing) As Integer
            Dim n = CInt(Arg(Count, 1073741823))
            Dim p = FindChar(CStr(Cset), S, n, False)
            If p < 0 Then p = If(n > 0, St.Length, 0)
            Dim d = p - S
            S = p : If E < S Then E = S
            Return d
        End Function

        ' First position from p (forward for n > 0) whose character is (until) / is not (while) in cs.
        Private Function FindChar(cs As String, p As Integer, n As Integer, until As Boolean) As Integer
            If n > 0 Then
                For i = p To Math.Min(St.Length - 1, p + n - 1)
                    If (cs.IndexOf(St.Txt(i)) >= 0) = until Then Return i
                Next
            Else
                For i = p - 1 To Math.Max(0, p + n) Step -1
                    If (cs.IndexOf(St.Txt(i)) >= 0) = until Then Return i + 1
                Next
            End If
            Return -1
        End Function

        ' The whole units holding the range.
        Friend Function UnitSpan(unit As Integer) As Integer()
            Select Case unit
                Case WdUnits.wdStory
                    Return {0, St.Length}
                Case WdUnits.wdCell
                    Dim cs = St.CellsAt(Math.Min(S, St.Length - 1))
                    If cs.Count > 0 Then Return St.SpanOf(cs(0))
                Case WdUnits.wdRow
                    Return St.SpanOver(RowList())
                Case WdUnits.wdTable
                    Dim tl = TableList()
                    If tl.Count > 0 Then Return St.SpanOf(tl(0))
                Case CType(8, WdUnits)
                    Return St.Doc.SectionAt(S).Span()
            End Select
            If unit = WdUnits.wdCell OrElse unit = WdUnits.wdRow OrElse unit = WdUnits.wdTable Then Return Nothing
            Dim b = Boundaries(unit)
            Dim a = Math.Max(0, LastBefore(b, S + 1))
            Dim z = If(E > S, FirstAfter(b, E - 1), FirstAfter(b, S))
            If z < 0 Then z = St.Length
            Return {a, z}
        End Function

        Public Function Expand(Optional Unit As Object = Nothing) As Integer
            Dim sp = UnitSpan(CInt(Arg(Unit, WdUnits.wdWord)))
            If sp Is Nothing Then Return 0
            Dim grown = (S - sp(0)) + (sp(1) - E)
            S = sp(0) : E = sp(1)
            Return grown
        End Function

        Public Function StartOf(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Dim sp = UnitSpan(CInt(Arg(Unit, WdUnits.wdWord)))
            If sp Is Nothing Then Return 0
            Dim d = S - sp(0)
            S = sp(0)
            If CInt(Arg(Extend, 0)) <> 1 Then E = S
            Return -d
        End Function

        Public Function EndOf(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Dim sp = UnitSpan(CInt(Arg(Unit, WdUnits.wdWord)))
            If sp Is Nothing Then Return 0
            Dim d = sp(1) - E
            E = sp(1)
            If CInt(Arg(Extend, 0)) <> 1 Then S = E
            Return d
        End Function

        Public Function [Next](Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Range
            Dim r = New Range(St, S, E)
            r.Collapse(WdCollapseDirection.wdCollapseEnd)
            If CInt(Arg(Count, 1)) > 1 Then r.Move(Unit, CInt(Arg(Count, 1)) - 1)
            If r.S >= St.Length Then Return Nothing
            r.Expand(Arg(Unit, WdUnits.wdWord))
            Return r
        End Function

        Public Function Previous(Optional Unit As Object = Nothing, Optional Count As Object = Nothing) As Range
            If S = 0 Then Return Nothing
            Dim r = New Range(St, S - 1, S - 1)
            If CInt(Arg(Count, 1)) > 1 Then r.Move(Unit, -(CInt(Arg(Count, 1)) - 1))
            r.Expand(Arg(Unit, WdUnits.wdWord))
            Return r
        End Function

        Public Overridable Function [GoTo](Optional What As Object = Nothing, Optional Which As Object = Nothing, Optional Count As Object = Nothing, Optional Name As Object = Nothing) As Range
            Dim p = St.Doc.GoToPosition(Me, What, Which, Count, Name)
            Return p
        End Function

        Public Overridable Function [Select]() As Object
            St.Doc.ActiveWindow.Selection.SetTo(St, S, E)
            Return Nothing
        End Function

        ' ---- clipboard ----

        Public Function Copy() As Object
            St.Doc.App.Clip = St.Extract(S, E)
            Return Nothing
        End Function

        Public Function Cut() As Object
            Copy()
            Dim a = S
            St.Delete(S, E)
            S = a : E = a
            Return Nothing
        End Function

        Public Overridable Function Paste() As Object
            Dim clip = St.Doc.App.Clip
            If clip Is Nothing Then Throw WordError("The clipboard is empty.")
            Dim a = S
            St.Delete(a, E)
            Dim n = St.InsertFragment(a, clip)
            a = St.LastInsertStart
            S = a : E = a + n
            Return Nothing
        End Function

        Public Function PasteSpecial(Optional IconIndex As Object = Nothing, Optional Link As Object = Nothing, Optional Placement As Object = Nothing, Optional DisplayAsIcon As Object = Nothing, Optional DataType As Object = Nothing, Optional IconFileName As Object = Nothing, Optional IconLabel As Object = Nothing) As Object
            ' Unformatted text (wdPasteText = 2) drops the formatting.
            If CInt(Arg(DataType, 0)) = 2 AndAlso St.Doc.App.Clip IsNot Nothing Then
                Replace(St.Doc.App.Clip.Text.Replace(CellMark, ""))
                Return Nothing
            End If
            ' Other data types, and the Link, Placement and icon arguments, are ignored here, so
            ' the clip goes in as with Paste. Word pastes in the requested format.
            Return Paste()
        End Function

        ''' <summary>
        ''' Type is ignored and this pastes as Paste does, whereas Word applies the chosen paste
        ''' format, such as keeping or matching the formatting.
        ''' </summary>
        Public Function PasteAndFormat(Optional Type As Object = Nothing) As Object
            Return Paste()
        End Function

        ' ---- tables ----

        Public Function ConvertToTable(Optional Separator As Object = Nothing, Optional NumRows As Object = Nothing, Optional NumColumns As Object = Nothing) As Table
            ' Only a string separator is used. Any other value, including Word's
            ' WdTableFieldSeparator constants such as wdSeparateByCommas, falls back to a tab
            ' here, and NumRows is ignored.
            Dim sep = If(Given(Separator) AndAlso TypeOf Separator Is String, CStr(Separator), vbTab)
            Dim lines = ParaSpans().Select(Function(sp) TextOf(sp(0), sp(1) - 1).Split(New String() {sep}, StringSplitOptions.None)).ToList()
            Dim cols = If(Given(NumColumns), CInt(NumColumns), lines.Max(Function(l) l.Length))
            Dim a = ParaSpans()(0)(0)
            Dim sty = St.Fm(a).Style
            Dim r As New Range(St, a, ParaSpans().Last()(1))
            r.Replace("")
            Dim t = Tables.Build(St, a, lines.Count, cols, sty, r.S < St.Length AndAlso r.S = St.Length - 1)
            For i = 0 To lines.Count - 1
                For j = 0 To Math.Min(cols, lines(i).Length) - 1
                    t.Cell(i + 1, j + 1).Range.Text = lines(i)(j)
                Next
            Next
            Return t
        End Function

        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional NestedTables As Object = Nothing) As Range
            Dim ts = TableList()
            Dim res As Range = Nothing
            For Each t In ts
                res = t.ConvertToText(Separator)
            Next
            Return If(res, New Range(St, S, E))
        End Function

        Public Function InsertCaption(Label As Object, Optional Title As Object = Nothing, Optional TitleAutoText As Object = Nothing, Optional Position As Object = Nothing, Optional ExcludeLabel As Object = Nothing) As Object
            Dim lbl = CStr(Label)
            Dim num = 1
            For Each sp In St.Paras()
                If St.Fm(sp(1) - 1).Style = "Caption" AndAlso sp(0) < S Then num += 1
            Next
            ' The number goes in as plain text, counted from earlier Caption paragraphs of any
            ' label, and TitleAutoText is ignored. Word inserts a SEQ field that is numbered per
            ' label.
            Dim txt = If(Truth(ExcludeLabel), "", lbl & " ") & num.ToString() & CStr(Arg(Title, ""))
            Dim below = CInt(Arg(Position, 1)) = 1
            Dim sp0 = ParaSpans()
            Dim p As Integer
            If below Then
                p = sp0(sp0.Count - 1)(1)
                If p >= St.Length Then p = St.LastEditable() + 1
                Dim ctxCell = St.CellContext(Math.Max(0, p - 1))
                If p > St.LastEditable() Then
                    St.InsertText(St.LastEditable(), vbCr)
                    p = St.LastEditable()
                Else
                    St.InsertText(p, vbCr)
                End If
                St.InsertText(p, txt)
                Dim cap As New Range(St, p, p + txt.Length)
                cap.Style = "Caption"
                S = cap.S : E = cap.E
            Else
                p = sp0(0)(0)
                St.InsertText(p, txt & vbCr)
                Dim cap As New Range(St, p, p + txt.Length)
                cap.Style = "Caption"
                S = cap.S : E = cap.E
            End If
            Return Nothing
        End Function

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class
End Namespace
