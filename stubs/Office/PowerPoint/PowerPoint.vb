' Stand-in for PowerPoint (Microsoft.Office.Interop.PowerPoint): the program, its open
' presentations and their slides with title, body text and speaker notes.
'
' PowerPoint runs once on a machine: while it runs (until Quit), every New Application is a
' handle on that same program and sees the same open presentations.
'
' A presentation file, whatever its extension (.pptx, .pptm, .ppt), is this XML. width and height
' are the slide size in points (960 x 540 when left out); title, body and notes may each be left
' out; each line of body or notes is one paragraph (TextRange.Text joins them with vbCr).
'   <presentation width="960" height="540">
'     <slide>
'       <title>Course overview</title>
'       <body>Why we are here
'       Where we are going</body>
'       <notes>SAY: Welcome everyone.
'       ASK: What do you expect from today?</notes>
'     </slide>
'     <slide name="Closing"><title>Questions</title></slide>
'   </presentation>
'
' Export renders nothing: it writes a plain white picture per slide, sized from the slide size and
' the resolution PowerPoint reads from HKCU\Software\Microsoft\Office\<Version>\PowerPoint\Options,
' ExportBitmapResolution (96 dpi when unset). Presentation.Export(folder, "PNG") writes
' folder\Slide1.PNG, folder\Slide2.PNG, ...
Imports System.Linq
Imports System.Runtime.InteropServices
Imports System.Xml.Linq
Imports Microsoft.Office.Core

