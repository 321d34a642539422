<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm0Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.DataSet1 = New Renovation12.DataSet1()
        Me.CustNameTableAdapter = New Renovation12.DataSet1TableAdapters.CustNameTableAdapter()
        Me.CustInfoTableAdapter = New Renovation12.DataSet1TableAdapters.CustInfoTableAdapter()
        Me.SoftCostTblTableAdapter = New Renovation12.DataSet1TableAdapters.SoftCostTblTableAdapter()
        Me.HardCostTableAdapter = New Renovation12.DataSet1TableAdapters.HardCostTableAdapter()
        Me.HardCostTwoTableAdapter = New Renovation12.DataSet1TableAdapters.HardCostTwoTableAdapter()
        Me.LblCustName = New System.Windows.Forms.Label()
        Me.LblCustProject = New System.Windows.Forms.Label()
        Me.LblPurchasePrice = New System.Windows.Forms.Label()
        Me.LblFinalSalePrice = New System.Windows.Forms.Label()
        Me.LblTotalSoftCost = New System.Windows.Forms.Label()
        Me.LblTotalHardCost = New System.Windows.Forms.Label()
        Me.LblTotalCost = New System.Windows.Forms.Label()
        Me.LblNetProfit = New System.Windows.Forms.Label()
        Me.CboCustName = New System.Windows.Forms.ComboBox()
        Me.CboCustProject = New System.Windows.Forms.ComboBox()
        Me.TxtPurchasePrice = New System.Windows.Forms.TextBox()
        Me.TxtFinalSalePrice = New System.Windows.Forms.TextBox()
        Me.TxtTotalSoftCost = New System.Windows.Forms.TextBox()
        Me.TxtTotalHardCost = New System.Windows.Forms.TextBox()
        Me.TxtTotalCost = New System.Windows.Forms.TextBox()
        Me.TxtNetProfit = New System.Windows.Forms.TextBox()
        Me.BtnSoftCost = New System.Windows.Forms.Button()
        Me.BtnHardCost = New System.Windows.Forms.Button()
        Me.BtnNewCustProj = New System.Windows.Forms.Button()
        Me.BtnCalculate = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.BtnDeleteProject = New System.Windows.Forms.Button()
        Me.BtnDeleteCustomer = New System.Windows.Forms.Button()
        Me.BtnClear = New System.Windows.Forms.Button()
        Me.BtnHelp = New System.Windows.Forms.Button()
        Me.BtnAbout = New System.Windows.Forms.Button()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        '
        'CustNameTableAdapter
        '
        Me.CustNameTableAdapter.ClearBeforeFill = True
        '
        'CustInfoTableAdapter
        '
        Me.CustInfoTableAdapter.ClearBeforeFill = True
        '
        'SoftCostTblTableAdapter
        '
        Me.SoftCostTblTableAdapter.ClearBeforeFill = True
        '
        'HardCostTableAdapter
        '
        Me.HardCostTableAdapter.ClearBeforeFill = True
        '
        'HardCostTwoTableAdapter
        '
        Me.HardCostTwoTableAdapter.ClearBeforeFill = True
        '
        'LblCustName
        '
        Me.LblCustName.AutoSize = True
        Me.LblCustName.Location = New System.Drawing.Point(12, 18)
        Me.LblCustName.Name = "LblCustName"
        Me.LblCustName.TabIndex = 0
        Me.LblCustName.Text = "Customer Name"
        '
        'CboCustName
        '
        Me.CboCustName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCustName.FormattingEnabled = True
        Me.CboCustName.Location = New System.Drawing.Point(110, 15)
        Me.CboCustName.Name = "CboCustName"
        Me.CboCustName.Size = New System.Drawing.Size(180, 21)
        Me.CboCustName.TabIndex = 1
        '
        'LblCustProject
        '
        Me.LblCustProject.AutoSize = True
        Me.LblCustProject.Location = New System.Drawing.Point(12, 48)
        Me.LblCustProject.Name = "LblCustProject"
        Me.LblCustProject.TabIndex = 2
        Me.LblCustProject.Text = "Project"
        '
        'CboCustProject
        '
        Me.CboCustProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCustProject.FormattingEnabled = True
        Me.CboCustProject.Location = New System.Drawing.Point(110, 45)
        Me.CboCustProject.Name = "CboCustProject"
        Me.CboCustProject.Size = New System.Drawing.Size(180, 21)
        Me.CboCustProject.TabIndex = 3
        '
        'LblPurchasePrice
        '
        Me.LblPurchasePrice.AutoSize = True
        Me.LblPurchasePrice.Location = New System.Drawing.Point(12, 78)
        Me.LblPurchasePrice.Name = "LblPurchasePrice"
        Me.LblPurchasePrice.TabIndex = 4
        Me.LblPurchasePrice.Text = "Purchase Price"
        '
        'TxtPurchasePrice
        '
        Me.TxtPurchasePrice.Location = New System.Drawing.Point(110, 75)
        Me.TxtPurchasePrice.Name = "TxtPurchasePrice"
        Me.TxtPurchasePrice.Size = New System.Drawing.Size(180, 21)
        Me.TxtPurchasePrice.TabIndex = 5
        '
        'LblFinalSalePrice
        '
        Me.LblFinalSalePrice.AutoSize = True
        Me.LblFinalSalePrice.Location = New System.Drawing.Point(12, 108)
        Me.LblFinalSalePrice.Name = "LblFinalSalePrice"
        Me.LblFinalSalePrice.TabIndex = 6
        Me.LblFinalSalePrice.Text = "Final Sale Price"
        '
        'TxtFinalSalePrice
        '
        Me.TxtFinalSalePrice.Location = New System.Drawing.Point(110, 105)
        Me.TxtFinalSalePrice.Name = "TxtFinalSalePrice"
        Me.TxtFinalSalePrice.Size = New System.Drawing.Size(180, 21)
        Me.TxtFinalSalePrice.TabIndex = 7
        '
        'LblTotalSoftCost
        '
        Me.LblTotalSoftCost.AutoSize = True
        Me.LblTotalSoftCost.Location = New System.Drawing.Point(12, 138)
        Me.LblTotalSoftCost.Name = "LblTotalSoftCost"
        Me.LblTotalSoftCost.TabIndex = 8
        Me.LblTotalSoftCost.Text = "Total Soft Cost"
        '
        'TxtTotalSoftCost
        '
        Me.TxtTotalSoftCost.Location = New System.Drawing.Point(110, 135)
        Me.TxtTotalSoftCost.Name = "TxtTotalSoftCost"
        Me.TxtTotalSoftCost.Size = New System.Drawing.Size(180, 21)
        Me.TxtTotalSoftCost.TabIndex = 9
        '
        'LblTotalHardCost
        '
        Me.LblTotalHardCost.AutoSize = True
        Me.LblTotalHardCost.Location = New System.Drawing.Point(12, 168)
        Me.LblTotalHardCost.Name = "LblTotalHardCost"
        Me.LblTotalHardCost.TabIndex = 10
        Me.LblTotalHardCost.Text = "Total Hard Cost"
        '
        'TxtTotalHardCost
        '
        Me.TxtTotalHardCost.Location = New System.Drawing.Point(110, 165)
        Me.TxtTotalHardCost.Name = "TxtTotalHardCost"
        Me.TxtTotalHardCost.Size = New System.Drawing.Size(180, 21)
        Me.TxtTotalHardCost.TabIndex = 11
        '
        'LblTotalCost
        '
        Me.LblTotalCost.AutoSize = True
        Me.LblTotalCost.Location = New System.Drawing.Point(12, 198)
        Me.LblTotalCost.Name = "LblTotalCost"
        Me.LblTotalCost.TabIndex = 12
        Me.LblTotalCost.Text = "Total Cost"
        '
        'TxtTotalCost
        '
        Me.TxtTotalCost.Location = New System.Drawing.Point(110, 195)
        Me.TxtTotalCost.Name = "TxtTotalCost"
        Me.TxtTotalCost.Size = New System.Drawing.Size(180, 21)
        Me.TxtTotalCost.TabIndex = 13
        '
        'LblNetProfit
        '
        Me.LblNetProfit.AutoSize = True
        Me.LblNetProfit.Location = New System.Drawing.Point(12, 228)
        Me.LblNetProfit.Name = "LblNetProfit"
        Me.LblNetProfit.TabIndex = 14
        Me.LblNetProfit.Text = "Net Profit"
        '
        'TxtNetProfit
        '
        Me.TxtNetProfit.Location = New System.Drawing.Point(110, 225)
        Me.TxtNetProfit.Name = "TxtNetProfit"
        Me.TxtNetProfit.Size = New System.Drawing.Size(180, 21)
        Me.TxtNetProfit.TabIndex = 15
        '
        'BtnSoftCost
        '
        Me.BtnSoftCost.Location = New System.Drawing.Point(310, 13)
        Me.BtnSoftCost.Name = "BtnSoftCost"
        Me.BtnSoftCost.Size = New System.Drawing.Size(140, 24)
        Me.BtnSoftCost.TabIndex = 16
        Me.BtnSoftCost.Text = "Soft Costs"
        Me.BtnSoftCost.UseVisualStyleBackColor = True
        '
        'BtnHardCost
        '
        Me.BtnHardCost.Location = New System.Drawing.Point(460, 13)
        Me.BtnHardCost.Name = "BtnHardCost"
        Me.BtnHardCost.Size = New System.Drawing.Size(140, 24)
        Me.BtnHardCost.TabIndex = 17
        Me.BtnHardCost.Text = "Hard Costs"
        Me.BtnHardCost.UseVisualStyleBackColor = True
        '
        'BtnNewCustProj
        '
        Me.BtnNewCustProj.Location = New System.Drawing.Point(310, 43)
        Me.BtnNewCustProj.Name = "BtnNewCustProj"
        Me.BtnNewCustProj.Size = New System.Drawing.Size(140, 24)
        Me.BtnNewCustProj.TabIndex = 18
        Me.BtnNewCustProj.Text = "New Customer / Project"
        Me.BtnNewCustProj.UseVisualStyleBackColor = True
        '
        'BtnCalculate
        '
        Me.BtnCalculate.Location = New System.Drawing.Point(460, 43)
        Me.BtnCalculate.Name = "BtnCalculate"
        Me.BtnCalculate.Size = New System.Drawing.Size(140, 24)
        Me.BtnCalculate.TabIndex = 19
        Me.BtnCalculate.Text = "Calculate"
        Me.BtnCalculate.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(310, 73)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(140, 24)
        Me.BtnSave.TabIndex = 20
        Me.BtnSave.Text = "Save Project"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'BtnDeleteProject
        '
        Me.BtnDeleteProject.Location = New System.Drawing.Point(460, 73)
        Me.BtnDeleteProject.Name = "BtnDeleteProject"
        Me.BtnDeleteProject.Size = New System.Drawing.Size(140, 24)
        Me.BtnDeleteProject.TabIndex = 21
        Me.BtnDeleteProject.Text = "Delete Project"
        Me.BtnDeleteProject.UseVisualStyleBackColor = True
        '
        'BtnDeleteCustomer
        '
        Me.BtnDeleteCustomer.Location = New System.Drawing.Point(310, 103)
        Me.BtnDeleteCustomer.Name = "BtnDeleteCustomer"
        Me.BtnDeleteCustomer.Size = New System.Drawing.Size(140, 24)
        Me.BtnDeleteCustomer.TabIndex = 22
        Me.BtnDeleteCustomer.Text = "Delete Customer"
        Me.BtnDeleteCustomer.UseVisualStyleBackColor = True
        '
        'BtnClear
        '
        Me.BtnClear.Location = New System.Drawing.Point(460, 103)
        Me.BtnClear.Name = "BtnClear"
        Me.BtnClear.Size = New System.Drawing.Size(140, 24)
        Me.BtnClear.TabIndex = 23
        Me.BtnClear.Text = "Clear"
        Me.BtnClear.UseVisualStyleBackColor = True
        '
        'BtnHelp
        '
        Me.BtnHelp.Location = New System.Drawing.Point(310, 133)
        Me.BtnHelp.Name = "BtnHelp"
        Me.BtnHelp.Size = New System.Drawing.Size(140, 24)
        Me.BtnHelp.TabIndex = 24
        Me.BtnHelp.Text = "Help"
        Me.BtnHelp.UseVisualStyleBackColor = True
        '
        'BtnAbout
        '
        Me.BtnAbout.Location = New System.Drawing.Point(460, 133)
        Me.BtnAbout.Name = "BtnAbout"
        Me.BtnAbout.Size = New System.Drawing.Size(140, 24)
        Me.BtnAbout.TabIndex = 25
        Me.BtnAbout.Text = "About"
        Me.BtnAbout.UseVisualStyleBackColor = True
        '
        'Frm0Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 260)
        Me.Controls.Add(Me.LblCustName)
        Me.Controls.Add(Me.LblCustProject)
        Me.Controls.Add(Me.LblPurchasePrice)
        Me.Controls.Add(Me.LblFinalSalePrice)
        Me.Controls.Add(Me.LblTotalSoftCost)
        Me.Controls.Add(Me.LblTotalHardCost)
        Me.Controls.Add(Me.LblTotalCost)
        Me.Controls.Add(Me.LblNetProfit)
        Me.Controls.Add(Me.CboCustName)
        Me.Controls.Add(Me.CboCustProject)
        Me.Controls.Add(Me.TxtPurchasePrice)
        Me.Controls.Add(Me.TxtFinalSalePrice)
        Me.Controls.Add(Me.TxtTotalSoftCost)
        Me.Controls.Add(Me.TxtTotalHardCost)
        Me.Controls.Add(Me.TxtTotalCost)
        Me.Controls.Add(Me.TxtNetProfit)
        Me.Controls.Add(Me.BtnSoftCost)
        Me.Controls.Add(Me.BtnHardCost)
        Me.Controls.Add(Me.BtnNewCustProj)
        Me.Controls.Add(Me.BtnCalculate)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnDeleteProject)
        Me.Controls.Add(Me.BtnDeleteCustomer)
        Me.Controls.Add(Me.BtnClear)
        Me.Controls.Add(Me.BtnHelp)
        Me.Controls.Add(Me.BtnAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Frm0Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Renovation 12"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCustName As System.Windows.Forms.Label
    Friend WithEvents LblCustProject As System.Windows.Forms.Label
    Friend WithEvents LblPurchasePrice As System.Windows.Forms.Label
    Friend WithEvents LblFinalSalePrice As System.Windows.Forms.Label
    Friend WithEvents LblTotalSoftCost As System.Windows.Forms.Label
    Friend WithEvents LblTotalHardCost As System.Windows.Forms.Label
    Friend WithEvents LblTotalCost As System.Windows.Forms.Label
    Friend WithEvents LblNetProfit As System.Windows.Forms.Label
    Friend WithEvents CboCustName As System.Windows.Forms.ComboBox
    Friend WithEvents CboCustProject As System.Windows.Forms.ComboBox
    Friend WithEvents TxtPurchasePrice As System.Windows.Forms.TextBox
    Friend WithEvents TxtFinalSalePrice As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotalSoftCost As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotalHardCost As System.Windows.Forms.TextBox
    Friend WithEvents TxtTotalCost As System.Windows.Forms.TextBox
    Friend WithEvents TxtNetProfit As System.Windows.Forms.TextBox
    Friend WithEvents BtnSoftCost As System.Windows.Forms.Button
    Friend WithEvents BtnHardCost As System.Windows.Forms.Button
    Friend WithEvents BtnNewCustProj As System.Windows.Forms.Button
    Friend WithEvents BtnCalculate As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnDeleteProject As System.Windows.Forms.Button
    Friend WithEvents BtnDeleteCustomer As System.Windows.Forms.Button
    Friend WithEvents BtnClear As System.Windows.Forms.Button
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents BtnAbout As System.Windows.Forms.Button
    Friend WithEvents DataSet1 As Renovation12.DataSet1
    Friend WithEvents CustNameTableAdapter As Renovation12.DataSet1TableAdapters.CustNameTableAdapter
    Friend WithEvents CustInfoTableAdapter As Renovation12.DataSet1TableAdapters.CustInfoTableAdapter
    Friend WithEvents SoftCostTblTableAdapter As Renovation12.DataSet1TableAdapters.SoftCostTblTableAdapter
    Friend WithEvents HardCostTableAdapter As Renovation12.DataSet1TableAdapters.HardCostTableAdapter
    Friend WithEvents HardCostTwoTableAdapter As Renovation12.DataSet1TableAdapters.HardCostTwoTableAdapter
End Class
