''' <summary>
''' The add-in's globals, as the VSTO tools generate them: the factory that created the add-in
''' and the running add-in itself.
''' </summary>
Friend NotInheritable Class Globals
    Private Sub New()
    End Sub

    Friend Shared Property Factory As Microsoft.Office.Tools.Word.ApplicationFactory

    Friend Shared Property ThisAddIn As ThisAddIn
End Class
