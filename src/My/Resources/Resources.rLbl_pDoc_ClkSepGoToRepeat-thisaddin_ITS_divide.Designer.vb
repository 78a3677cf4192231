Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property rLbl_pDoc_ClkSepGoToRepeat() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepGoToRepeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepGoToTOC() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepGoToTOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpInPrint() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpInPrint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpLocal() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpLocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepHelpVideo5() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepHelpVideo5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkShareInst() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkShareInst", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSpeakerNotes() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSpeakerNotes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSpeakerNotesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSpeakerNotesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSpecialTaskPane() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSpecialTaskPane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSpecialTaskPaneST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSpecialTaskPaneST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkStylePane() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkStylePane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkStylePaneST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkStylePaneST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSwap() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSwap", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSwapST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSwapST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSync() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSync", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSyncST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSyncST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTables() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTables", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTablesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTablesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTAG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTAGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTAGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTime() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTimeElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTimeElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTimeElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTimeElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTimeST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTimeST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTools() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTools", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkToolsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkToolsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTrainerNote() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTrainerNote", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTrainerNoteST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTrainerNoteST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTransferNotes() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTransferNotes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTransition() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTransition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTransitionST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTransitionST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTRN() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTRN", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTrueFalseElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTrueFalseElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkTrueFalseElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkTrueFalseElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUnlink() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUnlink", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUnlinkST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUnlinkST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUnmarkBlocks() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUnmarkBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUnmarkImages() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUnmarkImages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUpdateAllFields() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUpdateAllFields", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUpdateAllFieldsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUpdateAllFieldsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUpdateMaster() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUpdateMaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUserStyle() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUserStyle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUserStyleST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUserStyleST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUStyles() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUStyles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkUStylesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkUStylesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkVideoST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkVideoST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkWEB() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkWEB", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkWorkbook() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkWorkbook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkWorkbookST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkWorkbookST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkXLS() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkXLS", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClNewEGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClNewEGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ContentBlockMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ContentBlockMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ContentBlockMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ContentBlockMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_CustomBlocks() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CustomBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_CustomBlocksST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CustomBlocksST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Deact_Button() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Deact_Button", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ElementsMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ElementsMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ElementsMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ElementsMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ExtractMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ExtractMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ExtractMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ExtractMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_GoToMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_GoToMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_GoToMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_GoToMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group5() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group5a() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group5a", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group6() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group7() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group8() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Group9() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Group9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_HandoutMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_HandoutMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_HandoutMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_HandoutMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_ALL() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_ALL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Blocks() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Blocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Controls() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Controls", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Custom() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Custom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Formating() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Formating", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_ModuleLesson() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_ModuleLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Register() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Register", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Samples() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Samples", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Start() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Start", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Troubleshooting() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Troubleshooting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Help_Workflow() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Help_Workflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_InsertTable() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_InsertTable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_InsertTableST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_InsertTableST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Librarian() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Librarian", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_LibrarianST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_LibrarianST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_OtherUtils() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_OtherUtils", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_OtherUtilsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_OtherUtilsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Parts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Parts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_PartsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_PartsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Purchase_Button() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Purchase_Button", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Register_Button() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Register_Button", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_Share() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Share", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ShareST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ShareST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_SpecialMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_SpecialMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_SpecialMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_SpecialMenuST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_vILTContentBlockMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_vILTContentBlockMenu", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_vILTContentBlockMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_vILTContentBlockMenuST", resourceCulture)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rNote32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rNote32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rPoll32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rPoll32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rProcessSteps32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rProcessSteps32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rQA32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rQA32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rRolePlay32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rRolePlay32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rSay32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rSay32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rTrans32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rTrans32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rTransition32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rTransition32", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property save() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("save", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_export() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_export", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_group() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_group", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_import() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_import", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_team() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_team", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_user_symbol_green() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_user_symbol_green", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property script_user_symbol_grey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("script_user_symbol_grey", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property symbol() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("symbol", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property table_row_delete() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("table_row_delete", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property TAG_Msg() As String
            Get
                Return ResourceManager.GetString("TAG_Msg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TagReset_AreYouSure() As String
            Get
                Return ResourceManager.GetString("TagReset_AreYouSure", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property TagReset_OutlineRemoved() As String
            Get
                Return ResourceManager.GetString("TagReset_OutlineRemoved", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_CannotBeZero() As String
            Get
                Return ResourceManager.GetString("Tags_CannotBeZero", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_DoNotExtract() As String
            Get
                Return ResourceManager.GetString("Tags_DoNotExtract", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_LessonNameMissing() As String
            Get
                Return ResourceManager.GetString("Tags_LessonNameMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_ModuleNameMissing() As String
            Get
                Return ResourceManager.GetString("Tags_ModuleNameMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_NoneSelected() As String
            Get
                Return ResourceManager.GetString("Tags_NoneSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_NoneToUpdate() As String
            Get
                Return ResourceManager.GetString("Tags_NoneToUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_SlideNotExist() As String
            Get
                Return ResourceManager.GetString("Tags_SlideNotExist", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Tags_SlideNumberMissing() As String
            Get
                Return ResourceManager.GetString("Tags_SlideNumberMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_ActivityInstructions() As String
            Get
                Return ResourceManager.GetString("Te_ActivityInstructions", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_CaptureOnFlipChart() As String
            Get
                Return ResourceManager.GetString("Te_CaptureOnFlipChart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_Game() As String
            Get
                Return ResourceManager.GetString("Te_Game", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_Handouts() As String
            Get
                Return ResourceManager.GetString("Te_Handouts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_KeyPoints() As String
            Get
                Return ResourceManager.GetString("Te_KeyPoints", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_ProcessSteps() As String
            Get
                Return ResourceManager.GetString("Te_ProcessSteps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_QA() As String
            Get
                Return ResourceManager.GetString("Te_QA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_RolePlay() As String
            Get
                Return ResourceManager.GetString("Te_RolePlay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_Say() As String
            Get
                Return ResourceManager.GetString("Te_Say", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_TakeABreak() As String
            Get
                Return ResourceManager.GetString("Te_TakeABreak", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_Time() As String
            Get
                Return ResourceManager.GetString("Te_Time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property Te_Transition() As String
            Get
                Return ResourceManager.GetString("Te_Transition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_acentry1() As String
            Get
                Return ResourceManager.GetString("thisaddin_acentry1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_acentry2() As String
            Get
                Return ResourceManager.GetString("thisaddin_acentry2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_acentry3() As String
            Get
                Return ResourceManager.GetString("thisaddin_acentry3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_acentry4() As String
            Get
                Return ResourceManager.GetString("thisaddin_acentry4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_beforeSave1() As String
            Get
                Return ResourceManager.GetString("thisaddin_beforeSave1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_beforeSave2() As String
            Get
                Return ResourceManager.GetString("thisaddin_beforeSave2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_beforeSave3() As String
            Get
                Return ResourceManager.GetString("thisaddin_beforeSave3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_FolderLocation_Confirm() As String
            Get
                Return ResourceManager.GetString("thisaddin_FolderLocation_Confirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_FoldersLocation() As String
            Get
                Return ResourceManager.GetString("thisaddin_FoldersLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_formatting_errors1() As String
            Get
                Return ResourceManager.GetString("thisaddin_formatting_errors1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_formatting_errors2() As String
            Get
                Return ResourceManager.GetString("thisaddin_formatting_errors2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Computer() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Computer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Construction() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Construction", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Database() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Database", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Document() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Document", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Healthcare() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Healthcare", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Imaging() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Imaging", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Multimedia() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Multimedia", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Security() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Security", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Software() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Software", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Spreadsheet() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Spreadsheet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Transportation() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Transportation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Users() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Users", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_icons_Web() As String
            Get
                Return ResourceManager.GetString("thisaddin_icons_Web", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ICues() As String
            Get
                Return ResourceManager.GetString("thisaddin_ICues", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_answer() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_answer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_assessment() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_assessment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_capture() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_capture", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_casestudy() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_casestudy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_continue() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_continue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_divide() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_divide", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
