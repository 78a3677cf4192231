' Stands in for Word's stories (the main text, each header and footer): the characters with one
' format record each, and the live ranges over them that edits shift as Word shifts them.
' Word's text conventions are kept: Chr(13) ends a paragraph, one end-of-cell or end-of-row mark
' (stored as Chr(7), read back by Range.Text as Chr(13) & Chr(7)) ends each cell and each row,
' Chr(12) is a page or section break, Chr(1) is an inline picture.
Namespace Microsoft.Office.Interop.Word

    ' The formatting of one character.
    Friend Class CharFmt
        Public Style As String = "Normal"               ' paragraph style (the paragraph mark's counts)
        Public CharStyle As String                      ' character style, if one was applied
        Public Font As Dictionary(Of String, Object)    ' direct character formatting, shared until changed
        Public Para As Dictionary(Of String, Object)    ' direct paragraph formatting, shared until changed
        Public Cell As Cell                             ' innermost table cell holding the character
        Public RowEnd As Row                            ' set on an end-of-row mark
        Public Shape As InlineShape                     ' set on an inline picture (Chr(1))
        Public Section As Section                       ' set on a section break (Chr(12))
        Public Field As Field                           ' set on the characters of a field result

        Public Function Clone() As CharFmt
            Return DirectCast(MemberwiseClone(), CharFmt)
        End Function
    End Class

    ' Helpers shared by the Word stand-in.
    Friend Module WordUtil
        Public Const CellMark As Char = ChrW(7)
        Public Const wdUndefined As Integer = 9999999

        ' True when an optional argument was really passed (not omitted, not Missing.Value).
        Public Function Given(v As Object) As Boolean
            Return v IsNot Nothing AndAlso Not TypeOf v Is Global.System.Reflection.Missing
        End Function

        Public Function Arg(v As Object, dflt As Object) As Object
            Return If(Given(v), v, dflt)
        End Function

        ' The error Word raises (a COM error the add-in's On Error and Try paths see).
        Public Function WordError(msg As String) As Exception
            Return New Global.System.Runtime.InteropServices.COMException(msg, &H800A1066)
        End Function

        ' A copy of a format's dictionary (Nothing: an empty one) with key set to value; the
        ' characters share their formats until one is changed.
        Public Function CopyWith(d As Dictionary(Of String, Object), key As String, value As Object) As Dictionary(Of String, Object)
            Dim res = If(d Is Nothing, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), New Dictionary(Of String, Object)(d, StringComparer.OrdinalIgnoreCase))
            res(key) = value
            Return res
        End Function

        Public Function NoMember() As Exception
            Return WordError("The requested member of the collection does not exist.")
        End Function

        ' Word's booleans are -1/0; accept any truthy value.
        Public Function Truth(v As Object) As Boolean
            If Not Given(v) Then Return False
            If TypeOf v Is String Then
                Dim s As String = DirectCast(v, String).Trim().ToLowerInvariant()
                Return s = "1" OrElse s = "-1" OrElse s = "true" OrElse s = "yes"
            End If
            Return CBool(v)
        End Function
    End Module

    Friend Class Story
        Friend ReadOnly Doc As Document
        Friend ReadOnly Txt As New Global.System.Text.StringBuilder()
        Friend ReadOnly Fm As New List(Of CharFmt)()
        Friend Version As Integer
        Friend Owner As HeaderFooter
        Friend LastInsertStart As Integer
        Private ReadOnly live As New List(Of WeakReference)()
        Private idxVersion As Integer = -1
        Private tabSpans As Dictionary(Of Object, Integer())
        Private tabOrder As List(Of Table)
        Private rowMap As Dictionary(Of Table, List(Of Row))
        Private cellMap As Dictionary(Of Row, List(Of Cell))
        Private paraList As List(Of Integer())

        Friend Sub New(doc As Document, Optional withMark As Boolean = True)
            Me.Doc = doc
            If withMark Then
                Txt.Append(vbCr)
                Fm.Add(New CharFmt())
            End If
        End Sub

        Friend ReadOnly Property Length As Integer
            Get
                Return Txt.Length
            End Get
        End Property

        Friend Sub Track(r As Range)
            live.Add(New WeakReference(r))
            If live.Count Mod 512 = 0 Then live.RemoveAll(Function(w) Not w.IsAlive)
        End Sub

        Private Function LiveRanges() As List(Of Range)
            Dim res As New List(Of Range)
            For Each w In live
                Dim r = TryCast(w.Target, Range)
                If r IsNot Nothing Then res.Add(r)
            Next
            Return res
        End Function

        Friend Sub Changed()
            Version += 1
            If Doc IsNot Nothing Then Doc.Dirty()
        End Sub

        ' ---- low-level edits ----

        ' Inserts characters with their formats at p; live ranges after p (or starting at p) move on.
        ' A bookmark that starts at p keeps its start, as in Word: text inserted there goes into it,
        ' and a collapsed one stays before the text.
        Friend Sub InsertRaw(p As Integer, s As String, fl As List(Of CharFmt))
            If s.Length = 0 Then Return
            Dim n = s.Length
            Txt.Insert(p, s)
            Fm.InsertRange(p, fl)
            Dim marks = If(Doc Is Nothing, New List(Of Range), Doc.Bookmarks.InStory(Me).Select(Function(b) b.Rng).ToList())
            For Each r In LiveRanges()
                Dim ns = r.S + If(p < r.S OrElse (p = r.S AndAlso Not marks.Contains(r)), n, 0)
                Dim ne = r.E + If(p < r.E, n, 0)
                r.S = ns : r.E = Math.Max(ne, ns)
            Next
            Changed()
        End Sub

        ' Removes characters [a, b); live ranges inside collapse onto a.
        Friend Sub RemoveRaw(a As Integer, b As Integer)
            If b <= a Then Return
            Dim d = b - a
            Txt.Remove(a, d)
            Fm.RemoveRange(a, d)
            If Doc IsNot Nothing Then Doc.Bookmarks.DropInside(Me, a, b)
            For Each r In LiveRanges()
                r.S = If(r.S <= a, r.S, If(r.S >= b, r.S - d, a))
                r.E = If(r.E <= a, r.E, If(r.E >= b, r.E - d, a))
            Next
            Changed()
        End Sub

        ' ---- context and text edits ----

        ' The innermost table cell that text inserted at p belongs to.
        Friend Function CellContext(p As Integer) As Cell
            If p < Txt.Length Then
                Dim f = Fm(p)
                If f.RowEnd IsNot Nothing Then
                    If p > 0 AndAlso Fm(p - 1).Cell IsNot Nothing AndAlso Fm(p - 1).Cell.Row Is f.RowEnd Then Return Fm(p - 1).Cell
                    Return f.RowEnd.Table.OuterCell
                End If
                Return f.Cell
            ElseIf p > 0 Then
                Dim f = Fm(p - 1)
                If f.RowEnd IsNot Nothing Then Return f.RowEnd.Table.OuterCell
                If Txt(p - 1) = CellMark Then Return f.Cell.Row.Table.OuterCell
                Return f.Cell
            End If
            Return Nothing
        End Function

        ' The format new text typed at p takes: the paragraph's style, the character formatting
        ' of the character before it in the same paragraph.
        Friend Function TextFmt(p As Integer) As CharFmt
            Dim src As CharFmt = Nothing
            If p < Txt.Length Then src = Fm(p) Else If p > 0 Then src = Fm(p - 1)
            Dim f As CharFmt = If(src Is Nothing, New CharFmt(), src.Clone())
            If p > 0 AndAlso Not IsParaEnd(p - 1) AndAlso Txt(p - 1) <> CellMark Then
                f.Font = Fm(p - 1).Font
                f.CharStyle = Fm(p - 1).CharStyle
            End If
            f.Cell = CellContext(p)
            f.RowEnd = Nothing : f.Shape = Nothing : f.Section = Nothing : f.Field = Nothing
            If p > 0 AndAlso p < Txt.Length AndAlso Fm(p - 1).Field IsNot Nothing AndAlso Fm(p - 1).Field Is Fm(p).Field Then f.Field = Fm(p).Field
            Return f
        End Function

        ' Inserts plain text at p (Chr(13) starts paragraphs, Chr(12) a page break).
        Friend Function InsertText(p As Integer, s As String) As Integer
            If String.IsNullOrEmpty(s) Then Return 0
            s = s.Replace(vbCrLf, vbCr).Replace(vbLf, vbCr).Replace(CellMark, "")
            Dim baseFmt = TextFmt(p)
            Dim fl As New List(Of CharFmt)(s.Length)
            For i = 0 To s.Length - 1
                fl.Add(baseFmt.Clone())
            Next
            InsertRaw(p, s, fl)
            Return s.Length
        End Function

        ' The position text can be removed up to: a story's final paragraph mark stays.
        Friend Function LastEditable() As Integer
            If Txt.Length > 0 AndAlso Txt(Txt.Length - 1) = vbCr Then Return Txt.Length - 1
            Return Txt.Length
        End Function

        ' Deletes [a, b) as Range.Delete does: table marks go only with their whole row (Word
        ' clears the cells of a partly covered table), the final paragraph mark stays.
        Friend Sub Delete(a As Integer, b As Integer)
            b = Math.Min(b, LastEditable())
            If b <= a Then Return
            Dim keep As New List(Of Integer)
            For i = a To b - 1
                If Txt(i) = CellMark Then
                    Dim rw As Row = If(Fm(i).RowEnd, Fm(i).Cell.Row)
                    Dim sp = SpanOf(rw)
                    If sp Is Nothing OrElse sp(0) < a OrElse sp(1) > b Then keep.Add(i)
                End If
            Next
            ' remove from the back so positions stay valid
            Dim hi = b
            For k = keep.Count - 1 To -1 Step -1
                Dim lo = If(k >= 0, keep(k) + 1, a)
                If hi > lo Then RemoveRaw(lo, hi)
                If k >= 0 Then hi = keep(k)
            Next
        End Sub

        ' The borders and shading of the paragraph whose mark is character i.
        Friend Function ParaBorders(i As Integer) As Borders
            Return DirectCast(ParaPart(Fm(i), "#Borders", Function() New Borders()), Borders)
        End Function

        Friend Function ParaShading(i As Integer) As Shading
            Return DirectCast(ParaPart(Fm(i), "#Shading", Function() New Shading()), Shading)
        End Function

        ' The named part of a paragraph mark's format, made when it has none.
        Friend Shared Function ParaPart(f As CharFmt, key As String, make As Func(Of PlainProps)) As PlainProps
            Dim v As Object = Nothing
            If f.Para IsNot Nothing AndAlso f.Para.TryGetValue(key, v) Then Return DirectCast(v, PlainProps)
            Dim p = make()
            f.Para = CopyWith(f.Para, key, p)
            Return p
        End Function

        ' ---- structure derived from the marks ----

        Friend Function IsParaEnd(i As Integer) As Boolean
            Dim c = Txt(i)
            Return c = vbCr OrElse c = CellMark OrElse (c = ChrW(12) AndAlso Fm(i).Section IsNot Nothing)
        End Function

        ' The cells holding character i, innermost first.
        Friend Function CellsAt(i As Integer) As List(Of Cell)
            Dim res As New List(Of Cell)
            If i < 0 OrElse i >= Txt.Length Then Return res
            Dim f = Fm(i)
            Dim c As Cell = If(f.RowEnd IsNot Nothing, f.RowEnd.Table.OuterCell, f.Cell)
            Do While c IsNot Nothing
                res.Add(c)
                c = c.Row.Table.OuterCell
            Loop
            Return res
        End Function

        ' The tables holding character i, innermost first.
        Friend Function TablesAt(i As Integer) As List(Of Table)
            Dim res As New List(Of Table)
            If i < 0 OrElse i >= Txt.Length Then Return res
            If Fm(i).RowEnd IsNot Nothing Then res.Add(Fm(i).RowEnd.Table)
            For Each c In CellsAt(i)
                res.Add(c.Row.Table)
            Next
            Return res
        End Function

        Private Sub Index()
            If idxVersion = Version Then Return
            tabSpans = New Dictionary(Of Object, Integer())
            tabOrder = New List(Of Table)
            rowMap = New Dictionary(Of Table, List(Of Row))
            cellMap = New Dictionary(Of Row, List(Of Cell))
            paraList = New List(Of Integer())
            Dim ps = 0
            For i = 0 To Txt.Length - 1
                Dim f = Fm(i)
                If f.RowEnd IsNot Nothing Then
                    Touch(f.RowEnd.Table, i)
                    Touch(f.RowEnd, i)
                End If
                For Each c In CellsAt(i)
                    Touch(c.Row.Table, i)
                    Touch(c.Row, i)
                    Touch(c, i)
                Next
                If IsParaEnd(i) Then
                    paraList.Add({ps, i + 1})
                    ps = i + 1
                End If
            Next
            If ps < Txt.Length Then paraList.Add({ps, Txt.Length})
            idxVersion = Version
        End Sub

        Private Sub Touch(o As Object, i As Integer)
            Dim sp As Integer() = Nothing
            If tabSpans.TryGetValue(o, sp) Then
                sp(1) = i + 1
                Return
            End If
            tabSpans(o) = {i, i + 1}
            If TypeOf o Is Table Then
                tabOrder.Add(DirectCast(o, Table))
                rowMap(DirectCast(o, Table)) = New List(Of Row)
            ElseIf TypeOf o Is Row Then
                Dim rw = DirectCast(o, Row)
                If rowMap.ContainsKey(rw.Table) Then rowMap(rw.Table).Add(rw)
                cellMap(rw) = New List(Of Cell)
            ElseIf TypeOf o Is Cell Then
                Dim c = DirectCast(o, Cell)
                If cellMap.ContainsKey(c.Row) Then cellMap(c.Row).Add(c)
            End If
        End Sub

        ' {start, end} of a table, row or cell in this story, or Nothing when it is gone.
        Friend Function SpanOf(o As Object) As Integer()
            Index()
            Dim sp As Integer() = Nothing
            If tabSpans.TryGetValue(o, sp) Then Return {sp(0), sp(1)}
            Return Nothing
        End Function

        ' {start, end} from the first of the parts (tables, rows or cells) to the last; Nothing for none.
        Friend Function SpanOver(parts As IList) As Integer()
            If parts.Count = 0 Then Return Nothing
            Return {SpanOf(parts(0))(0), SpanOf(parts(parts.Count - 1))(1)}
        End Function

        ' Selects from the first of the parts to the end of the last.
        Friend Sub SelectOver(parts As IList)
            Dim sp = SpanOver(parts)
            If sp IsNot Nothing Then Doc.ActiveWindow.Selection.SetTo(Me, sp(0), sp(1))
        End Sub

        Friend Function AllTables() As List(Of Table)
            Index()
            Return New List(Of Table)(tabOrder)
        End Function

        Friend Function RowsOf(t As Table) As List(Of Row)
            Index()
            Dim l As List(Of Row) = Nothing
            If rowMap.TryGetValue(t, l) Then Return New List(Of Row)(l)
            Return New List(Of Row)
        End Function

        Friend Function CellsOf(r As Row) As List(Of Cell)
            Index()
            Dim l As List(Of Cell) = Nothing
            If cellMap.TryGetValue(r, l) Then Return New List(Of Cell)(l)
            Return New List(Of Cell)
        End Function

        ' Where pages begin: at 0, after each page break, and after each section break but one whose
        ' next section starts on the same page (SectionStart wdSectionContinuous = 0).
        Friend Function PageStarts() As List(Of Integer)
            Dim res As New List(Of Integer) From {0}
            For i = 0 To Txt.Length - 1
                If Txt(i) = ChrW(12) AndAlso (Fm(i).Section Is Nothing OrElse Doc.SectionAt(i + 1).PageSetup.SectionStart <> 0) Then res.Add(i + 1)
            Next
            Return res
        End Function

        ' Paragraph spans {start, end} in story order.
        Friend Function Paras() As List(Of Integer())
            Index()
            Return paraList
        End Function

        ' The paragraph span holding position p.
        Friend Function ParaAt(p As Integer) As Integer()
            Dim l = Paras()
            If l.Count = 0 Then Return {0, 0}
            Dim lo = 0, hi = l.Count - 1
            Do While lo < hi
                Dim mid = (lo + hi) \ 2
                If p < l(mid)(1) Then hi = mid Else lo = mid + 1
            Loop
            Return l(lo)
        End Function

        ' Nesting depth of a table (0 for a table in the text).
        Friend Shared Function Depth(t As Table) As Integer
            Dim d = 0
            Dim c = t.OuterCell
            Do While c IsNot Nothing
                d += 1
                c = c.Row.Table.OuterCell
            Loop
            Return d
        End Function

        ' ---- formatted copies ----

        ' A formatted copy of [a, b): text, formats, and the tables, pictures and fields in it.
        Friend Function Extract(a As Integer, b As Integer) As Fragment
            Dim fr As New Fragment()
            fr.Text = Txt.ToString(a, b - a)
            For i = a To b - 1
                fr.Fmts.Add(Fm(i))
            Next
            ' tables that only partly lie in the copy lose their marks
            Dim whole As New HashSet(Of Table)
            For Each t In AllTables()
                Dim sp = SpanOf(t)
                If sp(0) >= a AndAlso sp(1) <= b Then whole.Add(t)
            Next
            fr.Normalize(whole)
            If Doc IsNot Nothing Then
                For Each bm In Doc.Bookmarks.InStory(Me)
                    If bm.Rng.S >= a AndAlso bm.Rng.E <= b AndAlso bm.Rng.E > bm.Rng.S Then fr.Marks.Add(Tuple.Create(bm.Name, bm.Rng.S - a, bm.Rng.E - a))
                Next
                For Each cc In Doc.ContentControls.List
                    If cc.Rng.St Is Me AndAlso cc.Rng.S >= a AndAlso cc.Rng.E <= b Then fr.Ccs.Add(Tuple.Create(cc.Tag, cc.Title, cc.Type, cc.Rng.S - a, cc.Rng.E - a))
                Next
            End If
            Return fr.Cloned()
        End Function

        ' The cells that hold all of [a, b) (innermost first).
        Friend Function CommonCells(a As Integer, b As Integer) As List(Of Cell)
            Dim res = CellsAt(a)
            If b > a Then
                Dim last = CellsAt(b - 1)
                res.RemoveAll(Function(c) Not last.Contains(c))
                Dim sp As Integer()
                res.RemoveAll(Function(c)
                                  sp = SpanOf(c)
                                  Return sp Is Nothing OrElse sp(0) > a OrElse sp(1) < b
                              End Function)
            End If
            Return res
        End Function

        ' Inserts a formatted copy at p and returns its length.
        Friend Function InsertFragment(p As Integer, fr As Fragment) As Integer
            LastInsertStart = p
            If fr.Text.Length = 0 Then Return 0
            Dim c = fr.Cloned()
            ' a table can only start a paragraph
            If (c.Fmts(0).Cell IsNot Nothing OrElse c.Fmts(0).RowEnd IsNot Nothing) AndAlso p > ParaAt(p)(0) AndAlso p < Txt.Length Then
                InsertText(p, vbCr)
                p += 1
                LastInsertStart = p
            End If
            Dim ctx = CellContext(p)
            For Each f In c.Fmts
                If f.RowEnd IsNot Nothing Then
                    If f.RowEnd.Table.OuterCell Is Nothing Then f.RowEnd.Table.OuterCell = ctx
                ElseIf f.Cell Is Nothing Then
                    f.Cell = ctx
                Else
                    Dim t = f.Cell.Row.Table
                    Do While t.OuterCell IsNot Nothing
                        t = t.OuterCell.Row.Table
                    Loop
                    If t.OuterCell Is Nothing AndAlso ctx IsNot Nothing AndAlso Not CellOwnsTable(ctx, t) Then t.OuterCell = ctx
                End If
                If f.Shape IsNot Nothing Then f.Shape.Bind(Doc)
                If f.Field IsNot Nothing Then f.Field.Bind(Doc)
            Next
            For Each f In c.Fmts
                For Each tc In New Object() {f.Cell, f.RowEnd}
                    Dim t As Table = Nothing
                    If TypeOf tc Is Cell Then t = DirectCast(tc, Cell).Row.Table
                    If TypeOf tc Is Row Then t = DirectCast(tc, Row).Table
                    Do While t IsNot Nothing
                        t.Home = Me
                        t = If(t.OuterCell Is Nothing, Nothing, t.OuterCell.Row.Table)
                    Loop
                Next
            Next
            InsertRaw(p, c.Text, c.Fmts)
            If Doc IsNot Nothing Then
                For Each m In c.Marks
                    If Not Doc.Bookmarks.Exists(m.Item1) Then Doc.Bookmarks.AddAt(m.Item1, Me, p + m.Item2, p + m.Item3)
                Next
                For Each cc In c.Ccs
                    Dim n = Doc.ContentControls.Add(Range:=New Range(Me, p + cc.Item4, p + cc.Item5))
                    n.Tag = cc.Item1 : n.Title = cc.Item2 : n.Type = cc.Item3
                Next
                For Each f In c.Fmts
                    If f.Section IsNot Nothing Then f.Section.Doc = Doc
                Next
            End If
            Return c.Text.Length
        End Function

        Private Shared Function CellOwnsTable(ctx As Cell, t As Table) As Boolean
            Dim c = ctx
            Do While c IsNot Nothing
                If c.Row.Table Is t Then Return True
                c = c.Row.Table.OuterCell
            Loop
            Return False
        End Function
    End Class

    ' A formatted piece of content: what the clipboard, FormattedText and AutoText entries hold.
    Friend Class Fragment
        Friend Text As String = ""
        Friend Fmts As New List(Of CharFmt)
        Friend Marks As New List(Of Tuple(Of String, Integer, Integer))
        Friend Ccs As New List(Of Tuple(Of String, String, Integer, Integer, Integer))

        ' Drops the marks of tables not wholly in the copy; detaches the outer cells.
        Friend Sub Normalize(whole As HashSet(Of Table))
            Dim sb As New Global.System.Text.StringBuilder()
            Dim nf As New List(Of CharFmt)
            For i = 0 To Text.Length - 1
                Dim f = Fmts(i).Clone()
                Dim ch = Text(i)
                If f.RowEnd IsNot Nothing AndAlso Not whole.Contains(f.RowEnd.Table) Then
                    Continue For
                End If
                ' strip cells of partial tables and the common outer cells
                Dim innerKeep As Cell = Nothing
                Dim c = If(f.RowEnd IsNot Nothing, Nothing, f.Cell)
                Dim chain As New List(Of Cell)
                Do While c IsNot Nothing
                    chain.Add(c)
                    c = c.Row.Table.OuterCell
                Loop
                For Each cc In chain
                    If whole.Contains(cc.Row.Table) Then
                        innerKeep = cc
                        Exit For
                    End If
                Next
                If ch = CellMark AndAlso f.RowEnd Is Nothing AndAlso Not whole.Contains(f.Cell.Row.Table) Then
                    If i = Text.Length - 1 Then Continue For
                    ch = vbCr(0)
                End If
                f.Cell = innerKeep
                sb.Append(ch)
                nf.Add(f)
            Next
            Text = sb.ToString()
            Fmts = nf
            Me.whole = whole
        End Sub

        Private whole As HashSet(Of Table)

        ' A deep copy: new table, row, cell, picture, field and section objects.
        Friend Function Cloned() As Fragment
            Dim m As New Dictionary(Of Object, Object)
            Dim res As New Fragment With {.Text = Text}
            res.whole = Nothing
            res.Marks.AddRange(Marks)
            res.Ccs.AddRange(Ccs)
            For Each f In Fmts
                Dim g = f.Clone()
                If g.Para IsNot Nothing AndAlso g.Para.Keys.Any(Function(k) k.StartsWith("#")) Then
                    Dim d As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For Each kv In g.Para
                        If TypeOf kv.Value Is PlainProps Then
                            Dim pp = DirectCast(Activator.CreateInstance(kv.Value.GetType()), PlainProps)
                            pp.CopyFrom(DirectCast(kv.Value, PlainProps))
                            d(kv.Key) = pp
                        Else
                            d(kv.Key) = kv.Value
                        End If
                    Next
                    g.Para = d
                End If
                If g.Cell IsNot Nothing Then g.Cell = CloneCell(g.Cell, m)
                If g.RowEnd IsNot Nothing Then g.RowEnd = CloneRow(g.RowEnd, m)
                If g.Shape IsNot Nothing Then
                    If Not m.ContainsKey(g.Shape) Then m(g.Shape) = g.Shape.Copy()
                    g.Shape = DirectCast(m(g.Shape), InlineShape)
                End If
                If g.Field IsNot Nothing Then
                    If Not m.ContainsKey(g.Field) Then m(g.Field) = g.Field.CopyField()
                    g.Field = DirectCast(m(g.Field), Field)
                End If
                If g.Section IsNot Nothing Then
                    If Not m.ContainsKey(g.Section) Then m(g.Section) = g.Section.Copy()
                    g.Section = DirectCast(m(g.Section), Section)
                End If
                res.Fmts.Add(g)
            Next
            Return res
        End Function

        Private Function CloneTable(t As Table, m As Dictionary(Of Object, Object)) As Table
            If Not m.ContainsKey(t) Then
                Dim n = t.CopyProps()
                m(t) = n
                If t.OuterCell IsNot Nothing AndAlso (whole Is Nothing OrElse whole.Contains(t.OuterCell.Row.Table)) Then n.OuterCell = CloneCell(t.OuterCell, m)
            End If
            Return DirectCast(m(t), Table)
        End Function

        Private Function CloneRow(r As Row, m As Dictionary(Of Object, Object)) As Row
            If Not m.ContainsKey(r) Then m(r) = r.CopyProps(CloneTable(r.Table, m))
            Return DirectCast(m(r), Row)
        End Function

        Private Function CloneCell(c As Cell, m As Dictionary(Of Object, Object)) As Cell
            If Not m.ContainsKey(c) Then m(c) = c.CopyProps(CloneRow(c.Row, m))
            Return DirectCast(m(c), Cell)
        End Function
    End Class
End Namespace
