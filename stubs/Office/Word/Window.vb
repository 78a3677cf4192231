' Stands in for Word's Window, Windows, Pane(s), View and Zoom: one window per document with its
' selection; view settings are kept as set. SeekView moves the selection into a header or footer.
Namespace Microsoft.Office.Interop.Word

    Public Class Window
        Friend ReadOnly Doc As Document
        Private ReadOnly mSelection As Selection
        Private ReadOnly mView As View

        Public Property WindowState As Integer
        Public Property Visible As Boolean = True
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer = 800
        Public Property Height As Integer = 600
        Public Property DisplayRulers As Boolean = True
        Public Property DisplayVerticalRuler As Boolean = True
        Public Property DisplayHorizontalScrollBar As Boolean = True
        Public Property DisplayVerticalScrollBar As Boolean = True
        Public Property DisplayScreenTips As Boolean = True
        Public Property Split As Boolean
        Public Property SplitVertical As Integer

        Friend Sub New(doc As Document)
            Me.Doc = doc
            mSelection = New Selection(Me, doc.Main)
            mView = New View(Me)
        End Sub

        Public ReadOnly Property Document As Document
            Get
                Return Doc
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return mSelection
            End Get
        End Property

        Public ReadOnly Property View As View
            Get
                Return mView
            End Get
        End Property

        ''' <summary>
        ''' This is read-only here and always the document's name, whereas Word also lets Caption be
        ''' set.
        ''' </summary>
        Public ReadOnly Property Caption As String
            Get
                Return Doc.Name
            End Get
        End Property

        Public ReadOnly Property Panes As Panes
            Get
                Dim l As New List(Of Pane) From {New Pane(Me, 1)}
                If mView.SplitSpecial <> 0 OrElse Split Then l.Add(New Pane(Me, 2))
                Return New Panes(l)
            End Get
        End Property

        Public ReadOnly Property ActivePane As Pane
            Get
                ' This is always pane 1, even when the window is split, and Pane.Activate does
                ' nothing, whereas Word returns whichever pane is active.
                Return New Pane(Me, 1)
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return Doc.App.Docs.IndexOf(Doc) + 1
            End Get
        End Property

        Public ReadOnly Property WindowNumber As Integer
            Get
                Return 1
            End Get
        End Property

        Public Function Activate() As Object
            Doc.App.Activate(Doc)
            Return Nothing
        End Function

        Public Function Close(Optional SaveChanges As Object = Nothing, Optional RouteDocument As Object = Nothing) As Object
            Return Doc.Close(SaveChanges)
        End Function

        ''' <summary>
        ''' This does nothing here, whereas Word scrolls the window so the object or range is
        ''' visible.
        ''' </summary>
        Public Function ScrollIntoView(obj As Object, Optional Start As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    ' Word's Windows collection (named WindowList here so that Windows.Forms still resolves in
    ' files that import this namespace).
    Public Class WindowList
        Inherits ListCollection(Of Window)

        Friend Sub New(l As List(Of Window))
            MyBase.New(l)
        End Sub

        Friend Overrides Function ByName(name As String) As Window
            Return Found(List.FirstOrDefault(Function(x) String.Equals(x.Caption, name, StringComparison.OrdinalIgnoreCase)))
        End Function

        ''' <summary>
        ''' This does nothing here, whereas Word arranges its open windows on screen.
        ''' </summary>
        Public Function Arrange(Optional ArrangeStyle As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class

    Public Class Pane
        Private ReadOnly win As Window
        Private ReadOnly idx As Integer

        Friend Sub New(w As Window, i As Integer)
            win = w
            idx = i
        End Sub

        Public ReadOnly Property View As View
            Get
                Return win.View
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return win.Selection
            End Get
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return idx
            End Get
        End Property

        Public Function Close() As Object
            If idx > 1 Then
                win.View.SplitSpecial = 0
                win.Split = False
            End If
            Return Nothing
        End Function

        Public Function Activate() As Object
            Return Nothing
        End Function
    End Class

    Public Class Panes
        Inherits ListCollection(Of Pane)

        Friend Sub New(l As List(Of Pane))
            MyBase.New(l)
        End Sub
    End Class

    Public Class Zoom
        Public Property Percentage As Integer = 100
        Public Property PageFit As Integer
        Public Property PageColumns As Integer = 1
        Public Property PageRows As Integer = 1
    End Class

    Public Class View
        Private ReadOnly win As Window
        Private ReadOnly mZoom As New Zoom()
        Private mSeek As Integer

        Public Property ShowAll As Boolean
        Public Property ShowBookmarks As Boolean
        Public Property ShowHiddenText As Boolean
        Public Property ShowFieldCodes As Boolean
        Public Property ShowParagraphs As Boolean
        Public Property ShowTabs As Boolean
        Public Property ShowSpaces As Boolean
        Public Property ShowHyphens As Boolean
        Public Property ShowDrawings As Boolean = True
        Public Property ShowPicturePlaceHolders As Boolean
        Public Property ShowTextBoundaries As Boolean
        Public Property ShowRevisionsAndComments As Boolean = True
        Public Property ShowObjectAnchors As Boolean
        Public Property ShowOptionalBreaks As Boolean
        Public Property ShowHighlight As Boolean = True
        Public Property DisplayPageBoundaries As Boolean = True
        Public Property Draft As Boolean
        Public Property FieldShading As WdFieldShading = WdFieldShading.wdFieldShadingWhenSelected
        Public Property TableGridlines As Boolean = True
        Public Property Type As WdViewType = WdViewType.wdPrintView
        Public Property SplitSpecial As WdSpecialPane = WdSpecialPane.wdPaneNone
        Public Property RevisionsView As Integer
        Public Property MarkupMode As Integer
        Public Property FullScreen As Boolean
        Public Property ReadingLayout As Boolean

        Friend Sub New(w As Window)
            win = w
        End Sub

        Public ReadOnly Property Zoom As Zoom
            Get
                Return mZoom
            End Get
        End Property

        ' wdSeekMainDocument = 0; headers: primary 1, first page 2, even 3, current page 9;
        ' footers: primary 4, first page 5, even 6, current page 10.
        Public Property SeekView As Integer
            Get
                Return mSeek
            End Get
            Set(value As Integer)
                Dim doc = win.Doc
                Dim sel = win.Selection
                If value = 0 Then
                    mSeek = 0
                    sel.SetTo(doc.Main, 0, 0)
                    Return
                End If
                Dim sec = If(sel.St Is doc.Main, doc.SectionAt(sel.S), If(sel.St.Owner IsNot Nothing, sel.St.Owner.Sec, doc.LastSection))
                Dim hf As HeaderFooter
                Select Case value
                    ' Here 9 always opens the primary header and 10 the primary footer, whereas
                    ' Word picks the header or footer in effect on the current page, which may be
                    ' the first-page or even-page one.
                    Case 1, 9 : hf = sec.Hdr(0)
                    Case 2 : hf = sec.Hdr(1)
                    Case 3 : hf = sec.Hdr(2)
                    Case 4, 10 : hf = sec.Ftr(0)
                    Case 5 : hf = sec.Ftr(1)
                    Case Else : hf = sec.Ftr(2)
                End Select
                mSeek = value
                sel.SetTo(hf.Resolved().St, 0, 0)
            End Set
        End Property
    End Class
End Namespace
