<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFleetOffloadFuel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFleetOffloadFuel))
        Me.lblCurrentFuel = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.lblFuelToOffload = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.trackFuel = New DevExpress.XtraEditors.TrackBarControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.chkDepot = New DevExpress.XtraEditors.CheckEdit()
        Me.radioDispose = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.trackFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.trackFuel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.chkDepot.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radioDispose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCurrentFuel
        '
        Me.lblCurrentFuel.Location = New System.Drawing.Point(371, 148)
        Me.lblCurrentFuel.Name = "lblCurrentFuel"
        Me.lblCurrentFuel.Size = New System.Drawing.Size(61, 13)
        Me.lblCurrentFuel.TabIndex = 21
        Me.lblCurrentFuel.Text = "0 lbs / 0 USG"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(233, 148)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl14.TabIndex = 20
        Me.LabelControl14.Text = "Onboard:"
        '
        'lblFuelToOffload
        '
        Me.lblFuelToOffload.Location = New System.Drawing.Point(371, 218)
        Me.lblFuelToOffload.Name = "lblFuelToOffload"
        Me.lblFuelToOffload.Size = New System.Drawing.Size(61, 13)
        Me.lblFuelToOffload.TabIndex = 18
        Me.lblFuelToOffload.Text = "0 lbs / 0 USG"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(233, 218)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl10.TabIndex = 17
        Me.LabelControl10.Text = "Amount to Offload:"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(578, 174)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(20, 13)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Max"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(30, 174)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl3.TabIndex = 15
        Me.LabelControl3.Text = "Zero"
        '
        'trackFuel
        '
        Me.trackFuel.EditValue = Nothing
        Me.trackFuel.Location = New System.Drawing.Point(63, 167)
        Me.trackFuel.Name = "trackFuel"
        Me.trackFuel.Properties.LargeChange = 1
        Me.trackFuel.Properties.Maximum = 1000
        Me.trackFuel.Properties.TickFrequency = 1000
        Me.trackFuel.Size = New System.Drawing.Size(509, 45)
        Me.trackFuel.TabIndex = 14
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(522, 282)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(107, 46)
        Me.SimpleButton1.TabIndex = 22
        Me.SimpleButton1.Text = "Offload Fuel"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(406, 282)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(107, 46)
        Me.SimpleButton2.TabIndex = 23
        Me.SimpleButton2.Text = "Cancel"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.chkDepot)
        Me.GroupControl1.Controls.Add(Me.radioDispose)
        Me.GroupControl1.Controls.Add(Me.lblCurrentFuel)
        Me.GroupControl1.Controls.Add(Me.LabelControl14)
        Me.GroupControl1.Controls.Add(Me.lblFuelToOffload)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.trackFuel)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(617, 264)
        Me.GroupControl1.TabIndex = 24
        Me.GroupControl1.Text = "Offload Fuel From Aircraft Tanks"
        '
        'chkDepot
        '
        Me.chkDepot.Location = New System.Drawing.Point(29, 82)
        Me.chkDepot.Name = "chkDepot"
        Me.chkDepot.Properties.Caption = "Offload to storage"
        Me.chkDepot.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.chkDepot.Properties.RadioGroupIndex = 1
        Me.chkDepot.Size = New System.Drawing.Size(255, 19)
        Me.chkDepot.TabIndex = 23
        Me.chkDepot.TabStop = False
        '
        'radioDispose
        '
        Me.radioDispose.EditValue = True
        Me.radioDispose.Location = New System.Drawing.Point(29, 44)
        Me.radioDispose.Name = "radioDispose"
        Me.radioDispose.Properties.Caption = "Offload to Disposal"
        Me.radioDispose.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Radio
        Me.radioDispose.Properties.RadioGroupIndex = 1
        Me.radioDispose.Size = New System.Drawing.Size(188, 19)
        Me.radioDispose.TabIndex = 22
        '
        'frmFleetOffloadFuel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(641, 340)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFleetOffloadFuel"
        Me.Text = "Offload Fuel from Aircraft"
        CType(Me.trackFuel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.trackFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.chkDepot.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioDispose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCurrentFuel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFuelToOffload As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents trackFuel As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents chkDepot As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents radioDispose As DevExpress.XtraEditors.CheckEdit
End Class
