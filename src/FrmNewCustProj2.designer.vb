<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmNewCustProj2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Me.Hide()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmNewCustProj2))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtCust = New System.Windows.Forms.TextBox()
        Me.BtnAddCust = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.BtnAddProject = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboChooseCustomer = New System.Windows.Forms.ComboBox()
        Me.TxtProj = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LBProjects = New System.Windows.Forms.ListBox()
        Me.LBCustomers = New System.Windows.Forms.ListBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtCust)
        Me.GroupBox1.Controls.Add(Me.BtnAddCust)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(243, 76)
        Me.GroupBox1.TabIndex = 22
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "New Customer"
        '
        'TxtCust
        '
        Me.TxtCust.Location = New System.Drawing.Point(9, 45)
        Me.TxtCust.Name = "TxtCust"
        Me.TxtCust.Size = New System.Drawing.Size(121, 20)
        Me.TxtCust.TabIndex = 0
        '
        'BtnAddCust
        '
        Me.BtnAddCust.Location = New System.Drawing.Point(136, 44)
        Me.BtnAddCust.Name = "BtnAddCust"
        Me.BtnAddCust.Size = New System.Drawing.Size(89, 20)
        Me.BtnAddCust.TabIndex = 2
        Me.BtnAddCust.Text = "Add Customer"
        Me.BtnAddCust.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter new Customer"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.BtnAddProject)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.CboChooseCustomer)
        Me.GroupBox2.Controls.Add(Me.TxtProj)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 94)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 146)
        Me.GroupBox2.TabIndex = 23
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "New Project"
        '
        'BtnAddProject
        '
        Me.BtnAddProject.Location = New System.Drawing.Point(136, 106)
        Me.BtnAddProject.Name = "BtnAddProject"
        Me.BtnAddProject.Size = New System.Drawing.Size(89, 20)
        Me.BtnAddProject.TabIndex = 23
        Me.BtnAddProject.Text = "Add Project"
        Me.BtnAddProject.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(137, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Select an existing Customer"
        '
        'CboChooseCustomer
        '
        Me.CboChooseCustomer.FormattingEnabled = True
        Me.CboChooseCustomer.Location = New System.Drawing.Point(9, 52)
        Me.CboChooseCustomer.Name = "CboChooseCustomer"
        Me.CboChooseCustomer.Size = New System.Drawing.Size(148, 21)
        Me.CboChooseCustomer.TabIndex = 21
        '
        'TxtProj
        '
        Me.TxtProj.Location = New System.Drawing.Point(9, 107)
        Me.TxtProj.Name = "TxtProj"
        Me.TxtProj.Size = New System.Drawing.Size(121, 20)
        Me.TxtProj.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Enter New Project"
        '
        'LBProjects
        '
        Me.LBProjects.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBProjects.ForeColor = System.Drawing.Color.Gray
        Me.LBProjects.FormattingEnabled = True
        Me.LBProjects.Location = New System.Drawing.Point(398, 33)
        Me.LBProjects.Name = "LBProjects"
        Me.LBProjects.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.LBProjects.Size = New System.Drawing.Size(109, 197)
        Me.LBProjects.TabIndex = 24
        '
        'LBCustomers
        '
        Me.LBCustomers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LBCustomers.ForeColor = System.Drawing.Color.Gray
        Me.LBCustomers.FormattingEnabled = True
        Me.LBCustomers.Location = New System.Drawing.Point(268, 34)
        Me.LBCustomers.Name = "LBCustomers"
        Me.LBCustomers.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.LBCustomers.Size = New System.Drawing.Size(116, 197)
        Me.LBCustomers.TabIndex = 24
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(265, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 13)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Existing Customers"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(395, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(84, 13)
        Me.Label5.TabIndex = 27
        Me.Label5.Text = "Existing Projects"
        '
        'FrmNewCustProj2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(523, 253)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LBCustomers)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LBProjects)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmNewCustProj2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Customer or Project"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCust As System.Windows.Forms.TextBox
    Friend WithEvents BtnAddCust As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnAddProject As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboChooseCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents TxtProj As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBProjects As System.Windows.Forms.ListBox
    Friend WithEvents LBCustomers As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
