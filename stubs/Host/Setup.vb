' Stand-in for the product's installer, its part kept small: lays the product data of src/Setup
' where the add-in looks for it and writes the registry values the installer writes. The start
' program and the tests run it before the add-in loads. It writes no licence value: the copy
' stays unlicensed.
'
' src/Setup/ProgramFiles -> <Program Files (x86)>\CyvoZa\SyvaTec Pro\16.0\ (zPfMstr is its MASTER\),
'                           replaced at every install.
' src/Setup/ProgramFiles/Templates -> also the user's templates folder (zUserTemplates), where
'                           the guides' attached template LGPro16.dotm is looked for.
' src/Setup/MasterPath   -> <UserProfile>\Documents\CyvoZa\SyvaTec Pro\16.0\ (DORLETOR_MasterPath:
'                           LGPMasters is its MASTER\, LGPSupport its Support\), copied only where
'                           a file is absent, so the user's own changes stay.
' A collection (a MASTER folder with a UI folder) holds only its own files, such as its labels;
'                           Default's copy of every other file is laid under it.
' LGPro_QLM.exe (the licence wizard's stand-in, built beside this program) -> the Program Files
'                           product folder, where GCL_OnlinePath points.
Imports Microsoft.Win32
Imports DrateVel

Public Module Setup

    Public ReadOnly Property ProgramFilesFolder As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & "\" & ThisAddIn.Publisher & "\" & ThisAddIn.ProductName & "\" & ThisAddIn.ProductVersion & "\"
        End Get
    End Property

    Public ReadOnly Property MasterPath As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Documents\" & ThisAddIn.Publisher & "\" & ThisAddIn.ProductName & "\" & ThisAddIn.ProductVersion & "\"
        End Get
    End Property

    Public ReadOnly Property UserTemplatesFolder As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\Microsoft\Templates\"
        End Get
    End Property

    Public ReadOnly Property GroupContentFolder As String
        Get
            Return MasterPath & "Group Content Library\"
        End Get
    End Property

    ''' <summary>The src\Setup folder of the checkout this program was built in.</summary>
    Public Function FindSetupFolder() As String
        Dim dir As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do While dir IsNot Nothing
            Dim candidate As String = IO.Path.Combine(dir.FullName, "src", "Setup")
            If IO.Directory.Exists(candidate) Then Return candidate
            dir = dir.Parent
        Loop
        Throw New IO.DirectoryNotFoundException("src/Setup not found above " & AppDomain.CurrentDomain.BaseDirectory)
    End Function

    Public Sub Install(setupFolder As String)
        CopyTree(IO.Path.Combine(setupFolder, "ProgramFiles"), ProgramFilesFolder, True)
        CopyTree(IO.Path.Combine(setupFolder, "MasterPath"), MasterPath, False)
        LayDefaultUnder(setupFolder, "ProgramFiles", ProgramFilesFolder, True)
        LayDefaultUnder(setupFolder, "MasterPath", MasterPath, False)
        ' The licence wizard's stand-in, built beside this program, goes where GCL_OnlinePath points.
        Dim wizard As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LGPro_QLM.exe")
        If IO.File.Exists(wizard) Then IO.File.Copy(wizard, Native(ProgramFilesFolder) & "LGPro_QLM.exe", True)
        IO.Directory.CreateDirectory(Native(UserTemplatesFolder))
        CopyTree(IO.Path.Combine(setupFolder, "ProgramFiles", "Templates"), UserTemplatesFolder, True)
        IO.Directory.CreateDirectory(Native(GroupContentFolder))

        ' The default logo sits in Program Files, whose place only the installer knows.
        Dim prefFile As String = Native(MasterPath & "MASTER\" & ThisAddIn.LGPDefault & ThisAddIn.gPrefFile)
        If IO.File.Exists(prefFile) Then
            Dim lines As String() = IO.File.ReadAllLines(prefFile)
            For i As Integer = 0 To lines.Length - 1
                If lines(i) = "LogoFile=" Then lines(i) = "LogoFile=" & ProgramFilesFolder & "MASTER\DORLETOR_Logo.png"
            Next
            IO.File.WriteAllLines(prefFile, lines)
        End If

        Registry.SetValue(ThisAddIn.HKEY_CU, "zUserTemplates", UserTemplatesFolder)
        Registry.SetValue(ThisAddIn.HKEY_CU_Path, "DORLETOR_MasterPath", MasterPath)
        Registry.SetValue(ThisAddIn.HKEY_CU_Path, "GCL_OnlinePath", ProgramFilesFolder)
        Registry.SetValue(ThisAddIn.HKEY_CU_Path, "GCL_MasterPath", GroupContentFolder)
    End Sub

    Private Sub LayDefaultUnder(setupFolder As String, part As String, target As String, overwrite As Boolean)
        Dim defaultFolder As String = IO.Path.Combine(setupFolder, "ProgramFiles", "MASTER", "Default")
        For Each collection As String In IO.Directory.GetDirectories(IO.Path.Combine(setupFolder, part, "MASTER"))
            If IO.Directory.Exists(IO.Path.Combine(collection, "UI")) Then
                CopyTree(defaultFolder, target & "MASTER\" & IO.Path.GetFileName(collection) & "\", overwrite, collection)
            End If
        Next
    End Sub

    ' Copies the files of source that own (where given) does not hold itself.
    Private Sub CopyTree(source As String, target As String, overwrite As Boolean, Optional own As String = Nothing)
        If Not IO.Directory.Exists(source) Then Exit Sub
        For Each file As String In IO.Directory.GetFiles(source, "*", IO.SearchOption.AllDirectories)
            Dim rel As String = file.Substring(source.Length + 1)
            If own IsNot Nothing AndAlso IO.File.Exists(IO.Path.Combine(own, rel)) Then Continue For
            Dim dest As String = Native(target) & rel
            If overwrite OrElse Not IO.File.Exists(dest) Then
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(dest))
                IO.File.Copy(file, dest, True)
            End If
        Next
    End Sub

    ''' <summary>The add-in's backslash paths as this system's paths.</summary>
    Public Function Native(path As String) As String
        Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
    End Function
End Module
