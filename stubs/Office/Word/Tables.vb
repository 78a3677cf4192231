' Stands in for Word's tables: Table, Row, Cell, Column and their collections. The objects are
' the identities the characters' format records point at, so rows, cells and spans are derived
' from the end-of-cell and end-of-row marks in the text; widths, borders, shading, titles and the
' like are plain values kept on the objects.
Namespace Microsoft.Office.Interop.Word

    ' What a table, a row and a cell share: borders and shading of their own (saved and copied with
    ' them) and their span of the story.
    Public MustInherit Class TablePart
        Inherits PlainProps

        Friend ReadOnly OwnBorders As New Borders()
        Friend ReadOnly OwnShading As New Shading()

        Friend MustOverride ReadOnly Property St As Story

        Friend Overrides Function Child(name As String) As PlainProps
            Select Case name.ToLowerInvariant()
                Case "borders" : Return OwnBorders
                Case "shading" : Return OwnShading
            End Select
            Return Nothing
        End Function

        Friend Overrides Function ChildNames() As IEnumerable(Of String)
            Return {"Borders", "Shading"}
        End Function

        Friend Function Span() As Integer()
            Dim sp = St.SpanOf(Me)
            If sp Is Nothing Then Throw WordError("Object has been deleted.")
            Return sp
        End Function

        Public ReadOnly Property Range As Range
            Get
                Dim sp = Span()
                Return New Range(St, sp(0), sp(1))
            End Get
        End Property

        Public Function [Select]() As Object
            Return Range.Select()
        End Function

        ' Takes the part's span out of the text.
        Protected Function RemoveSpan() As Object
            Dim sp = Span()
            St.RemoveRaw(sp(0), sp(1))
            Return Nothing
        End Function
    End Class

    Public Class Table
        Inherits TablePart

        Friend Home As Story ' the story the table stands in
        Friend OuterCell As Cell

        Friend Overrides ReadOnly Property St As Story
            Get
                Return Home
            End Get
        End Property

        Friend Function CopyProps() As Table
            Dim t As New Table With {.Home = Home}
            t.CopyFrom(Me)
            Return t
        End Function

        Public ReadOnly Property Rows As Rows
            Get
                Return New Rows(Function() St.RowsOf(Me), Me)
            End Get
        End Property

        Public ReadOnly Property Columns As Columns
            Get
                Return New Columns(Me, Nothing)
            End Get
        End Property

        Public Function Cell(Row As Integer, Column As Integer) As Cell
            Return Rows(Row).Cells(Column)
        End Function

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(Range, Function() St.AllTables().Where(Function(t) t.OuterCell IsNot Nothing AndAlso t.OuterCell.Row.Table Is Me).ToList())
            End Get
        End Property

        Public ReadOnly Property NestingLevel As Integer
            Get
                Return Story.Depth(Me) + 1
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return OwnBorders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return OwnShading
            End Get
        End Property

        Public ReadOnly Property Uniform As Boolean
            Get
                Return St.RowsOf(Me).Select(Function(r) St.CellsOf(r).Count).Distinct().Count() <= 1
            End Get
        End Property

        Public Property Title As String
            Get
                Return CStr(G("Title", ""))
            End Get
            Set(value As String)
                P("Title", value)
            End Set
        End Property

        Public Property Descr As String
            Get
                Return CStr(G("Descr", ""))
            End Get
            Set(value As String)
                P("Descr", value)
            End Set
        End Property

        Public Property Style As Object
            Get
                Return G("Style", "Table Normal")
            End Get
            Set(value As Object)
                P("Style", If(TypeOf value Is Style, DirectCast(value, Style).NameLocal, CStr(value)))
            End Set
        End Property

        Public Property PreferredWidth As Single
            Get
                Return CSng(G("PreferredWidth", 0))
            End Get
            Set(value As Single)
                P("PreferredWidth", value)
            End Set
        End Property

        Public Property PreferredWidthType As Integer
            Get
                Return CInt(G("PreferredWidthType", 1))
            End Get
            Set(value As Integer)
                P("PreferredWidthType", value)
            End Set
        End Property

        Public Property AllowAutoFit As Boolean
            Get
                Return CBool(G("AllowAutoFit", True))
            End Get
            Set(value As Boolean)
                P("AllowAutoFit", value)
            End Set
        End Property

        Public Property AllowPageBreaks As Boolean
            Get
                Return CBool(G("AllowPageBreaks", True))
            End Get
            Set(value As Boolean)
                P("AllowPageBreaks", value)
            End Set
        End Property

        Public Property Spacing As Single
            Get
                Return CSng(G("Spacing", 0))
            End Get
            Set(value As Single)
                P("Spacing", value)
            End Set
        End Property

        Public Property ApplyStyleHeadingRows As Boolean
            Get
                Return CBool(G("ApplyStyleHeadingRows", True))
            End Get
            Set(value As Boolean)
                P("ApplyStyleHeadingRows", value)
            End Set
        End Property

        Public Function AutoFitBehavior(Behavior As WdAutoFitBehavior) As Object
            ' Only records the behaviour and AllowAutoFit, and no cell widths change. Word resizes
            ' the columns to fit their contents or the window when given wdAutoFitContent or
            ' wdAutoFitWindow.
            AllowAutoFit = Behavior <> WdAutoFitBehavior.wdAutoFitFixed
            P("AutoFitBehavior", CInt(Behavior))
            Return Nothing
        End Function

        ''' <summary>
        ''' Does nothing in this stub and ignores Format. Word applies the chosen predefined table
        ''' format.
        ''' </summary>
        Public Function AutoFormat(Optional Format As Object = Nothing) As Object
            Return Nothing
        End Function

        Public Function Delete() As Object
            Return RemoveSpan()
        End Function

        ' Turns the rows into text: cells separated by Separator (tab by default), rows by
        ' paragraph marks. Returns the text's range.
        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional NestedTables As Object = Nothing) As Range
            ' NestedTables is ignored, so nested tables are never turned into text here. Word
            ' converts them too when that argument is True.
            Return ConvertRows(St.RowsOf(Me), Separator)
        End Function

        Friend Function ConvertRows(rows As List(Of Row), Separator As Object) As Range
            Dim sep As String = vbTab
            If Given(Separator) Then
                If TypeOf Separator Is String Then
                    sep = CStr(Separator)
                Else
                    Select Case CInt(Separator)
                        Case WdTableFieldSeparator.wdSeparateByParagraphs : sep = vbCr
                        Case WdTableFieldSeparator.wdSeparateByTabs : sep = vbTab
                        Case 2 : sep = ","
                        Case 3 : sep = ";"
                        Case Else : sep = vbTab
                    End Select
                End If
            End If
            If rows.Count = 0 Then Return Nothing
            Dim sp = St.SpanOver(rows), a = sp(0), b = sp(1)
            Dim all = St.RowsOf(Me)
            Dim after = all.Skip(all.IndexOf(rows(rows.Count - 1)) + 1).ToList()
            Dim sb As New Global.System.Text.StringBuilder()
            Dim fm As New List(Of CharFmt)
            For i = a To b - 1
                Dim f = St.Fm(i).Clone()
                Dim ch = St.Txt(i)
                If f.RowEnd IsNot Nothing AndAlso f.RowEnd.Table Is Me Then Continue For
                If ch = CellMark AndAlso f.RowEnd Is Nothing AndAlso f.Cell.Row.Table Is Me Then
                    Dim cs = St.CellsOf(f.Cell.Row)
                    ch = If(cs.IndexOf(f.Cell) = cs.Count - 1, vbCr(0), sep(0))
                End If
                If f.Cell IsNot Nothing AndAlso f.Cell.Row.Table Is Me Then f.Cell = OuterCell
                sb.Append(ch)
                fm.Add(f)
            Next
            ' nested tables move out to this table's place
            For Each t In St.AllTables()
                If t.OuterCell IsNot Nothing AndAlso t.OuterCell.Row.Table Is Me AndAlso rows.Contains(t.OuterCell.Row) Then t.OuterCell = OuterCell
            Next
            St.RemoveRaw(a, b)
            St.InsertRaw(a, sb.ToString(), fm)
            If after.Count > 0 AndAlso rows.Count < all.Count AndAlso all.IndexOf(rows(0)) > 0 Then Detach(after)
            Return New Range(St, a, a + sb.Length)
        End Function

        ' The rows become a table of their own, with this one's settings, where they stand.
        Friend Sub Detach(rows As IEnumerable(Of Row))
            Dim rest = CopyProps()
            rest.OuterCell = OuterCell
            For Each r In rows
                r.Table = rest
            Next
            St.Version += 1
        End Sub

        Friend Function LastEditableCheck() As Boolean
            Return True
        End Function
    End Class

    Public Class Row
        Inherits TablePart

        Friend Table As Table

        Public Sub New()
        End Sub

        Friend Sub New(t As Table)
            Table = t
        End Sub

        Friend Function CopyProps(t As Table) As Row
            Dim r As New Row(t)
            r.CopyFrom(Me)
            Return r
        End Function

        Friend Overrides ReadOnly Property St As Story
            Get
                Return Table.St
            End Get
        End Property

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Function() St.CellsOf(Me))
            End Get
        End Property

        Public ReadOnly Property Parent As Table
            Get
                Return Table
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return St.RowsOf(Table).IndexOf(Me) + 1
            End Get
        End Property

        Public ReadOnly Property IsFirst As Boolean
            Get
                Return Index = 1
            End Get
        End Property

        Public ReadOnly Property IsLast As Boolean
            Get
                Return Index = St.RowsOf(Table).Count
            End Get
        End Property

        Public ReadOnly Property [Next] As Row
            Get
                Dim l = St.RowsOf(Table)
                Dim i = l.IndexOf(Me)
                Return If(i + 1 < l.Count, l(i + 1), Nothing)
            End Get
        End Property

        Public ReadOnly Property Previous As Row
            Get
                Dim l = St.RowsOf(Table)
                Dim i = l.IndexOf(Me)
                Return If(i > 0, l(i - 1), Nothing)
            End Get
        End Property

        ' A row's borders and shading are its cells'.
        Public ReadOnly Property Borders As Borders
            Get
                Return Cells.Borders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Cells.Shading
            End Get
        End Property

        Public Property HeadingFormat As Integer
            Get
                Return CInt(G("HeadingFormat", 0))
            End Get
            Set(value As Integer)
                P("HeadingFormat", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property AllowBreakAcrossPages As Integer
            Get
                Return CInt(G("AllowBreakAcrossPages", -1))
            End Get
            Set(value As Integer)
                P("AllowBreakAcrossPages", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property HeightRule As Integer
            Get
                Return CInt(G("HeightRule", 0))
            End Get
            Set(value As Integer)
                P("HeightRule", value)
            End Set
        End Property

        Public Property Height As Single
            Get
                Return CSng(G("Height", 0))
            End Get
            Set(value As Single)
                P("Height", value)
            End Set
        End Property

        Public Property Alignment As Integer
            Get
                Return CInt(G("Alignment", 0))
            End Get
            Set(value As Integer)
                P("Alignment", value)
            End Set
        End Property

        Public Property LeftIndent As Single
            Get
                Return CSng(G("LeftIndent", 0))
            End Get
            Set(value As Single)
                P("LeftIndent", value)
            End Set
        End Property

        Public Function SetHeight(RowHeight As Single, HeightRule As WdRowHeightRule) As Object
            Height = RowHeight
            Me.HeightRule = HeightRule
            Return Nothing
        End Function

        Public Function Delete() As Object
            Return RemoveSpan()
        End Function

        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional NestedTables As Object = Nothing) As Range
            Return Table.ConvertRows(New List(Of Row) From {Me}, Separator)
        End Function

        ' Adds an empty row shaped like this one, below or above it.
        Friend Function InsertCopy(below As Boolean) As Row
            Dim nr = CopyProps(Table)
            Dim sp = Span()
            Dim sb As New Global.System.Text.StringBuilder()
            Dim fm As New List(Of CharFmt)
            For Each c In St.CellsOf(Me)
                Dim nc = c.CopyProps(nr)
                Dim f = St.Fm(St.SpanOf(c)(1) - 1).Clone()
                f.Cell = nc : f.RowEnd = Nothing : f.Field = Nothing : f.Shape = Nothing
                sb.Append(CellMark)
                fm.Add(f)
            Next
            Dim rf = St.Fm(sp(1) - 1).Clone()
            rf.RowEnd = nr
            sb.Append(CellMark)
            fm.Add(rf)
            St.InsertRaw(If(below, sp(1), sp(0)), sb.ToString(), fm)
            Return nr
        End Function
    End Class

    Public Class Cell
        Inherits TablePart

        Friend Row As Row

        Public Sub New()
        End Sub

        Friend Sub New(r As Row)
            Row = r
        End Sub

        Friend Function CopyProps(r As Row) As Cell
            Dim c As New Cell(r)
            c.CopyFrom(Me)
            Return c
        End Function

        Friend Overrides ReadOnly Property St As Story
            Get
                Return Row.Table.St
            End Get
        End Property

        Public ReadOnly Property RowIndex As Integer
            Get
                Return Row.Index
            End Get
        End Property

        Public ReadOnly Property ColumnIndex As Integer
            Get
                Return St.CellsOf(Row).IndexOf(Me) + 1
            End Get
        End Property

        Public ReadOnly Property Column As Column
            Get
                Return New Column(Row.Table, ColumnIndex)
            End Get
        End Property

        Public ReadOnly Property [Next] As Cell
            Get
                Dim l = St.CellsOf(Row)
                Dim i = l.IndexOf(Me)
                If i + 1 < l.Count Then Return l(i + 1)
                Dim nr = Row.Next
                If nr Is Nothing Then Return Nothing
                Return St.CellsOf(nr).FirstOrDefault()
            End Get
        End Property

        Public ReadOnly Property Previous As Cell
            Get
                Dim l = St.CellsOf(Row)
                Dim i = l.IndexOf(Me)
                Return If(i > 0, l(i - 1), Nothing)
            End Get
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                Return New Tables(Range, Function() St.AllTables().Where(Function(t) t.OuterCell Is Me).ToList())
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return OwnBorders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return OwnShading
            End Get
        End Property

        Public Property Width As Single
            Get
                Dim n = Math.Max(1, St.CellsOf(Row).Count)
                Return CSng(G("Width", 468.0F / n))
            End Get
            Set(value As Single)
                P("Width", value)
            End Set
        End Property

        Public Property PreferredWidth As Single
            Get
                Return CSng(G("PreferredWidth", 0))
            End Get
            Set(value As Single)
                P("PreferredWidth", value)
            End Set
        End Property

        Public Property Height As Single
            Get
                Return CSng(G("Height", Row.Height))
            End Get
            Set(value As Single)
                P("Height", value)
                Row.Height = value
            End Set
        End Property

        Public Property HeightRule As Integer
            Get
                Return Row.HeightRule
            End Get
            Set(value As Integer)
                Row.HeightRule = value
            End Set
        End Property

        Public Property VerticalAlignment As Integer
            Get
                Return CInt(G("VerticalAlignment", 0))
            End Get
            Set(value As Integer)
                P("VerticalAlignment", value)
            End Set
        End Property

        Public Property TopPadding As Single
            Get
                Return CSng(G("TopPadding", 0))
            End Get
            Set(value As Single)
                P("TopPadding", value)
            End Set
        End Property

        Public Property BottomPadding As Single
            Get
                Return CSng(G("BottomPadding", 0))
            End Get
            Set(value As Single)
                P("BottomPadding", value)
            End Set
        End Property

        Public Property LeftPadding As Single
            Get
                Return CSng(G("LeftPadding", 5.4F))
            End Get
            Set(value As Single)
                P("LeftPadding", value)
            End Set
        End Property

        Public Property RightPadding As Single
            Get
                Return CSng(G("RightPadding", 5.4F))
            End Get
            Set(value As Single)
                P("RightPadding", value)
            End Set
        End Property

        Public Property WordWrap As Boolean
            Get
                Return CBool(G("WordWrap", True))
            End Get
            Set(value As Boolean)
                P("WordWrap", value)
            End Set
        End Property

        Public Function SetWidth(ColumnWidth As Single, RulerStyle As WdRulerStyle) As Object
            ' RulerStyle is ignored, so only this cell's width changes, as with wdAdjustNone in
            ' Word. Word's other ruler styles also resize the neighbouring cells.
            Width = ColumnWidth
            Return Nothing
        End Function

        ' Removes the cell (the cells to its right move left); the last cell takes its row along.
        Public Function Delete(Optional ShiftCells As Object = Nothing) As Object
            ' ShiftCells is ignored. Word's wdDeleteCellsShiftUp, wdDeleteCellsEntireRow and
            ' wdDeleteCellsEntireColumn choices all act here as a shift left.
            If St.CellsOf(Row).Count = 1 Then Return Row.Delete()
            Return RemoveSpan()
        End Function
    End Class

    Public Class Column
        Private ReadOnly tbl As Table
        Private ReadOnly idx As Integer

        Friend Sub New(t As Table, i As Integer)
            tbl = t
            idx = i
        End Sub

        Friend Function CellList() As List(Of Cell)
            Dim res As New List(Of Cell)
            For Each r In tbl.St.RowsOf(tbl)
                Dim cs = tbl.St.CellsOf(r)
                If idx <= cs.Count Then res.Add(cs(idx - 1))
            Next
            Return res
        End Function

        Public ReadOnly Property Index As Integer
            Get
                Return idx
            End Get
        End Property

        Public ReadOnly Property Cells As Cells
            Get
                Return New Cells(Function() CellList())
            End Get
        End Property

        Public Property Width As Single
            Get
                Return Cells.FirstOr(Function(c) c.Width)
            End Get
            Set(value As Single)
                Cells.SetEach(Sub(c) c.Width = value)
            End Set
        End Property

        Public Property PreferredWidth As Single
            Get
                Return Cells.FirstOr(Function(c) c.PreferredWidth)
            End Get
            Set(value As Single)
                Cells.SetEach(Sub(c) c.PreferredWidth = value)
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return Cells.Borders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Cells.Shading
            End Get
        End Property

        Public Function SetWidth(ColumnWidth As Single, RulerStyle As WdRulerStyle) As Object
            ' RulerStyle is ignored, so only this column's cells are resized. Word can also adjust
            ' the columns beside it, depending on RulerStyle.
            Width = ColumnWidth
            Return Nothing
        End Function

        Public Function [Select]() As Object
            tbl.St.SelectOver(CellList())
            Return Nothing
        End Function

        Public Function Delete() As Object
            For Each c In CellList().AsEnumerable().Reverse()
                c.Delete()
            Next
            Return Nothing
        End Function
    End Class

    Public Class Tables
        Inherits WordCollection(Of Table)

        Private ReadOnly rng As Range
        Private ReadOnly src As Func(Of List(Of Table))

        Friend Sub New(r As Range, src As Func(Of List(Of Table)))
            rng = r
            Me.src = src
        End Sub

        Friend Overrides Function Items() As List(Of Table)
            Return src()
        End Function

        Public ReadOnly Property NestingLevel As Integer
            Get
                Return If(Count = 0, 0, Item(1).NestingLevel)
            End Get
        End Property

        ' Makes a table of empty cells where Range is (its text is replaced).
        Public Function Add(Range As Range, NumRows As Integer, NumColumns As Integer, Optional DefaultTableBehavior As Object = Nothing, Optional AutoFitBehavior As Object = Nothing) As Table
            ' DefaultTableBehavior is ignored in this stub. Word uses it to choose between its
            ' older and newer table defaults, such as whether the table resizes to its contents.
            Dim st = Range.St
            Dim a = Range.S
            If Range.E > Range.S Then
                st.Delete(Range.S, Range.E)
            End If
            Dim sty = st.Fm(Math.Min(a, st.Length - 1)).Style
            Dim t = Build(st, a, NumRows, NumColumns, sty, False)
            If Given(AutoFitBehavior) Then t.AutoFitBehavior(CType(CInt(AutoFitBehavior), WdAutoFitBehavior))
            Return t
        End Function

        Friend Shared Function Build(st As Story, p As Integer, nRows As Integer, nCols As Integer, style As String, unused As Boolean) As Table
            p = Math.Min(p, st.LastEditable())
            Dim para = st.ParaAt(p)
            If p > para(0) Then
                st.InsertText(p, vbCr)
                p += 1
            End If
            Dim t As New Table With {.Home = st, .OuterCell = st.CellContext(p)}
            Dim width = 468.0F / Math.Max(1, nCols)
            If t.OuterCell IsNot Nothing Then width = t.OuterCell.Width / Math.Max(1, nCols)
            Dim sb As New Global.System.Text.StringBuilder()
            Dim fm As New List(Of CharFmt)
            Dim baseFmt = st.TextFmt(p)
            baseFmt.Style = If(style, "Normal")
            baseFmt.Para = Nothing
            For r = 1 To nRows
                Dim rw As New Row(t)
                For c = 1 To nCols
                    Dim cl As New Cell(rw)
                    cl.Width = width
                    Dim f = baseFmt.Clone()
                    f.Cell = cl
                    sb.Append(CellMark)
                    fm.Add(f)
                Next
                Dim rf = baseFmt.Clone()
                rf.Cell = Nothing
                rf.RowEnd = rw
                sb.Append(CellMark)
                fm.Add(rf)
            Next
            st.InsertRaw(p, sb.ToString(), fm)
            Return t
        End Function
    End Class

    Public Class Rows
        Inherits WordCollection(Of Row)

        Private ReadOnly src As Func(Of List(Of Row))
        Private ReadOnly tbl As Table

        Friend Sub New(src As Func(Of List(Of Row)), Optional t As Table = Nothing)
            Me.src = src
            tbl = t
        End Sub

        Friend Overrides Function Items() As List(Of Row)
            Return src()
        End Function

        Private Sub SetAll(key As String, value As Object)
            SetEach(Sub(r) r.P(key, value))
        End Sub

        Private Function GetFirst(key As String, dflt As Object) As Object
            Return FirstOr(Function(r) r.G(key, dflt), dflt)
        End Function

        Public Function Add(Optional BeforeRow As Object = Nothing) As Row
            Dim l = Items()
            If Given(BeforeRow) Then Return DirectCast(BeforeRow, Row).InsertCopy(False)
            Return l(l.Count - 1).InsertCopy(True)
        End Function

        Public Function Delete() As Object
            For Each r In Items().AsEnumerable().Reverse()
                r.Delete()
            Next
            Return Nothing
        End Function

        Public Function [Select]() As Object
            Dim l = Items()
            If l.Count > 0 Then l(0).Table.St.SelectOver(l)
            Return Nothing
        End Function

        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional NestedTables As Object = Nothing) As Range
            Dim l = Items()
            If l.Count = 0 Then Return Nothing
            Return l(0).Table.ConvertRows(l, Separator)
        End Function

        Public Function SetHeight(RowHeight As Single, HeightRule As WdRowHeightRule) As Object
            SetAll("Height", RowHeight)
            SetAll("HeightRule", CInt(HeightRule))
            Return Nothing
        End Function

        Public Function SetLeftIndent(LeftIndent As Single, RulerStyle As WdRulerStyle) As Object
            ' RulerStyle is ignored, and only the indent value is stored on each row. Word can
            ' also adjust the cell widths, depending on RulerStyle.
            SetAll("LeftIndent", LeftIndent)
            Return Nothing
        End Function

        Public ReadOnly Property Borders As Borders
            Get
                Return Borders.Over(Items().SelectMany(Function(r) r.Table.St.CellsOf(r)).Select(Function(c) c.Borders))
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Shading.Over(Items().SelectMany(Function(r) r.Table.St.CellsOf(r)).Select(Function(c) c.Shading))
            End Get
        End Property

        Public Property AllowBreakAcrossPages As Integer
            Get
                Return CInt(GetFirst("AllowBreakAcrossPages", -1))
            End Get
            Set(value As Integer)
                SetAll("AllowBreakAcrossPages", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property HeadingFormat As Integer
            Get
                Return CInt(GetFirst("HeadingFormat", 0))
            End Get
            Set(value As Integer)
                SetAll("HeadingFormat", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property HeightRule As Integer
            Get
                Return CInt(GetFirst("HeightRule", 0))
            End Get
            Set(value As Integer)
                SetAll("HeightRule", value)
            End Set
        End Property

        Public Property Height As Single
            Get
                Return CSng(GetFirst("Height", 0))
            End Get
            Set(value As Single)
                SetAll("Height", value)
            End Set
        End Property

        Public Property Alignment As Integer
            Get
                Return CInt(GetFirst("Alignment", 0))
            End Get
            Set(value As Integer)
                SetAll("Alignment", value)
            End Set
        End Property

        Public Property LeftIndent As Single
            Get
                Return CSng(GetFirst("LeftIndent", 0))
            End Get
            Set(value As Single)
                SetAll("LeftIndent", value)
            End Set
        End Property

        Public Property WrapAroundText As Integer
            Get
                Return CInt(GetFirst("WrapAroundText", 0))
            End Get
            Set(value As Integer)
                SetAll("WrapAroundText", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property AllowOverlap As Integer
            Get
                Return CInt(GetFirst("AllowOverlap", -1))
            End Get
            Set(value As Integer)
                SetAll("AllowOverlap", value)
            End Set
        End Property

        Public Property DistanceTop As Single
            Get
                Return CSng(GetFirst("DistanceTop", 0))
            End Get
            Set(value As Single)
                SetAll("DistanceTop", value)
            End Set
        End Property

        Public Property DistanceBottom As Single
            Get
                Return CSng(GetFirst("DistanceBottom", 0))
            End Get
            Set(value As Single)
                SetAll("DistanceBottom", value)
            End Set
        End Property

        Public Property DistanceLeft As Single
            Get
                Return CSng(GetFirst("DistanceLeft", 0))
            End Get
            Set(value As Single)
                SetAll("DistanceLeft", value)
            End Set
        End Property

        Public Property DistanceRight As Single
            Get
                Return CSng(GetFirst("DistanceRight", 0))
            End Get
            Set(value As Single)
                SetAll("DistanceRight", value)
            End Set
        End Property

        Public Property HorizontalPosition As Single
            Get
                Return CSng(GetFirst("HorizontalPosition", 0))
            End Get
            Set(value As Single)
                SetAll("HorizontalPosition", value)
            End Set
        End Property

        Public Property VerticalPosition As Single
            Get
                Return CSng(GetFirst("VerticalPosition", 0))
            End Get
            Set(value As Single)
                SetAll("VerticalPosition", value)
            End Set
        End Property

        Public Property RelativeHorizontalPosition As Integer
            Get
                Return CInt(GetFirst("RelativeHorizontalPosition", 0))
            End Get
            Set(value As Integer)
                SetAll("RelativeHorizontalPosition", value)
            End Set
        End Property

        Public Property RelativeVerticalPosition As Integer
            Get
                Return CInt(GetFirst("RelativeVerticalPosition", 0))
            End Get
            Set(value As Integer)
                SetAll("RelativeVerticalPosition", value)
            End Set
        End Property
    End Class

    Public Class Cells
        Inherits WordCollection(Of Cell)

        Private ReadOnly src As Func(Of List(Of Cell))

        Friend Sub New(src As Func(Of List(Of Cell)))
            Me.src = src
        End Sub

        Friend Overrides Function Items() As List(Of Cell)
            Return src()
        End Function

        Public Property Width As Single
            Get
                Return FirstOr(Function(c) c.Width)
            End Get
            Set(value As Single)
                SetEach(Sub(c) c.Width = value)
            End Set
        End Property

        Public Property Height As Single
            Get
                Return FirstOr(Function(c) c.Height)
            End Get
            Set(value As Single)
                SetEach(Sub(c) c.Height = value)
            End Set
        End Property

        Public Property VerticalAlignment As Integer
            Get
                Return FirstOr(Function(c) c.VerticalAlignment)
            End Get
            Set(value As Integer)
                SetEach(Sub(c) c.VerticalAlignment = value)
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return Borders.Over(Items().Select(Function(c) c.Borders))
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Shading.Over(Items().Select(Function(c) c.Shading))
            End Get
        End Property

        Public Function SetWidth(ColumnWidth As Single, RulerStyle As WdRulerStyle) As Object
            ' RulerStyle is ignored, so each cell takes ColumnWidth and the other cells keep their
            ' widths, as with wdAdjustNone in Word.
            Width = ColumnWidth
            Return Nothing
        End Function

        Public Function Delete(Optional ShiftCells As Object = Nothing) As Object
            For Each c In Items().AsEnumerable().Reverse()
                c.Delete(ShiftCells)
            Next
            Return Nothing
        End Function
    End Class

    Public Class Columns
        Inherits WordCollection(Of Column)

        Private ReadOnly tbl As Table
        Private ReadOnly only As HashSet(Of Integer)

        Friend Sub New(t As Table, only As HashSet(Of Integer))
            tbl = t
            Me.only = only
        End Sub

        Friend Overrides Function Items() As List(Of Column)
            Dim n = tbl.St.RowsOf(tbl).Select(Function(r) tbl.St.CellsOf(r).Count).DefaultIfEmpty(0).Max()
            Dim res As New List(Of Column)
            For i = 1 To n
                If only Is Nothing OrElse only.Contains(i) Then res.Add(New Column(tbl, i))
            Next
            Return res
        End Function

        Public Property Width As Single
            Get
                Return FirstOr(Function(c) c.Width)
            End Get
            Set(value As Single)
                SetEach(Sub(c) c.Width = value)
            End Set
        End Property

        Public Property PreferredWidth As Single
            Get
                Return FirstOr(Function(c) c.PreferredWidth)
            End Get
            Set(value As Single)
                SetEach(Sub(c) c.PreferredWidth = value)
            End Set
        End Property

        Public Function SetWidth(ColumnWidth As Single, RulerStyle As WdRulerStyle) As Object
            Width = ColumnWidth
            Return Nothing
        End Function

        Public ReadOnly Property Borders As Borders
            Get
                Return Borders.Over(Items().SelectMany(Function(c) c.CellList()).Select(Function(c) c.Borders))
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Shading.Over(Items().SelectMany(Function(c) c.CellList()).Select(Function(c) c.Shading))
            End Get
        End Property
    End Class
End Namespace
