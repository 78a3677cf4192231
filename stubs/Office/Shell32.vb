' Stand-in: types and members the add-in names.
Namespace Shell32
    Partial Public Class Shell
        Public Function MinimizeAll(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class
End Namespace
