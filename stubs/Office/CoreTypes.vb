' Stand-in for the shared Office library (Microsoft.Office.Core): types and members the add-in names.
Namespace Microsoft.Office.Core
    Public Enum MsoAppLanguageID
        msoLanguageIDInstall = 1
        msoLanguageIDUI = 2
        msoLanguageIDHelp = 3
    End Enum
    Public Enum MsoCTPDockPosition
        msoCTPDockPositionLeft = 0
        msoCTPDockPositionTop = 1
        msoCTPDockPositionRight = 2
        msoCTPDockPositionBottom = 3
        msoCTPDockPositionFloating = 4
    End Enum
    Public Enum MsoCTPDockPositionRestrict
        msoCTPDockPositionRestrictNone = 0
        msoCTPDockPositionRestrictNoChange = 1
        msoCTPDockPositionRestrictNoHorizontal = 2
        msoCTPDockPositionRestrictNoVertical = 3
    End Enum
    Public Enum MsoFileDialogType
        msoFileDialogOpen = 1
        msoFileDialogSaveAs = 2
        msoFileDialogFilePicker = 3
        msoFileDialogFolderPicker = 4
    End Enum
    Public Enum MsoShapeType
        msoAutoShape = 1
        msoGroup = 6
        msoLinkedPicture = 11
        msoPicture = 13
        msoTextBox = 17
    End Enum
    ''' <summary>
    ''' Only msoTrue and msoFalse exist here, unlike Office's MsoTriState, which also has msoCTrue,
    ''' msoTriStateMixed and msoTriStateToggle.
    ''' </summary>
    Public Enum MsoTriState
        msoTrue = -1
        msoFalse = 0
    End Enum
End Namespace
