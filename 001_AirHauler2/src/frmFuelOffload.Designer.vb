<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFuelOffload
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFuelOffload))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAirport = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDepot = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAircraft = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Offload the fuel to....."
        '
        'btnAirport
        '
        Me.btnAirport.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAirport.Location = New System.Drawing.Point(12, 50)
        Me.btnAirport.Name = "btnAirport"
        Me.btnAirport.Size = New System.Drawing.Size(102, 27)
        Me.btnAirport.TabIndex = 1
        Me.btnAirport.Text = "Airport (Sell it)"
        '
        'btnDepot
        '
        Me.btnDepot.DialogResult = System.Windows.Forms.DialogResult.Retry
        Me.btnDepot.Location = New System.Drawing.Point(12, 104)
        Me.btnDepot.Name = "btnDepot"
        Me.btnDepot.Size = New System.Drawing.Size(102, 27)
        Me.btnDepot.TabIndex = 2
        Me.btnDepot.Text = "Depot"
        '
        'btnAircraft
        '
        Me.btnAircraft.Location = New System.Drawing.Point(12, 167)
        Me.btnAircraft.Name = "btnAircraft"
        Me.btnAircraft.Size = New System.Drawing.Size(102, 27)
        Me.btnAircraft.TabIndex = 3
        Me.btnAircraft.Text = "Aircraft"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(129, 58)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Sell the fuel at this airport"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(129, 112)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "Store the fuel at the depot"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(129, 159)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(107, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Use this fuel to re-fuel"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton4.Location = New System.Drawing.Point(304, 231)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(98, 35)
        Me.SimpleButton4.TabIndex = 7
        Me.SimpleButton4.Text = "Cancel"
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(129, 178)
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(209, 20)
        Me.ComboBoxEdit1.TabIndex = 8
        '
        'frmFuelOffload
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 278)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnAircraft)
        Me.Controls.Add(Me.btnDepot)
        Me.Controls.Add(Me.btnAirport)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFuelOffload"
        Me.Text = "Offload Fuel from Aircraft"
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAirport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDepot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAircraft As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
End Class
