Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim oziTarget_My_MySettings As My.MySettings = New My.MySettings()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.f9 = New System.Windows.Forms.Label()
        Me.f11 = New System.Windows.Forms.Label()
        Me.f10 = New System.Windows.Forms.Label()
        Me.f12 = New System.Windows.Forms.Label()
        Me.btn02 = New System.Windows.Forms.Button()
        Me.btn01 = New System.Windows.Forms.Button()
        Me.btn04 = New System.Windows.Forms.Button()
        Me.btn03 = New System.Windows.Forms.Button()
        Me.SlideCheck = New System.Windows.Forms.CheckBox()
        Me.f13 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnFontInc = New System.Windows.Forms.Button()
        Me.btnFontDec = New System.Windows.Forms.Button()
        Me.btnDefault = New System.Windows.Forms.Button()
        Me.applyBtn = New System.Windows.Forms.Button()
        Me.TrackingTimer = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.removedFLP = New System.Windows.Forms.FlowLayoutPanel()
        Me.dropMessage = New System.Windows.Forms.Label()
        Me.btn05 = New System.Windows.Forms.Button()
        Me.btn06 = New System.Windows.Forms.Button()
        Me.f8L = New System.Windows.Forms.Label()
        Me.f8 = New System.Windows.Forms.Label()
        Me.f7L = New System.Windows.Forms.Label()
        Me.f7 = New System.Windows.Forms.Label()
        Me.f6L = New System.Windows.Forms.Label()
        Me.f6 = New System.Windows.Forms.Label()
        Me.f5L = New System.Windows.Forms.Label()
        Me.f5 = New System.Windows.Forms.Label()
        Me.f4L = New System.Windows.Forms.Label()
        Me.f4 = New System.Windows.Forms.Label()
        Me.f3L = New System.Windows.Forms.Label()
        Me.f3 = New System.Windows.Forms.Label()
        Me.f2L = New System.Windows.Forms.Label()
        Me.f2 = New System.Windows.Forms.Label()
        Me.f1L = New System.Windows.Forms.Label()
        Me.f1 = New System.Windows.Forms.Label()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.DataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRings2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuRings = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWindreader = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuFlightWinds = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHwz = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuWPtools = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuScoringArea = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlightReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadLastToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RecentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CleanUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.CheckForUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpFileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadmetxtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FLP = New System.Windows.Forms.FlowLayoutPanel()
        Me.T_ALT = New System.Windows.Forms.TableLayoutPanel()
        Me.T_ELV = New System.Windows.Forms.TableLayoutPanel()
        Me.f10L = New System.Windows.Forms.Label()
        Me.T_AGL = New System.Windows.Forms.TableLayoutPanel()
        Me.f11L = New System.Windows.Forms.Label()
        Me.T_SPD = New System.Windows.Forms.TableLayoutPanel()
        Me.T_DTG = New System.Windows.Forms.TableLayoutPanel()
        Me.T_BRG = New System.Windows.Forms.TableLayoutPanel()
        Me.T_HDG = New System.Windows.Forms.TableLayoutPanel()
        Me.T_TRN = New System.Windows.Forms.TableLayoutPanel()
        Me.T_WPT = New System.Windows.Forms.TableLayoutPanel()
        Me.T_ETE = New System.Windows.Forms.TableLayoutPanel()
        Me.T_DRP = New System.Windows.Forms.TableLayoutPanel()
        Me.f9L = New System.Windows.Forms.Label()
        Me.T_VSI = New System.Windows.Forms.TableLayoutPanel()
        Me.f12L = New System.Windows.Forms.Label()
        Me.T_CPA = New System.Windows.Forms.TableLayoutPanel()
        Me.f13L = New System.Windows.Forms.Label()
        Me.T_Logger = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.logBtn = New System.Windows.Forms.Button()
        Me.T_TRANSIT = New System.Windows.Forms.TableLayoutPanel()
        Me.transitLBL = New System.Windows.Forms.Label()
        Me.T_HOLD = New System.Windows.Forms.TableLayoutPanel()
        Me.heldTextbox = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.T_TRF = New System.Windows.Forms.TableLayoutPanel()
        Me.T_light = New System.Windows.Forms.Label()
        Me.KeypadFLP = New System.Windows.Forms.FlowLayoutPanel()
        Me.key1 = New System.Windows.Forms.Label()
        Me.key2 = New System.Windows.Forms.Label()
        Me.key3 = New System.Windows.Forms.Label()
        Me.key4 = New System.Windows.Forms.Label()
        Me.key5 = New System.Windows.Forms.Label()
        Me.key6 = New System.Windows.Forms.Label()
        Me.key7 = New System.Windows.Forms.Label()
        Me.key8 = New System.Windows.Forms.Label()
        Me.key9 = New System.Windows.Forms.Label()
        Me.keyCA = New System.Windows.Forms.Label()
        Me.key0 = New System.Windows.Forms.Label()
        Me.keyDec = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BackupLayout = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.stdSizes = New System.Windows.Forms.ComboBox()
        Me.fSizeLbl = New System.Windows.Forms.Label()
        Me.ContextStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.CtrOnScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BWSendData = New System.ComponentModel.BackgroundWorker()
        Me.ftpBW = New System.ComponentModel.BackgroundWorker()
        Me.CustPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cPicker = New System.Windows.Forms.Label()
        Me.FWindsDS = New oziTarget.fWinds()
        Me.removedFLP.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.FLP.SuspendLayout()
        Me.T_ALT.SuspendLayout()
        Me.T_ELV.SuspendLayout()
        Me.T_AGL.SuspendLayout()
        Me.T_SPD.SuspendLayout()
        Me.T_DTG.SuspendLayout()
        Me.T_BRG.SuspendLayout()
        Me.T_HDG.SuspendLayout()
        Me.T_TRN.SuspendLayout()
        Me.T_WPT.SuspendLayout()
        Me.T_ETE.SuspendLayout()
        Me.T_DRP.SuspendLayout()
        Me.T_VSI.SuspendLayout()
        Me.T_CPA.SuspendLayout()
        Me.T_Logger.SuspendLayout()
        Me.T_TRANSIT.SuspendLayout()
        Me.T_HOLD.SuspendLayout()
        Me.T_TRF.SuspendLayout()
        Me.KeypadFLP.SuspendLayout()
        Me.ContextStrip.SuspendLayout()
        Me.CustPanel2.SuspendLayout()
        CType(Me.FWindsDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'f9
        Me.f9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f9.AutoSize = True
        oziTarget_My_MySettings.aglUnits = "Feet"
        oziTarget_My_MySettings.AltitudeUnits = "Feet"
        oziTarget_My_MySettings.AltW1 = New Decimal(New Integer() {9300, 0, 0, 0})
        oziTarget_My_MySettings.AltW2 = New Decimal(New Integer() {9500, 0, 0, 0})
        oziTarget_My_MySettings.AltW3 = New Decimal(New Integer() {1000, 0, 0, 0})
        oziTarget_My_MySettings.AltWtype = "None"
        oziTarget_My_MySettings.arrowAMax = New Decimal(New Integer() {5000, 0, 0, 0})
        oziTarget_My_MySettings.arrowAMin = New Decimal(New Integer() {0, 0, 0, 0})
        oziTarget_My_MySettings.arrowSpdMax = New Decimal(New Integer() {40, 0, 0, 0})
        oziTarget_My_MySettings.Autoload = True
        oziTarget_My_MySettings.Autosave = True
        oziTarget_My_MySettings.AutosaveP = New Decimal(New Integer() {60, 0, 0, 0})
        oziTarget_My_MySettings.BigNumbers = True
        oziTarget_My_MySettings.BigNumbers_Font = New System.Drawing.Font("Microsoft Sans Serif", 72.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.BigNumbers_Opacity = 0.8R
        oziTarget_My_MySettings.CalLat = 1.0R
        oziTarget_My_MySettings.CalLatScale = 1.0R
        oziTarget_My_MySettings.CalLon = 1.0R
        oziTarget_My_MySettings.CalLonScale = 1.0R
        oziTarget_My_MySettings.DirPrecision = "0"
        oziTarget_My_MySettings.dLog = False
        oziTarget_My_MySettings.DTGUnits = "Km"
        oziTarget_My_MySettings.EWcolour = System.Drawing.Color.Red
        oziTarget_My_MySettings.EWvalue = "5000"
        oziTarget_My_MySettings.EWwidth = 3
        oziTarget_My_MySettings.expBtn = False
        oziTarget_My_MySettings.ext1 = ""
        oziTarget_My_MySettings.ext2 = ""
        oziTarget_My_MySettings.ext3 = ""
        oziTarget_My_MySettings.ext4 = ""
        oziTarget_My_MySettings.flightLogMarker = True
        oziTarget_My_MySettings.formOrder = Nothing
        oziTarget_My_MySettings.formWidth = 100
        oziTarget_My_MySettings.FWadd = False
        oziTarget_My_MySettings.FWcurrentrow = System.Drawing.Color.GreenYellow
        oziTarget_My_MySettings.fwDrawColour = System.Drawing.Color.Blue
        oziTarget_My_MySettings.fwDrawColourChoice = True
        oziTarget_My_MySettings.fwExportTime = New Decimal(New Integer() {10, 0, 0, 0})
        oziTarget_My_MySettings.FWfilePre = ""
        oziTarget_My_MySettings.fWindAS = False
        oziTarget_My_MySettings.fwindBuffer = New Decimal(New Integer() {5, 0, 0, 0})
        oziTarget_My_MySettings.fWindColour1 = System.Drawing.Color.Blue
        oziTarget_My_MySettings.fWindColour2 = System.Drawing.Color.Red
        oziTarget_My_MySettings.fwindColour3 = System.Drawing.Color.FromArgb(0, 192, 0)
        oziTarget_My_MySettings.FWindDefaultFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        oziTarget_My_MySettings.fWindDir1 = ""
        oziTarget_My_MySettings.fWindDir2 = ""
        oziTarget_My_MySettings.fwindFontSize = New Decimal(New Integer() {8, 0, 0, 0})
        oziTarget_My_MySettings.fWindFsize = 8
        oziTarget_My_MySettings.fWindScale = New Decimal(New Integer() {3, 0, 0, 0})
        oziTarget_My_MySettings.fwindSteps = New Decimal(New Integer() {50, 0, 0, 0})
        oziTarget_My_MySettings.fWindsToFrom = "To"
        oziTarget_My_MySettings.fWindTF = False
        oziTarget_My_MySettings.fWindToFrom = "To"
        oziTarget_My_MySettings.fWindWidth = 2
        oziTarget_My_MySettings.fwRecording = True
        oziTarget_My_MySettings.FWselected = System.Drawing.Color.NavajoWhite
        oziTarget_My_MySettings.FWsize = 300
        oziTarget_My_MySettings.fwToOnly = False
        oziTarget_My_MySettings.gridDisplay = "4/4"
        oziTarget_My_MySettings.gridSystem = 1
        oziTarget_My_MySettings.heldColour = System.Drawing.Color.Blue
        oziTarget_My_MySettings.heldScale = New Decimal(New Integer() {5, 0, 0, 0})
        oziTarget_My_MySettings.hwz1 = 0
        oziTarget_My_MySettings.hwz2 = 0
        oziTarget_My_MySettings.hwzIdScale = New Decimal(New Integer() {75, 0, 0, 0})
        oziTarget_My_MySettings.hwzLat1 = 0.0R
        oziTarget_My_MySettings.hwzLat2 = 0.0R
        oziTarget_My_MySettings.hwzLon1 = ""
        oziTarget_My_MySettings.hwzLon2 = 0.0R
        oziTarget_My_MySettings.hwzN1 = ""
        oziTarget_My_MySettings.hwzN2 = ""
        oziTarget_My_MySettings.HwzOpen = False
        oziTarget_My_MySettings.Keypad = "Original"
        oziTarget_My_MySettings.lastSaved = ""
        oziTarget_My_MySettings.Lastver = "0.0.0.0"
        oziTarget_My_MySettings.Lcn_wptTool = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.Livelog = 1
        oziTarget_My_MySettings.logsSub = "Logs"
        oziTarget_My_MySettings.LP_BigNumbers = New System.Drawing.Point(200, 200)
        oziTarget_My_MySettings.LP_config = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_FlightReport = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_fwinds = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_hwz = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_Main = New System.Drawing.Point(100, 200)
        oziTarget_My_MySettings.LP_sa = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_tasks = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_winds = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_Winds2 = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.LP_wpttools = New System.Drawing.Point(250, 200)
        oziTarget_My_MySettings.magtrue = "Magnetic"
        oziTarget_My_MySettings.magV = New Decimal(New Integer() {2, 0, 0, 0})
        oziTarget_My_MySettings.magVar = New Decimal(New Integer() {1, 0, 0, -2147483648})
        oziTarget_My_MySettings.mainEdit = False
        oziTarget_My_MySettings.mainScale = "Small"
        oziTarget_My_MySettings.mapGridSystem = "1"
        oziTarget_My_MySettings.mClino = "90 Down"
        oziTarget_My_MySettings.mSpeed = New Decimal(New Integer() {2100, 0, 0, 0})
        oziTarget_My_MySettings.newWPeast = ""
        oziTarget_My_MySettings.newWPnorth = ""
        oziTarget_My_MySettings.NSColour = System.Drawing.Color.Red
        oziTarget_My_MySettings.NSvalue = "5000"
        oziTarget_My_MySettings.NSwidth = 3
        oziTarget_My_MySettings.Open_fWinds = False
        oziTarget_My_MySettings.Open_hwz = False
        oziTarget_My_MySettings.Open_tasks = False
        oziTarget_My_MySettings.Open_windreader = False
        oziTarget_My_MySettings.OT_Reg = "Not Set"
        oziTarget_My_MySettings.OT_User = ""
        oziTarget_My_MySettings.OTL_Exp = ""
        oziTarget_My_MySettings.OTL_Id = ""
        oziTarget_My_MySettings.OTL_Key = "1234"
        oziTarget_My_MySettings.OTL_PilotCrew = "Pilot"
        oziTarget_My_MySettings.OTL_Reg = ""
        oziTarget_My_MySettings.OTL_url = "http://live-tracking.example"
        oziTarget_My_MySettings.PilotCrew = False
        oziTarget_My_MySettings.RingsAdd = False
        oziTarget_My_MySettings.SA_Closed = True
        oziTarget_My_MySettings.SA_Snap = False
        oziTarget_My_MySettings.SA_Track_Overide = False
        oziTarget_My_MySettings.SAColour = System.Drawing.Color.Red
        oziTarget_My_MySettings.SAfill = False
        oziTarget_My_MySettings.SavedLocation = "oziTarget"
        oziTarget_My_MySettings.SaveFolder = "oziTarget_Data"
        oziTarget_My_MySettings.savesSub = "Saves"
        oziTarget_My_MySettings.SAwidth = 3
        oziTarget_My_MySettings.SessionID = 1
        oziTarget_My_MySettings.SettingsKey = ""
        oziTarget_My_MySettings.simMaxAlt = 1500.0R
        oziTarget_My_MySettings.simMode = False
        oziTarget_My_MySettings.simROC = 200.0R
        oziTarget_My_MySettings.simStartAlt = 0.0R
        oziTarget_My_MySettings.SpeedUnits = "Km/h"
        oziTarget_My_MySettings.T_AGL_c = System.Drawing.Color.SandyBrown
        oziTarget_My_MySettings.T_AGL_f = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_AGL_o = 3
        oziTarget_My_MySettings.T_AGL_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_AGL_v = True
        oziTarget_My_MySettings.T_ALT_c = System.Drawing.Color.SandyBrown
        oziTarget_My_MySettings.T_ALT_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_ALT_FLP = True
        oziTarget_My_MySettings.T_ALT_o = 1
        oziTarget_My_MySettings.T_ALT_tc = System.Drawing.SystemColors.ControlText
        oziTarget_My_MySettings.T_ALT_v = True
        oziTarget_My_MySettings.T_BRG_c = System.Drawing.Color.LightGreen
        oziTarget_My_MySettings.T_BRG_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_BRG_o = 6
        oziTarget_My_MySettings.T_BRG_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_BRG_v = True
        oziTarget_My_MySettings.T_CPA_c = System.Drawing.Color.SandyBrown
        oziTarget_My_MySettings.T_CPA_f = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_CPA_o = 12
        oziTarget_My_MySettings.T_CPA_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_CPA_v = True
        oziTarget_My_MySettings.T_DRP_c = System.Drawing.Color.Violet
        oziTarget_My_MySettings.T_DRP_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_DRP_o = 11
        oziTarget_My_MySettings.T_DRP_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_DRP_v = True
        oziTarget_My_MySettings.T_DTG_c = System.Drawing.Color.NavajoWhite
        oziTarget_My_MySettings.T_DTG_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_DTG_o = 5
        oziTarget_My_MySettings.T_DTG_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_DTG_v = True
        oziTarget_My_MySettings.T_ELV_c = System.Drawing.Color.SandyBrown
        oziTarget_My_MySettings.T_ELV_f = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_ELV_o = 2
        oziTarget_My_MySettings.T_ELV_tc = System.Drawing.SystemColors.ControlText
        oziTarget_My_MySettings.T_ELV_v = True
        oziTarget_My_MySettings.T_ETE_c = System.Drawing.Color.Thistle
        oziTarget_My_MySettings.T_ETE_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_ETE_o = 10
        oziTarget_My_MySettings.T_ETE_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_ETE_v = True
        oziTarget_My_MySettings.T_HDG_c = System.Drawing.Color.LightGreen
        oziTarget_My_MySettings.T_HDG_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_HDG_o = 7
        oziTarget_My_MySettings.T_HDG_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_HDG_v = True
        oziTarget_My_MySettings.T_HOLD_o = 15
        oziTarget_My_MySettings.T_HOLD_v = True
        oziTarget_My_MySettings.T_Logger_o = 13
        oziTarget_My_MySettings.T_Logger_v = True
        oziTarget_My_MySettings.T_SPD_c = System.Drawing.Color.NavajoWhite
        oziTarget_My_MySettings.T_SPD_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_SPD_o = 4
        oziTarget_My_MySettings.T_SPD_tc = System.Drawing.SystemColors.ControlText
        oziTarget_My_MySettings.T_SPD_v = True
        oziTarget_My_MySettings.T_TRANSIT_o = 14
        oziTarget_My_MySettings.T_TRANSIT_v = False
        oziTarget_My_MySettings.T_TRF_o = 17
        oziTarget_My_MySettings.T_TRF_v = False
        oziTarget_My_MySettings.T_TRN_c = System.Drawing.Color.LightGreen
        oziTarget_My_MySettings.T_TRN_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_TRN_o = 8
        oziTarget_My_MySettings.T_TRN_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_TRN_v = True
        oziTarget_My_MySettings.T_VSI_c = System.Drawing.Color.SandyBrown
        oziTarget_My_MySettings.T_VSI_f = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_VSI_o = 16
        oziTarget_My_MySettings.T_VSI_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_VSI_v = True
        oziTarget_My_MySettings.T_WPT_c = System.Drawing.Color.Thistle
        oziTarget_My_MySettings.T_WPT_f = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold)
        oziTarget_My_MySettings.T_WPT_o = 9
        oziTarget_My_MySettings.T_WPT_tc = System.Drawing.Color.Black
        oziTarget_My_MySettings.T_WPT_v = True
        oziTarget_My_MySettings.t1Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t1Follow = False
        oziTarget_My_MySettings.t1Marker = True
        oziTarget_My_MySettings.t1R1 = ""
        oziTarget_My_MySettings.t1R2 = ""
        oziTarget_My_MySettings.t1R3 = ""
        oziTarget_My_MySettings.t1R4 = ""
        oziTarget_My_MySettings.t1Width = 2
        oziTarget_My_MySettings.t1Wpt8Fig = ""
        oziTarget_My_MySettings.t1WptLat = 0.0R
        oziTarget_My_MySettings.t1WptLon = 0.0R
        oziTarget_My_MySettings.t1WptName = ""
        oziTarget_My_MySettings.t2Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t2Follow = False
        oziTarget_My_MySettings.t2Marker = True
        oziTarget_My_MySettings.t2R1 = ""
        oziTarget_My_MySettings.t2R2 = ""
        oziTarget_My_MySettings.t2R3 = ""
        oziTarget_My_MySettings.t2R4 = ""
        oziTarget_My_MySettings.t2Width = 2
        oziTarget_My_MySettings.t2Wpt8Fig = ""
        oziTarget_My_MySettings.t2WptLat = 0.0R
        oziTarget_My_MySettings.t2WptLon = 0.0R
        oziTarget_My_MySettings.t2WptName = ""
        oziTarget_My_MySettings.t3Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t3Follow = False
        oziTarget_My_MySettings.t3Marker = True
        oziTarget_My_MySettings.t3R1 = ""
        oziTarget_My_MySettings.t3R2 = ""
        oziTarget_My_MySettings.t3R3 = ""
        oziTarget_My_MySettings.t3R4 = ""
        oziTarget_My_MySettings.t3Width = 2
        oziTarget_My_MySettings.t3Wpt8Fig = ""
        oziTarget_My_MySettings.t3WptLat = 0.0R
        oziTarget_My_MySettings.t3WptLon = 0.0R
        oziTarget_My_MySettings.t3WptName = ""
        oziTarget_My_MySettings.t4Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t4Follow = False
        oziTarget_My_MySettings.t4Marker = True
        oziTarget_My_MySettings.t4R1 = ""
        oziTarget_My_MySettings.t4R2 = ""
        oziTarget_My_MySettings.t4R3 = ""
        oziTarget_My_MySettings.t4R4 = ""
        oziTarget_My_MySettings.t4Width = 2
        oziTarget_My_MySettings.t4Wpt8Fig = "From"
        oziTarget_My_MySettings.t4WptLat = 0.0R
        oziTarget_My_MySettings.t4WptLon = 0.0R
        oziTarget_My_MySettings.t4WptName = ""
        oziTarget_My_MySettings.t5Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t5Follow = False
        oziTarget_My_MySettings.t5Marker = True
        oziTarget_My_MySettings.t5R1 = ""
        oziTarget_My_MySettings.t5R2 = ""
        oziTarget_My_MySettings.t5R3 = ""
        oziTarget_My_MySettings.t5R4 = ""
        oziTarget_My_MySettings.t5Width = 2
        oziTarget_My_MySettings.t5Wpt8Fig = ""
        oziTarget_My_MySettings.t5WptLat = 0.0R
        oziTarget_My_MySettings.t5WptLon = 0.0R
        oziTarget_My_MySettings.t5WptName = ""
        oziTarget_My_MySettings.t6Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t6Follow = False
        oziTarget_My_MySettings.t6Marker = True
        oziTarget_My_MySettings.t6R1 = ""
        oziTarget_My_MySettings.t6R2 = ""
        oziTarget_My_MySettings.t6R3 = ""
        oziTarget_My_MySettings.t6R4 = ""
        oziTarget_My_MySettings.t6Width = 2
        oziTarget_My_MySettings.t6Wpt8Fig = ""
        oziTarget_My_MySettings.t6WptLat = 0.0R
        oziTarget_My_MySettings.t6WptLon = 0.0R
        oziTarget_My_MySettings.t6WptName = ""
        oziTarget_My_MySettings.t7Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t7Follow = False
        oziTarget_My_MySettings.t7Marker = True
        oziTarget_My_MySettings.t7R1 = ""
        oziTarget_My_MySettings.t7R2 = ""
        oziTarget_My_MySettings.t7R3 = ""
        oziTarget_My_MySettings.t7R4 = ""
        oziTarget_My_MySettings.t7Width = 2
        oziTarget_My_MySettings.t7Wpt8Fig = ""
        oziTarget_My_MySettings.t7WptLat = 0.0R
        oziTarget_My_MySettings.t7WptLon = 0.0R
        oziTarget_My_MySettings.t7WptName = ""
        oziTarget_My_MySettings.t8Colour = System.Drawing.Color.Red
        oziTarget_My_MySettings.t8Follow = False
        oziTarget_My_MySettings.t8Marker = True
        oziTarget_My_MySettings.t8R1 = ""
        oziTarget_My_MySettings.t8R2 = ""
        oziTarget_My_MySettings.t8R3 = ""
        oziTarget_My_MySettings.t8R4 = ""
        oziTarget_My_MySettings.t8Width = 2
        oziTarget_My_MySettings.t8Wpt8Fig = ""
        oziTarget_My_MySettings.t8WptLat = 0.0R
        oziTarget_My_MySettings.t8WptLon = 0.0R
        oziTarget_My_MySettings.t8WptName = ""
        oziTarget_My_MySettings.targetLineC = System.Drawing.Color.DarkGreen
        oziTarget_My_MySettings.targetLineR = New Decimal(New Integer() {2, 0, 0, 0})
        oziTarget_My_MySettings.targetLineT = "Line & ID"
        oziTarget_My_MySettings.targetLineW = New Decimal(New Integer() {2, 0, 0, 0})
        oziTarget_My_MySettings.taskArc = New Decimal(New Integer() {120, 0, 0, 0})
        oziTarget_My_MySettings.TaskRingsPP = True
        oziTarget_My_MySettings.taskUnits = "Km"
        oziTarget_My_MySettings.test = Nothing
        oziTarget_My_MySettings.trackOffset = New Decimal(New Integer() {100, 0, 0, 0})
        oziTarget_My_MySettings.transitLC = System.Drawing.Color.MediumOrchid
        oziTarget_My_MySettings.transitLW = New Decimal(New Integer() {2, 0, 0, 0})
        oziTarget_My_MySettings.U_k0 = "1"
        oziTarget_My_MySettings.U_lat0 = "0"
        oziTarget_My_MySettings.U_lon0 = "16.333333"
        oziTarget_My_MySettings.U_x0 = "750000"
        oziTarget_My_MySettings.U_y0 = "-5000000"
        oziTarget_My_MySettings.ULdata = False
        oziTarget_My_MySettings.ULrate = New Decimal(New Integer() {1, 0, 0, 0})
        oziTarget_My_MySettings.UnitsConv = False
        oziTarget_My_MySettings.windAdjust = False
        oziTarget_My_MySettings.WindALTimport = "None"
        oziTarget_My_MySettings.WindArrowSize = New Decimal(New Integer() {150, 0, 0, 0})
        oziTarget_My_MySettings.WindColumnOrder = "ALT-DIR-SPD"
        oziTarget_My_MySettings.windLW = 2
        oziTarget_My_MySettings.windMT = True
        oziTarget_My_MySettings.WindP_selection = 1
        oziTarget_My_MySettings.WindP_TrkC = System.Drawing.Color.Blue
        oziTarget_My_MySettings.WindP_TrkW = 2
        oziTarget_My_MySettings.WindP_Vspd = New Decimal(New Integer() {100, 0, 0, 0})
        oziTarget_My_MySettings.WindPdraw = False
        oziTarget_My_MySettings.windRB = False
        oziTarget_My_MySettings.Winds_agl = "Agl"
        oziTarget_My_MySettings.Winds_D_Agl = "AGL"
        oziTarget_My_MySettings.Winds_D_Alt = "Feet"
        oziTarget_My_MySettings.Winds_D_MT = "Magnetic"
        oziTarget_My_MySettings.Winds_D_Spd = "Km/h"
        oziTarget_My_MySettings.Winds_D_TF = "To"
        oziTarget_My_MySettings.WindsAlt = "Feet"
        oziTarget_My_MySettings.windsAutoSize = System.Windows.Forms.CheckState.Unchecked
        oziTarget_My_MySettings.windScale = New Decimal(New Integer() {4, 0, 0, 0})
        oziTarget_My_MySettings.windsDrawn = 0
        oziTarget_My_MySettings.WindsElev = "0"
        oziTarget_My_MySettings.windsLastFile = ""
        oziTarget_My_MySettings.windsLastPath = "c:\ozitarget\"
        oziTarget_My_MySettings.WindsMT = "Magnetic"
        oziTarget_My_MySettings.WindsMV = "0"
        oziTarget_My_MySettings.WindSPDimport = "Knots to KM/H"
        oziTarget_My_MySettings.windsSize = 200
        oziTarget_My_MySettings.WindsSpd = "Km/h"
        oziTarget_My_MySettings.WindsTF = "To"
        oziTarget_My_MySettings.WP_DrawSel = "1 Colour"
        oziTarget_My_MySettings.wpFollow = False
        oziTarget_My_MySettings.wpFollowTime = New Decimal(New Integer() {2, 0, 0, 0})
        oziTarget_My_MySettings.wptIdScale = New Decimal(New Integer() {75, 0, 0, 0})
        oziTarget_My_MySettings.WPTmeters = False
        oziTarget_My_MySettings.wptMove100m = True
        oziTarget_My_MySettings.wptMove10m = False
        oziTarget_My_MySettings.wptMove500m = False
        oziTarget_My_MySettings.wptNaming = ""
        oziTarget_My_MySettings.wptNamingN = New Decimal(New Integer() {1000, 0, 0, 0})
        oziTarget_My_MySettings.wptNamingNpluss = New Decimal(New Integer() {100, 0, 0, 0})
        oziTarget_My_MySettings.WpTool_Fsize = New Decimal(New Integer() {12, 0, 0, 0})
        oziTarget_My_MySettings.WpTools_Bc = System.Drawing.Color.Aqua
        oziTarget_My_MySettings.WPtools_DispDefault = False
        oziTarget_My_MySettings.WpTools_Fc = System.Drawing.Color.Gold
        oziTarget_My_MySettings.WPTtoolPP = True
        oziTarget_My_MySettings.WPTtoolsCTR = False
        oziTarget_My_MySettings.WPTtoolsMMA = ""
        oziTarget_My_MySettings.WPTtoolsNewName = "New WPT"
        oziTarget_My_MySettings.WRadd = True
        oziTarget_My_MySettings.wrDrawColour = System.Drawing.Color.Blue
        oziTarget_My_MySettings.wrDrawColourChoice = True
        oziTarget_My_MySettings.WRid = ""
        oziTarget_My_MySettings.wrLoadBtn = True
        oziTarget_My_MySettings.WRselected = System.Drawing.Color.NavajoWhite
        oziTarget_My_MySettings.wToOnly = False
        Me.f9.BackColor = My.MySettings.Default.T_DRP_c
        Me.f9.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_DRP_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f9.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_DRP_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f9.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_DRP_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f9.Font = My.MySettings.Default.T_DRP_f
        Me.f9.ForeColor = My.MySettings.Default.T_DRP_tc
        Me.f9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f9.Location = New System.Drawing.Point(0, 13)
        Me.f9.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f9.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f9.Name = "f9"
        Me.f9.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f9.Size = New System.Drawing.Size(100, 24)
        Me.f9.TabIndex = 17
        Me.f9.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.f9, "Select the waypoint we are navigating to. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If it is correct the background colour will chan" & _
                "ge from red." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "this is " & _
                "because the API will not give us the NAVTo waypoint" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LAT/LON :(")
        'f11
        Me.f11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f11.AutoSize = True
        Me.f11.BackColor = My.MySettings.Default.T_AGL_c
        Me.f11.CausesValidation = False
        Me.f11.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_AGL_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f11.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_AGL_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f11.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_AGL_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f11.Font = My.MySettings.Default.T_AGL_f
        Me.f11.ForeColor = My.MySettings.Default.T_AGL_tc
        Me.f11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f11.Location = New System.Drawing.Point(0, 13)
        Me.f11.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f11.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f11.Name = "f11"
        Me.f11.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f11.Size = New System.Drawing.Size(100, 24)
        Me.f11.TabIndex = 31
        Me.f11.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.f11, "This is the height you are above ground")
        'f10
        Me.f10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f10.AutoEllipsis = True
        Me.f10.AutoSize = True
        Me.f10.BackColor = My.MySettings.Default.T_ELV_c
        Me.f10.CausesValidation = False
        Me.f10.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_ELV_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f10.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ELV_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f10.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ELV_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f10.Font = My.MySettings.Default.T_ELV_f
        Me.f10.ForeColor = My.MySettings.Default.T_ELV_tc
        Me.f10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f10.Location = New System.Drawing.Point(0, 13)
        Me.f10.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f10.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f10.Name = "f10"
        Me.f10.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f10.Size = New System.Drawing.Size(100, 24)
        Me.f10.TabIndex = 29
        Me.f10.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.f10, "This is the Ground Elevation IF you have 3D terrain data loaded.")
        'f12
        Me.f12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f12.AutoEllipsis = True
        Me.f12.AutoSize = True
        Me.f12.BackColor = My.MySettings.Default.T_VSI_c
        Me.f12.CausesValidation = False
        Me.f12.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_VSI_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f12.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_VSI_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f12.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_VSI_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f12.Font = My.MySettings.Default.T_VSI_f
        Me.f12.ForeColor = My.MySettings.Default.T_VSI_tc
        Me.f12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f12.Location = New System.Drawing.Point(0, 13)
        Me.f12.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f12.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f12.Name = "f12"
        Me.f12.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f12.Size = New System.Drawing.Size(100, 24)
        Me.f12.TabIndex = 31
        Me.f12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.f12, "This is the Ground Elevation IF you have 3D terrain data loaded.")
        'btn02
        Me.btn02.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn02.AutoSize = True
        Me.btn02.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn02.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn02.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn02.FlatAppearance.BorderSize = 0
        Me.btn02.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn02.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn02.Image = CType(resources.GetObject("btn02.Image"), System.Drawing.Image)
        Me.btn02.Location = New System.Drawing.Point(68, 58)
        Me.btn02.Margin = New System.Windows.Forms.Padding(2, 2, 2, 5)
        Me.btn02.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(30, 45)
        Me.btn02.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btn02, "Clear line")
        Me.btn02.UseVisualStyleBackColor = False
        'btn01
        Me.btn01.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn01.AutoSize = True
        Me.btn01.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn01.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn01.FlatAppearance.BorderSize = 0
        Me.btn01.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn01.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn01.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn01.Image = CType(resources.GetObject("btn01.Image"), System.Drawing.Image)
        Me.btn01.Location = New System.Drawing.Point(2, 58)
        Me.btn01.Margin = New System.Windows.Forms.Padding(2, 2, 2, 5)
        Me.btn01.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(29, 45)
        Me.btn01.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.btn01, "Store current heading")
        Me.btn01.UseVisualStyleBackColor = False
        'btn04
        Me.btn04.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn04.AutoSize = True
        Me.btn04.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn04.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn04.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn04.FlatAppearance.BorderSize = 0
        Me.btn04.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn04.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn04.Image = CType(resources.GetObject("btn04.Image"), System.Drawing.Image)
        Me.btn04.Location = New System.Drawing.Point(68, 19)
        Me.btn04.Margin = New System.Windows.Forms.Padding(2, 5, 2, 2)
        Me.btn04.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(30, 35)
        Me.btn04.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btn04, "Open Keypad")
        Me.btn04.UseVisualStyleBackColor = False
        'btn03
        Me.btn03.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn03.AutoSize = True
        Me.btn03.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn03.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn03.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn03.FlatAppearance.BorderSize = 0
        Me.btn03.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn03.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn03.Image = CType(resources.GetObject("btn03.Image"), System.Drawing.Image)
        Me.btn03.Location = New System.Drawing.Point(35, 58)
        Me.btn03.Margin = New System.Windows.Forms.Padding(2, 2, 2, 5)
        Me.btn03.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(29, 45)
        Me.btn03.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.btn03, "Draw at WPT")
        Me.btn03.UseVisualStyleBackColor = False
        'SlideCheck
        Me.SlideCheck.AutoSize = True
        Me.SlideCheck.Location = New System.Drawing.Point(3, 3)
        Me.SlideCheck.Name = "SlideCheck"
        Me.SlideCheck.Size = New System.Drawing.Size(83, 17)
        Me.SlideCheck.TabIndex = 226
        Me.SlideCheck.Text = "Move Fields"
        Me.ToolTip1.SetToolTip(Me.SlideCheck, "Check this box then drag fields to reposition them")
        Me.SlideCheck.UseVisualStyleBackColor = True
        'f13
        Me.f13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f13.AutoEllipsis = True
        Me.f13.AutoSize = True
        Me.f13.BackColor = My.MySettings.Default.T_CPA_c
        Me.f13.CausesValidation = False
        Me.f13.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_CPA_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f13.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_CPA_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f13.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_CPA_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f13.Font = My.MySettings.Default.T_CPA_f
        Me.f13.ForeColor = My.MySettings.Default.T_CPA_tc
        Me.f13.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f13.Location = New System.Drawing.Point(0, 13)
        Me.f13.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f13.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f13.Name = "f13"
        Me.f13.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f13.Size = New System.Drawing.Size(100, 24)
        Me.f13.TabIndex = 31
        Me.f13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.f13, "This is the closest point of approach")
        'OpenFileDialog1
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        'btnFontInc
        Me.btnFontInc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFontInc.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnFontInc.FlatAppearance.BorderSize = 0
        Me.btnFontInc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnFontInc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnFontInc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFontInc.Image = CType(resources.GetObject("btnFontInc.Image"), System.Drawing.Image)
        Me.btnFontInc.Location = New System.Drawing.Point(2, 128)
        Me.btnFontInc.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFontInc.MinimumSize = New System.Drawing.Size(20, 20)
        Me.btnFontInc.Name = "btnFontInc"
        Me.btnFontInc.Size = New System.Drawing.Size(25, 26)
        Me.btnFontInc.TabIndex = 221
        Me.btnFontInc.UseVisualStyleBackColor = False
        'btnFontDec
        Me.btnFontDec.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnFontDec.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnFontDec.FlatAppearance.BorderSize = 0
        Me.btnFontDec.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnFontDec.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnFontDec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFontDec.Image = CType(resources.GetObject("btnFontDec.Image"), System.Drawing.Image)
        Me.btnFontDec.Location = New System.Drawing.Point(61, 128)
        Me.btnFontDec.Margin = New System.Windows.Forms.Padding(2)
        Me.btnFontDec.MinimumSize = New System.Drawing.Size(20, 20)
        Me.btnFontDec.Name = "btnFontDec"
        Me.btnFontDec.Size = New System.Drawing.Size(27, 26)
        Me.btnFontDec.TabIndex = 222
        Me.btnFontDec.UseVisualStyleBackColor = False
        'btnDefault
        Me.btnDefault.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDefault.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CustPanel2.SetColumnSpan(Me.btnDefault, 3)
        Me.btnDefault.FlatAppearance.BorderSize = 0
        Me.btnDefault.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btnDefault.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btnDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDefault.Location = New System.Drawing.Point(2, 158)
        Me.btnDefault.Margin = New System.Windows.Forms.Padding(2)
        Me.btnDefault.MinimumSize = New System.Drawing.Size(20, 20)
        Me.btnDefault.Name = "btnDefault"
        Me.btnDefault.Size = New System.Drawing.Size(86, 26)
        Me.btnDefault.TabIndex = 223
        Me.btnDefault.Text = "Default"
        Me.btnDefault.UseVisualStyleBackColor = False
        'applyBtn
        Me.applyBtn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.applyBtn.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.CustPanel2.SetColumnSpan(Me.applyBtn, 3)
        Me.applyBtn.FlatAppearance.BorderSize = 0
        Me.applyBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.applyBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applyBtn.Location = New System.Drawing.Point(2, 201)
        Me.applyBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.applyBtn.MinimumSize = New System.Drawing.Size(20, 20)
        Me.applyBtn.Name = "applyBtn"
        Me.applyBtn.Size = New System.Drawing.Size(86, 26)
        Me.applyBtn.TabIndex = 227
        Me.applyBtn.Text = "APPLY"
        Me.applyBtn.UseVisualStyleBackColor = False
        'TrackingTimer
        Me.TrackingTimer.Enabled = True
        Me.TrackingTimer.Interval = 1000
        'HelpProvider1
        Me.HelpProvider1.HelpNamespace = "oziTarget Help File.chm"
        'removedFLP
        Me.removedFLP.AllowDrop = True
        Me.removedFLP.AutoSize = True
        Me.removedFLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.removedFLP.BackColor = System.Drawing.SystemColors.Control
        Me.removedFLP.Controls.Add(Me.SlideCheck)
        Me.removedFLP.Controls.Add(Me.dropMessage)
        Me.removedFLP.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.removedFLP.Location = New System.Drawing.Point(211, 10)
        Me.removedFLP.Name = "removedFLP"
        Me.removedFLP.Size = New System.Drawing.Size(90, 93)
        Me.removedFLP.TabIndex = 3
        Me.removedFLP.Visible = False
        'dropMessage
        Me.dropMessage.AutoSize = True
        Me.dropMessage.BackColor = System.Drawing.Color.LightSteelBlue
        Me.dropMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dropMessage.Location = New System.Drawing.Point(0, 23)
        Me.dropMessage.Margin = New System.Windows.Forms.Padding(0)
        Me.dropMessage.MaximumSize = New System.Drawing.Size(90, 70)
        Me.dropMessage.MinimumSize = New System.Drawing.Size(90, 70)
        Me.dropMessage.Name = "dropMessage"
        Me.dropMessage.Size = New System.Drawing.Size(90, 70)
        Me.dropMessage.TabIndex = 0
        Me.dropMessage.Text = "Drop removed items here"
        Me.dropMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'btn05
        Me.btn05.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn05.AutoSize = True
        Me.btn05.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn05.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn05.FlatAppearance.BorderSize = 0
        Me.btn05.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn05.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn05.Image = CType(resources.GetObject("btn05.Image"), System.Drawing.Image)
        Me.btn05.Location = New System.Drawing.Point(2, 19)
        Me.btn05.Margin = New System.Windows.Forms.Padding(2, 5, 3, 5)
        Me.btn05.MaximumSize = New System.Drawing.Size(0, 35)
        Me.btn05.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(45, 35)
        Me.btn05.TabIndex = 0
        Me.btn05.UseVisualStyleBackColor = False
        'btn06
        Me.btn06.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn06.AutoSize = True
        Me.btn06.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btn06.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btn06.FlatAppearance.BorderSize = 0
        Me.btn06.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.btn06.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.btn06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn06.Image = CType(resources.GetObject("btn06.Image"), System.Drawing.Image)
        Me.btn06.Location = New System.Drawing.Point(53, 19)
        Me.btn06.Margin = New System.Windows.Forms.Padding(3, 5, 2, 5)
        Me.btn06.MaximumSize = New System.Drawing.Size(0, 35)
        Me.btn06.MinimumSize = New System.Drawing.Size(0, 35)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(45, 35)
        Me.btn06.TabIndex = 0
        Me.btn06.UseVisualStyleBackColor = False
        'f8L
        Me.f8L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f8L.BackColor = My.MySettings.Default.T_ETE_c
        Me.f8L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ETE_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f8L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ETE_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f8L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f8L.ForeColor = My.MySettings.Default.T_ETE_tc
        Me.f8L.Location = New System.Drawing.Point(0, 1)
        Me.f8L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f8L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f8L.Name = "f8L"
        Me.f8L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f8L.Size = New System.Drawing.Size(100, 12)
        Me.f8L.TabIndex = 14
        Me.f8L.Text = "ETE"
        'f8
        Me.f8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f8.AutoSize = True
        Me.f8.BackColor = My.MySettings.Default.T_ETE_c
        Me.f8.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ETE_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f8.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_ETE_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f8.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ETE_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f8.Font = My.MySettings.Default.T_ETE_f
        Me.f8.ForeColor = My.MySettings.Default.T_ETE_tc
        Me.f8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f8.Location = New System.Drawing.Point(0, 13)
        Me.f8.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f8.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f8.Name = "f8"
        Me.f8.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f8.Size = New System.Drawing.Size(100, 24)
        Me.f8.TabIndex = 15
        Me.f8.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f7L
        Me.f7L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f7L.BackColor = My.MySettings.Default.T_WPT_c
        Me.f7L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_WPT_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f7L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_WPT_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f7L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!)
        Me.f7L.ForeColor = My.MySettings.Default.T_WPT_tc
        Me.f7L.Location = New System.Drawing.Point(0, 1)
        Me.f7L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f7L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f7L.Name = "f7L"
        Me.f7L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f7L.Size = New System.Drawing.Size(100, 12)
        Me.f7L.TabIndex = 12
        Me.f7L.Text = "WPT"
        'f7
        Me.f7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f7.AutoSize = True
        Me.f7.BackColor = My.MySettings.Default.T_WPT_c
        Me.f7.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_WPT_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f7.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_WPT_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f7.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_WPT_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f7.Font = My.MySettings.Default.T_WPT_f
        Me.f7.ForeColor = My.MySettings.Default.T_WPT_tc
        Me.f7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f7.Location = New System.Drawing.Point(0, 13)
        Me.f7.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f7.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f7.Name = "f7"
        Me.f7.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f7.Size = New System.Drawing.Size(100, 24)
        Me.f7.TabIndex = 13
        Me.f7.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f6L
        Me.f6L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f6L.BackColor = My.MySettings.Default.T_TRN_c
        Me.f6L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_TRN_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f6L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_TRN_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f6L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f6L.ForeColor = My.MySettings.Default.T_TRN_tc
        Me.f6L.Location = New System.Drawing.Point(0, 1)
        Me.f6L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f6L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f6L.Name = "f6L"
        Me.f6L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f6L.Size = New System.Drawing.Size(100, 12)
        Me.f6L.TabIndex = 10
        Me.f6L.Text = "TURN"
        'f6
        Me.f6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f6.AutoSize = True
        Me.f6.BackColor = My.MySettings.Default.T_TRN_c
        Me.f6.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_TRN_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f6.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_TRN_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f6.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_TRN_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f6.Font = My.MySettings.Default.T_TRN_f
        Me.f6.ForeColor = My.MySettings.Default.T_TRN_tc
        Me.f6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f6.Location = New System.Drawing.Point(0, 13)
        Me.f6.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f6.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f6.Name = "f6"
        Me.f6.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f6.Size = New System.Drawing.Size(100, 24)
        Me.f6.TabIndex = 11
        Me.f6.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f5L
        Me.f5L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f5L.BackColor = My.MySettings.Default.T_BRG_c
        Me.f5L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_BRG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f5L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_BRG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f5L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f5L.ForeColor = My.MySettings.Default.T_BRG_tc
        Me.f5L.Location = New System.Drawing.Point(0, 1)
        Me.f5L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f5L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f5L.Name = "f5L"
        Me.f5L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f5L.Size = New System.Drawing.Size(100, 12)
        Me.f5L.TabIndex = 8
        Me.f5L.Text = "BRG"
        'f5
        Me.f5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f5.AutoSize = True
        Me.f5.BackColor = My.MySettings.Default.T_BRG_c
        Me.f5.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_BRG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f5.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_BRG_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f5.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_BRG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f5.Font = My.MySettings.Default.T_BRG_f
        Me.f5.ForeColor = My.MySettings.Default.T_BRG_tc
        Me.f5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f5.Location = New System.Drawing.Point(0, 13)
        Me.f5.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f5.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f5.Name = "f5"
        Me.f5.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f5.Size = New System.Drawing.Size(100, 24)
        Me.f5.TabIndex = 9
        Me.f5.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f4L
        Me.f4L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f4L.BackColor = My.MySettings.Default.T_HDG_c
        Me.f4L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_HDG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f4L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_HDG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f4L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f4L.ForeColor = My.MySettings.Default.T_HDG_tc
        Me.f4L.Location = New System.Drawing.Point(0, 1)
        Me.f4L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f4L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f4L.Name = "f4L"
        Me.f4L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f4L.Size = New System.Drawing.Size(100, 12)
        Me.f4L.TabIndex = 6
        Me.f4L.Text = "HDG"
        'f4
        Me.f4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.f4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f4.AutoSize = True
        Me.f4.BackColor = My.MySettings.Default.T_HDG_c
        Me.f4.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_HDG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f4.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_HDG_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f4.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_HDG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f4.Font = My.MySettings.Default.T_HDG_f
        Me.f4.ForeColor = My.MySettings.Default.T_HDG_tc
        Me.f4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f4.Location = New System.Drawing.Point(0, 13)
        Me.f4.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f4.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f4.Name = "f4"
        Me.f4.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f4.Size = New System.Drawing.Size(100, 24)
        Me.f4.TabIndex = 7
        Me.f4.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f3L
        Me.f3L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f3L.BackColor = My.MySettings.Default.T_DTG_c
        Me.f3L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_DTG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f3L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_DTG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f3L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!)
        Me.f3L.ForeColor = My.MySettings.Default.T_DTG_tc
        Me.f3L.Location = New System.Drawing.Point(0, 1)
        Me.f3L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f3L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f3L.Name = "f3L"
        Me.f3L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f3L.Size = New System.Drawing.Size(100, 12)
        Me.f3L.TabIndex = 4
        Me.f3L.Text = "DTG"
        Me.f3L.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'f3
        Me.f3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f3.AutoSize = True
        Me.f3.BackColor = My.MySettings.Default.T_DTG_c
        Me.f3.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_DTG_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f3.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_DTG_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f3.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_DTG_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f3.Font = My.MySettings.Default.T_DTG_f
        Me.f3.ForeColor = My.MySettings.Default.T_DTG_tc
        Me.f3.ImageAlign = System.Drawing.ContentAlignment.BottomRight
        Me.f3.Location = New System.Drawing.Point(0, 13)
        Me.f3.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f3.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f3.Name = "f3"
        Me.f3.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f3.Size = New System.Drawing.Size(100, 24)
        Me.f3.TabIndex = 5
        Me.f3.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f2L
        Me.f2L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f2L.BackColor = My.MySettings.Default.T_SPD_c
        Me.f2L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_SPD_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f2L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_SPD_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f2L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!)
        Me.f2L.ForeColor = My.MySettings.Default.T_SPD_tc
        Me.f2L.Location = New System.Drawing.Point(0, 1)
        Me.f2L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f2L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f2L.Name = "f2L"
        Me.f2L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f2L.Size = New System.Drawing.Size(100, 12)
        Me.f2L.TabIndex = 2
        Me.f2L.Text = "SPD"
        'f2
        Me.f2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f2.AutoSize = True
        Me.f2.BackColor = My.MySettings.Default.T_SPD_c
        Me.f2.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_SPD_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f2.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_SPD_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f2.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_SPD_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f2.Font = My.MySettings.Default.T_SPD_f
        Me.f2.ForeColor = My.MySettings.Default.T_SPD_tc
        Me.f2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f2.Location = New System.Drawing.Point(0, 13)
        Me.f2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f2.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f2.Name = "f2"
        Me.f2.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f2.Size = New System.Drawing.Size(100, 24)
        Me.f2.TabIndex = 3
        Me.f2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'f1L
        Me.f1L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f1L.BackColor = My.MySettings.Default.T_ALT_c
        Me.f1L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ALT_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f1L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ALT_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f1L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!)
        Me.f1L.ForeColor = My.MySettings.Default.T_ALT_tc
        Me.f1L.Location = New System.Drawing.Point(0, 1)
        Me.f1L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f1L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f1L.Name = "f1L"
        Me.f1L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f1L.Size = New System.Drawing.Size(100, 12)
        Me.f1L.TabIndex = 0
        Me.f1L.Text = "ALT"
        'f1
        Me.f1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f1.AutoEllipsis = True
        Me.f1.AutoSize = True
        Me.f1.BackColor = My.MySettings.Default.T_ALT_c
        Me.f1.CausesValidation = False
        Me.f1.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ALT_c", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.f1.DataBindings.Add(New System.Windows.Forms.Binding("Font", My.MySettings.Default, "T_ALT_f", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f1.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ALT_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f1.Font = My.MySettings.Default.T_ALT_f
        Me.f1.ForeColor = My.MySettings.Default.T_ALT_tc
        Me.f1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.f1.Location = New System.Drawing.Point(0, 13)
        Me.f1.Margin = New System.Windows.Forms.Padding(0, 0, 0, 1)
        Me.f1.MinimumSize = New System.Drawing.Size(100, 24)
        Me.f1.Name = "f1"
        Me.f1.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.f1.Size = New System.Drawing.Size(100, 24)
        Me.f1.TabIndex = 1
        Me.f1.TextAlign = System.Drawing.ContentAlignment.TopRight
        'MenuStrip
        Me.MenuStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DataToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(2, 2)
        Me.MenuStrip.MaximumSize = New System.Drawing.Size(100, 0)
        Me.MenuStrip.MinimumSize = New System.Drawing.Size(100, 26)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Padding = New System.Windows.Forms.Padding(0)
        Me.MenuStrip.Size = New System.Drawing.Size(100, 26)
        Me.MenuStrip.TabIndex = 9
        Me.MenuStrip.Text = "MenuStrip1"
        'DataToolStripMenuItem
        Me.DataToolStripMenuItem.AutoSize = False
        Me.DataToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuRings2, Me.MenuRings, Me.MenuWindreader, Me.MenuFlightWinds, Me.MenuHwz, Me.MenuWPtools, Me.MenuScoringArea, Me.FlightReportToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.SaveToolStripMenuItem, Me.SaveAllToolStripMenuItem, Me.ToolStripSeparator3, Me.ToolStripMenuItem5, Me.LoadLastToolStripMenuItem, Me.RecentToolStripMenuItem, Me.LoadAllToolStripMenuItem})
        Me.DataToolStripMenuItem.Name = "DataToolStripMenuItem"
        Me.DataToolStripMenuItem.ShowShortcutKeys = False
        Me.DataToolStripMenuItem.Size = New System.Drawing.Size(45, 24)
        Me.DataToolStripMenuItem.Text = "Tools"
        'MenuRings2
        Me.MenuRings2.Name = "MenuRings2"
        Me.MenuRings2.Size = New System.Drawing.Size(160, 22)
        Me.MenuRings2.Text = "Task Rings Pro"
        Me.MenuRings2.Visible = False
        'MenuRings
        Me.MenuRings.Name = "MenuRings"
        Me.MenuRings.Size = New System.Drawing.Size(160, 22)
        Me.MenuRings.Text = "Task Rings"
        'MenuWindreader
        Me.MenuWindreader.Name = "MenuWindreader"
        Me.MenuWindreader.Size = New System.Drawing.Size(160, 22)
        Me.MenuWindreader.Text = "Windreader"
        'MenuFlightWinds
        Me.MenuFlightWinds.Name = "MenuFlightWinds"
        Me.MenuFlightWinds.Size = New System.Drawing.Size(160, 22)
        Me.MenuFlightWinds.Text = "Flight Winds"
        'MenuHwz
        Me.MenuHwz.Name = "MenuHwz"
        Me.MenuHwz.Size = New System.Drawing.Size(160, 22)
        Me.MenuHwz.Text = "Multiple Targets"
        'MenuWPtools
        Me.MenuWPtools.Name = "MenuWPtools"
        Me.MenuWPtools.Size = New System.Drawing.Size(160, 22)
        Me.MenuWPtools.Text = "WPT Tools"
        'MenuScoringArea
        Me.MenuScoringArea.Name = "MenuScoringArea"
        Me.MenuScoringArea.Size = New System.Drawing.Size(160, 22)
        Me.MenuScoringArea.Text = "Scoring Areas"
        'FlightReportToolStripMenuItem
        Me.FlightReportToolStripMenuItem.Name = "FlightReportToolStripMenuItem"
        Me.FlightReportToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.FlightReportToolStripMenuItem.Text = "Flight Report"
        'ToolStripSeparator1
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(157, 6)
        'ToolStripSeparator2
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(157, 6)
        'SaveToolStripMenuItem
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        Me.SaveToolStripMenuItem.ToolTipText = "This will save over the last saved lot of files"
        'SaveAllToolStripMenuItem
        Me.SaveAllToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.SaveAllToolStripMenuItem.Name = "SaveAllToolStripMenuItem"
        Me.SaveAllToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.SaveAllToolStripMenuItem.Text = "Save New"
        Me.SaveAllToolStripMenuItem.ToolTipText = "Saves all tracks and waypoints to a new folder"
        'ToolStripSeparator3
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        'ToolStripMenuItem5
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripMenuItem5.Text = "Load Autosave"
        'LoadLastToolStripMenuItem
        Me.LoadLastToolStripMenuItem.Name = "LoadLastToolStripMenuItem"
        Me.LoadLastToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.LoadLastToolStripMenuItem.Text = "Load Last"
        Me.LoadLastToolStripMenuItem.ToolTipText = "This will load the last saved lot of files"
        'RecentToolStripMenuItem
        Me.RecentToolStripMenuItem.Name = "RecentToolStripMenuItem"
        Me.RecentToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.RecentToolStripMenuItem.Text = "Load Recent"
        'LoadAllToolStripMenuItem
        Me.LoadAllToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.LoadAllToolStripMenuItem.Name = "LoadAllToolStripMenuItem"
        Me.LoadAllToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.LoadAllToolStripMenuItem.Text = "Load Selected"
        Me.LoadAllToolStripMenuItem.ToolTipText = "Loads all tracks and waypoints from a selected folder"
        'HelpToolStripMenuItem
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SettingsToolStripMenuItem, Me.ToolStripMenuItem1, Me.CleanUpToolStripMenuItem, Me.ToolStripSeparator9, Me.CheckForUpdateToolStripMenuItem, Me.HelpFileToolStripMenuItem, Me.ReadmetxtToolStripMenuItem, Me.ToolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(45, 26)
        Me.HelpToolStripMenuItem.Text = "Help"
        'SettingsToolStripMenuItem
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        Me.SettingsToolStripMenuItem.ToolTipText = "Change the settings for oziTarget"
        'ToolStripMenuItem1
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem1.Text = "Adjust layout"
        'CleanUpToolStripMenuItem
        Me.CleanUpToolStripMenuItem.Name = "CleanUpToolStripMenuItem"
        Me.CleanUpToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CleanUpToolStripMenuItem.Text = "Clean up"
        Me.CleanUpToolStripMenuItem.ToolTipText = "Clear all tracks from the map - this cannot be undone."
        'ToolStripSeparator9
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(178, 6)
        'CheckForUpdateToolStripMenuItem
        Me.CheckForUpdateToolStripMenuItem.Name = "CheckForUpdateToolStripMenuItem"
        Me.CheckForUpdateToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.CheckForUpdateToolStripMenuItem.Text = "Check for Updates"
        'HelpFileToolStripMenuItem
        Me.HelpFileToolStripMenuItem.Name = "HelpFileToolStripMenuItem"
        Me.HelpFileToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.HelpFileToolStripMenuItem.Text = "Help File"
        'ReadmetxtToolStripMenuItem
        Me.ReadmetxtToolStripMenuItem.Name = "ReadmetxtToolStripMenuItem"
        Me.ReadmetxtToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.ReadmetxtToolStripMenuItem.Text = "Readme.txt"
        'ToolStripSeparator5
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        'AboutToolStripMenuItem
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.AboutToolStripMenuItem.Text = "About / Registration"
        'FLP
        Me.FLP.AllowDrop = True
        Me.FLP.AutoSize = True
        Me.FLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FLP.Controls.Add(Me.MenuStrip)
        Me.FLP.Controls.Add(Me.T_ALT)
        Me.FLP.Controls.Add(Me.T_ELV)
        Me.FLP.Controls.Add(Me.T_AGL)
        Me.FLP.Controls.Add(Me.T_SPD)
        Me.FLP.Controls.Add(Me.T_DTG)
        Me.FLP.Controls.Add(Me.T_BRG)
        Me.FLP.Controls.Add(Me.T_HDG)
        Me.FLP.Controls.Add(Me.T_TRN)
        Me.FLP.Controls.Add(Me.T_WPT)
        Me.FLP.Controls.Add(Me.T_ETE)
        Me.FLP.Controls.Add(Me.T_DRP)
        Me.FLP.Controls.Add(Me.T_VSI)
        Me.FLP.Controls.Add(Me.T_CPA)
        Me.FLP.Controls.Add(Me.T_Logger)
        Me.FLP.Controls.Add(Me.T_TRANSIT)
        Me.FLP.Controls.Add(Me.T_HOLD)
        Me.FLP.Controls.Add(Me.T_TRF)
        Me.FLP.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FLP.Location = New System.Drawing.Point(0, 0)
        Me.FLP.Margin = New System.Windows.Forms.Padding(0)
        Me.FLP.Name = "FLP"
        Me.FLP.Padding = New System.Windows.Forms.Padding(2)
        Me.FLP.Size = New System.Drawing.Size(104, 770)
        Me.FLP.TabIndex = 1
        'T_ALT
        Me.T_ALT.AutoSize = True
        Me.T_ALT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_ALT.BackColor = System.Drawing.SystemColors.Control
        Me.T_ALT.ColumnCount = 1
        Me.T_ALT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_ALT.Controls.Add(Me.f1L, 0, 0)
        Me.T_ALT.Controls.Add(Me.f1, 0, 1)
        Me.T_ALT.Location = New System.Drawing.Point(2, 28)
        Me.T_ALT.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ALT.Name = "T_ALT"
        Me.T_ALT.RowCount = 2
        Me.T_ALT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ALT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ALT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.T_ALT.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.T_ALT.Size = New System.Drawing.Size(100, 38)
        Me.T_ALT.TabIndex = 1
        'T_ELV
        Me.T_ELV.AutoSize = True
        Me.T_ELV.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_ELV.ColumnCount = 1
        Me.T_ELV.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_ELV.Controls.Add(Me.f10L, 0, 0)
        Me.T_ELV.Controls.Add(Me.f10, 0, 1)
        Me.T_ELV.Location = New System.Drawing.Point(2, 66)
        Me.T_ELV.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ELV.Name = "T_ELV"
        Me.T_ELV.RowCount = 2
        Me.T_ELV.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ELV.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ELV.Size = New System.Drawing.Size(100, 38)
        Me.T_ELV.TabIndex = 2
        'f10L
        Me.f10L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f10L.BackColor = My.MySettings.Default.T_ELV_c
        Me.f10L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_ELV_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f10L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_ELV_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f10L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f10L.ForeColor = My.MySettings.Default.T_ELV_tc
        Me.f10L.Location = New System.Drawing.Point(0, 1)
        Me.f10L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f10L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f10L.Name = "f10L"
        Me.f10L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f10L.Size = New System.Drawing.Size(100, 12)
        Me.f10L.TabIndex = 30
        Me.f10L.Text = "ELEV."
        'T_AGL
        Me.T_AGL.AutoSize = True
        Me.T_AGL.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_AGL.ColumnCount = 1
        Me.T_AGL.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_AGL.Controls.Add(Me.f11L, 0, 0)
        Me.T_AGL.Controls.Add(Me.f11, 0, 1)
        Me.T_AGL.Location = New System.Drawing.Point(2, 104)
        Me.T_AGL.Margin = New System.Windows.Forms.Padding(0)
        Me.T_AGL.Name = "T_AGL"
        Me.T_AGL.RowCount = 2
        Me.T_AGL.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_AGL.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_AGL.Size = New System.Drawing.Size(100, 38)
        Me.T_AGL.TabIndex = 3
        'f11L
        Me.f11L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f11L.BackColor = My.MySettings.Default.T_AGL_c
        Me.f11L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_AGL_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f11L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_AGL_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f11L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f11L.ForeColor = My.MySettings.Default.T_AGL_tc
        Me.f11L.Location = New System.Drawing.Point(0, 1)
        Me.f11L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f11L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f11L.Name = "f11L"
        Me.f11L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f11L.Size = New System.Drawing.Size(100, 12)
        Me.f11L.TabIndex = 32
        Me.f11L.Text = "AGL"
        'T_SPD
        Me.T_SPD.AutoSize = True
        Me.T_SPD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_SPD.ColumnCount = 1
        Me.T_SPD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_SPD.Controls.Add(Me.f2L, 0, 0)
        Me.T_SPD.Controls.Add(Me.f2, 0, 1)
        Me.T_SPD.Location = New System.Drawing.Point(2, 142)
        Me.T_SPD.Margin = New System.Windows.Forms.Padding(0)
        Me.T_SPD.Name = "T_SPD"
        Me.T_SPD.RowCount = 2
        Me.T_SPD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_SPD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_SPD.Size = New System.Drawing.Size(100, 38)
        Me.T_SPD.TabIndex = 156
        'T_DTG
        Me.T_DTG.AutoSize = True
        Me.T_DTG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_DTG.ColumnCount = 1
        Me.T_DTG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_DTG.Controls.Add(Me.f3L, 0, 0)
        Me.T_DTG.Controls.Add(Me.f3, 0, 1)
        Me.T_DTG.Location = New System.Drawing.Point(2, 180)
        Me.T_DTG.Margin = New System.Windows.Forms.Padding(0)
        Me.T_DTG.Name = "T_DTG"
        Me.T_DTG.RowCount = 2
        Me.T_DTG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_DTG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_DTG.Size = New System.Drawing.Size(100, 38)
        Me.T_DTG.TabIndex = 152
        'T_BRG
        Me.T_BRG.AutoSize = True
        Me.T_BRG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_BRG.ColumnCount = 1
        Me.T_BRG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_BRG.Controls.Add(Me.f5L, 0, 0)
        Me.T_BRG.Controls.Add(Me.f5, 0, 1)
        Me.T_BRG.Location = New System.Drawing.Point(2, 218)
        Me.T_BRG.Margin = New System.Windows.Forms.Padding(0)
        Me.T_BRG.Name = "T_BRG"
        Me.T_BRG.RowCount = 2
        Me.T_BRG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_BRG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_BRG.Size = New System.Drawing.Size(100, 38)
        Me.T_BRG.TabIndex = 153
        'T_HDG
        Me.T_HDG.AutoSize = True
        Me.T_HDG.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_HDG.ColumnCount = 1
        Me.T_HDG.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_HDG.Controls.Add(Me.f4L, 0, 0)
        Me.T_HDG.Controls.Add(Me.f4, 0, 1)
        Me.T_HDG.Location = New System.Drawing.Point(2, 256)
        Me.T_HDG.Margin = New System.Windows.Forms.Padding(0)
        Me.T_HDG.Name = "T_HDG"
        Me.T_HDG.RowCount = 2
        Me.T_HDG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_HDG.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_HDG.Size = New System.Drawing.Size(100, 38)
        Me.T_HDG.TabIndex = 7
        'T_TRN
        Me.T_TRN.AutoSize = True
        Me.T_TRN.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_TRN.ColumnCount = 1
        Me.T_TRN.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_TRN.Controls.Add(Me.f6L, 0, 0)
        Me.T_TRN.Controls.Add(Me.f6, 0, 1)
        Me.T_TRN.Location = New System.Drawing.Point(2, 294)
        Me.T_TRN.Margin = New System.Windows.Forms.Padding(0)
        Me.T_TRN.Name = "T_TRN"
        Me.T_TRN.RowCount = 2
        Me.T_TRN.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_TRN.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_TRN.Size = New System.Drawing.Size(100, 38)
        Me.T_TRN.TabIndex = 154
        'T_WPT
        Me.T_WPT.AutoSize = True
        Me.T_WPT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_WPT.ColumnCount = 1
        Me.T_WPT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_WPT.Controls.Add(Me.f7, 0, 1)
        Me.T_WPT.Controls.Add(Me.f7L, 0, 0)
        Me.T_WPT.Location = New System.Drawing.Point(2, 332)
        Me.T_WPT.Margin = New System.Windows.Forms.Padding(0)
        Me.T_WPT.Name = "T_WPT"
        Me.T_WPT.RowCount = 2
        Me.T_WPT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_WPT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_WPT.Size = New System.Drawing.Size(100, 38)
        Me.T_WPT.TabIndex = 158
        'T_ETE
        Me.T_ETE.AutoSize = True
        Me.T_ETE.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_ETE.ColumnCount = 1
        Me.T_ETE.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_ETE.Controls.Add(Me.f8L, 0, 0)
        Me.T_ETE.Controls.Add(Me.f8, 0, 1)
        Me.T_ETE.Location = New System.Drawing.Point(2, 370)
        Me.T_ETE.Margin = New System.Windows.Forms.Padding(0)
        Me.T_ETE.Name = "T_ETE"
        Me.T_ETE.RowCount = 2
        Me.T_ETE.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ETE.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_ETE.Size = New System.Drawing.Size(100, 38)
        Me.T_ETE.TabIndex = 10
        'T_DRP
        Me.T_DRP.AutoSize = True
        Me.T_DRP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_DRP.ColumnCount = 1
        Me.T_DRP.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_DRP.Controls.Add(Me.f9L, 0, 0)
        Me.T_DRP.Controls.Add(Me.f9, 0, 1)
        Me.T_DRP.Location = New System.Drawing.Point(2, 408)
        Me.T_DRP.Margin = New System.Windows.Forms.Padding(0)
        Me.T_DRP.Name = "T_DRP"
        Me.T_DRP.RowCount = 2
        Me.T_DRP.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_DRP.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_DRP.Size = New System.Drawing.Size(100, 38)
        Me.T_DRP.TabIndex = 151
        'f9L
        Me.f9L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f9L.BackColor = My.MySettings.Default.T_DRP_c
        Me.f9L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_DRP_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f9L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_DRP_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f9L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f9L.ForeColor = My.MySettings.Default.T_DRP_tc
        Me.f9L.Location = New System.Drawing.Point(0, 1)
        Me.f9L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f9L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f9L.Name = "f9L"
        Me.f9L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f9L.Size = New System.Drawing.Size(100, 12)
        Me.f9L.TabIndex = 16
        Me.f9L.Text = "DROP"
        'T_VSI
        Me.T_VSI.AutoSize = True
        Me.T_VSI.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_VSI.ColumnCount = 1
        Me.T_VSI.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_VSI.Controls.Add(Me.f12, 0, 1)
        Me.T_VSI.Controls.Add(Me.f12L, 0, 0)
        Me.T_VSI.Location = New System.Drawing.Point(2, 446)
        Me.T_VSI.Margin = New System.Windows.Forms.Padding(0)
        Me.T_VSI.Name = "T_VSI"
        Me.T_VSI.RowCount = 2
        Me.T_VSI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_VSI.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_VSI.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.T_VSI.Size = New System.Drawing.Size(100, 38)
        Me.T_VSI.TabIndex = 157
        Me.T_VSI.Visible = False
        'f12L
        Me.f12L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f12L.BackColor = My.MySettings.Default.T_VSI_c
        Me.f12L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_VSI_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f12L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_VSI_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f12L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f12L.ForeColor = My.MySettings.Default.T_VSI_tc
        Me.f12L.Location = New System.Drawing.Point(0, 1)
        Me.f12L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f12L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f12L.Name = "f12L"
        Me.f12L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f12L.Size = New System.Drawing.Size(100, 12)
        Me.f12L.TabIndex = 32
        Me.f12L.Text = "VARIO"
        'T_CPA
        Me.T_CPA.AutoSize = True
        Me.T_CPA.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_CPA.ColumnCount = 1
        Me.T_CPA.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.T_CPA.Controls.Add(Me.f13, 0, 1)
        Me.T_CPA.Controls.Add(Me.f13L, 0, 0)
        Me.T_CPA.Location = New System.Drawing.Point(2, 484)
        Me.T_CPA.Margin = New System.Windows.Forms.Padding(0)
        Me.T_CPA.Name = "T_CPA"
        Me.T_CPA.RowCount = 2
        Me.T_CPA.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_CPA.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_CPA.Size = New System.Drawing.Size(100, 38)
        Me.T_CPA.TabIndex = 158
        'f13L
        Me.f13L.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.f13L.BackColor = My.MySettings.Default.T_CPA_c
        Me.f13L.DataBindings.Add(New System.Windows.Forms.Binding("BackColor", My.MySettings.Default, "T_CPA_c", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f13L.DataBindings.Add(New System.Windows.Forms.Binding("ForeColor", My.MySettings.Default, "T_CPA_tc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.f13L.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.f13L.ForeColor = My.MySettings.Default.T_CPA_tc
        Me.f13L.Location = New System.Drawing.Point(0, 1)
        Me.f13L.Margin = New System.Windows.Forms.Padding(0, 1, 0, 0)
        Me.f13L.MinimumSize = New System.Drawing.Size(90, 12)
        Me.f13L.Name = "f13L"
        Me.f13L.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.f13L.Size = New System.Drawing.Size(100, 12)
        Me.f13L.TabIndex = 32
        Me.f13L.Text = "CPA"
        'T_Logger
        Me.T_Logger.AutoSize = True
        Me.T_Logger.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_Logger.BackColor = System.Drawing.Color.Gainsboro
        Me.T_Logger.ColumnCount = 2
        Me.T_Logger.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_Logger.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_Logger.Controls.Add(Me.Label4, 0, 0)
        Me.T_Logger.Controls.Add(Me.logBtn, 0, 1)
        Me.T_Logger.Location = New System.Drawing.Point(2, 524)
        Me.T_Logger.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.T_Logger.MaximumSize = New System.Drawing.Size(100, 0)
        Me.T_Logger.MinimumSize = New System.Drawing.Size(100, 0)
        Me.T_Logger.Name = "T_Logger"
        Me.T_Logger.RowCount = 2
        Me.T_Logger.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_Logger.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_Logger.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.T_Logger.Size = New System.Drawing.Size(100, 55)
        Me.T_Logger.TabIndex = 150
        'Label4
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.Silver
        Me.T_Logger.SetColumnSpan(Me.Label4, 2)
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(0, 2)
        Me.Label4.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label4.MinimumSize = New System.Drawing.Size(0, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label4.Size = New System.Drawing.Size(100, 12)
        Me.Label4.TabIndex = 144
        Me.Label4.Text = "Flight Report"
        'logBtn
        Me.logBtn.AutoSize = True
        Me.logBtn.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.logBtn.BackColor = System.Drawing.Color.LightSteelBlue
        Me.T_Logger.SetColumnSpan(Me.logBtn, 2)
        Me.logBtn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logBtn.FlatAppearance.BorderSize = 0
        Me.logBtn.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightBlue
        Me.logBtn.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightBlue
        Me.logBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.logBtn.Location = New System.Drawing.Point(2, 17)
        Me.logBtn.Margin = New System.Windows.Forms.Padding(2, 3, 3, 3)
        Me.logBtn.MaximumSize = New System.Drawing.Size(0, 35)
        Me.logBtn.MinimumSize = New System.Drawing.Size(0, 35)
        Me.logBtn.Name = "logBtn"
        Me.logBtn.Size = New System.Drawing.Size(95, 35)
        Me.logBtn.TabIndex = 0
        Me.logBtn.Text = "Log Point"
        Me.logBtn.UseVisualStyleBackColor = False
        'T_TRANSIT
        Me.T_TRANSIT.AutoSize = True
        Me.T_TRANSIT.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_TRANSIT.BackColor = System.Drawing.Color.Gainsboro
        Me.T_TRANSIT.ColumnCount = 2
        Me.T_TRANSIT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_TRANSIT.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_TRANSIT.Controls.Add(Me.transitLBL, 0, 0)
        Me.T_TRANSIT.Controls.Add(Me.btn05, 0, 1)
        Me.T_TRANSIT.Controls.Add(Me.btn06, 1, 1)
        Me.T_TRANSIT.Location = New System.Drawing.Point(2, 583)
        Me.T_TRANSIT.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.T_TRANSIT.MaximumSize = New System.Drawing.Size(100, 0)
        Me.T_TRANSIT.MinimumSize = New System.Drawing.Size(100, 0)
        Me.T_TRANSIT.Name = "T_TRANSIT"
        Me.T_TRANSIT.RowCount = 2
        Me.T_TRANSIT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_TRANSIT.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_TRANSIT.Size = New System.Drawing.Size(100, 59)
        Me.T_TRANSIT.TabIndex = 149
        'transitLBL
        Me.transitLBL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.transitLBL.BackColor = System.Drawing.Color.Silver
        Me.T_TRANSIT.SetColumnSpan(Me.transitLBL, 2)
        Me.transitLBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.transitLBL.Location = New System.Drawing.Point(0, 2)
        Me.transitLBL.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.transitLBL.MinimumSize = New System.Drawing.Size(0, 12)
        Me.transitLBL.Name = "transitLBL"
        Me.transitLBL.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.transitLBL.Size = New System.Drawing.Size(100, 12)
        Me.transitLBL.TabIndex = 144
        Me.transitLBL.Text = "TRANSIT point"
        'T_HOLD
        Me.T_HOLD.AutoSize = True
        Me.T_HOLD.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_HOLD.BackColor = System.Drawing.Color.Gainsboro
        Me.T_HOLD.ColumnCount = 3
        Me.T_HOLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.T_HOLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.T_HOLD.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.T_HOLD.Controls.Add(Me.btn01, 0, 2)
        Me.T_HOLD.Controls.Add(Me.btn03, 1, 2)
        Me.T_HOLD.Controls.Add(Me.heldTextbox, 0, 1)
        Me.T_HOLD.Controls.Add(Me.Label3, 0, 0)
        Me.T_HOLD.Controls.Add(Me.btn04, 2, 1)
        Me.T_HOLD.Controls.Add(Me.btn02, 2, 2)
        Me.T_HOLD.Location = New System.Drawing.Point(2, 646)
        Me.T_HOLD.Margin = New System.Windows.Forms.Padding(0, 2, 0, 2)
        Me.T_HOLD.MaximumSize = New System.Drawing.Size(100, 0)
        Me.T_HOLD.MinimumSize = New System.Drawing.Size(100, 108)
        Me.T_HOLD.Name = "T_HOLD"
        Me.T_HOLD.RowCount = 3
        Me.T_HOLD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_HOLD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_HOLD.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_HOLD.Size = New System.Drawing.Size(100, 108)
        Me.T_HOLD.TabIndex = 149
        'heldTextbox
        Me.heldTextbox.AllowDrop = True
        Me.heldTextbox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_HOLD.SetColumnSpan(Me.heldTextbox, 2)
        Me.heldTextbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.heldTextbox.Location = New System.Drawing.Point(2, 25)
        Me.heldTextbox.Margin = New System.Windows.Forms.Padding(2, 11, 2, 5)
        Me.heldTextbox.MaxLength = 5
        Me.heldTextbox.MinimumSize = New System.Drawing.Size(50, 23)
        Me.heldTextbox.Name = "heldTextbox"
        Me.heldTextbox.Size = New System.Drawing.Size(62, 23)
        Me.heldTextbox.TabIndex = 4
        Me.heldTextbox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.heldTextbox.WordWrap = False
        'Label3
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Silver
        Me.T_HOLD.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(0, 2)
        Me.Label3.Margin = New System.Windows.Forms.Padding(0, 2, 0, 0)
        Me.Label3.MinimumSize = New System.Drawing.Size(0, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Padding = New System.Windows.Forms.Padding(2, 0, 0, 0)
        Me.Label3.Size = New System.Drawing.Size(100, 12)
        Me.Label3.TabIndex = 143
        Me.Label3.Text = "HDG Hold"
        'T_TRF
        Me.T_TRF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.T_TRF.AutoSize = True
        Me.T_TRF.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.T_TRF.ColumnCount = 2
        Me.T_TRF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_TRF.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.T_TRF.Controls.Add(Me.T_light, 0, 0)
        Me.T_TRF.Location = New System.Drawing.Point(2, 756)
        Me.T_TRF.Margin = New System.Windows.Forms.Padding(0)
        Me.T_TRF.Name = "T_TRF"
        Me.T_TRF.RowCount = 1
        Me.T_TRF.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.T_TRF.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.T_TRF.Size = New System.Drawing.Size(100, 12)
        Me.T_TRF.TabIndex = 159
        'T_light
        Me.T_light.AutoSize = True
        Me.T_light.BackColor = System.Drawing.Color.Gainsboro
        Me.T_TRF.SetColumnSpan(Me.T_light, 2)
        Me.T_light.Dock = System.Windows.Forms.DockStyle.Fill
        Me.T_light.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_light.Location = New System.Drawing.Point(2, 2)
        Me.T_light.Margin = New System.Windows.Forms.Padding(2)
        Me.T_light.MaximumSize = New System.Drawing.Size(0, 8)
        Me.T_light.MinimumSize = New System.Drawing.Size(30, 8)
        Me.T_light.Name = "T_light"
        Me.T_light.Size = New System.Drawing.Size(96, 8)
        Me.T_light.TabIndex = 274
        Me.T_light.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'KeypadFLP
        Me.KeypadFLP.AutoSize = True
        Me.KeypadFLP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KeypadFLP.BackColor = System.Drawing.Color.Transparent
        Me.KeypadFLP.Controls.Add(Me.key1)
        Me.KeypadFLP.Controls.Add(Me.key2)
        Me.KeypadFLP.Controls.Add(Me.key3)
        Me.KeypadFLP.Controls.Add(Me.key4)
        Me.KeypadFLP.Controls.Add(Me.key5)
        Me.KeypadFLP.Controls.Add(Me.key6)
        Me.KeypadFLP.Controls.Add(Me.key7)
        Me.KeypadFLP.Controls.Add(Me.key8)
        Me.KeypadFLP.Controls.Add(Me.key9)
        Me.KeypadFLP.Controls.Add(Me.keyCA)
        Me.KeypadFLP.Controls.Add(Me.key0)
        Me.KeypadFLP.Controls.Add(Me.keyDec)
        Me.KeypadFLP.Controls.Add(Me.Label2)
        Me.KeypadFLP.Location = New System.Drawing.Point(211, 127)
        Me.KeypadFLP.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.KeypadFLP.MaximumSize = New System.Drawing.Size(110, 500)
        Me.KeypadFLP.MinimumSize = New System.Drawing.Size(100, 150)
        Me.KeypadFLP.Name = "KeypadFLP"
        Me.KeypadFLP.Padding = New System.Windows.Forms.Padding(2)
        Me.KeypadFLP.Size = New System.Drawing.Size(106, 184)
        Me.KeypadFLP.TabIndex = 138
        Me.KeypadFLP.Visible = False
        'key1
        Me.key1.AutoSize = True
        Me.key1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key1.Location = New System.Drawing.Point(4, 4)
        Me.key1.Margin = New System.Windows.Forms.Padding(2)
        Me.key1.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key1.Name = "key1"
        Me.key1.Size = New System.Drawing.Size(30, 34)
        Me.key1.TabIndex = 97
        Me.key1.Text = "1"
        Me.key1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key2
        Me.key2.AutoSize = True
        Me.key2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key2.Location = New System.Drawing.Point(38, 4)
        Me.key2.Margin = New System.Windows.Forms.Padding(2)
        Me.key2.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key2.Name = "key2"
        Me.key2.Size = New System.Drawing.Size(30, 34)
        Me.key2.TabIndex = 98
        Me.key2.Text = "2"
        Me.key2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key3
        Me.key3.AutoSize = True
        Me.key3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key3.Location = New System.Drawing.Point(72, 4)
        Me.key3.Margin = New System.Windows.Forms.Padding(2)
        Me.key3.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key3.Name = "key3"
        Me.key3.Size = New System.Drawing.Size(30, 34)
        Me.key3.TabIndex = 99
        Me.key3.Text = "3"
        Me.key3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key4
        Me.key4.AutoSize = True
        Me.key4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key4.Location = New System.Drawing.Point(4, 42)
        Me.key4.Margin = New System.Windows.Forms.Padding(2)
        Me.key4.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key4.Name = "key4"
        Me.key4.Size = New System.Drawing.Size(30, 34)
        Me.key4.TabIndex = 100
        Me.key4.Text = "4"
        Me.key4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key5
        Me.key5.AutoSize = True
        Me.key5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key5.Location = New System.Drawing.Point(38, 42)
        Me.key5.Margin = New System.Windows.Forms.Padding(2)
        Me.key5.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key5.Name = "key5"
        Me.key5.Size = New System.Drawing.Size(30, 34)
        Me.key5.TabIndex = 101
        Me.key5.Text = "5"
        Me.key5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key6
        Me.key6.AutoSize = True
        Me.key6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key6.Location = New System.Drawing.Point(72, 42)
        Me.key6.Margin = New System.Windows.Forms.Padding(2)
        Me.key6.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key6.Name = "key6"
        Me.key6.Size = New System.Drawing.Size(30, 34)
        Me.key6.TabIndex = 102
        Me.key6.Text = "6"
        Me.key6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key7
        Me.key7.AutoSize = True
        Me.key7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key7.Location = New System.Drawing.Point(4, 80)
        Me.key7.Margin = New System.Windows.Forms.Padding(2)
        Me.key7.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key7.Name = "key7"
        Me.key7.Size = New System.Drawing.Size(30, 34)
        Me.key7.TabIndex = 103
        Me.key7.Text = "7"
        Me.key7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key8
        Me.key8.AutoSize = True
        Me.key8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key8.Location = New System.Drawing.Point(38, 80)
        Me.key8.Margin = New System.Windows.Forms.Padding(2)
        Me.key8.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key8.Name = "key8"
        Me.key8.Size = New System.Drawing.Size(30, 34)
        Me.key8.TabIndex = 104
        Me.key8.Text = "8"
        Me.key8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key9
        Me.key9.AutoSize = True
        Me.key9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key9.Location = New System.Drawing.Point(72, 80)
        Me.key9.Margin = New System.Windows.Forms.Padding(2)
        Me.key9.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key9.Name = "key9"
        Me.key9.Size = New System.Drawing.Size(30, 34)
        Me.key9.TabIndex = 105
        Me.key9.Text = "9"
        Me.key9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'keyCA
        Me.keyCA.AutoSize = True
        Me.keyCA.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyCA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyCA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyCA.Location = New System.Drawing.Point(4, 118)
        Me.keyCA.Margin = New System.Windows.Forms.Padding(2)
        Me.keyCA.MinimumSize = New System.Drawing.Size(30, 34)
        Me.keyCA.Name = "keyCA"
        Me.keyCA.Size = New System.Drawing.Size(30, 34)
        Me.keyCA.TabIndex = 109
        Me.keyCA.Text = "X"
        Me.keyCA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'key0
        Me.key0.AutoSize = True
        Me.key0.BackColor = System.Drawing.Color.LightSteelBlue
        Me.key0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.key0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.key0.Location = New System.Drawing.Point(38, 118)
        Me.key0.Margin = New System.Windows.Forms.Padding(2)
        Me.key0.MinimumSize = New System.Drawing.Size(30, 34)
        Me.key0.Name = "key0"
        Me.key0.Size = New System.Drawing.Size(30, 34)
        Me.key0.TabIndex = 106
        Me.key0.Text = "0"
        Me.key0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'keyDec
        Me.keyDec.AutoSize = True
        Me.keyDec.BackColor = System.Drawing.Color.LightSteelBlue
        Me.keyDec.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.keyDec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.keyDec.Location = New System.Drawing.Point(72, 118)
        Me.keyDec.Margin = New System.Windows.Forms.Padding(2)
        Me.keyDec.MinimumSize = New System.Drawing.Size(30, 34)
        Me.keyDec.Name = "keyDec"
        Me.keyDec.Size = New System.Drawing.Size(30, 34)
        Me.keyDec.TabIndex = 110
        Me.keyDec.Text = "."
        Me.keyDec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 158)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 4, 2, 2)
        Me.Label2.MinimumSize = New System.Drawing.Size(98, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 22)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Close"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'Button1
        Me.Button1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CustPanel2.SetColumnSpan(Me.Button1, 3)
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(2, 261)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(86, 26)
        Me.Button1.TabIndex = 233
        Me.Button1.Text = "Restore"
        Me.Button1.UseVisualStyleBackColor = False
        'BackupLayout
        Me.BackupLayout.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BackupLayout.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CustPanel2.SetColumnSpan(Me.BackupLayout, 3)
        Me.BackupLayout.FlatAppearance.BorderSize = 0
        Me.BackupLayout.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BackupLayout.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BackupLayout.Location = New System.Drawing.Point(2, 231)
        Me.BackupLayout.Margin = New System.Windows.Forms.Padding(2)
        Me.BackupLayout.MinimumSize = New System.Drawing.Size(20, 20)
        Me.BackupLayout.Name = "BackupLayout"
        Me.BackupLayout.Size = New System.Drawing.Size(86, 26)
        Me.BackupLayout.TabIndex = 232
        Me.BackupLayout.Text = "Backup"
        Me.BackupLayout.UseVisualStyleBackColor = False
        'Label6
        Me.Label6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Silver
        Me.CustPanel2.SetColumnSpan(Me.Label6, 3)
        Me.Label6.Location = New System.Drawing.Point(3, 52)
        Me.Label6.MinimumSize = New System.Drawing.Size(84, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 22)
        Me.Label6.TabIndex = 231
        Me.Label6.Text = "Overall Size"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'stdSizes
        Me.stdSizes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CustPanel2.SetColumnSpan(Me.stdSizes, 3)
        Me.stdSizes.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "mainScale", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.stdSizes.FormattingEnabled = True
        Me.stdSizes.Items.AddRange(New Object() {"Small", "Medium", "Large"})
        Me.stdSizes.Location = New System.Drawing.Point(3, 77)
        Me.stdSizes.Name = "stdSizes"
        Me.stdSizes.Size = New System.Drawing.Size(84, 21)
        Me.stdSizes.TabIndex = 229
        Me.stdSizes.Text = My.MySettings.Default.mainScale
        'fSizeLbl
        Me.fSizeLbl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fSizeLbl.AutoSize = True
        Me.fSizeLbl.BackColor = System.Drawing.Color.Silver
        Me.CustPanel2.SetColumnSpan(Me.fSizeLbl, 3)
        Me.fSizeLbl.Location = New System.Drawing.Point(2, 106)
        Me.fSizeLbl.Margin = New System.Windows.Forms.Padding(2)
        Me.fSizeLbl.MinimumSize = New System.Drawing.Size(20, 20)
        Me.fSizeLbl.Name = "fSizeLbl"
        Me.fSizeLbl.Size = New System.Drawing.Size(86, 20)
        Me.fSizeLbl.TabIndex = 228
        Me.fSizeLbl.Text = "Font Size"
        Me.fSizeLbl.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'ContextStrip
        Me.ContextStrip.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.ContextStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.CtrOnScreenToolStripMenuItem})
        Me.ContextStrip.Name = "ContextStrip"
        Me.ContextStrip.Size = New System.Drawing.Size(148, 92)
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItem2.Text = "Settings"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItem3.Text = "Adjust Layout"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(147, 22)
        Me.ToolStripMenuItem4.Text = "Reset"
        'CtrOnScreenToolStripMenuItem
        Me.CtrOnScreenToolStripMenuItem.Name = "CtrOnScreenToolStripMenuItem"
        Me.CtrOnScreenToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.CtrOnScreenToolStripMenuItem.Text = "Re-Center"
        'BackgroundWorker1
        Me.BackgroundWorker1.WorkerReportsProgress = True
        'CustPanel2
        Me.CustPanel2.ColumnCount = 3
        Me.CustPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.CustPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 34.0!))
        Me.CustPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.0!))
        Me.CustPanel2.Controls.Add(Me.Label6, 0, 1)
        Me.CustPanel2.Controls.Add(Me.fSizeLbl, 0, 3)
        Me.CustPanel2.Controls.Add(Me.stdSizes, 0, 2)
        Me.CustPanel2.Controls.Add(Me.btnDefault, 0, 5)
        Me.CustPanel2.Controls.Add(Me.btnFontInc, 0, 4)
        Me.CustPanel2.Controls.Add(Me.btnFontDec, 2, 4)
        Me.CustPanel2.Controls.Add(Me.cPicker, 0, 0)
        Me.CustPanel2.Controls.Add(Me.Button1, 0, 9)
        Me.CustPanel2.Controls.Add(Me.BackupLayout, 0, 8)
        Me.CustPanel2.Controls.Add(Me.applyBtn, 0, 7)
        Me.CustPanel2.Location = New System.Drawing.Point(107, 0)
        Me.CustPanel2.Margin = New System.Windows.Forms.Padding(9, 3, 3, 3)
        Me.CustPanel2.Name = "CustPanel2"
        Me.CustPanel2.RowCount = 11
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.CustPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.CustPanel2.Size = New System.Drawing.Size(90, 325)
        Me.CustPanel2.TabIndex = 140
        'cPicker
        Me.cPicker.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cPicker.AutoEllipsis = True
        Me.cPicker.BackColor = System.Drawing.Color.PaleGreen
        Me.cPicker.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cPicker.CausesValidation = False
        Me.CustPanel2.SetColumnSpan(Me.cPicker, 3)
        Me.cPicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.cPicker.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cPicker.Location = New System.Drawing.Point(2, 2)
        Me.cPicker.Margin = New System.Windows.Forms.Padding(2, 2, 2, 5)
        Me.cPicker.MinimumSize = New System.Drawing.Size(26, 26)
        Me.cPicker.Name = "cPicker"
        Me.cPicker.Size = New System.Drawing.Size(86, 45)
        Me.cPicker.TabIndex = 234
        Me.cPicker.Text = "Colour Picker"
        Me.cPicker.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'FWindsDS
        Me.FWindsDS.DataSetName = "fWinds"
        Me.FWindsDS.Locale = New System.Globalization.CultureInfo("en")
        Me.FWindsDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'Main
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.ClientSize = New System.Drawing.Size(962, 924)
        Me.ContextMenuStrip = Me.ContextStrip
        Me.Controls.Add(Me.CustPanel2)
        Me.Controls.Add(Me.removedFLP)
        Me.Controls.Add(Me.FLP)
        Me.Controls.Add(Me.KeypadFLP)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", oziTarget_My_MySettings, "LP_Main", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, "Welcome")
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.TableOfContents)
        Me.Location = oziTarget_My_MySettings.LP_Main
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "oziTarget"
        Me.TopMost = True
        Me.removedFLP.ResumeLayout(False)
        Me.removedFLP.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.FLP.ResumeLayout(False)
        Me.FLP.PerformLayout()
        Me.T_ALT.ResumeLayout(False)
        Me.T_ALT.PerformLayout()
        Me.T_ELV.ResumeLayout(False)
        Me.T_ELV.PerformLayout()
        Me.T_AGL.ResumeLayout(False)
        Me.T_AGL.PerformLayout()
        Me.T_SPD.ResumeLayout(False)
        Me.T_SPD.PerformLayout()
        Me.T_DTG.ResumeLayout(False)
        Me.T_DTG.PerformLayout()
        Me.T_BRG.ResumeLayout(False)
        Me.T_BRG.PerformLayout()
        Me.T_HDG.ResumeLayout(False)
        Me.T_HDG.PerformLayout()
        Me.T_TRN.ResumeLayout(False)
        Me.T_TRN.PerformLayout()
        Me.T_WPT.ResumeLayout(False)
        Me.T_WPT.PerformLayout()
        Me.T_ETE.ResumeLayout(False)
        Me.T_ETE.PerformLayout()
        Me.T_DRP.ResumeLayout(False)
        Me.T_DRP.PerformLayout()
        Me.T_VSI.ResumeLayout(False)
        Me.T_VSI.PerformLayout()
        Me.T_CPA.ResumeLayout(False)
        Me.T_CPA.PerformLayout()
        Me.T_Logger.ResumeLayout(False)
        Me.T_Logger.PerformLayout()
        Me.T_TRANSIT.ResumeLayout(False)
        Me.T_TRANSIT.PerformLayout()
        Me.T_HOLD.ResumeLayout(False)
        Me.T_HOLD.PerformLayout()
        Me.T_TRF.ResumeLayout(False)
        Me.T_TRF.PerformLayout()
        Me.KeypadFLP.ResumeLayout(False)
        Me.KeypadFLP.PerformLayout()
        Me.ContextStrip.ResumeLayout(False)
        Me.CustPanel2.ResumeLayout(False)
        Me.CustPanel2.PerformLayout()
        CType(Me.FWindsDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
