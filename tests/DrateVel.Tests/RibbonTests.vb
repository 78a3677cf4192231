Imports System.Reflection
Imports Microsoft.Win32

Public Class RibbonTests
    ' Every callback the ribbon XML names (onAction and the get* callbacks) is a public method of Ribbon1.
    <Fact>
    Public Sub EveryCallbackInTheRibbonIsAPublicMethod()
        Dim xml = XDocument.Parse(New Ribbon1().GetCustomUI("Microsoft.Word.Document"))
        Dim named = xml.Descendants().SelectMany(Function(e) e.Attributes()).
            Where(Function(a) a.Name.LocalName.StartsWith("on") OrElse a.Name.LocalName.StartsWith("get") OrElse a.Name.LocalName = "loadImage").
            Select(Function(a) a.Value).Distinct()
        Dim methods = GetType(Ribbon1).GetMethods(BindingFlags.Public Or BindingFlags.Instance).Select(Function(m) m.Name)
        Assert.Empty(named.Except(methods))
        Assert.Contains(xml.Descendants(), Function(e) CStr(e.Attribute("id")) = "LGPTab")
    End Sub

    ' Labels, visibility and pictures come from the collection's UI INIs (a picture of its own
    ' from its CR folder); an empty key falls back to the resource.
    <Fact>
    Public Sub LabelsAndVisibilityComeFromTheCollectionINIs()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            Dim names As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconName
            Dim images As String = ThisAddIn.LGPUserInterface & ThisAddIn.LGPRibbonIconImage
            Dim image As String = host.Word.System.PrivateProfileString(images, "Content Blocks", "ClkObjective")
            IO.File.Copy(ModifyCollectionTests.UserPicture(), Setup.Native(ThisAddIn.LGPUserInterface & "CR\flag.png"), True)
            Assert.True(host.IsVisible("ClkObjective"))
            Assert.False(host.IsVisible("ClkModuleGoal"))
            host.Word.System.PrivateProfileString(names, "Content Blocks", "ClkObjective") = "Aim"
            host.Word.System.PrivateProfileString(images, "Content Blocks", "ClkObjective") = "flag.png"
            host.Click("ClkRefresh")
            Assert.Equal("Aim", host.Label("ClkObjective"))
            Assert.Equal(New Drawing.Size(5, 3), host.Image("ClkObjective").Size)
            Assert.Equal("Next Aim", host.Label("ClkNextObjective"))
            host.Word.System.PrivateProfileString(names, "Content Blocks", "ClkObjective") = ""
            host.Word.System.PrivateProfileString(images, "Content Blocks", "ClkObjective") = image
            host.Click("ClkRefresh")
            Assert.Equal("Objective", host.Label("ClkObjective"))
            Assert.Equal("Next Objective", host.Label("ClkNextObjective"))
        End Using
    End Sub

    ' A demo document blocks Word's template command, a plain one lets it run and refreshes the
    ' ribbon, which lists each Next control once; demo mode blocks the header.
    <Fact>
    Public Sub DemoDocumentsBlockTheRepurposedCommands()
        Using host = StartHost()
            Ribbon1.FirstTimeRibbonClick = False
            host.NewDocument()
            host.Click("ClkRefresh")
            host.Command("DocumentTemplate")
            Assert.Contains("DocumentTemplate", host.CommandsRun)
            Dim nextIds = GoToArray.Split(","c)
            Assert.Contains("ClkNextObjective", nextIds)
            Assert.Equal(nextIds.Distinct().Count(), nextIds.Length)
            host.NewDocument().Variables.Add("LGPDemo", "1")
            host.CommandsRun.Clear()
            host.Command("DocumentTemplate")
            DemoMode = True
            host.Command("HeaderFooterInsert")
            DemoMode = False
            Assert.Empty(host.CommandsRun)
            Assert.Contains(host.Messages, Function(m) m.Contains("demo document"))
            Assert.Contains("Not Allowed", host.Messages)
        End Using
    End Sub

    ' The eL gallery inserts the picked item's AutoText entry from the attached template.
    <Fact>
    Public Sub TheELGalleryInsertsItsEntry()
        Using host = StartHost()
            NewGuide(host)
            Assert.Equal(4, host.ItemLabels("ClkEL").Count)
            host.ClickItem("ClkEL", 2)
            Assert.Contains("eLearning icon 2", host.DocumentText)
            Assert.DoesNotContain("eLearning icon 1", host.DocumentText)
        End Using
    End Sub

    ' The first ribbon click runs the licence check once; the refusing wizard leaves the copy
    ' unlicensed, whatever Reg held.
    <Fact>
    Public Sub FirstClickRunsTheLicenceCheckOnce()
        Using host = StartHost()
            Registry.SetValue(ThisAddIn.HKEY_CU_Path, "Reg", 1)
            Registry.SetValue(ThisAddIn.HKEY_CU_Path, "RegFirst", 0)
            Registry.SetValue(ThisAddIn.HKEY_CU_Path, "Date", Date.Today.AddDays(-1).ToShortDateString())
            Dim welcomes As Integer = 0
            host.WhenShown(Of frmHelp)(Sub(f)
                                           welcomes += 1
                                           f.Close()
                                       End Sub)
            host.Click("ClkRefresh")
            host.Click("ClkRefresh")
            host.Click("Register_Button")
            Assert.Equal(1, welcomes)
            Assert.Equal("1", CStr(Registry.GetValue(ThisAddIn.HKEY_CU_Path, "RegAct", Nothing)))
            Assert.Equal(0, Registry.GetValue(ThisAddIn.HKEY_CU_Path, "Reg", Nothing))
            Assert.False(ThisAddIn.ProductIsLicensed)
            Assert.True(DemoMode)
            Assert.Empty(host.Messages)
            DemoMode = False
        End Using
    End Sub
End Class
