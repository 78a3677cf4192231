' Stand-in for Excel (Microsoft.Office.Interop.Excel): the Excel program, its workbooks of named
' sheets of cells, and the ranges the add-in reads, writes, sorts and deletes.
'
' Excel is one program on the machine: while it runs (until Quit), every New Application is a
' handle on that same program and sees the same open workbooks, as the code's GetActiveObject
' branch would on Windows. Cells keep the value and type they were given (text stays text, as in
' cells formatted as Text); an empty cell reads Nothing.
'
' A workbook file, whatever its extension (.xlsx, .xlsm), is this XML. Rows and cells that are
' left out are empty; r is the row number, c the column number (or its letters: c="E"); t marks a
' value that is not text: t="n" number, t="d" date (ISO), t="b" true/false. Characters XML can't
' hold are written _xHHHH_ (hex code), as in Excel's own format.
'   <workbook>
'     <sheet name="Classroom-Based">
'       <row r="1"><c c="1">Flag</c><c c="5">Name</c></row>
'       <row r="3"><c c="1">1</c><c c="5">Safety basics</c><c c="13" t="n">90</c><c c="16" t="d">2024-03-17</c></row>
'     </sheet>
'     <sheet name="Virtual Classroom"/>
'   </workbook>
Imports System.Globalization
Imports System.Linq
Imports System.Runtime.InteropServices
Imports System.Xml.Linq
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.Excel

    <Guid("00024500-0000-0000-C000-000000000046"), ProgId("Excel.Application")>
    Partial Public Class Application
        Private Shared running As Workbooks

        Public ReadOnly Property Workbooks As Workbooks
        Public Property Visible As Boolean
        Public Property DisplayAlerts As Boolean = True
        Public Property ScreenUpdating As Boolean = True
        Public Property WindowState As XlWindowState = XlWindowState.xlNormal

        Public Sub New()
            If running Is Nothing Then running = New Workbooks(Me)
            Workbooks = running
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property ActiveWorkbook As Workbook
            Get
                Return Workbooks.Active
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Object
            Get
                Return If(Workbooks.Active Is Nothing, Nothing, Workbooks.Active.ActiveSheet)
            End Get
        End Property

        Public ReadOnly Property Worksheets As Sheets
            Get
                Return Sheet().Parent.Worksheets
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                Return Worksheets
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return Sheet().Cells
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return Sheet().Rows
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return Sheet().Columns
            End Get
        End Property

        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Return Sheet().Range(Cell1, Cell2)
            End Get
        End Property

        ' Closes every workbook without saving and ends the program.
        Public Sub Quit()
            For Each wb In Workbooks.List.ToArray()
                wb.Close(False)
            Next
            If running Is Workbooks Then running = Nothing
        End Sub

        Private Function Sheet() As Worksheet
            If Workbooks.Active Is Nothing Then Throw New COMException("No workbook is open.")
            Return Workbooks.Active.ActiveSheet
        End Function
    End Class

    Public Class Workbooks
        Inherits OfficeList(Of Workbook)
        Friend Active As Workbook
        Public ReadOnly Property Application As Application

        Friend Sub New(app As Application)
            MyBase.New(New List(Of Workbook), Function(b) b.Name, "Invalid index.")
            Application = app
        End Sub

        ' A workbook that is already open is returned as it is, as Excel does.
        Public Function Open(Filename As String, Optional UpdateLinks As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Workbook
            Dim wb As Workbook = List.Find(Function(b) SamePath(b.FullName, Filename))
            If wb Is Nothing Then
                wb = New Workbook(Me, Filename)
                wb.Load()
                wb.ReadOnly = [ReadOnly] IsNot Nothing AndAlso CBool([ReadOnly])
                List.Add(wb)
            End If
            Active = wb
            Return wb
        End Function

        ' A new workbook "BookN" with one sheet "Sheet1", not yet saved anywhere.
        Public Function Add() As Workbook
            Dim n As Integer = 1
            While List.Exists(Function(b) b.Name = "Book" & n)
                n += 1
            End While
            Dim wb As New Workbook(Me, "Book" & n)
            wb.SheetList.Add(New Worksheet(wb, "Sheet1"))
            List.Add(wb)
            Active = wb
            Return wb
        End Function
    End Class

    Public Class Workbook
        Private ReadOnly books As Workbooks
        Friend ReadOnly SheetList As New List(Of Worksheet)
        Friend Active As Worksheet
        Public ReadOnly Property Worksheets As Sheets
        Public Property FullName As String
        Public Property Saved As Boolean = True
        Public Property [ReadOnly] As Boolean

        Friend Sub New(owner As Workbooks, fileName As String)
            books = owner
            FullName = fileName
            Worksheets = New Sheets(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return books.Application
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return FileNameOf(FullName)
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                Return FolderOf(FullName)
            End Get
        End Property

        Public ReadOnly Property Sheets As Sheets
            Get
                Return Worksheets
            End Get
        End Property

        Public ReadOnly Property ActiveSheet As Object
            Get
                If Active Is Nothing Then Active = SheetList(0)
                Return Active
            End Get
        End Property

        Public Sub Activate()
            books.Active = Me
        End Sub

        Public Sub Save()
            If Path = "" Then Throw New COMException("'" & Name & "' has not been saved yet: use SaveAs.")
            If [ReadOnly] Then Throw New COMException("'" & Name & "' is read-only.")
            Dim doc As New XElement("workbook", SheetList.Select(Function(s) s.ToXml()))
            Dim settings As New Xml.XmlWriterSettings With {.Indent = True, .NewLineHandling = Xml.NewLineHandling.Entitize}
            Using w = Xml.XmlWriter.Create(LocalPath(FullName), settings)
                doc.Save(w)
            End Using
            Saved = True
        End Sub

        Public Sub SaveAs(Filename As Object)
            FullName = CStr(Filename)
            [ReadOnly] = False
            Save()
        End Sub

        ' SaveChanges:=True saves first; otherwise unsaved changes are dropped (no prompt).
        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing)
            If SaveChanges IsNot Nothing AndAlso CBool(SaveChanges) Then
                If Filename IsNot Nothing Then SaveAs(Filename) Else Save()
            End If
            books.List.Remove(Me)
            If books.Active Is Me Then books.Active = books.List.LastOrDefault()
        End Sub

        Friend Sub Load()
            Dim root As XElement = XDocument.Load(LocalPath(FullName)).Root
            If root.Name <> "workbook" Then Throw New COMException("'" & Name & "' is not a workbook of this Excel (no <workbook> root).")
            For Each s In root.Elements("sheet")
                SheetList.Add(Worksheet.FromXml(Me, s))
            Next
            If SheetList.Count = 0 Then SheetList.Add(New Worksheet(Me, "Sheet1"))
        End Sub
    End Class

    Public Class Sheets
        Inherits OfficeList(Of Worksheet)

        Friend Sub New(owner As Workbook)
            MyBase.New(owner.SheetList, Function(s) s.Name, "Invalid index.")
        End Sub
    End Class

    Public Class Worksheet
        Friend Const MaxRow As Integer = 1048576, MaxCol As Integer = 16384
        Friend Data As New Dictionary(Of (Integer, Integer), Object)
        Public Property Name As String
        Public ReadOnly Property Parent As Workbook

        Friend Sub New(book As Workbook, sheetName As String)
            Parent = book
            Name = sheetName
        End Sub

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, RangeKind.Cells)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, RangeKind.Rows)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Me, 1, 1, MaxRow, MaxCol, RangeKind.Columns)
            End Get
        End Property

        ' From the first to the last row and column that hold a value ($A$1 on an empty sheet).
        Public ReadOnly Property UsedRange As Range
            Get
                If Data.Count = 0 Then Return New Range(Me, 1, 1, 1, 1, RangeKind.Cells)
                Return New Range(Me, Data.Keys.Min(Function(k) k.Item1), Data.Keys.Min(Function(k) k.Item2),
                                 Data.Keys.Max(Function(k) k.Item1), Data.Keys.Max(Function(k) k.Item2), RangeKind.Cells)
            End Get
        End Property

        ' Range("A1"), Range("A1:C3"), Range("2:10"), Range("A:C"), or Range(cell1, cell2).
        Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
            Get
                Dim a As Range = If(TypeOf Cell1 Is Range, DirectCast(Cell1, Range), Parse(CStr(Cell1)))
                If Cell2 Is Nothing Then Return a
                Dim b As Range = If(TypeOf Cell2 Is Range, DirectCast(Cell2, Range), Parse(CStr(Cell2)))
                Return New Range(Me, Math.Min(a.R1, b.R1), Math.Min(a.C1, b.C1), Math.Max(a.R2, b.R2), Math.Max(a.C2, b.C2), RangeKind.Cells)
            End Get
        End Property

        Public Sub Activate()
            Parent.Active = Me
            Parent.Activate()
        End Sub

        Public Sub [Select]()
            Activate()
        End Sub

        Friend Function GetValue(r As Integer, c As Integer) As Object
            Dim v As Object = Nothing
            Data.TryGetValue((r, c), v)
            Return v
        End Function

        Friend Sub SetValue(r As Integer, c As Integer, v As Object)
            If v Is Nothing OrElse (TypeOf v Is String AndAlso CStr(v) = "") Then
                Data.Remove((r, c))
            Else
                Select Case Type.GetTypeCode(v.GetType())
                    Case TypeCode.Byte, TypeCode.Int16, TypeCode.Int32, TypeCode.Int64, TypeCode.Single, TypeCode.Decimal : v = CDbl(v)
                    Case TypeCode.Char : v = CStr(v)
                End Select
                Data((r, c)) = v
            End If
            Parent.Saved = False
        End Sub

        ' Moves every cell through f (Nothing drops the cell): the shifting behind Delete and Insert.
        Friend Sub Remap(f As Func(Of (Integer, Integer), (Integer, Integer)?))
            Dim moved As New Dictionary(Of (Integer, Integer), Object)
            For Each kv In Data
                Dim k = f(kv.Key)
                If k.HasValue Then moved(k.Value) = kv.Value
            Next
            Data = moved
            Parent.Saved = False
        End Sub

        Private Function Parse(address As String) As Range
            Dim parts = address.Replace("$", "").ToUpperInvariant().Split(":"c)
            Dim r1 = 0, c1 = 0, r2 = 0, c2 = 0
            ParsePart(parts(0), r1, c1)
            ParsePart(parts(parts.Length - 1), r2, c2)
            If c1 = 0 Then c1 = 1 : c2 = MaxCol
            If r1 = 0 Then r1 = 1 : r2 = MaxRow
            Return New Range(Me, r1, c1, r2, c2, RangeKind.Cells)
        End Function

        ' "B7" gives row 7, column 2; "B" only the column; "7" only the row (the other stays 0).
        Friend Shared Sub ParsePart(s As String, ByRef r As Integer, ByRef c As Integer)
            Dim i As Integer = 0
            c = 0
            While i < s.Length AndAlso Char.IsLetter(s(i))
                c = c * 26 + AscW(s(i)) - AscW("A"c) + 1
                i += 1
            End While
            r = If(i < s.Length, Integer.Parse(s.Substring(i), CultureInfo.InvariantCulture), 0)
        End Sub

        Friend Function ToXml() As XElement
            Return New XElement("sheet", New XAttribute("name", Name),
                Data.GroupBy(Function(kv) kv.Key.Item1).OrderBy(Function(g) g.Key).Select(Function(g) New XElement("row", New XAttribute("r", g.Key),
                    g.OrderBy(Function(kv) kv.Key.Item2).Select(Function(kv) CellXml(kv.Key.Item2, kv.Value)))))
        End Function

        Private Shared Function CellXml(col As Integer, v As Object) As XElement
            Dim e As New XElement("c", New XAttribute("c", col))
            If TypeOf v Is Double Then
                e.Add(New XAttribute("t", "n"), CDbl(v).ToString("R", CultureInfo.InvariantCulture))
            ElseIf TypeOf v Is Date Then
                e.Add(New XAttribute("t", "d"), CDate(v).ToString("s", CultureInfo.InvariantCulture))
            ElseIf TypeOf v Is Boolean Then
                e.Add(New XAttribute("t", "b"), If(CBool(v), "true", "false"))
            Else
                e.Add(Escape(v.ToString()))
            End If
            Return e
        End Function

        ' Text keeps the characters XML can't hold (a page break's Chr(12) and other control
        ' characters) as _xHHHH_, as Excel's own file format does; a literal "_x" that would read
        ' as such a code gets its underscore escaped as _x005F_.
        Private Shared ReadOnly CodeLike As New Text.RegularExpressions.Regex("_(?=x[0-9A-Fa-f]{4}_)")
        Private Shared ReadOnly Code As New Text.RegularExpressions.Regex("_x([0-9A-Fa-f]{4})_")

        Private Shared Function Escape(text As String) As String
            Dim sb As New Text.StringBuilder()
            For Each ch In CodeLike.Replace(text, "_x005F_")
                If ch < ChrW(32) AndAlso ch <> vbTab AndAlso ch <> vbLf AndAlso ch <> vbCr OrElse ch = ChrW(&HFFFE) OrElse ch = ChrW(&HFFFF) Then
                    sb.Append("_x").Append(AscW(ch).ToString("X4")).Append("_"c)
                Else
                    sb.Append(ch)
                End If
            Next
            Return sb.ToString()
        End Function

        Private Shared Function Unescape(text As String) As String
            Return Code.Replace(text, Function(m) ChrW(Convert.ToInt32(m.Groups(1).Value, 16)).ToString())
        End Function

        Friend Shared Function FromXml(book As Workbook, s As XElement) As Worksheet
            Dim ws As New Worksheet(book, CStr(s.Attribute("name")))
            For Each row In s.Elements("row")
                Dim r As Integer = CInt(row.Attribute("r"))
                For Each c In row.Elements("c")
                    Dim col As Integer = 0, unused As Integer = 0
                    If Not Integer.TryParse(CStr(c.Attribute("c")), col) Then ParsePart(CStr(c.Attribute("c")).ToUpperInvariant(), unused, col)
                    Dim text As String = c.Value
                    Select Case CStr(c.Attribute("t"))
                        Case "n" : ws.Data((r, col)) = Double.Parse(text, CultureInfo.InvariantCulture)
                        Case "d" : ws.Data((r, col)) = Date.Parse(text, CultureInfo.InvariantCulture)
                        Case "b" : ws.Data((r, col)) = Boolean.Parse(text)
                        Case Else : If text <> "" Then ws.Data((r, col)) = Unescape(text)
                    End Select
                Next
            Next
            Return ws
        End Function
    End Class

    Friend Enum RangeKind
        Cells
        Rows
        Columns
    End Enum

    Public Enum XlInsertShiftDirection
        xlShiftDown = -4121
        xlShiftToRight = -4161
    End Enum

    ' A rectangle of cells on one sheet, from row R1, column C1 to row R2, column C2. Whether
    ' Item counts cells, rows or columns depends on how the range was reached (Cells, Rows, Columns).
    Partial Public Class Range
        Public ReadOnly Property Worksheet As Worksheet
        Friend ReadOnly R1, C1, R2, C2 As Integer
        Private ReadOnly kind As RangeKind

        Friend Sub New(ws As Worksheet, r1 As Integer, c1 As Integer, r2 As Integer, c2 As Integer, k As RangeKind)
            Worksheet = ws
            Me.R1 = r1 : Me.C1 = c1 : Me.R2 = r2 : Me.C2 = c2
            kind = k
        End Sub

        ' Cells(r, c) or Cells(n); Rows(n) or Rows("2:10"); Columns(n), Columns("A") or Columns("A:C"),
        ' each counted from the range's own first row and column.
        Default Public ReadOnly Property Item(RowIndex As Object, Optional ColumnIndex As Object = Nothing) As Range
            Get
                Dim a = 0, b = 0, unused = 0
                Select Case kind
                    Case RangeKind.Rows
                        Dim parts = CStr(RowIndex).Split(":"c)
                        a = CInt(parts(0)) : b = CInt(parts(parts.Length - 1))
                        Return New Range(Worksheet, R1 + a - 1, C1, R1 + b - 1, C2, RangeKind.Rows)
                    Case RangeKind.Columns
                        Dim parts = CStr(RowIndex).ToUpperInvariant().Split(":"c)
                        If Not Integer.TryParse(parts(0), a) Then Worksheet.ParsePart(parts(0), unused, a)
                        If Not Integer.TryParse(parts(parts.Length - 1), b) Then Worksheet.ParsePart(parts(parts.Length - 1), unused, b)
                        Return New Range(Worksheet, R1, C1 + a - 1, R2, C1 + b - 1, RangeKind.Columns)
                    Case Else
                        If ColumnIndex Is Nothing Then
                            Dim width As Integer = C2 - C1 + 1
                            a = (CInt(RowIndex) - 1) \ width + 1 : b = (CInt(RowIndex) - 1) Mod width + 1
                        Else
                            a = CInt(RowIndex) : b = CInt(ColumnIndex)
                        End If
                        Return New Range(Worksheet, R1 + a - 1, C1 + b - 1, R1 + a - 1, C1 + b - 1, RangeKind.Cells)
                End Select
            End Get
        End Property

        ' One cell: its value (Nothing when empty). More cells: a 1-based two-dimensional array.
        ' Setting a single value fills every cell of the range.
        Public Property Value As Object
            Get
                Return Read(False)
            End Get
            Set(v As Object)
                Write(v)
            End Set
        End Property

        ' As Value, but dates read as their serial numbers.
        Public Property Value2 As Object
            Get
                Return Read(True)
            End Get
            Set(v As Object)
                Write(v)
            End Set
        End Property

        Private Function Read(serialDates As Boolean) As Object
            Dim conv = Function(v As Object) If(serialDates AndAlso TypeOf v Is Date, CDate(v).ToOADate(), v)
            If R1 = R2 AndAlso C1 = C2 Then Return conv(Worksheet.GetValue(R1, C1))
            Dim arr(,) As Object = CType(Array.CreateInstance(GetType(Object), {R2 - R1 + 1, C2 - C1 + 1}, {1, 1}), Object(,))
            For r = R1 To R2
                For c = C1 To C2
                    arr(r - R1 + 1, c - C1 + 1) = conv(Worksheet.GetValue(r, c))
                Next
            Next
            Return arr
        End Function

        Private Sub Write(v As Object)
            For r = R1 To R2
                For c = C1 To C2
                    Worksheet.SetValue(r, c, v)
                Next
            Next
        End Sub

        Public ReadOnly Property Row As Integer
            Get
                Return R1
            End Get
        End Property

        Public ReadOnly Property Column As Integer
            Get
                Return C1
            End Get
        End Property

        ' Cells, rows or columns, by how the range was reached.
        Public ReadOnly Property Count As Integer
            Get
                Select Case kind
                    Case RangeKind.Rows : Return R2 - R1 + 1
                    Case RangeKind.Columns : Return C2 - C1 + 1
                    Case Else : Return CInt(CLng(R2 - R1 + 1) * (C2 - C1 + 1))
                End Select
            End Get
        End Property

        Public ReadOnly Property Cells As Range
            Get
                Return New Range(Worksheet, R1, C1, R2, C2, RangeKind.Cells)
            End Get
        End Property

        Public ReadOnly Property Rows As Range
            Get
                Return New Range(Worksheet, R1, C1, R2, C2, RangeKind.Rows)
            End Get
        End Property

        Public ReadOnly Property Columns As Range
            Get
                Return New Range(Worksheet, R1, C1, R2, C2, RangeKind.Columns)
            End Get
        End Property

        ' Sorts the rows of the range by up to three key columns (a cell of the column or its
        ' address); Header:=xlYes keeps the first row in place. As in Excel: numbers and dates
        ' before text, text without regard to case, empty cells last in either order, ties keep
        ' their order.
        Public Sub Sort(Optional Key1 As Object = Nothing, Optional Order1 As XlSortOrder = XlSortOrder.xlAscending,
                        Optional Key2 As Object = Nothing, Optional Order2 As XlSortOrder = XlSortOrder.xlAscending,
                        Optional Key3 As Object = Nothing, Optional Order3 As XlSortOrder = XlSortOrder.xlAscending,
                        Optional Header As XlYesNoGuess = XlYesNoGuess.xlNo)
            Dim top As Integer = R1 + If(Header = XlYesNoGuess.xlYes, 1, 0)
            Dim last As Integer = Math.Min(R2, If(Worksheet.Data.Count = 0, 0, Worksheet.Data.Keys.Max(Function(k) k.Item1)))
            Dim lastCol As Integer = Math.Min(C2, If(Worksheet.Data.Count = 0, 0, Worksheet.Data.Keys.Max(Function(k) k.Item2)))
            If last <= top OrElse lastCol < C1 Then Return
            Dim rows = Enumerable.Range(top, last - top + 1).Select(Function(r) Enumerable.Range(C1, lastCol - C1 + 1).Select(Function(c) Worksheet.GetValue(r, c)).ToArray()).ToList()
            Dim sorted As IOrderedEnumerable(Of Object()) = Nothing
            For Each key In {(Key1, Order1), (Key2, Order2), (Key3, Order3)}
                If key.Item1 Is Nothing Then Continue For
                Dim col As Integer = KeyColumn(key.Item1) - C1
                Dim cmp As New CellOrder(key.Item2 = XlSortOrder.xlDescending)
                sorted = If(sorted Is Nothing, rows.OrderBy(Function(v) If(col >= 0 AndAlso col < v.Length, v(col), Nothing), cmp), sorted.ThenBy(Function(v) If(col >= 0 AndAlso col < v.Length, v(col), Nothing), cmp))
            Next
            If sorted Is Nothing Then Return
            Dim i As Integer = top
            For Each values In sorted.ToList()
                For c = 0 To values.Length - 1
                    Worksheet.SetValue(i, C1 + c, values(c))
                Next
                i += 1
            Next
        End Sub

        Private Function KeyColumn(key As Object) As Integer
            If TypeOf key Is Range Then Return DirectCast(key, Range).C1
            Dim r = 0, c = 0
            Worksheet.ParsePart(CStr(key).Replace("$", "").ToUpperInvariant(), r, c)
            Return c
        End Function

        Private Class CellOrder
            Implements IComparer(Of Object)
            Private ReadOnly sign As Integer

            Public Sub New(descending As Boolean)
                sign = If(descending, -1, 1)
            End Sub

            Public Function Compare(a As Object, b As Object) As Integer Implements IComparer(Of Object).Compare
                If a Is Nothing OrElse b Is Nothing Then Return If(a Is Nothing, 1, 0) - If(b Is Nothing, 1, 0)
                Dim ra As Integer = Rank(a), rb As Integer = Rank(b)
                If ra <> rb Then Return sign * (ra - rb)
                Select Case ra
                    Case 0 : Return sign * Number(a).CompareTo(Number(b))
                    Case 1 : Return sign * String.Compare(CStr(a), CStr(b), StringComparison.CurrentCultureIgnoreCase)
                    Case Else : Return sign * CBool(a).CompareTo(CBool(b))
                End Select
            End Function

            Private Shared Function Rank(v As Object) As Integer
                If TypeOf v Is Double OrElse TypeOf v Is Date Then Return 0
                Return If(TypeOf v Is Boolean, 2, 1)
            End Function

            Private Shared Function Number(v As Object) As Double
                Return If(TypeOf v Is Date, CDate(v).ToOADate(), CDbl(v))
            End Function
        End Class

        ' Whole rows close up from below, whole columns from the right; other cells move up, or
        ' left with Shift:=xlShiftToLeft.
        Public Sub Delete(Optional Shift As Object = Nothing)
            If ShiftsRows(Shift, XlDeleteShiftDirection.xlShiftToLeft) Then
                Dim n As Integer = R2 - R1 + 1
                Worksheet.Remap(Function(k) If(k.Item2 < C1 OrElse k.Item2 > C2 OrElse k.Item1 < R1, k, If(k.Item1 > R2, (k.Item1 - n, k.Item2), New (Integer, Integer)?)))
            Else
                Dim n As Integer = C2 - C1 + 1
                Worksheet.Remap(Function(k) If(k.Item1 < R1 OrElse k.Item1 > R2 OrElse k.Item2 < C1, k, If(k.Item2 > C2, (k.Item1, k.Item2 - n), New (Integer, Integer)?)))
            End If
        End Sub

        ' Whole rows push the rows below down, whole columns push right; other cells move down, or
        ' right with Shift:=xlShiftToRight.
        Public Sub Insert(Optional Shift As Object = Nothing)
            If ShiftsRows(Shift, XlInsertShiftDirection.xlShiftToRight) Then
                Dim n As Integer = R2 - R1 + 1
                Worksheet.Remap(Function(k) If(k.Item2 >= C1 AndAlso k.Item2 <= C2 AndAlso k.Item1 >= R1, (k.Item1 + n, k.Item2), k))
            Else
                Dim n As Integer = C2 - C1 + 1
                Worksheet.Remap(Function(k) If(k.Item1 >= R1 AndAlso k.Item1 <= R2 AndAlso k.Item2 >= C1, (k.Item1, k.Item2 + n), k))
            End If
        End Sub

        ' True when cells move along columns (up or down), False when along rows (left or right).
        Private Function ShiftsRows(shift As Object, sideways As Integer) As Boolean
            If C1 = 1 AndAlso C2 = Worksheet.MaxCol Then Return True
            If R1 = 1 AndAlso R2 = Worksheet.MaxRow Then Return False
            Return shift Is Nothing OrElse CInt(shift) <> sideways
        End Function

        Public Sub [Select]()
            Worksheet.Activate()
        End Sub

        Public Sub Activate()
            Worksheet.Activate()
        End Sub
    End Class
End Namespace
