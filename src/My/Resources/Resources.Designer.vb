Namespace My.Resources
    
    '''<summary>
    '''  A strongly-typed resource class, for looking up localized strings, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Partial Friend Module Resources
        
        Private resourceMan As Global.System.Resources.ResourceManager
        
        '''<summary>
        '''  Returns the cached ResourceManager instance used by this class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("DrateVel.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Overrides the current thread's CurrentUICulture property for all
        '''  resource lookups using this strongly typed resource class.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAssessment09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAssessment09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconAudio10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconAudio10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconBreak01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconBreak01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconBreak02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconBreak02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCapture06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCapture06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCaseStudy11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCaseStudy11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCheck01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCheck01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCheck02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCheck02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCheck03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCheck03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCheck04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCheck04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconCheck05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconCheck05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconComputer07_Mac() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconComputer07_Mac", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconDataTable07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconDataTable07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconFlipchart01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconFlipchart01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconFlipchart02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconFlipchart02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconGroupActivity11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconGroupActivity11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHandouts06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHandouts06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconHighlight07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconHighlight07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame02() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame02", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame03() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame03", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame04() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame04", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame05() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame05", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame06() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame06", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame07() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame07", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame08() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame08", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame09() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame09", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame10() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame10", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconInstGame11() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconInstGame11", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property aAltBlk_zLGPIconKeyPoints01() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("aAltBlk_zLGPIconKeyPoints01", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
    End Module
End Namespace
