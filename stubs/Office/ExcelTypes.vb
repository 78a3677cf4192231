' Stand-in for Excel's object model (Microsoft.Office.Interop.Excel): types and members the add-in names.
Namespace Microsoft.Office.Interop.Excel
    Partial Public Class Application
        Public Property ActiveWorkbook As Object
        Public Property Application As Object
        Public Property Cells As Object
        Public Function Quit(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Rows As Object
        Public Property Visible As Object
        Public Property WindowState As Object
        Public Property Workbooks As Object
        Public Property Worksheets As Object
    End Class
    Partial Public Class Range
        Public Property Columns As Object
        Public Function [Delete](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Row As Object
        Public Function Sort(Optional Key1 As Object = Nothing, Optional Order1 As Object = Nothing, Optional Key2 As Object = Nothing, Optional Order2 As Object = Nothing, Optional Key3 As Object = Nothing, Optional Order3 As Object = Nothing, Optional Header As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Value As Object
        Public Property Value2 As Object
    End Class
    Partial Public Class Workbook
        Public Function Activate(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [Close](Optional SaveChanges As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [Name] As Object
    End Class
    Public Enum XlDeleteShiftDirection
        xlShiftToLeft = -4159
        xlShiftUp = -4162
    End Enum
    Public Enum XlSortOrder
        xlAscending = 1
        xlDescending = 2
    End Enum
    Public Enum XlWindowState
        xlMaximized = -4137
        xlMinimized = -4140
        xlNormal = -4143
    End Enum
    Public Enum XlYesNoGuess
        xlGuess = 0
        xlYes = 1
        xlNo = 2
    End Enum
End Namespace
