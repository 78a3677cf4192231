' Stands in for Word's Section, Sections, HeaderFooter, HeadersFooters and Paragraph(s). Sections
' end at section breaks (the break character carries the section before it, the last section is
' the document's own); each section has three headers and three footers with their own stories.
Namespace Microsoft.Office.Interop.Word

    Public Class Section
        Friend Doc As Document
        Private ReadOnly mPageSetup As New PageSetup()
        Private ReadOnly mBorders As New Borders()
        Friend ReadOnly Hdr(2) As HeaderFooter
        Friend ReadOnly Ftr(2) As HeaderFooter

        Public Property ProtectedForForms As Boolean

        Friend Sub New(doc As Document)
            Me.Doc = doc
            For i = 0 To 2
                Hdr(i) = New HeaderFooter(Me, i + 1, True)
                Ftr(i) = New HeaderFooter(Me, i + 1, False)
            Next
        End Sub

        ' A copy of this section (page setup, borders, header and footer texts and links).
        Friend Function Copy() As Section
            Dim s As New Section(Doc)
            s.mPageSetup.CopyFrom(mPageSetup)
            s.mBorders.CopyFrom(mBorders)
            For i = 0 To 2
                s.Hdr(i).CopyFrom(Hdr(i))
                s.Ftr(i).CopyFrom(Ftr(i))
            Next
            Return s
        End Function

        ' A section break put into this section: the text before it becomes a section like this
        ' one, and this section's headers now follow the one before.
        Friend Function Split() As Section
            Dim first = Copy()
            For i = 0 To 2
                Hdr(i).Link = True
                Ftr(i).Link = True
            Next
            Return first
        End Function

        Friend Function Span() As Integer()
            Dim st = Doc.Main
            Dim a = 0
            For i = 0 To st.Length - 1
                If st.Txt(i) = ChrW(12) AndAlso st.Fm(i).Section IsNot Nothing Then
                    If st.Fm(i).Section Is Me Then Return {a, i + 1}
                    a = i + 1
                End If
            Next
            Return {a, st.Length}
        End Function

        Public ReadOnly Property Range As Range
            Get
                Dim sp = Span()
                Return New Range(Doc.Main, sp(0), sp(1))
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return Doc.SectionList().IndexOf(Me) + 1
            End Get
        End Property

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return mPageSetup
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return mBorders
            End Get
        End Property

        Public ReadOnly Property Headers As HeadersFooters
            Get
                Return New HeadersFooters(Hdr)
            End Get
        End Property

        Public ReadOnly Property Footers As HeadersFooters
            Get
                Return New HeadersFooters(Ftr)
            End Get
        End Property
    End Class

    Public Class HeaderFooter
        Friend ReadOnly Sec As Section
        Friend ReadOnly Kind As Integer
        Friend ReadOnly Header As Boolean
        Friend St As Story
        Friend Link As Boolean
        Private mExists As Boolean

        Friend Sub New(sec As Section, kind As Integer, header As Boolean)
            Me.Sec = sec
            Me.Kind = kind
            Me.Header = header
            St = New Story(sec.Doc) With {.Owner = Me}
            St.Fm(0).Style = If(header, "Header", "Footer")
            mExists = (kind = 1)
        End Sub

        Friend Sub CopyFrom(o As HeaderFooter)
            St = New Story(Sec.Doc, False) With {.Owner = Me}
            St.InsertFragment(0, o.St.Extract(0, o.St.Length))
            Link = o.Link
            mExists = o.mExists
        End Sub

        ' Word's story type numbers for headers and footers.
        Friend ReadOnly Property StoryKind As Integer
            Get
                Select Case Kind
                    Case 1 : Return If(Header, 7, 9)
                    Case 2 : Return If(Header, 10, 11)
                    Case Else : Return If(Header, 6, 8)
                End Select
            End Get
        End Property

        ' The header or footer whose text shows here: a linked one shows the previous section's.
        Friend Function Resolved() As HeaderFooter
            If Not Link Then Return Me
            Dim secs = Sec.Doc.SectionList()
            Dim i = secs.IndexOf(Sec)
            If i <= 0 Then Return Me
            Dim prev = secs(i - 1)
            Return If(Header, prev.Hdr(Kind - 1), prev.Ftr(Kind - 1)).Resolved()
        End Function

        Public ReadOnly Property Range As Range
            Get
                Dim r = Resolved()
                Return New Range(r.St, 0, r.St.Length)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return Kind
            End Get
        End Property

        Public ReadOnly Property IsHeader As Boolean
            Get
                Return Header
            End Get
        End Property

        Public Property LinkToPrevious As Boolean
            Get
                Return Link AndAlso Sec.Index > 1
            End Get
            Set(value As Boolean)
                If Link AndAlso Not value Then
                    Dim src = Resolved()
                    Link = False
                    If src IsNot Me Then
                        St = New Story(Sec.Doc, False) With {.Owner = Me}
                        St.InsertFragment(0, src.St.Extract(0, src.St.Length))
                    End If
                Else
                    Link = value
                End If
                Sec.Doc.Dirty()
            End Set
        End Property

        Public Property Exists As Boolean
            Get
                Select Case Kind
                    Case 1 : Return True
                    Case 2 : Return mExists OrElse Sec.PageSetup.DifferentFirstPageHeaderFooter <> 0
                    Case Else : Return mExists OrElse Sec.PageSetup.OddAndEvenPagesHeaderFooter <> 0
                End Select
            End Get
            Set(value As Boolean)
                mExists = value
            End Set
        End Property

        Public ReadOnly Property Shapes As Shapes
            Get
                Return Sec.Doc.Shapes
            End Get
        End Property
    End Class

    Public Class HeadersFooters
        Inherits ListCollection(Of HeaderFooter)

        Friend Sub New(arr As HeaderFooter())
            MyBase.New(arr.ToList())
        End Sub
    End Class

    Public Class Sections
        Inherits WordCollection(Of Section)

        Private ReadOnly doc As Document
        Private ReadOnly within As Range

        Friend Sub New(doc As Document, Optional within As Range = Nothing)
            Me.doc = doc
            Me.within = within
        End Sub

        Friend Overrides Function Items() As List(Of Section)
            Dim l = doc.SectionList()
            If within Is Nothing OrElse within.St IsNot doc.Main Then Return l
            Return l.Where(Function(s) within.Overlaps(s.Span())).ToList()
        End Function

        Public Function Add(Optional Range As Object = Nothing, Optional Start As Object = Nothing) As Section
            Dim r As Range = If(Given(Range), DirectCast(Range, Range), New Range(doc.Main, doc.Main.LastEditable(), doc.Main.LastEditable()))
            r.InsertBreak(If(Given(Start), CInt(Start), 2))
            Return doc.SectionAt(r.S)
        End Function

        Public ReadOnly Property PageSetup As PageSetup
            Get
                Return New PageSetup With {.Targets = Items().Select(Function(s) CType(s.PageSetup, PlainProps)).ToList()}
            End Get
        End Property
    End Class

    Public Class Paragraph
        Private ReadOnly rng As Range

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return New Range(rng.St, rng.S, rng.E)
            End Get
        End Property

        Public Property Style As Object
            Get
                Return Range.Style
            End Get
            Set(value As Object)
                Range.Style = value
            End Set
        End Property

        ''' <summary>
        ''' Setting Format does nothing in this stub, and the assigned value is ignored. In Word,
        ''' assigning a ParagraphFormat to Paragraph.Format applies its settings to the paragraph.
        ''' </summary>
        Public Property Format As ParagraphFormat
            Get
                Return Range.ParagraphFormat
            End Get
            Set(value As ParagraphFormat)
            End Set
        End Property

        Public ReadOnly Property ParagraphFormat As ParagraphFormat
            Get
                Return Range.ParagraphFormat
            End Get
        End Property

        Public Property Alignment As Integer
            Get
                Return Range.ParagraphFormat.Alignment
            End Get
            Set(value As Integer)
                Range.ParagraphFormat.Alignment = value
            End Set
        End Property

        Public Property OutlineLevel As Integer
            Get
                Return Range.ParagraphFormat.OutlineLevel
            End Get
            Set(value As Integer)
                Range.ParagraphFormat.OutlineLevel = value
            End Set
        End Property

        Public Property SpaceBefore As Single
            Get
                Return Range.ParagraphFormat.SpaceBefore
            End Get
            Set(value As Single)
                Range.ParagraphFormat.SpaceBefore = value
            End Set
        End Property

        Public Property SpaceAfter As Single
            Get
                Return Range.ParagraphFormat.SpaceAfter
            End Get
            Set(value As Single)
                Range.ParagraphFormat.SpaceAfter = value
            End Set
        End Property

        Public Property KeepWithNext As Integer
            Get
                Return Range.ParagraphFormat.KeepWithNext
            End Get
            Set(value As Integer)
                Range.ParagraphFormat.KeepWithNext = value
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return Range.Borders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return Range.Shading
            End Get
        End Property

        Public Function [Next](Optional Count As Object = Nothing) As Paragraph
            Return Walk(CInt(Arg(Count, 1)))
        End Function

        Public Function Previous(Optional Count As Object = Nothing) As Paragraph
            Return Walk(-CInt(Arg(Count, 1)))
        End Function

        Private Function Walk(n As Integer) As Paragraph
            Dim l = rng.St.Paras()
            Dim i = l.FindIndex(Function(sp) sp(0) <= rng.S AndAlso rng.S < sp(1)) + n
            If i < 0 OrElse i >= l.Count Then Return Nothing
            Return New Paragraph(New Range(rng.St, l(i)(0), l(i)(1)))
        End Function

        Public Function [Select]() As Object
            Return Range.Select()
        End Function
    End Class

    Public Class Paragraphs
        Inherits WordCollection(Of Paragraph)

        Private ReadOnly rng As Range

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Friend Overrides Function Items() As List(Of Paragraph)
            Return rng.ParaSpans().Select(Function(sp) New Paragraph(New Range(rng.St, sp(0), sp(1)))).ToList()
        End Function

        Public Function Add(Optional Range As Object = Nothing) As Paragraph
            Dim r As Range = If(Given(Range), DirectCast(Range, Range), New Range(rng.St, rng.St.LastEditable(), rng.St.LastEditable()))
            r.InsertParagraphBefore()
            Return New Paragraph(New Range(r.St, r.S, r.S + 1))
        End Function

        Public Property Style As Object
            Get
                Return rng.Style
            End Get
            Set(value As Object)
                rng.Style = value
            End Set
        End Property

        Public ReadOnly Property Format As ParagraphFormat
            Get
                Return rng.ParagraphFormat
            End Get
        End Property

        Public Property Alignment As Integer
            Get
                Return rng.ParagraphFormat.Alignment
            End Get
            Set(value As Integer)
                rng.ParagraphFormat.Alignment = value
            End Set
        End Property
    End Class
End Namespace
