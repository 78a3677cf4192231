Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLabExercise07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLabExercise07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLessonTime01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLessonTime01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLessonTime02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLessonTime02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLessonTime03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLessonTime03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconLessonTime04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconLessonTime04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconObjective01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconObjective01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconObjective02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconObjective02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconObjective03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconObjective03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconObjective04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconObjective04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconParticipantWorkbook11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconParticipantWorkbook11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureImage01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureImage01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureImage02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureImage02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureImage03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureImage03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureImage04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureImage04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureWide01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureWide01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureWide02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureWide02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureWide03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureWide03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconPictureWide04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconPictureWide04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconProcessSteps07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconProcessSteps07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconQA07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconQA07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconRolePlay01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconRolePlay01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconRolePlay02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconRolePlay02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconRolePlay03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconRolePlay03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconRolePlay04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconRolePlay04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconRolePlay05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconRolePlay05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSay01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSay01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSay02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSay02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSay03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSay03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSay04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSay04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSay05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSay05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconShowSlide09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconShowSlide09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSpeakerNotes01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSpeakerNotes01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSpeakerNotes02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSpeakerNotes02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSpeakerNotes03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSpeakerNotes03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSpeakerNotes04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSpeakerNotes04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconSpeakerNotes05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconSpeakerNotes05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTool08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTool08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconTransition01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconTransition01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconVideo10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconVideo10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_Acrobat01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_Acrobat01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_CS_Bridge01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_CS_Bridge01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_CS_Lightroom01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_CS_Lightroom01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_CS_PhotoShop01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_CS_PhotoShop01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_PDF01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_PDF01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Adobe_Reader01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Adobe_Reader01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAppRib_Apps01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAppRib_Apps01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
