Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_KeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_KeyPoints", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Lab() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Lab", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Materials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Materials", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_MicrophoneOn() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_MicrophoneOn", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_0() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_0", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Number_9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Number_9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Objective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Objective", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Overview() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Overview", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Picture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Picture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_PictureWide() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_PictureWide", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Poll() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Poll", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_PPT_Notes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_PPT_Notes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Presenter_1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Presenter_1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Presenter_2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Presenter_2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Process() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Process", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Producer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Producer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Projection() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Projection", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Q_A() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Q_A", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_RaiseHand() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_RaiseHand", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_References() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_References", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_RolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_RolePlay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_SayThis() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_SayThis", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Time() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Time", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Tools() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Tools", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Transition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Transition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Upload_Download() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Upload_Download", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Video() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Video", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Vote() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Vote", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Webcam() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Webcam", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Website() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Website", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property LtBlue_Workbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("LtBlue_Workbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconMaterials09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconMaterials09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconProcess01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconProcess01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconProcess02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconProcess02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconProcess03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconProcess03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconProcess04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconProcess04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconPurpose01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconPurpose01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconPurpose02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconPurpose02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconPurpose03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconPurpose03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconPurpose04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconPurpose04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconPurposes05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconPurposes05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconTime01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconTime01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconTime02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconTime02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconTime03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconTime03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltBlk_zLGPIconTime04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltBlk_zLGPIconTime04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconMaterials09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconMaterials09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconProcess01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconProcess01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconProcess02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconProcess02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconProcess03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconProcess03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconProcess04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconProcess04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconPurpose01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconPurpose01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconPurpose02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconPurpose02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconPurpose03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconPurpose03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconPurpose04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconPurpose04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconPurposes05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconPurposes05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconTime01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconTime01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconTime02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconTime02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconTime03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconTime03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property mAltRib_zLGPIconTime04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("mAltRib_zLGPIconTime04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property mod_Blocks_InsertError() As String
            Get
                Return ResourceManager.GetString("mod_Blocks_InsertError", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Blocks_NoBlocksFound() As String
            Get
                Return ResourceManager.GetString("mod_Blocks_NoBlocksFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Blocks_NotInTable() As String
            Get
                Return ResourceManager.GetString("mod_Blocks_NotInTable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Blocks_TOC() As String
            Get
                Return ResourceManager.GetString("mod_Blocks_TOC", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Blocks_TOCnotFound() As String
            Get
                Return ResourceManager.GetString("mod_Blocks_TOCnotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_BreakTable() As String
            Get
                Return ResourceManager.GetString("mod_Common_BreakTable", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCFolderName() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCFolderName", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCMore() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCMore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCNotFound() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCNotFound", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCPrompt() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCPrompt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCTitle() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCTitle", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CCTryAgain() As String
            Get
                Return ResourceManager.GetString("mod_Common_CCTryAgain", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_ConfirmRestore() As String
            Get
                Return ResourceManager.GetString("mod_Common_ConfirmRestore", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_Copy() As String
            Get
                Return ResourceManager.GetString("mod_Common_Copy", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_CustomizeQuestion() As String
            Get
                Return ResourceManager.GetString("mod_Common_CustomizeQuestion", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_ErrorFormatting() As String
            Get
                Return ResourceManager.GetString("mod_Common_ErrorFormatting", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_ErrorFormattingRepair() As String
            Get
                Return ResourceManager.GetString("mod_Common_ErrorFormattingRepair", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_ErrorRenaming() As String
            Get
                Return ResourceManager.GetString("mod_Common_ErrorRenaming", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_LastPara() As String
            Get
                Return ResourceManager.GetString("mod_Common_LastPara", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_MissingDefault() As String
            Get
                Return ResourceManager.GetString("mod_Common_MissingDefault", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_MissingElegant() As String
            Get
                Return ResourceManager.GetString("mod_Common_MissingElegant", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_MissingModern() As String
            Get
                Return ResourceManager.GetString("mod_Common_MissingModern", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_NewCustomCollection() As String
            Get
                Return ResourceManager.GetString("mod_Common_NewCustomCollection", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_Old() As String
            Get
                Return ResourceManager.GetString("mod_Common_Old", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_UpdateNeeded() As String
            Get
                Return ResourceManager.GetString("mod_Common_UpdateNeeded", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Common_UpdateNeededProcedute() As String
            Get
                Return ResourceManager.GetString("mod_Common_UpdateNeededProcedute", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ATmessage() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ATmessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ChgLocText1() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ChgLocText1", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ChgLocText2() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ChgLocText2", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ChgLocText3() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ChgLocText3", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ConvertPrior() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ConvertPrior", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_ConvertThisDocument() As String
            Get
                Return ResourceManager.GetString("mod_Custom_ConvertThisDocument", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_GraphicCues() As String
            Get
                Return ResourceManager.GetString("mod_Custom_GraphicCues", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_RUmessage() As String
            Get
                Return ResourceManager.GetString("mod_Custom_RUmessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Custom_WNmessage() As String
            Get
                Return ResourceManager.GetString("mod_Custom_WNmessage", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Extract_CasesComplete() As String
            Get
                Return ResourceManager.GetString("mod_Extract_CasesComplete", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Extract_Express() As String
            Get
                Return ResourceManager.GetString("mod_Extract_Express", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Extract_NewBookExtract() As String
            Get
                Return ResourceManager.GetString("mod_Extract_NewBookExtract", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Extract_NewBookPrompt() As String
            Get
                Return ResourceManager.GetString("mod_Extract_NewBookPrompt", resourceCulture)
            End Get
        End Property

        Friend ReadOnly Property mod_Extract_SlidesNone() As String
            Get
                Return ResourceManager.GetString("mod_Extract_SlidesNone", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
