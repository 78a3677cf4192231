' Stands in for Word's System object: PrivateProfileString reads and writes real INI files (the
' default member, so wApp.System(file, section, key) reads and assigns as in Word). A missing
' file, section or key reads as ""; writing creates the file and section as needed.
Namespace Microsoft.Office.Interop.Word

    Public Class System
        Public ReadOnly Property OperatingSystem As String
            Get
                Return "Windows NT"
            End Get
        End Property

        Public ReadOnly Property Version As String
            Get
                ' Always "10.0" in this stub, whereas Word reports the version of the operating
                ' system it is running on.
                Return "10.0"
            End Get
        End Property

        ''' <summary>
        ''' Only kept as set in this stub, whereas assigning it in Word changes the shape of the
        ''' mouse pointer.
        ''' </summary>
        Public Property Cursor As Integer

        Default Public Property PrivateProfileString(FileName As String, Section As String, Key As String) As String
            Get
                Dim lines = ReadLines(FileName)
                Dim sec = FindSection(lines, Section), last = 0
                Dim i = If(sec < 0, -1, FindKey(lines, sec, Key, last))
                If i < 0 Then Return ""
                Dim v = lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
                If v.Length >= 2 AndAlso ((v.StartsWith("""") AndAlso v.EndsWith("""")) OrElse (v.StartsWith("'") AndAlso v.EndsWith("'"))) Then v = v.Substring(1, v.Length - 2)
                Return v
            End Get
            Set(value As String)
                Dim path = Document.Disk(FileName)
                Dim dir = IO.Path.GetDirectoryName(path)
                If dir <> "" AndAlso Not IO.Directory.Exists(dir) Then Return
                Dim lines = ReadLines(FileName)
                Dim sec = FindSection(lines, Section)
                If sec < 0 Then
                    If value Is Nothing Then Return
                    lines.Add("[" & Section & "]")
                    lines.Add(Key & "=" & value)
                Else
                    Dim last = 0, i = FindKey(lines, sec, Key, last)
                    If i >= 0 Then
                        Dim t = lines(i).Trim()
                        If value Is Nothing Then lines.RemoveAt(i) Else lines(i) = t.Substring(0, t.IndexOf("="c)).Trim() & "=" & value
                    ElseIf value IsNot Nothing Then
                        lines.Insert(last + 1, Key & "=" & value)
                    End If
                End If
                IO.File.WriteAllText(path, String.Join(vbCrLf, lines) & vbCrLf)
            End Set
        End Property

        Private Shared Function ReadLines(fileName As String) As List(Of String)
            Dim path = Document.Disk(fileName)
            If String.IsNullOrEmpty(path) OrElse Not IO.File.Exists(path) Then Return New List(Of String)
            Dim txt = IO.File.ReadAllText(path)
            Dim l = txt.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(New Char() {vbLf(0)}).ToList()
            If l.Count > 0 AndAlso l(l.Count - 1) = "" Then l.RemoveAt(l.Count - 1)
            Return l
        End Function

        ' The line of key in the section whose header is line sec (-1 when missing); last: the
        ' section's last line that is not empty.
        Private Shared Function FindKey(lines As List(Of String), sec As Integer, key As String, ByRef last As Integer) As Integer
            last = sec
            For i = sec + 1 To lines.Count - 1
                Dim t = lines(i).Trim()
                If t.StartsWith("[") Then Exit For
                If t.Length > 0 Then last = i
                Dim eq = t.IndexOf("="c)
                If eq > 0 AndAlso String.Equals(t.Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Private Shared Function FindSection(lines As List(Of String), section As String) As Integer
            For i = 0 To lines.Count - 1
                Dim t = lines(i).Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") AndAlso String.Equals(t.Substring(1, t.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

    ' Word's options: the default folders (DefaultFilePath) and plain settings kept as set.
    Public Class Options
        Private ReadOnly paths As New Dictionary(Of Integer, String)

        Public Property LabelSmartTags As Boolean
        Public Property MeasurementUnit As WdMeasurementUnits = WdMeasurementUnits.wdInches
        Public Property DefaultBorderLineStyle As Integer = 1
        Public Property DefaultBorderLineWidth As Integer = 4
        Public Property DefaultBorderColor As Integer = -16777216
        Public Property DefaultBorderColorIndex As Integer
        Public Property ReplaceSelection As Boolean = True
        Public Property PictureWrapType As Integer = 7
        Public Property SmartCutPaste As Boolean = True
        Public Property SmartParaSelection As Boolean = True
        Public Property CheckSpellingAsYouType As Boolean = True
        Public Property CheckGrammarAsYouType As Boolean = True
        Public Property AutoFormatAsYouTypeApplyHeadings As Boolean
        Public Property AutoFormatAsYouTypeApplyBorders As Boolean = True
        Public Property AutoFormatAsYouTypeApplyBulletedLists As Boolean = True
        Public Property AutoFormatAsYouTypeApplyNumberedLists As Boolean = True
        Public Property AutoFormatAsYouTypeApplyTables As Boolean = True
        Public Property AutoFormatAsYouTypeReplaceQuotes As Boolean = True
        Public Property AutoFormatAsYouTypeReplaceHyperlinks As Boolean = True
        Public Property AutoFormatAsYouTypeDefineStyles As Boolean
        Public Property AutoFormatAsYouTypeFormatListItemBeginning As Boolean = True
        Public Property AutoFormatReplaceQuotes As Boolean = True
        Public Property ConfirmConversions As Boolean
        Public Property UpdateLinksAtOpen As Boolean = True
        Public Property UpdateFieldsAtPrint As Boolean
        Public Property PrintHiddenText As Boolean
        Public Property PrintFieldCodes As Boolean
        Public Property PrintBackground As Boolean = True
        Public Property SaveNormalPrompt As Boolean
        Public Property AllowFastSave As Boolean
        Public Property BackgroundSave As Boolean = True
        Public Property CreateBackup As Boolean
        Public Property SavePropertiesPrompt As Boolean
        Public Property StoreRSIDOnSave As Boolean = True
        Public Property ShowReadabilityStatistics As Boolean
        Public Property EnableSound As Boolean
        Public Property Pagination As Boolean = True
        Public Property WPHelp As Boolean
        Public Property AllowClickAndTypeMouse As Boolean = True
        Public Property DisplayPasteOptions As Boolean = True
        Public Property InsertedTextMark As Integer
        Public Property ShowControlCharacters As Boolean
        Public Property UseCharacterUnit As Boolean

        ' Word's default folders by WdDefaultFilePath; settable, as in Word.
        Public Property DefaultFilePath(Path As WdDefaultFilePath) As String
            Get
                Dim v As String = Nothing
                If paths.TryGetValue(CInt(Path), v) Then Return v
                Dim sep = IO.Path.DirectorySeparatorChar
                Dim appData = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
                Select Case CInt(Path)
                    Case 0 : Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
                    Case 1 : Return Environment.GetFolderPath(Environment.SpecialFolder.MyPictures)
                    Case 2 : Return appData & sep & "Microsoft" & sep & "Templates"
                    Case 5 : Return appData & sep & "Microsoft" & sep & "Word"
                    Case 8 : Return appData & sep & "Microsoft" & sep & "Word" & sep & "STARTUP"
                    Case 9 : Return AppDomain.CurrentDomain.BaseDirectory.TrimEnd(sep)
                    Case 13 : Return IO.Path.GetTempPath().TrimEnd(sep)
                    Case 14 : Return Environment.CurrentDirectory
                    Case Else : Return ""
                End Select
            End Get
            Set(value As String)
                paths(CInt(Path)) = value
            End Set
        End Property
    End Class
End Namespace
