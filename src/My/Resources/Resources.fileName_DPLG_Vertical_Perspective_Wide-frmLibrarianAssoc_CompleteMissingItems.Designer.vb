Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property fileName_DPLG_Vertical_Perspective_Wide() As String
            Get
                Return ResourceManager.GetString("fileName_DPLG_Vertical_Perspective_Wide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPLG_Vertical_Preparation_Regular() As String
            Get
                Return ResourceManager.GetString("fileName_DPLG_Vertical_Preparation_Regular", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPLG_Vertical_Preparation_Wide() As String
            Get
                Return ResourceManager.GetString("fileName_DPLG_Vertical_Preparation_Wide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPLG_Vertical_Section4_Regular() As String
            Get
                Return ResourceManager.GetString("fileName_DPLG_Vertical_Section4_Regular", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPLG_Vertical_Section4_Wide() As String
            Get
                Return ResourceManager.GetString("fileName_DPLG_Vertical_Section4_Wide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Horizontal_Cover() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Horizontal_Cover", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Horizontal_Cover_A4() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Horizontal_Cover_A4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Horizontal_Credits() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Horizontal_Credits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Horizontal_Section4() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Horizontal_Section4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Horizontal_Section4_A4() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Horizontal_Section4_A4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Vertical_Cover() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Vertical_Cover", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Vertical_Credits() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Vertical_Credits", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Vertical_Section4_Regular() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Vertical_Section4_Regular", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_DPPG_Vertical_Section4_Wide() As String
            Get
                Return ResourceManager.GetString("fileName_DPPG_Vertical_Section4_Wide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpArchive() As String
            Get
                Return ResourceManager.GetString("fileName_HelpArchive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpAttach() As String
            Get
                Return ResourceManager.GetString("fileName_HelpAttach", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCollection_Create() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCollection_Create", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCollection_Export() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCollection_Export", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCollection_Import() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCollection_Import", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCollection_Modify() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCollection_Modify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCustomizing() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCustomizing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCustomizing_Icons() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCustomizing_Icons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpCustomizing_Parts() As String
            Get
                Return ResourceManager.GetString("fileName_HelpCustomizing_Parts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpInsertArchive() As String
            Get
                Return ResourceManager.GetString("fileName_HelpInsertArchive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpSlides1() As String
            Get
                Return ResourceManager.GetString("fileName_HelpSlides1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpSlides2() As String
            Get
                Return ResourceManager.GetString("fileName_HelpSlides2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpSlides3() As String
            Get
                Return ResourceManager.GetString("fileName_HelpSlides3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpSlides4() As String
            Get
                Return ResourceManager.GetString("fileName_HelpSlides4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpStartNew() As String
            Get
                Return ResourceManager.GetString("fileName_HelpStartNew", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HelpWithCustomizing() As String
            Get
                Return ResourceManager.GetString("fileName_HelpWithCustomizing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HFLG_Horizontal() As String
            Get
                Return ResourceManager.GetString("fileName_HFLG_Horizontal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HFLG_Vertical() As String
            Get
                Return ResourceManager.GetString("fileName_HFLG_Vertical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HFPG_Horizontal() As String
            Get
                Return ResourceManager.GetString("fileName_HFPG_Horizontal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_HFPG_Vertical() As String
            Get
                Return ResourceManager.GetString("fileName_HFPG_Vertical", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_LGPro_Registry_Local_Workbook() As String
            Get
                Return ResourceManager.GetString("fileName_LGPro_Registry_Local_Workbook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_LGPro_Registry_Master_Workbook() As String
            Get
                Return ResourceManager.GetString("fileName_LGPro_Registry_Master_Workbook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_LGPro_Registry_Meta_Tags() As String
            Get
                Return ResourceManager.GetString("fileName_LGPro_Registry_Meta_Tags", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_Styles_Facilitator_Guidebook() As String
            Get
                Return ResourceManager.GetString("fileName_Styles_Facilitator_Guidebook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_Styles_Participant_Guidebook() As String
            Get
                Return ResourceManager.GetString("fileName_Styles_Participant_Guidebook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_Styles2_Facilitator_Guidebook() As String
            Get
                Return ResourceManager.GetString("fileName_Styles2_Facilitator_Guidebook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fileName_Styles2_Participant_Guidebook() As String
            Get
                Return ResourceManager.GetString("fileName_Styles2_Participant_Guidebook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property fName_ExtractScratch() As String
            Get
                Return ResourceManager.GetString("fName_ExtractScratch", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_2_Column() As String
            Get
                Return ResourceManager.GetString("folder_2_Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_2_Column_Wide() As String
            Get
                Return ResourceManager.GetString("folder_2_Column_Wide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_3_Column() As String
            Get
                Return ResourceManager.GetString("folder_3_Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_3_Column_Landscape() As String
            Get
                Return ResourceManager.GetString("folder_3_Column_Landscape", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_FacilitatorGuides() As String
            Get
                Return ResourceManager.GetString("folder_FacilitatorGuides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_FacilitatorLessons() As String
            Get
                Return ResourceManager.GetString("folder_FacilitatorLessons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_FacilitatorModules() As String
            Get
                Return ResourceManager.GetString("folder_FacilitatorModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_LGPro_Library_Local() As String
            Get
                Return ResourceManager.GetString("folder_LGPro_Library_Local", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_LGPro_Library_Master() As String
            Get
                Return ResourceManager.GetString("folder_LGPro_Library_Master", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_ParticipantGuides() As String
            Get
                Return ResourceManager.GetString("folder_ParticipantGuides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_ParticipantLessons() As String
            Get
                Return ResourceManager.GetString("folder_ParticipantLessons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_ParticipantModules() As String
            Get
                Return ResourceManager.GetString("folder_ParticipantModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_PowerPointFiles() As String
            Get
                Return ResourceManager.GetString("folder_PowerPointFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property folder_RegistryFiles() As String
            Get
                Return ResourceManager.GetString("folder_RegistryFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ForHelp() As String
            Get
                Return ResourceManager.GetString("ForHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ForHelp_QuestionLogo() As String
            Get
                Return ResourceManager.GetString("ForHelp_QuestionLogo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ForHelpVideo() As String
            Get
                Return ResourceManager.GetString("ForHelpVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property ForHelpWritten() As String
            Get
                Return ResourceManager.GetString("ForHelpWritten", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_AddingImage() As String
            Get
                Return ResourceManager.GetString("frmAddImages_AddingImage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_AddingSlide() As String
            Get
                Return ResourceManager.GetString("frmAddImages_AddingSlide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_AddMore() As String
            Get
                Return ResourceManager.GetString("frmAddImages_AddMore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_Close() As String
            Get
                Return ResourceManager.GetString("frmAddImages_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_ImageFiles() As String
            Get
                Return ResourceManager.GetString("frmAddImages_ImageFiles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_ThreeColumns() As String
            Get
                Return ResourceManager.GetString("frmAddImages_ThreeColumns", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAddImages_TwoColumns() As String
            Get
                Return ResourceManager.GetString("frmAddImages_TwoColumns", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_AdvFuncMessage() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_AdvFuncMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_AdvFuncProvideNow() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_AdvFuncProvideNow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_ColumnSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_ColumnSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_Conversion() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_Conversion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_CustomSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_CustomSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_DemoMode() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_DemoMode", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_ElementsDocument() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_ElementsDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_FormatSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_FormatSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_Orientation() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_Orientation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_Overflow() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_Overflow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_PleaseConfirm() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_PleaseConfirm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_ReplaceGCMessage() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_ReplaceGCMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_ReplaceIcons() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_ReplaceIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_Replacing() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_Replacing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_ReplacingGraphicCue() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_ReplacingGraphicCue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_RowSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_RowSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_StyleSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_StyleSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_TypeSetting() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_TypeSetting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_UpdateHF() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_UpdateHF", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_UpdateHFMessage() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_UpdateHFMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_UpdateHFWarning() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_UpdateHFWarning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_UpdateStyleMessage() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_UpdateStyleMessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_UpdateStyles() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_UpdateStyles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_VerifyFormat() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_VerifyFormat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmAttachFormat_WiderTables() As String
            Get
                Return ResourceManager.GetString("frmAttachFormat_WiderTables", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmBundles() As String
            Get
                Return ResourceManager.GetString("frmBundles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmBundles_Help() As String
            Get
                Return ResourceManager.GetString("frmBundles_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmConvert_Help() As String
            Get
                Return ResourceManager.GetString("frmConvert_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDemo_BlockMsg() As String
            Get
                Return ResourceManager.GetString("frmDemo_BlockMsg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDemo_BlockMsg2() As String
            Get
                Return ResourceManager.GetString("frmDemo_BlockMsg2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDemoMsg_InvalidResponse() As String
            Get
                Return ResourceManager.GetString("frmDemoMsg_InvalidResponse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDemoMsg_InvalidResponse2() As String
            Get
                Return ResourceManager.GetString("frmDemoMsg_InvalidResponse2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_D1() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_D1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_D2() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_D2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_D3() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_D3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_D4() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_D4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_D5() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_D5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_Goal() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_Goal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_Help() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_Minutes() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_Minutes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_Name() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_Name", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_O1() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_O1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_O2() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_O2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_O3() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_O3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_O4() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_O4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDesignGuide_O5() As String
            Get
                Return ResourceManager.GetString("frmDesignGuide_O5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDirectory_FailedToSet() As String
            Get
                Return ResourceManager.GetString("frmDirectory_FailedToSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSection2_BookmarkSet() As String
            Get
                Return ResourceManager.GetString("frmDocSection2_BookmarkSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepair_ClickOk() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepair_ClickOk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepair_CoverPage() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepair_CoverPage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepair_EndOfModule() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepair_EndOfModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepair_InvalidNumber() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepair_InvalidNumber", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepairIntro_BookmarkSet() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepairIntro_BookmarkSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSectionRepairTAG_DisableTAG() As String
            Get
                Return ResourceManager.GetString("frmDocSectionRepairTAG_DisableTAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_BookmarkSet() As String
            Get
                Return ResourceManager.GetString("frmDocSections_BookmarkSet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_ClickOk() As String
            Get
                Return ResourceManager.GetString("frmDocSections_ClickOk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_Error1() As String
            Get
                Return ResourceManager.GetString("frmDocSections_Error1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_Error2() As String
            Get
                Return ResourceManager.GetString("frmDocSections_Error2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_Error3() As String
            Get
                Return ResourceManager.GetString("frmDocSections_Error3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmDocSections_Error4() As String
            Get
                Return ResourceManager.GetString("frmDocSections_Error4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ChkBlocks() As String
            Get
                Return ResourceManager.GetString("frmExtract_ChkBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_DupBookmark() As String
            Get
                Return ResourceManager.GetString("frmExtract_DupBookmark", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorAddNewLesson() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorAddNewLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorAddNewModule() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorAddNewModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorAdjWidth() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorAdjWidth", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorFormatting() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorFormatting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorFormattingExplained() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorFormattingExplained", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorLGMarking() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorLGMarking", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ErrorSimpleRoutine() As String
            Get
                Return ResourceManager.GetString("frmExtract_ErrorSimpleRoutine", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_Extract() As String
            Get
                Return ResourceManager.GetString("frmExtract_Extract", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_ExtractError() As String
            Get
                Return ResourceManager.GetString("frmExtract_ExtractError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_Extracting() As String
            Get
                Return ResourceManager.GetString("frmExtract_Extracting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_FormatLGPStyles() As String
            Get
                Return ResourceManager.GetString("frmExtract_FormatLGPStyles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_FormatPGPStyles() As String
            Get
                Return ResourceManager.GetString("frmExtract_FormatPGPStyles", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_Help() As String
            Get
                Return ResourceManager.GetString("frmExtract_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_LG() As String
            Get
                Return ResourceManager.GetString("frmExtract_LG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkBlocks() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_Marking() As String
            Get
                Return ResourceManager.GetString("frmExtract_Marking", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkLessons() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkLessons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkModuleGoal() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkModuleGoal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkModuleMaterial() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkModuleMaterial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkModuleProcess() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkModuleProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkModules() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkModules", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_MarkModuleTime() As String
            Get
                Return ResourceManager.GetString("frmExtract_MarkModuleTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_PG() As String
            Get
                Return ResourceManager.GetString("frmExtract_PG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_RemoveTagsNewDoc() As String
            Get
                Return ResourceManager.GetString("frmExtract_RemoveTagsNewDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_RemoveTagsSourceDoc() As String
            Get
                Return ResourceManager.GetString("frmExtract_RemoveTagsSourceDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmExtract_Saving() As String
            Get
                Return ResourceManager.GetString("frmExtract_Saving", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmFirstLoad_Help() As String
            Get
                Return ResourceManager.GetString("frmFirstLoad_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmFirstLoad_HelpText() As String
            Get
                Return ResourceManager.GetString("frmFirstLoad_HelpText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmICues() As String
            Get
                Return ResourceManager.GetString("frmICues", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmICues_Help() As String
            Get
                Return ResourceManager.GetString("frmICues_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmInsertBreak_Help() As String
            Get
                Return ResourceManager.GetString("frmInsertBreak_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmInsertBreak_InsertBreak() As String
            Get
                Return ResourceManager.GetString("frmInsertBreak_InsertBreak", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmInsertImages_Help() As String
            Get
                Return ResourceManager.GetString("frmInsertImages_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmInsertImages_Image() As String
            Get
                Return ResourceManager.GetString("frmInsertImages_Image", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLessonBlocks_Help() As String
            Get
                Return ResourceManager.GetString("frmLessonBlocks_Help", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLessonBlocks_LessonBlocks() As String
            Get
                Return ResourceManager.GetString("frmLessonBlocks_LessonBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_ArchiveCancel() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_ArchiveCancel", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_ArchivedLesson() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_ArchivedLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_ArchivedModule() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_ArchivedModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Close() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Close", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Complete() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Complete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_DoneOrContinue() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_DoneOrContinue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_DoNotDelete() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_DoNotDelete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_EnterSpecific() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_EnterSpecific", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_ErrorLoadList() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_ErrorLoadList", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Goal() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Goal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Leave() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Leave", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_LGuideInfo() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_LGuideInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Materials() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Materials", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaCompetency() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaCompetency", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaCurriculum() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaCurriculum", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaDeliverySource() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaDeliverySource", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaOwner() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaOwner", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaSubject() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaSubject", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaTag2Names() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaTag2Names", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaTag3Names() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaTag3Names", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaTagsMissing() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaTagsMissing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_MetaTargetAudience() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_MetaTargetAudience", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_NothingSelected() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_NothingSelected", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Overview() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Overview", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_PGuideInfo() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_PGuideInfo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Saving() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Saving", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianArchive_Time() As String
            Get
                Return ResourceManager.GetString("frmLibrarianArchive_Time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property frmLibrarianAssoc_CompleteMissingItems() As String
            Get
                Return ResourceManager.GetString("frmLibrarianAssoc_CompleteMissingItems", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
