<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm4Help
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm4Help))
        Me.TxtHeadder = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RTXThelp = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'TxtHeadder
        '
        Me.TxtHeadder.BackColor = System.Drawing.Color.Wheat
        Me.TxtHeadder.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHeadder.Location = New System.Drawing.Point(137, 12)
        Me.TxtHeadder.Name = "TxtHeadder"
        Me.TxtHeadder.Size = New System.Drawing.Size(253, 24)
        Me.TxtHeadder.TabIndex = 1
        Me.TxtHeadder.Text = "Renovation 12"
        Me.TxtHeadder.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(125, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(285, 67)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Renovation will help you understand " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "what thought pr" & _
            "ocess you need to go through " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "before jumping in a home renovation p" & _
            "roject."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Teal
        Me.Label2.Location = New System.Drawing.Point(137, 418)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(253, 36)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Copyright: 2011, Obdalix Construction." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " Al" & _
            "l rights reserved."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(94, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(336, 54)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "The pop-up tool tips will help guide you through each item as you hover the mouse " & _
            "over the text field."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RTXThelp
        '
        Me.RTXThelp.Location = New System.Drawing.Point(24, 164)
        Me.RTXThelp.Name = "RTXThelp"
        Me.RTXThelp.Size = New System.Drawing.Size(482, 208)
        Me.RTXThelp.TabIndex = 5
        Me.RTXThelp.Text = resources.GetString("RTXThelp.Text")
        '
        'Frm4Help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 498)
        Me.Controls.Add(Me.RTXThelp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtHeadder)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Frm4Help"
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TxtHeadder As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RTXThelp As System.Windows.Forms.RichTextBox
End Class
