' Stands in for Office enumerations (Microsoft.Office.Core) whose values the add-in compares
' with what the Word stand-in reports, with Office's own values.
Namespace Microsoft.Office.Core
    Public Enum MsoShapeType
        msoTextBox = 17
    End Enum
End Namespace
