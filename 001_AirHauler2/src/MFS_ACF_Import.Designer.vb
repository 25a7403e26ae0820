<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MFS_ACF_Import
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
        Me.components = New System.ComponentModel.Container()
        Dim StateIndicatorImageOptions1 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorImageOptions2 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorImageOptions3 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim StateIndicatorImageOptions4 As DevExpress.XtraGauges.Core.Model.IndicatorState = New DevExpress.XtraGauges.Core.Model.IndicatorState()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MFS_ACF_Import))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GaugeControl1 = New DevExpress.XtraGauges.Win.GaugeControl()
        Me.StateIndicatorGauge1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge()
        Me.StateIndicatorComponent1 = New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent()
        Me.lblMon = New DevExpress.XtraEditors.LabelControl()
        Me.TimerConnect = New System.Windows.Forms.Timer(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.barText1 = New DevExpress.XtraBars.BarStaticItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TimerFSUIPCProcess = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtManu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtType = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVle = New DevExpress.XtraEditors.TextEdit()
        Me.txtVfe = New DevExpress.XtraEditors.TextEdit()
        Me.txtPax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRange = New DevExpress.XtraEditors.TextEdit()
        Me.txtConsumption = New DevExpress.XtraEditors.TextEdit()
        Me.txtCruise = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCostNew = New DevExpress.XtraEditors.LabelControl()
        Me.lblAircraft = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtManu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVfe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConsumption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCruise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GaugeControl1)
        Me.GroupControl1.Controls.Add(Me.lblMon)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 56)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(244, 103)
        Me.GroupControl1.TabIndex = 20
        Me.GroupControl1.Text = "MFS Connection Status"
        '
        'GaugeControl1
        '
        Me.GaugeControl1.AutoLayout = False
        Me.GaugeControl1.BackColor = System.Drawing.Color.Transparent
        Me.GaugeControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GaugeControl1.Gauges.AddRange(New DevExpress.XtraGauges.Base.IGauge() {Me.StateIndicatorGauge1})
        Me.GaugeControl1.Location = New System.Drawing.Point(7, 23)
        Me.GaugeControl1.Name = "GaugeControl1"
        Me.GaugeControl1.Size = New System.Drawing.Size(51, 78)
        Me.GaugeControl1.TabIndex = 11
        '
        'StateIndicatorGauge1
        '
        Me.StateIndicatorGauge1.Bounds = New System.Drawing.Rectangle(3, 4, 40, 67)
        Me.StateIndicatorGauge1.Indicators.AddRange(New DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent() {Me.StateIndicatorComponent1})
        Me.StateIndicatorGauge1.Name = "StateIndicatorGauge1"
        '
        'StateIndicatorComponent1
        '
        Me.StateIndicatorComponent1.Center = New DevExpress.XtraGauges.Core.Base.PointF2D(124.0!, 124.0!)
        Me.StateIndicatorComponent1.Name = "stateIndicatorComponent4"
        Me.StateIndicatorComponent1.Size = New System.Drawing.SizeF(248.0!, 382.0!)
        Me.StateIndicatorComponent1.StateIndex = 2
        StateIndicatorImageOptions1.Name = "State1"
        StateIndicatorImageOptions1.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.LedGreen
        StateIndicatorImageOptions2.Name = "State2"
        StateIndicatorImageOptions2.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.LedYellow
        StateIndicatorImageOptions3.Name = "State3"
        StateIndicatorImageOptions3.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.LedRed
        StateIndicatorImageOptions4.Name = "State4"
        StateIndicatorImageOptions4.ShapeType = DevExpress.XtraGauges.Core.Model.StateIndicatorShapeType.LedDisabled
        Me.StateIndicatorComponent1.States.AddRange(New DevExpress.XtraGauges.Core.Model.IIndicatorState() {StateIndicatorImageOptions1, StateIndicatorImageOptions2, StateIndicatorImageOptions3, StateIndicatorImageOptions4})
        '
        'lblMon
        '
        Me.lblMon.Location = New System.Drawing.Point(64, 53)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(43, 13)
        Me.lblMon.TabIndex = 4
        Me.lblMon.Text = "Ready..."
        '
        'TimerConnect
        '
        Me.TimerConnect.Interval = 3000
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.barText1})
        Me.BarManager1.MaxItemId = 1
        Me.BarManager1.StatusBar = Me.Bar1
        '
        'Bar1
        '
        Me.Bar1.BarName = "Status bar"
        Me.Bar1.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.barText1)})
        Me.Bar1.OptionsBar.AllowQuickCustomization = False
        Me.Bar1.OptionsBar.DrawDragBorder = False
        Me.Bar1.OptionsBar.UseWholeRow = True
        Me.Bar1.Text = "Status bar"
        '
        'barText1
        '
        Me.barText1.Caption = "Waiting to Connect"
        Me.barText1.Id = 0
        Me.barText1.Name = "barText1"
        Me.barText1.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(732, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 432)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(732, 26)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 432)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(732, 0)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 432)
        '
        'TimerFSUIPCProcess
        '
        Me.TimerFSUIPCProcess.Interval = 5000
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Location = New System.Drawing.Point(65, 173)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(119, 33)
        Me.SimpleButton1.TabIndex = 25
        Me.SimpleButton1.Text = "Transfer Data >>"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.Location = New System.Drawing.Point(12, 217)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(244, 164)
        Me.ListBoxControl1.TabIndex = 30
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton4)
        Me.GroupControl2.Controls.Add(Me.txtManu)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.txtType)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.txtDesc)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.txtVle)
        Me.GroupControl2.Controls.Add(Me.txtVfe)
        Me.GroupControl2.Controls.Add(Me.txtPax)
        Me.GroupControl2.Controls.Add(Me.txtRange)
        Me.GroupControl2.Controls.Add(Me.txtConsumption)
        Me.GroupControl2.Controls.Add(Me.txtCruise)
        Me.GroupControl2.Controls.Add(Me.LabelControl6)
        Me.GroupControl2.Controls.Add(Me.LabelControl5)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Location = New System.Drawing.Point(262, 56)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(458, 325)
        Me.GroupControl2.TabIndex = 35
        Me.GroupControl2.Text = "Aircraft Data"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(392, 79)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(55, 22)
        Me.SimpleButton4.TabIndex = 16
        Me.SimpleButton4.Text = "Swap"
        '
        'txtManu
        '
        Me.txtManu.Location = New System.Drawing.Point(179, 94)
        Me.txtManu.Name = "txtManu"
        Me.txtManu.Size = New System.Drawing.Size(201, 20)
        Me.txtManu.TabIndex = 2
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(18, 97)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 15
        Me.LabelControl11.Text = "Manufacturer"
        '
        'txtType
        '
        Me.txtType.Enabled = False
        Me.txtType.Location = New System.Drawing.Point(179, 62)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(201, 20)
        Me.txtType.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(18, 65)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "Aircraft Type (set ONCE only)"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(179, 32)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(201, 20)
        Me.txtDesc.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(19, 35)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl9.TabIndex = 11
        Me.LabelControl9.Text = "Aircraft Description/Title"
        '
        'txtVle
        '
        Me.txtVle.EditValue = "0"
        Me.txtVle.Location = New System.Drawing.Point(179, 275)
        Me.txtVle.Name = "txtVle"
        Me.txtVle.Size = New System.Drawing.Size(201, 20)
        Me.txtVle.TabIndex = 8
        '
        'txtVfe
        '
        Me.txtVfe.EditValue = "0"
        Me.txtVfe.Location = New System.Drawing.Point(179, 246)
        Me.txtVfe.Name = "txtVfe"
        Me.txtVfe.Size = New System.Drawing.Size(201, 20)
        Me.txtVfe.TabIndex = 7
        '
        'txtPax
        '
        Me.txtPax.EditValue = "0"
        Me.txtPax.Location = New System.Drawing.Point(179, 217)
        Me.txtPax.Name = "txtPax"
        Me.txtPax.Size = New System.Drawing.Size(201, 20)
        Me.txtPax.TabIndex = 6
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(179, 157)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(201, 20)
        Me.txtRange.TabIndex = 4
        '
        'txtConsumption
        '
        Me.txtConsumption.Location = New System.Drawing.Point(179, 187)
        Me.txtConsumption.Name = "txtConsumption"
        Me.txtConsumption.Size = New System.Drawing.Size(201, 20)
        Me.txtConsumption.TabIndex = 5
        '
        'txtCruise
        '
        Me.txtCruise.Location = New System.Drawing.Point(179, 124)
        Me.txtCruise.Name = "txtCruise"
        Me.txtCruise.Size = New System.Drawing.Size(201, 20)
        Me.txtCruise.TabIndex = 3
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 219)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Max Passengers"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 278)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Gear Damage Speed"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 249)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Flap Damage Speed"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 160)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Range (NM)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 190)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(131, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Fuel Consumption (USG/Hr)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 127)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Cruise Speed (kts)"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(440, 387)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(122, 39)
        Me.SimpleButton2.TabIndex = 41
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Enabled = False
        Me.SimpleButton3.Location = New System.Drawing.Point(598, 387)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(122, 39)
        Me.SimpleButton3.TabIndex = 40
        Me.SimpleButton3.Text = "Ok"
        '
        'lblCostNew
        '
        Me.lblCostNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblCostNew.Appearance.Options.UseTextOptions = True
        Me.lblCostNew.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lblCostNew.Location = New System.Drawing.Point(636, 37)
        Me.lblCostNew.Name = "lblCostNew"
        Me.lblCostNew.Size = New System.Drawing.Size(84, 13)
        Me.lblCostNew.TabIndex = 42
        Me.lblCostNew.Text = "£100,000,000.00"
        '
        'lblAircraft
        '
        Me.lblAircraft.Location = New System.Drawing.Point(272, 37)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(66, 13)
        Me.lblAircraft.TabIndex = 43
        Me.lblAircraft.Text = "Aircraft Name"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl7.Appearance.Options.UseFont = True
        Me.LabelControl7.Location = New System.Drawing.Point(145, 12)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(385, 13)
        Me.LabelControl7.TabIndex = 48
        Me.LabelControl7.Text = "Once MFS Connection Status shows Connected, click ""Transfer Data"""
        '
        'MFS_ACF_Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(732, 458)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.lblCostNew)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.ListBoxControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MFS_ACF_Import"
        Me.Text = "Import from MFS2020 SimConnect "
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.StateIndicatorGauge1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StateIndicatorComponent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtManu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVfe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConsumption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCruise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GaugeControl1 As DevExpress.XtraGauges.Win.GaugeControl
    Friend WithEvents StateIndicatorGauge1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorGauge
    Private WithEvents StateIndicatorComponent1 As DevExpress.XtraGauges.Win.Gauges.State.StateIndicatorComponent
    Friend WithEvents lblMon As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TimerConnect As System.Windows.Forms.Timer
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barText1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents TimerFSUIPCProcess As System.Windows.Forms.Timer
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtManu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtVle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVfe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtConsumption As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCruise As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCostNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
End Class
