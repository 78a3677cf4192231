' Stands in for Word's document variables (Variable, Variables) and document properties
' (BuiltInDocumentProperties, CustomDocumentProperties). Word keeps variables sorted by name;
' reading a missing variable raises its error, while assigning Variables(name).Value adds it.
Namespace Microsoft.Office.Interop.Word

    Public Class Variable
        Private ReadOnly owner As Variables
        Private ReadOnly mName As String
        Friend Val As String
        Friend Attached As Boolean

        Friend Sub New(owner As Variables, name As String, value As String, attached As Boolean)
            Me.owner = owner
            mName = name
            Val = value
            Me.Attached = attached
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return mName
            End Get
        End Property

        Public Property Value As String
            Get
                If Not Attached Then Throw WordError("Object has been deleted.")
                Return Val
            End Get
            Set(value As String)
                Val = value
                If Not Attached Then owner.Attach(Me) Else owner.Touch()
            End Set
        End Property

        Public ReadOnly Property Index As Integer
            Get
                Return owner.Items().IndexOf(Me) + 1
            End Get
        End Property

        Public Function Delete() As Object
            owner.Remove(Me)
            Return Nothing
        End Function

        Public Overrides Function ToString() As String
            Return Val
        End Function
    End Class

    Public Class Variables
        Inherits ListCollection(Of Variable)

        Private ReadOnly doc As Document

        Friend Sub New(doc As Document)
            Me.doc = doc
        End Sub

        Friend Function Find(name As String) As Variable
            Return list.FirstOrDefault(Function(v) String.Equals(v.Name, name, StringComparison.OrdinalIgnoreCase))
        End Function

        Friend Overrides Function ByName(name As String) As Variable
            Return If(Find(name), New Variable(Me, name, Nothing, False))
        End Function

        Public Function Add(Name As String, Optional Value As Object = Nothing) As Variable
            If Find(Name) IsNot Nothing Then Throw WordError("This variable name already exists.")
            Dim v As New Variable(Me, Name, If(Given(Value), Global.System.Convert.ToString(Value), ""), False)
            Attach(v)
            Return v
        End Function

        Friend Sub Attach(v As Variable)
            v.Attached = True
            list.Add(v)
            list.Sort(Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))
            Touch()
        End Sub

        Friend Sub Remove(v As Variable)
            list.Remove(v)
            v.Attached = False
            Touch()
        End Sub

        Friend Sub Touch()
            doc.Dirty()
        End Sub
    End Class

    ' One document property (Author, Title, Subject, Keywords, Comments …).
    Public Class DocumentProperty
        Public Property Name As String
        Public Property Value As Object
        Public Property Type As Integer = 4 ' msoPropertyTypeString
        Friend Owner As DocumentProperties

        Public Function Delete() As Object
            Owner.Remove(Me)
            Return Nothing
        End Function
    End Class

    Public Class DocumentProperties
        Inherits ListCollection(Of DocumentProperty)

        Private ReadOnly builtIn As Boolean

        Friend Sub New(builtIn As Boolean)
            Me.builtIn = builtIn
            If builtIn Then
                ' Only these names exist, each holding an empty string, whereas Word also has
                ' built-ins such as Creation Date and Number of Pages, which throw here when read
                ' by name.
                For Each n In {"Title", "Subject", "Author", "Keywords", "Comments", "Template", "Last Author", "Revision Number",
                               "Application Name", "Category", "Manager", "Company", "Content Status", "Content Type", "Language", "Document Version"}
                    List.Add(New DocumentProperty With {.Name = n, .Value = "", .Owner = Me})
                Next
            End If
        End Sub

        Friend Overrides Function ByName(name As String) As DocumentProperty
            Dim p = List.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
            If p Is Nothing Then Throw WordError("Invalid procedure call or argument")
            Return p
        End Function

        Public Function Add(Name As String, LinkToContent As Boolean, Optional Type As Object = Nothing, Optional Value As Object = Nothing, Optional LinkSource As Object = Nothing) As DocumentProperty
            Dim p As New DocumentProperty With {.Name = Name, .Value = Value, .Type = CInt(Arg(Type, 4)), .Owner = Me}
            List.Add(p)
            Return p
        End Function

        Friend Sub Remove(p As DocumentProperty)
            If Not builtIn Then List.Remove(p)
        End Sub

        Friend Sub SetValue(name As String, value As Object)
            Dim p = List.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase))
            If p Is Nothing Then
                List.Add(New DocumentProperty With {.Name = name, .Value = value, .Owner = Me})
            Else
                p.Value = value
            End If
        End Sub
    End Class
End Namespace
