Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property rLbl_pDoc_ClkMoveDown() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMoveDown", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMoveDownST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMoveDownST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMoveUp() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMoveUp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMoveUpST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMoveUpST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMultiChoiceElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMultiChoiceElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMultiChoiceElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMultiChoiceElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMYI() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMYI", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkN2Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkN2Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkN3Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkN3Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkN4Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkN4Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNavPane() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNavPane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNavPaneST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNavPaneST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewBreak() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewBreak", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewBreakST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewBreakST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewDoc() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewDocST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewDocST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewEG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewLesson() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewLessonST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewLessonST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewLG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewLGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewLGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewModule() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewModuleST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewModuleST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewPG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNewPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNewPGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNext2Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNext2Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNext3Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNext3Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNext4Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNext4Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextAssessment() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextAssessment", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextAudio() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextAudio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCapture() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCapture", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCaseStudy() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCaseStudy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCheck() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCheck", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextComputerExercise() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextComputerExercise", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom10() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom11() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom11", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom12() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom12", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom13() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom13", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom14() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom14", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom15() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom15", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom5() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom6() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom7() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom8() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextCustom9() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextCustom9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextEmptyBlk() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextEmptyBlk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextFlipchart() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextFlipchart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextGroupActivity() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextGroupActivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextHandouts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextHandouts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextHighlight() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextHighlight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextInstGame() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextInstGame", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextKeyPoints() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextKeyPoints", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextLabExercise() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextLabExercise", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextLCD() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextLCD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextLesson() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextLesson", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextModule() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextModule", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextN2Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextN2Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextN3Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextN3Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextN4Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextN4Column", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber0() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber0", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber10() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber5() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber6() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber7() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber8() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextNumber9() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextNumber9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextObjective() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextObjective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextPicBlock() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextPicBlock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextPicWide() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextPicWide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextProcessSteps() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextProcessSteps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextQA() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextQA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextRepeat() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextRepeat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextRolePlay() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextRolePlay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextSayBlk() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextSayBlk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextSpeakerNotes() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextSpeakerNotes", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextStepsElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextStepsElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextStepsElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextStepsElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTAG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTime() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTOC() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTools() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTools", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTrainerNote() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTrainerNote", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextTransition() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextTransition", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkNextWorkbook() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkNextWorkbook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkObjective() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkObjective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkObjectiveST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkObjectiveST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOmega() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOmega", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOmegaST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOmegaST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenDoc() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenDoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenDocST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenDocST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenEG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenEG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenEGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenEGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenLG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenLGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenLGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenPG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkOpenPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkOpenPGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPastSpecial() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPastSpecial", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPastSpecialST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPastSpecialST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPEO() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPEO", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPGPHideIcons() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPGPHideIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPGPHideIconsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPGPHideIconsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPGPShowIcons() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPGPShowIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPGPShowIconsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPGPShowIconsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPicBlock() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPicBlock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPicBlockST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPicBlockST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPicWide() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPicWide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPicWideST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPicWideST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPreferences() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPreferences", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkProcessElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkProcessElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkProcessElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkProcessElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkProcessSteps() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkProcessSteps", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkProcessStepsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkProcessStepsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPromote() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPromote", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPromoteNbr() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPromoteNbr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPromoteNbrST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPromoteNbrST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkPromoteST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkPromoteST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkQA() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkQA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkQAElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkQAElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkQAElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkQAElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkQAST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkQAST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRefresh() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRefresh", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRefreshST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRefreshST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRemove() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRemoveMaster() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRemoveMaster", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRemoveST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRemoveST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReoPartsPane() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReoPartsPane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReoPartsPane2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReoPartsPane2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReoPartsPane2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReoPartsPane2ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReoPartsPaneST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReoPartsPaneST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReorder() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReorder", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReplacePics() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReplacePics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReplacePics2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReplacePics2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReplacePics2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReplacePics2ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReplacePicsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReplacePicsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkReplaceSlides() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkReplaceSlides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResetSldNbrs() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResetSldNbrs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResetSldNbrsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResetSldNbrsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResizeSlides() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResizeSlides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResizeSlidesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResizeSlidesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResizeVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResizeVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResizeVideo1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResizeVideo1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResponse() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResponse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkResponseST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkResponseST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRestartNbrs() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRestartNbrs", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRestartNbrsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRestartNbrsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRolePlay() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRolePlay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRolePlayElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRolePlayElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRolePlayElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRolePlayElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkRolePlayST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkRolePlayST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSayBlk() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSayBlk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSayBlkST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSayBlkST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSayElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSayElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSayElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSayElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSEC() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSEC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepActnDeact() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepActnDeact", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepActnDeact1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepActnDeact1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepConversion() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepConversion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepCustomizingHelp() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepCustomizingHelp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepCustomizingParts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepCustomizingParts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepGoToContent() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepGoToContent", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkSepGoToModule() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkSepGoToModule", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
