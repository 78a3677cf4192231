' Stand-in for Word's object model (Microsoft.Office.Interop.Word): types and members the add-in names.
Namespace Microsoft.Office.Interop.Word
    Partial Public Class Application
        Public Property ActiveDocument As Object
        Public Property ActiveWindow As Object
        Public Property Application As Object
        Public Property AutoCorrect As Object
        Public Property Browser As Object
        Public Property CaptionLabels As Object
        Public Property CentimetersToPoints As Object
        Public Property Documents As Object
        Public Property FileDialog As Object
        Public Property InchesToPoints As Object
        Public Property LanguageSettings As Object
        Public Property Options As Object
        Public Property PathSeparator As Object
        Public Property PixelsToPoints As Object
        Public Property PointsToInches As Object
        Public Property PointsToPixels As Object
        Public Function Quit(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function Run(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property ScreenUpdating As Object
        Public Property Selection As Object
        Public Property StatusBar As Object
        Public Property System As Object
        Public Property UserName As Object
        Public Property Version As Object
    End Class
    Partial Public Class Bookmark
        Public Function [Delete](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [Name] As Object
        Public Property Range As Object
    End Class
    Partial Public Class CaptionLabel
        Public Property [Name] As Object
    End Class
    Partial Public Class Cell
        Public Property Range As Object
        Public Property Width As Object
    End Class
    Partial Public Class Characters
        Public Property First As Object
        Public Property Last As Object
    End Class
    Partial Public Class ContentControl
        Public Property Range As Object
        Public Property Tag As Object
    End Class
    Partial Public Class Document
        Public Function Activate(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property ActiveWindow As Object
        Public Property AttachedTemplate As Object
        Public Property Bookmarks As Object
        Public Property BuiltInDocumentProperties As Object
        Public Function [Close](Optional SaveChanges As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Content As Object
        Public Function Convert(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property FullName As Object
        Public Property InlineShapes As Object
        Public Property [Name] As Object
        Public Property PageSetup As Object
        Public Property Paragraphs As Object
        Public Property Password As Object
        Public Property Path As Object
        Public Property Range As Object
        Public Function Save(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function SaveAs(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function SaveAs2(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Saved As Object
        Public Property Sections As Object
        Public Property Styles As Object
        Public Property Tables As Object
        Public Property TablesOfContents As Object
        Public Property TrackRevisions As Object
        Public Property Variables As Object
    End Class
    Partial Public Class Field
        Public Property Code As Object
        Public Property [Type] As Object
    End Class
    Partial Public Class Find
        Public Function ClearFormatting(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function Execute(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Format As Object
        Public Property Forward As Object
        Public Property Found As Object
        Public Property Replacement As Object
        Public Property [Text] As Object
        Public Property Wrap As Object
    End Class
    Partial Public Class HeaderFooter
        Public Property Range As Object
    End Class
    Partial Public Class InlineShape
        Public Property AlternativeText As Object
        Public Property Line As Object
        Public Property LockAspectRatio As Object
        Public Property Range As Object
        Public Function [Select](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Title As Object
        Public Property [Type] As Object
        Public Property Width As Object
    End Class
    Partial Public Class InlineShapes
        Inherits StubCollection
    End Class
    Partial Public Class Paragraph
        Public Property Range As Object
        Public Property Style As Object
    End Class
    Partial Public Class Range
        Public Property Bookmarks As Object
        Public Property Borders As Object
        Public Property Cells As Object
        Public Property Characters As Object
        Public Function Collapse(Optional Direction As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Columns As Object
        Public Property ContentControls As Object
        Public Function Cut(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [Delete](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [End] As Object
        Public Property Fields As Object
        Public Property Find As Object
        Public Property Font As Object
        Public Property FormattedText As Object
        Public Property InRange As Object
        Public Property Information As Object
        Public Property InlineShapes As Object
        Public Function InsertAfter(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function InsertBreak(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function InsertParagraphAfter(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function [Move](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function MoveEnd(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function MoveStart(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Paragraphs As Object
        Public Property Row As Object
        Public Property Rows As Object
        Public Function [Select](Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function SetRange(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Shading As Object
        Public Property ShapeRange As Object
        Public Property Sort As Object
        Public Property Start As Object
        Public Property Style As Object
        Public Property Tables As Object
        Public Property [Text] As Object
        Public Property Value As Object
        Public Property Value2 As Object
    End Class
    Partial Public Class Row
        Public Property Cells As Object
        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class
    Partial Public Class Section
        Public Property Footers As Object
        Public Property Headers As Object
    End Class
    Partial Public Class Shape
        Public Property Height As Object
        Public Property LockAspectRatio As Object
        Public Property Width As Object
    End Class
    Partial Public Class Simple3Des
        Public Property DecryptData As Object
        Public Property EncryptData As Object
    End Class
    Partial Public Class Style
        Public Property InUse As Object
        Public Property NameLocal As Object
        Public Property ParagraphFormat As Object
        Public Property Priority As Object
        Public Property QuickStyle As Object
        Public Property [Type] As Object
    End Class
    Partial Public Class Styles
        Inherits StubCollection
    End Class
    Partial Public Class Table
        Public Function AutoFitBehavior(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property Borders As Object
        Public Property Columns As Object
        Public Function ConvertToText(Optional Separator As Object = Nothing, Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property PreferredWidth As Object
        Public Property Range As Object
        Public Property Rows As Object
    End Class
    Partial Public Class TableOfContents
        Public Property Range As Object
    End Class
    Partial Public Class Variable
        Public Property [Name] As Object
        Public Property Value As Object
    End Class
    Public Enum WdAutoFitBehavior
        wdAutoFitFixed = 0
        wdAutoFitContent = 1
        wdAutoFitWindow = 2
    End Enum
    Public Enum WdBorderDistanceFrom
        wdBorderDistanceFromText = 0
        wdBorderDistanceFromPageEdge = 1
    End Enum
    Public Enum WdBorderType
        wdBorderTop = -1
        wdBorderLeft = -2
        wdBorderBottom = -3
        wdBorderRight = -4
        wdBorderHorizontal = -5
        wdBorderVertical = -6
    End Enum
    Public Enum WdBreakType
        wdSectionBreakNextPage = 2
        wdSectionBreakContinuous = 3
        wdLineBreak = 6
        wdPageBreak = 7
        wdColumnBreak = 8
    End Enum
    Public Enum WdBrowseTarget
        wdBrowsePage = 1
        wdBrowseSection = 2
    End Enum
    Public Enum WdCaptionPosition
        wdCaptionPositionAbove = 0
        wdCaptionPositionBelow = 1
    End Enum
    Public Enum WdCollapseDirection
        wdCollapseEnd = 0
        wdCollapseStart = 1
    End Enum
    Public Enum WdColor
        wdColorAutomatic = -16777216
        wdColorBlack = 0
    End Enum
    Public Enum WdColorIndex
        wdAuto = 0
        wdBlack = 1
        wdBlue = 2
        wdGray50 = 16
    End Enum
    Public Enum WdDefaultFilePath
        wdDocumentsPath = 0
    End Enum
    Public Enum WdFieldShading
        wdFieldShadingNever = 0
        wdFieldShadingAlways = 1
        wdFieldShadingWhenSelected = 2
    End Enum
    Public Enum WdFieldType
        wdFieldEmpty = -1
        wdFieldStyleRef = 63
    End Enum
    Public Enum WdFindWrap
        wdFindStop = 0
        wdFindContinue = 1
        wdFindAsk = 2
    End Enum
    Public Enum WdGutterStyle
        wdGutterPosLeft = 0
        wdGutterPosTop = 1
        wdGutterPosRight = 2
    End Enum
    Public Enum WdHeaderFooterIndex
        wdHeaderFooterPrimary = 1
        wdHeaderFooterFirstPage = 2
        wdHeaderFooterEvenPages = 3
    End Enum
    Public Enum WdInformation
        wdWithInTable = 12
        wdAtEndOfRowMarker = 31
    End Enum
    Public Enum WdInlineShapeType
        wdInlineShapePicture = 3
        wdInlineShapeLinkedPicture = 4
    End Enum
    Public Enum WdLineSpacing
        wdLineSpaceSingle = 0
    End Enum
    Public Enum WdLineStyle
        wdLineStyleNone = 0
        wdLineStyleSingle = 1
    End Enum
    Public Enum WdLineWidth
        wdLineWidth025pt = 2
        wdLineWidth050pt = 4
    End Enum
    Public Enum WdListApplyTo
        wdListApplyToWholeList = 0
    End Enum
    Public Enum WdMeasurementUnits
        wdInches = 0
        wdCentimeters = 1
        wdPoints = 3
    End Enum
    Public Enum WdOrientation
        wdOrientPortrait = 0
        wdOrientLandscape = 1
    End Enum
    Public Enum WdParagraphAlignment
        wdAlignParagraphLeft = 0
        wdAlignParagraphCenter = 1
        wdAlignParagraphRight = 2
    End Enum
    Public Enum WdReplace
        wdReplaceNone = 0
        wdReplaceOne = 1
        wdReplaceAll = 2
    End Enum
    Public Enum WdRowHeightRule
        wdRowHeightAuto = 0
        wdRowHeightAtLeast = 1
        wdRowHeightExactly = 2
    End Enum
    Public Enum WdRulerStyle
        wdAdjustNone = 0
    End Enum
    Public Enum WdSaveOptions
        wdDoNotSaveChanges = 0
        wdSaveChanges = -1
        wdPromptToSaveChanges = -2
    End Enum
    Public Enum WdSpecialPane
        wdPaneNone = 0
    End Enum
    Public Enum WdStyleType
        wdStyleTypeParagraph = 1
        wdStyleTypeCharacter = 2
        wdStyleTypeTable = 3
        wdStyleTypeList = 4
    End Enum
    Public Enum WdTableFieldSeparator
        wdSeparateByParagraphs = 0
        wdSeparateByTabs = 1
    End Enum
    Public Enum WdUnits
        wdCharacter = 1
        wdWord = 2
        wdSentence = 3
        wdParagraph = 4
        wdLine = 5
        wdStory = 6
        wdColumn = 9
        wdRow = 10
        wdCell = 12
        wdTable = 15
    End Enum
    Public Enum WdViewType
        wdNormalView = 1
        wdPrintView = 3
    End Enum
    Public Enum WdWindowState
        wdWindowStateNormal = 0
        wdWindowStateMaximize = 1
        wdWindowStateMinimize = 2
    End Enum
    Public Enum WdWrapTypeMerged
        wdWrapMergeInline = 7
    End Enum
    Partial Public Class Window
    End Class
    Partial Public Class frmAbout
    End Class
    Partial Public Class frmDocSectionRepairIntro
    End Class
    Partial Public Class frmHelp
        Public Property Height As Object
        Public Property RichTextBox1 As Object
        Public Function Show(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Function ShowDialog(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
        Public Property [Text] As Object
        Public Property Width As Object
    End Class
    Partial Public Class frmPPTReplace
        Public Function ShowDialog(Optional a1 As Object = Nothing, Optional a2 As Object = Nothing, Optional a3 As Object = Nothing, Optional a4 As Object = Nothing, Optional a5 As Object = Nothing, Optional a6 As Object = Nothing, Optional a7 As Object = Nothing, Optional a8 As Object = Nothing) As Object
            Return Nothing
        End Function
    End Class
    Public Class StubCollection
        Implements IEnumerable
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return New Object() {}.GetEnumerator()
        End Function
    End Class
End Namespace
