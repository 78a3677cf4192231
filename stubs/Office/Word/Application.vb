' Stands in for Word's Application and Documents: the open documents, the active one and its
' window, the in-process clipboard, options, caption labels, unit conversions, the INI access
' (System), macro runs (logged, nothing to run), and the events the add-in handles (raised by
' Activate, PrintOut, Open and document switches).
Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Friend ReadOnly Docs As New List(Of Document)
        Private active As Document
        Friend Clip As Fragment
        Private docCounter As Integer
        Private ReadOnly tplCache As New Dictionary(Of String, Template)(StringComparer.OrdinalIgnoreCase)
        Private mNormal As Template
        Private ReadOnly mOptions As New Options()
        Private ReadOnly mSystem As New System()
        Private ReadOnly mAutoCorrect As New AutoCorrect()
        Private ReadOnly mBrowser As Browser
        Private ReadOnly mKeys As New KeyBindings()
        Private ReadOnly mLabels As New CaptionLabels()

        ' Names of the macros Run was asked for, in order (the template's macros are not run).
        Public ReadOnly RunLog As New List(Of String)

        Public Property UserName As String = Environment.UserName
        Public Property UserInitials As String = ""
        Public Property UserAddress As String = ""
        Public Property ScreenUpdating As Boolean = True
        Public Property StatusBar As String = ""
        Public Property DisplayAlerts As Integer = -1
        Public Property DisplayStatusBar As Boolean = True
        Public Property DisplayRecentFiles As Boolean = True
        Public Property Visible As Boolean = True
        Public Property WindowState As Integer
        Public Property Caption As String = "Word"
        Public Property ActivePrinter As String = "Printer"
        Public Property CustomizationContext As Object
        Public Property Left As Integer
        Public Property Top As Integer
        Public Property Width As Integer = 800
        Public Property Height As Integer = 600
        Public Property ShowStartupDialog As Boolean
        Public Property Quitted As Boolean

        Public Event DocumentBeforePrint(Doc As Document, ByRef Cancel As Boolean)
        Public Event WindowActivate(Doc As Document, Wn As Window)
        Public Event DocumentChange()
        Public Event DocumentOpen(Doc As Document)

        ' What Word does when its add-ins unload and it stays open: their handlers go, and so do
        ' the documents they left open and the log of macros they ran.
        Public Sub UnloadAddIns()
            DocumentBeforePrintEvent = Nothing
            WindowActivateEvent = Nothing
            DocumentChangeEvent = Nothing
            DocumentOpenEvent = Nothing
            RunLog.Clear()
            While Documents.Count > 0
                Documents(1).Close(SaveChanges:=WdSaveOptions.wdDoNotSaveChanges)
            End While
        End Sub

        Public Sub New()
            mBrowser = New Browser(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Name As String
            Get
                Return "Word"
            End Get
        End Property

        Public ReadOnly Property Version As String
            Get
                ' This stub always reports this fixed version, unlike Word, which reports the
                ' installed version.
                Return "16.0"
            End Get
        End Property

        Public ReadOnly Property Build As String
            Get
                ' This stub always reports this fixed build, unlike Word, which reports the
                ' installed build.
                Return "16.0.4266.1001"
            End Get
        End Property

        Public ReadOnly Property PathSeparator As String
            Get
                Return "\"
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                ' This stub gives the running program's base folder, not Word's install folder.
                Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
            End Get
        End Property

        Public ReadOnly Property Documents As Documents
            Get
                Return New Documents(Me)
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                If active Is Nothing Then Throw WordError("This command is not available because no document is open.")
                Return active
            End Get
        End Property

        Public ReadOnly Property ActiveWindow As Window
            Get
                Return ActiveDocument.ActiveWindow
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return ActiveDocument.ActiveWindow.Selection
            End Get
        End Property

        Public ReadOnly Property Windows As WindowList
            Get
                ' Each visible document contributes only its active window here, whereas Word
                ' lists every open window, including extra windows of one document.
                Return New WindowList(Docs.Where(Function(d) d.IsVisible).Select(Function(d) d.ActiveWindow).ToList())
            End Get
        End Property

        Public ReadOnly Property Options As Options
            Get
                Return mOptions
            End Get
        End Property

        Public ReadOnly Property System As System
            Get
                Return mSystem
            End Get
        End Property

        Public ReadOnly Property AutoCorrect As AutoCorrect
            Get
                Return mAutoCorrect
            End Get
        End Property

        Public ReadOnly Property Browser As Browser
            Get
                Return mBrowser
            End Get
        End Property

        Public ReadOnly Property KeyBindings As KeyBindings
            Get
                Return mKeys
            End Get
        End Property

        Public ReadOnly Property CaptionLabels As CaptionLabels
            Get
                Return mLabels
            End Get
        End Property

        Public ReadOnly Property LanguageSettings As LanguageSettings
            Get
                Return New LanguageSettings()
            End Get
        End Property

        Public Function BuildKeyCode(Arg1 As Integer, Optional Arg2 As Object = Nothing, Optional Arg3 As Object = Nothing, Optional Arg4 As Object = Nothing) As Integer
            Return Arg1 Or CInt(Arg(Arg2, 0)) Or CInt(Arg(Arg3, 0)) Or CInt(Arg(Arg4, 0))
        End Function

        ' ---- templates ----

        Public ReadOnly Property NormalTemplate As Template
            Get
                If mNormal Is Nothing Then
                    Dim p = Options.DefaultFilePath(CType(2, WdDefaultFilePath)) & IO.Path.DirectorySeparatorChar & "Normal.dotm"
                    mNormal = New Template(Me, p)
                End If
                Return mNormal
            End Get
        End Property

        Public ReadOnly Property Templates As Templates
            Get
                Dim l As New List(Of Template) From {NormalTemplate}
                l.AddRange(tplCache.Values)
                Return New Templates(l)
            End Get
        End Property

        ' The template at path (as given, beside the document, or in the user templates folder).
        Friend Function TemplateFor(path As String, doc As Document) As Template
            Dim full = path
            If Not IO.File.Exists(Document.Disk(full)) AndAlso doc IsNot Nothing AndAlso doc.Path <> "" Then full = doc.Path & "\" & Document.FileNameOf(path)
            For Each where In {2, 3, 8}
                If Not IO.File.Exists(Document.Disk(full)) Then full = Options.DefaultFilePath(CType(where, WdDefaultFilePath)) & "\" & Document.FileNameOf(path)
            Next
            If Not IO.File.Exists(Document.Disk(full)) Then Return NormalTemplate
            Dim t As Template = Nothing
            If Not tplCache.TryGetValue(full, t) Then
                t = New Template(Me, full)
                tplCache(full) = t
            End If
            Return t
        End Function

        ' ---- documents and events ----

        Friend Function NextName() As String
            docCounter += 1
            Return "Document" & docCounter.ToString()
        End Function

        Friend Sub Added(d As Document, visible As Boolean)
            d.IsVisible = visible
            Docs.Add(d)
            If visible Then Activate(d)
        End Sub

        Friend Sub Activate(d As Document)
            d.IsVisible = True
            active = d
            RaiseEvent WindowActivate(d, d.ActiveWindow)
            RaiseEvent DocumentChange()
        End Sub

        Friend Sub Opened(d As Document)
            RaiseEvent DocumentOpen(d)
        End Sub

        Friend Sub Remove(d As Document)
            Docs.Remove(d)
            If active Is d Then
                active = Docs.LastOrDefault(Function(x) x.IsVisible)
                If active IsNot Nothing Then
                    Activate(active)
                    Return
                End If
            End If
            RaiseEvent DocumentChange()
        End Sub

        ' Raises DocumentBeforePrint; True when the print goes ahead.
        Friend Function BeforePrint(d As Document) As Boolean
            Dim cancel As Boolean = False
            RaiseEvent DocumentBeforePrint(d, cancel)
            Return Not cancel
        End Function

        Public Function PrintOut(Optional Background As Object = Nothing) As Object
            Return ActiveDocument.PrintOut(Background)
        End Function

        ' Logs the macro name; the stand-in has no macros to run.
        Public Function Run(MacroName As String, Optional varg1 As Object = Nothing, Optional varg2 As Object = Nothing, Optional varg3 As Object = Nothing,
                            Optional varg4 As Object = Nothing, Optional varg5 As Object = Nothing, Optional varg6 As Object = Nothing,
                            Optional varg7 As Object = Nothing, Optional varg8 As Object = Nothing, Optional varg9 As Object = Nothing,
                            Optional varg10 As Object = Nothing) As Object
            RunLog.Add(MacroName)
            Return Nothing
        End Function

        Public Function Quit(Optional SaveChanges As Object = Nothing, Optional OriginalFormat As Object = Nothing, Optional RouteDocument As Object = Nothing) As Object
            For Each d In Docs.ToList()
                d.Close(SaveChanges)
            Next
            ' Word exits on Quit, but this stub only closes the documents and sets Quitted, so the
            ' Application object stays usable.
            Quitted = True
            Return Nothing
        End Function

        Public Function Activate() As Object
            ' This does nothing in the stub, unlike Word, which brings its window to the front.
            Return Nothing
        End Function

        Public Function ScreenRefresh() As Object
            Return Nothing
        End Function

        Public Function ChangeFileOpenDirectory(Path As String) As Object
            ' This stub rewrites the Documents default file path, whereas Word only changes the
            ' folder the next Open dialog shows and leaves that option as it is.
            Options.DefaultFilePath(WdDefaultFilePath.wdDocumentsPath) = Path
            Return Nothing
        End Function

        Public Function FileDialog(FileDialogType As Microsoft.Office.Core.MsoFileDialogType) As Microsoft.Office.Core.FileDialog
            Return New Microsoft.Office.Core.FileDialog(FileDialogType)
        End Function

        Public Function CleanString(String1 As String) As String
            ' Only characters 7 and 1 are removed in this stub, while Word's CleanString also
            ' converts other non-printing characters.
            Return String1.Replace(ChrW(7), "").Replace(ChrW(1), "")
        End Function

        ' ---- units ----

        Public Function InchesToPoints(Inches As Single) As Single
            Return Inches * 72
        End Function

        Public Function PointsToInches(Points As Single) As Single
            Return Points / 72
        End Function

        Public Function CentimetersToPoints(Centimeters As Single) As Single
            Return Centimeters * 72 / 2.54F
        End Function

        Public Function PointsToCentimeters(Points As Single) As Single
            Return Points * 2.54F / 72
        End Function

        Public Function MillimetersToPoints(Millimeters As Single) As Single
            Return Millimeters * 72 / 25.4F
        End Function

        Public Function PointsToMillimeters(Points As Single) As Single
            Return Points * 25.4F / 72
        End Function

        Public Function PixelsToPoints(Pixels As Single, Optional fVertical As Object = Nothing) As Single
            ' The fVertical argument is ignored here, and the conversion always assumes 96 pixels
            ' per inch. Word instead uses the screen's resolution in the given direction.
            Return Pixels * 72 / 96
        End Function

        Public Function PixelsToPoints(Pixels As Single, vertical As Boolean) As Single
            Return Pixels * 72 / 96
        End Function

        Public Function PointsToPixels(Points As Single, Optional fVertical As Object = Nothing) As Single
            ' The fVertical argument is ignored here, and the conversion always assumes 96 pixels
            ' per inch. Word instead uses the screen's resolution.
            Return Points * 96 / 72
        End Function

        ' The add-in passes the direction as vertical:=.
        Public Function PointsToPixels(Points As Single, vertical As Boolean) As Single
            Return Points * 96 / 72
        End Function

        Public Function LinesToPoints(Lines As Single) As Single
            Return Lines * 12
        End Function

        Public Function PicasToPoints(Picas As Single) As Single
            Return Picas * 12
        End Function
    End Class

    Public Class Documents
        Inherits WordCollection(Of Document)

        Private ReadOnly app As Application

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        Friend Overrides Function Items() As List(Of Document)
            Return app.Docs.ToList()
        End Function

        Friend Overrides Function ByName(name As String) As Document
            Return Found(app.Docs.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) OrElse
                                                               String.Equals(Document.Disk(x.FullName), Document.Disk(name), StringComparison.OrdinalIgnoreCase)))
        End Function

        ' A new document: empty on Normal, or the template's styles, text, headers and variables.
        Public Function Add(Optional Template As Object = Nothing, Optional NewTemplate As Object = Nothing, Optional DocumentType As Object = Nothing, Optional Visible As Object = Nothing) As Document
            Dim d As Document
            If Given(Template) AndAlso CStr(Template) <> "" Then
                Dim path = CStr(Template)
                If Not IO.File.Exists(Document.Disk(path)) Then path = app.Options.DefaultFilePath(CType(2, WdDefaultFilePath)) & "\" & Document.FileNameOf(path)
                d = DocumentFile.Load(app, path)
                d.AutoText.Clear()
                d.TemplatePath = path
                d.Password = Nothing
            Else
                d = New Document(app)
                If IO.File.Exists(Document.Disk(app.NormalTemplate.FullName)) Then d.TemplatePath = ""
            End If
            d.SetFullName(app.NextName())
            d.Saved = True
            app.Added(d, Not Given(Visible) OrElse Truth(Visible))
            Return d
        End Function

        Public Function Open(FileName As Object, Optional ConfirmConversions As Object = Nothing, Optional [ReadOnly] As Object = Nothing,
                             Optional AddToRecentFiles As Object = Nothing, Optional PasswordDocument As Object = Nothing,
                             Optional PasswordTemplate As Object = Nothing, Optional Revert As Object = Nothing,
                             Optional WritePasswordDocument As Object = Nothing, Optional WritePasswordTemplate As Object = Nothing,
                             Optional Format As Object = Nothing, Optional Encoding As Object = Nothing, Optional Visible As Object = Nothing,
                             Optional OpenAndRepair As Object = Nothing, Optional DocumentDirection As Object = Nothing,
                             Optional NoEncodingDialog As Object = Nothing, Optional XMLTransform As Object = Nothing) As Document
            Dim fn = CStr(FileName)
            Dim vis = Not Given(Visible) OrElse Truth(Visible)
            Dim already = app.Docs.FirstOrDefault(Function(x) String.Equals(Document.Disk(x.FullName), Document.Disk(fn), StringComparison.OrdinalIgnoreCase))
            If already IsNot Nothing Then
                If vis Then app.Activate(already)
                Return already
            End If
            If Not IO.File.Exists(Document.Disk(fn)) Then Throw WordError("Sorry, we couldn't find your file. Was it moved, renamed, or deleted? (" & fn & ")")
            Dim d = DocumentFile.Load(app, fn)
            If Not String.IsNullOrEmpty(d.Password) AndAlso (Not Given(PasswordDocument) OrElse CStr(PasswordDocument) <> d.Password) Then
                Throw WordError("The password is incorrect. Word cannot open the document. (" & fn & ")")
            End If
            d.Saved = True
            app.Opened(d)
            app.Added(d, vis)
            Return d
        End Function

        Public Function Close(Optional SaveChanges As Object = Nothing, Optional OriginalFormat As Object = Nothing, Optional RouteDocument As Object = Nothing) As Object
            For Each d In app.Docs.ToList()
                d.Close(SaveChanges)
            Next
            Return Nothing
        End Function

        Public Function Save(Optional NoPrompt As Object = Nothing, Optional OriginalFormat As Object = Nothing) As Object
            For Each d In app.Docs.ToList()
                ' NoPrompt is ignored in this stub, so every unsaved document is saved without
                ' asking. Word asks first unless NoPrompt is True.
                If Not d.Saved Then d.Save()
            Next
            Return Nothing
        End Function
    End Class

    Public Class Templates
        Inherits ListCollection(Of Template)

        Friend Sub New(l As List(Of Template))
            MyBase.New(l)
        End Sub

        Friend Overrides Function ByName(name As String) As Template
            Return Found(List.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(x.FullName, name, StringComparison.OrdinalIgnoreCase)))
        End Function
    End Class

    Public Class CaptionLabel
        Public ReadOnly Property Name As String

        Friend Sub New(name As String)
            Me.Name = name
        End Sub
    End Class

    ' The labels captions can take; Word starts with Equation, Figure and Table.
    Public Class CaptionLabels
        Inherits ListCollection(Of CaptionLabel)

        Friend Sub New()
            MyBase.New({"Equation", "Figure", "Table"}.Select(Function(n) New CaptionLabel(n)).ToList())
        End Sub
    End Class

    Public Class LanguageSettings
        Public ReadOnly Property LanguageID(Id As Microsoft.Office.Core.MsoAppLanguageID) As Integer
            Get
                ' The Id is ignored in this stub, and US English (1033) is always returned, unlike
                ' Word, which reports the configured language.
                Return 1033
            End Get
        End Property
    End Class

    ' Word's Browser: Next/Previous move the selection to the next page, section, table ….
    Public Class Browser
        Private ReadOnly app As Application
        Public Property Target As Integer = 1 ' wdBrowsePage

        Friend Sub New(app As Application)
            Me.app = app
        End Sub

        Private Function What() As Integer
            Select Case Target
                Case 1 : Return 1   ' page
                Case 2 : Return 0   ' section
                Case 3 : Return 2   ' table
                Case 6 : Return 8   ' graphic
                Case 4 : Return 11  ' heading
                Case Else : Return 1
            End Select
        End Function

        Public Function [Next]() As Object
            app.Selection.GoTo(What(), 2)
            Return Nothing
        End Function

        Public Function Previous() As Object
            app.Selection.GoTo(What(), 3)
            Return Nothing
        End Function
    End Class

    Public Class KeyBinding
        Public Property Command As String
        Public Property KeyCode As Integer
        Public Property KeyCategory As Integer
        Public Property CommandParameter As String

        Public ReadOnly Property KeyString As String
            Get
                ' This stub gives the code as a number, whereas Word gives the key names, such as
                ' Ctrl+Shift+A.
                Return KeyCode.ToString()
            End Get
        End Property

        Friend Owner As KeyBindings

        Public Function Clear() As Object
            Owner.List.Remove(Me)
            Return Nothing
        End Function

        Public Function Disable() As Object
            ' Disable removes the binding just as Clear does in this stub. Word instead keeps a
            ' binding that leaves the key doing nothing.
            Return Clear()
        End Function
    End Class

    ' Key assignments are kept, not acted on.
    Public Class KeyBindings
        Inherits ListCollection(Of KeyBinding)

        Public Function Add(KeyCategory As Integer, Command As String, KeyCode As Integer, Optional KeyCode2 As Object = Nothing, Optional CommandParameter As Object = Nothing) As KeyBinding
            List.RemoveAll(Function(k) k.KeyCode = KeyCode)
            Dim k1 As New KeyBinding With {.KeyCategory = KeyCategory, .Command = Command, .KeyCode = KeyCode, .CommandParameter = CStr(Arg(CommandParameter, "")), .Owner = Me}
            List.Add(k1)
            Return k1
        End Function

        Public Function ClearAll() As Object
            List.Clear()
            Return Nothing
        End Function
    End Class

    Public Class AutoCorrectEntry
        Friend Owner As AutoCorrectEntries
        Public Property Name As String
        Public Property Value As String

        Public Function Delete() As Object
            Owner.List.Remove(Me)
            Return Nothing
        End Function

        Public Function Apply(Range As Range) As Object
            Range.Text = Value
            Return Nothing
        End Function
    End Class

    Public Class AutoCorrectEntries
        Inherits ListCollection(Of AutoCorrectEntry)

        Friend Overrides Function Items() As List(Of AutoCorrectEntry)
            Return List.OrderBy(Function(e) e.Name, StringComparer.OrdinalIgnoreCase).ToList()
        End Function

        Friend Overrides Function ByName(name As String) As AutoCorrectEntry
            Return Found(List.FirstOrDefault(Function(x) String.Equals(x.Name, name, StringComparison.OrdinalIgnoreCase)))
        End Function

        Public Function Add(Name As String, Value As String) As AutoCorrectEntry
            Dim e = List.FirstOrDefault(Function(x) String.Equals(x.Name, Name, StringComparison.OrdinalIgnoreCase))
            If e Is Nothing Then
                e = New AutoCorrectEntry With {.Name = Name, .Owner = Me}
                List.Add(e)
            End If
            e.Value = Value
            Return e
        End Function
    End Class

    Public Class AutoCorrect
        Private ReadOnly mEntries As New AutoCorrectEntries()
        Public Property ReplaceText As Boolean = True
        Public Property CorrectInitialCaps As Boolean = True
        Public Property CorrectSentenceCaps As Boolean = True
        Public Property CorrectDays As Boolean = True
        Public Property CorrectCapsLock As Boolean = True
        Public Property ReplaceTextFromSpellingChecker As Boolean = True
        Public Property DisplayAutoCorrectOptions As Boolean = True

        Public ReadOnly Property Entries As AutoCorrectEntries
            Get
                Return mEntries
            End Get
        End Property
    End Class
End Namespace
