Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Nbr10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Nbr10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Objective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Objective", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Overview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Overview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Picture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_PicWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_PicWide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Polling() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Polling", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_PPT_Notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Presenter01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Presenter01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Presenter02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Presenter02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Process", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Producer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_ProjectPPT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_ProjectPPT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_QA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_QA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_RaiseHand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_References", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_RolePlay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_SayThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Time", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Tools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Transition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Upload", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Vote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Webcam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Website", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP17B_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP17B_Workbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Activity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Activity", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Audio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Breakout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Breakout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Capture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Capture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_CaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_CaseStudy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Chat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Computer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Cursor() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Cursor", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_DataTables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_DataTables", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_DoThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Evaluation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Evaluation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Flipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Flipchart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Game() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Game", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Goal() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Goal", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Handout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Handout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Highlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Highlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Important() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Important", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_KeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_KeyPoints", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Lab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Listen() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Listen", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Materials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Materials", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Mic() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Mic", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Mouse() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Mouse", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr00() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr00", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Nbr10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Nbr10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Objective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Objective", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Overview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Overview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Picture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_PicWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_PicWide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Polling() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Polling", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_PPT_Notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Presenter01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Presenter01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Presenter02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Presenter02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Process", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Process01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Process01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Producer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_ProjectPPT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_ProjectPPT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_QA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_QA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_QA01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_QA01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_RaiseHand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Record() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Record", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_References", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_RolePlay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_SayThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Time", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Tools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Transition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Upload", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_VILT() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_VILT", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Vote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Webcam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Website", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19_Workbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Activity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Activity", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Audio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Audio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Break() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Break", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Breakout() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Breakout", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Capture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Capture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_CaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_CaseStudy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Chat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Check() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Check", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Computer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Computer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_DataTables() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_DataTables", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_DoThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_DoThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Evaluation() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Evaluation", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LGP19B_Flipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LGP19B_Flipchart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
