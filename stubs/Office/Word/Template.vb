' Stands in for Word's Template, AutoTextEntries/AutoTextEntry and BuildingBlockEntries/
' BuildingBlock. A template is a document file in the stand-in's format whose <autotext> part
' holds named entries of formatted content; Insert puts an entry's copy at a range and returns
' the inserted range. A missing entry name raises Word's error.
Namespace Microsoft.Office.Interop.Word

    Public Class Template
        Private ReadOnly app As Application
        Private ReadOnly mFullName As String
        Private src As Document
        Private loadedAt As DateTime

        Public Property Saved As Boolean = True

        Friend Sub New(app As Application, fullName As String)
            Me.app = app
            mFullName = fullName
        End Sub

        ' The template file's content, reloaded when the file changes.
        Friend ReadOnly Property Source As Document
            Get
                Dim p = Document.Disk(mFullName)
                If IO.File.Exists(p) Then
                    Dim t = IO.File.GetLastWriteTimeUtc(p)
                    If src Is Nothing OrElse t <> loadedAt Then
                        src = DocumentFile.Load(app, mFullName)
                        loadedAt = t
                    End If
                ElseIf src Is Nothing Then
                    src = New Document(app)
                    src.SetFullName(mFullName)
                End If
                Return src
            End Get
        End Property

        Public ReadOnly Property FullName As String
            Get
                Return mFullName
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return Document.FileNameOf(mFullName)
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                Return Document.FolderOf(mFullName)
            End Get
        End Property

        Public ReadOnly Property Type As Integer
            Get
                ' Every template other than Normal.dotm reports 1 here, so an attached template
                ' reads the same as a global add-in, whereas Word gives 2 (wdAttachedTemplate) for
                ' the attached template.
                Return If(String.Equals(Name, "Normal.dotm", StringComparison.OrdinalIgnoreCase), 0, 1)
            End Get
        End Property

        Public ReadOnly Property AutoTextEntries As AutoTextEntries
            Get
                Return New AutoTextEntries(Me)
            End Get
        End Property

        Public ReadOnly Property BuildingBlockEntries As BuildingBlockEntries
            Get
                Return New BuildingBlockEntries(Me)
            End Get
        End Property

        Public Function OpenAsDocument() As Document
            Return app.Documents.Open(mFullName)
        End Function

        Public Function Save() As Object
            DocumentFile.Save(Source, mFullName)
            Saved = True
            Return Nothing
        End Function
    End Class

    Public Class AutoTextEntry
        Friend Tpl As Template
        Private ReadOnly mName As String

        Friend Sub New(t As Template, name As String)
            Tpl = t
            mName = name
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return mName
            End Get
        End Property

        Friend ReadOnly Property Content As Fragment
            Get
                Return Tpl.Source.AutoText(mName)
            End Get
        End Property

        Public Property Value As String
            Get
                Return Content.Text.Replace(CellMark, "")
            End Get
            Set(value As String)
                Dim fr As New Fragment With {.Text = value}
                For Each c In value
                    fr.Fmts.Add(New CharFmt())
                Next
                Tpl.Source.AutoText(mName) = fr
                Tpl.Saved = False
            End Set
        End Property

        ' Puts the entry where Where is (replacing it) and returns the inserted range.
        Public Function Insert(Where As Range, Optional RichText As Object = Nothing) As Range
            Dim st = Where.St
            Dim a = Where.S
            st.Delete(a, Where.E)
            a = Math.Min(a, st.LastEditable())
            Dim n As Integer
            If Given(RichText) AndAlso Not Truth(RichText) Then
                n = st.InsertText(a, Content.Text.Replace(CellMark, ""))
            Else
                n = st.InsertFragment(a, Content)
                a = st.LastInsertStart
            End If
            Return New Range(st, a, a + n)
        End Function

        Public Function Delete() As Object
            Tpl.Source.AutoText.Remove(mName)
            Tpl.Saved = False
            Return Nothing
        End Function
    End Class

    ' The template's entries in name order, as AutoText entries or as building blocks.
    Public MustInherit Class TemplateEntries(Of T As AutoTextEntry)
        Inherits WordCollection(Of T)

        Private ReadOnly tpl As Template
        Private ReadOnly make As Func(Of String, T)

        Friend Sub New(t As Template, make As Func(Of String, T))
            tpl = t
            Me.make = make
        End Sub

        Friend Overrides Function Items() As List(Of T)
            Return tpl.Source.AutoText.Keys.OrderBy(Function(k) k, StringComparer.OrdinalIgnoreCase).Select(make).ToList()
        End Function

        Friend Overrides Function ByName(name As String) As T
            Dim key = tpl.Source.AutoText.Keys.FirstOrDefault(Function(k) String.Equals(k, name, StringComparison.OrdinalIgnoreCase))
            If key Is Nothing Then Throw NoMember()
            Return make(key)
        End Function

        ' Stores a copy of Range as a new entry (replacing one of the same name).
        Protected Function Put(name As String, range As Range) As T
            tpl.Source.AutoText(name) = range.St.Extract(range.S, range.E)
            tpl.Saved = False
            Return make(name)
        End Function
    End Class

    Public Class AutoTextEntries
        Inherits TemplateEntries(Of AutoTextEntry)

        Friend Sub New(t As Template)
            MyBase.New(t, Function(n) New AutoTextEntry(t, n))
        End Sub

        Public Function Add(Name As String, Range As Range) As AutoTextEntry
            Return Put(Name, Range)
        End Function

        ''' <summary>
        ''' This stub copies Range over any existing Spike entry and leaves the range in the
        ''' document, whereas Word deletes the range and appends it to the Spike's existing content.
        ''' </summary>
        Public Function AppendToSpike(Range As Range) As AutoTextEntry
            Return Put("Spike", Range)
        End Function
    End Class

    Public Class BuildingBlock
        Inherits AutoTextEntry

        Friend Sub New(t As Template, name As String)
            MyBase.New(t, name)
        End Sub

        Public ReadOnly Property Type As Integer
            Get
                ' This is always 9 here, whatever Type was passed to Add, whereas Word reports the
                ' gallery the entry belongs to.
                Return 9 ' wdTypeAutoText
            End Get
        End Property

        Public ReadOnly Property Description As String
            Get
                Return ""
            End Get
        End Property
    End Class

    Public Class BuildingBlockEntries
        Inherits TemplateEntries(Of BuildingBlock)

        Friend Sub New(t As Template)
            MyBase.New(t, Function(n) New BuildingBlock(t, n))
        End Sub

        Public Function Add(Name As String, Type As Integer, Category As String, Range As Range, Optional Description As Object = Nothing, Optional InsertOptions As Object = Nothing) As BuildingBlock
            ' Only Name and Range are kept, and Type, Category, Description and InsertOptions are
            ' ignored, so Description reads empty, whereas Word stores them with the entry.
            Return Put(Name, Range)
        End Function
    End Class
End Namespace
