' Stands in for Word's Selection: the insertion point or selected span of a window, a Range with
' Word's keyboard movement (a line is taken to be a paragraph here), typing, row insertion and
' table splitting.
Namespace Microsoft.Office.Interop.Word

    Public Class Selection
        Inherits Range

        Friend ReadOnly Win As Window
        Private selFind As Find
        Private startActive As Boolean

        Friend Sub New(win As Window, st As Story)
            MyBase.New(st, 0, 0)
            Me.Win = win
        End Sub

        Friend Sub SetTo(st As Story, s As Integer, e As Integer)
            If st IsNot Me.St Then
                Me.St = st
                st.Track(Me)
            End If
            Me.S = Math.Max(0, Math.Min(s, st.Length))
            Me.E = Math.Max(Me.S, Math.Min(e, st.Length))
            startActive = False
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return New Range(St, S, E)
            End Get
        End Property

        ' An insertion point reads as the character after it, as in Word.
        Public Overrides Property Text As String
            Get
                If S = E AndAlso S < St.Length Then Return TextOf(S, S + 1)
                Return MyBase.Text
            End Get
            Set(value As String)
                MyBase.Text = value
            End Set
        End Property

        ' Selection.Find keeps its settings between uses, and a match becomes the selection.
        Public Overrides ReadOnly Property Find As Find
            Get
                If selFind Is Nothing Then selFind = New Find(Me)
                Return selFind
            End Get
        End Property

        ''' <summary>
        ''' This stub returns only three selection types (insertion point, inline shape and normal).
        ''' Word also returns frame, column, row, block and floating-shape selection types, each
        ''' with its own value.
        ''' </summary>
        Public ReadOnly Property Type As Integer
            Get
                If S = E Then Return 1 ' wdSelectionIP
                If E - S = 1 AndAlso St.Txt(S) = ChrW(1) Then Return 7 ' wdSelectionInlineShape
                Return 2 ' wdSelectionNormal
            End Get
        End Property

        Public ReadOnly Property StartIsActive As Boolean
            Get
                Return startActive
            End Get
        End Property

        ' Floating shapes in the selection, or else its inline pictures.
        Public Overrides ReadOnly Property ShapeRange As ShapeRange
            Get
                Dim fl = St.Doc.Shapes.AnchoredIn(Me)
                If fl.Count > 0 Then Return New ShapeRange(fl.Cast(Of Object)())
                Return New ShapeRange(InlineShapes.Items().Cast(Of Object)())
            End Get
        End Property

        ' ---- typing ----

        Public Function TypeText(Text As String) As Object
            Dim a = S
            If E > S Then St.Delete(S, E)
            a = Math.Min(a, St.LastEditable())
            Dim n = St.InsertText(a, Text)
            S = a + n : E = S
            Return Nothing
        End Function

        Public Function TypeParagraph() As Object
            Return TypeText(vbCr)
        End Function

        Public Function TypeBackspace() As Object
            If E > S Then
                St.Delete(S, E)
            ElseIf S > 0 Then
                St.Delete(S - 1, S)
            End If
            E = S
            Return Nothing
        End Function

        Public Function InsertAfterSelection(Text As String) As Object
            Return InsertAfter(Text)
        End Function

        Public Overrides Function Paste() As Object
            MyBase.Paste()
            S = E
            Return Nothing
        End Function

        Public Function WholeStory() As Object
            S = 0 : E = St.Length
            Return Nothing
        End Function

        ''' <summary>
        ''' This stub does nothing here. In Word, EscapeKey cancels a mode such as extend mode or
        ''' column selection, as pressing ESC does.
        ''' </summary>
        Public Function EscapeKey() As Object
            Return Nothing
        End Function

        Public Function SelectRow() As Object
            St.SelectOver(RowList())
            Return Nothing
        End Function

        Public Function SelectCell() As Object
            St.SelectOver(CellList())
            Return Nothing
        End Function

        Public Function InsertRowsBelow(Optional NumRows As Object = Nothing) As Object
            Return InsertRows(True, CInt(Arg(NumRows, 1)))
        End Function

        Public Function InsertRowsAbove(Optional NumRows As Object = Nothing) As Object
            Return InsertRows(False, CInt(Arg(NumRows, 1)))
        End Function

        Private Function InsertRows(below As Boolean, n As Integer) As Object
            Dim rl = RowList()
            If rl.Count = 0 Then Throw WordError("The selection is not in a table.")
            Dim refRow = If(below, rl(rl.Count - 1), rl(0))
            Dim made As New List(Of Row)
            For k = 1 To n
                made.Add(refRow.InsertCopy(below))
                If below Then refRow = made(made.Count - 1)
            Next
            Dim spans = made.Select(Function(r) St.SpanOf(r)).ToList()
            S = spans.Min(Function(sp) sp(0)) : E = spans.Max(Function(sp) sp(1))
            Return Nothing
        End Function

        ' Splits the table above the selection's first row: an empty paragraph goes in there and
        ' the rows from that one on become a table of their own (above a table's first row only
        ' the paragraph goes in). The insertion point goes to the new paragraph.
        Public Function SplitTable() As Object
            Dim rl = RowList()
            If rl.Count = 0 Then Throw WordError("The selection is not in a table.")
            Dim t = rl(0).Table, i = rl(0).Index
            If i > 1 Then t.Detach(St.RowsOf(t).Skip(i - 1))
            Dim a = St.SpanOf(rl(0))(0)
            Dim f = St.TextFmt(a)
            f.Cell = t.OuterCell : f.Para = Nothing
            St.InsertRaw(a, vbCr, New List(Of CharFmt) From {f})
            SetTo(St, a, a)
            Return Nothing
        End Function

        ' ---- movement ----

        ' Moves the active end to q (extending) or puts the insertion point there.
        Private Sub Place(q As Integer, extend As Boolean)
            q = Math.Max(0, Math.Min(q, St.Length))
            If Not extend Then
                q = Math.Min(q, MaxPoint())
                S = q : E = q : startActive = False
                Return
            End If
            Dim anchor = If(startActive, E, S)
            If q < anchor Then
                S = q : E = anchor : startActive = True
            Else
                S = anchor : E = q : startActive = False
            End If
        End Sub

        Private ReadOnly Property ActiveEnd As Integer
            Get
                Return If(startActive, S, E)
            End Get
        End Property

        ' Paragraph starts a line move can land on (an end-of-row mark is skipped).
        Private Function LineStarts() As List(Of Integer)
            Dim res As New List(Of Integer)
            For Each sp In St.Paras()
                If Not (sp(1) - sp(0) = 1 AndAlso St.Fm(sp(0)).RowEnd IsNot Nothing) Then res.Add(sp(0))
            Next
            Return res
        End Function

        Private Function LineMove(up As Boolean, unit As Integer, count As Integer, extend As Boolean) As Integer
            Dim p = ActiveEnd
            If Not extend AndAlso S <> E Then p = If(up, S, E)
            Dim moved = 0
            If unit = WdUnits.wdParagraph Then
                Dim q = NextBoundary(WdUnits.wdParagraph, p, If(up, -count, count))
                moved = If(q <> p, count, 0)
                Place(q, extend)
                Return moved
            End If
            If unit = CType(7, WdUnits) OrElse unit = CType(11, WdUnits) Then
                Place(If(up, 0, St.Length), extend)
                Return 1
            End If
            Dim ls = LineStarts()
            Dim cur = ls.FindLastIndex(Function(x) x <= p)
            If cur < 0 Then cur = 0
            Dim target = cur + If(up, -count, count)
            If target < 0 Then target = 0
            If target >= ls.Count Then
                moved = ls.Count - 1 - cur
                Place(If(extend, St.Length, MaxPoint()), extend)
                Return Math.Max(moved, 0)
            End If
            moved = Math.Abs(target - cur)
            Place(ls(target), extend)
            Return moved
        End Function

        Public Function MoveDown(Optional Unit As Object = Nothing, Optional Count As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Return LineMove(False, CInt(Arg(Unit, WdUnits.wdLine)), CInt(Arg(Count, 1)), CInt(Arg(Extend, 0)) = 1)
        End Function

        Public Function MoveUp(Optional Unit As Object = Nothing, Optional Count As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Return LineMove(True, CInt(Arg(Unit, WdUnits.wdLine)), CInt(Arg(Count, 1)), CInt(Arg(Extend, 0)) = 1)
        End Function

        Private Function SideMove(right As Boolean, unit As Integer, count As Integer, extend As Boolean) As Integer
            If unit = WdUnits.wdCell Then
                Dim cells As New List(Of Cell)
                For Each t In St.AllTables()
                    For Each r In St.RowsOf(t)
                        cells.AddRange(St.CellsOf(r))
                    Next
                Next
                Dim here = St.CellsAt(Math.Min(S, St.Length - 1))
                If here.Count = 0 Then Return 0
                Dim same = cells.Where(Function(c) c.Row.Table Is here(0).Row.Table).ToList()
                Dim i = same.IndexOf(here(0)) + If(right, count, -count)
                If i < 0 OrElse i >= same.Count Then Return 0
                Dim sp = St.SpanOf(same(i))
                S = sp(0) : E = sp(1) - 1
                Return count
            End If
            Dim moved = 0
            Dim p = ActiveEnd
            If Not extend AndAlso S <> E Then
                p = If(right, E, S)
                S = p : E = p
                moved = 1
                count -= 1
            End If
            If count > 0 Then
                Dim q = NextBoundary(unit, p, If(right, count, -count))
                moved += If(unit = WdUnits.wdCharacter, Math.Abs(q - p), If(q <> p, count, 0))
                p = q
            End If
            Place(p, extend)
            Return moved
        End Function

        Public Function MoveRight(Optional Unit As Object = Nothing, Optional Count As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Return SideMove(True, CInt(Arg(Unit, WdUnits.wdCharacter)), CInt(Arg(Count, 1)), CInt(Arg(Extend, 0)) = 1)
        End Function

        Public Function MoveLeft(Optional Unit As Object = Nothing, Optional Count As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Return SideMove(False, CInt(Arg(Unit, WdUnits.wdCharacter)), CInt(Arg(Count, 1)), CInt(Arg(Extend, 0)) = 1)
        End Function

        Public Function HomeKey(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Dim u = CInt(Arg(Unit, WdUnits.wdLine))
            Dim p = ActiveEnd
            Dim q As Integer
            Select Case u
                Case WdUnits.wdStory
                    q = 0
                Case WdUnits.wdRow, WdUnits.wdColumn, WdUnits.wdCell
                    Dim sp = New Range(St, p, p).UnitSpan(If(u = WdUnits.wdColumn, WdUnits.wdTable, u))
                    q = If(sp Is Nothing, p, sp(0))
                Case Else
                    q = St.ParaAt(Math.Min(p, St.Length - 1))(0)
            End Select
            Place(q, CInt(Arg(Extend, 0)) = 1)
            Return Math.Abs(p - q)
        End Function

        Public Function EndKey(Optional Unit As Object = Nothing, Optional Extend As Object = Nothing) As Integer
            Dim u = CInt(Arg(Unit, WdUnits.wdLine))
            Dim p = ActiveEnd
            Dim ext = CInt(Arg(Extend, 0)) = 1
            Dim q As Integer
            Select Case u
                Case WdUnits.wdStory
                    q = If(ext, St.Length, MaxPoint())
                Case WdUnits.wdRow, WdUnits.wdColumn, WdUnits.wdCell
                    Dim sp = New Range(St, p, p).UnitSpan(If(u = WdUnits.wdColumn, WdUnits.wdTable, u))
                    q = If(sp Is Nothing, p, sp(1) - 1)
                Case Else
                    q = St.ParaAt(Math.Min(p, St.Length - 1))(1) - 1
            End Select
            Place(q, ext)
            Return Math.Abs(q - p)
        End Function

        ''' <summary>
        ''' Called without Character, this stub leaves the selection unchanged. Word instead turns
        ''' on extend mode, and each further call grows the selection to the next larger unit.
        ''' </summary>
        Public Function Extend(Optional Character As Object = Nothing) As Object
            If Given(Character) Then
                Dim i = St.Txt.ToString().IndexOf(CStr(Character), E)
                If i >= 0 Then E = i + 1
            End If
            Return Nothing
        End Function

        Public Overrides Function [GoTo](Optional What As Object = Nothing, Optional Which As Object = Nothing, Optional Count As Object = Nothing, Optional Name As Object = Nothing) As Range
            Dim r = St.Doc.GoToPosition(Me, What, Which, Count, Name)
            If r IsNot Nothing Then SetTo(r.St, r.S, r.E)
            Return r
        End Function

        Public Overrides Function [Select]() As Object
            Return Nothing
        End Function
    End Class
End Namespace
