Option Strict On
Option Explicit On

Namespace My.Resources
    
    Partial Friend Module Resources
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PowerPointReplace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointReplace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PowerPointReplace64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointReplace64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PowerPointTags() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointTags", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property PowerPointTags64() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("PowerPointTags64", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PROBlue1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PROBlue1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PROGreen1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PROGreen1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PRORed1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PRORed1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Icon.
        '''</summary>
        Friend ReadOnly Property PROTurquoise1() As System.Drawing.Icon
            Get
                Dim obj As Object = ResourceManager.GetObject("PROTurquoise1", resourceCulture)
                Return CType(obj,System.Drawing.Icon)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rating_5() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rating_5", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rBreak32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rBreak32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rBreakout32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rBreakout32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rChat32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rChat32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rCheck32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rCheck32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rClock32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rClock32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rDo32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rDo32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivateSerialNumber() As String
            Get
                Return ResourceManager.GetString("reg_ActivateSerialNumber", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivationDemoSuccess() As String
            Get
                Return ResourceManager.GetString("reg_ActivationDemoSuccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivationFailed() As String
            Get
                Return ResourceManager.GetString("reg_ActivationFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivationKeyError() As String
            Get
                Return ResourceManager.GetString("reg_ActivationKeyError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivationSerialSuccess() As String
            Get
                Return ResourceManager.GetString("reg_ActivationSerialSuccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ActivationSuccess() As String
            Get
                Return ResourceManager.GetString("reg_ActivationSuccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_AdminPrivledge() As String
            Get
                Return ResourceManager.GetString("reg_AdminPrivledge", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_BlockedFromWeb() As String
            Get
                Return ResourceManager.GetString("reg_BlockedFromWeb", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DeactivationFailed() As String
            Get
                Return ResourceManager.GetString("reg_DeactivationFailed", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DeactivationSuccess() As String
            Get
                Return ResourceManager.GetString("reg_DeactivationSuccess", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DemoActivatedOnceAlready() As String
            Get
                Return ResourceManager.GetString("reg_DemoActivatedOnceAlready", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DemoActive() As String
            Get
                Return ResourceManager.GetString("reg_DemoActive", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DemoExpired() As String
            Get
                Return ResourceManager.GetString("reg_DemoExpired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_DemoExpiringSoon() As String
            Get
                Return ResourceManager.GetString("reg_DemoExpiringSoon", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_Blacklisted() As String
            Get
                Return ResourceManager.GetString("reg_Error_Blacklisted", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_CopyingMasterFiles() As String
            Get
                Return ResourceManager.GetString("reg_Error_CopyingMasterFiles", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_FeatureNotImplemented() As String
            Get
                Return ResourceManager.GetString("reg_Error_FeatureNotImplemented", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_InvalidSerialNumber() As String
            Get
                Return ResourceManager.GetString("reg_Error_InvalidSerialNumber", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_LicenseMissing() As String
            Get
                Return ResourceManager.GetString("reg_Error_LicenseMissing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_LimitMet() As String
            Get
                Return ResourceManager.GetString("reg_Error_LimitMet", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_MasterFilesMissing() As String
            Get
                Return ResourceManager.GetString("reg_Error_MasterFilesMissing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_NoInternetConnection() As String
            Get
                Return ResourceManager.GetString("reg_Error_NoInternetConnection", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_NoInternetConnection1() As String
            Get
                Return ResourceManager.GetString("reg_Error_NoInternetConnection1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_NoLongerValid() As String
            Get
                Return ResourceManager.GetString("reg_Error_NoLongerValid", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_NotActivated() As String
            Get
                Return ResourceManager.GetString("reg_Error_NotActivated", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_NotLicensedToComputer() As String
            Get
                Return ResourceManager.GetString("reg_Error_NotLicensedToComputer", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_PermissionsError() As String
            Get
                Return ResourceManager.GetString("reg_Error_PermissionsError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_Reload() As String
            Get
                Return ResourceManager.GetString("reg_Error_Reload", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_SerialNotUnique() As String
            Get
                Return ResourceManager.GetString("reg_Error_SerialNotUnique", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_ServerError1() As String
            Get
                Return ResourceManager.GetString("reg_Error_ServerError1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_ServerError2() As String
            Get
                Return ResourceManager.GetString("reg_Error_ServerError2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_SetupFileError() As String
            Get
                Return ResourceManager.GetString("reg_Error_SetupFileError", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_SoftwareError1() As String
            Get
                Return ResourceManager.GetString("reg_Error_SoftwareError1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_SoftwareError2() As String
            Get
                Return ResourceManager.GetString("reg_Error_SoftwareError2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_SoftwareError3() As String
            Get
                Return ResourceManager.GetString("reg_Error_SoftwareError3", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_UnknownActivation() As String
            Get
                Return ResourceManager.GetString("reg_Error_UnknownActivation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_UnknownDeactivation() As String
            Get
                Return ResourceManager.GetString("reg_Error_UnknownDeactivation", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Error_WriteAccessDenied() As String
            Get
                Return ResourceManager.GetString("reg_Error_WriteAccessDenied", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_InvalidDemoRequest() As String
            Get
                Return ResourceManager.GetString("reg_InvalidDemoRequest", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_QuitMicrosoftApps() As String
            Get
                Return ResourceManager.GetString("reg_QuitMicrosoftApps", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Reactivate() As String
            Get
                Return ResourceManager.GetString("reg_Reactivate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ReadyToPurchase() As String
            Get
                Return ResourceManager.GetString("reg_ReadyToPurchase", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_ReadyToSend() As String
            Get
                Return ResourceManager.GetString("reg_ReadyToSend", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Reset() As String
            Get
                Return ResourceManager.GetString("reg_Reset", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_Revalidation1() As String
            Get
                Return ResourceManager.GetString("reg_Revalidation1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SerialIsActivated() As String
            Get
                Return ResourceManager.GetString("reg_SerialIsActivated", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareDownloadNow() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareDownloadNow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareIsCurrent() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareIsCurrent", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareNewVersion() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareNewVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareNotUpgradable() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareNotUpgradable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareUpgradable() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareUpgradable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property reg_SoftwareVersion() As String
            Get
                Return ResourceManager.GetString("reg_SoftwareVersion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property remove_button() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("remove_button", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property replace() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("replace", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rFile32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rFile32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rFlipChart32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rFlipChart32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rGame32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rGame32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rHandout32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rHandout32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_CustomBlock() As String
            Get
                Return ResourceManager.GetString("ribbon_CustomBlock", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_CustomBlockSharp() As String
            Get
                Return ResourceManager.GetString("ribbon_CustomBlockSharp", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_CustomIconNext() As String
            Get
                Return ResourceManager.GetString("ribbon_CustomIconNext", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_DefaultUpdateCloseReady() As String
            Get
                Return ResourceManager.GetString("ribbon_DefaultUpdateCloseReady", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_DefaultUpdateEffective() As String
            Get
                Return ResourceManager.GetString("ribbon_DefaultUpdateEffective", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_DefaultUpdateMessage() As String
            Get
                Return ResourceManager.GetString("ribbon_DefaultUpdateMessage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property ribbon_DefaultUpdateRequired() As String
            Get
                Return ResourceManager.GetString("ribbon_DefaultUpdateRequired", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized resource of type System.Drawing.Bitmap.
        '''</summary>
        Friend ReadOnly Property rKeyPoints32() As System.Drawing.Bitmap
            Get
                Dim obj As Object = ResourceManager.GetObject("rKeyPoints32", resourceCulture)
                Return CType(obj,System.Drawing.Bitmap)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_About() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_About", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_About_Button() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_About_Button", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_AboutST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_AboutST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_AssessmentMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_AssessmentMenu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_AssessmentMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_AssessmentMenuST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Available() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Available", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Bundles() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Bundles", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_BundlesST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_BundlesST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_CaptureMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CaptureMenu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_CaptureMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CaptureMenuST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_CaseStudyMenu() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CaseStudyMenu", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_CaseStudyMenuST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_CaseStudyMenuST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Ck4Update_Button() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Ck4Update_Button", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Clk2Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Clk2Column", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Clk3Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Clk3Column", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_Clk4Column() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_Clk4Column", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkActivityElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkActivityElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkActivityElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkActivityElementST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAgendaElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAgendaElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAgendaElement1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAgendaElement1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAgendaElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAgendaElementST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAgendaTiming() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAgendaTiming", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAppendix() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAppendix", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAppendixST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAppendixST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkArchiveML() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkArchiveML", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkArticulate() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkArticulate", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkArticulateST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkArticulateST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAssessment() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAssessment", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAssessmentST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAssessmentST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAssocDoc() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAssocDoc", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachDoc() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachDoc", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachDocST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachDocST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachEG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachEG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachEGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachEGST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachLG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachLG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachLGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachLGST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachPG() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachPG", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAttachPGST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAttachPGST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAudio() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAudio", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAudioST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAudioST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAuditData() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAuditData", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkAuditDataST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkAuditDataST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBAS() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBAS", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBlankLinesElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBlankLinesElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBlankLinesElement2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBlankLinesElement2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBlankLinesElement2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBlankLinesElement2ST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBlankLinesElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBlankLinesElementST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBNC() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBNC", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBreakElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBreakElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBreakElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBreakElementST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBreakTable() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBreakTable", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkBreakTableST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkBreakTableST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCapture() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCapture", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaptureElement() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaptureElement", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaptureElementST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaptureElementST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCapturePage() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCapturePage", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCapturePageST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCapturePageST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaptureST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaptureST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCasesHandouts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCasesHandouts", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCasesHandoutsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCasesHandoutsST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaseStudy() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaseStudy", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaseStudyST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaseStudyST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaseText() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaseText", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCaseTextST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCaseTextST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCheck() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCheck", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCheckST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCheckST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkClearFormat() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkClearFormat", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkClearFormatST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkClearFormatST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkComputerExercise() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkComputerExercise", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkComputerExerciseST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkComputerExerciseST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCON() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCON", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkContinueLesson() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkContinueLesson", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkContinueLessonST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkContinueLessonST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkConversion() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkConversion", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkConversionST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkConversionST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCreateMaster() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCreateMaster", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustomizing() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustomizing", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustomizing1() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustomizing1", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustomizingVideo() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustomizingVideo", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustParts() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustParts", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustParts2() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustParts2", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustParts2ST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustParts2ST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustPartsInst() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustPartsInst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustPartsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustPartsST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkCustRibbonInst() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkCustRibbonInst", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDB() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDB", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDelete() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDelete", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDeleteRow() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDeleteRow", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDeleteRowST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDeleteRowST", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDemoElements() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoElements", resourceCulture)
            End Get
        End Property
        
        '''<summary>
        '''  Looks up a localized string.
        '''</summary>
        Friend ReadOnly Property rLbl_pDoc_ClkDemoElementsST() As String
            Get
                Return ResourceManager.GetString("rLbl_pDoc_ClkDemoElementsST", resourceCulture)
            End Get
        End Property
    End Module
End Namespace
