<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBaseAddFuelCapacity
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBaseAddFuelCapacity))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCurrentCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.lblNewCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblCost = New DevExpress.XtraEditors.LabelControl()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMaxCapacity = New DevExpress.XtraEditors.LabelControl()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(18, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(268, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Increase your Fuel Depot storage capacity at this Base:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(18, 60)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Current Capacity:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(18, 103)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Increase to:"
        '
        'lblCurrentCapacity
        '
        Me.lblCurrentCapacity.Location = New System.Drawing.Point(129, 60)
        Me.lblCurrentCapacity.Name = "lblCurrentCapacity"
        Me.lblCurrentCapacity.Size = New System.Drawing.Size(41, 13)
        Me.lblCurrentCapacity.TabIndex = 3
        Me.lblCurrentCapacity.Text = "000 USG"
        '
        'lblNewCapacity
        '
        Me.lblNewCapacity.Location = New System.Drawing.Point(205, 143)
        Me.lblNewCapacity.Name = "lblNewCapacity"
        Me.lblNewCapacity.Size = New System.Drawing.Size(41, 13)
        Me.lblNewCapacity.TabIndex = 4
        Me.lblNewCapacity.Text = "000 USG"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(17, 171)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Construction Cost:"
        '
        'lblCost
        '
        Me.lblCost.Location = New System.Drawing.Point(205, 171)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(34, 13)
        Me.lblCost.TabIndex = 6
        Me.lblCost.Text = "£0,000"
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(89, 93)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Properties.Maximum = 100000
        Me.TrackBarControl1.Properties.SmallChange = 2000
        Me.TrackBarControl1.Properties.TickFrequency = 10000
        Me.TrackBarControl1.Size = New System.Drawing.Size(530, 45)
        Me.TrackBarControl1.TabIndex = 7
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(601, 225)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(131, 43)
        Me.SimpleButton1.TabIndex = 8
        Me.SimpleButton1.Text = "Buy"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(451, 225)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(131, 43)
        Me.SimpleButton2.TabIndex = 9
        Me.SimpleButton2.Text = "Cancel"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(18, 143)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "New Capacity:"
        '
        'lblMaxCapacity
        '
        Me.lblMaxCapacity.Location = New System.Drawing.Point(651, 103)
        Me.lblMaxCapacity.Name = "lblMaxCapacity"
        Me.lblMaxCapacity.Size = New System.Drawing.Size(41, 13)
        Me.lblMaxCapacity.TabIndex = 11
        Me.lblMaxCapacity.Text = "000 USG"
        '
        'frmBaseAddFuelCapacity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(744, 280)
        Me.Controls.Add(Me.lblMaxCapacity)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblCost)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.lblNewCapacity)
        Me.Controls.Add(Me.lblCurrentCapacity)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.TrackBarControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBaseAddFuelCapacity"
        Me.Text = "Add Fuel Storage Capacity"
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCurrentCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblNewCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TrackBarControl1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMaxCapacity As DevExpress.XtraEditors.LabelControl
End Class
