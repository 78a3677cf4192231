' Stand-in for PowerPoint's object model (Microsoft.Office.Interop.PowerPoint): types and members the add-in names.
Namespace Microsoft.Office.Interop.PowerPoint
    Partial Public Class Application
        Public Property ActivePresentation As Object
        Public Property FileDialog As Object
        Public Property Presentations As Object
        Public Property Visible As Object
        Public Property WindowState As Object
    End Class
    Public Enum PpWindowState
        ppWindowNormal = 1
        ppWindowMinimized = 2
        ppWindowMaximized = 3
    End Enum
    Partial Public Class Presentation
        Public Function Export(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Slides As Object
    End Class
    Partial Public Class Presentations
    End Class
    Partial Public Class Slide
    End Class
End Namespace