Namespace Microsoft.Office.Interop.PowerPoint

    <ProgId("PowerPoint.Application")>
    Partial Public Class Application
        Private Shared running As Presentations

        Public ReadOnly Property Presentations As Presentations
        Public Property Visible As MsoTriState
        Public Property WindowState As PpWindowState = PpWindowState.ppWindowNormal
        Public ReadOnly Property Version As String = "16.0"

        Public Sub New()
            If running Is Nothing Then running = New Presentations(Me)
            Presentations = running
        End Sub

        Public ReadOnly Property ActivePresentation As Presentation
            Get
                If Presentations.Active Is Nothing Then Throw New COMException("No presentation is open.")
                Return Presentations.Active
            End Get
        End Property

        Public ReadOnly Property FileDialog(Type As MsoFileDialogType) As FileDialog
            Get
                Return New FileDialog(Type)
            End Get
        End Property

        ' Closes every presentation without saving and ends the program.
        Public Sub Quit()
            For Each p In Presentations.List.ToArray()
                p.Close()
            Next
            If running Is Presentations Then running = Nothing
        End Sub
    End Class

    Public Class Presentations
        Inherits OfficeList(Of Presentation)
        Friend Active As Presentation
        Public ReadOnly Property Application As Application

        Friend Sub New(app As Application)
            MyBase.New(New List(Of Presentation), Function(p) p.Name, "Presentations (unknown member): Integer out of range.")
            Application = app
        End Sub

        ' A presentation already open is returned as it is. Untitled:=msoTrue opens it as a copy
        ' without a file name.
        Public Function Open(FileName As String, Optional [ReadOnly] As MsoTriState = MsoTriState.msoFalse,
                             Optional Untitled As MsoTriState = MsoTriState.msoFalse, Optional WithWindow As MsoTriState = MsoTriState.msoTrue) As Presentation
            Dim p As Presentation = If(Untitled = MsoTriState.msoTrue, Nothing, List.Find(Function(x) SamePath(x.FullName, FileName)))
            If p Is Nothing Then
                p = New Presentation(Me, FileName)
                If Untitled = MsoTriState.msoTrue Then p.FullName = "Presentation" & (List.Count + 1)
                p.ReadOnly = [ReadOnly] = MsoTriState.msoTrue
                List.Add(p)
            End If
            Active = p
            Return p
        End Function
    End Class

    Public Class Presentation
        Private ReadOnly owner As Presentations
        Public ReadOnly Property Slides As New Slides
        Public Property FullName As String
        Public Property [ReadOnly] As Boolean
        Friend ReadOnly Width As Double, Height As Double

        Friend Sub New(list As Presentations, fileName As String)
            owner = list
            FullName = fileName
            Dim root As XElement = XDocument.Load(LocalPath(fileName)).Root
            If root.Name <> "presentation" Then Throw New COMException("'" & Name & "' is not a presentation of this PowerPoint (no <presentation> root).")
            Width = If(CType(root.Attribute("width"), Double?), 960)
            Height = If(CType(root.Attribute("height"), Double?), 540)
            For Each s In root.Elements("slide")
                Slides.List.Add(New Slide(Me, s))
            Next
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return owner.Application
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

        Public Sub Save()
            If Path = "" Then Throw New COMException("'" & Name & "' has no file yet: use SaveAs.")
            If [ReadOnly] Then Throw New COMException("'" & Name & "' is read-only.")
            Dim lines = Function(s As Shape) s.TextFrame.TextRange.Text.Replace(vbCr, vbLf)
            Dim doc As New XElement("presentation", New XAttribute("width", Width), New XAttribute("height", Height),
                Slides.List.Select(Function(sl) New XElement("slide", New XAttribute("name", sl.Name),
                    If(sl.TitleShape Is Nothing, Nothing, New XElement("title", lines(sl.TitleShape))),
                    If(sl.BodyShape Is Nothing, Nothing, New XElement("body", lines(sl.BodyShape))),
                    New XElement("notes", lines(sl.NotesPage.Shapes(2))))))
            doc.Save(LocalPath(FullName))
        End Sub

        Public Sub SaveAs(FileName As String)
            FullName = FileName
            [ReadOnly] = False
            Save()
        End Sub

        ' Closes without saving.
        Public Sub Close()
            owner.List.Remove(Me)
            If owner.Active Is Me Then owner.Active = owner.List.LastOrDefault()
        End Sub

        ' One picture per slide in the folder Path, named Slide<n>.<FilterName>.
        Public Sub Export(Path As String, FilterName As String, Optional ScaleWidth As Integer = 0, Optional ScaleHeight As Integer = 0)
            Dim folder As String = LocalPath(Path)
            IO.Directory.CreateDirectory(folder)
            For Each sl In Slides.List
                sl.Export(IO.Path.Combine(folder, "Slide" & sl.SlideIndex & "." & FilterName), FilterName, ScaleWidth, ScaleHeight)
            Next
        End Sub
    End Class

    Public Class Slides
        Inherits OfficeList(Of Slide)

        Friend Sub New()
            MyBase.New(New List(Of Slide), Function(s) s.Name, "Slides (unknown member): Integer out of range.")
        End Sub
    End Class

    Partial Public Class Slide
        Private ReadOnly pres As Presentation
        Public Property Name As String
        Public ReadOnly Property Shapes As New Shapes
        Public ReadOnly Property NotesPage As New SlideRange
        Friend ReadOnly TitleShape As Shape, BodyShape As Shape

        Friend Sub New(owner As Presentation, x As XElement)
            pres = owner
            Name = If(CStr(x.Attribute("name")), "Slide" & (owner.Slides.Count + 1))
            If x.Element("title") IsNot Nothing Then TitleShape = Shapes.Add("Title", x.Element("title"))
            If x.Element("body") IsNot Nothing Then BodyShape = Shapes.Add("Content Placeholder", x.Element("body"))
            NotesPage.Shapes.Add("Slide Image Placeholder", Nothing)
            NotesPage.Shapes.Add("Notes Placeholder", If(x.Element("notes"), New XElement("notes")))
        End Sub

        Public ReadOnly Property SlideIndex As Integer
            Get
                Return pres.Slides.List.IndexOf(Me) + 1
            End Get
        End Property

        Public ReadOnly Property SlideNumber As Integer
            Get
                Return SlideIndex
            End Get
        End Property

        ' A plain white picture of the slide, ScaleWidth x ScaleHeight pixels when given.
        Public Sub Export(FileName As String, FilterName As String, Optional ScaleWidth As Integer = 0, Optional ScaleHeight As Integer = 0)
            Dim dpi As Integer = CInt(If(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Software\Microsoft\Office\" & pres.Application.Version & "\PowerPoint\Options", "ExportBitmapResolution", Nothing), 96))
            Dim w As Integer = If(ScaleWidth > 0, ScaleWidth, CInt(pres.Width / 72 * dpi))
            Dim h As Integer = If(ScaleHeight > 0, ScaleHeight, CInt(If(ScaleWidth > 0, ScaleWidth * pres.Height / pres.Width, pres.Height / 72 * dpi)))
            Dim format As Drawing.Imaging.ImageFormat
            Select Case FilterName.ToUpperInvariant()
                Case "JPG", "JPEG" : format = Drawing.Imaging.ImageFormat.Jpeg
                Case "GIF" : format = Drawing.Imaging.ImageFormat.Gif
                Case "BMP" : format = Drawing.Imaging.ImageFormat.Bmp
                Case "TIF", "TIFF" : format = Drawing.Imaging.ImageFormat.Tiff
                Case Else : format = Drawing.Imaging.ImageFormat.Png
            End Select
            Using bmp As New Drawing.Bitmap(w, h), g = Drawing.Graphics.FromImage(bmp)
                g.Clear(Drawing.Color.White)
                bmp.Save(LocalPath(FileName), format)
            End Using
        End Sub
    End Class

    ' The notes page of a slide: placeholder 1 is the slide picture, placeholder 2 the notes.
    Public Class SlideRange
        Public ReadOnly Property Shapes As New Shapes
    End Class

    Public Class Shapes
        Inherits OfficeList(Of Shape)

        Friend Sub New()
            MyBase.New(New List(Of Shape), Function(s) s.Name, "Shapes (unknown member): Integer out of range.")
        End Sub

        ' Every shape here is a placeholder, in the same order.
        Public ReadOnly Property Placeholders As Shapes
            Get
                Return Me
            End Get
        End Property

        ' text Nothing: a shape without a text frame.
        Friend Function Add(kind As String, text As XElement) As Shape
            Dim s As New Shape With {.Name = kind & " " & (list.Count + 1)}
            If text IsNot Nothing Then
                s.TextFrame = New TextFrame
                s.TextFrame.TextRange.Text = String.Join(vbCr, text.Value.Trim().Split(ControlChars.Lf).Select(Function(l) l.Trim()))
            End If
            list.Add(s)
            Return s
        End Function
    End Class

    Public Class Shape
        Public Property Name As String
        Private frame As TextFrame

        Public ReadOnly Property HasTextFrame As MsoTriState
            Get
                Return If(frame Is Nothing, MsoTriState.msoFalse, MsoTriState.msoTrue)
            End Get
        End Property

        Public Property TextFrame As TextFrame
            Get
                If frame Is Nothing Then Throw New COMException("This type of shape has no text frame.")
                Return frame
            End Get
            Friend Set(value As TextFrame)
                frame = value
            End Set
        End Property
    End Class

    Public Class TextFrame
        Public ReadOnly Property TextRange As New TextRange

        Public ReadOnly Property HasText As MsoTriState
            Get
                Return If(TextRange.Text <> "", MsoTriState.msoTrue, MsoTriState.msoFalse)
            End Get
        End Property
    End Class

    Public Class TextRange
        Public Property Text As String = ""
    End Class
End Namespace
