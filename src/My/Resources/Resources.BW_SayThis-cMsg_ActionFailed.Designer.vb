Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property BW_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_SayThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Time", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Tools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Transition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Upload() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Upload", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Upload_Download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Upload_Download", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Vote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Webcam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Website", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property BW_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("BW_Workbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_ArrowDown01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_ArrowDown01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_ArrowLeft01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_ArrowLeft01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_ArrowRight01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_ArrowRight01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_ArrowU01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_ArrowU01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Find06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Find06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Flag01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Flag01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Flag02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Flag02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Flag03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Flag03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Glasses01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Glasses01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Glasses02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Glasses02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Glasses03___Copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Glasses03___Copy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Graph() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Graph", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Info10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Info10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Internet01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Internet01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Internet02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Internet02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_LightOff01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_LightOff01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_LightOn01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_LightOn01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Phone01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Phone01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Phone02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Phone02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Phone03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Phone03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Phone04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Phone04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Phone05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Phone05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Pin01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Pin01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Pin03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Pin03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Pin2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Pin2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_Tablet06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_Tablet06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_TrendDown01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_TrendDown01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_TrendFlat01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_TrendFlat01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltBlk_TrendUp01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltBlk_TrendUp01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_ArrowDown01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_ArrowDown01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_ArrowLeft01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_ArrowLeft01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_ArrowRight01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_ArrowRight01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_ArrowU01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_ArrowU01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Find06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Find06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Flag01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Flag01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Flag02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Flag02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Flag03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Flag03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Glasses01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Glasses01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Glasses02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Glasses02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Glasses03___Copy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Glasses03___Copy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Graph() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Graph", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Info10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Info10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Internet01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Internet01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Internet02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Internet02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_LightOff01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_LightOff01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_LightOn01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_LightOn01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Phone01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Phone01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Phone02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Phone02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Phone03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Phone03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Phone04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Phone04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Phone05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Phone05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Pin01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Pin01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Pin03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Pin03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Pin2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Pin2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_Tablet06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_Tablet06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_TrendDown01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_TrendDown01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_TrendFlat01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_TrendFlat01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cAltRib_TrendUp01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cAltRib_TrendUp01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cancel() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("cancel", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property chat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("chat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ClearFormat() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("ClearFormat", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property cMsg_ActionFailed() As String
            Get
                Return ResourceManager.GetString("cMsg_ActionFailed", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
