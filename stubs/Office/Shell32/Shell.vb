' Stand-in for the Windows shell's automation object (Shell32.Shell). There is no other desktop
' here, so MinimizeAll minimizes the program's own open windows: the host's Word window and
' other shown windows that are neither modal dialogs nor owned by another window.
Imports System.Windows.Forms

Namespace Shell32
    Partial Public Class Shell
        Public Sub MinimizeAll()
            For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                If f.Visible AndAlso Not f.Modal AndAlso f.Owner Is Nothing Then f.WindowState = FormWindowState.Minimized
            Next
        End Sub
    End Class
End Namespace
