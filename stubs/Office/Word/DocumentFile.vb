' Stands in for Word's file formats: every document and template (.docx, .docm, .dotx, .dotm) is
' kept in one small readable XML format of the stand-in's own, written by Save/SaveAs and read by
' Documents.Open/Add and by templates. Templates and master documents can be written by hand:
'
' <document template="LGPro16.dotm" password="">          (attached template, open password)
'   <properties><property name="Author" value="Ann"/><custom name="Dept" value="X"/></properties>
'   <variables><var name="LGProDoc" value="1"/></variables>
'   <styles>                                                 (added to / replacing the defaults)
'     <style name="LGP Text" type="paragraph" base="Normal" next="LGP Text" font="Arial" Size="11"
'            Bold="1" Hidden="0" ColorIndex="2" OutlineLevel="10" Alignment="0" SpaceAfter="6"
'            quick="1" priority="5"/>                      (type: paragraph|character|table|list)
'   </styles>
'   <body>                                   (blocks, or one <section> element per section)
'     <section Orientation="1" TopMargin="36" LeftMargin="36" DifferentFirstPageHeaderFooter="0">
'       <header type="primary"><p style="Header">Left text<tab/>Right</p></header>
'       <footer type="primary" linked="1"/>               (type: primary|first|even)
'       <p style="LGP Title">Course <r Bold="1">name</r></p>
'       <bookmark name="ModuleSection"/>                     (collapsed bookmark here)
'       <bookmarkStart name="X"/><p>marked text</p><bookmarkEnd name="X"/>
'       <table Title="Lesson" PreferredWidth="504">
'         <tr HeadingFormat="1">
'           <tc Width="36"><p style="zLGPIconTime"><pic file="UI\time.png" alt="Time" title="T"/></p></tc>
'           <tc Width="468" Shading.BackgroundPatternColor="15132390"><p>Cell text</p><p>2nd</p></tc>
'         </tr>
'       </table>
'       <p>Header text from <field code="STYLEREF &quot;Heading 1&quot;">Intro</field><br/></p>
'       <field code="TOC \o &quot;1-3&quot;"><p style="TOC 1">Intro<tab/>1</p></field>
'       <p><ccStart tag="Lesson Time" title=""/>45<ccEnd/> minutes</p>
'       <shape kind="textbox" Width="100" Height="50"><p>in a text box</p></shape>
'     </section>
'     <section> ... </section>                  (a section break separates sections)
'   </body>
'   <autotext>                                     (a template's AutoText / building blocks)
'     <entry name="zLGP Break Lesson Portrait"><table>…</table><p style="Normal"/></entry>
'   </autotext>
' </document>
'
' Paragraphs: <p style=".." [ParagraphFormat property]="..">; text inside is taken as written
' (whitespace-only lines between elements are ignored); <r> runs carry character formatting
' (Bold, Italic, Hidden, Underline, Size, font, Color, ColorIndex, cstyle); <tab/>, <br/> (page
' break), <lb/> (line break), <cb/> (column break) and <ch code="n"/> stand for special
' characters; <pic file=".." alt title Width Height link="1"/> is an inline picture (a relative
' file is taken from the document's folder). The last paragraph of a table cell ends with the
' cell's end mark; an empty <tc/> is one empty paragraph. Tables, rows, cells, sections, pictures
' and paragraphs take any plain property as an attribute (Title, Width, HeightRule, Borders.-2.
' LineStyle, Shading.BackgroundPatternColor, TextColumns.Count …). A final paragraph without a
' paragraph mark is written <p nomark="1">.
Namespace Microsoft.Office.Interop.Word

    Friend Module DocumentFile

        ' ---- reading ----

        Public Function Load(app As Application, path As String) As Document
            Dim x As XElement
            Try
                x = XDocument.Load(Document.Disk(path), LoadOptions.PreserveWhitespace).Root
            Catch ex As Exception
                Throw WordError("Word found unreadable content in " & path & ". " & ex.Message)
            End Try
            Dim d As New Document(app)
            d.Loading = True
            d.SetFullName(path)
            Dim folder = Document.FolderOf(path)
            d.TemplatePath = If(CStr(x.Attribute("template")), "")
            d.Password = CStr(x.Attribute("password"))
            d.WritePassword = CStr(x.Attribute("writePassword"))
            d.TrackRevisions = Truth(CStr(x.Attribute("trackRevisions")))
            Dim props = x.Element("properties")
            If props IsNot Nothing Then
                For Each p In props.Elements("property")
                    d.BuiltInProps.SetValue(CStr(p.Attribute("name")), CStr(p.Attribute("value")))
                Next
                For Each p In props.Elements("custom")
                    d.CustomProps.Add(CStr(p.Attribute("name")), False, CInt(If(CStr(p.Attribute("type")), "4")), CStr(p.Attribute("value")))
                Next
            End If
            Dim vars = x.Element("variables")
            If vars IsNot Nothing Then
                For Each v In vars.Elements("var")
                    Dim nm = CStr(v.Attribute("name"))
                    If d.Variables.Find(nm) Is Nothing Then d.Variables.Add(nm, If(CStr(v.Attribute("value")), ""))
                Next
            End If
            Dim sty = x.Element("styles")
            If sty IsNot Nothing Then
                For Each s In sty.Elements("style")
                    ReadStyle(d, s)
                Next
            End If
            Dim body = x.Element("body")
            Dim b As New Builder(d, folder)
            If body IsNot Nothing Then
                Dim secs = body.Elements("section").ToList()
                If secs.Count = 0 Then
                    b.Blocks(body)
                    ReadSection(d, d.LastSection, body, folder)
                Else
                    For k = 0 To secs.Count - 1
                        Dim sec = If(k = secs.Count - 1, d.LastSection, New Section(d))
                        ReadSection(d, sec, secs(k), folder)
                        b.Blocks(secs(k))
                        If k < secs.Count - 1 Then b.Break(sec)
                    Next
                End If
            End If
            b.EndStory(True)
            d.Main.RemoveRaw(0, d.Main.Length)
            b.Fill(d.Main)
            ' an opened (or new) document has the insertion point at its start
            d.ActiveWindow.Selection.SetTo(d.Main, 0, 0)
            For Each sec In d.SectionList()
                sec.Doc = d
            Next
            Dim at = x.Element("autotext")
            If at IsNot Nothing Then
                For Each e In at.Elements("entry")
                    Dim eb As New Builder(d, folder)
                    eb.Blocks(e)
                    eb.EndStory(False)
                    d.AutoText(CStr(e.Attribute("name"))) = eb.ToFragment()
                Next
            End If
            ' styles the text names but the file does not define
            For Each st In d.AllStories()
                For Each f In st.Fm
                    If d.Styles.Find(f.Style) Is Nothing Then d.Styles.Add(f.Style, WdStyleType.wdStyleTypeParagraph)
                Next
            Next
            d.Loading = False
            d.Saved = True
            Return d
        End Function

        Private Sub ReadStyle(d As Document, s As XElement)
            Dim name = CStr(s.Attribute("name"))
            Dim typ = 1
            Select Case If(CStr(s.Attribute("type")), "paragraph").ToLowerInvariant()
                Case "character", "2" : typ = 2
                Case "table", "3" : typ = 3
                Case "list", "4" : typ = 4
            End Select
            Dim old = d.Styles.Find(name)
            Dim st As Style
            If old IsNot Nothing AndAlso String.Equals(old.StyleName, name, StringComparison.OrdinalIgnoreCase) Then
                st = old
                st.Modified = True
            Else
                st = New Style(d, name, CType(typ, WdStyleType))
                If typ = 1 AndAlso name <> "Normal" Then st.BaseName = "Normal"
                d.Styles.Put(st)
            End If
            For Each a In s.Attributes()
                Dim k = a.Name.LocalName, v = a.Value
                Select Case k.ToLowerInvariant()
                    Case "name", "type"
                    Case "base" : st.BaseName = If(v = "", Nothing, v)
                    Case "next" : st.NextName = v
                    Case "quick" : st.QuickStyle = Truth(v)
                    Case "priority" : st.Priority = CInt(v)
                    Case "builtin" : st.BuiltIn = Truth(v)
                    Case "description" : st.Description = v
                    Case "font" : st.FontStore("Name") = v
                    Case Else
                        If FontKeys.Contains(k) Then st.FontStore(k) = Num(v) Else st.ParaStore(k) = Num(v)
                End Select
            Next
        End Sub

        Private ReadOnly FontKeys As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "Bold", "Italic", "Hidden", "Underline", "Size", "Color", "ColorIndex", "AllCaps", "SmallCaps", "Superscript", "Subscript", "StrikeThrough", "HighlightColorIndex"}
        Private ReadOnly FlagKeys As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "Bold", "Italic", "Hidden", "AllCaps", "SmallCaps", "Superscript", "Subscript", "StrikeThrough", "KeepWithNext", "KeepTogether", "PageBreakBefore", "WidowControl"}

        ' A number where the text is one (flags written 1/true read as -1), else the text.
        Friend Function Num(v As String, Optional key As String = Nothing) As Object
            Dim d As Double
            If Double.TryParse(v, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then
                If d = Math.Floor(d) AndAlso Math.Abs(d) < Integer.MaxValue Then Return CInt(d)
                Return CSng(d)
            End If
            If v.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return -1
            If v.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return 0
            Return v
        End Function

        Private Function Flag(k As String, v As Object) As Object
            If FlagKeys.Contains(k) AndAlso TypeOf v Is Integer Then Return If(CInt(v) <> 0, -1, 0)
            Return v
        End Function

        Private Sub ReadSection(d As Document, sec As Section, e As XElement, folder As String)
            For Each a In e.Attributes()
                ' Borders.n.X are the section's page borders; every other attribute is page setup.
                If a.Name.LocalName.StartsWith("Borders.") Then
                    sec.Borders.Assign(a.Name.LocalName.Substring(8), a.Value)
                Else
                    sec.PageSetup.Assign(a.Name.LocalName, a.Value)
                End If
            Next
            For Each hx In e.Elements("header").Concat(e.Elements("footer"))
                Dim isH = hx.Name.LocalName = "header"
                Dim idx = 0
                Select Case If(CStr(hx.Attribute("type")), "primary").ToLowerInvariant()
                    Case "first", "firstpage", "2" : idx = 1
                    Case "even", "evenpages", "3" : idx = 2
                End Select
                Dim hf = If(isH, sec.Hdr(idx), sec.Ftr(idx))
                hf.Link = Truth(CStr(hx.Attribute("linked")))
                If idx > 0 Then hf.Exists = True
                Dim hb As New Builder(d, folder)
                hb.Blocks(hx)
                hb.EndStory(True)
                hf.St = New Story(d, False) With {.Owner = hf}
                hb.Fill(hf.St)
            Next
        End Sub

        ' Builds a story's characters from blocks.
        Private Class Builder
            Private ReadOnly doc As Document
            Private ReadOnly folder As String
            Private ReadOnly sb As New Global.System.Text.StringBuilder()
            Private ReadOnly fm As New List(Of CharFmt)
            Private cell As Cell
            Private field As Field
            Private ReadOnly marks As New Dictionary(Of String, Integer())
            Private ReadOnly ccs As New List(Of Tuple(Of XElement, Integer, Integer))
            Private ReadOnly ccOpen As New Stack(Of Tuple(Of XElement, Integer))
            Private ReadOnly shapes As New List(Of Tuple(Of XElement, Integer))

            Public Sub New(doc As Document, folder As String)
                Me.doc = doc
                Me.folder = folder
            End Sub

            Private Sub Add(c As Char, f As CharFmt)
                f.Cell = cell
                If f.Field Is Nothing Then f.Field = field
                sb.Append(c)
                fm.Add(f)
            End Sub

            Private Function Fmt(style As String) As CharFmt
                Return New CharFmt With {.Style = If(style, "Normal")}
            End Function

            Public Sub Blocks(el As XElement)
                For Each n In el.Nodes()
                    Dim e = TryCast(n, XElement)
                    If e Is Nothing Then Continue For
                    Select Case e.Name.LocalName
                        Case "p" : Para(e)
                        Case "table" : Table(e)
                        Case "field"
                            Dim old = field
                            field = New Field(doc, CStr(e.Attribute("code")))
                            If e.Elements().Any(Function(c) c.Name.LocalName = "p" OrElse c.Name.LocalName = "table") Then Blocks(e) Else Inline(e, Nothing)
                            field = old
                        Case "header", "footer", "section"
                        Case Else : Inline(New XElement("x", e), Nothing)
                    End Select
                Next
            End Sub

            Private Sub Para(e As XElement)
                Dim style = CStr(e.Attribute("style"))
                Dim start = sb.Length
                Inline(e, style)
                If Truth(CStr(e.Attribute("nomark"))) Then Return
                Dim f = Fmt(style)
                For Each a In e.Attributes()
                    Dim k = a.Name.LocalName
                    If k = "style" OrElse k = "nomark" Then Continue For
                    If k.StartsWith("mark.") Then
                        If f.Font Is Nothing Then f.Font = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        Dim fk = k.Substring(5)
                        f.Font(If(fk.Equals("font", StringComparison.OrdinalIgnoreCase), "Name", fk)) = Flag(fk, Num(a.Value))
                    ElseIf k.StartsWith("Borders.") OrElse k.StartsWith("Shading.") Then
                        Continue For
                    Else
                        If f.Para Is Nothing Then f.Para = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                        f.Para(k) = Flag(k, Num(a.Value))
                    End If
                Next
                Add(vbCr(0), f)
                For Each a In e.Attributes()
                    Dim k = a.Name.LocalName
                    If k.StartsWith("Borders.") Then Story.ParaPart(f, "#Borders", Function() New Borders()).Assign(k.Substring(8), a.Value)
                    If k.StartsWith("Shading.") Then Story.ParaPart(f, "#Shading", Function() New Shading()).Assign(k.Substring(8), a.Value)
                Next
            End Sub

            ' Inline content of a paragraph (text, runs, pictures, fields, marks).
            Private Sub Inline(e As XElement, style As String, Optional font As Dictionary(Of String, Object) = Nothing, Optional cstyle As String = Nothing)
                Dim nodes = e.Nodes().ToList()
                For idx = 0 To nodes.Count - 1
                    Dim n = nodes(idx)
                    If TypeOf n Is XText Then
                        Dim s = DirectCast(n, XText).Value
                        If s.Contains(vbLf) Then
                            If s.Trim().Length = 0 Then Continue For
                            s = Global.System.Text.RegularExpressions.Regex.Replace(s, "^\s*\n\s*|\s*\n\s*$", "")
                        End If
                        For Each c In s
                            If c = vbCr(0) OrElse c = vbLf(0) Then Continue For
                            Dim f = Fmt(style)
                            f.Font = font
                            f.CharStyle = cstyle
                            Add(c, f)
                        Next
                        Continue For
                    End If
                    Dim x = TryCast(n, XElement)
                    If x Is Nothing Then Continue For
                    Select Case x.Name.LocalName
                        Case "r"
                            Dim d As Dictionary(Of String, Object) = If(font Is Nothing, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), New Dictionary(Of String, Object)(font, StringComparer.OrdinalIgnoreCase))
                            Dim cs = cstyle
                            For Each a In x.Attributes()
                                Dim k = a.Name.LocalName
                                If k = "cstyle" Then
                                    cs = a.Value
                                ElseIf k = "font" Then
                                    d("Name") = a.Value
                                Else
                                    d(k) = Flag(k, Num(a.Value))
                                End If
                            Next
                            Inline(x, style, If(d.Count = 0, Nothing, d), cs)
                        Case "tab" : Special(vbTab(0), style, font)
                        Case "br" : Special(ChrW(12), style, font)
                        Case "lb" : Special(ChrW(11), style, font)
                        Case "cb" : Special(ChrW(14), style, font)
                        Case "ch" : Special(ChrW(CInt(x.Attribute("code"))), style, font)
                        Case "pic" : Picture(x, style)
                        Case "field"
                            Dim old = field
                            field = New Field(doc, CStr(x.Attribute("code")))
                            Dim before = sb.Length
                            Inline(x, style, font, cstyle)
                            If sb.Length = before Then Special(" "c, style, font)
                            field = old
                        Case "bookmark"
                            marks(CStr(x.Attribute("name"))) = {sb.Length, sb.Length}
                        Case "bookmarkStart"
                            marks(CStr(x.Attribute("name"))) = {sb.Length, -1}
                        Case "bookmarkEnd"
                            Dim nm = CStr(x.Attribute("name"))
                            If marks.ContainsKey(nm) Then marks(nm)(1) = sb.Length
                        Case "ccStart"
                            ccOpen.Push(Tuple.Create(x, sb.Length))
                        Case "ccEnd"
                            If ccOpen.Count > 0 Then
                                Dim o = ccOpen.Pop()
                                ccs.Add(Tuple.Create(o.Item1, o.Item2, sb.Length))
                            End If
                        Case "shape"
                            shapes.Add(Tuple.Create(x, sb.Length))
                    End Select
                Next
            End Sub

            Private Sub Special(c As Char, style As String, font As Dictionary(Of String, Object))
                Dim f = Fmt(style)
                f.Font = font
                Add(c, f)
            End Sub

            Private Sub Picture(x As XElement, style As String)
                Dim file = If(CStr(x.Attribute("file")), "")
                If file <> "" AndAlso Not IO.Path.IsPathRooted(Document.Disk(file)) AndAlso Not (file.Length > 1 AndAlso file(1) = ":"c) AndAlso folder <> "" Then file = folder & "\" & file
                Dim sh As New InlineShape(doc, file, Truth(CStr(x.Attribute("link"))), True)
                sh.AlternativeText = If(CStr(x.Attribute("alt")), "")
                sh.Title = If(CStr(x.Attribute("title")), "")
                Dim w = sh.Width, h = sh.Height
                For Each a In x.Attributes()
                    Select Case a.Name.LocalName
                        Case "Width" : w = CSng(Num(a.Value))
                        Case "Height" : h = CSng(Num(a.Value))
                        Case "lock" : sh.LockAspectRatio = CInt(Num(a.Value))
                        Case "saved" : sh.Saved = Truth(a.Value)
                        Case Else
                            If a.Name.LocalName.StartsWith("Line.") Then sh.LineStore.Assign(a.Name.LocalName.Substring(5), a.Value)
                    End Select
                Next
                sh.SetSize(w, h)
                Dim f = Fmt(style)
                f.Shape = sh
                Add(ChrW(1), f)
            End Sub

            Private Sub Table(e As XElement)
                Dim t As New Table With {.OuterCell = cell}
                ReadProps(t, e)
                Dim outer = cell
                For Each tr In e.Elements("tr")
                    Dim rw As New Row(t)
                    ReadProps(rw, tr)
                    For Each tc In tr.Elements("tc")
                        Dim c As New Cell(rw)
                        ReadProps(c, tc)
                        cell = c
                        Dim start = sb.Length
                        If tc.Elements().Any() Then
                            Blocks(tc)
                        ElseIf tc.Value.Trim().Length > 0 Then
                            Para(New XElement("p", New XAttribute("style", If(CStr(tc.Attribute("style")), "Normal")), tc.Value.Trim()))
                        End If
                        If sb.Length > start AndAlso sb(sb.Length - 1) = vbCr(0) AndAlso fm(fm.Count - 1).Cell Is c Then
                            sb(sb.Length - 1) = CellMark
                        Else
                            Add(CellMark, Fmt(If(CStr(tc.Attribute("style")), "Normal")))
                        End If
                        cell = outer
                    Next
                    ' The row's end mark has no paragraph in the file (nor in Word's): it takes Normal.
                    Dim rf = Fmt("Normal")
                    cell = outer
                    Add(CellMark, rf)
                    rf.Cell = Nothing
                    rf.RowEnd = rw
                Next
                cell = outer
            End Sub

            Private Shared Sub ReadProps(o As PlainProps, e As XElement)
                For Each a In e.Attributes()
                    If a.Name.LocalName = "style" Then Continue For
                    o.Assign(a.Name.LocalName, a.Value)
                Next
            End Sub

            ' A section break ending section sec.
            Public Sub Break(sec As Section)
                Dim f = Fmt(If(fm.Count > 0, fm(fm.Count - 1).Style, "Normal"))
                f.Section = sec
                Add(ChrW(12), f)
            End Sub

            ' A story ends with a paragraph mark.
            Public Sub EndStory(withMark As Boolean)
                If withMark AndAlso (sb.Length = 0 OrElse sb(sb.Length - 1) <> vbCr(0) OrElse fm(fm.Count - 1).Cell IsNot Nothing) Then
                    Dim f = Fmt("Normal")
                    If sb.Length > 0 AndAlso sb(sb.Length - 1) <> CellMark Then f.Style = fm(fm.Count - 1).Style
                    f.Field = Nothing
                    cell = Nothing
                    sb.Append(vbCr)
                    fm.Add(f)
                End If
            End Sub

            Public Sub Fill(st As Story)
                For Each f In fm
                    Dim t = If(f.RowEnd IsNot Nothing, f.RowEnd.Table, If(f.Cell IsNot Nothing, f.Cell.Row.Table, Nothing))
                    Do While t IsNot Nothing
                        t.Home = st
                        t = If(t.OuterCell IsNot Nothing, t.OuterCell.Row.Table, Nothing)
                    Loop
                Next
                st.InsertRaw(0, sb.ToString(), fm)
                For Each kv In marks
                    Dim a = kv.Value(0), b = If(kv.Value(1) < 0, kv.Value(0), kv.Value(1))
                    doc.Bookmarks.AddAt(kv.Key, st, a, b)
                Next
                For Each c In ccs
                    Dim cc = doc.ContentControls.Add(Range:=New Range(st, c.Item2, c.Item3))
                    cc.Tag = If(CStr(c.Item1.Attribute("tag")), "")
                    cc.Title = If(CStr(c.Item1.Attribute("title")), "")
                    If c.Item1.Attribute("type") IsNot Nothing Then cc.Type = CInt(c.Item1.Attribute("type"))
                Next
                For Each s In shapes
                    Dim x = s.Item1
                    Dim isBox = If(CStr(x.Attribute("kind")), "picture").ToLowerInvariant() = "textbox"
                    Dim sh = doc.Shapes.Make(New Range(st, s.Item2, s.Item2), If(isBox, 17, 13))
                    Dim file = If(CStr(x.Attribute("file")), "")
                    If file <> "" AndAlso Not IO.Path.IsPathRooted(Document.Disk(file)) AndAlso folder <> "" Then file = folder & "\" & file
                    sh.FileName = file
                    For Each a In x.Attributes()
                        Select Case a.Name.LocalName
                            Case "Width" : sh.Width = CSng(Num(a.Value))
                            Case "Height" : sh.Height = CSng(Num(a.Value))
                            Case "Left" : sh.Left = CSng(Num(a.Value))
                            Case "Top" : sh.Top = CSng(Num(a.Value))
                            Case "alt" : sh.AlternativeText = a.Value
                            Case "title" : sh.Title = a.Value
                            Case "name" : sh.Name = a.Value
                        End Select
                    Next
                    If isBox Then
                        Dim bb As New Builder(doc, folder)
                        bb.Blocks(x)
                        bb.EndStory(True)
                        sh.TextFrame.St = New Story(doc, False)
                        bb.Fill(sh.TextFrame.St)
                    End If
                Next
            End Sub

            Public Function ToFragment() As Fragment
                Dim fr As New Fragment With {.Text = sb.ToString()}
                fr.Fmts.AddRange(fm)
                For Each kv In marks
                    fr.Marks.Add(Tuple.Create(kv.Key, kv.Value(0), If(kv.Value(1) < 0, kv.Value(0), kv.Value(1))))
                Next
                For Each c In ccs
                    fr.Ccs.Add(Tuple.Create(If(CStr(c.Item1.Attribute("tag")), ""), If(CStr(c.Item1.Attribute("title")), ""), CInt(If(CStr(c.Item1.Attribute("type")), "1")), c.Item2, c.Item3))
                Next
                Return fr
            End Function
        End Class

        ' ---- writing ----

        Public Sub Save(d As Document, path As String)
            Dim x As New XElement("document")
            If Not String.IsNullOrEmpty(d.TemplatePath) Then x.SetAttributeValue("template", d.TemplatePath)
            If Not String.IsNullOrEmpty(d.Password) Then x.SetAttributeValue("password", d.Password)
            If Not String.IsNullOrEmpty(d.WritePassword) Then x.SetAttributeValue("writePassword", d.WritePassword)
            If d.TrackRevisions Then x.SetAttributeValue("trackRevisions", "1")
            Dim props As New XElement("properties")
            For Each p In d.BuiltInProps.List
                If p.Value IsNot Nothing AndAlso CStr(p.Value) <> "" Then props.Add(New XElement("property", New XAttribute("name", p.Name), New XAttribute("value", Inv(p.Value))))
            Next
            For Each p In d.CustomProps.List
                props.Add(New XElement("custom", New XAttribute("name", p.Name), New XAttribute("value", Inv(p.Value)), New XAttribute("type", p.Type)))
            Next
            x.Add(props)
            Dim vars As New XElement("variables")
            For Each v In d.Variables.Items()
                vars.Add(New XElement("var", New XAttribute("name", v.Name), New XAttribute("value", If(v.Val, ""))))
            Next
            x.Add(vars)
            Dim styles As New XElement("styles")
            For Each s In d.Styles.Items()
                Dim e As New XElement("style", New XAttribute("name", s.NameLocal))
                e.SetAttributeValue("type", {"", "paragraph", "character", "table", "list"}(CInt(s.Type)))
                If s.BaseName IsNot Nothing Then e.SetAttributeValue("base", s.BaseName)
                If s.NextName IsNot Nothing Then e.SetAttributeValue("next", s.NextName)
                If s.QuickStyle Then e.SetAttributeValue("quick", "1")
                e.SetAttributeValue("priority", s.Priority)
                If s.BuiltIn Then e.SetAttributeValue("builtin", "1")
                If s.Description <> "" Then e.SetAttributeValue("description", s.Description)
                For Each kv In s.FontStore
                    e.SetAttributeValue(If(kv.Key.Equals("Name", StringComparison.OrdinalIgnoreCase), "font", kv.Key), Inv(kv.Value))
                Next
                For Each kv In s.ParaStore
                    e.SetAttributeValue(kv.Key, Inv(kv.Value))
                Next
                styles.Add(e)
            Next
            x.Add(styles)
            Dim body As New XElement("body")
            Dim w As New Writer(d, d.Main)
            Dim a = 0
            For Each sec In d.SectionList()
                Dim se As New XElement("section")
                Dim kv As New List(Of KeyValuePair(Of String, String))
                sec.PageSetup.Collect("", kv)
                sec.Borders.Collect("Borders.", kv)
                For Each p In kv
                    se.SetAttributeValue(p.Key, p.Value)
                Next
                For i = 0 To 2
                    WriteHF(d, se, sec.Hdr(i), "header", i)
                    WriteHF(d, se, sec.Ftr(i), "footer", i)
                Next
                Dim sp = sec.Span()
                w.Span(sp(0), If(sec Is d.LastSection, sp(1), sp(1) - 1), se, 0)
                body.Add(se)
            Next
            w.Rest(body)
            x.Add(body)
            If d.AutoText.Count > 0 Then
                Dim at As New XElement("autotext")
                For Each kvp In d.AutoText
                    Dim e As New XElement("entry", New XAttribute("name", kvp.Key))
                    Dim tmp As New Story(Nothing, False)
                    tmp.InsertFragment(0, kvp.Value)
                    Dim ew As New Writer(d, tmp, kvp.Value.Marks)
                    ew.Span(0, tmp.Length, e, 0)
                    at.Add(e)
                Next
                x.Add(at)
            End If
            Dim p0 = Document.Disk(path)
            Dim dir = IO.Path.GetDirectoryName(p0)
            If dir <> "" AndAlso Not IO.Directory.Exists(dir) Then Throw WordError("Word cannot save the document: the folder " & Document.FolderOf(path) & " does not exist.")
            Dim settings As New Xml.XmlWriterSettings With {.Indent = True, .IndentChars = "  ", .NewLineHandling = Xml.NewLineHandling.Entitize}
            Using xw = Xml.XmlWriter.Create(p0, settings)
                x.Save(xw)
            End Using
        End Sub

        Private Sub WriteHF(d As Document, se As XElement, hf As HeaderFooter, tag As String, i As Integer)
            Dim empty = hf.St.Length <= 1 AndAlso Not hf.Link
            If empty AndAlso i > 0 Then Return
            Dim e As New XElement(tag)
            e.SetAttributeValue("type", {"primary", "first", "even"}(i))
            If hf.Link Then e.SetAttributeValue("linked", "1")
            If Not hf.Link Then
                Dim w As New Writer(d, hf.St)
                w.Span(0, hf.St.Length, e, 0)
                w.Rest(e)
            End If
            se.Add(e)
        End Sub

        Friend Function Inv(v As Object) As String
            If v Is Nothing Then Return ""
            Return Global.System.Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
        End Function

        ' Writes a story's characters as blocks.
        Private Class Writer
            Private ReadOnly doc As Document
            Private ReadOnly st As Story
            Private ReadOnly at As New Dictionary(Of Integer, List(Of XElement))

            Public Sub New(d As Document, st As Story, Optional fragMarks As List(Of Tuple(Of String, Integer, Integer)) = Nothing)
                doc = d
                Me.st = st
                Dim bms = If(fragMarks, d.Bookmarks.InStory(st).Select(Function(b) Tuple.Create(b.Name, b.Rng.S, b.Rng.E)).ToList())
                For Each b In bms
                    If b.Item2 = b.Item3 Then
                        Mark(b.Item2, New XElement("bookmark", New XAttribute("name", b.Item1)))
                    Else
                        Mark(b.Item2, New XElement("bookmarkStart", New XAttribute("name", b.Item1)))
                        Mark(b.Item3, New XElement("bookmarkEnd", New XAttribute("name", b.Item1)))
                    End If
                Next
                For Each c In d.ContentControls.List.Where(Function(x) x.Rng.St Is st)
                    Dim e As New XElement("ccStart", New XAttribute("tag", c.Tag), New XAttribute("title", c.Title))
                    If c.Type <> 1 Then e.SetAttributeValue("type", c.Type)
                    Mark(c.Rng.S, e)
                    Mark(c.Rng.E, New XElement("ccEnd"))
                Next
                For Each s In d.Shapes.List.Where(Function(x) x.Anchor0.St Is st)
                    Dim e As New XElement("shape", New XAttribute("kind", If(s.Type = 17, "textbox", "picture")),
                                          New XAttribute("Width", Inv(s.Width)), New XAttribute("Height", Inv(s.Height)),
                                          New XAttribute("Left", Inv(s.Left)), New XAttribute("Top", Inv(s.Top)), New XAttribute("name", s.Name))
                    If s.FileName <> "" Then e.SetAttributeValue("file", s.FileName)
                    If s.AlternativeText <> "" Then e.SetAttributeValue("alt", s.AlternativeText)
                    If s.Title <> "" Then e.SetAttributeValue("title", s.Title)
                    If s.Type = 17 Then
                        Dim sw As New Writer(d, s.TextFrame.St)
                        sw.Span(0, s.TextFrame.St.Length, e, 0)
                    End If
                    Mark(s.Anchor0.S, e)
                Next
            End Sub

            Private Sub Mark(p As Integer, e As XElement)
                If Not at.ContainsKey(p) Then at(p) = New List(Of XElement)
                at(p).Add(e)
            End Sub

            Private Sub Emit(p As Integer, into As XElement)
                Dim l As List(Of XElement) = Nothing
                If at.TryGetValue(p, l) Then
                    For Each e In l
                        into.Add(e)
                    Next
                    at.Remove(p)
                End If
            End Sub

            ' Whatever marks are left (at the very end).
            Public Sub Rest(into As XElement)
                For Each k In at.Keys.OrderBy(Function(x) x).ToList()
                    Emit(k, into)
                Next
            End Sub

            ' Blocks for [a, b) at nesting depth (cells holding the span).
            Public Sub Span(a As Integer, b As Integer, into As XElement, depth As Integer)
                Dim i = a
                Do While i < b
                    Dim t = st.TablesAt(i).FirstOrDefault(Function(x) Story.Depth(x) = depth AndAlso st.SpanOf(x)(0) = i)
                    If t IsNot Nothing Then
                        Emit(i, into)
                        Dim tsp = st.SpanOf(t)
                        into.Add(TableEl(t, depth))
                        i = tsp(1)
                        Continue Do
                    End If
                    ' a field running over several paragraphs
                    Dim fld = st.Fm(i).Field
                    If fld IsNot Nothing AndAlso (i = 0 OrElse st.Fm(i - 1).Field IsNot fld) Then
                        Dim j = i
                        Do While j < b AndAlso st.Fm(j).Field Is fld
                            j += 1
                        Loop
                        If (i = a OrElse st.IsParaEnd(i - 1)) AndAlso st.Txt.ToString(i, j - i).Contains(vbCr) AndAlso st.IsParaEnd(j - 1) Then
                            Dim fe As New XElement("field", New XAttribute("code", fld.CodeText))
                            Span(i, j, fe, depth)
                            into.Add(fe)
                            i = j
                            Continue Do
                        End If
                    End If
                    Dim k = i
                    Do While k < b AndAlso Not st.IsParaEnd(k)
                        k += 1
                    Loop
                    into.Add(ParaEl(i, Math.Min(k, b), k < b))
                    i = k + 1
                Loop
                If b >= st.Length Then Emit(b, into)
            End Sub

            Private Function TableEl(t As Table, depth As Integer) As XElement
                Dim te As New XElement("table")
                Props(t, te)
                For Each r In st.RowsOf(t)
                    Dim tr As New XElement("tr")
                    Props(r, tr)
                    For Each c In st.CellsOf(r)
                        Dim tc As New XElement("tc")
                        Props(c, tc)
                        Dim sp = st.SpanOf(c)
                        Span(sp(0), sp(1), tc, depth + 1)
                        tr.Add(tc)
                    Next
                    te.Add(tr)
                Next
                Return te
            End Function

            Private Shared Sub Props(o As PlainProps, e As XElement)
                Dim kv As New List(Of KeyValuePair(Of String, String))
                o.Collect("", kv)
                For Each p In kv
                    e.SetAttributeValue(p.Key, p.Value)
                Next
            End Sub

            ' A paragraph [a, b) whose mark (if any) is at b.
            Private Function ParaEl(a As Integer, b As Integer, hasMark As Boolean) As XElement
                Dim pe As New XElement("p")
                Dim markFmt = If(hasMark, st.Fm(b), If(a < b, st.Fm(a), New CharFmt()))
                pe.SetAttributeValue("style", markFmt.Style)
                If Not hasMark Then pe.SetAttributeValue("nomark", "1")
                If hasMark Then
                    If markFmt.Para IsNot Nothing Then
                        For Each kv In markFmt.Para
                            If kv.Key.StartsWith("#") Then
                                Dim kvl As New List(Of KeyValuePair(Of String, String))
                                DirectCast(kv.Value, PlainProps).Collect(kv.Key.Substring(1) & ".", kvl)
                                For Each p In kvl
                                    pe.SetAttributeValue(p.Key, p.Value)
                                Next
                            ElseIf kv.Value IsNot Nothing Then
                                pe.SetAttributeValue(kv.Key, Inv(kv.Value))
                            End If
                        Next
                    End If
                    If markFmt.Font IsNot Nothing Then
                        For Each kv In markFmt.Font
                            pe.SetAttributeValue("mark." & If(kv.Key.Equals("Name", StringComparison.OrdinalIgnoreCase), "font", kv.Key), Inv(kv.Value))
                        Next
                    End If
                End If
                Dim container = pe
                Dim curField As Field = Nothing
                Dim run As XElement = Nothing
                Dim runKey As String = Nothing
                For i = a To b - 1
                    Dim f = st.Fm(i)
                    If at.ContainsKey(i) Then
                        run = Nothing
                        Emit(i, container)
                    End If
                    If f.Field IsNot curField Then
                        run = Nothing
                        If f.Field Is Nothing Then
                            container = pe
                        Else
                            Dim fe As New XElement("field", New XAttribute("code", f.Field.CodeText))
                            pe.Add(fe)
                            container = fe
                        End If
                        curField = f.Field
                    End If
                    Dim c = st.Txt(i)
                    Dim special As XElement = Nothing
                    Select Case AscW(c)
                        Case 1
                            If f.Shape IsNot Nothing Then special = PicEl(f.Shape)
                        Case 9 : special = New XElement("tab")
                        Case 11 : special = New XElement("lb")
                        Case 12 : special = New XElement("br")
                        Case 14 : special = New XElement("cb")
                        Case 7, 13
                            Continue For
                        Case Is < 32
                            special = New XElement("ch", New XAttribute("code", AscW(c)))
                    End Select
                    Dim key = FontKey(f)
                    If special IsNot Nothing AndAlso key = "" Then
                        container.Add(special)
                        run = Nothing
                        Continue For
                    End If
                    If key = "" Then
                        Dim last = TryCast(container.LastNode, XText)
                        If last IsNot Nothing AndAlso run Is Nothing Then last.Value &= c Else container.Add(New XText(c.ToString()))
                        run = Nothing
                        Continue For
                    End If
                    If run Is Nothing OrElse runKey <> key Then
                        run = New XElement("r")
                        If f.CharStyle IsNot Nothing Then run.SetAttributeValue("cstyle", f.CharStyle)
                        If f.Font IsNot Nothing Then
                            For Each kv In f.Font
                                run.SetAttributeValue(If(kv.Key.Equals("Name", StringComparison.OrdinalIgnoreCase), "font", kv.Key), Inv(kv.Value))
                            Next
                        End If
                        container.Add(run)
                        runKey = key
                    End If
                    If special IsNot Nothing Then
                        run.Add(special)
                    Else
                        Dim last = TryCast(run.LastNode, XText)
                        If last IsNot Nothing Then last.Value &= c Else run.Add(New XText(c.ToString()))
                    End If
                Next
                Emit(b, pe)
                Return pe
            End Function

            Private Shared Function FontKey(f As CharFmt) As String
                If f.Font Is Nothing AndAlso f.CharStyle Is Nothing Then Return ""
                Dim sb As New Global.System.Text.StringBuilder(If(f.CharStyle, ""))
                If f.Font IsNot Nothing Then
                    For Each kv In f.Font.OrderBy(Function(x) x.Key)
                        sb.Append("|").Append(kv.Key).Append("=").Append(Inv(kv.Value))
                    Next
                End If
                Return sb.ToString()
            End Function

            Private Shared Function PicEl(s As InlineShape) As XElement
                Dim e As New XElement("pic", New XAttribute("file", s.FileName))
                If s.AlternativeText <> "" Then e.SetAttributeValue("alt", s.AlternativeText)
                If s.Title <> "" Then e.SetAttributeValue("title", s.Title)
                e.SetAttributeValue("Width", Inv(s.Width))
                e.SetAttributeValue("Height", Inv(s.Height))
                If s.Linked Then e.SetAttributeValue("link", "1")
                If Not s.Saved Then e.SetAttributeValue("saved", "0")
                If s.LockAspectRatio = 0 Then e.SetAttributeValue("lock", "0")
                Dim kv As New List(Of KeyValuePair(Of String, String))
                s.LineStore.Collect("Line.", kv)
                For Each p In kv
                    e.SetAttributeValue(p.Key, p.Value)
                Next
                Return e
            End Function
        End Class
    End Module
End Namespace
