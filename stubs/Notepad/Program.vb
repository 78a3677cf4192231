' Stand-in for the Windows text editor (notepad.exe) that Common.BuildDocVariableINI starts with the
' file it wrote: a window showing the file's text, which it saves back when it was changed.
Imports System.Windows.Forms

Public Module Program

    Public Sub Main(args As String())
        Application.EnableVisualStyles()
        Application.Run(New EditorForm(If(args.Length > 0, args(0), "")))
    End Sub

    Private Class EditorForm
        Inherits Form

        Private ReadOnly fileName As String
        Private ReadOnly textBox As New TextBox()

        Public Sub New(file As String)
            fileName = file
            Text = IO.Path.GetFileName(file) & " - Notepad"
            ClientSize = New Drawing.Size(600, 400)
            textBox.Multiline = True
            textBox.ScrollBars = ScrollBars.Both
            textBox.WordWrap = False
            textBox.Dock = DockStyle.Fill
            If IO.File.Exists(file) Then textBox.Text = IO.File.ReadAllText(file)
            textBox.Modified = False
            Controls.Add(textBox)
        End Sub

        Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
            If textBox.Modified AndAlso fileName <> "" Then IO.File.WriteAllText(fileName, textBox.Text)
            MyBase.OnFormClosing(e)
        End Sub
    End Class

End Module
