' Stand-in for the ribbon interfaces of the shared Office library (Microsoft.Office.Core):
' the host program implements IRibbonUI and IRibbonControl and asks the add-in's
' IRibbonExtensibility for its ribbon XML.
Namespace Microsoft.Office.Core
    Public Interface IRibbonExtensibility
        Function GetCustomUI(ribbonID As String) As String
    End Interface

    Public Interface IRibbonUI
        Sub Invalidate()
        Sub InvalidateControl(controlID As String)
        Sub ActivateTab(controlID As String)
    End Interface

    Public Interface IRibbonControl
        ReadOnly Property Id As String
        ReadOnly Property Tag As String
        ReadOnly Property Context As Object
    End Interface
End Namespace
