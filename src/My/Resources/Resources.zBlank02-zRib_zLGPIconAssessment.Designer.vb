Option Strict On
Option Explicit On

Imports System

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlank02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlank02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlankCyan() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlankCyan", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlankGrey() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlankGrey", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlankLtBlue() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlankLtBlue", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconAssessment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconAssessment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconAudio() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconAudio", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconBreak() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconBreak", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC1() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC1", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC12() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC12", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC13() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC13", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC14() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC14", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC15() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC15", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC2() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC2", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC3() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC3", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC4() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC4", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC6() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC6", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC7() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC7", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC8() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC8", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconC9() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconC9", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconCapture() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconCapture", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconCaseStudy() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconCaseStudy", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconCheck() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconCheck", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconComputer() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconComputer", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconDataTable() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconDataTable", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconDemo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconDemo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconFlipchart() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconFlipchart", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconGroupActivity() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconGroupActivity", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconHandouts() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconHandouts", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconHighlight() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconHighlight", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconInstGame() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconInstGame", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconKeyPoints() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconKeyPoints", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconLabExercise() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconLabExercise", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconLCD() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconLCD", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconMaterials() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconMaterials", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconObjective() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconObjective", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconParticipantWorkbook() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconParticipantWorkbook", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconPictureImage() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconPictureImage", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconProcess() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconProcess", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconProcessSteps() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconProcessSteps", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconPurpose() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconPurpose", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconQA() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconQA", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconRolePlay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconRolePlay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconSay() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconSay", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconSpeakerNotes() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconSpeakerNotes", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconTime() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconTime", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconTool() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconTool", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconTransition() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconTransition", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zBlk_zLGPIconVideo() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zBlk_zLGPIconVideo", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconAssessment() As String
            Get
                Return ResourceManager.GetString("zLGPIconAssessment", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconAudio() As String
            Get
                Return ResourceManager.GetString("zLGPIconAudio", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconBreak() As String
            Get
                Return ResourceManager.GetString("zLGPIconBreak", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconBreakout() As String
            Get
                Return ResourceManager.GetString("zLGPIconBreakout", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC1() As String
            Get
                Return ResourceManager.GetString("zLGPIconC1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC10() As String
            Get
                Return ResourceManager.GetString("zLGPIconC10", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC11() As String
            Get
                Return ResourceManager.GetString("zLGPIconC11", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC12() As String
            Get
                Return ResourceManager.GetString("zLGPIconC12", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC13() As String
            Get
                Return ResourceManager.GetString("zLGPIconC13", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC14() As String
            Get
                Return ResourceManager.GetString("zLGPIconC14", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC15() As String
            Get
                Return ResourceManager.GetString("zLGPIconC15", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC2() As String
            Get
                Return ResourceManager.GetString("zLGPIconC2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC3() As String
            Get
                Return ResourceManager.GetString("zLGPIconC3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC4() As String
            Get
                Return ResourceManager.GetString("zLGPIconC4", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC5() As String
            Get
                Return ResourceManager.GetString("zLGPIconC5", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC6() As String
            Get
                Return ResourceManager.GetString("zLGPIconC6", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC7() As String
            Get
                Return ResourceManager.GetString("zLGPIconC7", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC8() As String
            Get
                Return ResourceManager.GetString("zLGPIconC8", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconC9() As String
            Get
                Return ResourceManager.GetString("zLGPIconC9", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconCapture() As String
            Get
                Return ResourceManager.GetString("zLGPIconCapture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconCaseStudy() As String
            Get
                Return ResourceManager.GetString("zLGPIconCaseStudy", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconChat() As String
            Get
                Return ResourceManager.GetString("zLGPIconChat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconCheck() As String
            Get
                Return ResourceManager.GetString("zLGPIconCheck", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconComputer() As String
            Get
                Return ResourceManager.GetString("zLGPIconComputer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconDataTable() As String
            Get
                Return ResourceManager.GetString("zLGPIconDataTable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconDemo() As String
            Get
                Return ResourceManager.GetString("zLGPIconDemo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconDoThis() As String
            Get
                Return ResourceManager.GetString("zLGPIconDoThis", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconFlipchart() As String
            Get
                Return ResourceManager.GetString("zLGPIconFlipchart", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconGroupActivity() As String
            Get
                Return ResourceManager.GetString("zLGPIconGroupActivity", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconHandouts() As String
            Get
                Return ResourceManager.GetString("zLGPIconHandouts", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconHighlight() As String
            Get
                Return ResourceManager.GetString("zLGPIconHighlight", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconInstGame() As String
            Get
                Return ResourceManager.GetString("zLGPIconInstGame", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconKeyPoints() As String
            Get
                Return ResourceManager.GetString("zLGPIconKeyPoints", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconLabExercise() As String
            Get
                Return ResourceManager.GetString("zLGPIconLabExercise", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconLCD() As String
            Get
                Return ResourceManager.GetString("zLGPIconLCD", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconLessonTime() As String
            Get
                Return ResourceManager.GetString("zLGPIconLessonTime", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconMaterials() As String
            Get
                Return ResourceManager.GetString("zLGPIconMaterials", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconMicrophone() As String
            Get
                Return ResourceManager.GetString("zLGPIconMicrophone", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconObjective() As String
            Get
                Return ResourceManager.GetString("zLGPIconObjective", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconParticipantWorkbook() As String
            Get
                Return ResourceManager.GetString("zLGPIconParticipantWorkbook", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconPictureImage() As String
            Get
                Return ResourceManager.GetString("zLGPIconPictureImage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconPoll() As String
            Get
                Return ResourceManager.GetString("zLGPIconPoll", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconPresenter1() As String
            Get
                Return ResourceManager.GetString("zLGPIconPresenter1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconPresenter2() As String
            Get
                Return ResourceManager.GetString("zLGPIconPresenter2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconProcess() As String
            Get
                Return ResourceManager.GetString("zLGPIconProcess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconProcessSteps() As String
            Get
                Return ResourceManager.GetString("zLGPIconProcessSteps", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconProducer() As String
            Get
                Return ResourceManager.GetString("zLGPIconProducer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconPurpose() As String
            Get
                Return ResourceManager.GetString("zLGPIconPurpose", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconQA() As String
            Get
                Return ResourceManager.GetString("zLGPIconQA", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconRaiseHand() As String
            Get
                Return ResourceManager.GetString("zLGPIconRaiseHand", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconReferences() As String
            Get
                Return ResourceManager.GetString("zLGPIconReferences", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconRolePlay() As String
            Get
                Return ResourceManager.GetString("zLGPIconRolePlay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconSay() As String
            Get
                Return ResourceManager.GetString("zLGPIconSay", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconSpeakerNotes() As String
            Get
                Return ResourceManager.GetString("zLGPIconSpeakerNotes", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconTime() As String
            Get
                Return ResourceManager.GetString("zLGPIconTime", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconTool() As String
            Get
                Return ResourceManager.GetString("zLGPIconTool", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconTrainerNote() As String
            Get
                Return ResourceManager.GetString("zLGPIconTrainerNote", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconTransition() As String
            Get
                Return ResourceManager.GetString("zLGPIconTransition", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconUpload() As String
            Get
                Return ResourceManager.GetString("zLGPIconUpload", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconVideo() As String
            Get
                Return ResourceManager.GetString("zLGPIconVideo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconVote() As String
            Get
                Return ResourceManager.GetString("zLGPIconVote", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconWebcam() As String
            Get
                Return ResourceManager.GetString("zLGPIconWebcam", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property zLGPIconWebsite() As String
            Get
                Return ResourceManager.GetString("zLGPIconWebsite", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property zRib_zLGPIconAssessment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("zRib_zLGPIconAssessment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
