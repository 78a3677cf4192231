Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property LGP23_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23_Webcam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23_Website", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23_Workbook", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Activity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Activity", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Audio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Break() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Break", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Breakout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Breakout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Capture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Capture", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_CaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_CaseStudy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Chat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Check", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Computer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_DataTables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_DataTables", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Demo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Demo", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_DoThis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Evaluation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Evaluation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Flipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Flipchart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Game", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Goal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Goal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Handout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Handout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Highlight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Important() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Important", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_KeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_KeyPoints", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Lab", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Materials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Materials", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Mic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Mic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr00", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr04", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr05", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr06", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr07", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr08", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr09", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Nbr10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Nbr10", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Objective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Objective", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Overview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Overview", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Picture", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_PicWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_PicWide", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Polling() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Polling", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_PPT_Notes", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Presenter01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Presenter01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Presenter02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Presenter02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Process", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Producer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_ProjectPPT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_ProjectPPT", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_QA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_QA", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_RaiseHand", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_References", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_RolePlay", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_SayThis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Time", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Tools", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Transition", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Upload", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Video", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Vote", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Webcam", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Website", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP23B_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP23B_Workbook", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Activity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Activity", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Add() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Add", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Audio", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Brackets() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Brackets", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Breakout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Breakout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Capture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Capture", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Capture1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Capture1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_CaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_CaseStudy", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Chat", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Check", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Compass() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Compass", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Computer", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Cursor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Cursor", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_DataTables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_DataTables", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Debrief() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Debrief", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_DocExtract() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_DocExtract", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_DocExtract1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_DocExtract1", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_DocExtract2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_DocExtract2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Document() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Document", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_DoThis", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Evaluation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Evaluation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Fav() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Fav", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Flipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Flipchart", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Game", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Goal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Goal", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_GraphicCues() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_GraphicCues", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Handout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Handout", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Help() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Help", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Highlight", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Highlight2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Highlight2", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_ICues() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_ICues", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Important() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Important", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_KeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_KeyPoints", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Lab", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Listen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Listen", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_MarkForExtract() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_MarkForExtract", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Materials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Materials", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Mic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Mic", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Mouse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Mouse", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Navigation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Navigation", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_NavTaG() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_NavTaG", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_NavTOC() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_NavTOC", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr00", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr01", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr02", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr03", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr04", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr05", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr06", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property LGP24_Nbr07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP24_Nbr07", resourceCulture)
                Return CType(obj, System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
