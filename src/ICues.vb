' Task-pane control that puts cues, each a small picture followed by its text, into the active
' Word document at the selection, and tags the first cell of a slide block with a time. On load it
' makes sure the user's MY folder and two collection files exist, copying defaults when they are
' missing. It then fills 24 fixed picture boxes and their labels from the script-icons collection,
' and builds ListView1 from the icon collection through ImageList1, with ElementText holding the
' text at each image index. A click on a fixed picture, on a list item or on Insert for a chosen
' bundle ends in AddScriptElement, which inserts the picture when Check_CueIcons is ticked and
' then types the text. CurrentCollection is shared state: Load points it at each file in turn and
' leaves it on the script-icons file, which the later click handlers read.
Imports System.IO
Imports Microsoft.Office.Interop

Partial Public Class ICues

    ''' <summary>
    ''' Cue text for each ListView1 entry, stored at the same index as its image in ImageList1
    ''' (slots 0 to 999). Load fills a slot only for an icon whose image actually loaded, which
    ''' keeps the two lists in step.
    ''' </summary>
    Dim ElementText(999) As String

    ''' <summary>
    ''' Path of the collection file that the lookups read. After Load it names the script-icons
    ''' file, and the picture, bundle and Insert handlers depend on that.
    ''' </summary>
    Dim CurrentCollection As String
    Dim doc As Word.Document, rng As Word.Range
    Dim sty As Word.Style
    ' Kludgy fix for passing Listview1 items into Sub AddScriptElement(ByVal ElementText As String, ByVal Element As String).
    Dim index As Integer = 0
    ''' <summary>
    ''' Section name for the group title and for every lookup of the fixed pictures, their names and
    ''' texts, and the bundles.
    ''' </summary>
    Dim FG As String = "Facilitator Group"
    Dim PG As String = "Producer Group"
    ''' <summary>
    ''' Text and picture value of the last fixed picture clicked. They are filled just before the
    ''' call to AddFixedScriptElement.
    ''' </summary>
    Dim MyText, MyPic As String
    ''' <summary>
    ''' Bundle picked by a Bundle click, 1 to 6. It stays 0 until a bundle is clicked, so
    ''' Button_Insert_Click reads keys for a real bundle only after Insert has been enabled.
    ''' </summary>
    Dim BundleNbr As Integer = 0

    Private Sub ICues_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim items, i As Integer
        Dim itemIndex, itemPic As String
        Dim scriptIconImage As Drawing.Image

        MsgText.Text = My.Resources.ForHelp_QuestionLogo
        Button_Insert.Enabled = False ' Don't enable until an ICue Bundle icon is clicked.
        ' The default MY folder is copied whole only when the user has none, so an existing folder
        ' and any changes to it are kept.
        If Not Directory.Exists(ThisAddIn.LGPUserInterface & "MY") Then FileIO.FileSystem.CopyDirectory(ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & "UI\MY", ThisAddIn.LGPUserInterface & "MY")
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons
        ' The script-icons file is copied from the default UI folder only when it is missing, so
        ' an edited file is never overwritten.
        If Not File.Exists(CurrentCollection) Then File.Copy(ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & "UI\" & ThisAddIn.LGPMYScriptIcons, CurrentCollection)

        ICues_Group.Text = wApp.System(CurrentCollection, FG, "Title")
        ' First, set the images that go with the cues.
        For i = 1 To 26
            ' Slot n reads the keys "File" & n and "Name" & n from the same section, so slot 3
            ' uses File3 and Name3.
            itemPic = wApp.System(CurrentCollection, FG, "File" & i)
            Select Case i
                Case 1
                    ' A value ending in ".tif" or ".png" is a file in the user's icon folder,
                    ' which the PictureBox loads from its path. Any other value is taken as an
                    ' embedded resource name. EndsWith here is case-sensitive, so "x.PNG" is
                    ' looked up as a resource. An unknown resource name gives Nothing, and the box
                    ' stays empty.
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic1.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic1.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name1.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 2
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic2.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic2.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name2.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 3
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic3.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic3.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name3.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 4
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic4.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic4.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name4.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 5
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic5.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic5.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name5.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 6
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic6.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic6.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name6.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 7
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic7.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic7.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name7.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 8
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic8.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic8.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name8.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 9
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic9.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic9.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name9.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 10
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic10.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic10.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name10.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 11
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic11.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic11.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name11.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 12
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic12.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic12.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name12.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 13
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic13.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic13.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name13.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 14
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic14.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic14.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name14.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 15
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic15.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic15.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name15.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 16
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic16.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic16.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name16.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 17
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic17.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic17.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name17.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 18
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic18.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic18.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name18.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 19
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic19.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic19.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name19.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 20
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic20.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic20.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name20.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 21
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic21.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic21.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name21.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 22
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic22.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic22.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name22.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 23
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic23.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic23.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name23.Text = wApp.System(CurrentCollection, FG, "Name" & i)

                Case 24
                    If itemPic.EndsWith(".tif") Or itemPic.EndsWith(".png") Then
                        Pic24.ImageLocation = ThisAddIn.LGPUserMYIcons & itemPic
                    Else
                        Pic24.Image = My.Resources.ResourceManager.GetObject(itemPic)
                    End If
                    Name24.Text = wApp.System(CurrentCollection, FG, "Name" & i)
            End Select
        Next

        ' The list on the second tab comes from a different file, the icon collection, so
        ' CurrentCollection is switched to it for the rest of Load.
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYIcons
        ' This default is copied from the default folder itself, not from its UI subfolder as the
        ' script-icons file was.
        If Not File.Exists(CurrentCollection) Then File.Copy(ThisAddIn.LGPMasters & ThisAddIn.LGPDefault & ThisAddIn.LGPMYIcons, CurrentCollection)
        ' If Number is missing or not numeric, items keeps its default of 0 and the loop below
        ' adds nothing.
        If IsNumeric(wApp.System(CurrentCollection, "Master Controls", "Number")) Then
            items = CInt(wApp.System(CurrentCollection, "Master Controls", "Number"))
        End If

        ' i is reused here to count only the images actually kept. It becomes the index into
        ' ImageList1 and ElementText.
        i = 0
        For x As Integer = 1 To items
            ' Keys use three-digit numbers: x = 7 gives "007", so the file key is File007 and the
            ' text key is Text007.
            itemIndex = Format(x, "000")
            itemPic = wApp.System(CurrentCollection, "Icon Files", "File" & itemIndex)
            ' This is the same file-or-resource rule as the fixed pictures, except that a file is
            ' loaded into an Image here rather than shown from its path.
            If itemPic.EndsWith(".png") Or itemPic.EndsWith(".tif") Then
                scriptIconImage = LoadPicture(ThisAddIn.LGPUserMYIcons & itemPic)
            Else
                scriptIconImage = My.Resources.ResourceManager.GetObject(itemPic)
            End If
            ' An icon whose image did not load is skipped entirely. If File002 fails, File003's
            ' image and text both land at index 1, so ElementText and the image list stay aligned.
            If scriptIconImage IsNot Nothing Then
                ImageList1.Images.Add(scriptIconImage)
                ' The key is the raw picture value. The list handler passes it back to
                ' AddScriptElement, which applies the extension rule again.
                ImageList1.Images.SetKeyName(i, itemPic)
                ElementText(i) = wApp.System(CurrentCollection, "Icon Script", "Text" & itemIndex)
                i += 1
            End If
        Next
        ' One list item is made per kept image, taking its text and image from the same index x.
        For x As Integer = 0 To ImageList1.Images.Count - 1
            ListView1.Items.Add(ElementText(x), x)
        Next

        ' Captures the document that is active when the pane loads, together with a range over its
        ' whole content.
        doc = wApp.ActiveDocument : rng = doc.Content
        ' Switches back to the script-icons file. Without this, the picture, bundle and Insert
        ' handlers would look up their keys in the icon collection.
        CurrentCollection = ThisAddIn.LGPUserInterface & ThisAddIn.LGPMYScriptIcons
    End Sub

    Private Sub Close_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Close_Button.Click
        ' Disposing also raises Disposed, which runs ICue_Close. After that, the pane is removed
        ' and any orphaned panes are cleared.
        Dispose()
        Globals.ThisAddIn.RemoveICuePane()
        Globals.ThisAddIn.RemoveOrphanedTaskPanes()
    End Sub

    ''' <summary>
    ''' This runs on every disposal of the control, not only from Close_Button. It removes the pane
    ''' only when the control is no longer visible.
    ''' </summary>
    Private Sub ICue_Close(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Disposed
        If Not Visible Then
            Globals.ThisAddIn.RemoveICuePane()
            Globals.ThisAddIn.RemoveOrphanedTaskPanes()
        End If
    End Sub

    Private Sub Pic_Time_Click(sender As Object, e As EventArgs) Handles Pic_Time.Click
        Dim displayText As String
        ' The tag is the localized time label plus a colon. TagSlideTime uses it both to find an
        ' earlier time line and as the start of the new one.
        displayText = My.Resources.cMsg_Time & ":"
        TagSlideTime(displayText)
    End Sub

    Private Sub Pic1_Click(sender As Object, e As EventArgs) Handles Pic1.Click
        ' Each fixed picture reads Text n and File n from the Facilitator Group section of the
        ' script-icons file when it is clicked, so edits to that file apply without reloading the
        ' pane.
        MyText = wApp.System(CurrentCollection, FG, "Text1")
        MyPic = wApp.System(CurrentCollection, FG, "File1")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic2_Click(sender As Object, e As EventArgs) Handles Pic2.Click
        MyText = wApp.System(CurrentCollection, FG, "Text2")
        MyPic = wApp.System(CurrentCollection, FG, "File2")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic3_Click(sender As Object, e As EventArgs) Handles Pic3.Click
        MyText = wApp.System(CurrentCollection, FG, "Text3")
        MyPic = wApp.System(CurrentCollection, FG, "File3")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic4_Click(sender As Object, e As EventArgs) Handles Pic4.Click
        MyText = wApp.System(CurrentCollection, FG, "Text4")
        MyPic = wApp.System(CurrentCollection, FG, "File4")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic5_Click(sender As Object, e As EventArgs) Handles Pic5.Click
        MyText = wApp.System(CurrentCollection, FG, "Text5")
        MyPic = wApp.System(CurrentCollection, FG, "File5")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic6_Click(sender As Object, e As EventArgs) Handles Pic6.Click
        MyText = wApp.System(CurrentCollection, FG, "Text6")
        MyPic = wApp.System(CurrentCollection, FG, "File6")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic7_Click(sender As Object, e As EventArgs) Handles Pic7.Click
        MyText = wApp.System(CurrentCollection, FG, "Text7")
        MyPic = wApp.System(CurrentCollection, FG, "File7")
        AddFixedScriptElement(MyText, MyPic)

    End Sub
    Private Sub Pic8_Click(sender As Object, e As EventArgs) Handles Pic8.Click
        MyText = wApp.System(CurrentCollection, FG, "Text8")
        MyPic = wApp.System(CurrentCollection, FG, "File8")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic9_Click(sender As Object, e As EventArgs) Handles Pic9.Click
        MyText = wApp.System(CurrentCollection, FG, "Text9")
        MyPic = wApp.System(CurrentCollection, FG, "File9")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic10_Click(sender As Object, e As EventArgs) Handles Pic10.Click
        MyText = wApp.System(CurrentCollection, FG, "Text10")
        MyPic = wApp.System(CurrentCollection, FG, "File10")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic11_Click(sender As Object, e As EventArgs) Handles Pic11.Click
        MyText = wApp.System(CurrentCollection, FG, "Text11")
        MyPic = wApp.System(CurrentCollection, FG, "File11")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic12_Click(sender As Object, e As EventArgs) Handles Pic12.Click
        MyText = wApp.System(CurrentCollection, FG, "Text12")
        MyPic = wApp.System(CurrentCollection, FG, "File12")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic13_Click(sender As Object, e As EventArgs) Handles Pic13.Click
        MyText = wApp.System(CurrentCollection, FG, "Text13")
        MyPic = wApp.System(CurrentCollection, FG, "File13")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic14_Click(sender As Object, e As EventArgs) Handles Pic14.Click
        MyText = wApp.System(CurrentCollection, FG, "Text14")
        MyPic = wApp.System(CurrentCollection, FG, "File14")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic15_Click(sender As Object, e As EventArgs) Handles Pic15.Click
        MyText = wApp.System(CurrentCollection, FG, "Text15")
        MyPic = wApp.System(CurrentCollection, FG, "File15")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic16_Click(sender As Object, e As EventArgs) Handles Pic16.Click
        MyText = wApp.System(CurrentCollection, FG, "Text16")
        MyPic = wApp.System(CurrentCollection, FG, "File16")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic17_Click(sender As Object, e As EventArgs) Handles Pic17.Click
        MyText = wApp.System(CurrentCollection, FG, "Text17")
        MyPic = wApp.System(CurrentCollection, FG, "File17")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic18_Click(sender As Object, e As EventArgs) Handles Pic18.Click
        MyText = wApp.System(CurrentCollection, FG, "Text18")
        MyPic = wApp.System(CurrentCollection, FG, "File18")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic19_Click(sender As Object, e As EventArgs) Handles Pic19.Click
        MyText = wApp.System(CurrentCollection, FG, "Text19")
        MyPic = wApp.System(CurrentCollection, FG, "File19")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic20_Click(sender As Object, e As EventArgs) Handles Pic20.Click
        MyText = wApp.System(CurrentCollection, FG, "Text20")
        MyPic = wApp.System(CurrentCollection, FG, "File20")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic21_Click(sender As Object, e As EventArgs) Handles Pic21.Click
        MyText = wApp.System(CurrentCollection, FG, "Text21")
        MyPic = wApp.System(CurrentCollection, FG, "File21")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic22_Click(sender As Object, e As EventArgs) Handles Pic22.Click
        MyText = wApp.System(CurrentCollection, FG, "Text22")
        MyPic = wApp.System(CurrentCollection, FG, "File22")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic23_Click(sender As Object, e As EventArgs) Handles Pic23.Click
        MyText = wApp.System(CurrentCollection, FG, "Text23")
        MyPic = wApp.System(CurrentCollection, FG, "File23")
        AddFixedScriptElement(MyText, MyPic)
    End Sub
    Private Sub Pic24_Click(sender As Object, e As EventArgs) Handles Pic24.Click
        MyText = wApp.System(CurrentCollection, FG, "Text24")
        MyPic = wApp.System(CurrentCollection, FG, "File24")
        AddFixedScriptElement(MyText, MyPic)
    End Sub

    ''' <summary>
    ''' A cue of the fixed pictures or of a bundle goes in as a personal cue does.
    ''' </summary>
    Private Sub AddFixedScriptElement(ByVal ElementText As String, ByVal Element As String)
        AddScriptElement(ElementText, Element)
    End Sub

    ''' <summary>
    ''' At the selection: the cue's picture when Include is ticked, scaled to the preferred
    ''' script-icon height, then the cue's text. Focus then goes back to the document.
    ''' </summary>
    Private Sub AddScriptElement(ByVal ElementText As String, ByVal Element As String)
        Dim iShp As Word.InlineShape
        Dim iRng As Word.Range
        Dim img As Drawing.Image
        Dim IconFile As String = ""
        Dim TempFile As String = ""

        ' With Include unticked, no picture is inserted and only the text is typed below.
        If Check_CueIcons.Checked Then
            ' A .png or .tif value is a file of the user's icon folder. Any other value names an
            ' embedded bitmap, which is saved to the temp folder for the insert and then deleted.
            If Element.EndsWith(".png") Or Element.EndsWith(".tif") Then
                IconFile = ThisAddIn.LGPUserMYIcons & Element
            Else
                img = My.Resources.ResourceManager.GetObject(Element)
                If img IsNot Nothing Then
                    ' The resource bitmap is written to a file because AddPicture takes a path.
                    ' The file is named after the resource with a .tif ending.
                    TempFile = ThisAddIn.LGPUserTempDir & Element & ".tif"
                    img.Save(TempFile)
                    IconFile = TempFile
                End If
            End If
            If IconFile <> "" Then
                iShp = wApp.Selection.InlineShapes.AddPicture(IconFile)
                ' The picture is already placed in the document at this point, so the temporary
                ' copy can be deleted. A user icon file is left untouched.
                If TempFile <> "" Then Kill(TempFile)
                ' The preferred height is in inches, or in centimetres when Word measures in them.
                iShp.LockAspectRatio = Microsoft.Office.Core.MsoTriState.msoTrue
                ' Only wdInches counts as inches. Any other unit, such as points or millimetres,
                ' treats the preferred height as centimetres.
                If wApp.Options.MeasurementUnit = Word.WdMeasurementUnits.wdInches Then
                    iShp.Height = wApp.InchesToPoints(ThisAddIn.uPrefScriptIconHeight)
                Else
                    iShp.Height = wApp.CentimetersToPoints(ThisAddIn.uPrefScriptIconHeight)
                End If
                ' Collapsing the picture's range to its end and selecting it places the insertion
                ' point just after the picture, so the text typed next follows it.
                iRng = iShp.Range
                iRng.Collapse(Word.WdCollapseDirection.wdCollapseEnd)
                iRng.Select()
            End If
        End If
        ' The text is typed even when no picture was found or Include is unticked, so a cue always
        ' adds its text.
        wApp.Selection.TypeText(ElementText)
        wApp.ActiveDocument.Activate()
    End Sub

    ''' <summary>
    ''' Writes "Time: minutes" into cell 1 of the slide block at the selection: over an earlier
    ''' time line there, or as a new last paragraph of the cell.
    ''' </summary>
    Private Sub TagSlideTime(ByVal displayText As String)
        Dim tRng As Word.Range
        ' Outside a table, the user hears a beep and sees a message, and the document is not
        ' changed.
        If wApp.Selection.Information(Word.WdInformation.wdWithInTable) = False Then
            Beep()
            MsgBox(My.Resources.mod_Blocks_NotInTable, MsgBoxStyle.Exclamation, ThisAddIn.LGPVersion)
            Exit Sub
        End If

        ' The search covers only cell 1 of the first row in the selection, and wdFindStop keeps it
        ' from running past that cell.
        tRng = wApp.Selection.Rows(1).Cells(1).Range
        With tRng.Find
            .ClearFormatting()
            .Text = displayText
            .Forward = True
            .Wrap = Word.WdFindWrap.wdFindStop
            .Format = False
            .Execute()
        End With
        If tRng.Find.Found Then
            ' A successful Find shrinks tRng to the matched tag. Extending it to the end of its
            ' paragraph and then backing off one character covers the rest of that line without
            ' its paragraph mark. So "tag 5" becomes "tag 8" when the box holds 8, and the line
            ' break is kept.
            tRng.MoveEnd(Word.WdUnits.wdParagraph, 1)
            tRng.MoveEnd(Word.WdUnits.wdCharacter, -1)
            tRng.Text = displayText & " " & TextBox_Minutes.Text
        Else
            ' The range is rebuilt from the cell so that the new line goes at the end of the whole
            ' cell, not at any point a failed search left behind.
            tRng = wApp.Selection.Rows(1).Cells(1).Range
            ' Dropping the last character keeps the end-of-cell mark out of the range, so
            ' InsertAfter writes inside the cell. The leading vbCr then starts the time on its own
            ' paragraph.
            tRng.MoveEnd(Word.WdUnits.wdCharacter, -1)
            ' The minutes are written as typed in TextBox_Minutes, with a space after the tag.
            tRng.InsertAfter(vbCr & displayText & " " & TextBox_Minutes.Text)
        End If
        wApp.ActiveDocument.Activate()
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListView1.SelectedIndexChanged
        ' This branch also runs when the selection is cleared at the end of this handler. The
        ' insertion point returns to the document without inserting anything.
        If ListView1.SelectedItems.Count = 0 Then
            'deselected last item: exit method
            wApp.ActiveDocument.Activate()
            wApp.Selection.Range.Select()
            Exit Sub
        End If

        Dim selIndex As Windows.Forms.ListView.SelectedIndexCollection = Nothing
        selIndex = ListView1.SelectedIndices

        ' Each selected item is inserted in the order of its index. Its text and picture key come
        ' from the same index, which Load keeps aligned.
        For indexCount As Integer = 0 To selIndex.Count - 1
            index = selIndex.Item(indexCount)
            AddScriptElement(ElementText(index), ImageList1.Images.Keys(index))
        Next

        ' Clearing the selection lets the same icon be clicked again to insert another copy;
        ' otherwise a second click would not change the selection.
        ListView1.FocusedItem.Focused = False
        ListView1.SelectedItems.Clear()

    End Sub
    '''Private Sub Bundles'''
    Private Sub Bundle01_Click(sender As Object, e As EventArgs) Handles Bundle01.Click
        ' Each Bundle click resets the tip, shows the description stored under ComboDesc n,
        ' records n for Insert and enables the Insert button.
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "1")
        BundleNbr = 1
        Button_Insert.Enabled = True
    End Sub
    Private Sub Bundle02_Click(sender As Object, e As EventArgs) Handles Bundle02.Click
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "2")
        BundleNbr = 2
        Button_Insert.Enabled = True
    End Sub
    Private Sub Bundle03_Click(sender As Object, e As EventArgs) Handles Bundle03.Click
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "3")
        BundleNbr = 3
        Button_Insert.Enabled = True
    End Sub
    Private Sub Bundle04_Click(sender As Object, e As EventArgs) Handles Bundle04.Click
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "4")
        BundleNbr = 4
        Button_Insert.Enabled = True
    End Sub
    Private Sub Bundle05_Click(sender As Object, e As EventArgs) Handles Bundle05.Click
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "5")
        BundleNbr = 5
        Button_Insert.Enabled = True
    End Sub
    Private Sub Bundle06_Click(sender As Object, e As EventArgs) Handles Bundle06.Click
        MsgText.ForeColor = Drawing.Color.Blue
        MsgText.Text = My.Resources.ForHelp_QuestionLogo ' Tip
        ICueBundle_Description.Text = ""
        ICueBundle_Description.Text = wApp.System(CurrentCollection, FG, "ComboDesc" & "6")
        BundleNbr = 6
        Button_Insert.Enabled = True
    End Sub
    ''' <summary>
    ''' Inserts the cues of the selected bundle in their order. The nth entries of ComboFile and
    ''' ComboText are one cue; an empty bundle inserts nothing.
    ''' </summary>
    Private Sub Button_Insert_Click(sender As Object, e As EventArgs) Handles Button_Insert.Click
        ' A bundle is stored as two parallel lists under ComboFile n and ComboText n in the
        ' Facilitator Group section.
        Dim BundleFile As String = wApp.System(CurrentCollection, FG, "ComboFile" & BundleNbr)
        Dim BundleText As String = wApp.System(CurrentCollection, FG, "ComboText" & BundleNbr)
        Dim Files() As String
        Dim Texts() As String

        ' In VB, comparing a String with Nothing is also true for an empty string, so a bundle
        ' with either key missing or blank inserts nothing.
        If BundleFile = Nothing Or BundleText = Nothing Then Exit Sub
        ' Entries are separated by "|". For example, "a.png|b" with "First|Second" gives two cues:
        ' a.png with First, then the resource b with Second.
        Files = Split(BundleFile, "|")
        Texts = Split(BundleText, "|")
        ' The loop runs over the picture entries, and each one takes the text at the same
        ' position.
        For k As Integer = 0 To Files.Count - 1
            AddFixedScriptElement(Texts(k), Files(k))
        Next
    End Sub
    Private Sub HelpBox_Click(sender As Object, e As EventArgs) Handles HelpBox.Click
        ' A new non-modal help window opens on each click. Its title joins two localized labels,
        ' and its body shows the ICue help text.
        Dim newHelpBox As New frmHelp()
        newHelpBox.Text = My.Resources.rLbl_pDoc_Group8 & " ... " & My.Resources.rLbl_pDoc_ClkICuesDialog
        newHelpBox.RichTextBox1.Text = My.Resources.ICue_Help
        newHelpBox.Show()
    End Sub

End Class
