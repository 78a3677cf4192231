' Stand-in for starting Word with the add-in installed: runs the setup step (the installer's
' part), then opens the host window with the add-in loaded until the window is closed.
Public Module Program
    <STAThread>
    Public Sub Main()
        ' Started in its own folder, as Word is, where the system's programs it starts (the
        ' notepad.exe stand-in) are found.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Setup.Install(Setup.FindSetupFolder())
        Dim host As New WordHost()
        host.Start()
        host.WaitForClose()
        host.Shutdown()
    End Sub
End Module
