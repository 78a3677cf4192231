Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property frmLibrarianAssoc_LocalOnly() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_LocalOnly", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_MatchNotFound() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_MatchNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_RegisteredBoth() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_RegisteredBoth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_RegisteredLocal() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_RegisteredLocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_RegisteredMaster() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_RegisteredMaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_SelectFromList() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_SelectFromList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianDelete_Delete() As String
            Get
                Return ResourceManager.GetString("frmLibrarianDelete_Delete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianDelete_Deleted() As String
            Get
                Return ResourceManager.GetString("frmLibrarianDelete_Deleted", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_ChangeFormat() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_ChangeFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_DemoDoc() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_DemoDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_FormatDifferent() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_FormatDifferent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_InsertDoc() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_InsertDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_InsertLesson() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_InsertLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_InsertModule() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_InsertModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_PGPlocal() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_PGPlocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_PGPmaster() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_PGPmaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianInsert_SomethingElse() As String
            Get
                Return ResourceManager.GetString("frmLibrarianInsert_SomethingElse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Add() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Add", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Added() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Added", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_ChangeDuplicate() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_ChangeDuplicate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_DuplicateExists() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_DuplicateExists", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_DuplicateInLocalLibrary() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_DuplicateInLocalLibrary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_DuplicateInMasterLibrary() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_DuplicateInMasterLibrary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_ExactDuplicate() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_ExactDuplicate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Master() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Master", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_MasterName() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_MasterName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_NoMatchingRecord() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_NoMatchingRecord", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_RecordBoth() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_RecordBoth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_RecordIndicator() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_RecordIndicator", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_RecordLocal() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_RecordLocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_RecordMaster() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_RecordMaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Remove() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Remove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Removed() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Removed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_StartOver() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_StartOver", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_Updated() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_Updated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_UpdateToApply() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_UpdateToApply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianMaster_VerifyDelete() As String
            Get
                Return ResourceManager.GetString("frmLibrarianMaster_VerifyDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_AddedToBoth() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_AddedToBoth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_AddedToLocal() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_AddedToLocal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_AddedToMaster() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_AddedToMaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_AddingRecords() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_AddingRecords", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_RegDuplicate() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_RegDuplicate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_RegDuplicateReplace() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_RegDuplicateReplace", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReg_RegUpdateComplete() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReg_RegUpdateComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_LGLessons() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_LGLessons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_LGModules() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_LGModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_OwnerAuthor() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_OwnerAuthor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_PGLessons() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_PGLessons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_PGModules() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_PGModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_Primary() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_Primary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_Secondary() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_Secondary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistryArchive_Tertiary() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistryArchive_Tertiary", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistrySelection_ClassroomBased() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistrySelection_ClassroomBased", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistrySelection_CurriculumNames() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistrySelection_CurriculumNames", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistrySelection_SelfPacedLearning() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistrySelection_SelfPacedLearning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianRegistrySelection_VirtualClassroom() As String
            Get
                Return ResourceManager.GetString("frmLibrarianRegistrySelection_VirtualClassroom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_ClickRun() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_ClickRun", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_CompleteMessage1() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_CompleteMessage1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_CompleteMessage2() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_CompleteMessage2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_Empty() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_Empty", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_EmptyList() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_EmptyList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_Help() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_LibReorder() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_LibReorder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_NothingSelected() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_NothingSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_NotSelectedRemove() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_NotSelectedRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_Reordered() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_Reordered", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_Reordering() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_Reordering", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_Revised() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_Revised", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_SaveMessage() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_SaveMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_SaveNow() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_SaveNow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_SaveSource() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_SaveSource", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_UnsavedChanges() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_UnsavedChanges", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianReorder_UserCancel() As String
            Get
                Return ResourceManager.GetString("frmLibrarianReorder_UserCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_ClassroomLabel() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_ClassroomLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_ClassroomRemoveTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_ClassroomRemoveTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_ClassroomTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_ClassroomTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_ClassroomUpdateTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_ClassroomUpdateTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_EnterData() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_EnterData", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_LearningObjectives() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_LearningObjectives", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_NumberOfParticipants() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_NumberOfParticipants", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_PreWork() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_PreWork", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_ProgramTiming() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_ProgramTiming", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_Search() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_Search", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_SelfPacedLabel() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_SelfPacedLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_SelfPacedRemoveTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_SelfPacedRemoveTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_SelfPacedTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_SelfPacedTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_SelfPacedUpdateTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_SelfPacedUpdateTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_VirtualLabel() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_VirtualLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_VirtualRemoveTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_VirtualRemoveTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_VirtualTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_VirtualTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianSel_VirtualUpdateTitle() As String
            Get
                Return ResourceManager.GetString("frmLibrarianSel_VirtualUpdateTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmModifyScript_Custom() As String
            Get
                Return ResourceManager.GetString("frmModifyScript_Custom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmModifyScript_Help() As String
            Get
                Return ResourceManager.GetString("frmModifyScript_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_Added() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_Added", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_Custom() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_Custom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_Help() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_NoName() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_NoName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_Removed() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_Removed", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIcons_Updated() As String
            Get
                Return ResourceManager.GetString("frmMyIcons_Updated", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIconsReorder_Apply() As String
            Get
                Return ResourceManager.GetString("frmMyIconsReorder_Apply", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIconsReorder_Help() As String
            Get
                Return ResourceManager.GetString("frmMyIconsReorder_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmMyIconsReorder_Reorder() As String
            Get
                Return ResourceManager.GetString("frmMyIconsReorder_Reorder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewLesson_Help() As String
            Get
                Return ResourceManager.GetString("frmNewLesson_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewModule_Goal() As String
            Get
                Return ResourceManager.GetString("frmNewModule_Goal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewModule_Help() As String
            Get
                Return ResourceManager.GetString("frmNewModule_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewModule_Materials() As String
            Get
                Return ResourceManager.GetString("frmNewModule_Materials", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewModule_Overview() As String
            Get
                Return ResourceManager.GetString("frmNewModule_Overview", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmNewModule_Resources() As String
            Get
                Return ResourceManager.GetString("frmNewModule_Resources", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGCustStyle_Message() As String
            Get
                Return ResourceManager.GetString("frmPGCustStyle_Message", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGtoLGExtract_Button1() As String
            Get
                Return ResourceManager.GetString("frmPGtoLGExtract_Button1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGtoLGExtract_Button2() As String
            Get
                Return ResourceManager.GetString("frmPGtoLGExtract_Button2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGtoLGExtract_GroupBoxText() As String
            Get
                Return ResourceManager.GetString("frmPGtoLGExtract_GroupBoxText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGtoLGExtract_Text() As String
            Get
                Return ResourceManager.GetString("frmPGtoLGExtract_Text", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGWrkBkPg_BlocksMatch() As String
            Get
                Return ResourceManager.GetString("frmPGWrkBkPg_BlocksMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGWrkBkPg_Complete() As String
            Get
                Return ResourceManager.GetString("frmPGWrkBkPg_Complete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGWrkBkPg_MisMatch() As String
            Get
                Return ResourceManager.GetString("frmPGWrkBkPg_MisMatch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGWrkBkPg_SelectFile() As String
            Get
                Return ResourceManager.GetString("frmPGWrkBkPg_SelectFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPGWrkBkPg_SyncError() As String
            Get
                Return ResourceManager.GetString("frmPGWrkBkPg_SyncError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPics_Text1() As String
            Get
                Return ResourceManager.GetString("frmPics_Text1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPics_Text11() As String
            Get
                Return ResourceManager.GetString("frmPics_Text11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPics_Text2() As String
            Get
                Return ResourceManager.GetString("frmPics_Text2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPics_Text3() As String
            Get
                Return ResourceManager.GetString("frmPics_Text3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPT_RequestSave() As String
            Get
                Return ResourceManager.GetString("frmPPT_RequestSave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPT_SelectFile() As String
            Get
                Return ResourceManager.GetString("frmPPT_SelectFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAdd_Help() As String
            Get
                Return ResourceManager.GetString("frmPPTAdd_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAdd_Name() As String
            Get
                Return ResourceManager.GetString("frmPPTAdd_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAddAdvanced_Help() As String
            Get
                Return ResourceManager.GetString("frmPPTAddAdvanced_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAddAdvanced_Name() As String
            Get
                Return ResourceManager.GetString("frmPPTAddAdvanced_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAssign_Help() As String
            Get
                Return ResourceManager.GetString("frmPPTAssign_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTAssign_Name() As String
            Get
                Return ResourceManager.GetString("frmPPTAssign_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTCreate_BlocksNotFound() As String
            Get
                Return ResourceManager.GetString("frmPPTCreate_BlocksNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTCreate_ClickStart() As String
            Get
                Return ResourceManager.GetString("frmPPTCreate_ClickStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTCreate_FormattingText() As String
            Get
                Return ResourceManager.GetString("frmPPTCreate_FormattingText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTCreate_OpenPPT() As String
            Get
                Return ResourceManager.GetString("frmPPTCreate_OpenPPT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTCreate_ScanningBlocks() As String
            Get
                Return ResourceManager.GetString("frmPPTCreate_ScanningBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTReplace_Help() As String
            Get
                Return ResourceManager.GetString("frmPPTReplace_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPPTReplace_Name() As String
            Get
                Return ResourceManager.GetString("frmPPTReplace_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPreferences_Help() As String
            Get
                Return ResourceManager.GetString("frmPreferences_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPreferences_SelectFolder() As String
            Get
                Return ResourceManager.GetString("frmPreferences_SelectFolder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPreferences_SelectLogoFile() As String
            Get
                Return ResourceManager.GetString("frmPreferences_SelectLogoFile", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmPreferences_WhenReady() As String
            Get
                Return ResourceManager.GetString("frmPreferences_WhenReady", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRemoveAnswers_Help() As String
            Get
                Return ResourceManager.GetString("frmRemoveAnswers_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRemoveAnswers_Image() As String
            Get
                Return ResourceManager.GetString("frmRemoveAnswers_Image", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_Help() As String
            Get
                Return ResourceManager.GetString("frmResize_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_Image() As String
            Get
                Return ResourceManager.GetString("frmResize_Image", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_Picture() As String
            Get
                Return ResourceManager.GetString("frmResize_Picture", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_ProgressLabel() As String
            Get
                Return ResourceManager.GetString("frmResize_ProgressLabel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_Save() As String
            Get
                Return ResourceManager.GetString("frmResize_Save", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmResize_Slide() As String
            Get
                Return ResourceManager.GetString("frmResize_Slide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRibbonIcons_Cues() As String
            Get
                Return ResourceManager.GetString("frmRibbonIcons_Cues", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRibbonIcons_Help() As String
            Get
                Return ResourceManager.GetString("frmRibbonIcons_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRibbonIcons_Preferred() As String
            Get
                Return ResourceManager.GetString("frmRibbonIcons_Preferred", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRibbonIcons_Step4() As String
            Get
                Return ResourceManager.GetString("frmRibbonIcons_Step4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmRibbonIcons_Title() As String
            Get
                Return ResourceManager.GetString("frmRibbonIcons_Title", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmShowHide_Help() As String
            Get
                Return ResourceManager.GetString("frmShowHide_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmShowHide_ShowHide() As String
            Get
                Return ResourceManager.GetString("frmShowHide_ShowHide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_AddBlocksMessage() As String
            Get
                Return ResourceManager.GetString("frmSlides_AddBlocksMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_AdvImportMessage() As String
            Get
                Return ResourceManager.GetString("frmSlides_AdvImportMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_Creating() As String
            Get
                Return ResourceManager.GetString("frmSlides_Creating", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_CreatingPictureFiles() As String
            Get
                Return ResourceManager.GetString("frmSlides_CreatingPictureFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_EnterColumnNumber() As String
            Get
                Return ResourceManager.GetString("frmSlides_EnterColumnNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ErrorAddBlocks() As String
            Get
                Return ResourceManager.GetString("frmSlides_ErrorAddBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ErrorAdding() As String
            Get
                Return ResourceManager.GetString("frmSlides_ErrorAdding", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ErrorFormatting() As String
            Get
                Return ResourceManager.GetString("frmSlides_ErrorFormatting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ErrorFormattingRepair() As String
            Get
                Return ResourceManager.GetString("frmSlides_ErrorFormattingRepair", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ErrorSelective() As String
            Get
                Return ResourceManager.GetString("frmSlides_ErrorSelective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_FileRequired() As String
            Get
                Return ResourceManager.GetString("frmSlides_FileRequired", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_Finishing() As String
            Get
                Return ResourceManager.GetString("frmSlides_Finishing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_Help() As String
            Get
                Return ResourceManager.GetString("frmSlides_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ImageLocation() As String
            Get
                Return ResourceManager.GetString("frmSlides_ImageLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_InvalidLocation() As String
            Get
                Return ResourceManager.GetString("frmSlides_InvalidLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_IsCorrect() As String
            Get
                Return ResourceManager.GetString("frmSlides_IsCorrect", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_NotesInColumn() As String
            Get
                Return ResourceManager.GetString("frmSlides_NotesInColumn", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_NotesInColumn2() As String
            Get
                Return ResourceManager.GetString("frmSlides_NotesInColumn2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_NotesInSpeakerBlocks() As String
            Get
                Return ResourceManager.GetString("frmSlides_NotesInSpeakerBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_NotesLocation() As String
            Get
                Return ResourceManager.GetString("frmSlides_NotesLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_of() As String
            Get
                Return ResourceManager.GetString("frmSlides_of", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_PicFormatLast() As String
            Get
                Return ResourceManager.GetString("frmSlides_PicFormatLast", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_PPIQuality() As String
            Get
                Return ResourceManager.GetString("frmSlides_PPIQuality", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_PPIQualityLast() As String
            Get
                Return ResourceManager.GetString("frmSlides_PPIQualityLast", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ProcessingSlide() As String
            Get
                Return ResourceManager.GetString("frmSlides_ProcessingSlide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_Question() As String
            Get
                Return ResourceManager.GetString("frmSlides_Question", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ReplaceNotes() As String
            Get
                Return ResourceManager.GetString("frmSlides_ReplaceNotes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_ReplaceNotesSelective() As String
            Get
                Return ResourceManager.GetString("frmSlides_ReplaceNotesSelective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_RequiresSlideNumbers() As String
            Get
                Return ResourceManager.GetString("frmSlides_RequiresSlideNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_RevisedLocation() As String
            Get
                Return ResourceManager.GetString("frmSlides_RevisedLocation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlides_RevisedLocation2() As String
            Get
                Return ResourceManager.GetString("frmSlides_RevisedLocation2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlidesAddBlocks_AddBlocks() As String
            Get
                Return ResourceManager.GetString("frmSlidesAddBlocks_AddBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmSlidesAddBlocks_Help() As String
            Get
                Return ResourceManager.GetString("frmSlidesAddBlocks_Help", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
