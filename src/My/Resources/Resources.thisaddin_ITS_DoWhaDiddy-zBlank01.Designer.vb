Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property thisaddin_ITS_DoWhaDiddy() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_DoWhaDiddy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_facilitator() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_facilitator", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_facilitators() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_facilitators", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_game() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_game", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_group() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_group", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_handout() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_handout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_highlight() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_highlight", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_info() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_info", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_instructor() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_instructor", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_instructors() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_instructors", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_keypoint() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_keypoint", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_lab() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_lab", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_lead() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_lead", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_learning() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_learning", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_lg() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_lg", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_lgp() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_lgp", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_NoDefaultValue() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_NoDefaultValue", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_note() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_note", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_objective() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_objective", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_participant() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_participant", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_participants() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_participants", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_partworkbook() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_partworkbook", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_playaudio() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_playaudio", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_process() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_process", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_program() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_program", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_QA() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_QA", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_roleplay() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_roleplay", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_say() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_say", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_saysomething() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_saysomething", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_time() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_time", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_trainer() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_trainer", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITS_trainers() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITS_trainers", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_ITSerror() As String
            Get
                Return ResourceManager.GetString("thisaddin_ITSerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LGtoLGerror() As String
            Get
                Return ResourceManager.GetString("thisaddin_LGtoLGerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LGtoPGerror() As String
            Get
                Return ResourceManager.GetString("thisaddin_LGtoPGerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LibrarianAdd() As String
            Get
                Return ResourceManager.GetString("thisaddin_LibrarianAdd", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LibrarianAssoc() As String
            Get
                Return ResourceManager.GetString("thisaddin_LibrarianAssoc", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LibrarianRemove() As String
            Get
                Return ResourceManager.GetString("thisaddin_LibrarianRemove", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_LibrarianUpdate() As String
            Get
                Return ResourceManager.GetString("thisaddin_LibrarianUpdate", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_modify_collection() As String
            Get
                Return ResourceManager.GetString("thisaddin_modify_collection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_Navigation() As String
            Get
                Return ResourceManager.GetString("thisaddin_Navigation", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_NoTAG() As String
            Get
                Return ResourceManager.GetString("thisaddin_NoTAG", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_part_collections() As String
            Get
                Return ResourceManager.GetString("thisaddin_part_collections", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_part_customIcons() As String
            Get
                Return ResourceManager.GetString("thisaddin_part_customIcons", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_PGtoLGerror() As String
            Get
                Return ResourceManager.GetString("thisaddin_PGtoLGerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_PGtoPGerror() As String
            Get
                Return ResourceManager.GetString("thisaddin_PGtoPGerror", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_Ribbon1() As String
            Get
                Return ResourceManager.GetString("thisaddin_Ribbon1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_Ribbon2() As String
            Get
                Return ResourceManager.GetString("thisaddin_Ribbon2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_SoftwareNotInstalled() As String
            Get
                Return ResourceManager.GetString("thisaddin_SoftwareNotInstalled", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property thisaddin_special_taskpane() As String
            Get
                Return ResourceManager.GetString("thisaddin_special_taskpane", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property tracking() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("tracking", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property trnImg069() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("trnImg069", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Activity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Activity", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Ask() As String
            Get
                Return ResourceManager.GetString("vc_Ask", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Audio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Break() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Break", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Break1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Break1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Breakout() As String
            Get
                Return ResourceManager.GetString("vc_Breakout", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Breakout1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Breakout1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Capture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Capture", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_CaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_CaseStudy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Chat() As String
            Get
                Return ResourceManager.GetString("vc_Chat", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Chat1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Chat1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Check", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Computer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_DataTables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_DataTables", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Do() As String
            Get
                Return ResourceManager.GetString("vc_Do", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_DoThis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Evaluation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Evaluation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Files() As String
            Get
                Return ResourceManager.GetString("vc_Files", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Flipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Flipchart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Game", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Goal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Goal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Handout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Handout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Highlight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Important() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Important", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_KeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_KeyPoints", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Lab", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Materials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Materials", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Mic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Mic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_MicrophoneOn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_MicrophoneOn", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr00", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr04", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr05", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr06", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr07", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr08", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr09", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Nbr10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Nbr10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Note() As String
            Get
                Return ResourceManager.GetString("vc_Note", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_0", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_3", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_4", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_5", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_6", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_7", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_8", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Number_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Number_9", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Objective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Objective", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Overview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Overview", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Picture", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_PictureWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_PictureWide", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_PicWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_PicWide", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Poll() As String
            Get
                Return ResourceManager.GetString("vc_Poll", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Poll1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Poll1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Polling() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Polling", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_PPT_Notes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Presenter_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Presenter_1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Presenter_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Presenter_2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Presenter01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Presenter01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Presenter02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Presenter02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Process", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Producer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Projection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Projection", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_ProjectPPT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_ProjectPPT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_QA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_QA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_RaiseHand", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_References", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_RolePlay", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Say() As String
            Get
                Return ResourceManager.GetString("vc_Say", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_SayThis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Time", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property vc_Trans() As String
            Get
                Return ResourceManager.GetString("vc_Trans", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property VC_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Transition", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Upload", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Upload_Download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Upload_Download", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Video", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Vote", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Webcam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Website", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property VC_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("VC_Workbook", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property webImg016() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webImg016", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property webImg029() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webImg029", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property webImg044() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webImg044", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property webImg064() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("webImg064", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property WhenReady() As String
            Get
                Return ResourceManager.GetString("WhenReady", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property zBlank01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlank01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
