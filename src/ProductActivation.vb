' Decides at add-in start whether the product runs licensed or in demo mode, from values under the
' user's registry key. ProductInit maps the Reg value to the licence flags, refreshes the template
' when zConvert asks, and makes the full check at most once a day. That check stores an encrypted
' machine id built from a drive serial, then runs the external licence wizard through
' LaunchLicenseWizard and reads Reg again. GetPword supplies the key for the machine id, and
' ReadGlobalKey decides whether a first run shows the help text.
Imports System.IO
Imports Microsoft.Office.Interop.Word
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32


Module ProductActivation

    ''' <summary>
    ''' Late-bound scripting objects, held only while ProductInit builds the machine id and then set
    ''' back to Nothing.
    ''' </summary>
    Public fso As Object = Nothing
    Public drv As Object = Nothing
    Public HDSerialNumber As String = Nothing


    Public Sub LaunchLicenseWizard()
        ReadRegistryAfresh()
        If ThisAddIn.ProductName = "SyvaTec Pro" Then
            ' GCL_OnlinePath is joined to the file name directly, so it must end with a path
            ' separator; WaitForExit blocks Word until the wizard closes, so Reg is read only
            ' after the wizard has written it.
            Process.Start(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_OnlinePath", Nothing) & "LGPro_QLM.exe").WaitForExit()
        Else
            Process.Start(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_OnlinePath", Nothing) & "Elements_QLM.exe").WaitForExit()
        End If

        ReadRegistryAfresh()
        ' CInt of a missing value gives 0, so an absent Reg counts as unregistered demo; any value
        ' outside 0, 1, 2, 4 and 8 leaves the three flags as they were.
        Select Case CInt(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing))
            Case 0
                ThisAddIn.ProductIsLicensed = False
                DemoMode = True
                Ribbon1.addinRegisteredOk = False
            Case 8
                ThisAddIn.ProductIsLicensed = False
                DemoMode = True
                Ribbon1.addinRegisteredOk = True
            Case 1, 2, 4
                ThisAddIn.ProductIsLicensed = True
                DemoMode = False
                Ribbon1.addinRegisteredOk = True
        End Select

    End Sub

    ''' <summary>
    ''' Mono holds the product key as this process last read or wrote it until its read and its
    ''' write handle are closed, so the wizard's answer would go unseen. Closing both, before and
    ''' after the wizard, writes this process's values out and reads the wizard's back, as on Windows.
    ''' </summary>
    Private Sub ReadRegistryAfresh()
        For Each writable In {False, True}
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\" & ThisAddIn.Publisher & "\" & ThisAddIn.ProductName & "\" & ThisAddIn.ProductVersion, writable).Close()
        Next
    End Sub

    ''' <summary>
    ''' True lets the add-in run, in licensed or demo mode; False comes from a failed privilege
    ''' check, a Reg of 0 after the wizard, rejected demo terms, or any exception, which is also
    ''' shown in a message box.
    ''' </summary>
    Public Function ProductInit() As Boolean
        Dim strTDate As String = Date.Today.Date.ToShortDateString()
        Dim sRegValue As Int32
        Dim sRegFirst As String
        Dim pWord As String

        sRegValue = CInt(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing))
        sRegFirst = CStr(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "RegFirst", Nothing))
        pWord = GetPword()
        Dim crypt As Simple3Des = New Simple3Des(pWord)


        Try
            Select Case sRegValue
                Case 0
                    ThisAddIn.ProductIsLicensed = False
                    DemoMode = True
                    Ribbon1.addinRegisteredOk = False
                Case 8
                    ThisAddIn.ProductIsLicensed = False
                    DemoMode = True
                    Ribbon1.addinRegisteredOk = True
                Case 1, 2, 4
                    ThisAddIn.ProductIsLicensed = True
                    DemoMode = False
                    Ribbon1.addinRegisteredOk = True
            End Select

            If Not (My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "zConvert", Nothing) = 0) Then
                If ConvertTemplate() Then
                    My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "zConvert", 0)
                End If
            End If

            ' Date holds today's short date string only after a successful full check, so later
            ' sessions on the same day skip the privilege check and the wizard.
            If strTDate = My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Date", Nothing) Then '*** Continue to Run Program checking every session ***
                Return True
            End If

            If Not Globals.ThisAddIn.AccessPrivilegeOK() Then
                Return False
            End If

            'If product was converted from previous version or counter was not found, set project counter
            If My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q3", Nothing) = Nothing Then
                ' The machine id is made once and kept; it uses the drive named by the first
                ' character of zPfMstr.
                fso = CreateObject("Scripting.FileSystemObject")
                drv = fso.Drives(ThisAddIn.zPfMstr(0).ToString)
                ' The serial's hex digits give the first four and the last four around a dash,
                ' e.g. 1A2B3C4D gives 1A2B-3C4D; with fewer than eight digits the halves overlap,
                ' ABCDE giving ABCD-BCDE.
                HDSerialNumber = Left(Hex(drv.SerialNumber), 4) & "-" & Right(Hex(drv.SerialNumber), 4)
                fso = Nothing
                drv = Nothing
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "Q3", crypt.EncryptData(HDSerialNumber))
            End If
            ThisAddIn.MachineAddr = crypt.DecryptData(CStr(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q3", Nothing)))
            crypt = Nothing
            pWord = Nothing

            ' A first run without a non-empty global licence key file shows the help text and sets
            ' RegFirst, so the help appears only once.
            If (String.IsNullOrEmpty(sRegFirst) Or sRegFirst = "0") AndAlso ReadGlobalKey() = False Then
                'Display Help File
                Dim frm As New frmHelp
                With frm
                    .Width = 1200 : .Height = 600
                    .Text = My.Resources.frmFirstLoad_Help
                    .RichTextBox1.Text = My.Resources.frmFirstLoad_HelpText
                    .ShowDialog()
                End With
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "RegFirst", 1)
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "RegAct", 1)
                LaunchLicenseWizard()
                If My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing) = 0 Then
                    Return False
                ElseIf My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing) = 8 Then
                    Dim frmDemoMsg As New frmDemoMsg()
                    frmDemoMsg.ShowDialog()

                    ' Rejected terms clear RegFirst, so the next start shows the help and the
                    ' wizard again.
                    If ThisAddIn.RejectedTerms Then
                        My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "RegFirst", 0)
                        Return False
                    Else
                        Return True
                    End If
                Else
                    ' This first-run path writes no Date, so the next session runs the full check
                    ' again.
                    Return True
                End If
            Else
                My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "RegAct", 0)
                LaunchLicenseWizard()
                If My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing) = 0 Then
                    Return False
                Else
                    My.Computer.Registry.SetValue(ThisAddIn.HKEY_CU_Path, "Date", Date.Today.ToShortDateString)
                    Return True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, ThisAddIn.LGPVersion)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' True only when LicenseKey.txt exists in the online path and its first line is not empty.
    ''' </summary>
    Private Function ReadGlobalKey() As Boolean
        Dim fPath As String = CStr(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "GCL_OnlinePath", Nothing))
        fPath = fPath & "LicenseKey.txt"

        If Not File.Exists(fPath) Then Return False

        Dim objReader As New System.IO.StreamReader(fPath)

        If String.IsNullOrEmpty(objReader.ReadLine) Then Return False

        Return True
    End Function

    ''' <summary>
    ''' Lays this version's product template from the Program Files templates folder into the
    ''' user's templates folder, over the template a previous version left there. False when the
    ''' copy fails, so ProductInit keeps zConvert set and tries again on the next check.
    ''' </summary>
    Private Function ConvertTemplate() As Boolean
        Try
            File.Copy(ThisAddIn.pfTemplates & ThisAddIn.ProductTemplate, ThisAddIn.UserTemplates & ThisAddIn.ProductTemplate, True)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Decrypts the Q2 registry value with a fixed key; the result is the key ProductInit uses to
    ''' encrypt and decrypt the machine id in Q3.
    ''' </summary>
    Private Function GetPword() As String
        Dim crypt As Simple3Des = New Simple3Des("<ENCRYPTION-KEY-PLACEHOLDER>")
        Dim rKey As String = CStr(My.Computer.Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Q2", Nothing))
        Dim sKey As String = crypt.DecryptData(rKey)
        rKey = Nothing
        Return sKey
    End Function


End Module
