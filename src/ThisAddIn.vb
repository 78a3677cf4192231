' Starts the Word add-in and holds the state that the rest of it reads. At startup it writes
' per-user registry values. LoadVariables then fills the shared path fields, creates or prunes the
' local and master library folders, reads user preferences from a section/key preference file, and
' registers AutoCorrect shortcuts. Code that uses a path or a preference depends on LoadVariables
' having run first. Each Show/Remove pair creates and disposes custom task panes: it reads the
' pane's size from the preference file when showing and writes a changed size back when removing.
' Event handlers re-point the UI folders when a marked document window activates, and re-save
' evaluation documents with a password before printing.
Imports Microsoft.Office.Core
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.Drawing
''' <summary>
''' Public Shared members exist once for the whole add-in, so a value set by LoadVariables is seen
''' by every caller. The Private fields and ITSArray belong to the add-in instance and are reached
''' only through the instance methods below.
''' </summary>
Public NotInheritable Class ThisAddIn
    'setup directory paths
    Public Shared ProductName As String = "SyvaTec Pro"
    ''' <summary>
    ''' Used in the registry key path, in CommonSubPath and in the logo path, so changing it moves
    ''' all of them together.
    ''' </summary>
    Public Shared ProductVersion As String = "16.0"
    Public Shared ProductTemplate As String = "LGPro16.dotm"
    Public Shared LGPVersion As String = "SyvaTec Pro"
    Public Shared Publisher As String = "CyvoZa"
    ''' <summary>
    ''' Filled by LoadVariables from resources. Create_Local_Library and Create_Master_Library copy
    ''' this file from pfLibrarian into each library's registry-files folder.
    ''' </summary>
    Public Shared MetaTagsDoc As String
    ''' <summary>
    ''' Root of the local library, ending in a backslash. It comes from the zLibLocal registry
    ''' value, or on first run from the documents path plus a resource folder name.
    ''' </summary>
    Public Shared LGProLibLcl As String
    Public Shared LGProLibMst As String
    ''' <summary>
    ''' The registry-files subfolder of the local library, with a trailing backslash. LoadVariables
    ''' checks whether it exists to choose between building the library and cleaning it up.
    ''' </summary>
    Public Shared LGProLibLclz As String
    Public Shared LGProLibMstz As String

    Public Shared LGP_BlockIcons As String
    Public Shared LGP_DialogIcons As String

    ''' <summary>
    ''' Upper bound of both ITSArray's second dimension and the shortcut loop. Only columns 1 to 20
    ''' are filled, so the loop stops early.
    ''' </summary>
    Private Const NOfITSEntries As Integer = 62
    ''' <summary>
    ''' VB array bounds are inclusive, so this is 3 by 63 elements. Row 1 holds shortcut codes and
    ''' row 2 their text; row 0 and column 0 stay unused.
    ''' </summary>
    Private ITSArray(2, NOfITSEntries) As String
    Private strPathName As String = Nothing
    Private strFileName As String = Nothing
    ''' <summary>
    ''' Each Show method replaces the control in its field with a new instance, so a field refers
    ''' only to the most recently created pane content.
    ''' </summary>
    Private ICue As ICues
    Private Navigation As NavPane
    Private CBPart As ContentBlockControl
    Private VILTPart As ContentVILTControl
    Private CustPart As CustomControl
    Private ctpParts As CustomDefaultParts
    Private mtpParts As CustomPartsModify

    ''' <summary>
    ''' Full key names with the root prefix, as My.Computer.Registry.GetValue and SetValue require.
    ''' Shared initializers run in declaration order, so these lines must stay below Publisher,
    ''' ProductName and ProductVersion, or they would join Nothing.
    ''' </summary>
    Public Shared HKEY_CU As String = "HKEY_CURRENT_USER\Software\" & Publisher
    ''' <summary>
    ''' HKEY_CU_Path therefore reads HKEY_CURRENT_USER\Software\ followed by Publisher, ProductName
    ''' and ProductVersion separated by backslashes. Values such as Date, Q1 and Q2 live there,
    ''' while zPath and the library roots sit at the publisher level in HKEY_CU.
    ''' </summary>
    Public Shared HKEY_CU_Prod As String = HKEY_CU & "\" & ProductName
    Public Shared HKEY_CU_Path As String = HKEY_CU_Prod & "\" & ProductVersion
    Public Shared HKEY_CU_Office As String = "HKEY_CURRENT_USER\Software\Microsoft\Office\"
    Public Shared HKEY_CU_PPT As String = "\PowerPoint\Options"
    ' SyvaTec DOTM filename for the scratch document

    Public Shared LGPscratchDoc As String = "LGPro ITS Scratch Document.docx"
    Public Shared PGPscratchDoc As String = "PGPro ITS Scratch Document.docx"
    ''' <summary>
    ''' Bare file name of the preference file. LoadVariables and every pane method join it as
    ''' LGPMasters &amp; LGPDefault &amp; gPrefFile, so all of them read and write one file.
    ''' </summary>
    Public Shared gPrefFile As String = "zLGPpref.ini"
    Public Shared zWorkDoc As String = "LGProTemporaryWorkingDoc.docx"

    ''' <summary>
    ''' These are bare file names with no folder, so any code that opens one must join it to a
    ''' library or master folder path first.
    ''' </summary>
    Public Shared LGPBlockIconImage As String = "LGPro_BI_Img.ini"
    Public Shared LGPContentBlocks As String = "LGPro_CB.ini"
    Public Shared LGPCBHeadlines As String = "LGPro_CB_Headline.ini"
    Public Shared LGPBlockColumn3Shading As String = "LGPro_Col_3_Shd.ini"
    Public Shared LGPBlockColumn3TextStyle As String = "LGPro_Col_3_TextStyle.ini"
    Public Shared LGPBlockColumn3TitleStyle As String = "LGPro_Col_3_TitleStyle.ini"
    Public Shared LGPGraphicCues As String = "LGPro_Graphic_Cues.ini"
    Public Shared LGPGraphicCuesHorizontal = "LGPro_Graphic_Cues_Horizontal.ini"
    Public Shared LGPMYIcons As String = "LGPro_MY_Icons.ini"
    Public Shared LGPMYScriptIcons As String = "LGPro_MY_Script_Icons.ini"
    Public Shared LGPUserStyleName As String = "LGPro_MY_StyleNames.ini"
    Public Shared LGPNamingConventions As String = "LGPro_Naming.ini"
    Public Shared LGPRibbonIconGoToImage As String = "LGPro_RI_GoTo_Img.ini"
    Public Shared LGPGOTOStyle As String = "LGPro_RI_GoTo_Style.ini"
    Public Shared LGPRibbonIconGoToVisible As String = "LGPro_RI_GoTo_Vis.ini"
    Public Shared LGPRibbonIconImage As String = "LGPro_RI_Img.ini"
    Public Shared LGPRibbonIconName As String = "LGPro_RI_Nme.ini"
    Public Shared LGPRibbonIconResq As String = "LGPro_RI_Reseq_Img.ini"
    Public Shared LGPRibbonShowLabel As String = "LGPro_RI_ShowLabel.ini"
    Public Shared LGPRibbonIconSize As String = "LGPro_RI_Size_Img.ini"
    Public Shared LGPRibbonIconTip As String = "LGPro_RI_Tip.ini"
    Public Shared LGPRibbonIconVisible As String = "LGPro_RI_Vis.ini"
    Public Shared LGPTableFormat As String = "LGPro_Table.ini"
    Public Shared LGPTableFormat_VC As String = "LGPro_Table_VC.ini"
    Public Shared LGPTAGFormat As String = "LGPro_TAGtable.ini"
    Public Shared LGPTD01a As String = "TemplateDesign_01a.txt"
    Public Shared LGPTD01b As String = "TemplateDesign_01b.txt"
    Public Shared LGPTD02a As String = "TemplateDesign_02a.txt"
    Public Shared LGPTD02b As String = "TemplateDesign_02b.txt"
    Public Shared LGPTD03a As String = "TemplateDesign_03a.txt"
    Public Shared LGPTD03b As String = "TemplateDesign_03b.txt"
    Public Shared LGPTD04a As String = "TemplateDesign_04a.txt"
    Public Shared LGPTD04b As String = "TemplateDesign_04b.txt"
    Public Shared LGPTD05a As String = "TemplateDesign_05a.txt"
    Public Shared LGPTD05b As String = "TemplateDesign_05b.txt"

    ''' <summary>
    ''' Evaluated once, when the class's shared fields are first initialized.
    ''' </summary>
    Public Shared MyDocs As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

    ''' <summary>
    ''' These document-part file names stay Nothing until LoadVariables copies them from resources,
    ''' so reading one before startup finishes gives Nothing.
    ''' </summary>
    Public Shared LGCover As String = Nothing
    Public Shared LGCoverLandscape As String = Nothing
    Public Shared LGCoverLandscapeA4 As String = Nothing
    Public Shared PGCover As String = Nothing
    Public Shared PGCoverLandscape As String = Nothing
    Public Shared PGCoverLandscapeA4 As String = Nothing

    Public Shared LGAckReg As String = Nothing
    Public Shared LGAckLandscape As String = Nothing
    Public Shared PGAckReg As String = Nothing
    Public Shared PGAckLandscape As String = Nothing

    Public Shared LGGSReg As String = Nothing
    Public Shared LGGSWide As String = Nothing
    Public Shared LGGSLandscape As String = Nothing
    Public Shared LGGSLandscapeA4 As String = Nothing
    Public Shared LGGCueWide As String = Nothing
    Public Shared LGGCueLandscape As String = Nothing

    Public Shared LGPIPReg As String = Nothing
    Public Shared LGPIPWide As String = Nothing
    Public Shared LGPIPLandscape As String = Nothing
    Public Shared LGPIPLandscapeA4 As String = Nothing

    Public Shared LGPrepReg As String = Nothing
    Public Shared LGPrepWide As String = Nothing
    Public Shared LGPrepLandscape As String = Nothing
    Public Shared LGPrepLandscapeA4 As String = Nothing

    Public Shared LGPSec4Reg As String = Nothing
    Public Shared LGPSec4Wide As String = Nothing
    Public Shared LGPSec4Landscape As String = Nothing
    Public Shared LGPSec4LandscapeA4 As String = Nothing
    Public Shared PGPSec4Reg As String = Nothing
    Public Shared PGPSec4Wide As String = Nothing
    Public Shared PGPSec4Landscape As String = Nothing
    Public Shared PGPSec4LandscapeA4 As String = Nothing

    Public Shared LGP_Portrait_HF As String = Nothing
    Public Shared LGP_Landscape_HF As String = Nothing
    Public Shared PGP_Portrait_HF As String = Nothing
    Public Shared PGP_Landscape_HF As String = Nothing

    ''' <summary>
    ''' Set by LoadVariables to a backslash followed by Publisher, ProductName and ProductVersion,
    ''' each ending in a backslash. It is appended to the Program Files (x86) folder to build
    ''' zPfMstr, zPfResources, pfSupport and pfTemplates.
    ''' </summary>
    Public Shared CommonSubPath As String = Nothing
    Public Shared DORLETOR As String = Nothing
    Public Shared LocalRegistry As String = Nothing
    Public Shared MasterRegistry As String = Nothing
    Public Shared OfficeAppNumber As String = Nothing
    Public Shared ActualVersion As String = Nothing
    Public Shared UserDeskTop As String = Nothing
    ''' <summary>
    ''' Starts as String.Empty rather than Nothing, and LoadVariables keeps it empty when the
    ''' registry has no value. The trailing-backslash check therefore compares text, never Nothing.
    ''' </summary>
    Public Shared UserTemplates As String = String.Empty
    Public Shared zActivated As String = Nothing
    ''' <summary>
    ''' The MASTER folder under Program Files (x86). Its subfolders are the copy sources for
    ''' collections and registry files.
    ''' </summary>
    Public Shared zPfMstr As String = Nothing
    Public Shared zPfResources As String = Nothing
    Public Shared pfMstBase As String = Nothing
    Public Shared pfMstDefault As String = Nothing
    Public Shared pfMstUser As String = Nothing
    Public Shared pfMstWork As String = Nothing
    ''' <summary>
    ''' Source folder for the meta-tags document and the registry workbooks. It must be set before
    ''' Create_Local_Library or Create_Master_Library runs.
    ''' </summary>
    Public Shared pfLibrarian As String = Nothing


    Public Shared pfSupport As String = Nothing
    Public Shared pfTemplates As String = Nothing
    Public Shared DorletorLibrary As String = Nothing
    Public Shared DorletorLibrVer As String = Nothing
    ''' <summary>
    ''' User-side master folder built from the DORLETOR_MasterPath registry value. Collections, UI
    ''' folders and the preference file all sit below it.
    ''' </summary>
    Public Shared LGPMasters As String = Nothing
    Public Shared LGPSupport As String = Nothing
    ''' <summary>
    ''' Set three times: to the default collection in LoadVariables, to the preferred collection
    ''' after the preference file is read, and again on each window activation. It always ends in
    ''' "\UI\".
    ''' </summary>
    Public Shared LGPUserInterface As String = Nothing
    Public Shared LGPUserMYIcons As String = Nothing
    Public Shared LGPUserTempDir As String = Nothing
    Public Shared LGPTemplate As String = Nothing
    ''' <summary>
    ''' Each collection folder name carries a trailing backslash so that a file name can be appended
    ''' directly. LoadVariables assigns the same values again.
    ''' </summary>
    Public Shared LGPDefault As String = My.Resources.pane_Collection_Default & "\"
    Public Shared LGPElegant As String = My.Resources.pane_Collection_Elegant & "\"
    Public Shared LGPModern As String = My.Resources.pane_Collection_Modern & "\"
    Public Shared LGPOffice365Colors As String = My.Resources.pane_Collection_Office365_Colors & "\"
    Public Shared LGPOffice365Cyan As String = My.Resources.pane_Collection_Office365_Cyan & "\"
    Public Shared LGPOffice365Grey As String = My.Resources.pane_Collection_Office365_Grey & "\"
    Public Shared LGPOffice365LtBlue As String = My.Resources.pane_Collection_Office365_LtBlue & "\"
    Public Shared LGPOffice365Mono As String = My.Resources.pane_Collection_Office365_Mono & "\"

    Public Shared MachineAddr As String = Nothing

    Public Shared defaultCoverColor As String = Nothing
    Public Shared defaultHFColor As String = Nothing
    Public Shared defaultLogoPath As String = Nothing

    'User Preference items
    Public Shared uPrefSlideFrame As Boolean = False
    ''' <summary>
    ''' These defaults hold only until LoadVariables reads the preference file; if that file exists,
    ''' each one is overwritten. Key names differ from field names: uPrefSlideFrame comes from
    ''' Borders, uPrefObjBlock from Objective, uPrefRevDate from Revision.
    ''' </summary>
    Public Shared uPrefObjBlock As Boolean = False
    Public Shared uPrefObjFGonly As Boolean = False
    Public Shared uPrefOddPage As Boolean = False
    Public Shared uPrefRevDate As Boolean = True
    Public Shared uPrefIncCopyright As Boolean = True
    Public Shared uPrefTimeBlock As Boolean = False
    Public Shared uPrefTimeFGonly As Boolean = False
    Public Shared uPrefUpdates As Boolean = True
    ''' <summary>
    ''' Three slide-numbering flags read from the Absolute, Restart and Sequential keys. Sequential
    ''' is the only one that starts True.
    ''' </summary>
    Public Shared uPrefSlideNbrAbsolute As Boolean = False
    Public Shared uPrefSlideNbrRestart As Boolean = False
    Public Shared uPrefSlideNbrSequential As Boolean = True
    Public Shared uPrefSaveFile As String = LGProLibLcl
    ''' <summary>
    ''' Column headings default to resource text and are replaced by the Column2 and Column3 keys
    ''' when the preference file exists.
    ''' </summary>
    Public Shared uPrefCol2Hding As String = My.Resources.mod_ModuleLesson_Facilitator
    Public Shared uPrefCol3Hding As String = My.Resources.mod_ModuleLesson_Notes
    ''' <summary>
    ''' The default logo sits in the MASTER folder under Program Files (x86). The LogoFile key
    ''' replaces it once preferences are read.
    ''' </summary>
    Public Shared uPreflogoFile As String = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & "\" & Publisher & "\" & ProductName & "\" & ProductVersion & "\MASTER\DORLETOR_Logo.png"
    ''' <summary>
    ''' A collection folder name under LGPMasters. LoadVariables sets it to the default collection,
    ''' then to the PrefCollection key, and it decides which UI folder the add-in uses.
    ''' </summary>
    Public Shared uPrefCollectionFile As String = Nothing
    Public Shared uPrefCopyright As String = "Copyright © 2025 CyvoZa"
    Public Shared uPrefRevision As String = My.Resources.cMsg_RevDate
    Public Shared uPrefLabelBorder As Boolean = True
    Public Shared uPrefTimeRecalc As Boolean = True
    Public Shared uPrefSyncPageCol3 As Boolean = False
    ''' <summary>
    ''' The unit follows Word's measurement setting: 0.33 in inches, 0.85 in centimetres. 0.33 ×
    ''' 2.54 ≈ 0.84, so both describe about the same height.
    ''' </summary>
    Public Shared uPrefScriptIconHeight As Single = 0.33   'set to inches due to LG default
    Public Shared uPrefLocalHelp As Boolean = False
    ''' <summary>
    ''' uPrefScriptPane and uPrefNavPane are read from the ScriptAuto and NavAuto keys.
    ''' </summary>
    Public Shared uPrefScriptPane As Boolean = True
    Public Shared uPrefNavPane As Boolean = True
    Public Shared uPrefOutliner As Boolean = True
    Public Shared uPrefMLAssist As Boolean = True
    Public Shared uPrefBlockAssist As Boolean = True
    Public Shared uPrefPrompts As Boolean = True
    Public Shared uPrefPromptsICue As Boolean = True

    'Temporary working world variables
    Public Shared validTemplate As Boolean = False   'assume invalid until verified true
    Public Shared RejectedTerms As Boolean = False   'modified on LGP.sucblock to validate week params
    ''' <summary>
    ''' Starts False, so the print handler checks documents for demo variables until this becomes
    ''' True.
    ''' </summary>
    Public Shared ProductIsLicensed As Boolean = False
    Public Shared SubErr As Boolean = False
    Public Shared ClkedSaveAs As Boolean
    Public Shared ClkedSave As Boolean
    ''' <summary>
    ''' The matching Remove methods set these to False. RemoveICuePane clears ScriptPaneOpen.
    ''' </summary>
    Public Shared ScriptPaneOpen As Boolean = False
    Public Shared ILTBlocksOpen As Boolean = False
    Public Shared VILTBlocksOpen As Boolean = False
    Public Shared CustBlocksOpen As Boolean = False
    Public Shared winState As Integer = 0   'used to track window state

    ''' <summary>
    ''' Runs once when Word loads the add-in. Every step shares one Try, so a failure skips the
    ''' remaining steps, including LoadVariables.
    ''' </summary>
    Private Sub ThisAddIn_Startup() Handles Me.Startup
        Try
            ' Resource strings are then looked up in Word's UI language, because the thread's UI
            ' culture is set from Word's language ID.
            Dim langId As Integer = Application.LanguageSettings.LanguageID(Microsoft.Office.Core.MsoAppLanguageID.msoLanguageIDUI)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(langId)
            wApp = Globals.ThisAddIn.Application
            ' Writes the option only when it is off, so a user who already has it on sees no
            ' change.
            If Not Application.Options.LabelSmartTags Then
                Application.Options.LabelSmartTags = True
            End If

            ' OpenSubKey and CreateSubKey take a path relative to CurrentUser, so this string
            ' omits the root prefix that HKEY_CU_Path carries. On first run the product key is
            ' created and seeded.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\" & Publisher & "\" & ProductName & "\" & ProductVersion) Is Nothing Then
                My.Computer.Registry.CurrentUser.CreateSubKey("Software\" & Publisher & "\" & ProductName & "\" & ProductVersion)
                ' Date is stored as yesterday's date, formatted by the current culture's short
                ' date pattern. RegFirst starts at 0, and Q1 and Q2 hold the strings that
                ' GetLGPword and GetPword later decrypt.
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Date", Date.Today.AddDays(-1).ToShortDateString)
                My.Computer.Registry.SetValue(HKEY_CU_Path, "RegFirst", 0)
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Q1", "ENCRYPTED_Q1_PLACEHOLDER")
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Q2", "ENCRYPTED_Q2_PLACEHOLDER")
            End If

            ' Reseeds the same four values when the key exists but has no Date value, so a partly
            ' written key still ends up complete.
            If My.Computer.Registry.GetValue(HKEY_CU_Path, "Date", Nothing) = Nothing Then
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Date", Date.Today.AddDays(-1).ToShortDateString)
                My.Computer.Registry.SetValue(HKEY_CU_Path, "RegFirst", 0)
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Q1", "ENCRYPTED_Q1_PLACEHOLDER")
                My.Computer.Registry.SetValue(HKEY_CU_Path, "Q2", "ENCRYPTED_Q2_PLACEHOLDER")
            End If

            ' AppVersion is written only when it is absent or empty, so it keeps the version that
            ' first ran and is not updated by later versions.
            If String.IsNullOrEmpty(CStr(My.Computer.Registry.GetValue(HKEY_CU_Path, "AppVersion", Nothing))) Then
                My.Computer.Registry.SetValue(HKEY_CU_Path, "AppVersion", My.Application.Info.Version.ToString())
            End If

            ' wApp must be assigned before this call because LoadVariables reads and writes Word
            ' options through it. The ribbon flag is set afterwards, so it is set only when no
            ' earlier step threw.
            LoadVariables()
            Ribbon1.FirstTimeRibbonClick = True  'used to setup ribbon on first click
        Catch ex As Exception
            ' The add-in stays loaded after this message, but any fields that LoadVariables had
            ' not reached keep their initial values.
            MsgBox("ThisAddin_Startup" & vbCr & ex.Message, MsgBoxStyle.Critical, LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' Shadows hides any base-class member with the same name. The method returns True when every
    ''' step succeeds and False after showing a message if any step throws, leaving the fields set
    ''' so far in place.
    ''' </summary>
    Public Shadows Function LoadVariables() As Boolean
        Try
            ' Fixed here rather than read from Word.
            OfficeAppNumber = "16.0"
            CommonSubPath = "\" & Publisher & "\" & ProductName & "\" & ProductVersion & "\"
            ' Resource file names for cover, credits, intro, perspective, preparation, section 4
            ' and header/footer parts, in portrait, landscape and A4 landscape variants.
            LGCover = My.Resources.fileName_DPLG_Vertical_Cover
            LGCoverLandscape = My.Resources.fileName_DPLG_Horizontal_Cover
            LGCoverLandscapeA4 = My.Resources.fileName_DPLG_Horizontal_Cover_A4
            PGCover = My.Resources.fileName_DPPG_Vertical_Cover
            PGCoverLandscape = My.Resources.fileName_DPPG_Horizontal_Cover
            PGCoverLandscapeA4 = My.Resources.fileName_DPPG_Horizontal_Cover_A4

            LGAckReg = My.Resources.fileName_DPLG_Vertical_Credits
            LGAckLandscape = My.Resources.fileName_DPLG_Horizontal_Credits
            PGAckReg = My.Resources.fileName_DPPG_Vertical_Credits
            PGAckLandscape = My.Resources.fileName_DPPG_Horizontal_Credits

            LGGSReg = My.Resources.fileName_DPLG_Vertical_Intro_Regular
            LGGSWide = My.Resources.fileName_DPLG_Vertical_Intro_Wide
            LGGSLandscape = My.Resources.fileName_DPLG_Horizontal_Intro
            LGGSLandscapeA4 = My.Resources.fileName_DPLG_Horizontal_Intro_A4
            LGGCueWide = My.Resources.fileName_DPLG_Vertical_Graphics
            LGGCueLandscape = My.Resources.fileName_DPLG_Horizontal_Graphics

            LGPIPReg = My.Resources.fileName_DPLG_Vertical_Perspective_Regular
            LGPIPWide = My.Resources.fileName_DPLG_Vertical_Perspective_Wide
            LGPIPLandscape = My.Resources.fileName_DPLG_Horizontal_Perspective
            LGPIPLandscapeA4 = My.Resources.fileName_DPLG_Horizontal_Perspective_A4

            LGPrepReg = My.Resources.fileName_DPLG_Vertical_Preparation_Regular
            LGPrepWide = My.Resources.fileName_DPLG_Vertical_Preparation_Wide
            LGPrepLandscape = My.Resources.fileName_DPLG_Horizontal_Preparation
            LGPrepLandscapeA4 = My.Resources.fileName_DPLG_Horizontal_Preparation_A4

            LGPSec4Reg = My.Resources.fileName_DPLG_Vertical_Section4_Regular
            LGPSec4Wide = My.Resources.fileName_DPLG_Vertical_Section4_Wide
            LGPSec4Landscape = My.Resources.fileName_DPLG_Horizontal_Section4
            LGPSec4LandscapeA4 = My.Resources.fileName_DPLG_Horizontal_Section4_A4
            PGPSec4Reg = My.Resources.fileName_DPPG_Vertical_Section4_Regular
            PGPSec4Wide = My.Resources.fileName_DPPG_Vertical_Section4_Wide
            PGPSec4Landscape = My.Resources.fileName_DPPG_Horizontal_Section4
            PGPSec4LandscapeA4 = My.Resources.fileName_DPPG_Horizontal_Section4_A4

            LGP_Portrait_HF = My.Resources.fileName_HFLG_Vertical
            LGP_Landscape_HF = My.Resources.fileName_HFLG_Horizontal
            PGP_Portrait_HF = My.Resources.fileName_HFPG_Vertical
            PGP_Landscape_HF = My.Resources.fileName_HFPG_Horizontal
            ' Names of the local and master registry workbooks and the meta-tags document that the
            ' library set-up copies.
            LocalRegistry = My.Resources.fileName_LGPro_Registry_Local_Workbook
            MasterRegistry = My.Resources.fileName_LGPro_Registry_Master_Workbook
            MetaTagsDoc = My.Resources.fileName_LGPro_Registry_Meta_Tags


            ' zPath is stored under HKEY_CU, the publisher-level key, so every product and version
            ' of that publisher shares one saved documents path.
            Dim zPath As String = CStr(My.Computer.Registry.GetValue(HKEY_CU, "zPath", Nothing))   'get the user's mydocuments path which has been previously saved in the registry
            ' On first run the default is the user profile folder plus Documents, and it is saved
            ' so later starts read it back.
            If zPath Is Nothing Then
                zPath = Environment.GetFolderPath(Environment.SpecialFolder.UserProfile) & "\Documents\"  'set the mydocuments path to local user and get that path
                My.Computer.Registry.SetValue(HKEY_CU, "zPath", zPath)   'save path information in the registry
            End If

            ' Ensures a trailing backslash so folder names can be appended directly, e.g.
            ' "D:\Docs" becomes "D:\Docs\".
            If Not zPath.EndsWith("\") Then
                zPath = zPath & "\"
            End If

            'check what is current default path for documents
            If wApp.Options.DefaultFilePath(Microsoft.Office.Interop.Word.WdDefaultFilePath.wdDocumentsPath) = Nothing Then
                ' Word's documents path is changed only when Word reports none; any path the user
                ' already set is kept.
                wApp.Options.DefaultFilePath(Microsoft.Office.Interop.Word.WdDefaultFilePath.wdDocumentsPath) = zPath
            End If

            ' The registry value wins once it exists. The default is computed and saved only on
            ' first run, so moving the library means editing zLibLocal.
            If My.Computer.Registry.GetValue(HKEY_CU, "zLibLocal", Nothing) = Nothing Then
                LGProLibLcl = zPath & My.Resources.folder_LGPro_Library_Local & "\"
                My.Computer.Registry.SetValue(HKEY_CU, "zLibLocal", LGProLibLcl)
            Else
                LGProLibLcl = CStr(My.Computer.Registry.GetValue(HKEY_CU, "zLibLocal", Nothing))
            End If


            ' Same rule as the local library: a default under zPath is saved once, and later
            ' starts use zLibMaster as stored.
            If My.Computer.Registry.GetValue(HKEY_CU, "zLibMaster", Nothing) = Nothing Then
                LGProLibMst = zPath & My.Resources.folder_LGPro_Library_Master & "\"
                My.Computer.Registry.SetValue(HKEY_CU, "zLibMaster", LGProLibMst)
            Else
                LGProLibMst = CStr(My.Computer.Registry.GetValue(HKEY_CU, "zLibMaster", Nothing))
            End If

            ' The library set-up below copies its registry files from pfLibrarian, so it is set first.
            zPfMstr = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & CommonSubPath & "MASTER\"
            pfLibrarian = zPfMstr & "Librarian\"

            ' A missing registry-files folder is treated as a missing library and triggers the
            ' full build. Otherwise cleanup runs only if the old FacilitatorGuides two-column
            ' folder is still present.
            LGProLibLclz = LGProLibLcl & My.Resources.folder_RegistryFiles & "\"
            If Not IO.Directory.Exists(LGProLibLclz) Then
                Create_Local_Library()
            Else
                If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column) Then
                    Cleanup_Local_Library()
                End If
            End If

            ' The master library is always cleaned when its registry-files folder exists, with no
            ' extra folder test as on the local side.
            LGProLibMstz = LGProLibMst & My.Resources.folder_RegistryFiles & "\"
            If Not IO.Directory.Exists(LGProLibMstz) Then
                Create_Master_Library()
            Else
                Cleanup_Master_Library()
            End If

            ' DORLETOR is used below as the message box title in AccessPrivilegeOK.
            DORLETOR = Publisher
            ' These repeat the values the field initializers already gave.
            LGPDefault = My.Resources.pane_Collection_Default & "\"
            LGPModern = My.Resources.pane_Collection_Modern & "\"
            LGPElegant = My.Resources.pane_Collection_Elegant & "\"

            LGPOffice365Colors = My.Resources.pane_Collection_Office365_Colors & "\"
            LGPOffice365Cyan = My.Resources.pane_Collection_Office365_Cyan & "\"
            LGPOffice365Grey = My.Resources.pane_Collection_Office365_Grey & "\"
            LGPOffice365LtBlue = My.Resources.pane_Collection_Office365_LtBlue & "\"
            LGPOffice365Mono = My.Resources.pane_Collection_Office365_Mono & "\"
            UserDeskTop = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\"
            ' If() returns String.Empty when the registry value is missing, and a backslash is
            ' added only to a non-empty path, so an empty value stays empty.
            UserTemplates = If(CStr(My.Computer.Registry.GetValue(HKEY_CU, "zUserTemplates", Nothing)), String.Empty)
            If UserTemplates <> String.Empty AndAlso Not UserTemplates.EndsWith("\") Then
                UserTemplates = UserTemplates & "\"
            End If
            ' Program Files (x86) folders built from CommonSubPath. zPfMstr was already set above,
            ' so pfMstBase, pfMstDefault, pfMstUser and pfMstWork are all subfolders of it.
            zPfResources = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & CommonSubPath & "DOC\Resources\"
            pfMstBase = zPfMstr & "Base Guidebooks\"
            pfMstDefault = zPfMstr & LGPDefault
            pfMstUser = zPfMstr & "User\"
            pfMstWork = zPfMstr & "Work Docs\"
            pfSupport = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & CommonSubPath & "Support\"
            pfTemplates = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86) & CommonSubPath & "Templates\"
            ' Drops the trailing backslash and collapses doubled separators. "D:\Docs\" becomes
            ' "D:\Docs", and "D:\\Docs\" becomes "D:\Docs", before the publisher folders are
            ' appended.
            zPath = Left(zPath, Len(zPath) - 1)
            zPath = Replace(zPath, "\\", "\")
            DorletorLibrary = zPath & "\" & Publisher & "\" & ProductName & "\"
            DorletorLibrVer = zPath & "\" & Publisher & "\" & ProductName & "\" & ProductVersion & "\"
            ' DORLETOR_MasterPath must end in a backslash because "MASTER\" is appended directly.
            ' Example: "D:\LG\" gives "D:\LG\MASTER\". If the value is missing, the result is just
            ' "MASTER\", a relative path.
            LGPMasters = CStr(My.Computer.Registry.GetValue(HKEY_CU_Path, "DORLETOR_MasterPath", Nothing)) & "MASTER\"
            LGPSupport = CStr(My.Computer.Registry.GetValue(HKEY_CU_Path, "DORLETOR_MasterPath", Nothing)) & "Support\"
            ' Read without any suffix or trailing-backslash handling, so it holds exactly what is
            ' stored under DORLETOR_TemplatePath.
            LGPTemplate = CStr(My.Computer.Registry.GetValue(HKEY_CU_Path, "DORLETOR_TemplatePath", Nothing))
            ' Starts from the default collection. If the preference file exists, these three UI
            ' paths are rebuilt from its PrefCollection key.
            uPrefCollectionFile = My.Resources.pane_Collection_Default
            LGPUserInterface = LGPMasters & uPrefCollectionFile & "\UI\"
            LGPUserMYIcons = LGPUserInterface & "MY\"
            LGPUserTempDir = LGPUserInterface & "Temp\"
            ' Block icons come from the MASTER folder under Program Files (x86), not from the
            ' user's LGPMasters.
            LGP_BlockIcons = zPfMstr & "Icon Collection for Blocks\"
            ' Runs only until zCollections is set. After the flag is written, a collection folder
            ' that is deleted later is not copied again.
            If My.Computer.Registry.GetValue(HKEY_CU_Path, "zCollections", Nothing) = Nothing Then
                ' The Exists test uses the collection field, which ends in a backslash, while the
                ' copy uses the bare resource name. Both refer to the same folder under
                ' LGPMasters.
                If Not IO.Directory.Exists(LGPMasters & LGPOffice365Colors) Then
                    My.Computer.FileSystem.CopyDirectory(zPfMstr & My.Resources.pane_Collection_Office365_Colors, LGPMasters & My.Resources.pane_Collection_Office365_Colors)
                End If

                If Not IO.Directory.Exists(LGPMasters & LGPOffice365Cyan) Then
                    My.Computer.FileSystem.CopyDirectory(zPfMstr & My.Resources.pane_Collection_Office365_Cyan, LGPMasters & My.Resources.pane_Collection_Office365_Cyan)
                End If

                If Not IO.Directory.Exists(LGPMasters & LGPOffice365Grey) Then
                    My.Computer.FileSystem.CopyDirectory(zPfMstr & My.Resources.pane_Collection_Office365_Grey, LGPMasters & My.Resources.pane_Collection_Office365_Grey)
                End If

                If Not IO.Directory.Exists(LGPMasters & LGPOffice365LtBlue) Then
                    My.Computer.FileSystem.CopyDirectory(zPfMstr & My.Resources.pane_Collection_Office365_LtBlue, LGPMasters & My.Resources.pane_Collection_Office365_LtBlue)
                End If

                If Not IO.Directory.Exists(LGPMasters & LGPOffice365Mono) Then
                    My.Computer.FileSystem.CopyDirectory(zPfMstr & My.Resources.pane_Collection_Office365_Mono, LGPMasters & My.Resources.pane_Collection_Office365_Mono)
                End If

                ' Set after all five checks, even when every folder already existed, so this block
                ' runs at most once per registry.
                My.Computer.Registry.SetValue(HKEY_CU_Path, "zCollections", 1)
            End If
            ' Each collection's UI\Temp folder is emptied at start-up by deleting it with its
            ' contents and creating it again. A collection without a Temp folder is left alone.
            If IO.Directory.Exists(LGPMasters & My.Resources.pane_Collection_Office365_Colors & "\UI\Temp") Then
                My.Computer.FileSystem.DeleteDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Colors & "\UI\Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Colors & "\UI\Temp")
            End If
            If IO.Directory.Exists(LGPMasters & My.Resources.pane_Collection_Office365_Cyan & "\UI\Temp") Then
                My.Computer.FileSystem.DeleteDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Cyan & "\UI\Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Cyan & "\UI\Temp")
            End If

            If IO.Directory.Exists(LGPMasters & My.Resources.pane_Collection_Office365_Grey & "\UI\Temp") Then
                My.Computer.FileSystem.DeleteDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Grey & "\UI\Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Grey & "\UI\Temp")
            End If

            If IO.Directory.Exists(LGPMasters & My.Resources.pane_Collection_Office365_LtBlue & "\UI\Temp") Then
                My.Computer.FileSystem.DeleteDirectory(LGPMasters & My.Resources.pane_Collection_Office365_LtBlue & "\UI\Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(LGPMasters & My.Resources.pane_Collection_Office365_LtBlue & "\UI\Temp")
            End If

            If IO.Directory.Exists(LGPMasters & My.Resources.pane_Collection_Office365_Mono & "\UI\Temp") Then
                My.Computer.FileSystem.DeleteDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Mono & "\UI\Temp", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(LGPMasters & My.Resources.pane_Collection_Office365_Mono & "\UI\Temp")
            End If
            ' The default script icon height follows Word's unit. The ScriptIconHeight key below
            ' overrides it once a value is stored.
            If wApp.Options.MeasurementUnit = Microsoft.Office.Interop.Word.WdMeasurementUnits.wdInches Then
                uPrefScriptIconHeight = 0.33
            Else
                uPrefScriptIconHeight = 0.85 'set to cm unit
            End If

            ' Preferences are read only when this file exists. Otherwise every uPref field keeps
            ' its initial value.
            Dim mFileName As String = LGPMasters & LGPDefault & gPrefFile
            If IO.File.Exists(mFileName) Then
                ' Each key is read from the Pref section through wApp.System and assigned with
                ' implicit conversion. Boolean fields need text such as "True" or "False"; a value
                ' that cannot convert throws and ends LoadVariables in its Catch.
                uPrefSlideFrame = wApp.System(mFileName, "Pref", "Borders")
                uPrefObjBlock = wApp.System(mFileName, "Pref", "Objective")
                uPrefObjFGonly = wApp.System(mFileName, "Pref", "ObjFGOnly")
                uPrefOddPage = wApp.System(mFileName, "Pref", "OddPage")
                uPrefRevDate = wApp.System(mFileName, "Pref", "Revision")
                uPrefIncCopyright = wApp.System(mFileName, "Pref", "IncCopyright")
                uPrefTimeBlock = wApp.System(mFileName, "Pref", "Time")
                uPrefTimeFGonly = wApp.System(mFileName, "Pref", "TimeFGOnly")
                uPrefUpdates = wApp.System(mFileName, "Pref", "Update")
                uPrefSlideNbrAbsolute = wApp.System(mFileName, "Pref", "Absolute")
                uPrefSlideNbrRestart = wApp.System(mFileName, "Pref", "Restart")
                uPrefSlideNbrSequential = wApp.System(mFileName, "Pref", "Sequential")
                uPrefCol2Hding = wApp.System(mFileName, "Pref", "Column2")
                uPrefCol3Hding = wApp.System(mFileName, "Pref", "Column3")
                uPreflogoFile = wApp.System(mFileName, "Pref", "LogoFile")
                uPrefCollectionFile = wApp.System(mFileName, "Pref", "PrefCollection")
                uPrefCopyright = wApp.System(mFileName, "Pref", "Copyright")
                uPrefRevision = wApp.System(mFileName, "Pref", "RevisionText")
                uPrefLabelBorder = wApp.System(mFileName, "Pref", "ColLabelBorder")
                uPrefSyncPageCol3 = wApp.System(mFileName, "Pref", "SyncPageRef")
                'set the default iconheight based on the default unit of measurement

                If wApp.System(mFileName, "Pref", "ScriptIconHeight") = "" Then
                    wApp.System(mFileName, "Pref", "ScriptIconHeight") = CStr(uPrefScriptIconHeight)
                End If
                ' The empty key is first seeded with the unit default computed above. CSng then
                ' parses the stored text with the current culture, so "0.33" reads correctly where
                ' the period is the decimal separator.
                uPrefScriptIconHeight = CSng(wApp.System(mFileName, "Pref", "ScriptIconHeight"))
                ' A missing LocalHelp key is written as "False" before conversion, so CBool never
                ' sees an empty value for this key.
                If wApp.System(mFileName, "Pref", "LocalHelp") = Nothing Then
                    wApp.System(mFileName, "Pref", "LocalHelp") = "False"
                End If
                uPrefLocalHelp = CBool(wApp.System(mFileName, "Pref", "LocalHelp"))
                ' NavAuto, ScriptAuto, Outliner, MLAssist and BlockAssist get no seeded default;
                ' each converts whatever text the file holds.
                uPrefNavPane = wApp.System(mFileName, "Pref", "NavAuto")
                uPrefScriptPane = wApp.System(mFileName, "Pref", "ScriptAuto")
                uPrefOutliner = wApp.System(mFileName, "Pref", "Outliner")
                uPrefMLAssist = wApp.System(mFileName, "Pref", "MLAssist")
                uPrefBlockAssist = wApp.System(mFileName, "Pref", "BlockAssist")
                ' Prompts and PromptsICue are seeded with "True" when missing, which keeps both
                ' prompt kinds on for a file written before these keys existed.
                If wApp.System(mFileName, "Pref", "Prompts") = Nothing Then
                    wApp.System(mFileName, "Pref", "Prompts") = "True"
                End If
                If wApp.System(mFileName, "Pref", "PromptsICue") = Nothing Then
                    wApp.System(mFileName, "Pref", "PromptsICue") = "True"
                End If
                uPrefPrompts = wApp.System(mFileName, "Pref", "Prompts")
                uPrefPromptsICue = wApp.System(mFileName, "Pref", "PromptsICue")
                ' Rebuilt so the UI folders point at the preferred collection, not the default
                ' chosen earlier.
                LGPUserInterface = LGPMasters & uPrefCollectionFile & "\UI\"
                LGPUserMYIcons = LGPUserInterface & "MY\"
                LGPUserTempDir = LGPUserInterface & "Temp\"
            End If


            ' The shortcuts are registered last. A failure inside it is handled there, so
            ' LoadVariables still returns True.
            AddInstructionalTermShortcuts()
            Return True
        Catch ex As Exception
            ' Err.Clear resets the VB Err object. The caller gets False, and the fields already
            ' assigned keep their values.
            MsgBox("ThisAddin_LoadVariables" & vbCr & ex.Message, MsgBoxStyle.Exclamation, LGPVersion)
            Err.Clear()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Decrypts the registry value Q2 with Simple3Des built from the fixed key string. A missing Q2
    ''' passes Nothing to DecryptData.
    ''' </summary>
    Private Function GetPword() As String
        Dim crypt As New Simple3Des("DES_KEY_PLACEHOLDER")
        Dim encryptedData As String = My.Computer.Registry.GetValue(HKEY_CU_Path, "Q2", Nothing)
        Dim decryptedData As String = crypt.DecryptData(encryptedData)
        encryptedData = Nothing
        Return decryptedData

    End Function
    ''' <summary>
    ''' Builds only what is missing, so it can run against a library that already exists in part.
    ''' With On Error Resume Next, a folder or copy that fails is skipped and the next step still
    ''' runs.
    ''' </summary>
    Private Sub Create_Local_Library()
        'the main library should have already been created by the previous installation
        ' local library could be "hosed" by existing hot fixes and SP library updates
        On Error Resume Next
        ' Directory.CreateDirectory also creates any missing parent folders, so FacilitatorGuides
        ' does not have to exist first.
        If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column)
        End If

        ' Lesson and module folders, the registry folder and its files are only made when
        ' ProductName is "SyvaTec Pro". The guide folders above are made for any product name.
        If ProductName = "SyvaTec Pro" Then
            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column_Wide)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column_Wide)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column)
            End If
        End If

        ' Participant guide folders are, like facilitator guides, created for any product name.
        If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column)
        End If

        If ProductName = "SyvaTec Pro" Then
            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column_Wide)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column_Wide)
            End If

            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column)
            End If

            ' LGProLibLclz is this same folder plus a backslash, so after this step the copies
            ' below have a target folder.
            If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_RegistryFiles) Then  'make sure registry folder exists
                IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_RegistryFiles)
            End If

            ' Copies only when the target file is absent, so a user's edited meta-tags document or
            ' local registry workbook is never overwritten.
            If Not IO.File.Exists(LGProLibLclz & MetaTagsDoc) Then  'make sure meta-tags are in the registry folder
                IO.File.Copy(pfLibrarian & MetaTagsDoc, LGProLibLclz & MetaTagsDoc)
            End If

            If Not IO.File.Exists(LGProLibLclz & LocalRegistry) Then  'make sure registry workbooks are in the registry folder
                IO.File.Copy(pfLibrarian & LocalRegistry, LGProLibLclz & LocalRegistry)
            End If
        End If

        ' Created for any product name, outside both ProductName blocks.
        If Not IO.Directory.Exists(LGProLibLcl & My.Resources.folder_PowerPointFiles) Then  'we need a location for PowerPoint files
            IO.Directory.CreateDirectory(LGProLibLcl & My.Resources.folder_PowerPointFiles)
        End If

    End Sub

    ''' <summary>
    ''' Exits at once unless ProductName is "SyvaTec Pro". Missing folders are created and
    ''' missing registry files copied; existing ones are kept.
    ''' </summary>
    Private Sub Create_Master_Library()
        'the master library should have already been created by the installation
        On Error Resume Next
        If ProductName <> "SyvaTec Pro" Then
            Exit Sub
        End If

        ' Unlike the local build, all guide, lesson and module folders are created here, because
        ' the ProductName test at the top already returned for other names.
        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column_Wide) Then  'make sure 2-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column_Wide)
        End If

        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column) Then  'make sure 3-column folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column)
        End If


        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_PowerPointFiles) Then  'we need a location for PowerPoint files
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_PowerPointFiles)
        End If


        ' The master side copies the master registry workbook, not the local one, again only when
        ' the file is missing.
        If Not IO.Directory.Exists(LGProLibMst & My.Resources.folder_RegistryFiles) Then  'make sure registry folder exists
            IO.Directory.CreateDirectory(LGProLibMst & My.Resources.folder_RegistryFiles)
        End If

        If Not IO.File.Exists(LGProLibMstz & MetaTagsDoc) Then  'make sure meta-tags are in the registry folder
            IO.File.Copy(pfLibrarian & MetaTagsDoc, LGProLibMstz & MetaTagsDoc)
        End If

        If Not IO.File.Exists(LGProLibMstz & MasterRegistry) Then  'make sure registry workbooks are in the registry folder
            IO.File.Copy(pfLibrarian & MasterRegistry, LGProLibMstz & MasterRegistry)
        End If

    End Sub
    ''' <summary>
    ''' Removes listed folders only when they hold no files. No error handling is active, so an
    ''' exception such as one from deleting a folder that still has subfolders rises to the Catch in
    ''' LoadVariables.
    ''' </summary>
    Private Sub Cleanup_Local_Library()
        ' old empty folders disrupt the facilitator start process- disable infaculitator start
        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            ' EnumerateFiles looks at the folder's own files only, so a folder with subfolders but
            ' no files counts as empty here.
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        ' The two-column folders removed here are the plain ones, not the wide ones that
        ' Create_Local_Library makes. Once this folder is gone, LoadVariables no longer calls this
        ' cleanup.
        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column) Then  'delete non LGPW book-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column) Then  'delete non LG lesson-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column) Then  'delete non LG module-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        ' Participant folders get the same two checks as the facilitator ones: old landscape
        ' three-column and plain two-column, each deleted only when empty.
        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column) Then  'delete non LG book-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column) Then  'delete non LG lesson-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column) Then  'delete non LG module-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column)
            End If
        End If


        If IO.Directory.Exists(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibLcl & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Same empty-folder pruning as the local cleanup, applied to the master library. LoadVariables
    ''' calls it on every start where the master registry folder exists.
    ''' </summary>
    Private Sub Cleanup_Master_Library()
        ' old empty folders disrupt the facilitator start process- disable infaculitator start
        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        ' Directory.Delete without the recursive flag removes only an empty directory, so a folder
        ' holding only subfolders makes this call throw.
        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column) Then  'delete old 2-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorGuides & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column) Then  'delete non LG lesson-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorLessons & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column) Then  'delete non LG module-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_FacilitatorModules & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column) Then  'delete old 2-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantGuides & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column) Then  'delete non LG lesson-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantLessons & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column) Then  'delete non LG module-level library files if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_2_Column)
            End If
        End If

        If IO.Directory.Exists(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape) Then  'delete old landscape 3-column folders if necessary
            If IO.Directory.EnumerateFiles(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape).Count = 0 Then
                IO.Directory.Delete(LGProLibMst & My.Resources.folder_ParticipantModules & "\" & My.Resources.folder_3_Column_Landscape)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills row 1 with shortcut codes and row 2 with localized resource text, columns 1 to 20. It
    ''' runs again on every LoadVariables call, rewriting the same cells.
    ''' </summary>
    Private Sub FillITSArray()
        ' Every code starts with "=". Typing it as a whole word lets Word's AutoCorrect replace it
        ' with the text in row 2 of the same column.
        ITSArray(1, 1) = "=apq"
        ITSArray(2, 1) = My.Resources.thisaddin_ITS_answer
        ITSArray(1, 2) = "=cofc"
        ITSArray(2, 2) = My.Resources.thisaddin_ITS_capture
        ITSArray(1, 3) = "=conp"
        ITSArray(2, 3) = My.Resources.thisaddin_ITS_continue
        ITSArray(1, 4) = "=dpit"
        ITSArray(2, 4) = My.Resources.thisaddin_ITS_divide
        ITSArray(1, 5) = "=fr"
        ITSArray(2, 5) = My.Resources.thisaddin_ITS_facilitator
        ITSArray(1, 6) = "=frs"
        ITSArray(2, 6) = My.Resources.thisaddin_ITS_facilitators
        ITSArray(1, 7) = "=ir"
        ITSArray(2, 7) = My.Resources.thisaddin_ITS_instructor
        ITSArray(1, 8) = "=irs"
        ITSArray(2, 8) = My.Resources.thisaddin_ITS_instructors
        ITSArray(1, 9) = "=lg"
        ITSArray(2, 9) = My.Resources.thisaddin_ITS_lg
        ITSArray(1, 10) = "=lgp"
        ITSArray(2, 10) = My.Resources.thisaddin_ITS_lgp
        ITSArray(1, 11) = "=lo"
        ITSArray(2, 11) = My.Resources.thisaddin_ITS_learning
        ITSArray(1, 12) = "=pn"
        ITSArray(2, 12) = My.Resources.thisaddin_ITS_program
        ITSArray(1, 13) = "=pt"
        ITSArray(2, 13) = My.Resources.thisaddin_ITS_participant
        ITSArray(1, 14) = "=pts"
        ITSArray(2, 14) = My.Resources.thisaddin_ITS_participants
        ITSArray(1, 15) = "=pw"
        ITSArray(2, 15) = My.Resources.thisaddin_ITS_partworkbook
        ITSArray(1, 16) = "=ssl"
        ITSArray(2, 16) = My.Resources.thisaddin_ITS_saysomething
        ITSArray(1, 17) = "=tr"
        ITSArray(2, 17) = My.Resources.thisaddin_ITS_trainer
        ITSArray(1, 18) = "=trs"
        ITSArray(2, 18) = My.Resources.thisaddin_ITS_trainers
        ITSArray(1, 19) = "=lada"
        ITSArray(2, 19) = My.Resources.thisaddin_ITS_lead
        ' Column 20 is the last filled one. Column 21 stays Nothing, which stops the loop in
        ' AddInstructionalTermShortcuts.
        ITSArray(1, 20) = "=nn"
        ITSArray(2, 20) = My.Resources.thisaddin_ITS_note

    End Sub

    ''' <summary>
    ''' Adds one Word AutoCorrect entry per filled column of ITSArray: typing the shortcut code
    ''' (row 1) puts in its text (row 2). An entry with the same code is replaced.
    ''' </summary>
    Private Sub AddInstructionalTermShortcuts()
        Try
            FillITSArray()
            ' Runs at most NOfITSEntries times. With 20 filled columns, it adds entries 1 to 20
            ' and stops at i = 21.
            For i As Integer = 1 To NOfITSEntries
                ' The first empty code ends the loop, so a gap left in the array would also drop
                ' every entry after it.
                If ITSArray(1, i) = Nothing Then
                    Exit For
                End If
                ' An exception from one entry jumps straight to the Catch, so the entries after it
                ' are not added in that run.
                wApp.AutoCorrect.Entries.Add(ITSArray(1, i), ITSArray(2, i))
            Next
        Catch ex As Exception
            MsgBox(My.Resources.thisaddin_ITSerror & vbCr & ex.Message, MsgBoxStyle.Exclamation, LGPVersion)
        End Try
    End Sub

    ''' <summary>
    ''' No work happens at shutdown. Pane sizes are saved only by the Remove methods.
    ''' </summary>
    Private Sub ThisAddIn_Shutdown(sender As Object, e As System.EventArgs) Handles Me.Shutdown
    End Sub


    ''' <summary>
    ''' VSTO calls this to get the ribbon object for the add-in; a new Ribbon1 is returned each time
    ''' it is called.
    ''' </summary>
    Protected Overrides Function CreateRibbonExtensibilityObject() As Microsoft.Office.Core.IRibbonExtensibility
        Return New Ribbon1()
    End Function


    ''' <summary>
    ''' Shows the form modally, so the caller waits until it closes.
    ''' </summary>
    Public Sub About()
        Dim fAbout As New frmAbout
        fAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Licensed copies print unchanged. For an evaluation document the handler refreshes its
    ''' watermarks and re-saves it with a password before Word prints.
    ''' </summary>
    Private Sub Application_DocumentBeforePrint(ByVal Doc As Microsoft.Office.Interop.Word.Document, ByRef Cancel As Boolean) Handles Application.DocumentBeforePrint
        ' With On Error Resume Next, any failing step is skipped. Cancel is never set, so printing
        ' always goes ahead.
        On Error Resume Next
        If ProductIsLicensed Then
            'check ithe document is the evaluation copy- if so- special action must take place before the print.  If purchased- ignore
            Exit Sub
        End If

        ' The full path is taken before SaveAs so the document is saved back over its own file.
        Dim tDoc As String = Doc.FullName
        If ProductName = "SyvaTec Pro" Then
            ' Or evaluates both sides, and a missing variable gives Nothing, which does not equal
            ' "1". A document marked by either variable counts.
            If GetDocVar2(Doc, "LGPDemo") = "1" Or GetDocVar2(Doc, "PGPDemo") = "1" Then
                DemoMode = True
                ' The two macros are run by name, removal first and then addition.
                wApp.Run("RemoveWatermarks")
                wApp.Run("AddWatermarks")
                ' SaveAs's fourth argument is the password needed to open the file. It is the
                ' decrypted Q1 value, and the local is cleared right after the save.
                Dim PW As String = GetLGPword()
                Doc.SaveAs(tDoc, , , PW)
                PW = Nothing
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns the value of the document variable named vName, or Nothing when no variable has that
    ''' name. If reading the collection throws, the error is cleared and the value found so far is
    ''' returned.
    ''' </summary>
    Public Function GetDocVar2(ByRef doc As Microsoft.Office.Interop.Word.Document, ByRef vName As String) As String
        Dim vrbl As Microsoft.Office.Interop.Word.Variable
        GetDocVar2 = Nothing

        Try
            GetDocVar2 = Nothing
            ' Checks every variable without stopping early, so if more than one matched, the last
            ' one would win.
            For Each vrbl In doc.Variables
                If vrbl.Name = vName Then
                    GetDocVar2 = vrbl.Value
                End If
            Next
            Return GetDocVar2
        Catch ex As Exception
            Err.Clear()
        End Try
    End Function



    ''' <summary>
    ''' Removes every custom task pane whose title equals strTitle.
    ''' </summary>
    Public Sub RemoveMyCustomTaskPanes(ByRef strTitle As String)

        Dim ctp As Microsoft.Office.Tools.CustomTaskPane

        ' Counts down because removing a pane shifts the later ones. Item is zero-based, so with
        ' Count 3 the indices checked are 2, 1 and 0.
        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)
            If ctp.Title = strTitle Then
                CustomTaskPanes.Remove(ctp)
            End If
        Next
    End Sub


    ''' <summary>
    ''' Adds a new right-docked pane on each call, without looking for an existing one. Its width
    ''' comes from ICuesWidth in the preference file, or is 17.5% of the primary screen width.
    ''' </summary>
    Public Sub ShowICuePane()
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        ICue = New ICues()

        ' The pane title comes from the same resource that RemoveICuePane matches against, so both
        ' must use it for removal to work.
        Dim myICuePane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(ICue, My.Resources.thisaddin_ICues)
        myICuePane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionRight
        ' An empty key falls back to the screen share: a 1920-pixel-wide screen gives CInt(336.0)
        ' = 336.
        If wApp.System(tDoc, "Pref", "ICuesWidth") = "" Then
            myICuePane.Width = CInt(screenWidth * 0.175)
        Else
            myICuePane.Width = CInt(wApp.System(tDoc, "Pref", "ICuesWidth"))
        End If
        myICuePane.Visible = True

    End Sub

    ''' <summary>
    ''' Removes every pane with the ICues title. The width is stored back only when it differs from
    ''' the saved value, and any error is skipped.
    ''' </summary>
    Public Sub RemoveICuePane()
        On Error Resume Next

        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        ' The saved width is read once before the loop. Both sides are compared as text, e.g.
        ' "336" against "336".
        Dim cwidth As String = wApp.System(tDoc, "Pref", "ICuesWidth")
        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = My.Resources.thisaddin_ICues Then
                ' The empty Then branch means an unchanged width causes no write to the preference
                ' file.
                If ctp.Width.ToString() = cwidth Then
                Else
                    wApp.System(tDoc, "Pref", "ICuesWidth") = ctp.Width.ToString()
                End If

                CustomTaskPanes.Remove(ctp)
            End If
        Next
        ' Runs even when no matching pane was found.
        ScriptPaneOpen = False
    End Sub

    ''' <summary>
    ''' Same pattern as ShowICuePane, but docked left. A missing NavWidth gives 13.7% of the screen
    ''' width, e.g. 1366 × 0.137 = 187.14, which CInt rounds to 187.
    ''' </summary>
    Public Sub ShowNavPane()
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Navigation = New NavPane()

        Dim myNavPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(Navigation, My.Resources.thisaddin_Navigation)
        myNavPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionLeft
        ' For string operands, VB's = treats Nothing and "" as equal, so a key that is absent and
        ' one that is stored empty both take the default.
        If wApp.System(tDoc, "Pref", "NavWidth") = Nothing Then
            myNavPane.Width = CInt(screenWidth * 0.137)
        Else
            myNavPane.Width = CInt(wApp.System(tDoc, "Pref", "NavWidth"))
        End If
        myNavPane.Visible = True

    End Sub

    ''' <summary>
    ''' Unlike RemoveICuePane, this reads NavWidth again for each match and changes no open flag.
    ''' </summary>
    Public Sub RemoveNavPane()
        On Error Resume Next
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile

        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = My.Resources.thisaddin_Navigation Then
                ' The width is written only when it differs from the stored text.
                If ctp.Width.ToString() = wApp.System(tDoc, "Pref", "NavWidth") Then
                Else
                    wApp.System(tDoc, "Pref", "NavWidth") = ctp.Width.ToString()
                End If

                CustomTaskPanes.Remove(ctp)
            End If
        Next
    End Sub


    ''' <summary>
    ''' The pane title carries the collection name: the active document's CustomTemplate variable if
    ''' set, otherwise uPrefCollectionFile. The height comes from ILTHeight, or is 11% of the screen
    ''' height.
    ''' </summary>
    Public Sub ShowContentBlockTaskPane()
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        ' Reads from wApp.ActiveDocument, so calling this with no document open raises an error,
        ' and this method has no handler.
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If
        CBPart = New ContentBlockControl
        ' E.g. collection "Modern" gives the title "Modern ILT Content Blocks".
        Dim myCBPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(CBPart, colName & " ILT Content Blocks")
        myCBPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionTop
        ' A missing height on a 1080-pixel-high screen gives 1080 × 0.11 = 118.8, which CInt
        ' rounds to 119.
        If wApp.System(tDoc, "Pref", "ILTHeight") = Nothing Then
            myCBPane.Height = CInt(screenHeight * 0.11)
        Else
            myCBPane.Height = CInt(wApp.System(tDoc, "Pref", "ILTHeight"))
        End If

        myCBPane.Visible = True

    End Sub

    ''' <summary>
    ''' Rebuilds the title the same way as the Show method, so a pane is found only if the active
    ''' document gives the same collection name as when the pane was shown.
    ''' </summary>
    Public Sub RemoveContentBlockTaskPane()
        On Error Resume Next
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        Dim zJunk As String = wApp.System(tDoc, "Pref", "ILTHeight")
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If
        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            ' Every pane with this title is removed, and each one writes its height if it differs
            ' from the stored value.
            If ctp.Title = colName & " ILT Content Blocks" Then
                If ctp.Height.ToString() = wApp.System(tDoc, "Pref", "ILTHeight") Then
                Else
                    wApp.System(tDoc, "Pref", "ILTHeight") = ctp.Height.ToString()
                End If

                CustomTaskPanes.Remove(ctp)
            End If
        Next
        ' Cleared whether or not a pane was found.
        ILTBlocksOpen = False
    End Sub

    ''' <summary>
    ''' The VILT version of the content block pane: same title rule with " VILT Content Blocks" and
    ''' the VILTHeight key.
    ''' </summary>
    Public Sub ShowContentVILTTaskPane()
        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If
        VILTPart = New ContentVILTControl()
        Dim myCBPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(VILTPart, colName & " VILT Content Blocks")
        myCBPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionTop
        If wApp.System(tDoc, "Pref", "VILTHeight") = Nothing Then
            myCBPane.Height = CInt(screenHeight * 0.11)
        Else
            myCBPane.Height = CInt(wApp.System(tDoc, "Pref", "VILTHeight"))
        End If
        myCBPane.Visible = True

    End Sub

    ''' <summary>
    ''' Finds panes by the rebuilt VILT title, saves a changed height to VILTHeight, removes them,
    ''' then clears VILTBlocksOpen.
    ''' </summary>
    Public Sub RemoveContentVILTTaskPane()
        On Error Resume Next
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        Dim zJunk As String = wApp.System(tDoc, "Pref", "VILTHeight")
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If

        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = colName & " VILT Content Blocks" Then
                If ctp.Height.ToString() = wApp.System(tDoc, "Pref", "VILTHeight") Then
                Else
                    wApp.System(tDoc, "Pref", "VILTHeight") = ctp.Height.ToString()
                End If
                CustomTaskPanes.Remove(ctp)
            End If
        Next
        VILTBlocksOpen = False
    End Sub
    ''' <summary>
    ''' The custom version: title suffix " Custom Content Blocks", height key CustHeight, and the
    ''' same 11% default.
    ''' </summary>
    Public Sub ShowCustomTaskPane()

        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If
        CustPart = New CustomControl()
        Dim myCBPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(CustPart, colName & " Custom Content Blocks")
        myCBPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionTop
        If wApp.System(tDoc, "Pref", "CustHeight") = Nothing Then
            myCBPane.Height = CInt(screenHeight * 0.11)
        Else
            myCBPane.Height = CInt(wApp.System(tDoc, "Pref", "CustHeight"))
        End If
        myCBPane.Visible = True
    End Sub
    ''' <summary>
    ''' Matches by the rebuilt custom title and, like the other Remove methods, writes the height
    ''' only when it changed.
    ''' </summary>
    Public Sub RemoveCustomTaskPane()
        On Error Resume Next
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim colName As String = ""
        Dim zJunk As String = wApp.System(tDoc, "Pref", "CustHeight")
        colName = getDocVar("CustomTemplate", wApp.ActiveDocument)
        If colName = "" Then
            colName = uPrefCollectionFile
        End If

        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = colName & " Custom Content Blocks" Then
                If ctp.Height.ToString() = wApp.System(tDoc, "Pref", "CustHeight") Then
                Else
                    wApp.System(tDoc, "Pref", "CustHeight") = ctp.Height.ToString()
                End If
                CustomTaskPanes.Remove(ctp)
            End If
        Next
        CustBlocksOpen = False
    End Sub
    ''' <summary>
    ''' Removes panes whose Window is Nothing, meaning their window is gone, so only live panes stay
    ''' in the collection.
    ''' </summary>
    Public Sub RemoveOrphanedTaskPanes()
        If CustomTaskPanes.Count = 0 Then
            Exit Sub
        Else
            Dim ctp As Microsoft.Office.Tools.CustomTaskPane

            ' Counts down so that removing a pane does not shift indices still to be checked.
            For i = CustomTaskPanes.Count To 1 Step -1
                ctp = CustomTaskPanes.Item(i - 1)
                If ctp.Window Is Nothing Then
                    CustomTaskPanes.Remove(ctp)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other Show methods, this ties the pane to the given document's active window
    ''' through Add's third argument. The width comes from CustParts, or is 20% of the screen width,
    ''' e.g. 384 on 1920.
    ''' </summary>
    Public Sub CustomPartsTaskPane(doc As Microsoft.Office.Interop.Word.Document)

        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        ctpParts = New CustomDefaultParts()

        Dim myCBPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(ctpParts, My.Resources.thisaddin_part_collections, doc.ActiveWindow)
        myCBPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionRight
        If wApp.System(tDoc, "Pref", "CustParts") = Nothing Then
            myCBPane.Width = CInt(screenWidth * 0.2)
        Else
            myCBPane.Width = CInt(wApp.System(tDoc, "Pref", "CustParts"))
        End If
        myCBPane.Visible = True
    End Sub

    ''' <summary>
    ''' Removes every pane with the part-collections title. No error handling is active here, so an
    ''' exception reaches the caller.
    ''' </summary>
    Public Sub RemoveCustomPartsTaskPanes()
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        Dim zJunk As String = wApp.System(tDoc, "Pref", "ILTHeight")

        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = My.Resources.thisaddin_part_collections Then
                ' The width is saved only when it differs from the stored CustParts text.
                If ctp.Width.ToString() <> wApp.System(tDoc, "Pref", "CustParts") Then
                    wApp.System(tDoc, "Pref", "CustParts") = ctp.Width.ToString()
                End If
                CustomTaskPanes.Remove(ctp)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Builds the modify-collection pane from the caller's values: the collection name, the
    ''' selected part index, the two audience buttons, orientation, margin, and whether Open is
    ''' enabled. It then docks the pane right on the document's window.
    ''' </summary>
    Public Sub CustomPartsModify(ByRef collName As String, doc As Microsoft.Office.Interop.Word.Document, ByRef Indx As Single, ByRef Parts As Boolean, ByRef HF As Boolean, ByRef Style As Boolean, Facilitator As Boolean, Participant As Boolean, Orient As String, Margin As String, bOpen As Boolean)

        Dim screenHeight As Integer = My.Computer.Screen.Bounds.Height
        Dim screenWidth As Integer = My.Computer.Screen.Bounds.Width
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile
        mtpParts = New CustomPartsModify()

        mtpParts.TextBox_CollectionName.Text = collName
        ' Indx is a Single, and implicit conversion to the Integer index rounds half to even: 1.5
        ' gives 2, and 2.5 also gives 2.
        mtpParts.PartsToModify.SelectedIndex = Indx

        mtpParts.Button_Facilitator.Checked = Facilitator
        mtpParts.Button_Participant.Checked = Participant
        mtpParts.ComboBox_Orientation.SelectedValue = Orient
        mtpParts.ComboBox_Margin.SelectedValue = Margin
        ' Button_Open is enabled exactly when bOpen is True.
        If bOpen Then
            mtpParts.Button_Open.Enabled = True
        Else
            mtpParts.Button_Open.Enabled = False
        End If
        ' Attached to doc.ActiveWindow like the part-collections pane. The width comes from
        ' CustModify, or is 20% of the screen width.
        Dim myCBPane As Microsoft.Office.Tools.CustomTaskPane = CustomTaskPanes.Add(mtpParts, My.Resources.thisaddin_modify_collection, doc.ActiveWindow)
        myCBPane.DockPosition = Microsoft.Office.Core.MsoCTPDockPosition.msoCTPDockPositionRight
        If wApp.System(tDoc, "Pref", "CustModify") = Nothing Then
            myCBPane.Width = CInt(screenWidth * 0.2)
        Else
            myCBPane.Width = CInt(wApp.System(tDoc, "Pref", "CustModify"))
        End If
        myCBPane.Visible = True
    End Sub

    ''' <summary>
    ''' Removes only the first matching pane found from the end of the collection, then returns,
    ''' unlike the other Remove methods, which remove every match.
    ''' </summary>
    Public Sub RemoveCustomPartsModify()
        Dim ctp As Microsoft.Office.Tools.CustomTaskPane
        Dim tDoc As String = LGPMasters & LGPDefault & gPrefFile

        For i = CustomTaskPanes.Count To 1 Step -1
            ctp = CustomTaskPanes.Item(i - 1)

            If ctp.Title = My.Resources.thisaddin_modify_collection Then
                If ctp.Width.ToString() <> wApp.System(tDoc, "Pref", "CustModify") Then
                    wApp.System(tDoc, "Pref", "CustModify") = ctp.Width.ToString()
                End If
                CustomTaskPanes.Remove(ctp)
                ' Leaves right after the first removal, so any other pane with this title stays
                ' open.
                Exit Sub
            End If
        Next
    End Sub

    ''' <summary>
    ''' With ProductName "SyvaTec Pro", only documents marked LGProDoc or PGProDoc change the
    ''' working folders. Any other document returns before On Error Resume Next is in effect.
    ''' </summary>
    Private Sub Application_WindowActivate(Doc As Microsoft.Office.Interop.Word.Document, Wn As Microsoft.Office.Interop.Word.Window) Handles Application.WindowActivate
        ' The document variables are read before On Error Resume Next takes effect. When
        ' ProductName differs from the literal, every document goes on to the folder update.
        If ProductName = "SyvaTec Pro" Then
            If getDocVar("LGProDoc", Doc) = "1" Then
                'an LG document- continue
            ElseIf getDocVar("PGProDoc", Doc) = "1" Then
                'a PG document- continue
            Else
                Exit Sub
            End If
        End If
        ' From here on, any failing step is skipped, including ribbon calls made before the ribbon
        ' exists.
        On Error Resume Next
        'set working directory if in SyvaTec mode only
        LGPUserInterface = LGPMasters & uPrefCollectionFile & "\UI\"
        LGPUserMYIcons = LGPUserInterface & "MY\"
        LGPUserTempDir = LGPUserInterface & "Temp\"
        ' CustomColName takes the document's CustomTemplate value. A collection folder under
        ' LGPMasters replaces the preferred collection only when that folder exists.
        CustomColName = getDocVar("CustomTemplate", Doc)
        ' The test fails for both Nothing and "", so a document with no collection keeps the
        ' preferred collection's folders.
        If CustomColName <> Nothing Then
            If IO.Directory.Exists(LGPMasters & CustomColName) Then
                LGPUserInterface = LGPMasters & CustomColName & "\UI\"
                LGPUserMYIcons = LGPUserInterface & "MY\"
                LGPUserTempDir = LGPUserInterface & "Temp\"
                On Error Resume Next
                ' Invalidate makes the ribbon query its callbacks again, so controls read the new
                ' UI folders. The tab is activated here only when Word's version string is not
                ' "12.0".
                Ribbon1.MyRibbon.Invalidate()
                If wApp.Version <> "12.0" Then
                    Ribbon1.MyRibbon.ActivateTab("LGPTab")
                End If

                If Err.Number Then
                    Err.Clear()
                End If
            End If
        End If

        ' The tab is activated again whether or not a custom collection was applied.
        Ribbon1.MyRibbon.ActivateTab("LGPTab")
    End Sub
    ''' <summary>
    ''' Decrypts the registry value Q1 in the same way GetPword decrypts Q2. The print handler uses
    ''' the result as the document's open password.
    ''' </summary>
    Private Function GetLGPword() As String
        Dim crypt As New Simple3Des("DES_KEY_PLACEHOLDER")
        Dim encryptedData As String = My.Computer.Registry.GetValue(HKEY_CU_Path, "Q1", Nothing)
        Dim decryptedData As String = crypt.DecryptData(encryptedData)
        encryptedData = Nothing
        Return decryptedData

    End Function
    ''' <summary>
    ''' Demands read and read/write file permission on the roaming, common and local application
    ''' data folders in turn. The first failure shows a message and returns False; True means all
    ''' three demands passed.
    ''' </summary>
    Public Function AccessPrivilegeOK() As Boolean
        ' The permission starts with Read, and AddPathList adds Read or Write for the same folder.
        ' Demand throws a SecurityException if that access is not granted.
        Dim permit As New System.Security.Permissions.FileIOPermission(Security.Permissions.FileIOPermissionAccess.Read, Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
        permit.AddPathList(System.Security.Permissions.FileIOPermissionAccess.Read Or System.Security.Permissions.FileIOPermissionAccess.Write, Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
        Try
            permit.Demand()
        Catch ex As Exception
            MsgBox(My.Resources.reg_Error_WriteAccessDenied & vbCr & ex.Message, MsgBoxStyle.Critical, DORLETOR)
            Return False
        End Try

        ' Same test for the application data folder shared by all users.
        Dim permit2 As New System.Security.Permissions.FileIOPermission(Security.Permissions.FileIOPermissionAccess.Read, Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))
        permit2.AddPathList(System.Security.Permissions.FileIOPermissionAccess.Read Or System.Security.Permissions.FileIOPermissionAccess.Write, Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData))
        Try
            permit2.Demand()
        Catch ex As Exception
            MsgBox(My.Resources.reg_Error_WriteAccessDenied & vbCr & ex.Message, MsgBoxStyle.Critical, DORLETOR)
            Return False
        End Try


        ' Same test for the local, non-roaming application data folder.
        Dim permit3 As New System.Security.Permissions.FileIOPermission(Security.Permissions.FileIOPermissionAccess.Read, Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        permit3.AddPathList(System.Security.Permissions.FileIOPermissionAccess.Read Or System.Security.Permissions.FileIOPermissionAccess.Write, Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        Try
            permit3.Demand()
        Catch ex As Exception
            MsgBox(My.Resources.reg_Error_WriteAccessDenied & vbCr & ex.Message, MsgBoxStyle.Critical, DORLETOR)
            Return False
        End Try
        Return True
    End Function
End Class
