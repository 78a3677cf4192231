' Stands in for the common shape of Word's collections: Count, a 1-based default Item (by name
' where Word allows one), First/Last and For Each, over a list or over what the document holds.
' A missing item raises Word's error.
Namespace Microsoft.Office.Interop.Word

    Public MustInherit Class WordCollection(Of T)
        Implements IEnumerable

        Friend MustOverride Function Items() As List(Of T)

        ' Looks an item up by name; collections that have names override this.
        Friend Overridable Function ByName(name As String) As T
            Throw NoMember()
        End Function

        ' The item a look-up found; Word's error when it found none.
        Protected Shared Function Found(item As T) As T
            If item Is Nothing Then Throw NoMember()
            Return item
        End Function

        Public ReadOnly Property Count As Integer
            Get
                Return Items().Count
            End Get
        End Property

        Default Public ReadOnly Property Item(Index As Object) As T
            Get
                If TypeOf Index Is String Then Return ByName(CStr(Index))
                Dim l = Items()
                Dim i = CInt(Index)
                If i < 1 OrElse i > l.Count Then Throw NoMember()
                Return l(i - 1)
            End Get
        End Property

        Public ReadOnly Property First As T
            Get
                Return Item(1)
            End Get
        End Property

        Public ReadOnly Property Last As T
            Get
                Return Item(Count)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return Items().GetEnumerator()
        End Function

        ' What the first item reads (dflt when there is none); what is set goes to every item.
        Friend Function FirstOr(Of V)(read As Func(Of T, V), Optional dflt As V = Nothing) As V
            Dim l = Items()
            Return If(l.Count = 0, dflt, read(l(0)))
        End Function

        Friend Sub SetEach(act As Action(Of T))
            For Each x In Items()
                act(x)
            Next
        End Sub
    End Class

    ' A collection over a list of its own (or one it is given).
    Public Class ListCollection(Of T)
        Inherits WordCollection(Of T)

        Friend ReadOnly List As List(Of T)

        Friend Sub New(Optional l As List(Of T) = Nothing)
            List = If(l, New List(Of T))
        End Sub

        Friend Overrides Function Items() As List(Of T)
            Return List.ToList()
        End Function
    End Class

    ' Word's Characters, Words and Sentences: ranges of one unit each.
    Public Class Characters
        Inherits WordCollection(Of Range)

        Private ReadOnly rng As Range
        Private ReadOnly unit As Integer

        Friend Sub New(r As Range, unit As Integer)
            rng = r
            Me.unit = unit
        End Sub

        Friend Overrides Function Items() As List(Of Range)
            Dim res As New List(Of Range)
            Dim st = rng.St
            If st.Length = 0 Then Return res
            If unit = WdUnits.wdCharacter Then
                If rng.S = rng.E Then
                    If rng.S < st.Length Then res.Add(New Range(st, rng.S, rng.S + 1))
                    Return res
                End If
                For i = rng.S To rng.E - 1
                    res.Add(New Range(st, i, i + 1))
                Next
                Return res
            End If
            Dim b = rng.Boundaries(unit)
            For k = 0 To b.Count - 2
                If rng.Overlaps(b(k), b(k + 1)) Then res.Add(New Range(st, b(k), b(k + 1)))
            Next
            Return res
        End Function
    End Class
End Namespace
