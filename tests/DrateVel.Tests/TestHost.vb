' Shared set-up for the tests: the installer's step runs once per test run (into the run's own
' HOME); each test starts its own host, which answers every message box with OK unless the
' test says otherwise.
Imports System.Runtime.CompilerServices

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHost
    Private installed As Boolean

    Public Function StartHost() As WordHost
        If Not installed Then
            Setup.Install(Setup.FindSetupFolder())
            installed = True
        End If
        Dim host As New WordHost()
        host.AnswerMessages(DialogResult.OK)
        host.Start()
        Return host
    End Function
End Module

' Dialog steps for the tests.
Public Module Dialogs
    ' Runs a dialog's next steps once its WhenShown handler has returned, so that the dialogs and
    ' message boxes these steps open are answered as well.
    Public Sub Later(f As Form, steps As Action)
        f.BeginInvoke(steps)
    End Sub
End Module
