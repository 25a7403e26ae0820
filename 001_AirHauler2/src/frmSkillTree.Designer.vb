<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSkillTree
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSkillTree))
        Me.grpM1a = New DevExpress.XtraEditors.GroupControl()
        Me.rM1 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.grpM2 = New DevExpress.XtraEditors.GroupControl()
        Me.rM2 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.grpM3 = New DevExpress.XtraEditors.GroupControl()
        Me.rM3 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.grpC3 = New DevExpress.XtraEditors.GroupControl()
        Me.rC3 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.grpC2 = New DevExpress.XtraEditors.GroupControl()
        Me.rC2 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.grpC1 = New DevExpress.XtraEditors.GroupControl()
        Me.rC1 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.grpC4 = New DevExpress.XtraEditors.GroupControl()
        Me.rC4 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.grpP4 = New DevExpress.XtraEditors.GroupControl()
        Me.rP4 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.grpP3 = New DevExpress.XtraEditors.GroupControl()
        Me.rP3 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.grpP2 = New DevExpress.XtraEditors.GroupControl()
        Me.rP2 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.grpP1 = New DevExpress.XtraEditors.GroupControl()
        Me.rP1 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.grpA4 = New DevExpress.XtraEditors.GroupControl()
        Me.rA4 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.grpA3 = New DevExpress.XtraEditors.GroupControl()
        Me.rA3 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.grpA2 = New DevExpress.XtraEditors.GroupControl()
        Me.rA2 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.grpA1 = New DevExpress.XtraEditors.GroupControl()
        Me.rA1 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.grpT3 = New DevExpress.XtraEditors.GroupControl()
        Me.rT3 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton20 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.grpT2 = New DevExpress.XtraEditors.GroupControl()
        Me.rT2 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton19 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.grpT1 = New DevExpress.XtraEditors.GroupControl()
        Me.rT1 = New DevExpress.XtraEditors.RatingControl()
        Me.SimpleButton18 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblRank = New DevExpress.XtraEditors.LabelControl()
        Me.lblPoints = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.PanelControl5 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.grpM1a, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpM1a.SuspendLayout()
        CType(Me.rM1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpM2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpM2.SuspendLayout()
        CType(Me.rM2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpM3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpM3.SuspendLayout()
        CType(Me.rM3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpC3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpC3.SuspendLayout()
        CType(Me.rC3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpC2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpC2.SuspendLayout()
        CType(Me.rC2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpC1.SuspendLayout()
        CType(Me.rC1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpC4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpC4.SuspendLayout()
        CType(Me.rC4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpP4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpP4.SuspendLayout()
        CType(Me.rP4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpP3.SuspendLayout()
        CType(Me.rP3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpP2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpP2.SuspendLayout()
        CType(Me.rP2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpP1.SuspendLayout()
        CType(Me.rP1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpA4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA4.SuspendLayout()
        CType(Me.rA4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA3.SuspendLayout()
        CType(Me.rA3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpA2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA2.SuspendLayout()
        CType(Me.rA2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpA1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpA1.SuspendLayout()
        CType(Me.rA1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpT3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpT3.SuspendLayout()
        CType(Me.rT3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpT2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpT2.SuspendLayout()
        CType(Me.rT2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpT1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpT1.SuspendLayout()
        CType(Me.rT1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl5.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpM1a
        '
        Me.grpM1a.Controls.Add(Me.rM1)
        Me.grpM1a.Controls.Add(Me.SimpleButton3)
        Me.grpM1a.Controls.Add(Me.LabelControl6)
        Me.grpM1a.Location = New System.Drawing.Point(11, 36)
        Me.grpM1a.Name = "grpM1a"
        Me.grpM1a.Size = New System.Drawing.Size(168, 71)
        Me.grpM1a.TabIndex = 0
        Me.grpM1a.Text = "Kerosene King"
        '
        'rM1
        '
        Me.rM1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM1.Location = New System.Drawing.Point(34, 41)
        Me.rM1.Name = "rM1"
        Me.rM1.Properties.AutoHeight = False
        Me.rM1.Properties.AutoSize = False
        Me.rM1.Properties.ReadOnly = True
        Me.rM1.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM1.Size = New System.Drawing.Size(99, 25)
        Me.rM1.TabIndex = 28
        Me.rM1.Text = "RatingControl1"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(149, 0)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton3.TabIndex = 24
        Me.SimpleButton3.Text = "^"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(34, 27)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl6.TabIndex = 23
        Me.LabelControl6.Text = "Cheaper Fuel Prices"
        '
        'grpM2
        '
        Me.grpM2.Controls.Add(Me.rM2)
        Me.grpM2.Controls.Add(Me.SimpleButton4)
        Me.grpM2.Controls.Add(Me.LabelControl7)
        Me.grpM2.Enabled = False
        Me.grpM2.Location = New System.Drawing.Point(11, 139)
        Me.grpM2.Name = "grpM2"
        Me.grpM2.Size = New System.Drawing.Size(168, 71)
        Me.grpM2.TabIndex = 1
        Me.grpM2.Text = "Grease Monkey"
        '
        'rM2
        '
        Me.rM2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM2.Location = New System.Drawing.Point(34, 42)
        Me.rM2.Name = "rM2"
        Me.rM2.Properties.AutoHeight = False
        Me.rM2.Properties.AutoSize = False
        Me.rM2.Properties.ReadOnly = True
        Me.rM2.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM2.Size = New System.Drawing.Size(99, 25)
        Me.rM2.TabIndex = 29
        Me.rM2.Text = "RatingControl1"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(150, 0)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton4.TabIndex = 25
        Me.SimpleButton4.Text = "^"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(17, 27)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(135, 13)
        Me.LabelControl7.TabIndex = 28
        Me.LabelControl7.Text = "Faster and Cheaper Repairs"
        '
        'grpM3
        '
        Me.grpM3.Controls.Add(Me.rM3)
        Me.grpM3.Controls.Add(Me.SimpleButton5)
        Me.grpM3.Controls.Add(Me.LabelControl8)
        Me.grpM3.Enabled = False
        Me.grpM3.Location = New System.Drawing.Point(11, 237)
        Me.grpM3.Name = "grpM3"
        Me.grpM3.Size = New System.Drawing.Size(168, 71)
        Me.grpM3.TabIndex = 2
        Me.grpM3.Text = "Crate Jockey"
        '
        'rM3
        '
        Me.rM3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM3.Location = New System.Drawing.Point(34, 41)
        Me.rM3.Name = "rM3"
        Me.rM3.Properties.AutoHeight = False
        Me.rM3.Properties.AutoSize = False
        Me.rM3.Properties.ReadOnly = True
        Me.rM3.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rM3.Size = New System.Drawing.Size(99, 25)
        Me.rM3.TabIndex = 30
        Me.rM3.Text = "RatingControl1"
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(149, 1)
        Me.SimpleButton5.Name = "SimpleButton5"
        Me.SimpleButton5.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton5.TabIndex = 29
        Me.SimpleButton5.Text = "^"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(17, 27)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl8.TabIndex = 33
        Me.LabelControl8.Text = "Lower Condition before repair"
        '
        'grpC3
        '
        Me.grpC3.Controls.Add(Me.rC3)
        Me.grpC3.Controls.Add(Me.SimpleButton8)
        Me.grpC3.Controls.Add(Me.LabelControl11)
        Me.grpC3.Enabled = False
        Me.grpC3.Location = New System.Drawing.Point(9, 237)
        Me.grpC3.Name = "grpC3"
        Me.grpC3.Size = New System.Drawing.Size(182, 71)
        Me.grpC3.TabIndex = 5
        Me.grpC3.Text = "Bonus Bucks"
        '
        'rC3
        '
        Me.rC3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC3.Location = New System.Drawing.Point(38, 41)
        Me.rC3.Name = "rC3"
        Me.rC3.Properties.AutoHeight = False
        Me.rC3.Properties.AutoSize = False
        Me.rC3.Properties.ReadOnly = True
        Me.rC3.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC3.Size = New System.Drawing.Size(99, 25)
        Me.rC3.TabIndex = 44
        Me.rC3.Text = "RatingControl1"
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Location = New System.Drawing.Point(164, 1)
        Me.SimpleButton8.Name = "SimpleButton8"
        Me.SimpleButton8.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton8.TabIndex = 44
        Me.SimpleButton8.Text = "^"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(20, 26)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(133, 13)
        Me.LabelControl11.TabIndex = 48
        Me.LabelControl11.Text = "Higher Cargo Job Payments"
        '
        'grpC2
        '
        Me.grpC2.Controls.Add(Me.rC2)
        Me.grpC2.Controls.Add(Me.SimpleButton7)
        Me.grpC2.Controls.Add(Me.LabelControl10)
        Me.grpC2.Enabled = False
        Me.grpC2.Location = New System.Drawing.Point(9, 139)
        Me.grpC2.Name = "grpC2"
        Me.grpC2.Size = New System.Drawing.Size(182, 71)
        Me.grpC2.TabIndex = 4
        Me.grpC2.Text = "Bungie Warrior"
        '
        'rC2
        '
        Me.rC2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC2.Location = New System.Drawing.Point(38, 42)
        Me.rC2.Name = "rC2"
        Me.rC2.Properties.AutoHeight = False
        Me.rC2.Properties.AutoSize = False
        Me.rC2.Properties.ReadOnly = True
        Me.rC2.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC2.Size = New System.Drawing.Size(99, 25)
        Me.rC2.TabIndex = 40
        Me.rC2.Text = "RatingControl1"
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton7.Name = "SimpleButton7"
        Me.SimpleButton7.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton7.TabIndex = 39
        Me.SimpleButton7.Text = "^"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(20, 26)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(141, 13)
        Me.LabelControl10.TabIndex = 43
        Me.LabelControl10.Text = "Lower in-flight Cargo damage"
        '
        'grpC1
        '
        Me.grpC1.Controls.Add(Me.rC1)
        Me.grpC1.Controls.Add(Me.SimpleButton6)
        Me.grpC1.Controls.Add(Me.LabelControl9)
        Me.grpC1.Location = New System.Drawing.Point(9, 36)
        Me.grpC1.Name = "grpC1"
        Me.grpC1.Size = New System.Drawing.Size(182, 71)
        Me.grpC1.TabIndex = 3
        Me.grpC1.Text = "Load Master"
        '
        'rC1
        '
        Me.rC1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC1.Location = New System.Drawing.Point(38, 42)
        Me.rC1.Name = "rC1"
        Me.rC1.Properties.AutoHeight = False
        Me.rC1.Properties.AutoSize = False
        Me.rC1.Properties.ReadOnly = True
        Me.rC1.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC1.Size = New System.Drawing.Size(99, 25)
        Me.rC1.TabIndex = 39
        Me.rC1.Text = "RatingControl1"
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton6.Name = "SimpleButton6"
        Me.SimpleButton6.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton6.TabIndex = 25
        Me.SimpleButton6.Text = "^"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(34, 26)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(103, 13)
        Me.LabelControl9.TabIndex = 38
        Me.LabelControl9.Text = "Faster Cargo Loading"
        '
        'grpC4
        '
        Me.grpC4.Controls.Add(Me.rC4)
        Me.grpC4.Controls.Add(Me.SimpleButton9)
        Me.grpC4.Controls.Add(Me.LabelControl12)
        Me.grpC4.Enabled = False
        Me.grpC4.Location = New System.Drawing.Point(9, 334)
        Me.grpC4.Name = "grpC4"
        Me.grpC4.Size = New System.Drawing.Size(182, 71)
        Me.grpC4.TabIndex = 6
        Me.grpC4.Text = "Team Player"
        '
        'rC4
        '
        Me.rC4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC4.Location = New System.Drawing.Point(38, 41)
        Me.rC4.Name = "rC4"
        Me.rC4.Properties.AutoHeight = False
        Me.rC4.Properties.AutoSize = False
        Me.rC4.Properties.ReadOnly = True
        Me.rC4.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rC4.Size = New System.Drawing.Size(99, 25)
        Me.rC4.TabIndex = 49
        Me.rC4.Text = "RatingControl1"
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(164, 1)
        Me.SimpleButton9.Name = "SimpleButton9"
        Me.SimpleButton9.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton9.TabIndex = 49
        Me.SimpleButton9.Text = "^"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(25, 28)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(128, 13)
        Me.LabelControl12.TabIndex = 53
        Me.LabelControl12.Text = "Cargo Jobs earn more Rep"
        '
        'grpP4
        '
        Me.grpP4.Controls.Add(Me.rP4)
        Me.grpP4.Controls.Add(Me.SimpleButton13)
        Me.grpP4.Controls.Add(Me.LabelControl13)
        Me.grpP4.Enabled = False
        Me.grpP4.Location = New System.Drawing.Point(11, 335)
        Me.grpP4.Name = "grpP4"
        Me.grpP4.Size = New System.Drawing.Size(182, 71)
        Me.grpP4.TabIndex = 10
        Me.grpP4.Text = "Skygod"
        '
        'rP4
        '
        Me.rP4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP4.Location = New System.Drawing.Point(39, 42)
        Me.rP4.Name = "rP4"
        Me.rP4.Properties.AutoHeight = False
        Me.rP4.Properties.AutoSize = False
        Me.rP4.Properties.ReadOnly = True
        Me.rP4.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP4.Size = New System.Drawing.Size(99, 25)
        Me.rP4.TabIndex = 79
        Me.rP4.Text = "RatingControl1"
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Location = New System.Drawing.Point(164, 1)
        Me.SimpleButton13.Name = "SimpleButton13"
        Me.SimpleButton13.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton13.TabIndex = 79
        Me.SimpleButton13.Text = "^"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(39, 28)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(117, 13)
        Me.LabelControl13.TabIndex = 73
        Me.LabelControl13.Text = "Pax Jobs earn more Rep"
        '
        'grpP3
        '
        Me.grpP3.Controls.Add(Me.rP3)
        Me.grpP3.Controls.Add(Me.SimpleButton12)
        Me.grpP3.Controls.Add(Me.LabelControl14)
        Me.grpP3.Enabled = False
        Me.grpP3.Location = New System.Drawing.Point(11, 238)
        Me.grpP3.Name = "grpP3"
        Me.grpP3.Size = New System.Drawing.Size(182, 71)
        Me.grpP3.TabIndex = 9
        Me.grpP3.Text = "Captain Kirk"
        '
        'rP3
        '
        Me.rP3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP3.Location = New System.Drawing.Point(41, 42)
        Me.rP3.Name = "rP3"
        Me.rP3.Properties.AutoHeight = False
        Me.rP3.Properties.AutoSize = False
        Me.rP3.Properties.ReadOnly = True
        Me.rP3.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP3.Size = New System.Drawing.Size(99, 25)
        Me.rP3.TabIndex = 78
        Me.rP3.Text = "RatingControl1"
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Location = New System.Drawing.Point(164, 1)
        Me.SimpleButton12.Name = "SimpleButton12"
        Me.SimpleButton12.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton12.TabIndex = 78
        Me.SimpleButton12.Text = "^"
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(41, 26)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(119, 13)
        Me.LabelControl14.TabIndex = 74
        Me.LabelControl14.Text = "Higher Pax Flight Income"
        '
        'grpP2
        '
        Me.grpP2.Controls.Add(Me.rP2)
        Me.grpP2.Controls.Add(Me.SimpleButton11)
        Me.grpP2.Controls.Add(Me.LabelControl15)
        Me.grpP2.Enabled = False
        Me.grpP2.Location = New System.Drawing.Point(11, 140)
        Me.grpP2.Name = "grpP2"
        Me.grpP2.Size = New System.Drawing.Size(182, 71)
        Me.grpP2.TabIndex = 8
        Me.grpP2.Text = "Smooth Operator"
        '
        'rP2
        '
        Me.rP2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP2.Location = New System.Drawing.Point(39, 41)
        Me.rP2.Name = "rP2"
        Me.rP2.Properties.AutoHeight = False
        Me.rP2.Properties.AutoSize = False
        Me.rP2.Properties.ReadOnly = True
        Me.rP2.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP2.Size = New System.Drawing.Size(99, 25)
        Me.rP2.TabIndex = 77
        Me.rP2.Text = "RatingControl1"
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(164, 1)
        Me.SimpleButton11.Name = "SimpleButton11"
        Me.SimpleButton11.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton11.TabIndex = 77
        Me.SimpleButton11.Text = "^"
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(19, 26)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(146, 13)
        Me.LabelControl15.TabIndex = 75
        Me.LabelControl15.Text = "Lower Landing/Departure fees"
        '
        'grpP1
        '
        Me.grpP1.Controls.Add(Me.rP1)
        Me.grpP1.Controls.Add(Me.SimpleButton10)
        Me.grpP1.Controls.Add(Me.LabelControl16)
        Me.grpP1.Location = New System.Drawing.Point(11, 37)
        Me.grpP1.Name = "grpP1"
        Me.grpP1.Size = New System.Drawing.Size(182, 71)
        Me.grpP1.TabIndex = 7
        Me.grpP1.Text = "Gate God"
        '
        'rP1
        '
        Me.rP1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP1.Location = New System.Drawing.Point(41, 41)
        Me.rP1.Name = "rP1"
        Me.rP1.Properties.AutoHeight = False
        Me.rP1.Properties.AutoSize = False
        Me.rP1.Properties.ReadOnly = True
        Me.rP1.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rP1.Size = New System.Drawing.Size(99, 25)
        Me.rP1.TabIndex = 54
        Me.rP1.Text = "RatingControl1"
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton10.Name = "SimpleButton10"
        Me.SimpleButton10.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton10.TabIndex = 54
        Me.SimpleButton10.Text = "^"
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(41, 26)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(97, 13)
        Me.LabelControl16.TabIndex = 76
        Me.LabelControl16.Text = "Faster Pax Boarding"
        '
        'grpA4
        '
        Me.grpA4.Controls.Add(Me.rA4)
        Me.grpA4.Controls.Add(Me.SimpleButton17)
        Me.grpA4.Controls.Add(Me.LabelControl20)
        Me.grpA4.Enabled = False
        Me.grpA4.Location = New System.Drawing.Point(9, 336)
        Me.grpA4.Name = "grpA4"
        Me.grpA4.Size = New System.Drawing.Size(182, 71)
        Me.grpA4.TabIndex = 14
        Me.grpA4.Text = "Rocketman"
        '
        'rA4
        '
        Me.rA4.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA4.Location = New System.Drawing.Point(40, 40)
        Me.rA4.Name = "rA4"
        Me.rA4.Properties.AutoHeight = False
        Me.rA4.Properties.AutoSize = False
        Me.rA4.Properties.ReadOnly = True
        Me.rA4.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA4.Size = New System.Drawing.Size(99, 25)
        Me.rA4.TabIndex = 89
        Me.rA4.Text = "RatingControl1"
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton17.Name = "SimpleButton17"
        Me.SimpleButton17.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton17.TabIndex = 89
        Me.SimpleButton17.Text = "^"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(40, 25)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl20.TabIndex = 93
        Me.LabelControl20.Text = "More efficient Cruise"
        '
        'grpA3
        '
        Me.grpA3.Controls.Add(Me.rA3)
        Me.grpA3.Controls.Add(Me.SimpleButton16)
        Me.grpA3.Controls.Add(Me.LabelControl19)
        Me.grpA3.Enabled = False
        Me.grpA3.Location = New System.Drawing.Point(9, 239)
        Me.grpA3.Name = "grpA3"
        Me.grpA3.Size = New System.Drawing.Size(182, 71)
        Me.grpA3.TabIndex = 13
        Me.grpA3.Text = "Touchdown Hero"
        '
        'rA3
        '
        Me.rA3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA3.Location = New System.Drawing.Point(35, 40)
        Me.rA3.Name = "rA3"
        Me.rA3.Properties.AutoHeight = False
        Me.rA3.Properties.AutoSize = False
        Me.rA3.Properties.ReadOnly = True
        Me.rA3.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA3.Size = New System.Drawing.Size(99, 25)
        Me.rA3.TabIndex = 84
        Me.rA3.Text = "RatingControl1"
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton16.Name = "SimpleButton16"
        Me.SimpleButton16.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton16.TabIndex = 84
        Me.SimpleButton16.Text = "^"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(12, 26)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(160, 13)
        Me.LabelControl19.TabIndex = 88
        Me.LabelControl19.Text = "Less Damage and STOL capability"
        '
        'grpA2
        '
        Me.grpA2.Controls.Add(Me.rA2)
        Me.grpA2.Controls.Add(Me.SimpleButton15)
        Me.grpA2.Controls.Add(Me.LabelControl18)
        Me.grpA2.Enabled = False
        Me.grpA2.Location = New System.Drawing.Point(9, 141)
        Me.grpA2.Name = "grpA2"
        Me.grpA2.Size = New System.Drawing.Size(182, 71)
        Me.grpA2.TabIndex = 12
        Me.grpA2.Text = "Hear me baby!"
        '
        'rA2
        '
        Me.rA2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA2.Location = New System.Drawing.Point(35, 40)
        Me.rA2.Name = "rA2"
        Me.rA2.Properties.AutoHeight = False
        Me.rA2.Properties.AutoSize = False
        Me.rA2.Properties.ReadOnly = True
        Me.rA2.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA2.Size = New System.Drawing.Size(99, 25)
        Me.rA2.TabIndex = 81
        Me.rA2.Text = "RatingControl1"
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton15.Name = "SimpleButton15"
        Me.SimpleButton15.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton15.TabIndex = 81
        Me.SimpleButton15.Text = "^"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(19, 25)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(142, 13)
        Me.LabelControl18.TabIndex = 83
        Me.LabelControl18.Text = "Aircraft holds together better"
        '
        'grpA1
        '
        Me.grpA1.Controls.Add(Me.rA1)
        Me.grpA1.Controls.Add(Me.SimpleButton14)
        Me.grpA1.Controls.Add(Me.LabelControl17)
        Me.grpA1.Location = New System.Drawing.Point(9, 38)
        Me.grpA1.Name = "grpA1"
        Me.grpA1.Size = New System.Drawing.Size(182, 71)
        Me.grpA1.TabIndex = 11
        Me.grpA1.Text = "Timelord"
        '
        'rA1
        '
        Me.rA1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA1.Location = New System.Drawing.Point(35, 41)
        Me.rA1.Name = "rA1"
        Me.rA1.Properties.AutoHeight = False
        Me.rA1.Properties.AutoSize = False
        Me.rA1.Properties.ReadOnly = True
        Me.rA1.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rA1.Size = New System.Drawing.Size(99, 25)
        Me.rA1.TabIndex = 80
        Me.rA1.Text = "RatingControl1"
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Location = New System.Drawing.Point(164, 0)
        Me.SimpleButton14.Name = "SimpleButton14"
        Me.SimpleButton14.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton14.TabIndex = 80
        Me.SimpleButton14.Text = "^"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(40, 25)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl17.TabIndex = 78
        Me.LabelControl17.Text = "Slot times relaxed"
        '
        'grpT3
        '
        Me.grpT3.Controls.Add(Me.rT3)
        Me.grpT3.Controls.Add(Me.SimpleButton20)
        Me.grpT3.Controls.Add(Me.LabelControl23)
        Me.grpT3.Enabled = False
        Me.grpT3.Location = New System.Drawing.Point(10, 240)
        Me.grpT3.Name = "grpT3"
        Me.grpT3.Size = New System.Drawing.Size(168, 71)
        Me.grpT3.TabIndex = 17
        Me.grpT3.Text = "Hunter Gatherer"
        '
        'rT3
        '
        Me.rT3.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT3.Location = New System.Drawing.Point(31, 41)
        Me.rT3.Name = "rT3"
        Me.rT3.Properties.AutoHeight = False
        Me.rT3.Properties.AutoSize = False
        Me.rT3.Properties.ReadOnly = True
        Me.rT3.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT3.Size = New System.Drawing.Size(99, 25)
        Me.rT3.TabIndex = 105
        Me.rT3.Text = "RatingControl1"
        '
        'SimpleButton20
        '
        Me.SimpleButton20.Location = New System.Drawing.Point(150, 0)
        Me.SimpleButton20.Name = "SimpleButton20"
        Me.SimpleButton20.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton20.TabIndex = 104
        Me.SimpleButton20.Text = "^"
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(16, 27)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(140, 13)
        Me.LabelControl23.TabIndex = 108
        Me.LabelControl23.Text = "Better Commodity Availability"
        '
        'grpT2
        '
        Me.grpT2.Controls.Add(Me.rT2)
        Me.grpT2.Controls.Add(Me.SimpleButton19)
        Me.grpT2.Controls.Add(Me.LabelControl22)
        Me.grpT2.Enabled = False
        Me.grpT2.Location = New System.Drawing.Point(10, 142)
        Me.grpT2.Name = "grpT2"
        Me.grpT2.Size = New System.Drawing.Size(168, 71)
        Me.grpT2.TabIndex = 16
        Me.grpT2.Text = "Wheeler Dealer"
        '
        'rT2
        '
        Me.rT2.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT2.Location = New System.Drawing.Point(31, 41)
        Me.rT2.Name = "rT2"
        Me.rT2.Properties.AutoHeight = False
        Me.rT2.Properties.AutoSize = False
        Me.rT2.Properties.ReadOnly = True
        Me.rT2.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT2.Size = New System.Drawing.Size(99, 25)
        Me.rT2.TabIndex = 104
        Me.rT2.Text = "RatingControl1"
        '
        'SimpleButton19
        '
        Me.SimpleButton19.Location = New System.Drawing.Point(150, 0)
        Me.SimpleButton19.Name = "SimpleButton19"
        Me.SimpleButton19.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton19.TabIndex = 99
        Me.SimpleButton19.Text = "^"
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(16, 25)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl22.TabIndex = 103
        Me.LabelControl22.Text = "Higher prices when Selling"
        '
        'grpT1
        '
        Me.grpT1.Controls.Add(Me.rT1)
        Me.grpT1.Controls.Add(Me.SimpleButton18)
        Me.grpT1.Controls.Add(Me.LabelControl21)
        Me.grpT1.Location = New System.Drawing.Point(10, 39)
        Me.grpT1.Name = "grpT1"
        Me.grpT1.Size = New System.Drawing.Size(168, 71)
        Me.grpT1.TabIndex = 15
        Me.grpT1.Text = "Bargain Basement"
        '
        'rT1
        '
        Me.rT1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT1.Location = New System.Drawing.Point(31, 41)
        Me.rT1.Name = "rT1"
        Me.rT1.Properties.AutoHeight = False
        Me.rT1.Properties.AutoSize = False
        Me.rT1.Properties.ReadOnly = True
        Me.rT1.Rating = New Decimal(New Integer() {0, 0, 0, 0})
        Me.rT1.Size = New System.Drawing.Size(99, 25)
        Me.rT1.TabIndex = 94
        Me.rT1.Text = "RatingControl1"
        '
        'SimpleButton18
        '
        Me.SimpleButton18.Location = New System.Drawing.Point(150, 0)
        Me.SimpleButton18.Name = "SimpleButton18"
        Me.SimpleButton18.Size = New System.Drawing.Size(18, 20)
        Me.SimpleButton18.TabIndex = 25
        Me.SimpleButton18.Text = "^"
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(16, 27)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(124, 13)
        Me.LabelControl21.TabIndex = 98
        Me.LabelControl21.Text = "Lower prices when Buying"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Appearance.Options.UseFont = True
        Me.lblName.Location = New System.Drawing.Point(38, 27)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(90, 19)
        Me.lblName.TabIndex = 18
        Me.lblName.Text = "Pilot Name"
        '
        'lblRank
        '
        Me.lblRank.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRank.Appearance.Options.UseFont = True
        Me.lblRank.Location = New System.Drawing.Point(306, 27)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(53, 19)
        Me.lblRank.TabIndex = 19
        Me.lblRank.Text = "Rank: "
        '
        'lblPoints
        '
        Me.lblPoints.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPoints.Appearance.Options.UseFont = True
        Me.lblPoints.Location = New System.Drawing.Point(635, 27)
        Me.lblPoints.Name = "lblPoints"
        Me.lblPoints.Size = New System.Drawing.Size(128, 19)
        Me.lblPoints.TabIndex = 20
        Me.lblPoints.Text = "Points to Spend"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(969, 468)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(86, 35)
        Me.SimpleButton1.TabIndex = 21
        Me.SimpleButton1.Text = "Cancel"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(877, 468)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(86, 35)
        Me.SimpleButton2.TabIndex = 22
        Me.SimpleButton2.Text = "Ok"
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.grpM3)
        Me.PanelControl1.Controls.Add(Me.grpM2)
        Me.PanelControl1.Controls.Add(Me.grpM1a)
        Me.PanelControl1.Location = New System.Drawing.Point(27, 68)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(195, 350)
        Me.PanelControl1.TabIndex = 23
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(45, 6)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(95, 18)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Maintenance"
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.grpC4)
        Me.PanelControl2.Controls.Add(Me.grpC3)
        Me.PanelControl2.Controls.Add(Me.grpC2)
        Me.PanelControl2.Controls.Add(Me.grpC1)
        Me.PanelControl2.Location = New System.Drawing.Point(226, 68)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(201, 433)
        Me.PanelControl2.TabIndex = 24
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(69, 6)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(77, 18)
        Me.LabelControl2.TabIndex = 7
        Me.LabelControl2.Text = "Cargo Ops"
        '
        'PanelControl3
        '
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl3.Controls.Add(Me.LabelControl3)
        Me.PanelControl3.Controls.Add(Me.grpP4)
        Me.PanelControl3.Controls.Add(Me.grpP3)
        Me.PanelControl3.Controls.Add(Me.grpP2)
        Me.PanelControl3.Controls.Add(Me.grpP1)
        Me.PanelControl3.Location = New System.Drawing.Point(433, 67)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(202, 433)
        Me.PanelControl3.TabIndex = 25
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Appearance.Options.UseFont = True
        Me.LabelControl3.Location = New System.Drawing.Point(75, 6)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(61, 18)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Pax Ops"
        '
        'PanelControl4
        '
        Me.PanelControl4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl4.Controls.Add(Me.LabelControl4)
        Me.PanelControl4.Controls.Add(Me.grpA4)
        Me.PanelControl4.Controls.Add(Me.grpA3)
        Me.PanelControl4.Controls.Add(Me.grpA2)
        Me.PanelControl4.Controls.Add(Me.grpA1)
        Me.PanelControl4.Location = New System.Drawing.Point(641, 67)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(204, 433)
        Me.PanelControl4.TabIndex = 26
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Location = New System.Drawing.Point(59, 6)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(84, 18)
        Me.LabelControl4.TabIndex = 11
        Me.LabelControl4.Text = "Airmanship"
        '
        'PanelControl5
        '
        Me.PanelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.UltraFlat
        Me.PanelControl5.Controls.Add(Me.LabelControl5)
        Me.PanelControl5.Controls.Add(Me.grpT3)
        Me.PanelControl5.Controls.Add(Me.grpT2)
        Me.PanelControl5.Controls.Add(Me.grpT1)
        Me.PanelControl5.Location = New System.Drawing.Point(851, 68)
        Me.PanelControl5.Name = "PanelControl5"
        Me.PanelControl5.Size = New System.Drawing.Size(188, 350)
        Me.PanelControl5.TabIndex = 27
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Appearance.Options.UseFont = True
        Me.LabelControl5.Location = New System.Drawing.Point(69, 5)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(57, 18)
        Me.LabelControl5.TabIndex = 15
        Me.LabelControl5.Text = "Trading"
        '
        'frmSkillTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1074, 516)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl5)
        Me.Controls.Add(Me.PanelControl4)
        Me.Controls.Add(Me.PanelControl3)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblPoints)
        Me.Controls.Add(Me.lblRank)
        Me.Controls.Add(Me.lblName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSkillTree"
        Me.Text = "Skill Tree"
        CType(Me.grpM1a, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpM1a.ResumeLayout(False)
        Me.grpM1a.PerformLayout()
        CType(Me.rM1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpM2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpM2.ResumeLayout(False)
        Me.grpM2.PerformLayout()
        CType(Me.rM2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpM3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpM3.ResumeLayout(False)
        Me.grpM3.PerformLayout()
        CType(Me.rM3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpC3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpC3.ResumeLayout(False)
        Me.grpC3.PerformLayout()
        CType(Me.rC3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpC2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpC2.ResumeLayout(False)
        Me.grpC2.PerformLayout()
        CType(Me.rC2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpC1.ResumeLayout(False)
        Me.grpC1.PerformLayout()
        CType(Me.rC1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpC4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpC4.ResumeLayout(False)
        Me.grpC4.PerformLayout()
        CType(Me.rC4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpP4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpP4.ResumeLayout(False)
        Me.grpP4.PerformLayout()
        CType(Me.rP4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpP3.ResumeLayout(False)
        Me.grpP3.PerformLayout()
        CType(Me.rP3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpP2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpP2.ResumeLayout(False)
        Me.grpP2.PerformLayout()
        CType(Me.rP2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpP1.ResumeLayout(False)
        Me.grpP1.PerformLayout()
        CType(Me.rP1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpA4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA4.ResumeLayout(False)
        Me.grpA4.PerformLayout()
        CType(Me.rA4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA3.ResumeLayout(False)
        Me.grpA3.PerformLayout()
        CType(Me.rA3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpA2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA2.ResumeLayout(False)
        Me.grpA2.PerformLayout()
        CType(Me.rA2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpA1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpA1.ResumeLayout(False)
        Me.grpA1.PerformLayout()
        CType(Me.rA1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpT3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpT3.ResumeLayout(False)
        Me.grpT3.PerformLayout()
        CType(Me.rT3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpT2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpT2.ResumeLayout(False)
        Me.grpT2.PerformLayout()
        CType(Me.rT2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpT1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpT1.ResumeLayout(False)
        Me.grpT1.PerformLayout()
        CType(Me.rT1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.PanelControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl5.ResumeLayout(False)
        Me.PanelControl5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpM1a As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpM2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpM3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpC3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpC2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpC1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpC4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpP4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpP3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpP2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpP1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpA4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpA3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpA2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpA1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpT3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpT2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents grpT1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPoints As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl5 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rM1 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rM2 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rM3 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rC3 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rC2 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rC1 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rC4 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rP4 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rP3 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rP2 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rP1 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rA4 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rA3 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rA2 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rA1 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rT3 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rT2 As DevExpress.XtraEditors.RatingControl
    Friend WithEvents rT1 As DevExpress.XtraEditors.RatingControl
End Class
