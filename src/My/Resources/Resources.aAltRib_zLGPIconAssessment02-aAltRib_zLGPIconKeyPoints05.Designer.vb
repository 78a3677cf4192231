Option Strict On
Option Explicit On

Imports System

Namespace My.Resources

    Partial Friend Module Resources

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAssessment09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAssessment09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconAudio10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconAudio10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconBreak01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconBreak01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconBreak02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconBreak02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCapture06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCapture06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCaseStudy11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCaseStudy11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCheck01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCheck01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCheck02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCheck02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCheck03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCheck03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCheck04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCheck04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconCheck05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconCheck05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconComputer07_Mac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconComputer07_Mac", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconDataTable07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconDataTable07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconFlipchart01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconFlipchart01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconFlipchart02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconFlipchart02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconGroupActivity11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconGroupActivity11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHandouts06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHandouts06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconHighlight07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconHighlight07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconInstGame11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconInstGame11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconKeyPoints01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconKeyPoints01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconKeyPoints02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconKeyPoints02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconKeyPoints03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconKeyPoints03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconKeyPoints04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconKeyPoints04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property

        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltRib_zLGPIconKeyPoints05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltRib_zLGPIconKeyPoints05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
