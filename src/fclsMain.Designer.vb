Partial Class fclsMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnBrowse = New System.Windows.Forms.Button()
        Me.txtFilename = New System.Windows.Forms.TextBox()
        Me.lblAircraft = New System.Windows.Forms.Label()
        Me.dgvAlphaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblWingNrAlpha = New System.Windows.Forms.Label()
        Me.lblWingNrMach = New System.Windows.Forms.Label()
        Me.dgvWingCl = New System.Windows.Forms.DataGridView()
        Me.txtWingClMultiplier = New System.Windows.Forms.TextBox()
        Me.lblWingClMultiplier = New System.Windows.Forms.Label()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabInfo = New System.Windows.Forms.TabPage()
        Me.txtRevision = New System.Windows.Forms.TextBox()
        Me.lblRevision = New System.Windows.Forms.Label()
        Me.txtAuthor = New System.Windows.Forms.TextBox()
        Me.lblAuthor = New System.Windows.Forms.Label()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.grpAirframeComment = New System.Windows.Forms.GroupBox()
        Me.txtFirstComment = New System.Windows.Forms.TextBox()
        Me.tabAirframe = New System.Windows.Forms.TabPage()
        Me.cntAircraft = New FlightModelManager.cntAircraft()
        Me.tabAeroData = New System.Windows.Forms.TabPage()
        Me.btnImportAreoData = New System.Windows.Forms.Button()
        Me.btnExportAeroData = New System.Windows.Forms.Button()
        Me.dgvLift = New System.Windows.Forms.DataGridView()
        Me.picLift = New System.Windows.Forms.PictureBox()
        Me.btnSavePicCY = New System.Windows.Forms.Button()
        Me.lblCyGraphInfo = New System.Windows.Forms.Label()
        Me.picCy = New System.Windows.Forms.PictureBox()
        Me.btnClFineGrid = New System.Windows.Forms.Button()
        Me.btnSaveCD = New System.Windows.Forms.Button()
        Me.btnSaveCL = New System.Windows.Forms.Button()
        Me.btnSavePicCLCD = New System.Windows.Forms.Button()
        Me.btnSavePicCD = New System.Windows.Forms.Button()
        Me.btnSavePicCL = New System.Windows.Forms.Button()
        Me.lblClcdGraphInfo = New System.Windows.Forms.Label()
        Me.picClCd = New System.Windows.Forms.PictureBox()
        Me.lblCyBeta = New System.Windows.Forms.Label()
        Me.txtWingCyMultiplier = New System.Windows.Forms.TextBox()
        Me.dgvCyBeta = New System.Windows.Forms.DataGridView()
        Me.txtInfo = New System.Windows.Forms.TextBox()
        Me.lblCdGraphInfo = New System.Windows.Forms.Label()
        Me.picCd = New System.Windows.Forms.PictureBox()
        Me.lblWingCdMultiplier = New System.Windows.Forms.Label()
        Me.txtWingCdMultiplier = New System.Windows.Forms.TextBox()
        Me.dgvWingCd = New System.Windows.Forms.DataGridView()
        Me.lblClGraphInfo = New System.Windows.Forms.Label()
        Me.picCl = New System.Windows.Forms.PictureBox()
        Me.tabAeroDataFlaps = New System.Windows.Forms.TabPage()
        Me.lblFlapCD = New System.Windows.Forms.Label()
        Me.lblFlapCL = New System.Windows.Forms.Label()
        Me.btnSavePicFlapCD = New System.Windows.Forms.Button()
        Me.btnSavePicFlapCL = New System.Windows.Forms.Button()
        Me.lblFlapFlapCdGraphInfo = New System.Windows.Forms.Label()
        Me.picFlapCd = New System.Windows.Forms.PictureBox()
        Me.lblFlapClGraphInfo = New System.Windows.Forms.Label()
        Me.picFlapCl = New System.Windows.Forms.PictureBox()
        Me.dgvFlapCd = New System.Windows.Forms.DataGridView()
        Me.dgvFlapCl = New System.Windows.Forms.DataGridView()
        Me.lblFlapNrMach = New System.Windows.Forms.Label()
        Me.dgvFlapMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvFlapAlphaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblFlapNrAlpha = New System.Windows.Forms.Label()
        Me.grpAeroOptions = New System.Windows.Forms.GroupBox()
        Me.chbLefIncludedinCL = New System.Windows.Forms.CheckBox()
        Me.chbAdvancedTEF = New System.Windows.Forms.CheckBox()
        Me.tabRolldata = New System.Windows.Forms.TabPage()
        Me.btnImportRollData = New System.Windows.Forms.Button()
        Me.btnExportRollData = New System.Windows.Forms.Button()
        Me.lblMach = New System.Windows.Forms.Label()
        Me.lblTas = New System.Windows.Forms.Label()
        Me.lblQbar = New System.Windows.Forms.Label()
        Me.lblAlt = New System.Windows.Forms.Label()
        Me.lblSelAlt = New System.Windows.Forms.Label()
        Me.trbAlt = New System.Windows.Forms.TrackBar()
        Me.lblCas = New System.Windows.Forms.Label()
        Me.lblAirspeed = New System.Windows.Forms.Label()
        Me.trbAirspeed = New System.Windows.Forms.TrackBar()
        Me.btnSaveRoll = New System.Windows.Forms.Button()
        Me.btnSavePicRoll = New System.Windows.Forms.Button()
        Me.lblRoll_Click = New System.Windows.Forms.Label()
        Me.picRoll = New System.Windows.Forms.PictureBox()
        Me.lblRollMultiplier = New System.Windows.Forms.Label()
        Me.txtRollMultiplier = New System.Windows.Forms.TextBox()
        Me.dgvRoll = New System.Windows.Forms.DataGridView()
        Me.lblRollNrQbar = New System.Windows.Forms.Label()
        Me.dgvRollQbarBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvRollAlphaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblRollNrAlpha = New System.Windows.Forms.Label()
        Me.tabPropulsion = New System.Windows.Forms.TabPage()
        Me.cntPropulsion = New FlightModelManager.cntPropulsion()
        Me.tabAdvPropulsion = New System.Windows.Forms.TabPage()
        Me.grpEngOpt = New System.Windows.Forms.GroupBox()
        Me.chbAdvancedThrust = New System.Windows.Forms.CheckBox()
        Me.chbAdvancedDynamics = New System.Windows.Forms.CheckBox()
        Me.chbFuelflow = New System.Windows.Forms.CheckBox()
        Me.lblFuelFlowMultiplier = New System.Windows.Forms.Label()
        Me.txtFuelFlowMultiplier = New System.Windows.Forms.TextBox()
        Me.grpF66 = New System.Windows.Forms.GroupBox()
        Me.dgvP23AltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblP23AltBreak = New System.Windows.Forms.Label()
        Me.btnSaveFFAB = New System.Windows.Forms.Button()
        Me.btnSaveFFMil = New System.Windows.Forms.Button()
        Me.btnSaveFFIdle = New System.Windows.Forms.Button()
        Me.btnSavePicFFAB = New System.Windows.Forms.Button()
        Me.btnSavePicFFMil = New System.Windows.Forms.Button()
        Me.btnSavePicFFIdle = New System.Windows.Forms.Button()
        Me.lblFF_Click_AB = New System.Windows.Forms.Label()
        Me.lblFF_Click_Mil = New System.Windows.Forms.Label()
        Me.lblFF_Click_Idle = New System.Windows.Forms.Label()
        Me.picFF_AB = New System.Windows.Forms.PictureBox()
        Me.picFF_Mil = New System.Windows.Forms.PictureBox()
        Me.picFF_Idle = New System.Windows.Forms.PictureBox()
        Me.grpRate = New System.Windows.Forms.GroupBox()
        Me.lblRateAltBreak = New System.Windows.Forms.Label()
        Me.dgvRateAltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpNozzle = New System.Windows.Forms.GroupBox()
        Me.dgvNozzle = New System.Windows.Forms.DataGridView()
        Me.lblNozzleAltBreak = New System.Windows.Forms.Label()
        Me.dgvNozzleAltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblNozzleMachBreak = New System.Windows.Forms.Label()
        Me.dgvNozzleMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpABThrottle = New System.Windows.Forms.GroupBox()
        Me.dgvABThr = New System.Windows.Forms.DataGridView()
        Me.lblABThrAltBreak = New System.Windows.Forms.Label()
        Me.dgvABThrAltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblABThrMachBreak = New System.Windows.Forms.Label()
        Me.dgvABThrMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpMilThrottle = New System.Windows.Forms.GroupBox()
        Me.dgvMilThr = New System.Windows.Forms.DataGridView()
        Me.lblMilThrAltBreak = New System.Windows.Forms.Label()
        Me.dgvMilThrAltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblMilThrMachBreak = New System.Windows.Forms.Label()
        Me.dgvMilThrMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpIdleThrottle = New System.Windows.Forms.GroupBox()
        Me.dgvIdleThr = New System.Windows.Forms.DataGridView()
        Me.lblIdleThrAltBreak = New System.Windows.Forms.Label()
        Me.dgvIdleThrAltBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblIdleThrMachBreak = New System.Windows.Forms.Label()
        Me.dgvIdleThrMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblFuelFlowThr3 = New System.Windows.Forms.Label()
        Me.lblFuelFlowThr2 = New System.Windows.Forms.Label()
        Me.lblFuelFlowThr1 = New System.Windows.Forms.Label()
        Me.dgvFuelFlow3 = New System.Windows.Forms.DataGridView()
        Me.dgvFuelFlow2 = New System.Windows.Forms.DataGridView()
        Me.dgvFuelFlow1 = New System.Windows.Forms.DataGridView()
        Me.tabEngine = New System.Windows.Forms.TabPage()
        Me.cntEngine = New FlightModelManager.cntEngine()
        Me.tabNozzle = New System.Windows.Forms.TabPage()
        Me.cntNozzle = New FlightModelManager.cntNozzle()
        Me.tabLimiters = New System.Windows.Forms.TabPage()
        Me.cntLimiters = New FlightModelManager.cntLimiters()
        Me.tabVapor = New System.Windows.Forms.TabPage()
        Me.cntVapor = New FlightModelManager.cntVapor()
        Me.tabFlightControls = New System.Windows.Forms.TabPage()
        Me.cntFlightDynamics = New FlightModelManager.cntFlightDynamics()
        Me.tabFlaps = New System.Windows.Forms.TabPage()
        Me.cntFlaps = New FlightModelManager.cntFlaps()
        Me.tabGear = New System.Windows.Forms.TabPage()
        Me.cntGear = New FlightModelManager.cntGear()
        Me.tabBrakes = New System.Windows.Forms.TabPage()
        Me.cntBrakes = New FlightModelManager.cntBrakes()
        Me.tabFuel = New System.Windows.Forms.TabPage()
        Me.cntFuel = New FlightModelManager.cntFuel()
        Me.tabAvionics = New System.Windows.Forms.TabPage()
        Me.cntAvionics = New FlightModelManager.cntAvionics()
        Me.tabCounter = New System.Windows.Forms.TabPage()
        Me.cntCounter = New FlightModelManager.cntCounter()
        Me.tabWpn = New System.Windows.Forms.TabPage()
        Me.cntWeapons = New FlightModelManager.cntWeapons()
        Me.tabSensors = New System.Windows.Forms.TabPage()
        Me.cntSensors = New FlightModelManager.cntSensors()
        Me.tabAI = New System.Windows.Forms.TabPage()
        Me.cntAi = New FlightModelManager.cntAiBehaviour()
        Me.tabSound = New System.Windows.Forms.TabPage()
        Me.cntSound = New FlightModelManager.cntSound()
        Me.tabSoundEngInt = New System.Windows.Forms.TabPage()
        Me.cntSoundEngInt = New FlightModelManager.cntSoundEngInt()
        Me.tabSoundEngExt = New System.Windows.Forms.TabPage()
        Me.cntSoundEngExt = New FlightModelManager.cntSoundEngExt()
        Me.tabSoundAero = New System.Windows.Forms.TabPage()
        Me.cntSoundAero = New FlightModelManager.cntSoundAero()
        Me.tabLights = New System.Windows.Forms.TabPage()
        Me.cntLights = New FlightModelManager.cntLights()
        Me.tabSpotLights = New System.Windows.Forms.TabPage()
        Me.cntSpotLight = New FlightModelManager.cntSpotLight()
        Me.tabViews = New System.Windows.Forms.TabPage()
        Me.cntView = New FlightModelManager.cntView()
        Me.btnSaveFile = New System.Windows.Forms.Button()
        Me.tabModelType = New System.Windows.Forms.TabControl()
        Me.tabOldFm = New System.Windows.Forms.TabPage()
        Me.tabAdvFm = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabAdvAirframe = New System.Windows.Forms.TabPage()
        Me.grpAdvAcUsing = New System.Windows.Forms.GroupBox()
        Me.lblAfmAcUsingThisFileInfo = New System.Windows.Forms.Label()
        Me.dgvAdvAcUsing = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AcUsingEmpty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpAdvFuelTanks = New System.Windows.Forms.GroupBox()
        Me.lblTotalFuelVal = New System.Windows.Forms.Label()
        Me.lblTotalFuel = New System.Windows.Forms.Label()
        Me.dgvFuelTanks = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numFuelTanks = New System.Windows.Forms.NumericUpDown()
        Me.lblNrFuelTanks = New System.Windows.Forms.Label()
        Me.lblAdvFuelInfo = New System.Windows.Forms.Label()
        Me.grpAdvAirframe = New System.Windows.Forms.GroupBox()
        Me.cboFM = New System.Windows.Forms.ComboBox()
        Me.lblIxzInertiaInfo = New System.Windows.Forms.Label()
        Me.lblFmType = New System.Windows.Forms.Label()
        Me.txtIxzInertia = New System.Windows.Forms.TextBox()
        Me.lblAdvEmptyCgXYZ = New System.Windows.Forms.Label()
        Me.lblIxzInertia = New System.Windows.Forms.Label()
        Me.txtEmptyAcCgX = New System.Windows.Forms.TextBox()
        Me.lblIzzInertiaInfo = New System.Windows.Forms.Label()
        Me.txtEmptyAcCgY = New System.Windows.Forms.TextBox()
        Me.txtIzzInertia = New System.Windows.Forms.TextBox()
        Me.txtEmptyAcCgZ = New System.Windows.Forms.TextBox()
        Me.lblIzzInertia = New System.Windows.Forms.Label()
        Me.lblAdvDesignCgXYZ = New System.Windows.Forms.Label()
        Me.lblIyyInertiaInfo = New System.Windows.Forms.Label()
        Me.txtDesignedCgX = New System.Windows.Forms.TextBox()
        Me.txtIyyInertia = New System.Windows.Forms.TextBox()
        Me.txtDesignedCgY = New System.Windows.Forms.TextBox()
        Me.lblIyyInertia = New System.Windows.Forms.Label()
        Me.txtDesignedCgZ = New System.Windows.Forms.TextBox()
        Me.lblIxxInertiaInfo = New System.Windows.Forms.Label()
        Me.lblAdvLodCenterCgXYZ = New System.Windows.Forms.Label()
        Me.txtIxxInertia = New System.Windows.Forms.TextBox()
        Me.txtLodCenterX = New System.Windows.Forms.TextBox()
        Me.lblIxxInertia = New System.Windows.Forms.Label()
        Me.txtLodCenterY = New System.Windows.Forms.TextBox()
        Me.lblAdvRefAreaInfo = New System.Windows.Forms.Label()
        Me.txtLodCenterZ = New System.Windows.Forms.TextBox()
        Me.txtAdvRefArea = New System.Windows.Forms.TextBox()
        Me.lblAdvMeanC = New System.Windows.Forms.Label()
        Me.lblAdvRefArea = New System.Windows.Forms.Label()
        Me.txtMeanChord = New System.Windows.Forms.TextBox()
        Me.lblAdvWingSpanInfo = New System.Windows.Forms.Label()
        Me.lblAdvWingSpan = New System.Windows.Forms.Label()
        Me.lblAdvMeanCInfo = New System.Windows.Forms.Label()
        Me.txtWingSpan = New System.Windows.Forms.TextBox()
        Me.tabAdvGear = New System.Windows.Forms.TabPage()
        Me.grpNoseWheel = New System.Windows.Forms.GroupBox()
        Me.lblNoseWheelComent = New System.Windows.Forms.Label()
        Me.txtNoseWheelBrakepointComment = New System.Windows.Forms.TextBox()
        Me.numNosewheelBrakepoints = New System.Windows.Forms.NumericUpDown()
        Me.lblNosewheelBrakepoints = New System.Windows.Forms.Label()
        Me.grpAdvGear2 = New System.Windows.Forms.GroupBox()
        Me.dgvAdvGearFunctions = New System.Windows.Forms.DataGridView()
        Me.Column17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColumnAdvGearMaxDisp = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpAdvGear = New System.Windows.Forms.GroupBox()
        Me.dgvAdvGear = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.numAdvGear = New System.Windows.Forms.NumericUpDown()
        Me.lblAdvNrGear = New System.Windows.Forms.Label()
        Me.tabAdvAeroData = New System.Windows.Forms.TabPage()
        Me.btnSaveAdvPicCLCd = New System.Windows.Forms.Button()
        Me.btnSaveAdvPicCd = New System.Windows.Forms.Button()
        Me.btnSaveAdvPicCL = New System.Windows.Forms.Button()
        Me.lblAdvClickClCd = New System.Windows.Forms.Label()
        Me.picAdvClCd = New System.Windows.Forms.PictureBox()
        Me.lblAdvClickCd = New System.Windows.Forms.Label()
        Me.picAdvCd = New System.Windows.Forms.PictureBox()
        Me.lblAdvClickCl = New System.Windows.Forms.Label()
        Me.picAdvCl = New System.Windows.Forms.PictureBox()
        Me.lblAdvCdMultiplier = New System.Windows.Forms.Label()
        Me.txtAdvWingCdMultiplier = New System.Windows.Forms.TextBox()
        Me.dgvAdvWingCd = New System.Windows.Forms.DataGridView()
        Me.lblAdvClMultiplier = New System.Windows.Forms.Label()
        Me.txtAdvWingClMultiplier = New System.Windows.Forms.TextBox()
        Me.dgvAdvWingCl = New System.Windows.Forms.DataGridView()
        Me.lblAdvWingNrMach = New System.Windows.Forms.Label()
        Me.dgvAdvMachBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvAdvAlphaBreakpoints = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblAdvWingNrAlpha = New System.Windows.Forms.Label()
        Me.numlblHTS_PodPosX = New System.Windows.Forms.NumericUpDown()
        Me.ttpOldFm = New System.Windows.Forms.ToolTip(Me.components)
        Me.chbBMS432 = New System.Windows.Forms.CheckBox()
        Me.chbBMS433 = New System.Windows.Forms.CheckBox()
        CType(Me.dgvAlphaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWingCl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMain.SuspendLayout()
        Me.tabInfo.SuspendLayout()
        Me.grpAirframeComment.SuspendLayout()
        Me.tabAirframe.SuspendLayout()
        Me.tabAeroData.SuspendLayout()
        CType(Me.dgvLift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picClCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvCyBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvWingCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAeroDataFlaps.SuspendLayout()
        CType(Me.picFlapCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFlapCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFlapCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFlapCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFlapMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFlapAlphaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAeroOptions.SuspendLayout()
        Me.tabRolldata.SuspendLayout()
        CType(Me.trbAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trbAirspeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRoll, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRollQbarBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvRollAlphaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPropulsion.SuspendLayout()
        Me.tabAdvPropulsion.SuspendLayout()
        Me.grpEngOpt.SuspendLayout()
        Me.grpF66.SuspendLayout()
        CType(Me.dgvP23AltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFF_AB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFF_Mil, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFF_Idle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRate.SuspendLayout()
        CType(Me.dgvRateAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpNozzle.SuspendLayout()
        CType(Me.dgvNozzle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNozzleAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvNozzleMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpABThrottle.SuspendLayout()
        CType(Me.dgvABThr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvABThrAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvABThrMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMilThrottle.SuspendLayout()
        CType(Me.dgvMilThr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMilThrAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvMilThrMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpIdleThrottle.SuspendLayout()
        CType(Me.dgvIdleThr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIdleThrAltBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvIdleThrMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFuelFlow3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFuelFlow2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFuelFlow1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabEngine.SuspendLayout()
        Me.tabNozzle.SuspendLayout()
        Me.tabLimiters.SuspendLayout()
        Me.tabVapor.SuspendLayout()
        Me.tabFlightControls.SuspendLayout()
        Me.tabFlaps.SuspendLayout()
        Me.tabGear.SuspendLayout()
        Me.tabBrakes.SuspendLayout()
        Me.tabFuel.SuspendLayout()
        Me.tabAvionics.SuspendLayout()
        Me.tabCounter.SuspendLayout()
        Me.tabWpn.SuspendLayout()
        Me.tabSensors.SuspendLayout()
        Me.tabAI.SuspendLayout()
        Me.tabSound.SuspendLayout()
        Me.tabSoundEngInt.SuspendLayout()
        Me.tabSoundEngExt.SuspendLayout()
        Me.tabSoundAero.SuspendLayout()
        Me.tabLights.SuspendLayout()
        Me.tabSpotLights.SuspendLayout()
        Me.tabViews.SuspendLayout()
        Me.tabModelType.SuspendLayout()
        Me.tabOldFm.SuspendLayout()
        Me.tabAdvFm.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabAdvAirframe.SuspendLayout()
        Me.grpAdvAcUsing.SuspendLayout()
        CType(Me.dgvAdvAcUsing, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvFuelTanks.SuspendLayout()
        CType(Me.dgvFuelTanks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFuelTanks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvAirframe.SuspendLayout()
        Me.tabAdvGear.SuspendLayout()
        Me.grpNoseWheel.SuspendLayout()
        CType(Me.numNosewheelBrakepoints, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvGear2.SuspendLayout()
        CType(Me.dgvAdvGearFunctions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpAdvGear.SuspendLayout()
        CType(Me.dgvAdvGear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numAdvGear, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAdvAeroData.SuspendLayout()
        CType(Me.picAdvClCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAdvCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAdvCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAdvWingCd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAdvWingCl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAdvMachBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvAdvAlphaBreakpoints, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numlblHTS_PodPosX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnBrowse
        '
        Me.btnBrowse.Location = New System.Drawing.Point(12, 12)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 25)
        Me.btnBrowse.TabIndex = 0
        Me.btnBrowse.Text = "Browse"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'txtFilename
        '
        Me.txtFilename.Enabled = False
        Me.txtFilename.Location = New System.Drawing.Point(93, 15)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.Size = New System.Drawing.Size(1086, 20)
        Me.txtFilename.TabIndex = 1
        '
        'lblAircraft
        '
        Me.lblAircraft.AutoSize = True
        Me.lblAircraft.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAircraft.Location = New System.Drawing.Point(336, 39)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(107, 24)
        Me.lblAircraft.TabIndex = 6
        Me.lblAircraft.Text = "lblAircraft"
        '
        'dgvAlphaBreakpoints
        '
        Me.dgvAlphaBreakpoints.AllowUserToAddRows = False
        Me.dgvAlphaBreakpoints.AllowUserToDeleteRows = False
        Me.dgvAlphaBreakpoints.AllowUserToResizeColumns = False
        Me.dgvAlphaBreakpoints.AllowUserToResizeRows = False
        Me.dgvAlphaBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAlphaBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.dgvAlphaBreakpoints.Location = New System.Drawing.Point(23, 333)
        Me.dgvAlphaBreakpoints.MultiSelect = False
        Me.dgvAlphaBreakpoints.Name = "dgvAlphaBreakpoints"
        Me.dgvAlphaBreakpoints.RowHeadersVisible = False
        Me.dgvAlphaBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvAlphaBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvAlphaBreakpoints.TabIndex = 3
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Nr"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 30
        '
        'DataGridViewTextBoxColumn2
        '
        DataGridViewCellStyle33.NullValue = Nothing
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle33
        Me.DataGridViewTextBoxColumn2.HeaderText = "Alpha"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 50
        '
        'dgvMachBreakpoints
        '
        Me.dgvMachBreakpoints.AllowUserToAddRows = False
        Me.dgvMachBreakpoints.AllowUserToDeleteRows = False
        Me.dgvMachBreakpoints.AllowUserToResizeColumns = False
        Me.dgvMachBreakpoints.AllowUserToResizeRows = False
        Me.dgvMachBreakpoints.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMachBreakpoints.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column6})
        Me.dgvMachBreakpoints.Location = New System.Drawing.Point(23, 33)
        Me.dgvMachBreakpoints.MultiSelect = False
        Me.dgvMachBreakpoints.Name = "dgvMachBreakpoints"
        Me.dgvMachBreakpoints.RowHeadersVisible = False
        Me.dgvMachBreakpoints.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgvMachBreakpoints.Size = New System.Drawing.Size(102, 265)
        Me.dgvMachBreakpoints.TabIndex = 2
        '
        'Column7
        '
        Me.Column7.HeaderText = "Nr"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 30
        '
        'Column6
        '
        DataGridViewCellStyle34.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column6.HeaderText = "Mach"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 50
        '
        'lblWingNrAlpha
        '
        Me.lblWingNrAlpha.Location = New System.Drawing.Point(20, 314)
        Me.lblWingNrAlpha.Name = "lblWingNrAlpha"
        Me.lblWingNrAlpha.Size = New System.Drawing.Size(105, 14)
        Me.lblWingNrAlpha.TabIndex = 1
        Me.lblWingNrAlpha.Text = "Alpha breakpts:"
        '
        'lblWingNrMach
        '
        Me.lblWingNrMach.Location = New System.Drawing.Point(20, 14)
        Me.lblWingNrMach.Name = "lblWingNrMach"
        Me.lblWingNrMach.Size = New System.Drawing.Size(105, 14)
        Me.lblWingNrMach.TabIndex = 0
        Me.lblWingNrMach.Text = "Mach breakpts: "
        '
        'dgvWingCl
        '
        Me.dgvWingCl.AllowUserToAddRows = False
        Me.dgvWingCl.AllowUserToDeleteRows = False
        Me.dgvWingCl.AllowUserToResizeColumns = False
        Me.dgvWingCl.AllowUserToResizeRows = False
        Me.dgvWingCl.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvWingCl.Location = New System.Drawing.Point(156, 33)
        Me.dgvWingCl.Name = "dgvWingCl"
        Me.dgvWingCl.RowHeadersVisible = False
        Me.dgvWingCl.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvWingCl.Size = New System.Drawing.Size(314, 265)
        Me.dgvWingCl.TabIndex = 4
        '
        'txtWingClMultiplier
        '
        Me.txtWingClMultiplier.Location = New System.Drawing.Point(279, 11)
        Me.txtWingClMultiplier.Name = "txtWingClMultiplier"
        Me.txtWingClMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtWingClMultiplier.TabIndex = 5
        '
        'lblWingClMultiplier
        '
        Me.lblWingClMultiplier.AutoSize = True
        Me.lblWingClMultiplier.Location = New System.Drawing.Point(183, 13)
        Me.lblWingClMultiplier.Name = "lblWingClMultiplier"
        Me.lblWingClMultiplier.Size = New System.Drawing.Size(90, 14)
        Me.lblWingClMultiplier.TabIndex = 6
        Me.lblWingClMultiplier.Text = "CL table multiplier"
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabInfo)
        Me.tabMain.Controls.Add(Me.tabAirframe)
        Me.tabMain.Controls.Add(Me.tabAeroData)
        Me.tabMain.Controls.Add(Me.tabAeroDataFlaps)
        Me.tabMain.Controls.Add(Me.tabRolldata)
        Me.tabMain.Controls.Add(Me.tabPropulsion)
        Me.tabMain.Controls.Add(Me.tabAdvPropulsion)
        Me.tabMain.Controls.Add(Me.tabEngine)
        Me.tabMain.Controls.Add(Me.tabNozzle)
        Me.tabMain.Controls.Add(Me.tabLimiters)
        Me.tabMain.Controls.Add(Me.tabVapor)
        Me.tabMain.Controls.Add(Me.tabFlightControls)
        Me.tabMain.Controls.Add(Me.tabFlaps)
        Me.tabMain.Controls.Add(Me.tabGear)
        Me.tabMain.Controls.Add(Me.tabBrakes)
        Me.tabMain.Controls.Add(Me.tabFuel)
        Me.tabMain.Controls.Add(Me.tabAvionics)
        Me.tabMain.Controls.Add(Me.tabCounter)
        Me.tabMain.Controls.Add(Me.tabWpn)
        Me.tabMain.Controls.Add(Me.tabSensors)
        Me.tabMain.Controls.Add(Me.tabAI)
        Me.tabMain.Controls.Add(Me.tabSound)
        Me.tabMain.Controls.Add(Me.tabSoundEngInt)
        Me.tabMain.Controls.Add(Me.tabSoundEngExt)
        Me.tabMain.Controls.Add(Me.tabSoundAero)
        Me.tabMain.Controls.Add(Me.tabLights)
        Me.tabMain.Controls.Add(Me.tabSpotLights)
        Me.tabMain.Controls.Add(Me.tabViews)
        Me.tabMain.HotTrack = True
        Me.tabMain.Location = New System.Drawing.Point(2, 5)
        Me.tabMain.Multiline = True
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(1240, 674)
        Me.tabMain.TabIndex = 10
        '
        'tabInfo
        '
        Me.tabInfo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabInfo.Controls.Add(Me.txtRevision)
        Me.tabInfo.Controls.Add(Me.lblRevision)
        Me.tabInfo.Controls.Add(Me.txtAuthor)
        Me.tabInfo.Controls.Add(Me.lblAuthor)
        Me.tabInfo.Controls.Add(Me.txtTitle)
        Me.tabInfo.Controls.Add(Me.lblTitle)
        Me.tabInfo.Controls.Add(Me.grpAirframeComment)
        Me.tabInfo.Location = New System.Drawing.Point(4, 42)
        Me.tabInfo.Name = "tabInfo"
        Me.tabInfo.Size = New System.Drawing.Size(1232, 628)
        Me.tabInfo.TabIndex = 19
        Me.tabInfo.Text = "Info"
        '
        'txtRevision
        '
        Me.txtRevision.Enabled = False
        Me.txtRevision.Location = New System.Drawing.Point(67, 71)
        Me.txtRevision.Name = "txtRevision"
        Me.txtRevision.Size = New System.Drawing.Size(508, 20)
        Me.txtRevision.TabIndex = 109
        '
        'lblRevision
        '
        Me.lblRevision.AutoSize = True
        Me.lblRevision.Location = New System.Drawing.Point(19, 74)
        Me.lblRevision.Name = "lblRevision"
        Me.lblRevision.Size = New System.Drawing.Size(51, 14)
        Me.lblRevision.TabIndex = 108
        Me.lblRevision.Text = "Revision:"
        '
        'txtAuthor
        '
        Me.txtAuthor.Location = New System.Drawing.Point(67, 45)
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.Size = New System.Drawing.Size(508, 20)
        Me.txtAuthor.TabIndex = 107
        '
        'lblAuthor
        '
        Me.lblAuthor.AutoSize = True
        Me.lblAuthor.Location = New System.Drawing.Point(27, 48)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(43, 14)
        Me.lblAuthor.TabIndex = 106
        Me.lblAuthor.Text = "Author:"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(67, 19)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(508, 20)
        Me.txtTitle.TabIndex = 105
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(41, 22)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(29, 14)
        Me.lblTitle.TabIndex = 104
        Me.lblTitle.Text = "Title:"
        '
        'grpAirframeComment
        '
        Me.grpAirframeComment.Controls.Add(Me.txtFirstComment)
        Me.grpAirframeComment.ForeColor = System.Drawing.Color.Black
        Me.grpAirframeComment.Location = New System.Drawing.Point(12, 101)
        Me.grpAirframeComment.Name = "grpAirframeComment"
        Me.grpAirframeComment.Size = New System.Drawing.Size(1209, 494)
        Me.grpAirframeComment.TabIndex = 103
        Me.grpAirframeComment.TabStop = False
        Me.grpAirframeComment.Text = "Comments on top of the file"
        '
        'txtFirstComment
        '
        Me.txtFirstComment.Location = New System.Drawing.Point(6, 19)
        Me.txtFirstComment.Multiline = True
        Me.txtFirstComment.Name = "txtFirstComment"
        Me.txtFirstComment.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFirstComment.Size = New System.Drawing.Size(1197, 469)
        Me.txtFirstComment.TabIndex = 0
        '
        'tabAirframe
        '
        Me.tabAirframe.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabAirframe.Controls.Add(Me.cntAircraft)
        Me.tabAirframe.Location = New System.Drawing.Point(4, 42)
        Me.tabAirframe.Name = "tabAirframe"
        Me.tabAirframe.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAirframe.Size = New System.Drawing.Size(1232, 628)
        Me.tabAirframe.TabIndex = 0
        Me.tabAirframe.Text = "Airframe"
        '
        'cntAircraft
        '
        Me.cntAircraft.BackColor = System.Drawing.Color.WhiteSmoke
        Me.cntAircraft.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cntAircraft.Location = New System.Drawing.Point(2, 2)
        Me.cntAircraft.Name = "cntAircraft"
        Me.cntAircraft.Size = New System.Drawing.Size(1228, 622)
        Me.cntAircraft.TabIndex = 0
        '
        'tabAeroData
        '
        Me.tabAeroData.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tabAeroData.Controls.Add(Me.btnImportAreoData)
        Me.tabAeroData.Controls.Add(Me.btnExportAeroData)
        Me.tabAeroData.Controls.Add(Me.dgvLift)
        Me.tabAeroData.Controls.Add(Me.picLift)
        Me.tabAeroData.Controls.Add(Me.btnSavePicCY)
        Me.tabAeroData.Controls.Add(Me.lblCyGraphInfo)
        Me.tabAeroData.Controls.Add(Me.picCy)
        Me.tabAeroData.Controls.Add(Me.btnClFineGrid)
        Me.tabAeroData.Controls.Add(Me.btnSaveCD)
        Me.tabAeroData.Controls.Add(Me.btnSaveCL)
        Me.tabAeroData.Controls.Add(Me.btnSavePicCLCD)
        Me.tabAeroData.Controls.Add(Me.btnSavePicCD)
        Me.tabAeroData.Controls.Add(Me.btnSavePicCL)
        Me.tabAeroData.Controls.Add(Me.lblClcdGraphInfo)
        Me.tabAeroData.Controls.Add(Me.picClCd)
        Me.tabAeroData.Controls.Add(Me.lblCyBeta)
        Me.tabAeroData.Controls.Add(Me.txtWingCyMultiplier)
        Me.tabAeroData.Controls.Add(Me.dgvCyBeta)
        Me.tabAeroData.Controls.Add(Me.txtInfo)
        Me.tabAeroData.Controls.Add(Me.lblCdGraphInfo)
        Me.tabAeroData.Controls.Add(Me.picCd)
        Me.tabAeroData.Controls.Add(Me.lblWingCdMultiplier)
        Me.tabAeroData.Controls.Add(Me.txtWingCdMultiplier)
        Me.tabAeroData.Controls.Add(Me.dgvWingCd)
        Me.tabAeroData.Controls.Add(Me.lblClGraphInfo)
        Me.tabAeroData.Controls.Add(Me.picCl)
        Me.tabAeroData.Controls.Add(Me.lblWingClMultiplier)
        Me.tabAeroData.Controls.Add(Me.txtWingClMultiplier)
        Me.tabAeroData.Controls.Add(Me.dgvWingCl)
        Me.tabAeroData.Controls.Add(Me.lblWingNrMach)
        Me.tabAeroData.Controls.Add(Me.dgvMachBreakpoints)
        Me.tabAeroData.Controls.Add(Me.dgvAlphaBreakpoints)
        Me.tabAeroData.Controls.Add(Me.lblWingNrAlpha)
        Me.tabAeroData.Location = New System.Drawing.Point(4, 42)
        Me.tabAeroData.Name = "tabAeroData"
        Me.tabAeroData.Padding = New System.Windows.Forms.Padding(3)
        Me.tabAeroData.Size = New System.Drawing.Size(1232, 628)
        Me.tabAeroData.TabIndex = 1
        Me.tabAeroData.Text = "AeroData"
        '
        'btnImportAreoData
        '
        Me.btnImportAreoData.Location = New System.Drawing.Point(745, 92)
        Me.btnImportAreoData.Name = "btnImportAreoData"
        Me.btnImportAreoData.Size = New System.Drawing.Size(103, 23)
        Me.btnImportAreoData.TabIndex = 76
        Me.btnImportAreoData.Text = "Import Aero"
        Me.btnImportAreoData.UseVisualStyleBackColor = True
        '
        'btnExportAeroData
        '
        Me.btnExportAeroData.Location = New System.Drawing.Point(745, 63)
        Me.btnExportAeroData.Name = "btnExportAeroData"
        Me.btnExportAeroData.Size = New System.Drawing.Size(103, 23)
        Me.btnExportAeroData.TabIndex = 75
        Me.btnExportAeroData.Text = "Export Aero"
        Me.btnExportAeroData.UseVisualStyleBackColor = True
        '
        'dgvLift
        '
        Me.dgvLift.AllowUserToAddRows = False
        Me.dgvLift.AllowUserToDeleteRows = False
        Me.dgvLift.AllowUserToResizeColumns = False
        Me.dgvLift.AllowUserToResizeRows = False
        Me.dgvLift.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLift.Location = New System.Drawing.Point(506, 128)
        Me.dgvLift.Name = "dgvLift"
        Me.dgvLift.RowHeadersVisible = False
        Me.dgvLift.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvLift.Size = New System.Drawing.Size(314, 170)
        Me.dgvLift.TabIndex = 31
        Me.dgvLift.Visible = False
        '
        'picLift
        '
        Me.picLift.BackColor = System.Drawing.Color.White
        Me.picLift.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picLift.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picLift.Location = New System.Drawing.Point(1086, 63)
        Me.picLift.Name = "picLift"
        Me.picLift.Size = New System.Drawing.Size(140, 100)
        Me.picLift.TabIndex = 30
        Me.picLift.TabStop = False
        Me.picLift.Visible = False
        '
        'btnSavePicCY
        '
        Me.btnSavePicCY.Location = New System.Drawing.Point(1003, 455)
        Me.btnSavePicCY.Name = "btnSavePicCY"
        Me.btnSavePicCY.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicCY.TabIndex = 29
        Me.btnSavePicCY.Text = "Save CY picture"
        Me.btnSavePicCY.UseVisualStyleBackColor = True
        '
        'lblCyGraphInfo
        '
        Me.lblCyGraphInfo.AutoSize = True
        Me.lblCyGraphInfo.Location = New System.Drawing.Point(857, 439)
        Me.lblCyGraphInfo.Name = "lblCyGraphInfo"
        Me.lblCyGraphInfo.Size = New System.Drawing.Size(98, 14)
        Me.lblCyGraphInfo.TabIndex = 28
        Me.lblCyGraphInfo.Text = "Click to enlarge CY"
        '
        'picCy
        '
        Me.picCy.BackColor = System.Drawing.Color.White
        Me.picCy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCy.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCy.Location = New System.Drawing.Point(854, 455)
        Me.picCy.Name = "picCy"
        Me.picCy.Size = New System.Drawing.Size(140, 100)
        Me.picCy.TabIndex = 27
        Me.picCy.TabStop = False
        '
        'btnClFineGrid
        '
        Me.btnClFineGrid.Location = New System.Drawing.Point(745, 33)
        Me.btnClFineGrid.Name = "btnClFineGrid"
        Me.btnClFineGrid.Size = New System.Drawing.Size(103, 23)
        Me.btnClFineGrid.TabIndex = 26
        Me.btnClFineGrid.Text = "Show Fine Grid"
        Me.btnClFineGrid.UseVisualStyleBackColor = True
        '
        'btnSaveCD
        '
        Me.btnSaveCD.Location = New System.Drawing.Point(395, 308)
        Me.btnSaveCD.Name = "btnSaveCD"
        Me.btnSaveCD.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveCD.TabIndex = 25
        Me.btnSaveCD.Text = "Save CD"
        Me.btnSaveCD.UseVisualStyleBackColor = True
        Me.btnSaveCD.Visible = False
        '
        'btnSaveCL
        '
        Me.btnSaveCL.Location = New System.Drawing.Point(395, 8)
        Me.btnSaveCL.Name = "btnSaveCL"
        Me.btnSaveCL.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveCL.TabIndex = 24
        Me.btnSaveCL.Text = "Save CL"
        Me.btnSaveCL.UseVisualStyleBackColor = True
        Me.btnSaveCL.Visible = False
        '
        'btnSavePicCLCD
        '
        Me.btnSavePicCLCD.Location = New System.Drawing.Point(1003, 312)
        Me.btnSavePicCLCD.Name = "btnSavePicCLCD"
        Me.btnSavePicCLCD.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicCLCD.TabIndex = 23
        Me.btnSavePicCLCD.Text = "Save CL/CD picture"
        Me.btnSavePicCLCD.UseVisualStyleBackColor = True
        '
        'btnSavePicCD
        '
        Me.btnSavePicCD.Location = New System.Drawing.Point(1003, 173)
        Me.btnSavePicCD.Name = "btnSavePicCD"
        Me.btnSavePicCD.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicCD.TabIndex = 22
        Me.btnSavePicCD.Text = "Save CD picture"
        Me.btnSavePicCD.UseVisualStyleBackColor = True
        '
        'btnSavePicCL
        '
        Me.btnSavePicCL.Location = New System.Drawing.Point(1003, 34)
        Me.btnSavePicCL.Name = "btnSavePicCL"
        Me.btnSavePicCL.Size = New System.Drawing.Size(110, 23)
        Me.btnSavePicCL.TabIndex = 21
        Me.btnSavePicCL.Text = "Save CL picture"
        Me.btnSavePicCL.UseVisualStyleBackColor = True
        '
        'lblClcdGraphInfo
        '
        Me.lblClcdGraphInfo.AutoSize = True
        Me.lblClcdGraphInfo.Location = New System.Drawing.Point(857, 296)
        Me.lblClcdGraphInfo.Name = "lblClcdGraphInfo"
        Me.lblClcdGraphInfo.Size = New System.Drawing.Size(119, 14)
        Me.lblClcdGraphInfo.TabIndex = 20
        Me.lblClcdGraphInfo.Text = "Click to enlarge CL / CD"
        '
        'picClCd
        '
        Me.picClCd.BackColor = System.Drawing.Color.White
        Me.picClCd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picClCd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picClCd.Location = New System.Drawing.Point(854, 312)
        Me.picClCd.Name = "picClCd"
        Me.picClCd.Size = New System.Drawing.Size(140, 100)
        Me.picClCd.TabIndex = 19
        Me.picClCd.TabStop = False
        '
        'lblCyBeta
        '
        Me.lblCyBeta.AutoSize = True
        Me.lblCyBeta.Location = New System.Drawing.Point(533, 313)
        Me.lblCyBeta.Name = "lblCyBeta"
        Me.lblCyBeta.Size = New System.Drawing.Size(117, 14)
        Me.lblCyBeta.TabIndex = 18
        Me.lblCyBeta.Text = "CY Beta table multiplier"
        '
        'txtWingCyMultiplier
        '
        Me.txtWingCyMultiplier.Location = New System.Drawing.Point(656, 311)
        Me.txtWingCyMultiplier.Name = "txtWingCyMultiplier"
        Me.txtWingCyMultiplier.Size = New System.Drawing.Size(60, 20)
        Me.txtWingCyMultiplier.TabIndex = 17
        '
        'dgvCyBeta
        '
        Me.dgvCyBeta.AllowUserToAddRows = False
        Me.dgvCyBeta.AllowUserToDeleteRows = False
        Me.dgvCyBeta.AllowUserToResizeColumns = False
        Me.dgvCyBeta.AllowUserToResizeRows = False
        Me.dgvCyBeta.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvCyBeta.Location = New System.Drawing.Point(506, 333)
        Me.dgvCyBeta.Name = "dgvCyBeta"
        Me.dgvCyBeta.RowHeadersVisible = False
        Me.dgvCyBeta.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvCyBeta.Size = New System.Drawing.Size(314, 265)
        Me.dgvCyBeta.TabIndex = 16
        '
        'txtInfo
        '
        Me.txtInfo.Location = New System.Drawing.Point(506, 34)
        Me.txtInfo.Multiline = True
        Me.txtInfo.Name = "txtInfo"
        Me.txtInfo.Size = New System.Drawing.Size(180, 77)
        Me.txtInfo.TabIndex = 15
        Me.txtInfo.Text = "In the CL and CD table, the ""graph"" value decides if the line is drawn in the gra" & _
    "ph. Value 1 will draw the line. This can be changed by clicking the cell."
        '
        'lblCdGraphInfo
        '
        Me.lblCdGraphInfo.AutoSize = True
        Me.lblCdGraphInfo.Location = New System.Drawing.Point(857, 157)
        Me.lblCdGraphInfo.Name = "lblCdGraphInfo"
        Me.lblCdGraphInfo.Size = New System.Drawing.Size(130, 14)
        Me.lblCdGraphInfo.TabIndex = 13
        Me.lblCdGraphInfo.Text = "Click to enlarge CD / AOA"
        '
        'picCd
        '
        Me.picCd.BackColor = System.Drawing.Color.White
        Me.picCd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picCd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picCd.Location = New System.Drawing.Point(854, 173)
        Me.picCd.Name = "picCd"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
