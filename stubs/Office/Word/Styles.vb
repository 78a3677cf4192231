' Stands in for Word's Style and Styles: a document's named paragraph, character, table and list
' styles, each with its font and paragraph formatting (inherited through BaseStyle). A missing
' style name raises Word's error.
Namespace Microsoft.Office.Interop.Word

    Public Class Style
        Friend Doc As Document
        Friend StyleName As String
        Friend BaseName As String
        Friend FontStore As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Friend ParaStore As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Private mType As WdStyleType = WdStyleType.wdStyleTypeParagraph
        Private mPara As ParagraphFormat

        Public Property BuiltIn As Boolean
        Public Property QuickStyle As Boolean
        Public Property Priority As Integer = 99
        Public Property Description As String = ""
        Public Property Visibility As Boolean
        Public Property UnhideWhenUsed As Boolean
        Public Property AutomaticallyUpdate As Boolean
        Public Property Locked As Boolean
        Public Property NoSpaceBetweenParagraphsOfSameStyle As Boolean
        Public Property LinkToListTemplate As Object
        Public Property ListLevelNumber As Integer
        Friend NextName As String
        Friend Modified As Boolean

        Friend Sub New(doc As Document, name As String, type As WdStyleType)
            Me.Doc = doc
            StyleName = name
            mType = type
            mPara = New ParagraphFormat(ParaStore, Me)
        End Sub

        Public Property NameLocal As String
            Get
                Return StyleName
            End Get
            Set(value As String)
                Doc.Styles.Rename(Me, value)
            End Set
        End Property

        Public ReadOnly Property Type As WdStyleType
            Get
                Return mType
            End Get
        End Property

        Public Property BaseStyle As Object
            Get
                If BaseName Is Nothing Then Return ""
                Return If(CObj(Doc.Styles.Find(BaseName)), BaseName)
            End Get
            Set(value As Object)
                Dim n = If(TypeOf value Is Style, DirectCast(value, Style).NameLocal, CStr(value))
                BaseName = If(String.IsNullOrEmpty(n), Nothing, Doc.Styles.Resolve(n).NameLocal)
            End Set
        End Property

        Public Property NextParagraphStyle As Object
            Get
                Return Doc.Styles.Find(If(NextName, StyleName))
            End Get
            Set(value As Object)
                NextName = If(TypeOf value Is Style, DirectCast(value, Style).NameLocal, CStr(value))
            End Set
        End Property

        Public Property Font As Font
            Get
                Return New Font(FontStore, Me)
            End Get
            Set(value As Font)
                value.CopyTo(New Font(FontStore, Me))
            End Set
        End Property

        ''' <summary>
        ''' Setting ParagraphFormat does nothing in this stub: the assigned formatting is dropped
        ''' and the style keeps its own. In Word, the assigned formatting is applied to the style.
        ''' </summary>
        Public Property ParagraphFormat As ParagraphFormat
            Get
                Return mPara
            End Get
            Set(value As ParagraphFormat)
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                Return mPara.Borders
            End Get
        End Property

        Public ReadOnly Property Shading As Shading
            Get
                Return mPara.Shading
            End Get
        End Property

        ' Custom styles are always in use; built-in ones once text carries them.
        Public ReadOnly Property InUse As Boolean
            Get
                If Not BuiltIn OrElse Modified Then Return True
                Return Doc.StyleUsed(StyleName)
            End Get
        End Property

        Public Function Delete() As Object
            Doc.Styles.Remove(Me)
            Return Nothing
        End Function

        Friend Function Copy(toDoc As Document) As Style
            Dim s As New Style(toDoc, StyleName, mType) With {.BaseName = BaseName, .NextName = NextName, .BuiltIn = BuiltIn,
                .QuickStyle = QuickStyle, .Priority = Priority, .Description = Description, .Modified = Modified}
            For Each kv In FontStore
                s.FontStore(kv.Key) = kv.Value
            Next
            For Each kv In ParaStore
                s.ParaStore(kv.Key) = kv.Value
            Next
            Return s
        End Function

        Public Overrides Function ToString() As String
            Return StyleName
        End Function
    End Class

    Public Class Styles
        Inherits ListCollection(Of Style)

        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        ' A name matches the style's name or one of its comma-separated aliases.
        Friend Function Find(name As String) As Style
            If name Is Nothing Then Return Nothing
            For Each s In list
                If String.Equals(s.StyleName, name, StringComparison.OrdinalIgnoreCase) Then Return s
            Next
            For Each s In list
                If s.StyleName.Contains(",") AndAlso s.StyleName.Split(","c).Any(Function(a) String.Equals(a.Trim(), name, StringComparison.OrdinalIgnoreCase)) Then Return s
            Next
            Return Nothing
        End Function

        Friend Overrides Function ByName(name As String) As Style
            Return Found(Find(name))
        End Function

        ' A Style, a style name or a built-in style number (WdBuiltinStyle).
        Friend Function Resolve(value As Object) As Style
            If TypeOf value Is Style Then Return ByName(DirectCast(value, Style).NameLocal)
            If TypeOf value Is String Then Return ByName(CStr(value))
            Dim n = CInt(value)
            Dim nm As String = Nothing
            Select Case n
                Case -1 : nm = "Normal"
                Case -10 To -2 : nm = "Heading " & (-n - 1).ToString()
                Case -28 To -20 : nm = "TOC " & (-n - 19).ToString()
                Case -32 : nm = "Header"
                Case -33 : nm = "Footer"
                Case -35 : nm = "Caption"
                Case -63 : nm = "Title"
                Case -66 : nm = "Default Paragraph Font"
                Case -67 : nm = "Body Text"
                Case -75 : nm = "Subtitle"
                Case -86 : nm = "Hyperlink"
                Case -88 : nm = "Strong"
                Case -89 : nm = "Emphasis"
                Case -106 : nm = "Table Normal"
                Case -155 : nm = "Table Grid"
                Case -158 : nm = "No Spacing"
                Case -180 : nm = "List Paragraph"
            End Select
            ' Only the built-in style numbers listed above resolve here, and any other
            ' WdBuiltinStyle value raises an error. Word accepts every member of that enumeration.
            If nm Is Nothing Then Throw NoMember()
            Return ByName(nm)
        End Function

        Public Function Add(Name As String, Optional Type As Object = Nothing) As Style
            If Find(Name) IsNot Nothing Then Throw WordError("This style name already exists or is reserved for a built-in style.")
            Dim s As New Style(doc, Name, CType(CInt(Arg(Type, 1)), WdStyleType))
            If s.Type = WdStyleType.wdStyleTypeParagraph Then s.BaseName = "Normal"
            list.Add(s)
            doc.Dirty()
            Return s
        End Function

        Friend Sub Put(s As Style)
            Dim old = Find(s.StyleName)
            If old IsNot Nothing AndAlso String.Equals(old.StyleName, s.StyleName, StringComparison.OrdinalIgnoreCase) Then
                list(list.IndexOf(old)) = s
            Else
                list.Add(s)
            End If
            s.Doc = doc
        End Sub

        Friend Sub Remove(s As Style)
            If s.BuiltIn AndAlso (s.StyleName = "Normal" OrElse s.StyleName.StartsWith("Heading ")) Then Throw WordError("This style cannot be deleted.")
            list.Remove(s)
            doc.RestyleAll(s.StyleName, "Normal")
            doc.Dirty()
        End Sub

        Friend Sub Rename(s As Style, name As String)
            Dim old = s.StyleName
            s.StyleName = name
            doc.RestyleAll(old, name)
        End Sub

        ' A font (paragraph) value set on the style or one it is based on, else Nothing.
        Friend Function FontValue(name As String, key As String) As Object
            Return Inherited(name, key, Function(s) s.FontStore)
        End Function

        Friend Function ParaValue(name As String, key As String) As Object
            Return Inherited(name, key, Function(s) s.ParaStore)
        End Function

        Private Function Inherited(name As String, key As String, store As Func(Of Style, Dictionary(Of String, Object))) As Object
            Dim s = Find(name)
            Dim guard = 0
            Do While s IsNot Nothing AndAlso guard < 20
                Dim v As Object = Nothing
                If store(s).TryGetValue(key, v) Then Return v
                s = Find(s.BaseName)
                guard += 1
            Loop
            Return Nothing
        End Function

        ' The style set of a new document on the Normal template.
        Friend Sub AddDefaults()
            Dim mk = Function(n As String, t As WdStyleType, prio As Integer, quick As Boolean) As Style
                         Dim s As New Style(doc, n, t) With {.BuiltIn = True, .Priority = prio, .QuickStyle = quick}
                         If t = WdStyleType.wdStyleTypeParagraph AndAlso n <> "Normal" Then s.BaseName = "Normal"
                         list.Add(s)
                         Return s
                     End Function
            mk("Normal", WdStyleType.wdStyleTypeParagraph, 1, True)
            For i = 1 To 9
                Dim h = mk("Heading " & i.ToString(), WdStyleType.wdStyleTypeParagraph, 9, i <= 3)
                h.FontStore("Bold") = -1
                h.FontStore("Size") = CSng(Math.Max(11, 17 - i * 2))
                h.ParaStore("OutlineLevel") = i
                h.ParaStore("KeepWithNext") = -1
                h.NextName = "Normal"
            Next
            mk("Title", WdStyleType.wdStyleTypeParagraph, 10, True).FontStore("Size") = 28.0F
            mk("Subtitle", WdStyleType.wdStyleTypeParagraph, 11, True)
            mk("Caption", WdStyleType.wdStyleTypeParagraph, 35, False).FontStore("Italic") = -1
            mk("Header", WdStyleType.wdStyleTypeParagraph, 99, False)
            mk("Footer", WdStyleType.wdStyleTypeParagraph, 99, False)
            For i = 1 To 9
                mk("TOC " & i.ToString(), WdStyleType.wdStyleTypeParagraph, 39, False).ParaStore("LeftIndent") = CSng((i - 1) * 11)
            Next
            mk("List Paragraph", WdStyleType.wdStyleTypeParagraph, 34, True).ParaStore("LeftIndent") = 36.0F
            mk("Body Text", WdStyleType.wdStyleTypeParagraph, 99, False)
            mk("No Spacing", WdStyleType.wdStyleTypeParagraph, 1, True)
            mk("Default Paragraph Font", WdStyleType.wdStyleTypeCharacter, 1, False)
            mk("Strong", WdStyleType.wdStyleTypeCharacter, 22, True).FontStore("Bold") = -1
            mk("Emphasis", WdStyleType.wdStyleTypeCharacter, 20, True).FontStore("Italic") = -1
            mk("Hyperlink", WdStyleType.wdStyleTypeCharacter, 99, False).FontStore("Underline") = 1
            mk("Table Normal", WdStyleType.wdStyleTypeTable, 99, False)
            mk("Table Grid", WdStyleType.wdStyleTypeTable, 59, False)
            mk("No List", WdStyleType.wdStyleTypeList, 99, False)
        End Sub
    End Class
End Namespace
