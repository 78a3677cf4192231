' Stands in for Word enumerations the add-in names that the generated type list lacks, with
' Word's own values.
Namespace Microsoft.Office.Interop.Word
    Public Enum WdWrapType
        wdWrapSquare = 0
        wdWrapTight = 1
        wdWrapThrough = 2
        wdWrapNone = 3
        wdWrapFront = 3
        wdWrapTopBottom = 4
        wdWrapBehind = 5
        wdWrapInline = 7
    End Enum
End Namespace
