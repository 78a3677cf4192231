' Stand-in for PowerPoint's object model (Microsoft.Office.Interop.PowerPoint): types and members the add-in names.
Namespace Microsoft.Office.Interop.PowerPoint
    Public Enum PpWindowState
        ppWindowNormal = 1
        ppWindowMinimized = 2
        ppWindowMaximized = 3
    End Enum
End Namespace
