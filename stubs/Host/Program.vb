' Stand-in for starting Word with the add-in installed: runs the setup step (the installer's
' part), then opens the host window with the add-in loaded until the window is closed.
Public Module Program
    <STAThread>
    Public Sub Main()
        Setup.Install(Setup.FindSetupFolder())
        Dim host As New WordHost()
        host.Start()
        host.WaitForClose()
        host.Shutdown()
    End Sub
End Module
