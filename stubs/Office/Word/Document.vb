' Stands in for Word's Document: the main story, sections with their headers and footers,
' styles, variables, properties, bookmarks, fields, pictures, content controls and its window;
' Save/SaveAs/Close write and drop it (DocumentFile.vb holds the file format); Activate and
' PrintOut raise the application's WindowActivate and DocumentBeforePrint events.
Namespace Microsoft.Office.Interop.Word

    Public Class Document
        Friend App As Application
        Friend Main As Story
        Friend LastSection As Section
        Friend ReadOnly BuiltInProps As New DocumentProperties(True)
        Friend ReadOnly CustomProps As New DocumentProperties(False)
        Friend TemplatePath As String = ""
        Friend ReadOnly AutoText As New Dictionary(Of String, Fragment)(StringComparer.OrdinalIgnoreCase)
        Friend Loading As Boolean
        Friend IsVisible As Boolean = True
        Private mStyles As Styles
        Private mVariables As Variables
        Private mBookmarks As Bookmarks
        Private mShapes As Shapes
        Private mControls As ContentControls
        Private mWindow As Window
        Private mFullName As String
        Private mSaved As Boolean = True
        Private ReadOnly tocs As New Dictionary(Of Field, TableOfContents)
        Private ReadOnly compat As New Dictionary(Of Integer, Boolean)

        ''' <summary>
        ''' Readable here, whereas in Word both Password and WritePassword are write-only and can
        ''' only be set.
        ''' </summary>
        Public Property Password As String
        Public Property WritePassword As String
        Public Property TrackRevisions As Boolean
        Public Property ShowRevisions As Boolean = True
        Public Property ReadOnlyRecommended As Boolean
        Public Property PrintCount As Integer
        Public Property Kind As Integer
        Public Property UpdateStylesOnOpen As Boolean
        Public Property EmbedTrueTypeFonts As Boolean
        Public Property RemovePersonalInformation As Boolean
        Public Property ProtectionType As Integer = -1 ' wdNoProtection
        Public Property DefaultTabStop As Single = 36
        Public Property GrammarChecked As Boolean
        Public Property SpellingChecked As Boolean
        Public Property ShowGrammaticalErrors As Boolean = True
        Public Property ShowSpellingErrors As Boolean = True

        Friend Sub New(app As Application, Optional defaults As Boolean = True)
            Me.App = app
            mStyles = New Styles(Me)
            mVariables = New Variables(Me)
            mBookmarks = New Bookmarks(Me)
            mShapes = New Shapes(Me)
            mControls = New ContentControls(Me)
            Main = New Story(Me)
            LastSection = New Section(Me)
            mWindow = New Window(Me)
            If defaults Then mStyles.AddDefaults()
        End Sub

        Friend Sub Dirty()
            If Not Loading Then mSaved = False
        End Sub

        ' ---- paths (Windows paths work here too) ----

        Friend Shared Function Disk(p As String) As String
            If p Is Nothing Then Return p
            If IO.Path.DirectorySeparatorChar = "/"c Then Return p.Replace("\"c, "/"c)
            Return p
        End Function

        Friend Shared Function FileNameOf(p As String) As String
            If String.IsNullOrEmpty(p) Then Return ""
            Dim i = Math.Max(p.LastIndexOf("\"c), p.LastIndexOf("/"c))
            Return p.Substring(i + 1)
        End Function

        Friend Shared Function FolderOf(p As String) As String
            If String.IsNullOrEmpty(p) Then Return ""
            Dim i = Math.Max(p.LastIndexOf("\"c), p.LastIndexOf("/"c))
            Return If(i < 0, "", p.Substring(0, i))
        End Function

        Public ReadOnly Property FullName As String
            Get
                Return mFullName
            End Get
        End Property

        Friend Sub SetFullName(p As String)
            mFullName = p
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return FileNameOf(mFullName)
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                Return FolderOf(mFullName)
            End Get
        End Property

        Public Property Saved As Boolean
            Get
                Return mSaved
            End Get
            Set(value As Boolean)
                mSaved = value
            End Set
        End Property

        Public ReadOnly Property Application As Application
            Get
                Return App
            End Get
        End Property

        Public ReadOnly Property Parent As Application
            Get
                Return App
            End Get
        End Property

        ' ---- parts ----

        Friend Function AllStories() As List(Of Story)
            Dim res As New List(Of Story) From {Main}
            For Each s In SectionList()
                For i = 0 To 2
                    res.Add(s.Hdr(i).St)
                    res.Add(s.Ftr(i).St)
                Next
            Next
            For Each sh In mShapes.List
                res.Add(sh.TextFrame.St)
            Next
            Return res
        End Function

        Friend Function SectionList() As List(Of Section)
            Dim res As New List(Of Section)
            For i = 0 To Main.Length - 1
                If Main.Txt(i) = ChrW(12) AndAlso Main.Fm(i).Section IsNot Nothing Then res.Add(Main.Fm(i).Section)
            Next
            res.Add(LastSection)
            Return res
        End Function

        Friend Function SectionAt(p As Integer) As Section
            For i = p To Main.Length - 1
                If Main.Txt(i) = ChrW(12) AndAlso Main.Fm(i).Section IsNot Nothing Then Return Main.Fm(i).Section
            Next
            Return LastSection
        End Function

        Friend Function SectionIndexAt(p As Integer) As Integer
            Return SectionList().IndexOf(SectionAt(p)) + 1
        End Function

        Public ReadOnly Property Content As Range
            Get
                Return New Range(Main, 0, Main.Length)
            End Get
        End Property

        Public Function Range(Optional Start As Object = Nothing, Optional [End] As Object = Nothing) As Range
            Dim a = CInt(Arg(Start, 0))
            Dim b = CInt(Arg([End], Main.Length))
            Return New Range(Main, a, b)
        End Function

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return Content.Paragraphs
            End Get
        End Property

        Public ReadOnly Property Tables As Tables
            Get
                Return Content.Tables
            End Get
        End Property

        Public ReadOnly Property Characters As Characters
            Get
                Return Content.Characters
            End Get
        End Property

        Public ReadOnly Property Words As Characters
            Get
                Return Content.Words
            End Get
        End Property

        Public ReadOnly Property Sentences As Characters
            Get
                Return Content.Sentences
            End Get
        End Property

        Public ReadOnly Property Sections As Sections
            Get
                Return New Sections(Me)
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return Sections.PageSetup
            End Get
        End Property

        Public ReadOnly Property Styles As Styles
            Get
                Return mStyles
            End Get
        End Property

        Public ReadOnly Property Variables As Variables
            Get
                Return mVariables
            End Get
        End Property

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return mBookmarks
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return Content.Fields
            End Get
        End Property

        Public ReadOnly Property InlineShapes As InlineShapes
            Get
                Return Content.InlineShapes
            End Get
        End Property

        Public ReadOnly Property Shapes As Shapes
            Get
                Return mShapes
            End Get
        End Property

        Public ReadOnly Property ContentControls As ContentControls
            Get
                Return mControls
            End Get
        End Property

        Public ReadOnly Property TablesOfContents As TablesOfContents
            Get
                Return New TablesOfContents(Me)
            End Get
        End Property

        Public ReadOnly Property BuiltInDocumentProperties As DocumentProperties
            Get
                Return BuiltInProps
            End Get
        End Property

        Public ReadOnly Property CustomDocumentProperties As DocumentProperties
            Get
                Return CustomProps
            End Get
        End Property

        ' The main text and every header and footer with a text of its own.
        Public ReadOnly Property StoryRanges As StoryRanges
            Get
                Return New StoryRanges(Me)
            End Get
        End Property

        Friend Function StyleUsed(name As String) As Boolean
            For Each st In AllStories()
                For Each f In st.Fm
                    If String.Equals(f.Style, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(f.CharStyle, name, StringComparison.OrdinalIgnoreCase) Then Return True
                Next
            Next
            Return False
        End Function

        Friend Sub RestyleAll(oldName As String, newName As String)
            For Each st In AllStories()
                For Each f In st.Fm
                    If String.Equals(f.Style, oldName, StringComparison.OrdinalIgnoreCase) Then f.Style = newName
                    If String.Equals(f.CharStyle, oldName, StringComparison.OrdinalIgnoreCase) Then f.CharStyle = Nothing
                Next
                st.Version += 1
            Next
        End Sub

        ' ---- template ----

        Public Property AttachedTemplate As Object
            Get
                If String.IsNullOrEmpty(TemplatePath) Then Return App.NormalTemplate
                Return App.TemplateFor(TemplatePath, Me)
            End Get
            Set(value As Object)
                Dim p = If(TypeOf value Is Template, DirectCast(value, Template).FullName, CStr(value))
                If p <> "" AndAlso Not IO.File.Exists(Disk(p)) AndAlso App.TemplateFor(p, Me) Is Nothing Then Throw WordError("The document template " & p & " could not be found.")
                TemplatePath = p
                Dirty()
            End Set
        End Property

        Public Function CopyStylesFromTemplate(Template As String) As Object
            Dim src = DocumentFile.Load(App, Template)
            For Each s In src.Styles.Items()
                mStyles.Put(s.Copy(Me))
            Next
            Dirty()
            Return Nothing
        End Function

        Public Function UpdateStyles() As Object
            Dim t = TryCast(AttachedTemplate, Template)
            If t IsNot Nothing AndAlso t.Source IsNot Nothing Then
                For Each s In t.Source.Styles.Items()
                    mStyles.Put(s.Copy(Me))
                Next
            End If
            Return Nothing
        End Function

        ' ---- window, events ----

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return mWindow
            End Get
        End Property

        Public ReadOnly Property Windows As WindowList
            Get
                ' Always one window here, whereas in Word a document can have several windows open
                ' at once.
                Return New WindowList(New List(Of Window) From {mWindow})
            End Get
        End Property

        Public Function Activate() As Object
            App.Activate(Me)
            Return Nothing
        End Function

        Public Function [Select]() As Object
            mWindow.Selection.SetTo(Main, 0, Main.Length)
            Return Nothing
        End Function

        ' Printing asks DocumentBeforePrint first; a print that is not cancelled is counted.
        Public Function PrintOut(Optional Background As Object = Nothing, Optional Append As Object = Nothing, Optional Range As Object = Nothing,
                                 Optional OutputFileName As Object = Nothing, Optional From As Object = Nothing, Optional [To] As Object = Nothing,
                                 Optional Item As Object = Nothing, Optional Copies As Object = Nothing, Optional Pages As Object = Nothing,
                                 Optional PageType As Object = Nothing, Optional PrintToFile As Object = Nothing, Optional Collate As Object = Nothing,
                                 Optional FileName As Object = Nothing, Optional ActivePrinterMacGX As Object = Nothing, Optional ManualDuplexPrint As Object = Nothing,
                                 Optional PrintZoomColumn As Object = Nothing, Optional PrintZoomRow As Object = Nothing,
                                 Optional PrintZoomPaperWidth As Object = Nothing, Optional PrintZoomPaperHeight As Object = Nothing) As Object
            ' Nothing is printed and every argument is ignored; Word sends the document to the
            ' printer using them.
            If App.BeforePrint(Me) Then PrintCount += 1
            Return Nothing
        End Function

        ' ---- saving and closing ----

        Public Function Save() As Object
            ' Word shows the Save As dialog for a document that has never been saved; here it is
            ' written to the default documents folder instead, as its name plus ".docx", without
            ' asking.
            If String.IsNullOrEmpty(Path) Then
                Dim folder = App.Options.DefaultFilePath(WdDefaultFilePath.wdDocumentsPath)
                mFullName = folder & IO.Path.DirectorySeparatorChar & Name & ".docx"
            End If
            DocumentFile.Save(Me, mFullName)
            mSaved = True
            Return Nothing
        End Function

        Public Function SaveAs2(Optional FileName As Object = Nothing, Optional FileFormat As Object = Nothing, Optional LockComments As Object = Nothing,
                                Optional Password As Object = Nothing, Optional AddToRecentFiles As Object = Nothing, Optional WritePassword As Object = Nothing,
                                Optional ReadOnlyRecommended As Object = Nothing, Optional EmbedTrueTypeFonts As Object = Nothing,
                                Optional SaveNativePictureFormat As Object = Nothing, Optional SaveFormsData As Object = Nothing,
                                Optional SaveAsAOCELetter As Object = Nothing, Optional Encoding As Object = Nothing, Optional InsertLineBreaks As Object = Nothing,
                                Optional AllowSubstitutions As Object = Nothing, Optional LineEnding As Object = Nothing, Optional AddBiDiMarks As Object = Nothing,
                                Optional CompatibilityMode As Object = Nothing) As Object
            If Given(Password) Then Me.Password = CStr(Password)
            If Given(WritePassword) Then Me.WritePassword = CStr(WritePassword)
            If Given(ReadOnlyRecommended) Then Me.ReadOnlyRecommended = Truth(ReadOnlyRecommended)
            Dim fn = If(Given(FileName), CStr(FileName), mFullName)
            If FolderOf(fn) = "" Then fn = App.Options.DefaultFilePath(WdDefaultFilePath.wdDocumentsPath) & IO.Path.DirectorySeparatorChar & fn
            If FileNameOf(fn).IndexOf("."c) < 0 Then fn &= If(Given(FileFormat) AndAlso (CInt(FileFormat) = 15 OrElse CInt(FileFormat) = 14 OrElse CInt(FileFormat) = 1), ".dotm", ".docx")
            ' DocumentFile.Save is given no format, so FileFormat only picks the extension and the
            ' file is written the same way whatever is asked for, whereas Word saves in the
            ' requested format.
            DocumentFile.Save(Me, fn)
            mFullName = fn
            mSaved = True
            Return Nothing
        End Function

        Public Function SaveAs(Optional FileName As Object = Nothing, Optional FileFormat As Object = Nothing, Optional LockComments As Object = Nothing,
                               Optional Password As Object = Nothing, Optional AddToRecentFiles As Object = Nothing, Optional WritePassword As Object = Nothing,
                               Optional ReadOnlyRecommended As Object = Nothing, Optional EmbedTrueTypeFonts As Object = Nothing,
                               Optional SaveNativePictureFormat As Object = Nothing, Optional SaveFormsData As Object = Nothing,
                               Optional SaveAsAOCELetter As Object = Nothing, Optional Encoding As Object = Nothing, Optional InsertLineBreaks As Object = Nothing,
                               Optional AllowSubstitutions As Object = Nothing, Optional LineEnding As Object = Nothing, Optional AddBiDiMarks As Object = Nothing) As Object
            ' Only the first eight arguments are passed on; Encoding, InsertLineBreaks,
            ' AllowSubstitutions, LineEnding, AddBiDiMarks and the rest after EmbedTrueTypeFonts
            ' have no effect here.
            Return SaveAs2(FileName, FileFormat, LockComments, Password, AddToRecentFiles, WritePassword, ReadOnlyRecommended, EmbedTrueTypeFonts)
        End Function

        ' Closing saves as SaveChanges says (wdSaveChanges saves; the prompt is answered "don't save").
        Public Function Close(Optional SaveChanges As Object = Nothing, Optional OriginalFormat As Object = Nothing, Optional RouteDocument As Object = Nothing) As Object
            If CInt(Arg(SaveChanges, WdSaveOptions.wdPromptToSaveChanges)) = WdSaveOptions.wdSaveChanges AndAlso Not mSaved Then Save()
            App.Remove(Me)
            Return Nothing
        End Function

        Public Function Convert() As Object
            ' An empty body: the document is not converted, whereas Word converts it to the newest
            ' file format.
            Return Nothing
        End Function

        Public Function Undo(Optional Times As Object = Nothing) As Boolean
            ' Nothing is undone and False always comes back; Word undoes up to Times actions and
            ' returns True when it could.
            Return False
        End Function

        Public Function Redo(Optional Times As Object = Nothing) As Boolean
            ' Nothing is redone and False always comes back; Word redoes up to Times undone
            ' actions and returns True when it could.
            Return False
        End Function

        Public Function UndoClear() As Object
            ' Does nothing; Word empties the document's undo list.
            Return Nothing
        End Function

        Public Function Repaginate() As Object
            ' Does nothing; Word recalculates the document's page breaks.
            Return Nothing
        End Function

        Public Function Protect(Type As Integer, Optional NoReset As Object = Nothing, Optional Password As Object = Nothing, Optional UseIRM As Object = Nothing, Optional EnforceStyleLock As Object = Nothing) As Object
            ' Only the type is kept: Password, NoReset, UseIRM and EnforceStyleLock are ignored,
            ' so no password is asked for later, unlike in Word.
            ProtectionType = Type
            Return Nothing
        End Function

        Public Function Unprotect(Optional Password As Object = Nothing) As Object
            ' Any password, or none, removes protection here; Word raises an error when the
            ' document was protected with a password and the one given does not match.
            ProtectionType = -1
            Return Nothing
        End Function

        Public Function AcceptAllRevisions() As Object
            ' Does nothing; Word accepts every tracked revision in the document.
            Return Nothing
        End Function

        Public Property Compatibility(Type As Integer) As Boolean
            Get
                Dim v As Boolean
                Return compat.TryGetValue(Type, v) AndAlso v
            End Get
            Set(value As Boolean)
                compat(Type) = value
            End Set
        End Property

        ' Rough counts: words, characters, paragraphs, pages (as PageStarts counts them), lines (paragraphs).
        Public Function ComputeStatistics(Statistic As Integer, Optional IncludeFootnotesAndEndnotes As Object = Nothing) As Integer
            Dim txt = Main.Txt.ToString()
            Select Case Statistic
                Case 0 : Return txt.Split(New Char() {" "c, vbCr(0), vbTab(0), CellMark}, StringSplitOptions.RemoveEmptyEntries).Length
                Case 1, 1 : Return Main.Paras().Count
                Case 2 : Return Main.PageStarts().Count
                Case 3 : Return txt.Count(Function(c) Not Char.IsControl(c))
                Case 4 : Return Main.Paras().Count
                Case 5 : Return txt.Count(Function(c) Not Char.IsControl(c) AndAlso c <> " "c)
                Case Else : Return 0
            End Select
        End Function

        ' ---- go to ----

        ' Goes from the selection when it is in the main text, else from the start of the document.
        Public Function [GoTo](Optional What As Object = Nothing, Optional Which As Object = Nothing, Optional Count As Object = Nothing, Optional Name As Object = Nothing) As Range
            Dim sel = mWindow.Selection
            Return GoToPosition(If(sel.St Is Main, sel, Content), What, Which, Count, Name)
        End Function

        ' Where GoTo (What: wdGoToBookmark = -1, section 0, page 1, table 2, line 3, graphic 8,
        ' heading 11; Which: first 1, last -1, next 2, previous 3) lands.
        Friend Function GoToPosition(from As Range, What As Object, Which As Object, Count As Object, Name As Object) As Range
            Dim what1 = CInt(Arg(What, 1))
            If what1 = -1 Then
                Dim bm = mBookmarks.ByName(CStr(Name))
                Return bm.Range
            End If
            Dim starts As New List(Of Integer)
            Select Case what1
                Case 0
                    starts.AddRange(SectionList().Select(Function(s) s.Span()(0)))
                Case 1
                    starts.AddRange(Main.PageStarts())
                Case 2
                    starts.AddRange(Main.AllTables().Where(Function(t) Story.Depth(t) = 0).Select(Function(t) Main.SpanOf(t)(0)))
                Case 3
                    starts.AddRange(Main.Paras().Select(Function(sp) sp(0)))
                Case 8
                    For i = 0 To Main.Length - 1
                        If Main.Fm(i).Shape IsNot Nothing Then starts.Add(i)
                    Next
                Case 11
                    For Each sp In Main.Paras()
                        If CInt(If(mStyles.ParaValue(Main.Fm(sp(1) - 1).Style, "OutlineLevel"), 10)) < 10 Then starts.Add(sp(0))
                    Next
                Case Else
                    Return New Range(Main, from.S, from.S)
            End Select
            starts = starts.Distinct().OrderBy(Function(x) x).ToList()
            If starts.Count = 0 Then Return New Range(Main, from.S, from.S)
            Dim which1 = CInt(Arg(Which, If(Given(Count), 1, 2)))
            Dim n = CInt(Arg(Count, 1))
            Dim p As Integer
            Select Case which1
                Case 2
                    Dim after = starts.Where(Function(x) x > from.S).ToList()
                    p = If(after.Count >= n, after(n - 1), If(after.Count > 0, after.Last(), from.S))
                Case 3
                    Dim before = starts.Where(Function(x) x < from.S).ToList()
                    p = If(before.Count >= n, before(before.Count - n), If(before.Count > 0, before(0), from.S))
                Case -1
                    p = starts.Last()
                Case Else
                    p = starts(Math.Max(0, Math.Min(n, starts.Count) - 1))
            End Select
            p = Math.Min(p, Main.LastEditable())
            Return New Range(Main, p, p)
        End Function

        ' ---- tables of contents ----

        Friend Function TocFor(f As Field) As TableOfContents
            Dim t As TableOfContents = Nothing
            If Not tocs.TryGetValue(f, t) Then
                t = New TableOfContents With {.Fld = f}
                Dim m = Global.System.Text.RegularExpressions.Regex.Match(f.CodeText, "\\o\s+""(\d)-(\d)""")
                If m.Success Then
                    t.UpperHeadingLevel = CInt(m.Groups(1).Value)
                    t.LowerHeadingLevel = CInt(m.Groups(2).Value)
                End If
                tocs(f) = t
            End If
            Return t
        End Function

        ' The TOC field's result: one "text<tab>page" paragraph in style "TOC n" per heading.
        Friend Sub RebuildToc(f As Field)
            Dim w = f.Where()
            If w Is Nothing OrElse w.Item1 IsNot Main Then Return
            Dim toc = TocFor(f)
            Dim entries As New List(Of Tuple(Of String, Integer, Integer))
            Dim pages = Main.PageStarts()
            For Each sp In Main.Paras()
                Dim page = pages.FindLastIndex(Function(x) x <= sp(0)) + 1
                If sp(0) >= w.Item2 AndAlso sp(1) <= w.Item3 Then Continue For
                Dim lvl = CInt(If(mStyles.ParaValue(Main.Fm(sp(1) - 1).Style, "OutlineLevel"), 10))
                If Main.Fm(sp(1) - 1).Para IsNot Nothing AndAlso Main.Fm(sp(1) - 1).Para.ContainsKey("OutlineLevel") Then lvl = CInt(Main.Fm(sp(1) - 1).Para("OutlineLevel"))
                If lvl >= toc.UpperHeadingLevel AndAlso lvl <= toc.LowerHeadingLevel Then
                    Dim txt = New Range(Main, sp(0), sp(1)).Text.TrimEnd(vbCr(0), CellMark)
                    If txt.Trim().Length > 0 Then entries.Add(Tuple.Create(txt, lvl, page))
                End If
            Next
            Dim fr As New Fragment()
            Dim sb As New Global.System.Text.StringBuilder()
            Dim baseFmt = Main.Fm(w.Item2).Clone()
            baseFmt.Cell = Nothing
            If entries.Count = 0 Then
                Dim s = "No table of contents entries found."
                For Each c In s
                    fr.Fmts.Add(baseFmt.Clone())
                Next
                sb.Append(s)
            Else
                For k = 0 To entries.Count - 1
                    Dim e = entries(k)
                    Dim s = e.Item1 & vbTab & e.Item3.ToString() & If(k < entries.Count - 1, vbCr, "")
                    For Each c In s
                        Dim cf = baseFmt.Clone()
                        cf.Style = "TOC " & e.Item2.ToString()
                        fr.Fmts.Add(cf)
                    Next
                    sb.Append(s)
                Next
            End If
            fr.Text = sb.ToString()
            Main.RemoveRaw(w.Item2, w.Item3)
            Main.InsertRaw(w.Item2, fr.Text, fr.Fmts)
            ' the paragraph mark after the field ends the last entry
            Dim after = w.Item2 + fr.Text.Length
            If entries.Count > 0 AndAlso after < Main.Length AndAlso Main.Txt(after) = vbCr(0) Then Main.Fm(after).Style = "TOC " & entries(entries.Count - 1).Item2.ToString()
        End Sub
    End Class

    ' The main text and each header/footer with a text of its own, by WdStoryType.
    Public Class StoryRanges
        Inherits WordCollection(Of Range)

        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Friend Overrides Function Items() As List(Of Range)
            Dim res As New List(Of Range) From {doc.Content}
            Dim seen As New HashSet(Of Integer)
            For Each s In doc.SectionList()
                For Each hf In s.Hdr.Concat(s.Ftr)
                    If Not hf.Link AndAlso seen.Add(hf.StoryKind) Then res.Add(hf.Range)
                Next
            Next
            Return res
        End Function

        ' Item(WdStoryType): the first story of that type.
        Default Public Shadows ReadOnly Property Item(Index As Object) As Range
            Get
                Return OfType(CInt(Index))
            End Get
        End Property

        Friend Function OfType(kind As Integer) As Range
            If kind = 1 Then Return doc.Content
            For Each s In doc.SectionList()
                For Each hf In s.Hdr.Concat(s.Ftr)
                    If hf.StoryKind = kind AndAlso Not hf.Link Then Return hf.Range
                Next
            Next
            Throw NoMember()
        End Function
    End Class
End Namespace
