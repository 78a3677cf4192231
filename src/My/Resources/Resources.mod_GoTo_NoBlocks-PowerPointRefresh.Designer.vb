Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        Friend ReadOnly Property mod_GoTo_NoBlocks() As String
            Get
                Return ResourceManager.GetString("mod_GoTo_NoBlocks", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_GoTo_NoTAG() As String
            Get
                Return ResourceManager.GetString("mod_GoTo_NoTAG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_GoTo_TOC() As String
            Get
                Return ResourceManager.GetString("mod_GoTo_TOC", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_GoTo_TOCerror() As String
            Get
                Return ResourceManager.GetString("mod_GoTo_TOCerror", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlide_InsertPic() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlide_InsertPic", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_DefaultLocation() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_DefaultLocation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_EnterColumnNbr2() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_EnterColumnNbr2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_EnterColumnNbr3() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_EnterColumnNbr3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_Error1() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_Error1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_Error2() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_Error2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_Message1() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_Message1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_NotesError() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_NotesError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_PPTorKeyNote() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_PPTorKeyNote", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_PPTorKeyNoteYesNo() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_PPTorKeyNoteYesNo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ImportSlides_ReplaceImages() As String
            Get
                Return ResourceManager.GetString("mod_ImportSlides_ReplaceImages", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_Break() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_Break", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_BreakNotForPGPro() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_BreakNotForPGPro", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_ErrorBookmarking() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_ErrorBookmarking", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_Facilitator() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_Facilitator", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_NewBreakName() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_NewBreakName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_NewLesson() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_NewLesson", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_NewLessonName() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_NewLessonName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_NewModule() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_NewModule", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_NewModuleName() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_NewModuleName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_Notes() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_Notes", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_PleaseEnterBreak() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_PleaseEnterBreak", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_PleaseEnterLesson() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_PleaseEnterLesson", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_PleaseEnterModule() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_PleaseEnterModule", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_ModuleLesson_Producer() As String
            Get
                Return ResourceManager.GetString("mod_ModuleLesson_Producer", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_AttachEGPro() As String
            Get
                Return ResourceManager.GetString("mod_Start_AttachEGPro", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_AttachLGPro() As String
            Get
                Return ResourceManager.GetString("mod_Start_AttachLGPro", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_AttachPGPro() As String
            Get
                Return ResourceManager.GetString("mod_Start_AttachPGPro", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_AttachSpecs() As String
            Get
                Return ResourceManager.GetString("mod_Start_AttachSpecs", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_CopyOf() As String
            Get
                Return ResourceManager.GetString("mod_Start_CopyOf", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_DemoDocMessage() As String
            Get
                Return ResourceManager.GetString("mod_Start_DemoDocMessage", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_EG() As String
            Get
                Return ResourceManager.GetString("mod_Start_EG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_ElementsDocument() As String
            Get
                Return ResourceManager.GetString("mod_Start_ElementsDocument", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_FileMissing() As String
            Get
                Return ResourceManager.GetString("mod_Start_FileMissing", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_Important() As String
            Get
                Return ResourceManager.GetString("mod_Start_Important", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_Introductory() As String
            Get
                Return ResourceManager.GetString("mod_Start_Introductory", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_Lesson() As String
            Get
                Return ResourceManager.GetString("mod_Start_Lesson", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_LG() As String
            Get
                Return ResourceManager.GetString("mod_Start_LG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_LGProDocument() As String
            Get
                Return ResourceManager.GetString("mod_Start_LGProDocument", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_Module() As String
            Get
                Return ResourceManager.GetString("mod_Start_Module", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_ModulePartYesNo() As String
            Get
                Return ResourceManager.GetString("mod_Start_ModulePartYesNo", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_Modules() As String
            Get
                Return ResourceManager.GetString("mod_Start_Modules", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_OpenTitleEG() As String
            Get
                Return ResourceManager.GetString("mod_Start_OpenTitleEG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_OpenTitleLG() As String
            Get
                Return ResourceManager.GetString("mod_Start_OpenTitleLG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_OpenTitlePG() As String
            Get
                Return ResourceManager.GetString("mod_Start_OpenTitlePG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_PG() As String
            Get
                Return ResourceManager.GetString("mod_Start_PG", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_REF() As String
            Get
                Return ResourceManager.GetString("mod_Start_REF", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_RibbonEnabled() As String
            Get
                Return ResourceManager.GetString("mod_Start_RibbonEnabled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_SaveAsTitle() As String
            Get
                Return ResourceManager.GetString("mod_Start_SaveAsTitle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Start_UserCancelled() As String
            Get
                Return ResourceManager.GetString("mod_Start_UserCancelled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_BreakAcrossError() As String
            Get
                Return ResourceManager.GetString("mod_Style_BreakAcrossError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_BreakTableError() As String
            Get
                Return ResourceManager.GetString("mod_Style_BreakTableError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_BulletRemainsUnchanged() As String
            Get
                Return ResourceManager.GetString("mod_Style_BulletRemainsUnchanged", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_CursorNotInTable() As String
            Get
                Return ResourceManager.GetString("mod_Style_CursorNotInTable", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_DemoteText() As String
            Get
                Return ResourceManager.GetString("mod_Style_DemoteText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_InvalidStyle() As String
            Get
                Return ResourceManager.GetString("mod_Style_InvalidStyle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_ModPageError() As String
            Get
                Return ResourceManager.GetString("mod_Style_ModPageError", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_NonLGPStyle() As String
            Get
                Return ResourceManager.GetString("mod_Style_NonLGPStyle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_NumberRemainsUnchanged() As String
            Get
                Return ResourceManager.GetString("mod_Style_NumberRemainsUnchanged", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_PromoteText() As String
            Get
                Return ResourceManager.GetString("mod_Style_PromoteText", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_TextWithStyle() As String
            Get
                Return ResourceManager.GetString("mod_Style_TextWithStyle", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property mod_Style_TitleRemainsUnchanged() As String
            Get
                Return ResourceManager.GetString("mod_Style_TitleRemainsUnchanged", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Break() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Break", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Breakout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Breakout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Chat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_DoThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Lab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_MicrophoneOn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_MicrophoneOn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Number_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Number_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Picture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Poll() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Poll", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_PPT_Notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Presenter_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Presenter_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Presenter_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Presenter_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Process", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Producer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_RaiseHand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_References", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_RolePlay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_SayThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Transition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Upload_Download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Upload_Download", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Vote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Webcam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Website", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property Modern_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("Modern_Workbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property nav_green_down() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nav_green_down", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property nav_green_up() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("nav_green_up", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        Friend ReadOnly Property NavigationPane_Help() As String
            Get
                Return ResourceManager.GetString("NavigationPane_Help", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property newProject_addeLearning() As String
            Get
                Return ResourceManager.GetString("newProject_addeLearning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property newProject_addImages() As String
            Get
                Return ResourceManager.GetString("newProject_addImages", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_AboutToDelete() As String
            Get
                Return ResourceManager.GetString("pane_Collection_AboutToDelete", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_AlreadyExists() As String
            Get
                Return ResourceManager.GetString("pane_Collection_AlreadyExists", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_AlreadyExistsOnDesktop() As String
            Get
                Return ResourceManager.GetString("pane_Collection_AlreadyExistsOnDesktop", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotExportOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotExportOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotModifyOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotModifyOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotRemoveDefault() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotRemoveDefault", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotRemoveOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotRemoveOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotRestoreCollection() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotRestoreCollection", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotRestoreOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotRestoreOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CannotSourceOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CannotSourceOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Close() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Close", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_CreateCancelled() As String
            Get
                Return ResourceManager.GetString("pane_Collection_CreateCancelled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Default() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Default", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_DeleteCancelled() As String
            Get
                Return ResourceManager.GetString("pane_Collection_DeleteCancelled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Elegant() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Elegant", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_ExportCancelled() As String
            Get
                Return ResourceManager.GetString("pane_Collection_ExportCancelled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_FolderNowOnDesktop() As String
            Get
                Return ResourceManager.GetString("pane_Collection_FolderNowOnDesktop", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_ImportCancelled() As String
            Get
                Return ResourceManager.GetString("pane_Collection_ImportCancelled", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_ImportSkipped() As String
            Get
                Return ResourceManager.GetString("pane_Collection_ImportSkipped", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Modern() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Modern", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_MustBeUnique() As String
            Get
                Return ResourceManager.GetString("pane_Collection_MustBeUnique", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_NewCollectionPrompt1() As String
            Get
                Return ResourceManager.GetString("pane_Collection_NewCollectionPrompt1", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_NewCollectionPrompt2() As String
            Get
                Return ResourceManager.GetString("pane_Collection_NewCollectionPrompt2", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_NewCollectionPrompt3() As String
            Get
                Return ResourceManager.GetString("pane_Collection_NewCollectionPrompt3", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_NotSelected() As String
            Get
                Return ResourceManager.GetString("pane_Collection_NotSelected", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Office365_Colors() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Office365_Colors", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Office365_Cyan() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Office365_Cyan", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Office365_Grey() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Office365_Grey", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Office365_LtBlue() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Office365_LtBlue", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_Office365_Mono() As String
            Get
                Return ResourceManager.GetString("pane_Collection_Office365_Mono", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_OpenGuidebookClose() As String
            Get
                Return ResourceManager.GetString("pane_Collection_OpenGuidebookClose", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_OpenGuidebookWarning() As String
            Get
                Return ResourceManager.GetString("pane_Collection_OpenGuidebookWarning", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_RenameOrRemove() As String
            Get
                Return ResourceManager.GetString("pane_Collection_RenameOrRemove", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_RestartWord() As String
            Get
                Return ResourceManager.GetString("pane_Collection_RestartWord", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_RestartWordReadyQuestion() As String
            Get
                Return ResourceManager.GetString("pane_Collection_RestartWordReadyQuestion", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectFoldersToImport() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectFoldersToImport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectTheDefault() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectTheDefault", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectTheOther() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectTheOther", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectToExport() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectToExport", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectToModify() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectToModify", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectToRemove() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectToRemove", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Collection_SelectToSource() As String
            Get
                Return ResourceManager.GetString("pane_Collection_SelectToSource", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Cover() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Cover", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Credits() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Credits", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Graphics() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Graphics", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Intro() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Intro", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Perspective() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Perspective", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_Custom_Preparation() As String
            Get
                Return ResourceManager.GetString("pane_Custom_Preparation", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property pane_ELIcons_IconName() As String
            Get
                Return ResourceManager.GetString("pane_ELIcons_IconName", resourceCulture)
            End Get
        End Property
        
        Friend ReadOnly Property path_BlockIcons() As String
            Get
                Return ResourceManager.GetString("path_BlockIcons", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPoint2019() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPoint2019", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon similar to (Icon).
        '''</summary>
        Friend ReadOnly Property PowerPoint20191() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPoint20191", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointAdd() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointAdd", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointAdd64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointAdd64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointExtract() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointExtract", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointExtract64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointExtract64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointNotes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointNotes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointNotes64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointNotes64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized System.Drawing.Bitmap similar to (Bitmap).
        '''</summary>
        Friend ReadOnly Property PowerPointRefresh() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointRefresh", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
