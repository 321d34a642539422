Partial Class Frm3HardCost
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm3HardCost))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxtDFlooring = New System.Windows.Forms.TextBox()
        Me.TxtDMiscLabor = New System.Windows.Forms.TextBox()
        Me.TxtDCabs = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtDPlumbLines = New System.Windows.Forms.TextBox()
        Me.TxtDDumster = New System.Windows.Forms.TextBox()
        Me.TxtDRemoveGas = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.TxtDRemoveEle = New System.Windows.Forms.TextBox()
        Me.TxtDAuxilaryBuild = New System.Windows.Forms.TextBox()
        Me.TxtDEle = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtDLandscape = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtDCeramic = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtDFoundation = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TxtDSheetrock = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtDFraming = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtTotalDemo = New System.Windows.Forms.TextBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.CBDRoadOpen = New System.Windows.Forms.CheckBox()
        Me.CBDBuilding = New System.Windows.Forms.CheckBox()
        Me.CBDWetlands = New System.Windows.Forms.CheckBox()
        Me.CBDPropLine = New System.Windows.Forms.CheckBox()
        Me.CBDSeptic = New System.Windows.Forms.CheckBox()
        Me.CBDWater = New System.Windows.Forms.CheckBox()
        Me.CBDEledisconnect = New System.Windows.Forms.CheckBox()
        Me.CBDPhone = New System.Windows.Forms.CheckBox()
        Me.CBCallDig = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TxtTotalExcavation = New System.Windows.Forms.TextBox()
        Me.LBLHardCost = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtLFeatures = New System.Windows.Forms.TextBox()
        Me.TxtLWalls = New System.Windows.Forms.TextBox()
        Me.TxtLPavers = New System.Windows.Forms.TextBox()
        Me.TxtLPlantings = New System.Windows.Forms.TextBox()
        Me.TxtLandscapeRepairs = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtEDriveReplace = New System.Windows.Forms.TextBox()
        Me.TxtEGasTrench = New System.Windows.Forms.TextBox()
        Me.TxtEEleTrench = New System.Windows.Forms.TextBox()
        Me.TxtESonotubes = New System.Windows.Forms.TextBox()
        Me.TxtEFootingDrain = New System.Windows.Forms.TextBox()
        Me.TxtEBackFill = New System.Windows.Forms.TextBox()
        Me.TxtESlabFill = New System.Windows.Forms.TextBox()
        Me.TxtEExcavation = New System.Windows.Forms.TextBox()
        Me.TxtEtree = New System.Windows.Forms.TextBox()
        Me.TxtEReplaceSeptic = New System.Windows.Forms.TextBox()
        Me.TxtEReplaceWaterMain = New System.Windows.Forms.TextBox()
        Me.TxtEExpandSeptic = New System.Windows.Forms.TextBox()
        Me.TxtEWaterTrench = New System.Windows.Forms.TextBox()
        Me.TxtERemoveOilTank = New System.Windows.Forms.TextBox()
        Me.TxtEWaterProof = New System.Windows.Forms.TextBox()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TxtTotalFoundation = New System.Windows.Forms.TextBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.TxtNewSonotube = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TxtNewFooting = New System.Windows.Forms.TextBox()
        Me.TxtNewWalls = New System.Windows.Forms.TextBox()
        Me.TxtNewSlab = New System.Windows.Forms.TextBox()
        Me.TxtNewTooth = New System.Windows.Forms.TextBox()
        Me.TxtNewStoop = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TxtGarageDoors = New System.Windows.Forms.TextBox()
        Me.TxtExtDoors = New System.Windows.Forms.TextBox()
        Me.TxtNewWindows = New System.Windows.Forms.TextBox()
        Me.TxtReplacementWindows = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TxtReplaceIntStairs = New System.Windows.Forms.TextBox()
        Me.TxtDeckLumber = New System.Windows.Forms.TextBox()
        Me.TxtDeckLabor = New System.Windows.Forms.TextBox()
        Me.TxtMiscLumber = New System.Windows.Forms.TextBox()
        Me.TxtSteelBeam = New System.Windows.Forms.TextBox()
        Me.TxtTrusses = New System.Windows.Forms.TextBox()
        Me.TxtFramingLumber = New System.Windows.Forms.TextBox()
        Me.TxtFramingLabor = New System.Windows.Forms.TextBox()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.TxtFSumpPump = New System.Windows.Forms.TextBox()
        Me.TxtFWaterProof = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TxtFCapExistSlab = New System.Windows.Forms.TextBox()
        Me.TxtFExistStoopRepair = New System.Windows.Forms.TextBox()
        Me.TxtFCutOpening = New System.Windows.Forms.TextBox()
        Me.TxtFexistSlab = New System.Windows.Forms.TextBox()
        Me.TxtFExistWalls = New System.Windows.Forms.TextBox()
        Me.TxtFexistFooting = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TxtTotalRoof = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TxtNewGutter = New System.Windows.Forms.TextBox()
        Me.TxtRemoveOldGutter = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TxtUnderInsulation = New System.Windows.Forms.TextBox()
        Me.TxtReplaceExistShutters = New System.Windows.Forms.TextBox()
        Me.TxtRemoveOldSiding = New System.Windows.Forms.TextBox()
        Me.TxtSidingLabor = New System.Windows.Forms.TextBox()
        Me.TxtSidingMaterial = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TxtRoofDeckRepairs = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtRemoveOldRoof = New System.Windows.Forms.TextBox()
        Me.TxtRoofLabor = New System.Windows.Forms.TextBox()
        Me.TxtRoofMaterial = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TxtTotalMechanicals = New System.Windows.Forms.TextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TxtACChase = New System.Windows.Forms.TextBox()
        Me.TxtACcomplete = New System.Windows.Forms.TextBox()
        Me.TxtACrough = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TxtEleFloorHeat = New System.Windows.Forms.TextBox()
        Me.TxtRemoveReplaceWiring = New System.Windows.Forms.TextBox()
        Me.TxtElePanelReplace = New System.Windows.Forms.TextBox()
        Me.TxtEleServiceReplace = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TxtChimneyReplace = New System.Windows.Forms.TextBox()
        Me.TxtChimneyLiner = New System.Windows.Forms.TextBox()
        Me.TxtNewHeatLines = New System.Windows.Forms.TextBox()
        Me.TxtBaseBoardReplace = New System.Windows.Forms.TextBox()
        Me.TxtFurnaceRepair = New System.Windows.Forms.TextBox()
        Me.TxtFurnaceReplace = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TxtReplaceGas = New System.Windows.Forms.TextBox()
        Me.TxtReplaceDamagedWaste = New System.Windows.Forms.TextBox()
        Me.TxtReplaceDamagedPipes = New System.Windows.Forms.TextBox()
        Me.TxtWellTank = New System.Windows.Forms.TextBox()
        Me.TxtWellPump = New System.Windows.Forms.TextBox()
        Me.TxtFixtures = New System.Windows.Forms.TextBox()
        Me.TxtWaterMeter = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TxtTotalInsulation = New System.Windows.Forms.TextBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.TxtTapeNspackel = New System.Windows.Forms.TextBox()
        Me.TxtSheetrockLab = New System.Windows.Forms.TextBox()
        Me.TxtSheetrockMat = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TxtFireCaulk = New System.Windows.Forms.TextBox()
        Me.TxtInsulationFoam = New System.Windows.Forms.TextBox()
        Me.TxtInsulationFiberglass = New System.Windows.Forms.TextBox()
        Me.TxtInsulationLabor = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TxtTotalTrim = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.TxtExtPaintLab = New System.Windows.Forms.TextBox()
        Me.TxtExtPaintMat = New System.Windows.Forms.TextBox()
        Me.TxtCaulk = New System.Windows.Forms.TextBox()
        Me.TxtPaintLabor = New System.Windows.Forms.TextBox()
        Me.TxtPaintMat = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.TxtCabinetLabor = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMedCab = New System.Windows.Forms.TextBox()
        Me.TxtBathTops = New System.Windows.Forms.TextBox()
        Me.TxtBathCab = New System.Windows.Forms.TextBox()
        Me.TxtKitTops = New System.Windows.Forms.TextBox()
        Me.TxtKitCab = New System.Windows.Forms.TextBox()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.TxtRailings = New System.Windows.Forms.TextBox()
        Me.TxtTrimLabor = New System.Windows.Forms.TextBox()
        Me.TxtWindowExtensions = New System.Windows.Forms.TextBox()
        Me.TxtIntDoors = New System.Windows.Forms.TextBox()
        Me.TxtMouldings = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TxtTotalFloorFinish = New System.Windows.Forms.TextBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.TxtCeramicLab = New System.Windows.Forms.TextBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.TxtCeramicMaterial = New System.Windows.Forms.TextBox()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.TxtVinylFloor = New System.Windows.Forms.TextBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.TxtRefinishOakFloor = New System.Windows.Forms.TextBox()
        Me.TxtInstallNewOak = New System.Windows.Forms.TextBox()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.TxtCarpeting = New System.Windows.Forms.TextBox()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TxtTotalService = New System.Windows.Forms.TextBox()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtFinalClean = New System.Windows.Forms.TextBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.TxtClosetSystem = New System.Windows.Forms.TextBox()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.TxtServiceWorkMaterial = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TxtServiceMechWarranty = New System.Windows.Forms.TextBox()
        Me.TxtServiceMechFinal = New System.Windows.Forms.TextBox()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.TxtAppDrier = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.TxtAppWasher = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TxtAppRefridg = New System.Windows.Forms.TextBox()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.TxtAppDishWash = New System.Windows.Forms.TextBox()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.TxtAppHood = New System.Windows.Forms.TextBox()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.TxtAppRange = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.TabPage13.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.MinimumSize = New System.Drawing.Size(516, 234)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(741, 452)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox28)
        Me.TabPage1.Controls.Add(Me.TxtTotalDemo)
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(733, 408)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Demo"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label21)
        Me.GroupBox28.Controls.Add(Me.Label22)
        Me.GroupBox28.Controls.Add(Me.Label23)
        Me.GroupBox28.Controls.Add(Me.Label24)
        Me.GroupBox28.Controls.Add(Me.Label25)
        Me.GroupBox28.Controls.Add(Me.TxtDFlooring)
        Me.GroupBox28.Controls.Add(Me.TxtDMiscLabor)
        Me.GroupBox28.Controls.Add(Me.TxtDCabs)
        Me.GroupBox28.Controls.Add(Me.Label26)
        Me.GroupBox28.Controls.Add(Me.TxtDPlumbLines)
        Me.GroupBox28.Controls.Add(Me.TxtDDumster)
        Me.GroupBox28.Controls.Add(Me.TxtDRemoveGas)
        Me.GroupBox28.Controls.Add(Me.Label27)
        Me.GroupBox28.Controls.Add(Me.TxtDRemoveEle)
        Me.GroupBox28.Controls.Add(Me.TxtDAuxilaryBuild)
        Me.GroupBox28.Controls.Add(Me.TxtDEle)
        Me.GroupBox28.Controls.Add(Me.Label28)
        Me.GroupBox28.Controls.Add(Me.Label20)
        Me.GroupBox28.Controls.Add(Me.TxtDLandscape)
        Me.GroupBox28.Controls.Add(Me.Label19)
        Me.GroupBox28.Controls.Add(Me.TxtDCeramic)
        Me.GroupBox28.Controls.Add(Me.Label18)
        Me.GroupBox28.Controls.Add(Me.TxtDFoundation)
        Me.GroupBox28.Controls.Add(Me.Label17)
        Me.GroupBox28.Controls.Add(Me.TxtDSheetrock)
        Me.GroupBox28.Controls.Add(Me.Label16)
        Me.GroupBox28.Controls.Add(Me.TxtDFraming)
        Me.GroupBox28.Controls.Add(Me.Label15)
        Me.GroupBox28.Location = New System.Drawing.Point(8, 6)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(466, 213)
        Me.GroupBox28.TabIndex = 34
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Demo"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(251, 25)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "Ceramic"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(251, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(56, 13)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Sheetrock"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(251, 77)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(44, 13)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Framing"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(251, 103)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 13)
        Me.Label24.TabIndex = 9
        Me.Label24.Text = "Foundation "
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(251, 129)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 13)
        Me.Label25.TabIndex = 10
        Me.Label25.Text = "Landscaping"
        '
        'TxtDFlooring
        '
        Me.TxtDFlooring.Location = New System.Drawing.Point(149, 151)
        Me.TxtDFlooring.Name = "TxtDFlooring"
        Me.TxtDFlooring.Size = New System.Drawing.Size(77, 20)
        Me.TxtDFlooring.TabIndex = 19
        '
        'TxtDMiscLabor
        '
        Me.TxtDMiscLabor.Location = New System.Drawing.Point(149, 181)
        Me.TxtDMiscLabor.Name = "TxtDMiscLabor"
        Me.TxtDMiscLabor.Size = New System.Drawing.Size(77, 20)
        Me.TxtDMiscLabor.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.TxtDMiscLabor, "Load dumpsters or cleaning debris from site.")
        '
        'TxtDCabs
        '
        Me.TxtDCabs.Location = New System.Drawing.Point(149, 125)
        Me.TxtDCabs.Name = "TxtDCabs"
        Me.TxtDCabs.Size = New System.Drawing.Size(77, 20)
        Me.TxtDCabs.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(251, 155)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(87, 13)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "Auxilary buildings"
        '
        'TxtDPlumbLines
        '
        Me.TxtDPlumbLines.Location = New System.Drawing.Point(149, 99)
        Me.TxtDPlumbLines.Name = "TxtDPlumbLines"
        Me.TxtDPlumbLines.Size = New System.Drawing.Size(77, 20)
        Me.TxtDPlumbLines.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TxtDPlumbLines, "total to remove the plumbing, Fixtures, Furnace, Supply and waste lines.")
        '
        'TxtDDumster
        '
        Me.TxtDDumster.Location = New System.Drawing.Point(364, 177)
        Me.TxtDDumster.Name = "TxtDDumster"
        Me.TxtDDumster.Size = New System.Drawing.Size(77, 20)
        Me.TxtDDumster.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.TxtDDumster, "Total number of dumpsters needed multiplied by the cost per dumpster.")
        '
        'TxtDRemoveGas
        '
        Me.TxtDRemoveGas.Location = New System.Drawing.Point(149, 73)
        Me.TxtDRemoveGas.Name = "TxtDRemoveGas"
        Me.TxtDRemoveGas.Size = New System.Drawing.Size(77, 20)
        Me.TxtDRemoveGas.TabIndex = 16
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(251, 181)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(57, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Dumpsters"
        '
        'TxtDRemoveEle
        '
        Me.TxtDRemoveEle.Location = New System.Drawing.Point(149, 47)
        Me.TxtDRemoveEle.Name = "TxtDRemoveEle"
        Me.TxtDRemoveEle.Size = New System.Drawing.Size(77, 20)
        Me.TxtDRemoveEle.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.TxtDRemoveEle, "total labor and material to remove the existing electrical service and meter pan.")
        '
        'TxtDAuxilaryBuild
        '
        Me.TxtDAuxilaryBuild.Location = New System.Drawing.Point(364, 151)
        Me.TxtDAuxilaryBuild.Name = "TxtDAuxilaryBuild"
        Me.TxtDAuxilaryBuild.Size = New System.Drawing.Size(77, 20)
        Me.TxtDAuxilaryBuild.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.TxtDAuxilaryBuild, "Sheds, Garages.")
        '
        'TxtDEle
        '
        Me.TxtDEle.Location = New System.Drawing.Point(149, 21)
        Me.TxtDEle.Name = "TxtDEle"
        Me.TxtDEle.Size = New System.Drawing.Size(77, 20)
        Me.TxtDEle.TabIndex = 14
        Me.ToolTip1.SetToolTip(Me.TxtDEle, "Total labor and material to demo old electrical.")
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(6, 184)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(98, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "Miscellanous Labor"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 155)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 5
        Me.Label20.Text = "Flooring"
        '
        'TxtDLandscape
        '
        Me.TxtDLandscape.Location = New System.Drawing.Point(364, 125)
        Me.TxtDLandscape.Name = "TxtDLandscape"
        Me.TxtDLandscape.Size = New System.Drawing.Size(77, 20)
        Me.TxtDLandscape.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.TxtDLandscape, "Remove or move plantings away from work area.")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 129)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 4
        Me.Label19.Text = "Cabinets and Tops"
        '
        'TxtDCeramic
        '
        Me.TxtDCeramic.Location = New System.Drawing.Point(364, 21)
        Me.TxtDCeramic.Name = "TxtDCeramic"
        Me.TxtDCeramic.Size = New System.Drawing.Size(77, 20)
        Me.TxtDCeramic.TabIndex = 20
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 103)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(50, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Plumbing"
        '
        'TxtDFoundation
        '
        Me.TxtDFoundation.Location = New System.Drawing.Point(364, 99)
        Me.TxtDFoundation.Name = "TxtDFoundation"
        Me.TxtDFoundation.Size = New System.Drawing.Size(77, 20)
        Me.TxtDFoundation.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.TxtDFoundation, "Total cost to demo foundation.")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 77)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(111, 13)
        Me.Label17.TabIndex = 2
        Me.Label17.Text = "Remove Gas Service "
        '
        'TxtDSheetrock
        '
        Me.TxtDSheetrock.Location = New System.Drawing.Point(364, 47)
        Me.TxtDSheetrock.Name = "TxtDSheetrock"
        Me.TxtDSheetrock.Size = New System.Drawing.Size(77, 20)
        Me.TxtDSheetrock.TabIndex = 21
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 51)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(124, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Remove Electric Service"
        '
        'TxtDFraming
        '
        Me.TxtDFraming.Location = New System.Drawing.Point(364, 73)
        Me.TxtDFraming.Name = "TxtDFraming"
        Me.TxtDFraming.Size = New System.Drawing.Size(77, 20)
        Me.TxtDFraming.TabIndex = 22
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 25)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 13)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Electrical"
        '
        'TxtTotalDemo
        '
        Me.TxtTotalDemo.Location = New System.Drawing.Point(618, 380)
        Me.TxtTotalDemo.Name = "TxtTotalDemo"
        Me.TxtTotalDemo.ReadOnly = True
        Me.TxtTotalDemo.Size = New System.Drawing.Size(107, 20)
        Me.TxtTotalDemo.TabIndex = 33
        Me.TxtTotalDemo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalDemo, "Total Excavation cost")
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CBDRoadOpen)
        Me.GroupBox24.Controls.Add(Me.CBDBuilding)
        Me.GroupBox24.Controls.Add(Me.CBDWetlands)
        Me.GroupBox24.Controls.Add(Me.CBDPropLine)
        Me.GroupBox24.Controls.Add(Me.CBDSeptic)
        Me.GroupBox24.Controls.Add(Me.CBDWater)
        Me.GroupBox24.Controls.Add(Me.CBDEledisconnect)
        Me.GroupBox24.Controls.Add(Me.CBDPhone)
        Me.GroupBox24.Controls.Add(Me.CBCallDig)
        Me.GroupBox24.Location = New System.Drawing.Point(480, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(245, 242)
        Me.GroupBox24.TabIndex = 32
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Check List"
        Me.ToolTip1.SetToolTip(Me.GroupBox24, "Check all that apply to your project.")
        '
        'CBDRoadOpen
        '
        Me.CBDRoadOpen.AutoSize = True
        Me.CBDRoadOpen.Location = New System.Drawing.Point(33, 62)
        Me.CBDRoadOpen.Name = "CBDRoadOpen"
        Me.CBDRoadOpen.Size = New System.Drawing.Size(132, 17)
        Me.CBDRoadOpen.TabIndex = 10
        Me.CBDRoadOpen.Text = "Road Opening Permits"
        Me.CBDRoadOpen.UseVisualStyleBackColor = True
        '
        'CBDBuilding
        '
        Me.CBDBuilding.AutoSize = True
        Me.CBDBuilding.Location = New System.Drawing.Point(33, 177)
        Me.CBDBuilding.Name = "CBDBuilding"
        Me.CBDBuilding.Size = New System.Drawing.Size(95, 17)
        Me.CBDBuilding.TabIndex = 9
        Me.CBDBuilding.Text = "Building Permit"
        Me.CBDBuilding.UseVisualStyleBackColor = True
        '
        'CBDWetlands
        '
        Me.CBDWetlands.AutoSize = True
        Me.CBDWetlands.Location = New System.Drawing.Point(33, 224)
        Me.CBDWetlands.Name = "CBDWetlands"
        Me.CBDWetlands.Size = New System.Drawing.Size(194, 17)
        Me.CBDWetlands.TabIndex = 8
        Me.CBDWetlands.Text = "Locate Federal and State Wetlands"
        Me.CBDWetlands.UseVisualStyleBackColor = True
        '
        'CBDPropLine
        '
        Me.CBDPropLine.AutoSize = True
        Me.CBDPropLine.Location = New System.Drawing.Point(33, 200)
        Me.CBDPropLine.Name = "CBDPropLine"
        Me.CBDPropLine.Size = New System.Drawing.Size(129, 17)
        Me.CBDPropLine.TabIndex = 7
        Me.CBDPropLine.Text = "Locate Property Lines"
        Me.CBDPropLine.UseVisualStyleBackColor = True
        '
        'CBDSeptic
        '
        Me.CBDSeptic.AutoSize = True
        Me.CBDSeptic.Location = New System.Drawing.Point(33, 154)
        Me.CBDSeptic.Name = "CBDSeptic"
        Me.CBDSeptic.Size = New System.Drawing.Size(137, 17)
        Me.CBDSeptic.TabIndex = 5
        Me.CBDSeptic.Text = "Locate Existing Septic?"
        Me.CBDSeptic.UseVisualStyleBackColor = True
        '
        'CBDWater
        '
        Me.CBDWater.AutoSize = True
        Me.CBDWater.Location = New System.Drawing.Point(33, 131)
        Me.CBDWater.Name = "CBDWater"
        Me.CBDWater.Size = New System.Drawing.Size(179, 17)
        Me.CBDWater.TabIndex = 4
        Me.CBDWater.Text = "Water turned off (Except Winter)"
        Me.CBDWater.UseVisualStyleBackColor = True
        '
        'CBDEledisconnect
        '
        Me.CBDEledisconnect.AutoSize = True
        Me.CBDEledisconnect.Location = New System.Drawing.Point(33, 108)
        Me.CBDEledisconnect.Name = "CBDEledisconnect"
        Me.CBDEledisconnect.Size = New System.Drawing.Size(186, 17)
        Me.CBDEledisconnect.TabIndex = 3
        Me.CBDEledisconnect.Text = "Ele Disconnected (Except Winter)"
        Me.CBDEledisconnect.UseVisualStyleBackColor = True
        '
        'CBDPhone
        '
        Me.CBDPhone.AutoSize = True
        Me.CBDPhone.Location = New System.Drawing.Point(33, 85)
        Me.CBDPhone.Name = "CBDPhone"
        Me.CBDPhone.Size = New System.Drawing.Size(164, 17)
        Me.CBDPhone.TabIndex = 2
        Me.CBDPhone.Text = "Phone / Cable Disconnected"
        Me.CBDPhone.UseVisualStyleBackColor = True
        '
        'CBCallDig
        '
        Me.CBCallDig.AutoSize = True
        Me.CBCallDig.Location = New System.Drawing.Point(33, 39)
        Me.CBCallDig.Name = "CBCallDig"
        Me.CBCallDig.Size = New System.Drawing.Size(142, 17)
        Me.CBCallDig.TabIndex = 0
        Me.CBCallDig.Text = "Call Before You Dig, 811"
        Me.CBCallDig.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TxtTotalExcavation)
        Me.TabPage2.Controls.Add(Me.LBLHardCost)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(733, 408)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Excavation"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TxtTotalExcavation
        '
        Me.TxtTotalExcavation.Location = New System.Drawing.Point(582, 380)
        Me.TxtTotalExcavation.Name = "TxtTotalExcavation"
        Me.TxtTotalExcavation.ReadOnly = True
        Me.TxtTotalExcavation.Size = New System.Drawing.Size(145, 20)
        Me.TxtTotalExcavation.TabIndex = 34
        Me.TxtTotalExcavation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalExcavation, "Total Excavation Cost")
        '
        'LBLHardCost
        '
        Me.LBLHardCost.ForeColor = System.Drawing.Color.Red
        Me.LBLHardCost.Location = New System.Drawing.Point(526, 190)
        Me.LBLHardCost.Name = "LBLHardCost"
        Me.LBLHardCost.Size = New System.Drawing.Size(194, 24)
        Me.LBLHardCost.TabIndex = 33
        Me.LBLHardCost.Text = "Call before you dig,  Nation wide  811"
        Me.LBLHardCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtLFeatures)
        Me.GroupBox2.Controls.Add(Me.TxtLWalls)
        Me.GroupBox2.Controls.Add(Me.TxtLPavers)
        Me.GroupBox2.Controls.Add(Me.TxtLPlantings)
        Me.GroupBox2.Controls.Add(Me.TxtLandscapeRepairs)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Location = New System.Drawing.Point(506, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 164)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Landscaping"
        '
        'TxtLFeatures
        '
        Me.TxtLFeatures.Location = New System.Drawing.Point(119, 125)
        Me.TxtLFeatures.Name = "TxtLFeatures"
        Me.TxtLFeatures.Size = New System.Drawing.Size(74, 20)
        Me.TxtLFeatures.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.TxtLFeatures, "Landscaping features.")
        '
        'TxtLWalls
        '
        Me.TxtLWalls.Location = New System.Drawing.Point(119, 101)
        Me.TxtLWalls.Name = "TxtLWalls"
        Me.TxtLWalls.Size = New System.Drawing.Size(74, 20)
        Me.TxtLWalls.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.TxtLWalls, "Landscaping retaining walls.")
        '
        'TxtLPavers
        '
        Me.TxtLPavers.Location = New System.Drawing.Point(119, 77)
        Me.TxtLPavers.Name = "TxtLPavers"
        Me.TxtLPavers.Size = New System.Drawing.Size(74, 20)
        Me.TxtLPavers.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TxtLPavers, "Landscaping pavers")
        '
        'TxtLPlantings
        '
        Me.TxtLPlantings.Location = New System.Drawing.Point(119, 53)
        Me.TxtLPlantings.Name = "TxtLPlantings"
        Me.TxtLPlantings.Size = New System.Drawing.Size(74, 20)
        Me.TxtLPlantings.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.TxtLPlantings, "New plants")
        '
        'TxtLandscapeRepairs
        '
        Me.TxtLandscapeRepairs.Location = New System.Drawing.Point(119, 29)
        Me.TxtLandscapeRepairs.Name = "TxtLandscapeRepairs"
        Me.TxtLandscapeRepairs.Size = New System.Drawing.Size(74, 20)
        Me.TxtLandscapeRepairs.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TxtLandscapeRepairs, "Patch any landscaping damage to the plantings.")
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(20, 32)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(43, 13)
        Me.Label50.TabIndex = 18
        Me.Label50.Text = "Repairs"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(20, 56)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 13)
        Me.Label46.TabIndex = 14
        Me.Label46.Text = "Plantings"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(20, 80)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 13)
        Me.Label47.TabIndex = 15
        Me.Label47.Text = "Pavers"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(20, 128)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(48, 13)
        Me.Label49.TabIndex = 17
        Me.Label49.Text = "Features"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(20, 104)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 13)
        Me.Label48.TabIndex = 16
        Me.Label48.Text = "Walls"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtEDriveReplace)
        Me.GroupBox1.Controls.Add(Me.TxtEGasTrench)
        Me.GroupBox1.Controls.Add(Me.TxtEEleTrench)
        Me.GroupBox1.Controls.Add(Me.TxtESonotubes)
        Me.GroupBox1.Controls.Add(Me.TxtEFootingDrain)
        Me.GroupBox1.Controls.Add(Me.TxtEBackFill)
        Me.GroupBox1.Controls.Add(Me.TxtESlabFill)
        Me.GroupBox1.Controls.Add(Me.TxtEExcavation)
        Me.GroupBox1.Controls.Add(Me.TxtEtree)
        Me.GroupBox1.Controls.Add(Me.TxtEReplaceSeptic)
        Me.GroupBox1.Controls.Add(Me.TxtEReplaceWaterMain)
        Me.GroupBox1.Controls.Add(Me.TxtEExpandSeptic)
        Me.GroupBox1.Controls.Add(Me.TxtEWaterTrench)
        Me.GroupBox1.Controls.Add(Me.TxtERemoveOilTank)
        Me.GroupBox1.Controls.Add(Me.TxtEWaterProof)
        Me.GroupBox1.Controls.Add(Me.Label154)
        Me.GroupBox1.Controls.Add(Me.Label106)
        Me.GroupBox1.Controls.Add(Me.Label85)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Label38)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(489, 241)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Excavation"
        '
        'TxtEDriveReplace
        '
        Me.TxtEDriveReplace.Location = New System.Drawing.Point(391, 150)
        Me.TxtEDriveReplace.Name = "TxtEDriveReplace"
        Me.TxtEDriveReplace.Size = New System.Drawing.Size(77, 20)
        Me.TxtEDriveReplace.TabIndex = 30
        Me.ToolTip1.SetToolTip(Me.TxtEDriveReplace, "Total labor and material to remove and replace the rriveway.")
        '
        'TxtEGasTrench
        '
        Me.TxtEGasTrench.Location = New System.Drawing.Point(391, 100)
        Me.TxtEGasTrench.Name = "TxtEGasTrench"
        Me.TxtEGasTrench.Size = New System.Drawing.Size(77, 20)
        Me.TxtEGasTrench.TabIndex = 29
        Me.ToolTip1.SetToolTip(Me.TxtEGasTrench, "Total cost to excavate and backfill new gas service trench.")
        '
        'TxtEEleTrench
        '
        Me.TxtEEleTrench.Location = New System.Drawing.Point(391, 50)
        Me.TxtEEleTrench.Name = "TxtEEleTrench"
        Me.TxtEEleTrench.Size = New System.Drawing.Size(77, 20)
        Me.TxtEEleTrench.TabIndex = 28
        Me.ToolTip1.SetToolTip(Me.TxtEEleTrench, "New electrical Service trench with backfill.")
        '
        'TxtESonotubes
        '
        Me.TxtESonotubes.Location = New System.Drawing.Point(154, 175)
        Me.TxtESonotubes.Name = "TxtESonotubes"
        Me.TxtESonotubes.Size = New System.Drawing.Size(77, 20)
        Me.TxtESonotubes.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.TxtESonotubes, "Total cost to install sonotubes for the deck or stairs.")
        '
        'TxtEFootingDrain
        '
        Me.TxtEFootingDrain.Location = New System.Drawing.Point(154, 125)
        Me.TxtEFootingDrain.Name = "TxtEFootingDrain"
        Me.TxtEFootingDrain.Size = New System.Drawing.Size(77, 20)
        Me.TxtEFootingDrain.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.TxtEFootingDrain, "Total cost for labor and materials to install the footing drains.")
        '
        'TxtEBackFill
        '
        Me.TxtEBackFill.Location = New System.Drawing.Point(154, 100)
        Me.TxtEBackFill.Name = "TxtEBackFill"
        Me.TxtEBackFill.Size = New System.Drawing.Size(77, 20)
        Me.TxtEBackFill.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.TxtEBackFill, "Total cost to backfill the new foundation.")
        '
        'TxtESlabFill
        '
        Me.TxtESlabFill.Location = New System.Drawing.Point(154, 75)
        Me.TxtESlabFill.Name = "TxtESlabFill"
        Me.TxtESlabFill.Size = New System.Drawing.Size(77, 20)
        Me.TxtESlabFill.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.TxtESlabFill, "Total underslab fill cost, Material and installation and compaction.")
        '
        'TxtEExcavation
        '
        Me.TxtEExcavation.Location = New System.Drawing.Point(154, 50)
        Me.TxtEExcavation.Name = "TxtEExcavation"
        Me.TxtEExcavation.Size = New System.Drawing.Size(77, 20)
        Me.TxtEExcavation.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.TxtEExcavation, "Total cost to excavate new foundation or addition foundation. Heavy machinery work" & _
        ".")
        '
        'TxtEtree
        '
        Me.TxtEtree.Location = New System.Drawing.Point(154, 25)
        Me.TxtEtree.Name = "TxtEtree"
        Me.TxtEtree.Size = New System.Drawing.Size(77, 20)
        Me.TxtEtree.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.TxtEtree, "Total cost to remove trees.")
        '
        'TxtEReplaceSeptic
        '
        Me.TxtEReplaceSeptic.Location = New System.Drawing.Point(391, 200)
        Me.TxtEReplaceSeptic.Name = "TxtEReplaceSeptic"
        Me.TxtEReplaceSeptic.Size = New System.Drawing.Size(77, 20)
        Me.TxtEReplaceSeptic.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.TxtEReplaceSeptic, "Total cost to replace the septic system if it's been deemed to be in failure. Sept" & _
        "ic systems are meant to last approx 25 years.")
        '
        'TxtEReplaceWaterMain
        '
        Me.TxtEReplaceWaterMain.Location = New System.Drawing.Point(391, 175)
        Me.TxtEReplaceWaterMain.Name = "TxtEReplaceWaterMain"
        Me.TxtEReplaceWaterMain.Size = New System.Drawing.Size(77, 20)
        Me.TxtEReplaceWaterMain.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.TxtEReplaceWaterMain, "Plumbing work to install new water line from well or municipal water supply. Munic" & _
        "ipal may require permits and road opening permits.")
        '
        'TxtEExpandSeptic
        '
        Me.TxtEExpandSeptic.Location = New System.Drawing.Point(391, 125)
        Me.TxtEExpandSeptic.Name = "TxtEExpandSeptic"
        Me.TxtEExpandSeptic.Size = New System.Drawing.Size(77, 20)
        Me.TxtEExpandSeptic.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TxtEExpandSeptic, "Total cost to expand the septic system. If adding a bedroom the septic system may " & _
        "need to be enlarged requiring some engeneering work and permits as well as the s" & _
        "eptic work.")
        '
        'TxtEWaterTrench
        '
        Me.TxtEWaterTrench.Location = New System.Drawing.Point(391, 75)
        Me.TxtEWaterTrench.Name = "TxtEWaterTrench"
        Me.TxtEWaterTrench.Size = New System.Drawing.Size(77, 20)
        Me.TxtEWaterTrench.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.TxtEWaterTrench, "Total cost to excavate and backfill new water service trench. From road or well.")
        '
        'TxtERemoveOilTank
        '
        Me.TxtERemoveOilTank.Location = New System.Drawing.Point(391, 25)
        Me.TxtERemoveOilTank.Name = "TxtERemoveOilTank"
        Me.TxtERemoveOilTank.Size = New System.Drawing.Size(77, 20)
        Me.TxtERemoveOilTank.TabIndex = 17
        Me.ToolTip1.SetToolTip(Me.TxtERemoveOilTank, "Cost to drain and remove an old oil tank burried on site.")
        '
        'TxtEWaterProof
        '
        Me.TxtEWaterProof.Location = New System.Drawing.Point(154, 150)
        Me.TxtEWaterProof.Name = "TxtEWaterProof"
        Me.TxtEWaterProof.Size = New System.Drawing.Size(77, 20)
        Me.TxtEWaterProof.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TxtEWaterProof, "Total cost to waterproof or dampproof the new foundation.")
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(260, 203)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(80, 13)
        Me.Label154.TabIndex = 15
        Me.Label154.Text = "Replace Septic"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(260, 178)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(105, 13)
        Me.Label106.TabIndex = 14
        Me.Label106.Text = "Replace Water Main"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(260, 28)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(101, 13)
        Me.Label85.TabIndex = 13
        Me.Label85.Text = "Remove old oil tank"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(23, 52)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Excavation "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(23, 77)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(43, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "Slab Fill"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(23, 103)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(47, 13)
        Me.Label35.TabIndex = 3
        Me.Label35.Text = "Back Fill"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(23, 128)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(70, 13)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Footing Drain"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 153)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "Water proofing"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(260, 53)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(98, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Ele Service Trench"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(23, 178)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 13)
        Me.Label44.TabIndex = 12
        Me.Label44.Text = "Sonotubes"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(260, 77)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 13)
        Me.Label39.TabIndex = 7
        Me.Label39.Text = "Water Service Trench"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(260, 153)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(112, 13)
        Me.Label43.TabIndex = 11
        Me.Label43.Text = "Driveway replacement"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(260, 103)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(102, 13)
        Me.Label40.TabIndex = 8
        Me.Label40.Text = "Gas Service Trench"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(23, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(74, 13)
        Me.Label42.TabIndex = 10
        Me.Label42.Text = "Tree Removal"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(260, 128)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(113, 13)
        Me.Label41.TabIndex = 9
        Me.Label41.Text = "Expand Septic System"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TxtTotalFoundation)
        Me.TabPage3.Controls.Add(Me.GroupBox26)
        Me.TabPage3.Controls.Add(Me.GroupBox4)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.GroupBox25)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(733, 408)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Foundation / Framing"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TxtTotalFoundation
        '
        Me.TxtTotalFoundation.Location = New System.Drawing.Point(601, 380)
        Me.TxtTotalFoundation.Name = "TxtTotalFoundation"
        Me.TxtTotalFoundation.ReadOnly = True
        Me.TxtTotalFoundation.Size = New System.Drawing.Size(124, 20)
        Me.TxtTotalFoundation.TabIndex = 30
        Me.TxtTotalFoundation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalFoundation, "Total Foundation and Framing Cost")
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.TxtNewSonotube)
        Me.GroupBox26.Controls.Add(Me.Label53)
        Me.GroupBox26.Controls.Add(Me.Label52)
        Me.GroupBox26.Controls.Add(Me.Label51)
        Me.GroupBox26.Controls.Add(Me.Label45)
        Me.GroupBox26.Controls.Add(Me.Label33)
        Me.GroupBox26.Controls.Add(Me.TxtNewFooting)
        Me.GroupBox26.Controls.Add(Me.TxtNewWalls)
        Me.GroupBox26.Controls.Add(Me.TxtNewSlab)
        Me.GroupBox26.Controls.Add(Me.TxtNewTooth)
        Me.GroupBox26.Controls.Add(Me.TxtNewStoop)
        Me.GroupBox26.Controls.Add(Me.Label54)
        Me.GroupBox26.Location = New System.Drawing.Point(8, 268)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(468, 124)
        Me.GroupBox26.TabIndex = 29
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "New Addition Foundation"
        Me.ToolTip1.SetToolTip(Me.GroupBox26, "Fill this out if you're installing a new foundation.")
        '
        'TxtNewSonotube
        '
        Me.TxtNewSonotube.Location = New System.Drawing.Point(357, 56)
        Me.TxtNewSonotube.Name = "TxtNewSonotube"
        Me.TxtNewSonotube.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewSonotube.TabIndex = 22
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(252, 54)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 4
        Me.Label53.Text = "Sonotubes"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(252, 30)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 3
        Me.Label52.Text = "Stoops"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(29, 87)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(33, 13)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "Slabs"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(29, 59)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(33, 13)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "Walls"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(29, 33)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Footings"
        '
        'TxtNewFooting
        '
        Me.TxtNewFooting.Location = New System.Drawing.Point(134, 30)
        Me.TxtNewFooting.Name = "TxtNewFooting"
        Me.TxtNewFooting.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewFooting.TabIndex = 15
        Me.ToolTip1.SetToolTip(Me.TxtNewFooting, "Repairs to existing footings.")
        '
        'TxtNewWalls
        '
        Me.TxtNewWalls.Location = New System.Drawing.Point(134, 56)
        Me.TxtNewWalls.Name = "TxtNewWalls"
        Me.TxtNewWalls.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewWalls.TabIndex = 17
        '
        'TxtNewSlab
        '
        Me.TxtNewSlab.Location = New System.Drawing.Point(134, 84)
        Me.TxtNewSlab.Name = "TxtNewSlab"
        Me.TxtNewSlab.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewSlab.TabIndex = 19
        '
        'TxtNewTooth
        '
        Me.TxtNewTooth.Location = New System.Drawing.Point(356, 82)
        Me.TxtNewTooth.Name = "TxtNewTooth"
        Me.TxtNewTooth.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewTooth.TabIndex = 23
        '
        'TxtNewStoop
        '
        Me.TxtNewStoop.Location = New System.Drawing.Point(357, 27)
        Me.TxtNewStoop.Name = "TxtNewStoop"
        Me.TxtNewStoop.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewStoop.TabIndex = 21
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(251, 84)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(85, 13)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Tooth to existing"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TxtGarageDoors)
        Me.GroupBox4.Controls.Add(Me.TxtExtDoors)
        Me.GroupBox4.Controls.Add(Me.TxtNewWindows)
        Me.GroupBox4.Controls.Add(Me.TxtReplacementWindows)
        Me.GroupBox4.Controls.Add(Me.Label142)
        Me.GroupBox4.Controls.Add(Me.Label71)
        Me.GroupBox4.Controls.Add(Me.Label72)
        Me.GroupBox4.Controls.Add(Me.Label73)
        Me.GroupBox4.Controls.Add(Me.Label74)
        Me.GroupBox4.Location = New System.Drawing.Point(485, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(240, 143)
        Me.GroupBox4.TabIndex = 27
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Windows, Exterior Doors"
        '
        'TxtGarageDoors
        '
        Me.TxtGarageDoors.Location = New System.Drawing.Point(154, 112)
        Me.TxtGarageDoors.Name = "TxtGarageDoors"
        Me.TxtGarageDoors.Size = New System.Drawing.Size(72, 20)
        Me.TxtGarageDoors.TabIndex = 34
        '
        'TxtExtDoors
        '
        Me.TxtExtDoors.Location = New System.Drawing.Point(154, 87)
        Me.TxtExtDoors.Name = "TxtExtDoors"
        Me.TxtExtDoors.Size = New System.Drawing.Size(72, 20)
        Me.TxtExtDoors.TabIndex = 33
        '
        'TxtNewWindows
        '
        Me.TxtNewWindows.Location = New System.Drawing.Point(154, 62)
        Me.TxtNewWindows.Name = "TxtNewWindows"
        Me.TxtNewWindows.Size = New System.Drawing.Size(72, 20)
        Me.TxtNewWindows.TabIndex = 32
        '
        'TxtReplacementWindows
        '
        Me.TxtReplacementWindows.Location = New System.Drawing.Point(154, 37)
        Me.TxtReplacementWindows.Name = "TxtReplacementWindows"
        Me.TxtReplacementWindows.Size = New System.Drawing.Size(72, 20)
        Me.TxtReplacementWindows.TabIndex = 31
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(24, 112)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(73, 13)
        Me.Label142.TabIndex = 20
        Me.Label142.Text = "Garage Doors"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(24, 40)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(117, 13)
        Me.Label71.TabIndex = 16
        Me.Label71.Text = "Replacement Windows"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(24, 65)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(76, 13)
        Me.Label72.TabIndex = 17
        Me.Label72.Text = "New Windows"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(24, 90)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(73, 13)
        Me.Label73.TabIndex = 18
        Me.Label73.Text = "Exterior Doors"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(19, 98)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(0, 13)
        Me.Label74.TabIndex = 19
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TxtReplaceIntStairs)
        Me.GroupBox3.Controls.Add(Me.TxtDeckLumber)
        Me.GroupBox3.Controls.Add(Me.TxtDeckLabor)
        Me.GroupBox3.Controls.Add(Me.TxtMiscLumber)
        Me.GroupBox3.Controls.Add(Me.TxtSteelBeam)
        Me.GroupBox3.Controls.Add(Me.TxtTrusses)
        Me.GroupBox3.Controls.Add(Me.TxtFramingLumber)
        Me.GroupBox3.Controls.Add(Me.TxtFramingLabor)
        Me.GroupBox3.Controls.Add(Me.Label156)
        Me.GroupBox3.Controls.Add(Me.Label64)
        Me.GroupBox3.Controls.Add(Me.Label65)
        Me.GroupBox3.Controls.Add(Me.Label66)
        Me.GroupBox3.Controls.Add(Me.Label67)
        Me.GroupBox3.Controls.Add(Me.Label68)
        Me.GroupBox3.Controls.Add(Me.Label69)
        Me.GroupBox3.Controls.Add(Me.Label70)
        Me.GroupBox3.Location = New System.Drawing.Point(236, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(240, 249)
        Me.GroupBox3.TabIndex = 26
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Framing"
        '
        'TxtReplaceIntStairs
        '
        Me.TxtReplaceIntStairs.Location = New System.Drawing.Point(154, 202)
        Me.TxtReplaceIntStairs.Name = "TxtReplaceIntStairs"
        Me.TxtReplaceIntStairs.Size = New System.Drawing.Size(72, 20)
        Me.TxtReplaceIntStairs.TabIndex = 30
        '
        'TxtDeckLumber
        '
        Me.TxtDeckLumber.Location = New System.Drawing.Point(154, 177)
        Me.TxtDeckLumber.Name = "TxtDeckLumber"
        Me.TxtDeckLumber.Size = New System.Drawing.Size(72, 20)
        Me.TxtDeckLumber.TabIndex = 29
        '
        'TxtDeckLabor
        '
        Me.TxtDeckLabor.Location = New System.Drawing.Point(154, 152)
        Me.TxtDeckLabor.Name = "TxtDeckLabor"
        Me.TxtDeckLabor.Size = New System.Drawing.Size(72, 20)
        Me.TxtDeckLabor.TabIndex = 28
        '
        'TxtMiscLumber
        '
        Me.TxtMiscLumber.Location = New System.Drawing.Point(154, 127)
        Me.TxtMiscLumber.Name = "TxtMiscLumber"
        Me.TxtMiscLumber.Size = New System.Drawing.Size(72, 20)
        Me.TxtMiscLumber.TabIndex = 27
        '
        'TxtSteelBeam
        '
        Me.TxtSteelBeam.Location = New System.Drawing.Point(154, 102)
        Me.TxtSteelBeam.Name = "TxtSteelBeam"
        Me.TxtSteelBeam.Size = New System.Drawing.Size(72, 20)
        Me.TxtSteelBeam.TabIndex = 26
        '
        'TxtTrusses
        '
        Me.TxtTrusses.Location = New System.Drawing.Point(154, 77)
        Me.TxtTrusses.Name = "TxtTrusses"
        Me.TxtTrusses.Size = New System.Drawing.Size(72, 20)
        Me.TxtTrusses.TabIndex = 25
        '
        'TxtFramingLumber
        '
        Me.TxtFramingLumber.Location = New System.Drawing.Point(154, 52)
        Me.TxtFramingLumber.Name = "TxtFramingLumber"
        Me.TxtFramingLumber.Size = New System.Drawing.Size(72, 20)
        Me.TxtFramingLumber.TabIndex = 24
        '
        'TxtFramingLabor
        '
        Me.TxtFramingLabor.Location = New System.Drawing.Point(154, 27)
        Me.TxtFramingLabor.Name = "TxtFramingLabor"
        Me.TxtFramingLabor.Size = New System.Drawing.Size(72, 20)
        Me.TxtFramingLabor.TabIndex = 23
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(24, 205)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(68, 13)
        Me.Label156.TabIndex = 7
        Me.Label156.Text = "Interior Stairs"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(24, 30)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(74, 13)
        Me.Label64.TabIndex = 0
        Me.Label64.Text = "Framing Labor"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(24, 55)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(82, 13)
        Me.Label65.TabIndex = 1
        Me.Label65.Text = "Framing Lumber"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(24, 80)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(44, 13)
        Me.Label66.TabIndex = 2
        Me.Label66.Text = "Trusses"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(24, 105)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(66, 13)
        Me.Label67.TabIndex = 3
        Me.Label67.Text = "Steel Beams"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(24, 130)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(67, 13)
        Me.Label68.TabIndex = 4
        Me.Label68.Text = "Misc Lumber"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(24, 155)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 13)
        Me.Label69.TabIndex = 5
        Me.Label69.Text = "Deck Labor"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(24, 180)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(73, 13)
        Me.Label70.TabIndex = 6
        Me.Label70.Text = "Deck Material"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.TxtFSumpPump)
        Me.GroupBox25.Controls.Add(Me.TxtFWaterProof)
        Me.GroupBox25.Controls.Add(Me.Label58)
        Me.GroupBox25.Controls.Add(Me.Label57)
        Me.GroupBox25.Controls.Add(Me.Label56)
        Me.GroupBox25.Controls.Add(Me.TxtFCapExistSlab)
        Me.GroupBox25.Controls.Add(Me.TxtFExistStoopRepair)
        Me.GroupBox25.Controls.Add(Me.TxtFCutOpening)
        Me.GroupBox25.Controls.Add(Me.TxtFexistSlab)
        Me.GroupBox25.Controls.Add(Me.TxtFExistWalls)
        Me.GroupBox25.Controls.Add(Me.TxtFexistFooting)
        Me.GroupBox25.Controls.Add(Me.Label63)
        Me.GroupBox25.Controls.Add(Me.Label61)
        Me.GroupBox25.Controls.Add(Me.Label60)
        Me.GroupBox25.Controls.Add(Me.Label59)
        Me.GroupBox25.Controls.Add(Me.Label55)
        Me.GroupBox25.Location = New System.Drawing.Point(8, 14)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(222, 248)
        Me.GroupBox25.TabIndex = 16
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Existing Foundation Repairs"
        Me.ToolTip1.SetToolTip(Me.GroupBox25, "Fill this out if you are repairing an existing foundation")
        '
        'TxtFSumpPump
        '
        Me.TxtFSumpPump.Location = New System.Drawing.Point(134, 156)
        Me.TxtFSumpPump.Name = "TxtFSumpPump"
        Me.TxtFSumpPump.Size = New System.Drawing.Size(72, 20)
        Me.TxtFSumpPump.TabIndex = 28
        '
        'TxtFWaterProof
        '
        Me.TxtFWaterProof.Location = New System.Drawing.Point(134, 131)
        Me.TxtFWaterProof.Name = "TxtFWaterProof"
        Me.TxtFWaterProof.Size = New System.Drawing.Size(72, 20)
        Me.TxtFWaterProof.TabIndex = 27
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(29, 82)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(67, 13)
        Me.Label58.TabIndex = 9
        Me.Label58.Text = "Existing Slab"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(29, 56)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(72, 13)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Existing Walls"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(29, 30)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(81, 13)
        Me.Label56.TabIndex = 7
        Me.Label56.Text = "Existing Footing"
        '
        'TxtFCapExistSlab
        '
        Me.TxtFCapExistSlab.Location = New System.Drawing.Point(134, 105)
        Me.TxtFCapExistSlab.Name = "TxtFCapExistSlab"
        Me.TxtFCapExistSlab.Size = New System.Drawing.Size(72, 20)
        Me.TxtFCapExistSlab.TabIndex = 26
        '
        'TxtFExistStoopRepair
        '
        Me.TxtFExistStoopRepair.Location = New System.Drawing.Point(134, 208)
        Me.TxtFExistStoopRepair.Name = "TxtFExistStoopRepair"
        Me.TxtFExistStoopRepair.Size = New System.Drawing.Size(72, 20)
        Me.TxtFExistStoopRepair.TabIndex = 25
        '
        'TxtFCutOpening
        '
        Me.TxtFCutOpening.Location = New System.Drawing.Point(134, 182)
        Me.TxtFCutOpening.Name = "TxtFCutOpening"
        Me.TxtFCutOpening.Size = New System.Drawing.Size(72, 20)
        Me.TxtFCutOpening.TabIndex = 24
        '
        'TxtFexistSlab
        '
        Me.TxtFexistSlab.Location = New System.Drawing.Point(134, 79)
        Me.TxtFexistSlab.Name = "TxtFexistSlab"
        Me.TxtFexistSlab.Size = New System.Drawing.Size(72, 20)
        Me.TxtFexistSlab.TabIndex = 20
        '
        'TxtFExistWalls
        '
        Me.TxtFExistWalls.Location = New System.Drawing.Point(134, 53)
        Me.TxtFExistWalls.Name = "TxtFExistWalls"
        Me.TxtFExistWalls.Size = New System.Drawing.Size(72, 20)
        Me.TxtFExistWalls.TabIndex = 18
        '
        'TxtFexistFooting
        '
        Me.TxtFexistFooting.Location = New System.Drawing.Point(134, 27)
        Me.TxtFexistFooting.Name = "TxtFexistFooting"
        Me.TxtFexistFooting.Size = New System.Drawing.Size(72, 20)
        Me.TxtFexistFooting.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.TxtFexistFooting, "Concrete pump truck for footing pour")
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(29, 159)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(64, 13)
        Me.Label63.TabIndex = 14
        Me.Label63.Text = "Sump Pump"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(29, 134)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(98, 13)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "Waterproof existing"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(29, 108)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(88, 13)
        Me.Label60.TabIndex = 11
        Me.Label60.Text = "Cap existing Slab"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(29, 212)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(99, 13)
        Me.Label59.TabIndex = 10
        Me.Label59.Text = "Exist Stoop Repairs"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(29, 184)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 13)
        Me.Label55.TabIndex = 6
        Me.Label55.Text = "Cut openings "
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TxtTotalRoof)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(733, 408)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Roofing / Siding"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TxtTotalRoof
        '
        Me.TxtTotalRoof.Location = New System.Drawing.Point(590, 380)
        Me.TxtTotalRoof.Name = "TxtTotalRoof"
        Me.TxtTotalRoof.ReadOnly = True
        Me.TxtTotalRoof.Size = New System.Drawing.Size(135, 20)
        Me.TxtTotalRoof.TabIndex = 3
        Me.TxtTotalRoof.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalRoof, "Total roofing and Siding costs")
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TxtNewGutter)
        Me.GroupBox7.Controls.Add(Me.TxtRemoveOldGutter)
        Me.GroupBox7.Controls.Add(Me.Label84)
        Me.GroupBox7.Controls.Add(Me.Label83)
        Me.GroupBox7.Location = New System.Drawing.Point(8, 208)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(250, 103)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Gutters"
        '
        'TxtNewGutter
        '
        Me.TxtNewGutter.Location = New System.Drawing.Point(160, 64)
        Me.TxtNewGutter.Name = "TxtNewGutter"
        Me.TxtNewGutter.Size = New System.Drawing.Size(77, 20)
        Me.TxtNewGutter.TabIndex = 21
        '
        'TxtRemoveOldGutter
        '
        Me.TxtRemoveOldGutter.Location = New System.Drawing.Point(160, 38)
        Me.TxtRemoveOldGutter.Name = "TxtRemoveOldGutter"
        Me.TxtRemoveOldGutter.Size = New System.Drawing.Size(77, 20)
        Me.TxtRemoveOldGutter.TabIndex = 20
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(6, 67)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(148, 13)
        Me.Label84.TabIndex = 1
        Me.Label84.Text = "New Gutters, Labor && Material"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(6, 41)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(103, 13)
        Me.Label83.TabIndex = 0
        Me.Label83.Text = "Remove Old Gutters"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TxtUnderInsulation)
        Me.GroupBox6.Controls.Add(Me.TxtReplaceExistShutters)
        Me.GroupBox6.Controls.Add(Me.TxtRemoveOldSiding)
        Me.GroupBox6.Controls.Add(Me.TxtSidingLabor)
        Me.GroupBox6.Controls.Add(Me.TxtSidingMaterial)
        Me.GroupBox6.Controls.Add(Me.Label82)
        Me.GroupBox6.Controls.Add(Me.Label81)
        Me.GroupBox6.Controls.Add(Me.Label80)
        Me.GroupBox6.Controls.Add(Me.Label79)
        Me.GroupBox6.Controls.Add(Me.Label78)
        Me.GroupBox6.Location = New System.Drawing.Point(234, 19)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(233, 174)
        Me.GroupBox6.TabIndex = 1
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Siding"
        '
        'TxtUnderInsulation
        '
        Me.TxtUnderInsulation.Location = New System.Drawing.Point(148, 137)
        Me.TxtUnderInsulation.Name = "TxtUnderInsulation"
        Me.TxtUnderInsulation.Size = New System.Drawing.Size(71, 20)
        Me.TxtUnderInsulation.TabIndex = 22
        '
        'TxtReplaceExistShutters
        '
        Me.TxtReplaceExistShutters.Location = New System.Drawing.Point(148, 111)
        Me.TxtReplaceExistShutters.Name = "TxtReplaceExistShutters"
        Me.TxtReplaceExistShutters.Size = New System.Drawing.Size(71, 20)
        Me.TxtReplaceExistShutters.TabIndex = 22
        '
        'TxtRemoveOldSiding
        '
        Me.TxtRemoveOldSiding.Location = New System.Drawing.Point(148, 86)
        Me.TxtRemoveOldSiding.Name = "TxtRemoveOldSiding"
        Me.TxtRemoveOldSiding.Size = New System.Drawing.Size(71, 20)
        Me.TxtRemoveOldSiding.TabIndex = 21
        '
        'TxtSidingLabor
        '
        Me.TxtSidingLabor.Location = New System.Drawing.Point(148, 61)
        Me.TxtSidingLabor.Name = "TxtSidingLabor"
        Me.TxtSidingLabor.Size = New System.Drawing.Size(71, 20)
        Me.TxtSidingLabor.TabIndex = 20
        '
        'TxtSidingMaterial
        '
        Me.TxtSidingMaterial.Location = New System.Drawing.Point(148, 36)
        Me.TxtSidingMaterial.Name = "TxtSidingMaterial"
        Me.TxtSidingMaterial.Size = New System.Drawing.Size(71, 20)
        Me.TxtSidingMaterial.TabIndex = 19
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(17, 140)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(84, 13)
        Me.Label82.TabIndex = 4
        Me.Label82.Text = "Under Insulation"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(17, 114)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(79, 13)
        Me.Label81.TabIndex = 3
        Me.Label81.Text = "Repair to walls."
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(17, 89)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(98, 13)
        Me.Label80.TabIndex = 2
        Me.Label80.Text = "Remove Old Siding"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(17, 64)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(66, 13)
        Me.Label79.TabIndex = 1
        Me.Label79.Text = "Siding Labor"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(17, 39)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(76, 13)
        Me.Label78.TabIndex = 0
        Me.Label78.Text = "Siding Material"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TxtRoofDeckRepairs)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.TxtRemoveOldRoof)
        Me.GroupBox5.Controls.Add(Me.TxtRoofLabor)
        Me.GroupBox5.Controls.Add(Me.TxtRoofMaterial)
        Me.GroupBox5.Controls.Add(Me.Label77)
        Me.GroupBox5.Controls.Add(Me.Label76)
        Me.GroupBox5.Controls.Add(Me.Label75)
        Me.GroupBox5.Location = New System.Drawing.Point(8, 19)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(220, 174)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Roofing"
        '
        'TxtRoofDeckRepairs
        '
        Me.TxtRoofDeckRepairs.Location = New System.Drawing.Point(140, 115)
        Me.TxtRoofDeckRepairs.Name = "TxtRoofDeckRepairs"
        Me.TxtRoofDeckRepairs.Size = New System.Drawing.Size(68, 20)
        Me.TxtRoofDeckRepairs.TabIndex = 23
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 118)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Roof Decking Repairs"
        '
        'TxtRemoveOldRoof
        '
        Me.TxtRemoveOldRoof.Location = New System.Drawing.Point(140, 89)
        Me.TxtRemoveOldRoof.Name = "TxtRemoveOldRoof"
        Me.TxtRemoveOldRoof.Size = New System.Drawing.Size(68, 20)
        Me.TxtRemoveOldRoof.TabIndex = 21
        '
        'TxtRoofLabor
        '
        Me.TxtRoofLabor.Location = New System.Drawing.Point(140, 64)
        Me.TxtRoofLabor.Name = "TxtRoofLabor"
        Me.TxtRoofLabor.Size = New System.Drawing.Size(68, 20)
        Me.TxtRoofLabor.TabIndex = 20
        '
        'TxtRoofMaterial
        '
        Me.TxtRoofMaterial.Location = New System.Drawing.Point(140, 39)
        Me.TxtRoofMaterial.Name = "TxtRoofMaterial"
        Me.TxtRoofMaterial.Size = New System.Drawing.Size(68, 20)
        Me.TxtRoofMaterial.TabIndex = 19
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(20, 92)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(106, 13)
        Me.Label77.TabIndex = 2
        Me.Label77.Text = "Remove Old Roofing"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(20, 67)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(60, 13)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Roof Labor"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(20, 42)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(113, 13)
        Me.Label75.TabIndex = 0
        Me.Label75.Text = "Roof Shingle Materials"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TxtTotalMechanicals)
        Me.TabPage6.Controls.Add(Me.GroupBox11)
        Me.TabPage6.Controls.Add(Me.GroupBox10)
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(733, 408)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Mechanicals"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TxtTotalMechanicals
        '
        Me.TxtTotalMechanicals.Location = New System.Drawing.Point(603, 380)
        Me.TxtTotalMechanicals.Name = "TxtTotalMechanicals"
        Me.TxtTotalMechanicals.ReadOnly = True
        Me.TxtTotalMechanicals.Size = New System.Drawing.Size(122, 20)
        Me.TxtTotalMechanicals.TabIndex = 4
        Me.TxtTotalMechanicals.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalMechanicals, "Total Mechanical Cost")
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TxtACChase)
        Me.GroupBox11.Controls.Add(Me.TxtACcomplete)
        Me.GroupBox11.Controls.Add(Me.TxtACrough)
        Me.GroupBox11.Controls.Add(Me.Label109)
        Me.GroupBox11.Controls.Add(Me.Label108)
        Me.GroupBox11.Controls.Add(Me.Label107)
        Me.GroupBox11.Location = New System.Drawing.Point(17, 267)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(240, 113)
        Me.GroupBox11.TabIndex = 3
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Air Conditioning"
        '
        'TxtACChase
        '
        Me.TxtACChase.Location = New System.Drawing.Point(132, 84)
        Me.TxtACChase.Name = "TxtACChase"
        Me.TxtACChase.Size = New System.Drawing.Size(66, 20)
        Me.TxtACChase.TabIndex = 27
        '
        'TxtACcomplete
        '
        Me.TxtACcomplete.Location = New System.Drawing.Point(132, 58)
        Me.TxtACcomplete.Name = "TxtACcomplete"
        Me.TxtACcomplete.Size = New System.Drawing.Size(66, 20)
        Me.TxtACcomplete.TabIndex = 28
        '
        'TxtACrough
        '
        Me.TxtACrough.Location = New System.Drawing.Point(132, 32)
        Me.TxtACrough.Name = "TxtACrough"
        Me.TxtACrough.Size = New System.Drawing.Size(66, 20)
        Me.TxtACrough.TabIndex = 28
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(23, 87)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(63, 13)
        Me.Label109.TabIndex = 2
        Me.Label109.Text = "Chase work"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(23, 61)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(68, 13)
        Me.Label108.TabIndex = 1
        Me.Label108.Text = "Complete AC"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(23, 35)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(103, 13)
        Me.Label107.TabIndex = 0
        Me.Label107.Text = "Rough in Ducts only"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TxtEleFloorHeat)
        Me.GroupBox10.Controls.Add(Me.TxtRemoveReplaceWiring)
        Me.GroupBox10.Controls.Add(Me.TxtElePanelReplace)
        Me.GroupBox10.Controls.Add(Me.TxtEleServiceReplace)
        Me.GroupBox10.Controls.Add(Me.Label103)
        Me.GroupBox10.Controls.Add(Me.Label102)
        Me.GroupBox10.Controls.Add(Me.Label101)
        Me.GroupBox10.Controls.Add(Me.Label100)
        Me.GroupBox10.Location = New System.Drawing.Point(263, 225)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(223, 155)
        Me.GroupBox10.TabIndex = 2
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Electric"
        '
        'TxtEleFloorHeat
        '
        Me.TxtEleFloorHeat.Location = New System.Drawing.Point(151, 110)
        Me.TxtEleFloorHeat.Name = "TxtEleFloorHeat"
        Me.TxtEleFloorHeat.Size = New System.Drawing.Size(64, 20)
        Me.TxtEleFloorHeat.TabIndex = 26
        '
        'TxtRemoveReplaceWiring
        '
        Me.TxtRemoveReplaceWiring.Location = New System.Drawing.Point(151, 85)
        Me.TxtRemoveReplaceWiring.Name = "TxtRemoveReplaceWiring"
        Me.TxtRemoveReplaceWiring.Size = New System.Drawing.Size(64, 20)
        Me.TxtRemoveReplaceWiring.TabIndex = 25
        '
        'TxtElePanelReplace
        '
        Me.TxtElePanelReplace.Location = New System.Drawing.Point(151, 60)
        Me.TxtElePanelReplace.Name = "TxtElePanelReplace"
        Me.TxtElePanelReplace.Size = New System.Drawing.Size(64, 20)
        Me.TxtElePanelReplace.TabIndex = 24
        '
        'TxtEleServiceReplace
        '
        Me.TxtEleServiceReplace.Location = New System.Drawing.Point(151, 35)
        Me.TxtEleServiceReplace.Name = "TxtEleServiceReplace"
        Me.TxtEleServiceReplace.Size = New System.Drawing.Size(64, 20)
        Me.TxtEleServiceReplace.TabIndex = 23
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(6, 113)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(136, 13)
        Me.Label103.TabIndex = 3
        Me.Label103.Text = "Electric heat under ceramic"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 87)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(89, 13)
        Me.Label102.TabIndex = 2
        Me.Label102.Text = "Install New wiring"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 63)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(113, 13)
        Me.Label101.TabIndex = 1
        Me.Label101.Text = "Replace electric panel"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(6, 38)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(121, 13)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "Replace electric service"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TxtChimneyReplace)
        Me.GroupBox9.Controls.Add(Me.TxtChimneyLiner)
        Me.GroupBox9.Controls.Add(Me.TxtNewHeatLines)
        Me.GroupBox9.Controls.Add(Me.TxtBaseBoardReplace)
        Me.GroupBox9.Controls.Add(Me.TxtFurnaceRepair)
        Me.GroupBox9.Controls.Add(Me.TxtFurnaceReplace)
        Me.GroupBox9.Controls.Add(Me.Label99)
        Me.GroupBox9.Controls.Add(Me.Label98)
        Me.GroupBox9.Controls.Add(Me.Label97)
        Me.GroupBox9.Controls.Add(Me.Label96)
        Me.GroupBox9.Controls.Add(Me.Label95)
        Me.GroupBox9.Controls.Add(Me.Label87)
        Me.GroupBox9.Location = New System.Drawing.Point(261, 29)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(218, 190)
        Me.GroupBox9.TabIndex = 1
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Heating"
        '
        'TxtChimneyReplace
        '
        Me.TxtChimneyReplace.Location = New System.Drawing.Point(146, 156)
        Me.TxtChimneyReplace.Name = "TxtChimneyReplace"
        Me.TxtChimneyReplace.Size = New System.Drawing.Size(64, 20)
        Me.TxtChimneyReplace.TabIndex = 27
        '
        'TxtChimneyLiner
        '
        Me.TxtChimneyLiner.Location = New System.Drawing.Point(146, 131)
        Me.TxtChimneyLiner.Name = "TxtChimneyLiner"
        Me.TxtChimneyLiner.Size = New System.Drawing.Size(64, 20)
        Me.TxtChimneyLiner.TabIndex = 26
        '
        'TxtNewHeatLines
        '
        Me.TxtNewHeatLines.Location = New System.Drawing.Point(146, 106)
        Me.TxtNewHeatLines.Name = "TxtNewHeatLines"
        Me.TxtNewHeatLines.Size = New System.Drawing.Size(64, 20)
        Me.TxtNewHeatLines.TabIndex = 25
        '
        'TxtBaseBoardReplace
        '
        Me.TxtBaseBoardReplace.Location = New System.Drawing.Point(146, 81)
        Me.TxtBaseBoardReplace.Name = "TxtBaseBoardReplace"
        Me.TxtBaseBoardReplace.Size = New System.Drawing.Size(64, 20)
        Me.TxtBaseBoardReplace.TabIndex = 24
        '
        'TxtFurnaceRepair
        '
        Me.TxtFurnaceRepair.Location = New System.Drawing.Point(146, 56)
        Me.TxtFurnaceRepair.Name = "TxtFurnaceRepair"
        Me.TxtFurnaceRepair.Size = New System.Drawing.Size(64, 20)
        Me.TxtFurnaceRepair.TabIndex = 23
        '
        'TxtFurnaceReplace
        '
        Me.TxtFurnaceReplace.Location = New System.Drawing.Point(146, 31)
        Me.TxtFurnaceReplace.Name = "TxtFurnaceReplace"
        Me.TxtFurnaceReplace.Size = New System.Drawing.Size(64, 20)
        Me.TxtFurnaceReplace.TabIndex = 22
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(38, 134)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(73, 13)
        Me.Label99.TabIndex = 6
        Me.Label99.Text = "Chimney Liner"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(38, 159)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(85, 13)
        Me.Label98.TabIndex = 5
        Me.Label98.Text = "Chimney replace"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(38, 109)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(98, 13)
        Me.Label97.TabIndex = 4
        Me.Label97.Text = "New Pex heat lines"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(38, 84)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(97, 13)
        Me.Label96.TabIndex = 3
        Me.Label96.Text = "BaseBoard replace"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(38, 59)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(75, 13)
        Me.Label95.TabIndex = 2
        Me.Label95.Text = "Furnace repair"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(38, 34)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(84, 13)
        Me.Label87.TabIndex = 1
        Me.Label87.Text = "Furnace replace"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TxtReplaceGas)
        Me.GroupBox8.Controls.Add(Me.TxtReplaceDamagedWaste)
        Me.GroupBox8.Controls.Add(Me.TxtReplaceDamagedPipes)
        Me.GroupBox8.Controls.Add(Me.TxtWellTank)
        Me.GroupBox8.Controls.Add(Me.TxtWellPump)
        Me.GroupBox8.Controls.Add(Me.TxtFixtures)
        Me.GroupBox8.Controls.Add(Me.TxtWaterMeter)
        Me.GroupBox8.Controls.Add(Me.Label93)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Location = New System.Drawing.Point(16, 29)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(241, 220)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Plumbing"
        '
        'TxtReplaceGas
        '
        Me.TxtReplaceGas.Location = New System.Drawing.Point(166, 178)
        Me.TxtReplaceGas.Name = "TxtReplaceGas"
        Me.TxtReplaceGas.Size = New System.Drawing.Size(66, 20)
        Me.TxtReplaceGas.TabIndex = 28
        '
        'TxtReplaceDamagedWaste
        '
        Me.TxtReplaceDamagedWaste.Location = New System.Drawing.Point(166, 153)
        Me.TxtReplaceDamagedWaste.Name = "TxtReplaceDamagedWaste"
        Me.TxtReplaceDamagedWaste.Size = New System.Drawing.Size(66, 20)
        Me.TxtReplaceDamagedWaste.TabIndex = 27
        '
        'TxtReplaceDamagedPipes
        '
        Me.TxtReplaceDamagedPipes.Location = New System.Drawing.Point(166, 128)
        Me.TxtReplaceDamagedPipes.Name = "TxtReplaceDamagedPipes"
        Me.TxtReplaceDamagedPipes.Size = New System.Drawing.Size(66, 20)
        Me.TxtReplaceDamagedPipes.TabIndex = 26
        '
        'TxtWellTank
        '
        Me.TxtWellTank.Location = New System.Drawing.Point(166, 103)
        Me.TxtWellTank.Name = "TxtWellTank"
        Me.TxtWellTank.Size = New System.Drawing.Size(66, 20)
        Me.TxtWellTank.TabIndex = 25
        '
        'TxtWellPump
        '
        Me.TxtWellPump.Location = New System.Drawing.Point(166, 78)
        Me.TxtWellPump.Name = "TxtWellPump"
        Me.TxtWellPump.Size = New System.Drawing.Size(66, 20)
        Me.TxtWellPump.TabIndex = 24
        '
        'TxtFixtures
        '
        Me.TxtFixtures.Location = New System.Drawing.Point(166, 53)
        Me.TxtFixtures.Name = "TxtFixtures"
        Me.TxtFixtures.Size = New System.Drawing.Size(66, 20)
        Me.TxtFixtures.TabIndex = 23
        '
        'TxtWaterMeter
        '
        Me.TxtWaterMeter.Location = New System.Drawing.Point(166, 28)
        Me.TxtWaterMeter.Name = "TxtWaterMeter"
        Me.TxtWaterMeter.Size = New System.Drawing.Size(66, 20)
        Me.TxtWaterMeter.TabIndex = 22
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 180)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(97, 13)
        Me.Label93.TabIndex = 7
        Me.Label93.Text = "Replace Gas Lines"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(6, 156)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(149, 13)
        Me.Label92.TabIndex = 6
        Me.Label92.Text = "Replace damaged waste lines"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(6, 131)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(148, 13)
        Me.Label91.TabIndex = 5
        Me.Label91.Text = "Replace frozen plumbing lines"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(6, 109)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(56, 13)
        Me.Label90.TabIndex = 4
        Me.Label90.Text = "Well Tank"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(6, 81)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(58, 13)
        Me.Label89.TabIndex = 3
        Me.Label89.Text = "Well Pump"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(6, 56)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(43, 13)
        Me.Label88.TabIndex = 2
        Me.Label88.Text = "Fixtures"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 31)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(109, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Water Meter Replace"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.TxtTotalInsulation)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox12)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(733, 408)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Insulation / Sheetrock"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TxtTotalInsulation
        '
        Me.TxtTotalInsulation.Location = New System.Drawing.Point(590, 380)
        Me.TxtTotalInsulation.Name = "TxtTotalInsulation"
        Me.TxtTotalInsulation.ReadOnly = True
        Me.TxtTotalInsulation.Size = New System.Drawing.Size(135, 20)
        Me.TxtTotalInsulation.TabIndex = 2
        Me.TxtTotalInsulation.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalInsulation, "Total Insulation and Sheetrock Costs")
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.TxtTapeNspackel)
        Me.GroupBox13.Controls.Add(Me.TxtSheetrockLab)
        Me.GroupBox13.Controls.Add(Me.TxtSheetrockMat)
        Me.GroupBox13.Controls.Add(Me.Label119)
        Me.GroupBox13.Controls.Add(Me.Label120)
        Me.GroupBox13.Controls.Add(Me.Label121)
        Me.GroupBox13.Location = New System.Drawing.Point(219, 33)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(191, 104)
        Me.GroupBox13.TabIndex = 1
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Sheetrock"
        '
        'TxtTapeNspackel
        '
        Me.TxtTapeNspackel.Location = New System.Drawing.Point(108, 76)
        Me.TxtTapeNspackel.Name = "TxtTapeNspackel"
        Me.TxtTapeNspackel.Size = New System.Drawing.Size(77, 20)
        Me.TxtTapeNspackel.TabIndex = 24
        '
        'TxtSheetrockLab
        '
        Me.TxtSheetrockLab.Location = New System.Drawing.Point(108, 51)
        Me.TxtSheetrockLab.Name = "TxtSheetrockLab"
        Me.TxtSheetrockLab.Size = New System.Drawing.Size(77, 20)
        Me.TxtSheetrockLab.TabIndex = 23
        '
        'TxtSheetrockMat
        '
        Me.TxtSheetrockMat.Location = New System.Drawing.Point(108, 26)
        Me.TxtSheetrockMat.Name = "TxtSheetrockMat"
        Me.TxtSheetrockMat.Size = New System.Drawing.Size(77, 20)
        Me.TxtSheetrockMat.TabIndex = 22
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(6, 79)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(83, 13)
        Me.Label119.TabIndex = 8
        Me.Label119.Text = "Tape && Spackle"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(6, 54)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(86, 13)
        Me.Label120.TabIndex = 7
        Me.Label120.Text = "Sheetrock Labor"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 29)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(96, 13)
        Me.Label121.TabIndex = 6
        Me.Label121.Text = "Sheetrock Material"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TxtFireCaulk)
        Me.GroupBox12.Controls.Add(Me.TxtInsulationFoam)
        Me.GroupBox12.Controls.Add(Me.TxtInsulationFiberglass)
        Me.GroupBox12.Controls.Add(Me.TxtInsulationLabor)
        Me.GroupBox12.Controls.Add(Me.Label113)
        Me.GroupBox12.Controls.Add(Me.Label112)
        Me.GroupBox12.Controls.Add(Me.Label111)
        Me.GroupBox12.Controls.Add(Me.Label110)
        Me.GroupBox12.Location = New System.Drawing.Point(13, 33)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(200, 131)
        Me.GroupBox12.TabIndex = 0
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Insulation"
        '
        'TxtFireCaulk
        '
        Me.TxtFireCaulk.Location = New System.Drawing.Point(115, 101)
        Me.TxtFireCaulk.Name = "TxtFireCaulk"
        Me.TxtFireCaulk.Size = New System.Drawing.Size(73, 20)
        Me.TxtFireCaulk.TabIndex = 25
        '
        'TxtInsulationFoam
        '
        Me.TxtInsulationFoam.Location = New System.Drawing.Point(115, 76)
        Me.TxtInsulationFoam.Name = "TxtInsulationFoam"
        Me.TxtInsulationFoam.Size = New System.Drawing.Size(73, 20)
        Me.TxtInsulationFoam.TabIndex = 24
        '
        'TxtInsulationFiberglass
        '
        Me.TxtInsulationFiberglass.Location = New System.Drawing.Point(115, 51)
        Me.TxtInsulationFiberglass.Name = "TxtInsulationFiberglass"
        Me.TxtInsulationFiberglass.Size = New System.Drawing.Size(73, 20)
        Me.TxtInsulationFiberglass.TabIndex = 23
        '
        'TxtInsulationLabor
        '
        Me.TxtInsulationLabor.Location = New System.Drawing.Point(115, 26)
        Me.TxtInsulationLabor.Name = "TxtInsulationLabor"
        Me.TxtInsulationLabor.Size = New System.Drawing.Size(73, 20)
        Me.TxtInsulationLabor.TabIndex = 22
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(6, 104)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(68, 13)
        Me.Label113.TabIndex = 3
        Me.Label113.Text = "Fire Caulking"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 79)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(81, 13)
        Me.Label112.TabIndex = 2
        Me.Label112.Text = "Foam Insulation"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 54)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(92, 13)
        Me.Label111.TabIndex = 1
        Me.Label111.Text = "Insulation Material"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(6, 29)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(82, 13)
        Me.Label110.TabIndex = 0
        Me.Label110.Text = "Insulation Labor"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.TxtTotalTrim)
        Me.TabPage10.Controls.Add(Me.GroupBox16)
        Me.TabPage10.Controls.Add(Me.GroupBox15)
        Me.TabPage10.Controls.Add(Me.GroupBox14)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Size = New System.Drawing.Size(733, 408)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Trim / Cabinets / Paint"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TxtTotalTrim
        '
        Me.TxtTotalTrim.Location = New System.Drawing.Point(600, 380)
        Me.TxtTotalTrim.Name = "TxtTotalTrim"
        Me.TxtTotalTrim.ReadOnly = True
        Me.TxtTotalTrim.Size = New System.Drawing.Size(125, 20)
        Me.TxtTotalTrim.TabIndex = 3
        Me.TxtTotalTrim.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalTrim, "Total Trim, Cabinet and Paint costs")
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TxtExtPaintLab)
        Me.GroupBox16.Controls.Add(Me.TxtExtPaintMat)
        Me.GroupBox16.Controls.Add(Me.TxtCaulk)
        Me.GroupBox16.Controls.Add(Me.TxtPaintLabor)
        Me.GroupBox16.Controls.Add(Me.TxtPaintMat)
        Me.GroupBox16.Controls.Add(Me.Label131)
        Me.GroupBox16.Controls.Add(Me.Label130)
        Me.GroupBox16.Controls.Add(Me.Label129)
        Me.GroupBox16.Controls.Add(Me.Label128)
        Me.GroupBox16.Controls.Add(Me.Label127)
        Me.GroupBox16.Location = New System.Drawing.Point(8, 199)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(210, 163)
        Me.GroupBox16.TabIndex = 2
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Paint"
        '
        'TxtExtPaintLab
        '
        Me.TxtExtPaintLab.Location = New System.Drawing.Point(130, 129)
        Me.TxtExtPaintLab.Name = "TxtExtPaintLab"
        Me.TxtExtPaintLab.Size = New System.Drawing.Size(68, 20)
        Me.TxtExtPaintLab.TabIndex = 26
        '
        'TxtExtPaintMat
        '
        Me.TxtExtPaintMat.Location = New System.Drawing.Point(130, 104)
        Me.TxtExtPaintMat.Name = "TxtExtPaintMat"
        Me.TxtExtPaintMat.Size = New System.Drawing.Size(68, 20)
        Me.TxtExtPaintMat.TabIndex = 25
        '
        'TxtCaulk
        '
        Me.TxtCaulk.Location = New System.Drawing.Point(130, 79)
        Me.TxtCaulk.Name = "TxtCaulk"
        Me.TxtCaulk.Size = New System.Drawing.Size(68, 20)
        Me.TxtCaulk.TabIndex = 24
        '
        'TxtPaintLabor
        '
        Me.TxtPaintLabor.Location = New System.Drawing.Point(130, 54)
        Me.TxtPaintLabor.Name = "TxtPaintLabor"
        Me.TxtPaintLabor.Size = New System.Drawing.Size(68, 20)
        Me.TxtPaintLabor.TabIndex = 23
        '
        'TxtPaintMat
        '
        Me.TxtPaintMat.Location = New System.Drawing.Point(130, 29)
        Me.TxtPaintMat.Name = "TxtPaintMat"
        Me.TxtPaintMat.Size = New System.Drawing.Size(68, 20)
        Me.TxtPaintMat.TabIndex = 22
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(6, 136)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(99, 13)
        Me.Label131.TabIndex = 4
        Me.Label131.Text = "Exterior Paint Labor"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Location = New System.Drawing.Point(6, 111)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(109, 13)
        Me.Label130.TabIndex = 3
        Me.Label130.Text = "Exterior Paint Material"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(6, 86)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(88, 13)
        Me.Label129.TabIndex = 2
        Me.Label129.Text = "Caulking Material"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 61)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(61, 13)
        Me.Label128.TabIndex = 1
        Me.Label128.Text = "Paint Labor"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 36)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(71, 13)
        Me.Label127.TabIndex = 0
        Me.Label127.Text = "Paint Material"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.TxtCabinetLabor)
        Me.GroupBox15.Controls.Add(Me.Label2)
        Me.GroupBox15.Controls.Add(Me.TxtMedCab)
        Me.GroupBox15.Controls.Add(Me.TxtBathTops)
        Me.GroupBox15.Controls.Add(Me.TxtBathCab)
        Me.GroupBox15.Controls.Add(Me.TxtKitTops)
        Me.GroupBox15.Controls.Add(Me.TxtKitCab)
        Me.GroupBox15.Controls.Add(Me.Label137)
        Me.GroupBox15.Controls.Add(Me.Label138)
        Me.GroupBox15.Controls.Add(Me.Label139)
        Me.GroupBox15.Controls.Add(Me.Label140)
        Me.GroupBox15.Controls.Add(Me.Label141)
        Me.GroupBox15.Location = New System.Drawing.Point(262, 29)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(250, 188)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Cabinets"
        '
        'TxtCabinetLabor
        '
        Me.TxtCabinetLabor.Location = New System.Drawing.Point(150, 151)
        Me.TxtCabinetLabor.Name = "TxtCabinetLabor"
        Me.TxtCabinetLabor.Size = New System.Drawing.Size(68, 20)
        Me.TxtCabinetLabor.TabIndex = 28
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 154)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Cabinet Installiation Labor"
        '
        'TxtMedCab
        '
        Me.TxtMedCab.Location = New System.Drawing.Point(150, 125)
        Me.TxtMedCab.Name = "TxtMedCab"
        Me.TxtMedCab.Size = New System.Drawing.Size(68, 20)
        Me.TxtMedCab.TabIndex = 26
        '
        'TxtBathTops
        '
        Me.TxtBathTops.Location = New System.Drawing.Point(150, 100)
        Me.TxtBathTops.Name = "TxtBathTops"
        Me.TxtBathTops.Size = New System.Drawing.Size(68, 20)
        Me.TxtBathTops.TabIndex = 25
        '
        'TxtBathCab
        '
        Me.TxtBathCab.Location = New System.Drawing.Point(150, 75)
        Me.TxtBathCab.Name = "TxtBathCab"
        Me.TxtBathCab.Size = New System.Drawing.Size(68, 20)
        Me.TxtBathCab.TabIndex = 24
        '
        'TxtKitTops
        '
        Me.TxtKitTops.Location = New System.Drawing.Point(150, 50)
        Me.TxtKitTops.Name = "TxtKitTops"
        Me.TxtKitTops.Size = New System.Drawing.Size(68, 20)
        Me.TxtKitTops.TabIndex = 23
        '
        'TxtKitCab
        '
        Me.TxtKitCab.Location = New System.Drawing.Point(150, 25)
        Me.TxtKitCab.Name = "TxtKitCab"
        Me.TxtKitCab.Size = New System.Drawing.Size(68, 20)
        Me.TxtKitCab.TabIndex = 22
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(6, 128)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(94, 13)
        Me.Label137.TabIndex = 14
        Me.Label137.Text = "Medicine Cabinets"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(6, 103)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(96, 13)
        Me.Label138.TabIndex = 13
        Me.Label138.Text = "Bath Tops Material"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(6, 78)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(96, 13)
        Me.Label139.TabIndex = 12
        Me.Label139.Text = "Bath Cabs Material"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(6, 53)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(110, 13)
        Me.Label140.TabIndex = 11
        Me.Label140.Text = "Kitchen Tops Material"
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(6, 28)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(127, 13)
        Me.Label141.TabIndex = 10
        Me.Label141.Text = "Kitchen Cabinets Material"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.TxtRailings)
        Me.GroupBox14.Controls.Add(Me.TxtTrimLabor)
        Me.GroupBox14.Controls.Add(Me.TxtWindowExtensions)
        Me.GroupBox14.Controls.Add(Me.TxtIntDoors)
        Me.GroupBox14.Controls.Add(Me.TxtMouldings)
        Me.GroupBox14.Controls.Add(Me.Label126)
        Me.GroupBox14.Controls.Add(Me.Label125)
        Me.GroupBox14.Controls.Add(Me.Label124)
        Me.GroupBox14.Controls.Add(Me.Label123)
        Me.GroupBox14.Controls.Add(Me.Label122)
        Me.GroupBox14.Location = New System.Drawing.Point(8, 29)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(231, 164)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Trim"
        '
        'TxtRailings
        '
        Me.TxtRailings.Location = New System.Drawing.Point(137, 125)
        Me.TxtRailings.Name = "TxtRailings"
        Me.TxtRailings.Size = New System.Drawing.Size(68, 20)
        Me.TxtRailings.TabIndex = 27
        '
        'TxtTrimLabor
        '
        Me.TxtTrimLabor.Location = New System.Drawing.Point(137, 100)
        Me.TxtTrimLabor.Name = "TxtTrimLabor"
        Me.TxtTrimLabor.Size = New System.Drawing.Size(68, 20)
        Me.TxtTrimLabor.TabIndex = 26
        '
        'TxtWindowExtensions
        '
        Me.TxtWindowExtensions.Location = New System.Drawing.Point(137, 75)
        Me.TxtWindowExtensions.Name = "TxtWindowExtensions"
        Me.TxtWindowExtensions.Size = New System.Drawing.Size(68, 20)
        Me.TxtWindowExtensions.TabIndex = 25
        '
        'TxtIntDoors
        '
        Me.TxtIntDoors.Location = New System.Drawing.Point(137, 50)
        Me.TxtIntDoors.Name = "TxtIntDoors"
        Me.TxtIntDoors.Size = New System.Drawing.Size(68, 20)
        Me.TxtIntDoors.TabIndex = 24
        '
        'TxtMouldings
        '
        Me.TxtMouldings.Location = New System.Drawing.Point(137, 25)
        Me.TxtMouldings.Name = "TxtMouldings"
        Me.TxtMouldings.Size = New System.Drawing.Size(68, 20)
        Me.TxtMouldings.TabIndex = 23
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 128)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(84, 13)
        Me.Label126.TabIndex = 4
        Me.Label126.Text = "Railings Material"
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(6, 103)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(57, 13)
        Me.Label125.TabIndex = 3
        Me.Label125.Text = "Trim Labor"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 78)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(100, 13)
        Me.Label124.TabIndex = 2
        Me.Label124.Text = "Window Extensions"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 53)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(110, 13)
        Me.Label123.TabIndex = 1
        Me.Label123.Text = "Interior Doors Material"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 28)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(118, 13)
        Me.Label122.TabIndex = 0
        Me.Label122.Text = "Trim Mouldings Material" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.TxtTotalFloorFinish)
        Me.TabPage12.Controls.Add(Me.GroupBox20)
        Me.TabPage12.Controls.Add(Me.GroupBox19)
        Me.TabPage12.Controls.Add(Me.GroupBox18)
        Me.TabPage12.Controls.Add(Me.GroupBox17)
        Me.TabPage12.Location = New System.Drawing.Point(4, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Size = New System.Drawing.Size(733, 408)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "Floor Finishes"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TxtTotalFloorFinish
        '
        Me.TxtTotalFloorFinish.Location = New System.Drawing.Point(589, 380)
        Me.TxtTotalFloorFinish.Name = "TxtTotalFloorFinish"
        Me.TxtTotalFloorFinish.ReadOnly = True
        Me.TxtTotalFloorFinish.Size = New System.Drawing.Size(136, 20)
        Me.TxtTotalFloorFinish.TabIndex = 4
        Me.TxtTotalFloorFinish.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalFloorFinish, "Total Floor Finish costs")
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label143)
        Me.GroupBox20.Controls.Add(Me.TxtCeramicLab)
        Me.GroupBox20.Controls.Add(Me.Label136)
        Me.GroupBox20.Controls.Add(Me.TxtCeramicMaterial)
        Me.GroupBox20.Location = New System.Drawing.Point(251, 125)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(244, 109)
        Me.GroupBox20.TabIndex = 3
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Ceramic Tile"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(19, 77)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(95, 13)
        Me.Label143.TabIndex = 1
        Me.Label143.Text = "Ceramic Tile Labor"
        '
        'TxtCeramicLab
        '
        Me.TxtCeramicLab.Location = New System.Drawing.Point(158, 77)
        Me.TxtCeramicLab.Name = "TxtCeramicLab"
        Me.TxtCeramicLab.Size = New System.Drawing.Size(71, 20)
        Me.TxtCeramicLab.TabIndex = 27
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(19, 49)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(105, 13)
        Me.Label136.TabIndex = 0
        Me.Label136.Text = "Ceramic Tile Material"
        '
        'TxtCeramicMaterial
        '
        Me.TxtCeramicMaterial.Location = New System.Drawing.Point(158, 42)
        Me.TxtCeramicMaterial.Name = "TxtCeramicMaterial"
        Me.TxtCeramicMaterial.Size = New System.Drawing.Size(71, 20)
        Me.TxtCeramicMaterial.TabIndex = 26
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label133)
        Me.GroupBox19.Controls.Add(Me.TxtVinylFloor)
        Me.GroupBox19.Location = New System.Drawing.Point(19, 117)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(207, 69)
        Me.GroupBox19.TabIndex = 2
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Vinyl Flooring"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(6, 35)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(95, 13)
        Me.Label133.TabIndex = 0
        Me.Label133.Text = "Vilyl Flooring L && M"
        '
        'TxtVinylFloor
        '
        Me.TxtVinylFloor.Location = New System.Drawing.Point(114, 32)
        Me.TxtVinylFloor.Name = "TxtVinylFloor"
        Me.TxtVinylFloor.Size = New System.Drawing.Size(71, 20)
        Me.TxtVinylFloor.TabIndex = 23
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label135)
        Me.GroupBox18.Controls.Add(Me.Label134)
        Me.GroupBox18.Controls.Add(Me.TxtRefinishOakFloor)
        Me.GroupBox18.Controls.Add(Me.TxtInstallNewOak)
        Me.GroupBox18.Location = New System.Drawing.Point(251, 27)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(244, 92)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Oak Flooring"
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(19, 62)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(121, 13)
        Me.Label135.TabIndex = 1
        Me.Label135.Text = "Install && Finish New Oak"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(18, 35)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(90, 13)
        Me.Label134.TabIndex = 0
        Me.Label134.Text = "Refinish Old Oak "
        '
        'TxtRefinishOakFloor
        '
        Me.TxtRefinishOakFloor.Location = New System.Drawing.Point(150, 30)
        Me.TxtRefinishOakFloor.Name = "TxtRefinishOakFloor"
        Me.TxtRefinishOakFloor.Size = New System.Drawing.Size(79, 20)
        Me.TxtRefinishOakFloor.TabIndex = 24
        '
        'TxtInstallNewOak
        '
        Me.TxtInstallNewOak.Location = New System.Drawing.Point(150, 59)
        Me.TxtInstallNewOak.Name = "TxtInstallNewOak"
        Me.TxtInstallNewOak.Size = New System.Drawing.Size(79, 20)
        Me.TxtInstallNewOak.TabIndex = 25
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label132)
        Me.GroupBox17.Controls.Add(Me.TxtCarpeting)
        Me.GroupBox17.Location = New System.Drawing.Point(19, 27)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(207, 70)
        Me.GroupBox17.TabIndex = 0
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Carpeting"
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(6, 35)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(82, 13)
        Me.Label132.TabIndex = 0
        Me.Label132.Text = "Carpeting L && M"
        '
        'TxtCarpeting
        '
        Me.TxtCarpeting.Location = New System.Drawing.Point(114, 32)
        Me.TxtCarpeting.Name = "TxtCarpeting"
        Me.TxtCarpeting.Size = New System.Drawing.Size(76, 20)
        Me.TxtCarpeting.TabIndex = 22
        '
        'TabPage13
        '
        Me.TabPage13.Controls.Add(Me.TxtTotalService)
        Me.TabPage13.Controls.Add(Me.GroupBox27)
        Me.TabPage13.Controls.Add(Me.GroupBox23)
        Me.TabPage13.Controls.Add(Me.GroupBox22)
        Me.TabPage13.Controls.Add(Me.GroupBox21)
        Me.TabPage13.Location = New System.Drawing.Point(4, 40)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Size = New System.Drawing.Size(733, 408)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "Service / Miscellaneous"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TxtTotalService
        '
        Me.TxtTotalService.Location = New System.Drawing.Point(596, 380)
        Me.TxtTotalService.Name = "TxtTotalService"
        Me.TxtTotalService.ReadOnly = True
        Me.TxtTotalService.Size = New System.Drawing.Size(129, 20)
        Me.TxtTotalService.TabIndex = 4
        Me.TxtTotalService.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TxtTotalService, "Total Service and Micellaneous costs")
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label10)
        Me.GroupBox27.Controls.Add(Me.TxtFinalClean)
        Me.GroupBox27.Location = New System.Drawing.Point(222, 173)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(268, 60)
        Me.GroupBox27.TabIndex = 3
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Final Clean-up"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(99, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Cleaning contractor"
        '
        'TxtFinalClean
        '
        Me.TxtFinalClean.Location = New System.Drawing.Point(179, 20)
        Me.TxtFinalClean.Name = "TxtFinalClean"
        Me.TxtFinalClean.Size = New System.Drawing.Size(66, 20)
        Me.TxtFinalClean.TabIndex = 26
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.TxtClosetSystem)
        Me.GroupBox23.Controls.Add(Me.Label155)
        Me.GroupBox23.Location = New System.Drawing.Point(8, 223)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(176, 82)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Closet Systems"
        '
        'TxtClosetSystem
        '
        Me.TxtClosetSystem.Location = New System.Drawing.Point(98, 35)
        Me.TxtClosetSystem.Name = "TxtClosetSystem"
        Me.TxtClosetSystem.Size = New System.Drawing.Size(67, 20)
        Me.TxtClosetSystem.TabIndex = 28
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(6, 38)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(78, 13)
        Me.Label155.TabIndex = 0
        Me.Label155.Text = "Closet Systems"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label152)
        Me.GroupBox22.Controls.Add(Me.Label151)
        Me.GroupBox22.Controls.Add(Me.TxtServiceWorkMaterial)
        Me.GroupBox22.Controls.Add(Me.Label150)
        Me.GroupBox22.Controls.Add(Me.TxtServiceMechWarranty)
        Me.GroupBox22.Controls.Add(Me.TxtServiceMechFinal)
        Me.GroupBox22.Location = New System.Drawing.Point(222, 26)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(270, 119)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Service Work"
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(18, 85)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(88, 13)
        Me.Label152.TabIndex = 2
        Me.Label152.Text = "Service Materials"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Location = New System.Drawing.Point(18, 59)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(159, 13)
        Me.Label151.TabIndex = 1
        Me.Label151.Text = "Service Mechanic waranty work"
        '
        'TxtServiceWorkMaterial
        '
        Me.TxtServiceWorkMaterial.Location = New System.Drawing.Point(181, 82)
        Me.TxtServiceWorkMaterial.Name = "TxtServiceWorkMaterial"
        Me.TxtServiceWorkMaterial.Size = New System.Drawing.Size(66, 20)
        Me.TxtServiceWorkMaterial.TabIndex = 24
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Location = New System.Drawing.Point(18, 33)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(157, 13)
        Me.Label150.TabIndex = 0
        Me.Label150.Text = "Service Mechanic Finalize work"
        '
        'TxtServiceMechWarranty
        '
        Me.TxtServiceMechWarranty.Location = New System.Drawing.Point(181, 56)
        Me.TxtServiceMechWarranty.Name = "TxtServiceMechWarranty"
        Me.TxtServiceMechWarranty.Size = New System.Drawing.Size(66, 20)
        Me.TxtServiceMechWarranty.TabIndex = 23
        '
        'TxtServiceMechFinal
        '
        Me.TxtServiceMechFinal.Location = New System.Drawing.Point(181, 30)
        Me.TxtServiceMechFinal.Name = "TxtServiceMechFinal"
        Me.TxtServiceMechFinal.Size = New System.Drawing.Size(66, 20)
        Me.TxtServiceMechFinal.TabIndex = 22
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label148)
        Me.GroupBox21.Controls.Add(Me.TxtAppDrier)
        Me.GroupBox21.Controls.Add(Me.Label149)
        Me.GroupBox21.Controls.Add(Me.TxtAppWasher)
        Me.GroupBox21.Controls.Add(Me.Label147)
        Me.GroupBox21.Controls.Add(Me.TxtAppRefridg)
        Me.GroupBox21.Controls.Add(Me.Label146)
        Me.GroupBox21.Controls.Add(Me.TxtAppDishWash)
        Me.GroupBox21.Controls.Add(Me.Label145)
        Me.GroupBox21.Controls.Add(Me.TxtAppHood)
        Me.GroupBox21.Controls.Add(Me.Label144)
        Me.GroupBox21.Controls.Add(Me.TxtAppRange)
        Me.GroupBox21.Location = New System.Drawing.Point(8, 26)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(176, 191)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Appliances"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Location = New System.Drawing.Point(18, 150)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(29, 13)
        Me.Label148.TabIndex = 5
        Me.Label148.Text = "Drier"
        '
        'TxtAppDrier
        '
        Me.TxtAppDrier.Location = New System.Drawing.Point(91, 147)
        Me.TxtAppDrier.Name = "TxtAppDrier"
        Me.TxtAppDrier.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppDrier.TabIndex = 27
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(18, 125)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(44, 13)
        Me.Label149.TabIndex = 4
        Me.Label149.Text = "Washer"
        '
        'TxtAppWasher
        '
        Me.TxtAppWasher.Location = New System.Drawing.Point(91, 122)
        Me.TxtAppWasher.Name = "TxtAppWasher"
        Me.TxtAppWasher.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppWasher.TabIndex = 26
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(18, 100)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(68, 13)
        Me.Label147.TabIndex = 3
        Me.Label147.Text = "Refridgerator"
        '
        'TxtAppRefridg
        '
        Me.TxtAppRefridg.Location = New System.Drawing.Point(91, 97)
        Me.TxtAppRefridg.Name = "TxtAppRefridg"
        Me.TxtAppRefridg.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppRefridg.TabIndex = 25
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(18, 75)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(68, 13)
        Me.Label146.TabIndex = 2
        Me.Label146.Text = "Dish Washer"
        '
        'TxtAppDishWash
        '
        Me.TxtAppDishWash.Location = New System.Drawing.Point(91, 72)
        Me.TxtAppDishWash.Name = "TxtAppDishWash"
        Me.TxtAppDishWash.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppDishWash.TabIndex = 24
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(18, 50)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(68, 13)
        Me.Label145.TabIndex = 1
        Me.Label145.Text = "Range Hood"
        '
        'TxtAppHood
        '
        Me.TxtAppHood.Location = New System.Drawing.Point(91, 47)
        Me.TxtAppHood.Name = "TxtAppHood"
        Me.TxtAppHood.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppHood.TabIndex = 23
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(18, 25)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(39, 13)
        Me.Label144.TabIndex = 0
        Me.Label144.Text = "Range"
        '
        'TxtAppRange
        '
        Me.TxtAppRange.Location = New System.Drawing.Point(91, 22)
        Me.TxtAppRange.Name = "TxtAppRange"
        Me.TxtAppRange.Size = New System.Drawing.Size(68, 20)
        Me.TxtAppRange.TabIndex = 22
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 200
        '
        'Frm3HardCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(741, 452)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(726, 490)
        Me.Name = "Frm3HardCost"
        Me.Text = "Hard Cost"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage10.ResumeLayout(False)
        Me.TabPage10.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.TabPage12.ResumeLayout(False)
        Me.TabPage12.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.TabPage13.ResumeLayout(False)
        Me.TabPage13.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
