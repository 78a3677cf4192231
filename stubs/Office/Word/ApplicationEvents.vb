' Stand-in for Word's application events (Microsoft.Office.Interop.Word.ApplicationEvents4):
' the two the add-in handles. The document stand-in raises them from PrintOut and Activate.
Namespace Microsoft.Office.Interop.Word
    Partial Public Class Application
        Public Event DocumentBeforePrint(Doc As Document, ByRef Cancel As Boolean)
        Public Event WindowActivate(Doc As Document, Wn As Window)
    End Class
End Namespace
