Option Strict On
Option Explicit On

Namespace My.Resources

    Partial Friend Module Resources

        Friend ReadOnly Property aAltBlk_zLGPIconKeyPoints02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconKeyPoints02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconKeyPoints03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconKeyPoints03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconKeyPoints04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconKeyPoints04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconKeyPoints05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconKeyPoints05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLabExercise07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLabExercise07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLessonTime01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLessonTime01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLessonTime02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLessonTime02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLessonTime03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLessonTime03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconLessonTime04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconLessonTime04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconObjective01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconObjective01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconObjective02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconObjective02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconObjective03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconObjective03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconObjective04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconObjective04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconParticipantWorkbook11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconParticipantWorkbook11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureImage01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureImage01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureImage02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureImage02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureImage03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureImage03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureImage04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureImage04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureWide01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureWide01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureWide02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureWide02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureWide03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureWide03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconPictureWide04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconPictureWide04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconProcessSteps07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconProcessSteps07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconQA07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconQA07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconRolePlay01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconRolePlay01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconRolePlay02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconRolePlay02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconRolePlay03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconRolePlay03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconRolePlay04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconRolePlay04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconRolePlay05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconRolePlay05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSay01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSay01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSay02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSay02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSay03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSay03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSay04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSay04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSay05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSay05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconShowSlide09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconShowSlide09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSpeakerNotes01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSpeakerNotes01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSpeakerNotes02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSpeakerNotes02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSpeakerNotes03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSpeakerNotes03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSpeakerNotes04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSpeakerNotes04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconSpeakerNotes05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconSpeakerNotes05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTool08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTool08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconTransition01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconTransition01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltBlk_zLGPIconVideo10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconVideo10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property aAltRib_zLGPIconAssessment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
