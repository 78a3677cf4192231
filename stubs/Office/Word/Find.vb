' Stands in for Word's Find and Replacement: text search (Word's special codes and its wildcard
' syntax, translated to .NET regular expressions), paragraph-style and font criteria, and the
' three replace modes. A match becomes the searched range (or the selection), as in Word.
Namespace Microsoft.Office.Interop.Word

    Public Class Find
        Private ReadOnly target As Range
        Private mReplacement As New Replacement()
        Private mFont As Font = Font.Plain()
        Private mPara As ParagraphFormat = ParagraphFormat.Plain()
        Private mFound As Boolean
        ' The span the last successful Execute gave the range: executed again on that same span,
        ' Word searches on from it (to the story's end, or its start backward), not within it.
        Private lastS As Integer = -1, lastE As Integer = -1

        Public Property Text As String = ""
        Public Property Forward As Boolean = True
        Public Property Wrap As WdFindWrap = WdFindWrap.wdFindStop
        Public Property Format As Boolean
        Public Property MatchCase As Boolean
        Public Property MatchWholeWord As Boolean
        Public Property MatchWildcards As Boolean
        ''' <summary>
        ''' MatchSoundsLike through IgnoreSpace are only kept and read back in this stub and play no
        ''' part in matching, whereas Word's search honors each of these options.
        ''' </summary>
        Public Property MatchSoundsLike As Boolean
        Public Property MatchAllWordForms As Boolean
        Public Property MatchPrefix As Boolean
        Public Property MatchSuffix As Boolean
        Public Property MatchByte As Boolean
        Public Property MatchDiacritics As Boolean
        Public Property MatchKashida As Boolean
        Public Property MatchAlefHamza As Boolean
        Public Property MatchControl As Boolean
        Public Property IgnorePunct As Boolean
        Public Property IgnoreSpace As Boolean
        ''' <summary>
        ''' Highlight is kept but never checked while matching here, while in Word setting it to
        ''' True finds only highlighted text.
        ''' </summary>
        Public Property Highlight As Integer = wdUndefined
        Friend StyleName As String

        Friend Sub New(target As Range)
            Me.target = target
        End Sub

        Public ReadOnly Property Found As Boolean
            Get
                Return mFound
            End Get
        End Property

        Public ReadOnly Property Replacement As Replacement
            Get
                Return mReplacement
            End Get
        End Property

        Public Property Font As Font
            Get
                Return mFont
            End Get
            Set(value As Font)
                mFont = Font.Plain()
                value.CopyTo(mFont)
            End Set
        End Property

        ''' <summary>
        ''' Assigning ParagraphFormat is ignored in this stub, and the paragraph criteria are never
        ''' checked while matching; in Word the assigned paragraph formatting becomes part of what
        ''' the search looks for.
        ''' </summary>
        Public Property ParagraphFormat As ParagraphFormat
            Get
                Return mPara
            End Get
            Set(value As ParagraphFormat)
            End Set
        End Property

        ' A style name, a Style, or a built-in style number.
        Public Property Style As Object
            Get
                If StyleName Is Nothing Then Return Nothing
                Return target.St.Doc.Styles.Find(StyleName)
            End Get
            Set(value As Object)
                StyleName = If(Given(value), target.St.Doc.Styles.Resolve(value).NameLocal, Nothing)
            End Set
        End Property

        Public Function ClearFormatting() As Object
            StyleName = Nothing
            mFont = Font.Plain()
            mPara = ParagraphFormat.Plain()
            Highlight = wdUndefined
            Return Nothing
        End Function

        ''' <summary>
        ''' Returns Nothing without changing anything in this stub, while in Word it clears the
        ''' nonspecific search options for Japanese text.
        ''' </summary>
        Public Function ClearAllFuzzyOptions() As Object
            Return Nothing
        End Function

        Public Function Execute(Optional FindText As Object = Nothing, Optional MatchCase As Object = Nothing,
                                Optional MatchWholeWord As Object = Nothing, Optional MatchWildcards As Object = Nothing,
                                Optional MatchSoundsLike As Object = Nothing, Optional MatchAllWordForms As Object = Nothing,
                                Optional Forward As Object = Nothing, Optional Wrap As Object = Nothing,
                                Optional Format As Object = Nothing, Optional ReplaceWith As Object = Nothing,
                                Optional Replace As Object = Nothing, Optional MatchKashida As Object = Nothing,
                                Optional MatchDiacritics As Object = Nothing, Optional MatchAlefHamza As Object = Nothing,
                                Optional MatchControl As Object = Nothing) As Boolean
            ' The MatchSoundsLike, MatchAllWordForms, MatchKashida, MatchDiacritics,
            ' MatchAlefHamza and MatchControl arguments are accepted but ignored here and their
            ' properties stay as they were, unlike Word, which applies them to the search.
            If Given(FindText) Then Me.Text = CStr(FindText)
            If Given(MatchCase) Then Me.MatchCase = Truth(MatchCase)
            If Given(MatchWholeWord) Then Me.MatchWholeWord = Truth(MatchWholeWord)
            If Given(MatchWildcards) Then Me.MatchWildcards = Truth(MatchWildcards)
            If Given(Forward) Then Me.Forward = Truth(Forward)
            If Given(Wrap) Then Me.Wrap = CType(CInt(Wrap), WdFindWrap)
            If Given(Format) Then Me.Format = Truth(Format)
            If Given(ReplaceWith) Then mReplacement.Text = CStr(ReplaceWith)
            Dim mode = CInt(Arg(Replace, WdReplace.wdReplaceNone))
            mFound = Run(mode)
            Return mFound
        End Function

        ' ---- search ----

        Private Function Run(mode As Integer) As Boolean
            Dim st = target.St
            Dim rx = BuildRegex()
            Dim collapsed = target.S = target.E
            Dim a = target.S, b = target.E
            If collapsed Then
                If Forward Then b = st.Length Else a = 0
            ElseIf target.S = lastS AndAlso target.E = lastE Then
                If Forward Then a = target.E : b = st.Length Else a = 0 : b = target.S
            End If
            If mode = WdReplace.wdReplaceAll Then
                Dim n = ReplaceAllIn(rx, a, b)
                If Wrap = WdFindWrap.wdFindContinue Then
                    If collapsed Then
                        n += If(Forward, ReplaceAllIn(rx, 0, target.S), ReplaceAllIn(rx, target.E, st.Length))
                    Else
                        ' the rest of the story: after the range, then before it
                        n += ReplaceAllIn(rx, target.E, st.Length)
                        n += ReplaceAllIn(rx, 0, target.S)
                    End If
                End If
                Return n > 0
            End If
            Dim m = FindIn(rx, a, b)
            If m Is Nothing AndAlso Wrap = WdFindWrap.wdFindContinue Then
                m = If(Forward, FindIn(rx, 0, a), FindIn(rx, b, st.Length))
            End If
            If m Is Nothing Then Return False
            If mode = WdReplace.wdReplaceOne Then
                Dim n = ReplaceMatch(m)
                target.S = m.Item1 : target.E = m.Item1 + n
            Else
                target.S = m.Item1 : target.E = m.Item2
            End If
            lastS = target.S : lastE = target.E
            Return True
        End Function

        ' The story's characters as the patterns see them: a section break and an end-of-row
        ' mark get characters of their own so ^b and ^m can tell them apart.
        Private Function View() As String
            Dim st = target.St
            Dim c = st.Txt.ToString().ToCharArray()
            For i = 0 To c.Length - 1
                If c(i) = ChrW(12) AndAlso st.Fm(i).Section IsNot Nothing Then c(i) = ChrW(&HE00C)
                If c(i) = CellMark AndAlso st.Fm(i).RowEnd IsNot Nothing Then c(i) = ChrW(&HE007)
            Next
            Return New String(c)
        End Function

        ' The first (or, searching backward, last) match lying in [a, b): {start, end, match}.
        Private Function FindIn(rx As Global.System.Text.RegularExpressions.Regex, a As Integer, b As Integer) As Tuple(Of Integer, Integer, Global.System.Text.RegularExpressions.Match)
            If b < a Then Return Nothing
            Dim all = Matches(rx, a, b)
            If all.Count = 0 Then Return Nothing
            Return If(Forward, all(0), all(all.Count - 1))
        End Function

        Private Function Matches(rx As Global.System.Text.RegularExpressions.Regex, a As Integer, b As Integer) As List(Of Tuple(Of Integer, Integer, Global.System.Text.RegularExpressions.Match))
            Dim res As New List(Of Tuple(Of Integer, Integer, Global.System.Text.RegularExpressions.Match))
            Dim st = target.St
            If rx Is Nothing Then
                ' no text: runs of characters meeting the style and font criteria
                If StyleName Is Nothing AndAlso Not HasFontCriteria() Then Return res
                Dim i = a
                Do While i < b
                    If CharOk(i) Then
                        Dim j = i
                        Do While j < b AndAlso CharOk(j)
                            j += 1
                        Loop
                        res.Add(Tuple.Create(i, j, CType(Nothing, Global.System.Text.RegularExpressions.Match)))
                        i = j
                    Else
                        i += 1
                    End If
                Loop
                Return res
            End If
            Dim v = View()
            Dim m = rx.Match(v, a)
            Do While m.Success
                If m.Index + m.Length > b Then Exit Do
                If m.Length > 0 Then
                    Dim ok = True
                    For k = m.Index To m.Index + m.Length - 1
                        If Not CharOk(k) Then ok = False : Exit For
                    Next
                    If ok Then res.Add(Tuple.Create(m.Index, m.Index + m.Length, m))
                    m = rx.Match(v, m.Index + m.Length)
                Else
                    If m.Index + 1 > v.Length Then Exit Do
                    m = rx.Match(v, m.Index + 1)
                End If
            Loop
            Return res
        End Function

        Private Function HasFontCriteria() As Boolean
            Return Format AndAlso mFont.Keys.Count > 0
        End Function

        Private Function CharOk(i As Integer) As Boolean
            Dim st = target.St
            If StyleName IsNot Nothing Then
                Dim f = st.Fm(i)
                Dim paraStyle = st.Fm(st.ParaAt(i)(1) - 1).Style
                If Not String.Equals(paraStyle, StyleName, StringComparison.OrdinalIgnoreCase) AndAlso
                   Not String.Equals(f.CharStyle, StyleName, StringComparison.OrdinalIgnoreCase) Then Return False
            End If
            If HasFontCriteria() Then
                Dim one As New Range(st, i, i + 1)
                Dim cf = one.Font
                For Each k In mFont.Keys
                    If Not Object.Equals(Norm(cf.GetValue(k, Nothing)), Norm(mFont.GetValue(k, Nothing))) Then Return False
                Next
            End If
            Return True
        End Function

        Private Shared Function Norm(v As Object) As Object
            If v Is Nothing Then Return Nothing
            If TypeOf v Is Boolean Then Return If(CBool(v), -1, 0)
            If TypeOf v Is String Then Return v
            Try
                Dim d = CDbl(v)
                If d = 1 Then d = -1 ' True written as 1
                Return d
            Catch
                Return v
            End Try
        End Function

        ' ---- replacing ----

        Private Function ReplaceAllIn(rx As Global.System.Text.RegularExpressions.Regex, a As Integer, b As Integer) As Integer
            Dim count = 0
            Dim all = Matches(rx, a, b)
            ' replace from the back so earlier positions stay valid
            For k = all.Count - 1 To 0 Step -1
                ReplaceMatch(all(k))
                count += 1
            Next
            Return count
        End Function

        ' Replaces one match; returns the length of the replacement.
        Private Function ReplaceMatch(m As Tuple(Of Integer, Integer, Global.System.Text.RegularExpressions.Match)) As Integer
            Dim st = target.St
            Dim r As New Range(st, m.Item1, m.Item2)
            Dim rep = If(mReplacement.Text, "")
            ' an empty replacement with replacement formatting only formats the match
            If rep = "" AndAlso (mReplacement.StyleName IsNot Nothing OrElse mReplacement.Font.Keys.Any()) Then
                If mReplacement.StyleName IsNot Nothing Then r.Style = mReplacement.StyleName
                For Each k In mReplacement.Font.Keys
                    r.Font.SetValue(k, mReplacement.Font.GetValue(k, Nothing))
                Next
                Return m.Item2 - m.Item1
            End If
            Dim fmt = If(m.Item1 < st.Length, st.Fm(m.Item1).Clone(), Nothing)
            Dim pieces = ExpandReplacement(rep, m.Item3, MatchWildcards)
            Dim a = r.S
            st.Delete(r.S, r.E)
            Dim p = a
            For Each piece In pieces
                If TypeOf piece Is Fragment Then
                    p += st.InsertFragment(p, DirectCast(piece, Fragment))
                Else
                    Dim s = CStr(piece)
                    If s.Length = 0 Then Continue For
                    If s = ChrW(12) Then
                        Dim f = st.TextFmt(p)
                        st.InsertRaw(p, s, New List(Of CharFmt) From {f})
                        p += 1
                        Continue For
                    End If
                    Dim n = st.InsertText(p, s)
                    If fmt IsNot Nothing AndAlso fmt.Shape Is Nothing Then
                        For i = p To p + n - 1
                            st.Fm(i).Font = fmt.Font
                            st.Fm(i).CharStyle = fmt.CharStyle
                        Next
                    End If
                    p += n
                End If
            Next
            Dim done As New Range(st, a, p)
            If Format OrElse mReplacement.StyleName IsNot Nothing Then
                If mReplacement.StyleName IsNot Nothing Then done.Style = mReplacement.StyleName
                For Each k In mReplacement.Font.Keys
                    done.Font.SetValue(k, mReplacement.Font.GetValue(k, Nothing))
                Next
            End If
            Return p - a
        End Function

        ' The replacement text with Word's codes resolved: strings and, for ^c, the clipboard.
        Private Function ExpandReplacement(rep As String, m As Global.System.Text.RegularExpressions.Match, wild As Boolean) As List(Of Object)
            Dim res As New List(Of Object)
            Dim sb As New Global.System.Text.StringBuilder()
            Dim i = 0
            Do While i < rep.Length
                Dim c = rep(i)
                If c = "^"c AndAlso i + 1 < rep.Length Then
                    Dim code = rep(i + 1)
                    i += 2
                    Select Case code
                        Case "p"c : sb.Append(vbCr)
                        Case "t"c : sb.Append(vbTab)
                        Case "^"c : sb.Append("^")
                        Case "&"c : If m IsNot Nothing Then sb.Append(m.Value.Replace(ChrW(&HE00C), "").Replace(ChrW(&HE007), ""))
                        Case "m"c, "b"c
                            res.Add(sb.ToString()) : sb.Clear() : res.Add(ChrW(12).ToString())
                        Case "n"c : sb.Append(ChrW(14))
                        Case "l"c : sb.Append(ChrW(11))
                        Case "s"c : sb.Append(ChrW(160))
                        Case "~"c : sb.Append(ChrW(30))
                        Case "-"c : sb.Append(ChrW(31))
                        Case "+"c : sb.Append(ChrW(&H2014))
                        Case "="c : sb.Append(ChrW(&H2013))
                        Case "c"c
                            res.Add(sb.ToString()) : sb.Clear()
                            If target.St.Doc.App.Clip IsNot Nothing Then res.Add(target.St.Doc.App.Clip)
                        Case Else
                            If Char.IsDigit(code) Then
                                Dim j = i - 1
                                Do While j < rep.Length AndAlso Char.IsDigit(rep(j)) AndAlso j < i + 2
                                    j += 1
                                Loop
                                sb.Append(ChrW(CInt(rep.Substring(i - 1, j - i + 1))))
                                i = j
                            Else
                                sb.Append("^"c).Append(code)
                            End If
                    End Select
                ElseIf wild AndAlso c = "\"c AndAlso i + 1 < rep.Length Then
                    Dim d = rep(i + 1)
                    If Char.IsDigit(d) AndAlso m IsNot Nothing Then
                        sb.Append(m.Groups(AscW(d) - 48).Value)
                    Else
                        sb.Append(d)
                    End If
                    i += 2
                Else
                    sb.Append(c)
                    i += 1
                End If
            Loop
            res.Add(sb.ToString())
            Return res
        End Function

        ' ---- patterns ----

        Private Function BuildRegex() As Global.System.Text.RegularExpressions.Regex
            If String.IsNullOrEmpty(Text) Then Return Nothing
            Dim pat = If(MatchWildcards, WildcardPattern(Text), PlainPattern(Text))
            If MatchWholeWord AndAlso Not MatchWildcards Then pat = "(?<![\w])" & pat & "(?![\w])"
            Dim opt = Global.System.Text.RegularExpressions.RegexOptions.Singleline Or Global.System.Text.RegularExpressions.RegexOptions.CultureInvariant
            If Not MatchCase AndAlso Not MatchWildcards Then opt = opt Or Global.System.Text.RegularExpressions.RegexOptions.IgnoreCase
            Return New Global.System.Text.RegularExpressions.Regex(pat, opt)
        End Function

        ' The pattern a ^ code stands for; i points after the ^ and is moved past the code.
        Private Shared Function Caret(s As String, ByRef i As Integer, wild As Boolean) As String
            If i >= s.Length Then Return "\^"
            Dim code = s(i)
            i += 1
            Select Case code
                Case "p"c : Return "\r"
                Case "t"c : Return "\t"
                Case "g"c : Return "\x01"
                Case "?"c : Return "[^\r\x07\uE007\uE00C]"
                Case "#"c : Return "[0-9]"
                Case "$"c : Return "[A-Za-z]"
                Case "m"c : Return If(wild, "\x0C", "[\x0C\uE00C]")
                Case "b"c : Return "\uE00C"
                Case "n"c : Return "\x0E"
                Case "l"c : Return "\x0B"
                Case "s"c : Return "\u00A0"
                Case "~"c : Return "\x1E"
                Case "-"c : Return "\x1F"
                Case "+"c : Return "\u2014"
                Case "="c : Return "\u2013"
                Case "w"c : Return "[ \t\u00A0]+"
                Case "^"c : Return "\^"
                ' Here ^d, ^e, ^f, ^a and ^u match nothing, and the digits after ^u stay literal
                ' text, whereas Word finds fields, endnote and footnote marks and comment marks,
                ' and reads ^u with a decimal number as that Unicode character.
                Case "d"c, "e"c, "f"c, "a"c, "u"c : Return "(?!)"
                Case Else
                    If Char.IsDigit(code) Then
                        Dim j = i - 1
                        Do While j < s.Length AndAlso Char.IsDigit(s(j)) AndAlso j < i + 3
                            j += 1
                        Loop
                        Dim n = CInt(s.Substring(i - 1, j - i + 1))
                        i = j
                        If n = 12 Then Return "[\x0C\uE00C]"
                        If n = 13 Then Return "\r"
                        Return "\x" & n.ToString("X2")
                    End If
                    Return Global.System.Text.RegularExpressions.Regex.Escape(code.ToString())
            End Select
        End Function

        Private Shared Function PlainPattern(s As String) As String
            Dim sb As New Global.System.Text.StringBuilder()
            Dim i = 0
            Do While i < s.Length
                Dim c = s(i)
                i += 1
                If c = "^"c Then
                    sb.Append(Caret(s, i, False))
                Else
                    sb.Append(Global.System.Text.RegularExpressions.Regex.Escape(c.ToString()))
                End If
            Loop
            Return sb.ToString()
        End Function

        ' Word's wildcards: ? * @ {n,m} [..] [!..] < > ( ) \x and ^ codes.
        Private Shared Function WildcardPattern(s As String) As String
            Dim sb As New Global.System.Text.StringBuilder()
            Dim i = 0
            Do While i < s.Length
                Dim c = s(i)
                i += 1
                Select Case c
                    Case "?"c : sb.Append(".")
                    Case "*"c : sb.Append(".*?")
                    Case "@"c : sb.Append("+")
                    Case "<"c : sb.Append("\b(?=\w)")
                    Case ">"c : sb.Append("(?<=\w)\b")
                    Case "("c, ")"c : sb.Append(c)
                    Case "{"c
                        Dim j = s.IndexOf("}"c, i)
                        If j < 0 Then j = s.Length - 1
                        Dim body = s.Substring(i, j - i)
                        If body.StartsWith(",") Then body = "0" & body
                        sb.Append("{").Append(body).Append("}")
                        i = j + 1
                    Case "["c
                        sb.Append("[")
                        If i < s.Length AndAlso s(i) = "!"c Then
                            sb.Append("^")
                            i += 1
                        End If
                        Do While i < s.Length AndAlso s(i) <> "]"c
                            Dim d = s(i)
                            If d = "\"c AndAlso i + 1 < s.Length Then
                                i += 1
                                d = s(i)
                            End If
                            If d = "^"c AndAlso i + 1 < s.Length Then
                                i += 1
                                sb.Append(Caret(s, i, True).Trim("["c, "]"c))
                                Continue Do
                            End If
                            If "\[]^".IndexOf(d) >= 0 Then sb.Append("\")
                            sb.Append(d)
                            i += 1
                        Loop
                        sb.Append("]")
                        i += 1
                    Case "\"c
                        If i < s.Length Then
                            sb.Append(Global.System.Text.RegularExpressions.Regex.Escape(s(i).ToString()))
                            i += 1
                        End If
                    Case "^"c
                        sb.Append(Caret(s, i, True))
                    Case Else
                        sb.Append(Global.System.Text.RegularExpressions.Regex.Escape(c.ToString()))
                End Select
            Loop
            Return sb.ToString()
        End Function
    End Class

    Public Class Replacement
        Public Property Text As String = ""
        ''' <summary>
        ''' Replacement.Highlight is kept but never applied to replaced text in this stub, while in
        ''' Word setting it to True highlights what the replace puts in.
        ''' </summary>
        Public Property Highlight As Integer = wdUndefined
        Friend StyleName As String
        Private mFont As Font = Font.Plain()
        Private mPara As ParagraphFormat = ParagraphFormat.Plain()

        Public Property Style As Object
            Get
                Return StyleName
            End Get
            Set(value As Object)
                If Not Given(value) Then
                    StyleName = Nothing
                ElseIf TypeOf value Is Style Then
                    StyleName = DirectCast(value, Style).NameLocal
                Else
                    StyleName = CStr(value)
                End If
            End Set
        End Property

        ''' <summary>
        ''' Read-only in this stub, unlike Word, where Replacement.Font can also be assigned.
        ''' </summary>
        Public ReadOnly Property Font As Font
            Get
                Return mFont
            End Get
        End Property

        ''' <summary>
        ''' Read-only here, and its values are never applied to the replaced text, whereas in Word
        ''' Replacement.ParagraphFormat can be assigned and its paragraph formatting is applied by
        ''' the replace.
        ''' </summary>
        Public ReadOnly Property ParagraphFormat As ParagraphFormat
            Get
                Return mPara
            End Get
        End Property

        Public Function ClearFormatting() As Object
            StyleName = Nothing
            mFont = Font.Plain()
            mPara = ParagraphFormat.Plain()
            Return Nothing
        End Function
    End Class
End Namespace
