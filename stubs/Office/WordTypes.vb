' Stand-in for Word's object model (Microsoft.Office.Interop.Word): types and members the add-in names.
Namespace Microsoft.Office.Interop.Word
    ''' <summary>
    ''' Each enum here declares only some of Word's members, with the same values Word gives them.
    ''' Code that names a member this stub lacks fails to compile, where the real interop assembly
    ''' would resolve it.
    ''' </summary>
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
    ''' <summary>
    ''' Only automatic and black are declared, while Word's WdColor names many more colors. Any
    ''' other color still fits in the enum as a plain integer, but it has no name here.
    ''' </summary>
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
    Public Enum WdGoToDirection
        wdGoToFirst = 1
        wdGoToLast = -1
        wdGoToNext = 2
        wdGoToRelative = 2
        wdGoToPrevious = 3
        wdGoToAbsolute = 1
    End Enum
    Public Enum WdGoToItem
        wdGoToBookmark = -1
        wdGoToSection = 0
        wdGoToPage = 1
        wdGoToTable = 2
        wdGoToLine = 3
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
        wdActiveEndPageNumber = 3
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
        wdListApplyToThisPointForward = 1
        wdListApplyToSelection = 2
    End Enum
    Public Enum WdListType
        wdListNoNumbering = 0
        wdListListNumOnly = 1
        wdListBullet = 2
        wdListSimpleNumbering = 3
        wdListOutlineNumbering = 4
        wdListMixedNumbering = 5
        wdListPictureBullet = 6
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
End Namespace
