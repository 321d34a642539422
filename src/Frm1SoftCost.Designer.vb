<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm1SoftCost
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Me.Hide()
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm1SoftCost))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtPropTax = New System.Windows.Forms.TextBox()
        Me.TxtUtility = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtWC = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtLiab = New System.Windows.Forms.TextBox()
        Me.TxtAppraisalFee = New System.Windows.Forms.TextBox()
        Me.TxtProjectInterest = New System.Windows.Forms.TextBox()
        Me.TxtMrtgTax = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtBankLegal = New System.Windows.Forms.TextBox()
        Me.TxtLoanOrigin = New System.Windows.Forms.TextBox()
        Me.TxtEngineering = New System.Windows.Forms.TextBox()
        Me.TxtSurveying = New System.Windows.Forms.TextBox()
        Me.TxtHomeInsp = New System.Windows.Forms.TextBox()
        Me.TxtTitleXfr = New System.Windows.Forms.TextBox()
        Me.TxtRecording = New System.Windows.Forms.TextBox()
        Me.TxtBuildRisk = New System.Windows.Forms.TextBox()
        Me.TxtTitleIns = New System.Windows.Forms.TextBox()
        Me.TxtLegal = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtRealestate = New System.Windows.Forms.TextBox()
        Me.TxtBuildPermit = New System.Windows.Forms.TextBox()
        Me.TxtArch = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtConseccion = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtLegalSell = New System.Windows.Forms.TextBox()
        Me.TxtStaging = New System.Windows.Forms.TextBox()
        Me.TxtXferSell = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.TxtPropTax)
        Me.GroupBox3.Controls.Add(Me.TxtUtility)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TxtWC)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(263, 286)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(190, 126)
        Me.GroupBox3.TabIndex = 67
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Overhead Costs"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 82)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "Property Tax"
        '
        'TxtPropTax
        '
        Me.TxtPropTax.Location = New System.Drawing.Point(113, 79)
        Me.TxtPropTax.Name = "TxtPropTax"
        Me.TxtPropTax.Size = New System.Drawing.Size(61, 20)
        Me.TxtPropTax.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.TxtPropTax, "Enter $ amount.")
        '
        'TxtUtility
        '
        Me.TxtUtility.Location = New System.Drawing.Point(113, 52)
        Me.TxtUtility.Name = "TxtUtility"
        Me.TxtUtility.Size = New System.Drawing.Size(61, 20)
        Me.TxtUtility.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.TxtUtility, "Enter $ amount.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 29)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(97, 13)
        Me.Label14.TabIndex = 64
        Me.Label14.Text = "Workers Comp Ins."
        '
        'TxtWC
        '
        Me.TxtWC.Location = New System.Drawing.Point(113, 26)
        Me.TxtWC.Name = "TxtWC"
        Me.TxtWC.Size = New System.Drawing.Size(61, 20)
        Me.TxtWC.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.TxtWC, "Enter $ amount.")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 66
        Me.Label8.Text = "Utilities"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(248, 234)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(91, 13)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "Liability Insurance"
        '
        'TxtLiab
        '
        Me.TxtLiab.Location = New System.Drawing.Point(364, 228)
        Me.TxtLiab.Name = "TxtLiab"
        Me.TxtLiab.Size = New System.Drawing.Size(67, 20)
        Me.TxtLiab.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.TxtLiab, "Enter $ amount.")
        '
        'TxtAppraisalFee
        '
        Me.TxtAppraisalFee.Location = New System.Drawing.Point(364, 202)
        Me.TxtAppraisalFee.Name = "TxtAppraisalFee"
        Me.TxtAppraisalFee.Size = New System.Drawing.Size(67, 20)
        Me.TxtAppraisalFee.TabIndex = 77
        Me.ToolTip1.SetToolTip(Me.TxtAppraisalFee, "Enter $ amount.")
        '
        'TxtProjectInterest
        '
        Me.TxtProjectInterest.Location = New System.Drawing.Point(364, 173)
        Me.TxtProjectInterest.Name = "TxtProjectInterest"
        Me.TxtProjectInterest.Size = New System.Drawing.Size(67, 20)
        Me.TxtProjectInterest.TabIndex = 76
        Me.ToolTip1.SetToolTip(Me.TxtProjectInterest, "Enter $ amount.")
        '
        'TxtMrtgTax
        '
        Me.TxtMrtgTax.Location = New System.Drawing.Point(364, 144)
        Me.TxtMrtgTax.Name = "TxtMrtgTax"
        Me.TxtMrtgTax.Size = New System.Drawing.Size(67, 20)
        Me.TxtMrtgTax.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.TxtMrtgTax, "Enter $ amount.")
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(248, 205)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 13)
        Me.Label24.TabIndex = 74
        Me.Label24.Text = "Appraisal Fee"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(248, 176)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(96, 13)
        Me.Label23.TabIndex = 73
        Me.Label23.Text = "Loan Total Interest"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(248, 147)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Mortgage Tax"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(248, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(95, 13)
        Me.Label21.TabIndex = 71
        Me.Label21.Text = "Banks Lawyer Fee"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(248, 89)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 13)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Loan Origination Fee"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(248, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(87, 13)
        Me.Label19.TabIndex = 69
        Me.Label19.Text = "Home Inspection"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(248, 31)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 13)
        Me.Label18.TabIndex = 68
        Me.Label18.Text = "Surveying Fees"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(14, 230)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(89, 13)
        Me.Label17.TabIndex = 67
        Me.Label17.Text = "Engineering Fees"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 143)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "Recording Fee"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(14, 114)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 13)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "Transfer Tax"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(14, 85)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(118, 13)
        Me.Label12.TabIndex = 62
        Me.Label12.Text = "Builders Risk Insurance"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(14, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(77, 13)
        Me.Label11.TabIndex = 61
        Me.Label11.Text = "Title Insurance"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(14, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 13)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "Legal Fee, Purchase "
        '
        'TxtBankLegal
        '
        Me.TxtBankLegal.Location = New System.Drawing.Point(364, 115)
        Me.TxtBankLegal.Name = "TxtBankLegal"
        Me.TxtBankLegal.Size = New System.Drawing.Size(67, 20)
        Me.TxtBankLegal.TabIndex = 59
        Me.ToolTip1.SetToolTip(Me.TxtBankLegal, "Enter $ amount.")
        '
        'TxtLoanOrigin
        '
        Me.TxtLoanOrigin.Location = New System.Drawing.Point(364, 86)
        Me.TxtLoanOrigin.Name = "TxtLoanOrigin"
        Me.TxtLoanOrigin.Size = New System.Drawing.Size(67, 20)
        Me.TxtLoanOrigin.TabIndex = 58
        Me.ToolTip1.SetToolTip(Me.TxtLoanOrigin, "Enter $ amount.")
        '
        'TxtEngineering
        '
        Me.TxtEngineering.Location = New System.Drawing.Point(138, 227)
        Me.TxtEngineering.Name = "TxtEngineering"
        Me.TxtEngineering.Size = New System.Drawing.Size(68, 20)
        Me.TxtEngineering.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.TxtEngineering, "Enter $ amount. Engineering fees ex., Survey, Troubled Structure, Septic.")
        '
        'TxtSurveying
        '
        Me.TxtSurveying.Location = New System.Drawing.Point(364, 28)
        Me.TxtSurveying.Name = "TxtSurveying"
        Me.TxtSurveying.Size = New System.Drawing.Size(67, 20)
        Me.TxtSurveying.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.TxtSurveying, "Enter $ amount.")
        '
        'TxtHomeInsp
        '
        Me.TxtHomeInsp.Location = New System.Drawing.Point(364, 57)
        Me.TxtHomeInsp.Name = "TxtHomeInsp"
        Me.TxtHomeInsp.Size = New System.Drawing.Size(67, 20)
        Me.TxtHomeInsp.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.TxtHomeInsp, "Enter $ amount.")
        '
        'TxtTitleXfr
        '
        Me.TxtTitleXfr.Location = New System.Drawing.Point(138, 111)
        Me.TxtTitleXfr.Name = "TxtTitleXfr"
        Me.TxtTitleXfr.Size = New System.Drawing.Size(68, 20)
        Me.TxtTitleXfr.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.TxtTitleXfr, "Enter $ amount. Most banks want the buyer to pay the transfer tax at a foreclosure closing. " & vbCrLf & _
        "Traditionally, the seller pays the tax on used homes and the buyer pays on new homes.")
        '
        'TxtRecording
        '
        Me.TxtRecording.Location = New System.Drawing.Point(138, 140)
        Me.TxtRecording.Name = "TxtRecording"
        Me.TxtRecording.Size = New System.Drawing.Size(68, 20)
        Me.TxtRecording.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.TxtRecording, "Enter $ amount. Recording fee from the purchase closing. ")
        '
        'TxtBuildRisk
        '
        Me.TxtBuildRisk.Location = New System.Drawing.Point(138, 82)
        Me.TxtBuildRisk.Name = "TxtBuildRisk"
        Me.TxtBuildRisk.Size = New System.Drawing.Size(68, 20)
        Me.TxtBuildRisk.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.TxtBuildRisk, "Enter $ amount.")
        '
        'TxtTitleIns
        '
        Me.TxtTitleIns.Location = New System.Drawing.Point(138, 53)
        Me.TxtTitleIns.Name = "TxtTitleIns"
        Me.TxtTitleIns.Size = New System.Drawing.Size(68, 20)
        Me.TxtTitleIns.TabIndex = 47
        Me.ToolTip1.SetToolTip(Me.TxtTitleIns, "Enter $ amount.")
        '
        'TxtLegal
        '
        Me.TxtLegal.Location = New System.Drawing.Point(138, 24)
        Me.TxtLegal.Name = "TxtLegal"
        Me.TxtLegal.Size = New System.Drawing.Size(68, 20)
        Me.TxtLegal.TabIndex = 46
        Me.ToolTip1.SetToolTip(Me.TxtLegal, "Enter $ amount. your lawyer for the closing.")
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 200
        '
        'TxtRealestate
        '
        Me.TxtRealestate.Location = New System.Drawing.Point(152, 29)
        Me.TxtRealestate.Name = "TxtRealestate"
        Me.TxtRealestate.Size = New System.Drawing.Size(69, 20)
        Me.TxtRealestate.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.TxtRealestate, "Enter $ amount.")
        '
        'TxtBuildPermit
        '
        Me.TxtBuildPermit.Location = New System.Drawing.Point(138, 198)
        Me.TxtBuildPermit.Name = "TxtBuildPermit"
        Me.TxtBuildPermit.Size = New System.Drawing.Size(68, 20)
        Me.TxtBuildPermit.TabIndex = 80
        Me.ToolTip1.SetToolTip(Me.TxtBuildPermit, "Enter $ amount.")
        '
        'TxtArch
        '
        Me.TxtArch.Location = New System.Drawing.Point(138, 169)
        Me.TxtArch.Name = "TxtArch"
        Me.TxtArch.Size = New System.Drawing.Size(68, 20)
        Me.TxtArch.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.TxtArch, "Enter $ amount. If you plan to renovate you may need to file for a permit with t" & _
        "he municipality..")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 78
        Me.Label1.Text = "Architectural fees"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 201)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 79
        Me.Label2.Text = "Building Permits"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(116, 13)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Realestate Commission"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 81
        Me.Label4.Text = "Legal Fee, Selling"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtConseccion)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.TxtLegalSell)
        Me.GroupBox1.Controls.Add(Me.TxtStaging)
        Me.GroupBox1.Controls.Add(Me.TxtXferSell)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.TxtRealestate)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 286)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 169)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Back End Soft Cost"
        '
        'TxtConseccion
        '
        Me.TxtConseccion.Location = New System.Drawing.Point(152, 139)
        Me.TxtConseccion.Name = "TxtConseccion"
        Me.TxtConseccion.Size = New System.Drawing.Size(69, 20)
        Me.TxtConseccion.TabIndex = 89
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 13)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Concessions"
        '
        'TxtLegalSell
        '
        Me.TxtLegalSell.Location = New System.Drawing.Point(152, 59)
        Me.TxtLegalSell.Name = "TxtLegalSell"
        Me.TxtLegalSell.Size = New System.Drawing.Size(69, 20)
        Me.TxtLegalSell.TabIndex = 87
        '
        'TxtStaging
        '
        Me.TxtStaging.Location = New System.Drawing.Point(152, 113)
        Me.TxtStaging.Name = "TxtStaging"
        Me.TxtStaging.Size = New System.Drawing.Size(69, 20)
        Me.TxtStaging.TabIndex = 86
        '
        'TxtXferSell
        '
        Me.TxtXferSell.Location = New System.Drawing.Point(152, 85)
        Me.TxtXferSell.Name = "TxtXferSell"
        Me.TxtXferSell.Size = New System.Drawing.Size(69, 20)
        Me.TxtXferSell.TabIndex = 85
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 113)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 84
        Me.Label6.Text = "Staging Cost"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 83
        Me.Label5.Text = "Transfer Tax"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtBuildPermit)
        Me.GroupBox2.Controls.Add(Me.TxtArch)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TxtLiab)
        Me.GroupBox2.Controls.Add(Me.TxtAppraisalFee)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.TxtProjectInterest)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TxtMrtgTax)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.TxtLegal)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.TxtTitleIns)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.TxtBuildRisk)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.TxtRecording)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TxtTitleXfr)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.TxtBankLegal)
        Me.GroupBox2.Controls.Add(Me.TxtHomeInsp)
        Me.GroupBox2.Controls.Add(Me.TxtLoanOrigin)
        Me.GroupBox2.Controls.Add(Me.TxtSurveying)
        Me.GroupBox2.Controls.Add(Me.TxtEngineering)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(441, 268)
        Me.GroupBox2.TabIndex = 69
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Front End Soft Cost"
        '
        'Frm1SoftCost
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 463)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm1SoftCost"
        Me.Text = "Soft Costs"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtLiab As System.Windows.Forms.TextBox
    Friend WithEvents TxtWC As System.Windows.Forms.TextBox
    Friend WithEvents TxtTitleXfr As System.Windows.Forms.TextBox
    Friend WithEvents TxtRecording As System.Windows.Forms.TextBox
    Friend WithEvents TxtBuildRisk As System.Windows.Forms.TextBox
    Friend WithEvents TxtTitleIns As System.Windows.Forms.TextBox
    Friend WithEvents TxtLegal As System.Windows.Forms.TextBox
    Friend WithEvents TxtEngineering As System.Windows.Forms.TextBox
    Friend WithEvents TxtSurveying As System.Windows.Forms.TextBox
    Friend WithEvents TxtHomeInsp As System.Windows.Forms.TextBox
    Friend WithEvents TxtBankLegal As System.Windows.Forms.TextBox
    Friend WithEvents TxtLoanOrigin As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtAppraisalFee As System.Windows.Forms.TextBox
    Friend WithEvents TxtProjectInterest As System.Windows.Forms.TextBox
    Friend WithEvents TxtMrtgTax As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtRealestate As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtLegalSell As System.Windows.Forms.TextBox
    Friend WithEvents TxtStaging As System.Windows.Forms.TextBox
    Friend WithEvents TxtXferSell As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUtility As System.Windows.Forms.TextBox
    Friend WithEvents TxtBuildPermit As System.Windows.Forms.TextBox
    Friend WithEvents TxtArch As System.Windows.Forms.TextBox
    Friend WithEvents TxtConseccion As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtPropTax As System.Windows.Forms.TextBox
End Class
