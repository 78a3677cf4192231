Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property rLbl_pDoc_ClkDemoPlus() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoPlus", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDemoPlusST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoPlusST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDemote() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemote", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDemoteNbr() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoteNbr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDemoteNbrST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoteNbrST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDemoteST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoteST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDesign() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDesign", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDesignST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDesignST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDEV() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDEV", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDOC() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDocumentation() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDocumentation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDocumentationST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDocumentationST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDocVariables() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDocVariables", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkDocVariablesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDocVariablesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkEL() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkEL", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkELST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkELST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkEmptyBlk() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkEmptyBlk", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkEmptyBlkST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkEmptyBlkST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExportParts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExportParts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExportPartsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExportPartsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractGuide() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractGuide", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractLGtoLGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractLGtoLGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractLGtoPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractLGtoPG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractLGtoPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractLGtoPGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractPGtoLG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractPGtoLG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractPGtoLGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractPGtoLGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractPGtoPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractPGtoPG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractPGtoPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractPGtoPGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractSlides() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractSlides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkExtractSlidesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkExtractSlidesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFillInElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFillInElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFillInElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFillInElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlipchart() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlipchart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlipChartElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlipChartElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlipChartElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlipChartElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlipchartST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlipchartST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlowTable() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlowTable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkFlowTableST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkFlowTableST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGameElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGameElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGameElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGameElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGCues() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGCues", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGCuesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGCuesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGoToCustom() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGoToCustom", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGoToILTBlocks() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGoToILTBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGoToNumbers() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGoToNumbers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGoToTables() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGoToTables", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGoToVILTBlock() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGoToVILTBlock", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGroupActivity() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGroupActivity", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkGroupActivityST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkGroupActivityST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandoutElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandoutElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandoutElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandoutElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandouts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandouts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandoutsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandoutsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandoutsText() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandoutsText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHandoutsTextST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHandoutsTextST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHdrFtr() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHdrFtr", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHdrFtrST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHdrFtrST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpArchive() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpArchive", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpAttach() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpAttach", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCollCreate() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCollCreate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCollExport() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCollExport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCollImport() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCollImport", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCollModify() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCollModify", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCustomIcons() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCustomIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCustomizing() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCustomizing", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpCustomParts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpCustomParts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpDownload() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpDownload", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpImport1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpImport1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpImport2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpImport2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpImport3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpImport3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpImport4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpImport4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpInsert() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpInsert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpStart() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpStart", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpStartPPT() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpStartPPT", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHelpUse() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHelpUse", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHighlight() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHighlight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHighlightST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHighlightST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkHRD() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkHRD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkICuesDialog() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkICuesDialog", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkICuesDialogST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkICuesDialogST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkIMG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkIMG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportParts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportParts", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPartsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPartsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPics() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPics2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPics2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPics2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPics2ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPicsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPicsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPicVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPicVideo", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportPicVideo1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportPicVideo1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportSlides() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportSlides", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkImportSlidesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkImportSlidesST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsert() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsert", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertPics() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertPics", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertPicsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertPicsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertRow() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertRow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertRow1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertRow1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertRow2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertRow2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertRowST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertRowST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertTblRow() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertTblRow", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInsertTblRowST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInsertTblRowST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInstGame() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInstGame", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInstGameST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInstGameST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInstTerm() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInstTerm", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkInstTermST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkInstTermST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkKeyPoints() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkKeyPoints", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkKeyPointsElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkKeyPointsElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkKeyPointsElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkKeyPointsElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkKeyPointsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkKeyPointsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel10() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel1a() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel1a", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel3a() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel3a", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel3aa() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel3aa", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel4() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel4", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel5() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel5", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel6() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel6", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel7() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel7", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel8() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabel9() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabel9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabExercise() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabExercise", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabExerciseST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabExerciseST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabl10() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabl10", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabl8() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabl8", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLabl9() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLabl9", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLCD() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLCD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLCDST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLCDST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBullet() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBullet", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBullet2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBullet2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBullet2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBullet2ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBullet3() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBullet3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBullet3ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBullet3ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPBulletST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPBulletST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPCustConv() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPCustConv", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPCustConvPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPCustConvPG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPCustConvPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPCustConvPGST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPCustConvST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPCustConvST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPCustIcons() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPCustIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPLocations() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPLocations", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPNumber1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPNumber1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPNumber1ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPNumber1ST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGProIcons() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGProIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGProIconsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGProIconsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPText() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPText", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPTextST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPTextST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPTitle() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLGPTitleST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLGPTitleST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkLibrMetaTags() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkLibrMetaTags", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMarkBlocks() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMarkBlocks", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMarkBlocksST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMarkBlocksST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMarkBrackets() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMarkBrackets", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMarkBracketsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMarkBracketsST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMarkImages() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMarkImages", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMatchElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMatchElement", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMatchElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMatchElementST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMED() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMED", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMergeSplit() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMergeSplit", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMergeSplitST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMergeSplitST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMetaTag() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMetaTag", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMetaTags() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMetaTags", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMetaTagST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMetaTagST", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMMD() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMMD", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkModuleBreak() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkModuleBreak", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkModuleGoal() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkModuleGoal", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkModuleMaterials() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkModuleMaterials", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkModuleProcess() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkModuleProcess", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkModuleTime() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkModuleTime", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property rLbl_pDoc_ClkMoreInst() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkMoreInst", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
