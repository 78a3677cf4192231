' Stands in for Word's pictures: InlineShape(s) (one Chr(1) character in the text carrying the
' picture's file, size read from the image, alt text, title, outline), floating Shape(s) (anchored
' to a range; text boxes hold a story of their own) and ShapeRange.
Namespace Microsoft.Office.Interop.Word

    Friend Module PictureFiles
        ' The picture's size in points (96 dpi), read from the file; 0 when it can't be read.
        Public Function SizeOf(path As String) As Single()
            Try
                Using fs = IO.File.OpenRead(Document.Disk(path))
                    Dim b(29) As Byte
                    Dim n = fs.Read(b, 0, 30)
                    If n >= 24 AndAlso b(0) = &H89 AndAlso b(1) = &H50 Then
                        Dim w = (CInt(b(16)) << 24) Or (CInt(b(17)) << 16) Or (CInt(b(18)) << 8) Or b(19)
                        Dim h = (CInt(b(20)) << 24) Or (CInt(b(21)) << 16) Or (CInt(b(22)) << 8) Or b(23)
                        Return {w * 0.75F, h * 0.75F}
                    End If
                    If n >= 10 AndAlso b(0) = AscW("G"c) AndAlso b(1) = AscW("I"c) Then
                        Return {(b(6) Or (CInt(b(7)) << 8)) * 0.75F, (b(8) Or (CInt(b(9)) << 8)) * 0.75F}
                    End If
                    If n >= 26 AndAlso b(0) = AscW("B"c) AndAlso b(1) = AscW("M"c) Then
                        Return {BitConverter.ToInt32(b, 18) * 0.75F, Math.Abs(BitConverter.ToInt32(b, 22)) * 0.75F}
                    End If
                End Using
                Using img = Global.System.Drawing.Image.FromFile(Document.Disk(path))
                    Return {img.Width * 72.0F / img.HorizontalResolution, img.Height * 72.0F / img.VerticalResolution}
                End Using
            Catch
                Return {0, 0}
            End Try
        End Function

        Public Function Check(path As String)
            If Not String.IsNullOrEmpty(path) Then PlaceGdiFile(path)
            If String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(Document.Disk(path)) Then Throw WordError("The file " & path & " could not be found.")
            Return Nothing
        End Function

        <Global.System.Runtime.InteropServices.DllImport("libc")>
        Private Function rename(oldpath As String, newpath As String) As Integer
        End Function

        ' Under Mono, Image.Save hands a Windows path to the native GDI+ as it is, which writes one
        ' file named with the backslashes beside the path's last "/" folder. Such a file (the add-in
        ' saves its icons to temp folders so) is moved to the place the path names.
        Private Sub PlaceGdiFile(path As String)
            Dim disk = Document.Disk(path)
            Dim cut = path.LastIndexOf("/"c)
            If disk = path OrElse cut < 0 OrElse IO.File.Exists(disk) OrElse Not IO.Directory.Exists(IO.Path.GetDirectoryName(disk)) Then Exit Sub
            If IO.Directory.GetFiles(path.Substring(0, cut + 1)).Contains(path) Then rename(path, disk)
        End Sub
    End Module

    Public Class LinkFormat
        Friend Shape As InlineShape

        Public ReadOnly Property SourceFullName As String
            Get
                Return Shape.FileName
            End Get
        End Property

        Public ReadOnly Property SourceName As String
            Get
                Return Document.FileNameOf(Shape.FileName)
            End Get
        End Property

        Public ReadOnly Property SourcePath As String
            Get
                Return Document.FolderOf(Shape.FileName)
            End Get
        End Property

        Public Property SavePictureWithDocument As Boolean
            Get
                Return Shape.Saved
            End Get
            Set(value As Boolean)
                Shape.Saved = value
            End Set
        End Property

        Public Function BreakLink() As Object
            Shape.Linked = False
            Shape.Saved = True
            Return Nothing
        End Function

        ''' <summary>
        ''' Update does nothing in this stub and returns Nothing, whereas Word's LinkFormat.Update
        ''' reloads the linked picture from its source file.
        ''' </summary>
        Public Function Update() As Object
            Return Nothing
        End Function
    End Class

    Public Class InlineShape
        Friend Doc As Document
        Friend FileName As String = ""
        Friend Linked As Boolean
        Friend Saved As Boolean = True
        Friend OrigW As Single
        Friend OrigH As Single
        Private mW As Single
        Private mH As Single
        Private ReadOnly mLine As New LineFormat()
        Private ReadOnly mShadow As New ShadowFormat()
        Private ReadOnly mBorders As New Borders()

        Public Property AlternativeText As String = ""
        Public Property Title As String = ""
        Public Property LockAspectRatio As Integer = -1
        Private mScaleW As Single = 100
        Private mScaleH As Single = 100

        Friend Sub New(doc As Document, file As String, linked As Boolean, saved As Boolean)
            Me.Doc = doc
            FileName = file
            Me.Linked = linked
            Me.Saved = saved
            Dim sz = PictureFiles.SizeOf(file)
            OrigW = sz(0) : OrigH = sz(1)
            mW = OrigW : mH = OrigH
        End Sub

        Friend Sub Bind(d As Document)
            Doc = d
        End Sub

        Private Sub New()
        End Sub

        Friend Function Copy() As InlineShape
            Dim c As New InlineShape() With {.Doc = Doc, .FileName = FileName, .Linked = Linked, .Saved = Saved, .OrigW = OrigW, .OrigH = OrigH,
                                             .mW = mW, .mH = mH, .mScaleW = mScaleW, .mScaleH = mScaleH, .AlternativeText = AlternativeText,
                                             .Title = Title, .LockAspectRatio = LockAspectRatio}
            c.mLine.CopyFrom(mLine)
            c.mShadow.CopyFrom(mShadow)
            c.mBorders.CopyFrom(mBorders)
            Return c
        End Function

        Friend Sub SetSize(w As Single, h As Single)
            mW = w : mH = h
            If OrigW > 0 Then mScaleW = mW * 100 / OrigW
            If OrigH > 0 Then mScaleH = mH * 100 / OrigH
        End Sub

        ' Percent of the picture's own size; with the aspect ratio locked the other side follows.
        Public Property ScaleWidth As Single
            Get
                Return mScaleW
            End Get
            Set(value As Single)
                mScaleW = value
                mW = OrigW * value / 100
                If LockAspectRatio <> 0 Then
                    mScaleH = value
                    mH = OrigH * value / 100
                End If
            End Set
        End Property

        Public Property ScaleHeight As Single
            Get
                Return mScaleH
            End Get
            Set(value As Single)
                mScaleH = value
                mH = OrigH * value / 100
                If LockAspectRatio <> 0 Then
                    mScaleW = value
                    mW = OrigW * value / 100
                End If
            End Set
        End Property

        Friend ReadOnly Property LineStore As LineFormat
            Get
                Return mLine
            End Get
        End Property

        Public ReadOnly Property Type As WdInlineShapeType
            Get
                Return If(Linked, WdInlineShapeType.wdInlineShapeLinkedPicture, WdInlineShapeType.wdInlineShapePicture)
            End Get
        End Property

        Public Property Width As Single
            Get
                Return mW
            End Get
            Set(value As Single)
                SetSize(value, If(LockAspectRatio <> 0 AndAlso mW > 0, mH * value / mW, mH))
                Doc.Dirty()
            End Set
        End Property

        Public Property Height As Single
            Get
                Return mH
            End Get
            Set(value As Single)
                SetSize(If(LockAspectRatio <> 0 AndAlso mH > 0, mW * value / mH, mW), value)
                Doc.Dirty()
            End Set
        End Property

        Public ReadOnly Property Line As LineFormat
            Get
                Return mLine
            End Get
        End Property

        Public ReadOnly Property Shadow As ShadowFormat
            Get
                Return mShadow
            End Get
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return mBorders
            End Get
        End Property

        Public ReadOnly Property LinkFormat As LinkFormat
            Get
                If Not Linked Then Return Nothing
                Return New LinkFormat With {.Shape = Me}
            End Get
        End Property

        Friend Function Where() As Tuple(Of Story, Integer)
            For Each st In Doc.AllStories()
                For i = 0 To st.Length - 1
                    If st.Fm(i).Shape Is Me Then Return Tuple.Create(st, i)
                Next
            Next
            Throw WordError("Object has been deleted.")
        End Function

        Public ReadOnly Property Range As Range
            Get
                Dim w = Where()
                Return New Range(w.Item1, w.Item2, w.Item2 + 1)
            End Get
        End Property

        Public Function [Select]() As Object
            Return Range.Select()
        End Function

        Public Function Delete() As Object
            Dim w = Where()
            w.Item1.RemoveRaw(w.Item2, w.Item2 + 1)
            Return Nothing
        End Function

        ' Back to the picture's own size.
        Public Function Reset() As Object
            mW = OrigW : mH = OrigH
            mScaleW = 100 : mScaleH = 100
            Return Nothing
        End Function

        ' Takes the picture out of the text as a floating shape anchored where it stood.
        Public Function ConvertToShape() As Shape
            Dim w = Where()
            Dim sh = Doc.Shapes.Make(New Range(w.Item1, w.Item2, w.Item2), 13)
            sh.FileName = FileName
            sh.Width = mW : sh.Height = mH
            sh.AlternativeText = AlternativeText
            sh.Title = Title
            w.Item1.RemoveRaw(w.Item2, w.Item2 + 1)
            Return sh
        End Function
    End Class

    Public Class InlineShapes
        Inherits WordCollection(Of InlineShape)

        Private ReadOnly rng As Range

        Friend Sub New(r As Range)
            rng = r
        End Sub

        Friend Overrides Function Items() As List(Of InlineShape)
            Dim res As New List(Of InlineShape)
            For i = rng.S To Math.Min(rng.E, rng.St.Length) - 1
                If rng.St.Fm(i).Shape IsNot Nothing Then res.Add(rng.St.Fm(i).Shape)
            Next
            Return res
        End Function

        ' Puts the picture at Range (or this collection's range), replacing what is there.
        Public Function AddPicture(FileName As String, Optional LinkToFile As Object = Nothing, Optional SaveWithDocument As Object = Nothing, Optional Range As Object = Nothing) As InlineShape
            PictureFiles.Check(FileName)
            Dim r As Range = If(Given(Range), DirectCast(Range, Range), rng)
            Dim st = r.St
            Dim a = r.S
            Dim replacing = r.E > r.S
            st.Delete(a, r.E)
            a = Math.Min(a, st.LastEditable())
            Dim sh As New InlineShape(st.Doc, FileName, Truth(LinkToFile), Not Given(SaveWithDocument) OrElse Truth(SaveWithDocument))
            Dim f = st.TextFmt(a)
            f.Shape = sh
            st.InsertRaw(a, ChrW(1), New List(Of CharFmt) From {f})
            ' a picture that replaces a span takes its place in the range; a picture put at the
            ' insertion point leaves the insertion point after it, as typing does
            If replacing Then
                r.S = a : r.E = a + 1
            ElseIf TypeOf r Is Selection Then
                r.S = a + 1 : r.E = a + 1
            End If
            Return sh
        End Function
    End Class

    Public Class TextFrame
        Friend St As Story

        Public ReadOnly Property TextRange As Range
            Get
                Return New Range(St, 0, St.Length)
            End Get
        End Property

        Public ReadOnly Property HasText As Boolean
            Get
                Return St.Txt.ToString().Trim(vbCr(0), " "c).Length > 0
            End Get
        End Property

        Public Property MarginLeft As Single
        Public Property MarginRight As Single
        Public Property MarginTop As Single
        Public Property MarginBottom As Single
        Public Property AutoSize As Integer
        Public Property WordWrap As Integer = -1
    End Class

    Public Class WrapFormat
        Public Property Type As Integer
        Public Property Side As Integer
        Public Property DistanceTop As Single
        Public Property DistanceBottom As Single
        Public Property DistanceLeft As Single
        Public Property DistanceRight As Single
        Public Property AllowOverlap As Integer
    End Class

    ' A floating shape: a picture (msoPicture = 13) or a text box (msoTextBox = 17).
    Public Class Shape
        Friend Doc As Document
        Friend Anchor0 As Range
        Friend FileName As String = ""
        Private ReadOnly mLine As New LineFormat()
        Private ReadOnly mShadow As New ShadowFormat()
        Private ReadOnly mFrame As New TextFrame()
        Private ReadOnly mWrap As New WrapFormat()

        Public Property Type As Integer = 13
        Public Property Name As String = ""
        Public Property Width As Single
        Public Property Height As Single
        Public Property Left As Single
        Public Property Top As Single
        Public Property LockAspectRatio As Integer = -1
        Public Property AlternativeText As String = ""
        Public Property Title As String = ""
        Public Property RelativeHorizontalPosition As Integer
        Public Property RelativeVerticalPosition As Integer
        Public Property Visible As Integer = -1

        Friend Sub New(doc As Document, anchor As Range, type As Integer)
            Me.Doc = doc
            Anchor0 = anchor
            Me.Type = type
            mFrame.St = New Story(doc)
        End Sub

        Public ReadOnly Property Anchor As Range
            Get
                Return New Range(Anchor0.St, Anchor0.S, Anchor0.S)
            End Get
        End Property

        Public ReadOnly Property TextFrame As TextFrame
            Get
                Return mFrame
            End Get
        End Property

        Public ReadOnly Property Line As LineFormat
            Get
                Return mLine
            End Get
        End Property

        Public ReadOnly Property Shadow As ShadowFormat
            Get
                Return mShadow
            End Get
        End Property

        Public ReadOnly Property WrapFormat As WrapFormat
            Get
                Return mWrap
            End Get
        End Property

        Public Function Delete() As Object
            Doc.Shapes.List.Remove(Me)
            Doc.Dirty()
            Return Nothing
        End Function

        ''' <summary>
        ''' This selects the collapsed anchor range and ignores Replace. In Word, Select selects the
        ''' shape itself, and Replace decides whether the shape replaces the current selection or is
        ''' added to it.
        ''' </summary>
        Public Function [Select](Optional Replace As Object = Nothing) As Object
            Anchor.Select()
            Return Nothing
        End Function

        ' A picture goes into the text at its anchor; a text box's text does.
        Public Function ConvertToInlineShape() As InlineShape
            Dim st = Anchor0.St
            Dim a = Math.Min(Anchor0.S, st.LastEditable())
            Dim ish As InlineShape = Nothing
            If Type = 17 Then
                st.InsertFragment(a, mFrame.St.Extract(0, mFrame.St.LastEditable()))
            Else
                ish = New InlineShape(Doc, FileName, False, True) With {.AlternativeText = AlternativeText, .Title = Title}
                If Width > 0 Then ish.SetSize(Width, Height)
                Dim f = st.TextFmt(a)
                f.Shape = ish
                st.InsertRaw(a, ChrW(1), New List(Of CharFmt) From {f})
            End If
            Doc.Shapes.List.Remove(Me)
            Return ish
        End Function

        ' A copy of the shape, its text box text included, anchored at r.
        Friend Function CopyTo(r As Range) As Shape
            Dim s = r.St.Doc.Shapes.Make(r, Type)
            s.FileName = FileName : s.Width = Width : s.Height = Height : s.Left = Left : s.Top = Top
            s.AlternativeText = AlternativeText : s.Title = Title
            s.TextFrame.St.InsertFragment(0, mFrame.St.Extract(0, mFrame.St.LastEditable()))
            Return s
        End Function

        ''' <summary>
        ''' ZOrder ignores its command and changes nothing here. In Word it moves the shape in front
        ''' of or behind other shapes or the text.
        ''' </summary>
        Public Function ZOrder(ZOrderCmd As Integer) As Object
            Return Nothing
        End Function
    End Class

    Public Class Shapes
        Inherits ListCollection(Of Shape)

        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Friend Overrides Function ByName(name As String) As Shape
            Return Found(List.FirstOrDefault(Function(x) x.Name = name))
        End Function

        Friend Function Make(anchor As Range, type As Integer) As Shape
            Dim s As New Shape(doc, New Range(anchor.St, anchor.S, anchor.S), type) With {.Name = If(type = 17, "Text Box ", "Picture ") & (List.Count + 1).ToString()}
            List.Add(s)
            doc.Dirty()
            Return s
        End Function

        Friend Function AnchoredIn(r As Range) As List(Of Shape)
            Return List.Where(Function(s) s.Anchor0.St Is r.St AndAlso s.Anchor0.S >= r.S AndAlso (s.Anchor0.S < r.E OrElse (r.S = r.E AndAlso s.Anchor0.S = r.S))).ToList()
        End Function

        Private Function AnchorOf(Anchor As Object) As Range
            If Given(Anchor) Then Return DirectCast(Anchor, Range)
            Return doc.ActiveWindow.Selection.Range
        End Function

        ''' <summary>
        ''' LinkToFile and SaveWithDocument are ignored, so the new shape is never linked to its
        ''' file. Word links the picture when LinkToFile is True.
        ''' </summary>
        Public Function AddPicture(FileName As String, Optional LinkToFile As Object = Nothing, Optional SaveWithDocument As Object = Nothing, Optional Left As Object = Nothing,
                                   Optional Top As Object = Nothing, Optional Width As Object = Nothing, Optional Height As Object = Nothing, Optional Anchor As Object = Nothing) As Shape
            PictureFiles.Check(FileName)
            Dim s = Make(AnchorOf(Anchor), 13)
            s.FileName = FileName
            Dim sz = PictureFiles.SizeOf(FileName)
            s.Width = CSng(Arg(Width, sz(0))) : s.Height = CSng(Arg(Height, sz(1)))
            s.Left = CSng(Arg(Left, 0)) : s.Top = CSng(Arg(Top, 0))
            Return s
        End Function

        ''' <summary>
        ''' Orientation is ignored here, whereas Word sets the text box's text orientation from it.
        ''' </summary>
        Public Function AddTextbox(Orientation As Integer, Left As Single, Top As Single, Width As Single, Height As Single, Optional Anchor As Object = Nothing) As Shape
            Dim s = Make(AnchorOf(Anchor), 17)
            s.Left = Left : s.Top = Top : s.Width = Width : s.Height = Height
            Return s
        End Function

        ''' <summary>
        ''' SelectAll does nothing in this stub, whereas Word's Shapes.SelectAll selects every shape
        ''' in the collection.
        ''' </summary>
        Public Function SelectAll() As Object
            Return Nothing
        End Function
    End Class

    ' Several shapes (floating or inline) at once: what is set goes to each of them.
    Public Class ShapeRange
        Inherits ListCollection(Of Object)

        Friend Sub New(items As IEnumerable(Of Object))
            MyBase.New(items.ToList())
        End Sub

        Public ReadOnly Property Line As LineFormat
            Get
                Return New LineFormat With {.Targets = list.Select(Function(x) CType(CallByName(x, "Line", CallType.Get), PlainProps)).ToList()}
            End Get
        End Property

        Public Property Width As Single
            Get
                Return CSng(FirstOr(Function(x) CallByName(x, "Width", CallType.Get)))
            End Get
            Set(value As Single)
                SetEach(Sub(x) CallByName(x, "Width", CallType.Let, value))
            End Set
        End Property

        Public Property Height As Single
            Get
                Return CSng(FirstOr(Function(x) CallByName(x, "Height", CallType.Get)))
            End Get
            Set(value As Single)
                SetEach(Sub(x) CallByName(x, "Height", CallType.Let, value))
            End Set
        End Property

        Public Property LockAspectRatio As Integer
            Get
                Return CInt(FirstOr(Function(x) CallByName(x, "LockAspectRatio", CallType.Get)))
            End Get
            Set(value As Integer)
                SetEach(Sub(x) CallByName(x, "LockAspectRatio", CallType.Let, value))
            End Set
        End Property

        Public Function ConvertToInlineShape() As InlineShape
            Dim res As InlineShape = Nothing
            For Each x In list.OfType(Of Shape)()
                res = x.ConvertToInlineShape()
            Next
            Return res
        End Function

        Public Function Delete() As Object
            For Each x In list
                CallByName(x, "Delete", CallType.Method)
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Select does nothing and ignores Replace here, whereas Word selects the shapes in the
        ''' range.
        ''' </summary>
        Public Function [Select](Optional Replace As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class
End Namespace
