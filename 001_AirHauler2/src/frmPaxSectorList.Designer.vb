<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaxSectorList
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboFleet = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnFlySector = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAircraftSchedule = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCrewing = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCopyDay = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPlanSector = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRoutePlanner = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSectorPerf = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRouteList = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboFleet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.cboFleet)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(984, 40)
        Me.PanelControl1.TabIndex = 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 13)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Aircraft:"
        '
        'cboFleet
        '
        Me.cboFleet.Location = New System.Drawing.Point(64, 10)
        Me.cboFleet.Name = "cboFleet"
        Me.cboFleet.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFleet.Size = New System.Drawing.Size(320, 20)
        Me.cboFleet.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnFlySector)
        Me.PanelControl2.Controls.Add(Me.btnAircraftSchedule)
        Me.PanelControl2.Controls.Add(Me.btnCrewing)
        Me.PanelControl2.Controls.Add(Me.btnCopyDay)
        Me.PanelControl2.Controls.Add(Me.btnPlanSector)
        Me.PanelControl2.Controls.Add(Me.btnRoutePlanner)
        Me.PanelControl2.Controls.Add(Me.btnSectorPerf)
        Me.PanelControl2.Controls.Add(Me.btnRouteList)
        Me.PanelControl2.Controls.Add(Me.btnRefresh)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Right
        Me.PanelControl2.Location = New System.Drawing.Point(818, 40)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(166, 521)
        Me.PanelControl2.TabIndex = 2
        '
        'btnFlySector
        '
        Me.btnFlySector.Location = New System.Drawing.Point(8, 8)
        Me.btnFlySector.Name = "btnFlySector"
        Me.btnFlySector.Size = New System.Drawing.Size(150, 33)
        Me.btnFlySector.TabIndex = 0
        Me.btnFlySector.Text = "Fly Sector"
        '
        'btnAircraftSchedule
        '
        Me.btnAircraftSchedule.Location = New System.Drawing.Point(8, 48)
        Me.btnAircraftSchedule.Name = "btnAircraftSchedule"
        Me.btnAircraftSchedule.Size = New System.Drawing.Size(150, 33)
        Me.btnAircraftSchedule.TabIndex = 1
        Me.btnAircraftSchedule.Text = "Aircraft Schedule"
        '
        'btnCrewing
        '
        Me.btnCrewing.Location = New System.Drawing.Point(8, 88)
        Me.btnCrewing.Name = "btnCrewing"
        Me.btnCrewing.Size = New System.Drawing.Size(150, 33)
        Me.btnCrewing.TabIndex = 2
        Me.btnCrewing.Text = "Crew Assignment"
        '
        'btnCopyDay
        '
        Me.btnCopyDay.Location = New System.Drawing.Point(8, 128)
        Me.btnCopyDay.Name = "btnCopyDay"
        Me.btnCopyDay.Size = New System.Drawing.Size(150, 33)
        Me.btnCopyDay.TabIndex = 3
        Me.btnCopyDay.Text = "Copy Day"
        '
        'btnPlanSector
        '
        Me.btnPlanSector.Location = New System.Drawing.Point(8, 168)
        Me.btnPlanSector.Name = "btnPlanSector"
        Me.btnPlanSector.Size = New System.Drawing.Size(150, 33)
        Me.btnPlanSector.TabIndex = 4
        Me.btnPlanSector.Text = "Plan Sector"
        '
        'btnRoutePlanner
        '
        Me.btnRoutePlanner.Location = New System.Drawing.Point(8, 208)
        Me.btnRoutePlanner.Name = "btnRoutePlanner"
        Me.btnRoutePlanner.Size = New System.Drawing.Size(150, 33)
        Me.btnRoutePlanner.TabIndex = 5
        Me.btnRoutePlanner.Text = "Route Planner"
        '
        'btnSectorPerf
        '
        Me.btnSectorPerf.Location = New System.Drawing.Point(8, 248)
        Me.btnSectorPerf.Name = "btnSectorPerf"
        Me.btnSectorPerf.Size = New System.Drawing.Size(150, 33)
        Me.btnSectorPerf.TabIndex = 6
        Me.btnSectorPerf.Text = "Sector Performance"
        '
        'btnRouteList
        '
        Me.btnRouteList.Location = New System.Drawing.Point(8, 288)
        Me.btnRouteList.Name = "btnRouteList"
        Me.btnRouteList.Size = New System.Drawing.Size(150, 33)
        Me.btnRouteList.TabIndex = 7
        Me.btnRouteList.Text = "Route List"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(8, 328)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(150, 33)
        Me.btnRefresh.TabIndex = 8
        Me.btnRefresh.Text = "Refresh"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 40)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(818, 521)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'frmPaxSectorList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "frmPaxSectorList"
        Me.Text = "Passenger Routes"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboFleet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboFleet As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnFlySector As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAircraftSchedule As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCrewing As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyDay As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPlanSector As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRoutePlanner As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSectorPerf As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRouteList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
