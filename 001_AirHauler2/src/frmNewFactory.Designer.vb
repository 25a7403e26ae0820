<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewFactory
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewFactory))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTotalCost = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTool1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboItem3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboItem2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboItem1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.cboBase = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblDuration = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboItem3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItem2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItem1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(257, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Factories can only be opened where you have a Base"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 45)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(56, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Base ICAO:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 76)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Factory Name:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(21, 52)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Item 1:"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(21, 87)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Item 2:"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(21, 124)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Item 3:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblDuration)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.lblTotalCost)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.lblTool3)
        Me.GroupControl1.Controls.Add(Me.lblTool2)
        Me.GroupControl1.Controls.Add(Me.lblTool1)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.cboItem3)
        Me.GroupControl1.Controls.Add(Me.cboItem2)
        Me.GroupControl1.Controls.Add(Me.cboItem1)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 105)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(383, 219)
        Me.GroupControl1.TabIndex = 6
        Me.GroupControl1.Text = "Factory Produces:"
        '
        'lblTotalCost
        '
        Me.lblTotalCost.Location = New System.Drawing.Point(273, 158)
        Me.lblTotalCost.Name = "lblTotalCost"
        Me.lblTotalCost.Size = New System.Drawing.Size(59, 13)
        Me.lblTotalCost.TabIndex = 14
        Me.lblTotalCost.Text = "Tooling Cost"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(173, 158)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl11.TabIndex = 13
        Me.LabelControl11.Text = "Total Cost"
        '
        'lblTool3
        '
        Me.lblTool3.Location = New System.Drawing.Point(273, 124)
        Me.lblTool3.Name = "lblTool3"
        Me.lblTool3.Size = New System.Drawing.Size(59, 13)
        Me.lblTool3.TabIndex = 12
        Me.lblTool3.Text = "Tooling Cost"
        '
        'lblTool2
        '
        Me.lblTool2.Location = New System.Drawing.Point(273, 87)
        Me.lblTool2.Name = "lblTool2"
        Me.lblTool2.Size = New System.Drawing.Size(59, 13)
        Me.lblTool2.TabIndex = 11
        Me.lblTool2.Text = "Tooling Cost"
        '
        'lblTool1
        '
        Me.lblTool1.Location = New System.Drawing.Point(273, 52)
        Me.lblTool1.Name = "lblTool1"
        Me.lblTool1.Size = New System.Drawing.Size(59, 13)
        Me.lblTool1.TabIndex = 10
        Me.lblTool1.Text = "Tooling Cost"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(273, 27)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Tooling Cost"
        '
        'cboItem3
        '
        Me.cboItem3.Location = New System.Drawing.Point(73, 121)
        Me.cboItem3.Name = "cboItem3"
        Me.cboItem3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItem3.Size = New System.Drawing.Size(159, 20)
        Me.cboItem3.TabIndex = 8
        '
        'cboItem2
        '
        Me.cboItem2.Location = New System.Drawing.Point(73, 84)
        Me.cboItem2.Name = "cboItem2"
        Me.cboItem2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItem2.Size = New System.Drawing.Size(159, 20)
        Me.cboItem2.TabIndex = 7
        '
        'cboItem1
        '
        Me.cboItem1.Location = New System.Drawing.Point(73, 49)
        Me.cboItem1.Name = "cboItem1"
        Me.cboItem1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItem1.Size = New System.Drawing.Size(159, 20)
        Me.cboItem1.TabIndex = 6
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(130, 73)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(266, 20)
        Me.txtName.TabIndex = 7
        '
        'cboBase
        '
        Me.cboBase.Location = New System.Drawing.Point(129, 43)
        Me.cboBase.Name = "cboBase"
        Me.cboBase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBase.Size = New System.Drawing.Size(266, 20)
        Me.cboBase.TabIndex = 8
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(283, 330)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(112, 40)
        Me.SimpleButton1.TabIndex = 9
        Me.SimpleButton1.Text = "Ok - Open"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(157, 330)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(112, 40)
        Me.SimpleButton2.TabIndex = 10
        Me.SimpleButton2.Text = "Cancel"
        '
        'lblDuration
        '
        Me.lblDuration.Location = New System.Drawing.Point(273, 191)
        Me.lblDuration.Name = "lblDuration"
        Me.lblDuration.Size = New System.Drawing.Size(66, 13)
        Me.lblDuration.TabIndex = 18
        Me.lblDuration.Text = "Build Duration"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(156, 191)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Build Duration"
        '
        'frmNewFactory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(411, 379)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.cboBase)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewFactory"
        Me.Text = "Open New Factory"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboItem3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItem2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItem1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTotalCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTool1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboItem3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboItem2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboItem1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents cboBase As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblDuration As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
