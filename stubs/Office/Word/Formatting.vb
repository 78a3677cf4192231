' Stands in for Word's formatting objects (Font, ParagraphFormat, Borders, Border, Shading,
' PageSetup, TextColumns, ListFormat, and the line/fill formats of pictures). Font and paragraph
' formatting are read from the characters and their styles; the rest keeps what the code sets so
' that it reads back, and is saved with the document.
Namespace Microsoft.Office.Interop.Word

    ' Plain properties kept by name; a proxy forwards to several targets (a range's cells, a
    ' document's sections) and reads from the first.
    Public MustInherit Class PlainProps
        Friend Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend Targets As List(Of PlainProps)

        Friend Function G(key As String, dflt As Object) As Object
            If Targets IsNot Nothing Then
                If Targets.Count = 0 Then Return dflt
                Return Targets(0).G(key, dflt)
            End If
            Dim v As Object = Nothing
            If Props.TryGetValue(key, v) Then Return v
            Return dflt
        End Function

        Friend Sub P(key As String, value As Object)
            If Targets IsNot Nothing Then
                For Each t In Targets
                    t.P(key, value)
                Next
                Return
            End If
            Props(key) = value
        End Sub

        ' Named parts saved with the object (a table's Borders, a page setup's TextColumns).
        Friend Overridable Function Child(name As String) As PlainProps
            Return Nothing
        End Function

        Friend Overridable Function ChildNames() As IEnumerable(Of String)
            Return New String() {}
        End Function

        Friend Function ChildProxy(Of T As {PlainProps, New})(name As String) As T
            Dim res As New T()
            res.Targets = Targets.Select(Function(x) x.Child(name)).Where(Function(x) x IsNot Nothing).ToList()
            Return res
        End Function

        Friend Sub CopyFrom(other As PlainProps)
            For Each kv In other.Props
                Props(kv.Key) = kv.Value
            Next
            For Each n In other.ChildNames()
                Dim mine = Child(n), theirs = other.Child(n)
                If mine IsNot Nothing AndAlso theirs IsNot Nothing Then mine.CopyFrom(theirs)
            Next
        End Sub

        ' Every kept value as "Name" or "Child.Name" pairs, for the file.
        Friend Sub Collect(prefix As String, into As List(Of KeyValuePair(Of String, String)))
            For Each kv In Props
                If kv.Value Is Nothing Then Continue For
                into.Add(New KeyValuePair(Of String, String)(prefix & kv.Key, Global.System.Convert.ToString(kv.Value, Globalization.CultureInfo.InvariantCulture)))
            Next
            For Each n In ChildNames()
                Dim c = Child(n)
                If c IsNot Nothing Then c.Collect(prefix & n & ".", into)
            Next
        End Sub

        Friend Sub Assign(path As String, value As String)
            Dim dot = path.IndexOf("."c)
            If dot > 0 Then
                Dim c = Child(path.Substring(0, dot))
                If c IsNot Nothing Then c.Assign(path.Substring(dot + 1), value)
                Return
            End If
            Dim d As Double
            If Double.TryParse(value, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then
                Props(path) = If(d = Math.Floor(d) AndAlso Math.Abs(d) < Integer.MaxValue, CObj(CInt(d)), CObj(CSng(d)))
            ElseIf value.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse value.Equals("false", StringComparison.OrdinalIgnoreCase) Then
                Props(path) = Boolean.Parse(value)
            Else
                Props(path) = value
            End If
        End Sub
    End Class

    Public Class Border
        Inherits PlainProps

        Public Property LineStyle As Integer
            Get
                Return CInt(G("LineStyle", 0))
            End Get
            Set(value As Integer)
                P("LineStyle", value)
            End Set
        End Property

        Public Property LineWidth As Integer
            Get
                Return CInt(G("LineWidth", 4))
            End Get
            Set(value As Integer)
                P("LineWidth", value)
            End Set
        End Property

        Public Property Color As Integer
            Get
                Return CInt(G("Color", WdColor.wdColorAutomatic))
            End Get
            Set(value As Integer)
                P("Color", value)
            End Set
        End Property

        Public Property ColorIndex As Integer
            Get
                Return CInt(G("ColorIndex", 0))
            End Get
            Set(value As Integer)
                P("ColorIndex", value)
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return LineStyle <> 0
            End Get
            Set(value As Boolean)
                If Not value Then
                    LineStyle = 0
                ElseIf LineStyle = 0 Then
                    LineStyle = 1
                End If
            End Set
        End Property

        Public Property ArtStyle As Integer
            Get
                Return CInt(G("ArtStyle", 0))
            End Get
            Set(value As Integer)
                P("ArtStyle", value)
            End Set
        End Property

        Public Property ArtWidth As Integer
            Get
                Return CInt(G("ArtWidth", 0))
            End Get
            Set(value As Integer)
                P("ArtWidth", value)
            End Set
        End Property
    End Class

    Public Class Borders
        Inherits PlainProps
        Implements IEnumerable

        Private ReadOnly items As New Dictionary(Of Integer, Border)

        Friend Shared Function Over(list As IEnumerable(Of Borders)) As Borders
            Return New Borders With {.Targets = list.Cast(Of PlainProps)().ToList()}
        End Function

        Default Public ReadOnly Property Item(Index As WdBorderType) As Border
            Get
                Return DirectCast(Child(CInt(Index).ToString()), Border)
            End Get
        End Property

        Friend Overrides Function Child(name As String) As PlainProps
            If Targets IsNot Nothing Then Return New Border With {.Targets = Targets.Select(Function(t) t.Child(name)).ToList()}
            Dim k As Integer
            If Not Integer.TryParse(name, k) Then Return Nothing
            If Not items.ContainsKey(k) Then items(k) = New Border()
            Return items(k)
        End Function

        Friend Overrides Function ChildNames() As IEnumerable(Of String)
            Return items.Keys.Select(Function(k) k.ToString()).ToList()
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return 4
            End Get
        End Property

        Private Shared ReadOnly Outside As Integer() = {-1, -2, -3, -4}, Inside As Integer() = {-5, -6}

        ' Sets one value on each of the borders named (by WdBorderType).
        Private Sub SetEach(kinds As Integer(), key As String, value As Object)
            For Each k In kinds
                Child(k.ToString()).P(key, value)
            Next
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Outside.Select(Function(k) Item(CType(k, WdBorderType))).ToArray().GetEnumerator()
        End Function

        ' Setting Enable draws (or removes) the four outside borders.
        Public Property Enable As Integer
            Get
                Return If(Item(WdBorderType.wdBorderTop).Visible OrElse Item(WdBorderType.wdBorderLeft).Visible, -1, 0)
            End Get
            Set(value As Integer)
                SetEach(Outside, "LineStyle", If(value <> 0, If(value = -1 OrElse value = 1, 1, value), 0))
            End Set
        End Property

        Public Property OutsideLineStyle As Integer
            Get
                Return Item(WdBorderType.wdBorderTop).LineStyle
            End Get
            Set(value As Integer)
                SetEach(Outside, "LineStyle", value)
            End Set
        End Property

        Public Property OutsideLineWidth As Integer
            Get
                Return Item(WdBorderType.wdBorderTop).LineWidth
            End Get
            Set(value As Integer)
                SetEach(Outside, "LineWidth", value)
            End Set
        End Property

        Public Property OutsideColor As Integer
            Get
                Return Item(WdBorderType.wdBorderTop).Color
            End Get
            Set(value As Integer)
                SetEach(Outside, "Color", value)
            End Set
        End Property

        Public Property OutsideColorIndex As Integer
            Get
                Return Item(WdBorderType.wdBorderTop).ColorIndex
            End Get
            Set(value As Integer)
                SetEach(Outside, "ColorIndex", value)
            End Set
        End Property

        Public Property InsideLineStyle As Integer
            Get
                Return Item(WdBorderType.wdBorderHorizontal).LineStyle
            End Get
            Set(value As Integer)
                SetEach(Inside, "LineStyle", value)
            End Set
        End Property

        Public Property InsideLineWidth As Integer
            Get
                Return Item(WdBorderType.wdBorderHorizontal).LineWidth
            End Get
            Set(value As Integer)
                SetEach(Inside, "LineWidth", value)
            End Set
        End Property

        Public Property InsideColor As Integer
            Get
                Return Item(WdBorderType.wdBorderHorizontal).Color
            End Get
            Set(value As Integer)
                SetEach(Inside, "Color", value)
            End Set
        End Property

        Public Property DistanceFrom As Integer
            Get
                Return CInt(G("DistanceFrom", 0))
            End Get
            Set(value As Integer)
                P("DistanceFrom", value)
            End Set
        End Property

        Public Property DistanceFromTop As Integer
            Get
                Return CInt(G("DistanceFromTop", 0))
            End Get
            Set(value As Integer)
                P("DistanceFromTop", value)
            End Set
        End Property

        Public Property DistanceFromBottom As Integer
            Get
                Return CInt(G("DistanceFromBottom", 0))
            End Get
            Set(value As Integer)
                P("DistanceFromBottom", value)
            End Set
        End Property

        Public Property DistanceFromLeft As Integer
            Get
                Return CInt(G("DistanceFromLeft", 0))
            End Get
            Set(value As Integer)
                P("DistanceFromLeft", value)
            End Set
        End Property

        Public Property DistanceFromRight As Integer
            Get
                Return CInt(G("DistanceFromRight", 0))
            End Get
            Set(value As Integer)
                P("DistanceFromRight", value)
            End Set
        End Property

        Public Property SurroundHeader As Boolean
            Get
                Return CBool(G("SurroundHeader", True))
            End Get
            Set(value As Boolean)
                P("SurroundHeader", value)
            End Set
        End Property

        Public Property SurroundFooter As Boolean
            Get
                Return CBool(G("SurroundFooter", True))
            End Get
            Set(value As Boolean)
                P("SurroundFooter", value)
            End Set
        End Property

        Public Property JoinBorders As Boolean
            Get
                Return CBool(G("JoinBorders", False))
            End Get
            Set(value As Boolean)
                P("JoinBorders", value)
            End Set
        End Property

        Public Property AlwaysInFront As Boolean
            Get
                Return CBool(G("AlwaysInFront", True))
            End Get
            Set(value As Boolean)
                P("AlwaysInFront", value)
            End Set
        End Property

        Public Property Shadow As Boolean
            Get
                Return CBool(G("Shadow", False))
            End Get
            Set(value As Boolean)
                P("Shadow", value)
            End Set
        End Property

        Public Property EnableFirstPageInSection As Boolean
            Get
                Return CBool(G("EnableFirstPageInSection", True))
            End Get
            Set(value As Boolean)
                P("EnableFirstPageInSection", value)
            End Set
        End Property

        Public Property EnableOtherPagesInSection As Boolean
            Get
                Return CBool(G("EnableOtherPagesInSection", True))
            End Get
            Set(value As Boolean)
                P("EnableOtherPagesInSection", value)
            End Set
        End Property
    End Class

    Public Class Shading
        Inherits PlainProps

        Friend Shared Function Over(list As IEnumerable(Of Shading)) As Shading
            Return New Shading With {.Targets = list.Cast(Of PlainProps)().ToList()}
        End Function

        Public Property BackgroundPatternColor As Integer
            Get
                Return CInt(G("BackgroundPatternColor", WdColor.wdColorAutomatic))
            End Get
            Set(value As Integer)
                P("BackgroundPatternColor", value)
            End Set
        End Property

        Public Property BackgroundPatternColorIndex As Integer
            Get
                Return CInt(G("BackgroundPatternColorIndex", 0))
            End Get
            Set(value As Integer)
                P("BackgroundPatternColorIndex", value)
            End Set
        End Property

        Public Property ForegroundPatternColor As Integer
            Get
                Return CInt(G("ForegroundPatternColor", WdColor.wdColorAutomatic))
            End Get
            Set(value As Integer)
                P("ForegroundPatternColor", value)
            End Set
        End Property

        Public Property ForegroundPatternColorIndex As Integer
            Get
                Return CInt(G("ForegroundPatternColorIndex", 0))
            End Get
            Set(value As Integer)
                P("ForegroundPatternColorIndex", value)
            End Set
        End Property

        Public Property Texture As Integer
            Get
                Return CInt(G("Texture", 0))
            End Get
            Set(value As Integer)
                P("Texture", value)
            End Set
        End Property
    End Class

    Public Class TextColumns
        Inherits PlainProps

        Public Function SetCount(NumColumns As Integer) As Object
            P("Count", NumColumns)
            Return Nothing
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return CInt(G("Count", 1))
            End Get
        End Property

        Public Property EvenlySpaced As Integer
            Get
                Return CInt(G("EvenlySpaced", -1))
            End Get
            Set(value As Integer)
                P("EvenlySpaced", value)
            End Set
        End Property

        Public Property LineBetween As Integer
            Get
                Return CInt(G("LineBetween", 0))
            End Get
            Set(value As Integer)
                P("LineBetween", value)
            End Set
        End Property

        Public Property Width As Single
            Get
                Return CSng(G("Width", 468))
            End Get
            Set(value As Single)
                P("Width", value)
            End Set
        End Property

        Public Property Spacing As Single
            Get
                Return CSng(G("Spacing", 36))
            End Get
            Set(value As Single)
                P("Spacing", value)
            End Set
        End Property
    End Class

    Public Class PageSetup
        Inherits PlainProps

        Private ReadOnly cols As New TextColumns()

        Friend Overrides Function Child(name As String) As PlainProps
            If name.Equals("TextColumns", StringComparison.OrdinalIgnoreCase) Then Return If(Targets Is Nothing, cols, ChildProxy(Of TextColumns)("TextColumns"))
            Return Nothing
        End Function

        Friend Overrides Function ChildNames() As IEnumerable(Of String)
            Return {"TextColumns"}
        End Function

        Public ReadOnly Property TextColumns As TextColumns
            Get
                Return DirectCast(Child("TextColumns"), TextColumns)
            End Get
        End Property

        Private Function N(key As String, dflt As Single) As Single
            Return CSng(G(key, dflt))
        End Function

        Public Property Orientation As Integer
            Get
                Return CInt(G("Orientation", 0))
            End Get
            Set(value As Integer)
                If value <> Orientation Then
                    Dim w = PageWidth
                    P("PageWidth", PageHeight)
                    P("PageHeight", w)
                End If
                P("Orientation", value)
            End Set
        End Property

        Public Property TopMargin As Single
            Get
                Return N("TopMargin", 72)
            End Get
            Set(value As Single)
                P("TopMargin", value)
            End Set
        End Property

        Public Property BottomMargin As Single
            Get
                Return N("BottomMargin", 72)
            End Get
            Set(value As Single)
                P("BottomMargin", value)
            End Set
        End Property

        Public Property LeftMargin As Single
            Get
                Return N("LeftMargin", 72)
            End Get
            Set(value As Single)
                P("LeftMargin", value)
            End Set
        End Property

        Public Property RightMargin As Single
            Get
                Return N("RightMargin", 72)
            End Get
            Set(value As Single)
                P("RightMargin", value)
            End Set
        End Property

        Public Property Gutter As Single
            Get
                Return N("Gutter", 0)
            End Get
            Set(value As Single)
                P("Gutter", value)
            End Set
        End Property

        Public Property GutterPos As Integer
            Get
                Return CInt(G("GutterPos", 0))
            End Get
            Set(value As Integer)
                P("GutterPos", value)
            End Set
        End Property

        Public Property PageWidth As Single
            Get
                Return N("PageWidth", 612)
            End Get
            Set(value As Single)
                P("PageWidth", value)
            End Set
        End Property

        Public Property PageHeight As Single
            Get
                Return N("PageHeight", 792)
            End Get
            Set(value As Single)
                P("PageHeight", value)
            End Set
        End Property

        Public Property HeaderDistance As Single
            Get
                Return N("HeaderDistance", 36)
            End Get
            Set(value As Single)
                P("HeaderDistance", value)
            End Set
        End Property

        Public Property FooterDistance As Single
            Get
                Return N("FooterDistance", 36)
            End Get
            Set(value As Single)
                P("FooterDistance", value)
            End Set
        End Property

        Public Property SectionStart As Integer
            Get
                Return CInt(G("SectionStart", 2))
            End Get
            Set(value As Integer)
                P("SectionStart", value)
            End Set
        End Property

        Public Property DifferentFirstPageHeaderFooter As Integer
            Get
                Return CInt(G("DifferentFirstPageHeaderFooter", 0))
            End Get
            Set(value As Integer)
                P("DifferentFirstPageHeaderFooter", value)
            End Set
        End Property

        Public Property OddAndEvenPagesHeaderFooter As Integer
            Get
                Return CInt(G("OddAndEvenPagesHeaderFooter", 0))
            End Get
            Set(value As Integer)
                P("OddAndEvenPagesHeaderFooter", value)
            End Set
        End Property

        Public Property MirrorMargins As Integer
            Get
                Return CInt(G("MirrorMargins", 0))
            End Get
            Set(value As Integer)
                P("MirrorMargins", value)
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

        Public Property PaperSize As Integer
            Get
                Return CInt(G("PaperSize", 2))
            End Get
            Set(value As Integer)
                P("PaperSize", value)
            End Set
        End Property

        Public Property TwoPagesOnOne As Boolean
            Get
                Return CBool(G("TwoPagesOnOne", False))
            End Get
            Set(value As Boolean)
                P("TwoPagesOnOne", value)
            End Set
        End Property

        Public Property BookFoldPrinting As Boolean
            Get
                Return CBool(G("BookFoldPrinting", False))
            End Get
            Set(value As Boolean)
                P("BookFoldPrinting", value)
            End Set
        End Property
    End Class

    ' Character formatting: over a range it reads from the characters (and their styles; a mixed
    ' value reads as wdUndefined) and writes to every character; a style's or Find's Font keeps
    ' its own values.
    Public Class Font
        Private ReadOnly rng As Range
        Private ReadOnly store As Dictionary(Of String, Object)
        Private ReadOnly owner As Style
        Private Shared ReadOnly Flags As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "Bold", "Italic", "Hidden", "AllCaps", "SmallCaps", "Superscript", "Subscript", "StrikeThrough", "Shadow", "Outline", "Emboss", "Engrave", "DoubleStrikeThrough"}

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Friend Sub New(store As Dictionary(Of String, Object), owner As Style)
            Me.store = store
            Me.owner = owner
        End Sub

        Public Sub New()
            Me.store = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        End Sub

        Friend Shared Function Plain() As Font
            Return New Font()
        End Function

        Friend ReadOnly Property Keys As IEnumerable(Of String)
            Get
                If store Is Nothing Then Return New String() {}
                Return store.Keys.ToList()
            End Get
        End Property

        Friend Shared Function DefaultOf(key As String) As Object
            Select Case key.ToLowerInvariant()
                Case "size" : Return 11.0F
                Case "name" : Return "Calibri"
                Case "color" : Return CInt(WdColor.wdColorAutomatic)
                Case Else : Return 0
            End Select
        End Function

        ' The value character i shows: its own, its character style's, its paragraph style's.
        Friend Shared Function CharValue(st As Story, i As Integer, key As String) As Object
            Dim f = st.Fm(i)
            Dim v As Object = Nothing
            If f.Font IsNot Nothing AndAlso f.Font.TryGetValue(key, v) Then Return v
            Dim styles = st.Doc.Styles
            If f.CharStyle IsNot Nothing Then
                v = styles.FontValue(f.CharStyle, key)
                If v IsNot Nothing Then Return v
            End If
            Dim markStyle = st.Fm(st.ParaAt(i)(1) - 1).Style
            v = styles.FontValue(markStyle, key)
            If v IsNot Nothing Then Return v
            Return DefaultOf(key)
        End Function

        Friend Function GetValue(key As String, dflt As Object) As Object
            If store IsNot Nothing Then
                Dim v As Object = Nothing
                If store.TryGetValue(key, v) Then Return v
                If owner IsNot Nothing Then
                    v = owner.Doc.Styles.FontValue(owner.BaseName, key)
                    If v IsNot Nothing Then Return v
                    Return DefaultOf(key)
                End If
                Return dflt
            End If
            Dim st = rng.St
            If st.Length = 0 Then Return DefaultOf(key)
            Dim a = Math.Min(rng.S, st.Length - 1), b = Math.Max(rng.E, a + 1)
            Dim first = CharValue(st, a, key)
            For i = a + 1 To Math.Min(b, st.Length) - 1
                If Not Object.Equals(CharValue(st, i, key), first) Then
                    Return If(key.Equals("Name", StringComparison.OrdinalIgnoreCase), CObj(""), CObj(wdUndefined))
                End If
            Next
            Return first
        End Function

        Friend Sub SetValue(key As String, value As Object)
            If Flags.Contains(key) Then
                Dim n = CInt(value)
                If n = 9999998 Then n = If(CInt(GetValue(key, 0)) = 0, -1, 0) ' wdToggle
                value = If(n <> 0, -1, 0)
            End If
            If store IsNot Nothing Then
                store(key) = value
                If owner IsNot Nothing Then owner.Doc.Dirty()
                Return
            End If
            Dim st = rng.St
            For i = rng.S To Math.Min(rng.E, st.Length) - 1
                st.Fm(i).Font = CopyWith(st.Fm(i).Font, key, value)
            Next
            st.Changed()
        End Sub

        Friend Sub CopyTo(other As Font)
            For Each k In {"Bold", "Italic", "Hidden", "Underline", "Size", "Name", "ColorIndex", "Color", "AllCaps", "SmallCaps", "Superscript", "Subscript", "StrikeThrough"}
                If store IsNot Nothing AndAlso Not store.ContainsKey(k) AndAlso owner Is Nothing Then Continue For
                other.SetValue(k, GetValue(k, DefaultOf(k)))
            Next
        End Sub

        Public Property Bold As Integer
            Get
                Return CInt(GetValue("Bold", 0))
            End Get
            Set(value As Integer)
                SetValue("Bold", value)
            End Set
        End Property

        Public Property Italic As Integer
            Get
                Return CInt(GetValue("Italic", 0))
            End Get
            Set(value As Integer)
                SetValue("Italic", value)
            End Set
        End Property

        Public Property Hidden As Integer
            Get
                Return CInt(GetValue("Hidden", 0))
            End Get
            Set(value As Integer)
                SetValue("Hidden", value)
            End Set
        End Property

        Public Property Underline As Integer
            Get
                Return CInt(GetValue("Underline", 0))
            End Get
            Set(value As Integer)
                SetValue("Underline", value)
            End Set
        End Property

        Public Property Size As Single
            Get
                Return CSng(GetValue("Size", 11.0F))
            End Get
            Set(value As Single)
                SetValue("Size", value)
            End Set
        End Property

        Public Property Name As String
            Get
                Return CStr(GetValue("Name", "Calibri"))
            End Get
            Set(value As String)
                SetValue("Name", value)
            End Set
        End Property

        Public Property ColorIndex As Integer
            Get
                Return CInt(GetValue("ColorIndex", 0))
            End Get
            Set(value As Integer)
                SetValue("ColorIndex", value)
            End Set
        End Property

        Public Property Color As Integer
            Get
                Return CInt(GetValue("Color", WdColor.wdColorAutomatic))
            End Get
            Set(value As Integer)
                SetValue("Color", value)
            End Set
        End Property

        Public Property AllCaps As Integer
            Get
                Return CInt(GetValue("AllCaps", 0))
            End Get
            Set(value As Integer)
                SetValue("AllCaps", value)
            End Set
        End Property

        Public Property SmallCaps As Integer
            Get
                Return CInt(GetValue("SmallCaps", 0))
            End Get
            Set(value As Integer)
                SetValue("SmallCaps", value)
            End Set
        End Property

        Public Property Superscript As Integer
            Get
                Return CInt(GetValue("Superscript", 0))
            End Get
            Set(value As Integer)
                SetValue("Superscript", value)
            End Set
        End Property

        Public Property Subscript As Integer
            Get
                Return CInt(GetValue("Subscript", 0))
            End Get
            Set(value As Integer)
                SetValue("Subscript", value)
            End Set
        End Property

        Public Property StrikeThrough As Integer
            Get
                Return CInt(GetValue("StrikeThrough", 0))
            End Get
            Set(value As Integer)
                SetValue("StrikeThrough", value)
            End Set
        End Property

        Public Function Reset() As Object
            If store IsNot Nothing Then
                store.Clear()
            Else
                For i = rng.S To Math.Min(rng.E, rng.St.Length) - 1
                    rng.St.Fm(i).Font = Nothing
                Next
            End If
            Return Nothing
        End Function
    End Class

    ' Paragraph formatting: over a range it reads from the paragraph marks (and their styles) and
    ' writes to every paragraph the range touches; a style keeps its own values.
    Public Class ParagraphFormat
        Private ReadOnly rng As Range
        Private ReadOnly store As Dictionary(Of String, Object)
        Private ReadOnly owner As Style
        Private ReadOnly ownBorders As Borders
        Private ReadOnly ownShading As Shading

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Friend Sub New(store As Dictionary(Of String, Object), owner As Style)
            Me.store = store
            Me.owner = owner
            ownBorders = New Borders()
            ownShading = New Shading()
        End Sub

        Public Sub New()
            Me.New(New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), Nothing)
        End Sub

        Friend Shared Function Plain() As ParagraphFormat
            Return New ParagraphFormat()
        End Function

        Friend Shared Function DefaultOf(key As String) As Object
            Select Case key.ToLowerInvariant()
                Case "outlinelevel" : Return 10
                Case "linespacing" : Return 12.0F
                Case "widowcontrol" : Return -1
                Case Else : Return 0
            End Select
        End Function

        Friend Function GetValue(key As String, dflt As Object) As Object
            Dim v As Object = Nothing
            If store IsNot Nothing Then
                If store.TryGetValue(key, v) Then Return v
                If owner IsNot Nothing Then
                    v = owner.Doc.Styles.ParaValue(owner.BaseName, key)
                    If v IsNot Nothing Then Return v
                End If
                Return DefaultOf(key)
            End If
            Dim st = rng.St
            Dim first As Object = Nothing
            Dim started = False
            For Each sp In rng.ParaSpans()
                Dim f = st.Fm(sp(1) - 1)
                v = Nothing
                If f.Para Is Nothing OrElse Not f.Para.TryGetValue(key, v) Then
                    v = st.Doc.Styles.ParaValue(f.Style, key)
                    If v Is Nothing Then v = DefaultOf(key)
                End If
                If Not started Then
                    first = v : started = True
                ElseIf Not Object.Equals(v, first) Then
                    Return wdUndefined
                End If
            Next
            Return If(started, first, DefaultOf(key))
        End Function

        Friend Sub SetValue(key As String, value As Object)
            If store IsNot Nothing Then
                store(key) = value
                If owner IsNot Nothing Then owner.Doc.Dirty()
                Return
            End If
            Dim st = rng.St
            For Each sp In rng.ParaSpans()
                st.Fm(sp(1) - 1).Para = CopyWith(st.Fm(sp(1) - 1).Para, key, value)
            Next
            st.Changed()
        End Sub

        Private Function N(key As String) As Single
            Return CSng(GetValue(key, DefaultOf(key)))
        End Function

        Public Property Alignment As Integer
            Get
                Return CInt(GetValue("Alignment", 0))
            End Get
            Set(value As Integer)
                SetValue("Alignment", value)
            End Set
        End Property

        Public Property OutlineLevel As Integer
            Get
                Return CInt(GetValue("OutlineLevel", 10))
            End Get
            Set(value As Integer)
                SetValue("OutlineLevel", value)
            End Set
        End Property

        Public Property SpaceBefore As Single
            Get
                Return N("SpaceBefore")
            End Get
            Set(value As Single)
                SetValue("SpaceBefore", value)
            End Set
        End Property

        Public Property SpaceAfter As Single
            Get
                Return N("SpaceAfter")
            End Get
            Set(value As Single)
                SetValue("SpaceAfter", value)
            End Set
        End Property

        Public Property LeftIndent As Single
            Get
                Return N("LeftIndent")
            End Get
            Set(value As Single)
                SetValue("LeftIndent", value)
            End Set
        End Property

        Public Property RightIndent As Single
            Get
                Return N("RightIndent")
            End Get
            Set(value As Single)
                SetValue("RightIndent", value)
            End Set
        End Property

        Public Property FirstLineIndent As Single
            Get
                Return N("FirstLineIndent")
            End Get
            Set(value As Single)
                SetValue("FirstLineIndent", value)
            End Set
        End Property

        Public Property LineSpacing As Single
            Get
                Return N("LineSpacing")
            End Get
            Set(value As Single)
                SetValue("LineSpacing", value)
            End Set
        End Property

        Public Property LineSpacingRule As Integer
            Get
                Return CInt(GetValue("LineSpacingRule", 0))
            End Get
            Set(value As Integer)
                SetValue("LineSpacingRule", value)
            End Set
        End Property

        Public Property KeepWithNext As Integer
            Get
                Return CInt(GetValue("KeepWithNext", 0))
            End Get
            Set(value As Integer)
                SetValue("KeepWithNext", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property KeepTogether As Integer
            Get
                Return CInt(GetValue("KeepTogether", 0))
            End Get
            Set(value As Integer)
                SetValue("KeepTogether", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property PageBreakBefore As Integer
            Get
                Return CInt(GetValue("PageBreakBefore", 0))
            End Get
            Set(value As Integer)
                SetValue("PageBreakBefore", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property WidowControl As Integer
            Get
                Return CInt(GetValue("WidowControl", -1))
            End Get
            Set(value As Integer)
                SetValue("WidowControl", If(value <> 0, -1, 0))
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                If rng IsNot Nothing Then Return Borders.Over(rng.ParaSpans().Select(Function(sp) rng.St.ParaBorders(sp(1) - 1)))
                Return ownBorders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                If rng IsNot Nothing Then Return Shading.Over(rng.ParaSpans().Select(Function(sp) rng.St.ParaShading(sp(1) - 1)))
                Return ownShading
            End Get
        End Property
    End Class

    ' List numbering is not laid out; what the code applies is kept on the range's paragraphs.
    Public Class ListFormat
        Private ReadOnly rng As Range

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Public ReadOnly Property ListTemplate As Object
            Get
                Return New ParagraphFormat(rng).GetValue("ListTemplate", Nothing)
            End Get
        End Property

        Public ReadOnly Property ListType As Integer
            Get
                Return If(ListTemplate Is Nothing, 0, 3)
            End Get
        End Property

        Public ReadOnly Property ListString As String
            Get
                Return ""
            End Get
        End Property

        ' The number of the range's first paragraph in its list: a list goes on over other
        ' paragraphs until a paragraph of it restarts at 1 (0 outside a list).
        Public ReadOnly Property ListValue As Integer
            Get
                Dim st = rng.St
                Dim paras = st.Paras()
                Dim own = rng.ParaSpans()(0)
                Dim i = paras.FindIndex(Function(sp) sp(0) = own(0))
                Dim tmpl = ParaListValue(paras(i), "ListTemplate")
                If tmpl Is Nothing Then Return 0
                Dim n = 1
                Do While Not Object.Equals(ParaListValue(paras(i), "ListRestart"), -1)
                    i -= 1
                    If i < 0 Then Exit Do
                    If Object.Equals(ParaListValue(paras(i), "ListTemplate"), tmpl) Then n += 1
                Loop
                Return n
            End Get
        End Property

        Private Function ParaListValue(sp As Integer(), key As String) As Object
            Dim f = rng.St.Fm(sp(1) - 1)
            Dim v As Object = Nothing
            If f.Para IsNot Nothing AndAlso f.Para.TryGetValue(key, v) Then Return v
            Return Nothing
        End Function

        Public Property ListLevelNumber As Integer
            Get
                Return CInt(New ParagraphFormat(rng).GetValue("ListLevelNumber", 1))
            End Get
            Set(value As Integer)
                Call New ParagraphFormat(rng).SetValue("ListLevelNumber", value)
            End Set
        End Property

        Public Function ApplyListTemplate(ListTemplate As Object, Optional ContinuePreviousList As Object = Nothing, Optional ApplyTo As Object = Nothing, Optional DefaultListBehavior As Object = Nothing) As Object
            Call New ParagraphFormat(rng).SetValue("ListTemplate", If(ListTemplate, "List"))
            Call New ParagraphFormat(rng).SetValue("ListRestart", If(Truth(ContinuePreviousList), 0, -1))
            Return Nothing
        End Function

        Public Function ApplyBulletDefault(Optional DefaultListBehavior As Object = Nothing) As Object
            Call New ParagraphFormat(rng).SetValue("ListTemplate", "Bullet")
            Return Nothing
        End Function

        Public Function ApplyNumberDefault(Optional DefaultListBehavior As Object = Nothing) As Object
            Call New ParagraphFormat(rng).SetValue("ListTemplate", "Number")
            Return Nothing
        End Function

        Public Function RemoveNumbers(Optional NumberType As Object = Nothing) As Object
            Call New ParagraphFormat(rng).SetValue("ListTemplate", Nothing)
            Return Nothing
        End Function
    End Class

    ' The colour of a picture's outline.
    Public Class ColorFormat
        Inherits PlainProps

        Public Property RGB As Integer
            Get
                Return CInt(G("RGB", 0))
            End Get
            Set(value As Integer)
                P("RGB", value)
            End Set
        End Property

        Public Property ObjectThemeColor As Integer
            Get
                Return CInt(G("ObjectThemeColor", 0))
            End Get
            Set(value As Integer)
                P("ObjectThemeColor", value)
            End Set
        End Property
    End Class

    ' A picture's outline (Line) and shadow: plain values.
    Public Class LineFormat
        Inherits PlainProps

        Private ReadOnly fore As New ColorFormat()

        Friend Overrides Function Child(name As String) As PlainProps
            If name.Equals("ForeColor", StringComparison.OrdinalIgnoreCase) Then Return If(Targets Is Nothing, fore, ChildProxy(Of ColorFormat)("ForeColor"))
            Return Nothing
        End Function

        Friend Overrides Function ChildNames() As IEnumerable(Of String)
            Return {"ForeColor"}
        End Function

        Public ReadOnly Property ForeColor As ColorFormat
            Get
                Return DirectCast(Child("ForeColor"), ColorFormat)
            End Get
        End Property

        Public Property Visible As Integer
            Get
                Return CInt(G("Visible", 0))
            End Get
            Set(value As Integer)
                P("Visible", If(value <> 0, -1, 0))
            End Set
        End Property

        Public Property Weight As Single
            Get
                Return CSng(G("Weight", 0.75F))
            End Get
            Set(value As Single)
                P("Weight", value)
            End Set
        End Property

        Public Property Style As Integer
            Get
                Return CInt(G("Style", 1))
            End Get
            Set(value As Integer)
                P("Style", value)
            End Set
        End Property

        Public Property DashStyle As Integer
            Get
                Return CInt(G("DashStyle", 1))
            End Get
            Set(value As Integer)
                P("DashStyle", value)
            End Set
        End Property
    End Class

    Public Class ShadowFormat
        Inherits PlainProps

        Public Property Visible As Integer
            Get
                Return CInt(G("Visible", 0))
            End Get
            Set(value As Integer)
                P("Visible", If(value <> 0, -1, 0))
            End Set
        End Property
    End Class
End Namespace
