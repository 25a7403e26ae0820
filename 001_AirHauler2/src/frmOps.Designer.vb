<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOps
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
        Me.pnlButtons = New DevExpress.XtraEditors.PanelControl()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddTypeRating = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFirePilot = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gridPilots = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.lblRank = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.progressRank = New DevExpress.XtraEditors.ProgressBarControl()
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl()
        Me.lblHome = New DevExpress.XtraEditors.LabelControl()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.lblSalary = New DevExpress.XtraEditors.LabelControl()
        Me.lblJoined = New DevExpress.XtraEditors.LabelControl()
        Me.lblJobs = New DevExpress.XtraEditors.LabelControl()
        Me.lblMTOW = New DevExpress.XtraEditors.LabelControl()
        Me.lblSkillPoints = New DevExpress.XtraEditors.LabelControl()
        Me.btnSkillTree = New DevExpress.XtraEditors.SimpleButton()
        Me.tabTypeRatings = New DevExpress.XtraTab.XtraTabPage()
        Me.gridTypes = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabAssignments = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl3 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.gridJobs = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.gridTasks = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.tabLog = New DevExpress.XtraTab.XtraTabPage()
        Me.gridLog = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pilotMap = New GMap.NET.WindowsForms.GMapControl()
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtons.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.gridPilots, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.progressRank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTypeRatings.SuspendLayout()
        CType(Me.gridTypes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAssignments.SuspendLayout()
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl3.SuspendLayout()
        CType(Me.gridJobs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLog.SuspendLayout()
        CType(Me.gridLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtons
        '
        Me.pnlButtons.Controls.Add(Me.btnFirePilot)
        Me.pnlButtons.Controls.Add(Me.btnAddTypeRating)
        Me.pnlButtons.Controls.Add(Me.btnRefresh)
        Me.pnlButtons.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlButtons.Location = New System.Drawing.Point(0, 0)
        Me.pnlButtons.Name = "pnlButtons"
        Me.pnlButtons.Size = New System.Drawing.Size(1216, 38)
        Me.pnlButtons.TabIndex = 0
        '
        'btnFirePilot
        '
        Me.btnFirePilot.Location = New System.Drawing.Point(266, 6)
        Me.btnFirePilot.Name = "btnFirePilot"
        Me.btnFirePilot.Size = New System.Drawing.Size(124, 26)
        Me.btnFirePilot.TabIndex = 2
        Me.btnFirePilot.Text = "Fire Pilot"
        '
        'btnAddTypeRating
        '
        Me.btnAddTypeRating.Location = New System.Drawing.Point(136, 6)
        Me.btnAddTypeRating.Name = "btnAddTypeRating"
        Me.btnAddTypeRating.Size = New System.Drawing.Size(124, 26)
        Me.btnAddTypeRating.TabIndex = 1
        Me.btnAddTypeRating.Text = "Add Type Rating"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(6, 6)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(124, 26)
        Me.btnRefresh.TabIndex = 0
        Me.btnRefresh.Text = "Refresh"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 38)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SplitContainerControl1)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.pilotMap)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1216, 602)
        Me.SplitContainerControl2.SplitterPosition = 800
        Me.SplitContainerControl2.TabIndex = 1
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.gridPilots)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(800, 602)
        Me.SplitContainerControl1.SplitterPosition = 290
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'gridPilots
        '
        Me.gridPilots.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridPilots.Location = New System.Drawing.Point(0, 0)
        Me.gridPilots.MainView = Me.GridView1
        Me.gridPilots.Name = "gridPilots"
        Me.gridPilots.Size = New System.Drawing.Size(800, 290)
        Me.gridPilots.TabIndex = 0
        Me.gridPilots.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gridPilots
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Location = New System.Drawing.Point(0, 0)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabDetails
        Me.XtraTabControl1.Size = New System.Drawing.Size(800, 306)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDetails, Me.tabTypeRatings, Me.tabAssignments, Me.tabLog})
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.btnSkillTree)
        Me.tabDetails.Controls.Add(Me.lblSkillPoints)
        Me.tabDetails.Controls.Add(Me.lblMTOW)
        Me.tabDetails.Controls.Add(Me.lblJobs)
        Me.tabDetails.Controls.Add(Me.lblJoined)
        Me.tabDetails.Controls.Add(Me.lblSalary)
        Me.tabDetails.Controls.Add(Me.lblStatus)
        Me.tabDetails.Controls.Add(Me.lblHome)
        Me.tabDetails.Controls.Add(Me.lblLocation)
        Me.tabDetails.Controls.Add(Me.progressRank)
        Me.tabDetails.Controls.Add(Me.LabelControl1)
        Me.tabDetails.Controls.Add(Me.lblRank)
        Me.tabDetails.Controls.Add(Me.lblName)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(798, 281)
        Me.tabDetails.Text = "Pilot Details"
        '
        'lblName
        '
        Me.lblName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(14, 10)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(400, 19)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "No pilot selected"
        '
        'lblRank
        '
        Me.lblRank.Location = New System.Drawing.Point(14, 38)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(300, 13)
        Me.lblRank.TabIndex = 1
        Me.lblRank.Text = "Rank:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(330, 38)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Next rank"
        '
        'progressRank
        '
        Me.progressRank.Location = New System.Drawing.Point(420, 37)
        Me.progressRank.Name = "progressRank"
        Me.progressRank.Size = New System.Drawing.Size(130, 15)
        Me.progressRank.TabIndex = 3
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(14, 62)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(500, 13)
        Me.lblLocation.TabIndex = 4
        Me.lblLocation.Text = "Location:"
        '
        'lblHome
        '
        Me.lblHome.Location = New System.Drawing.Point(14, 86)
        Me.lblHome.Name = "lblHome"
        Me.lblHome.Size = New System.Drawing.Size(500, 13)
        Me.lblHome.TabIndex = 5
        Me.lblHome.Text = "Home Airport:"
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(14, 110)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(500, 13)
        Me.lblStatus.TabIndex = 6
        Me.lblStatus.Text = "Status:"
        '
        'lblSalary
        '
        Me.lblSalary.Location = New System.Drawing.Point(14, 134)
        Me.lblSalary.Name = "lblSalary"
        Me.lblSalary.Size = New System.Drawing.Size(500, 13)
        Me.lblSalary.TabIndex = 7
        Me.lblSalary.Text = "Monthly Salary:"
        '
        'lblJoined
        '
        Me.lblJoined.Location = New System.Drawing.Point(14, 158)
        Me.lblJoined.Name = "lblJoined"
        Me.lblJoined.Size = New System.Drawing.Size(500, 13)
        Me.lblJoined.TabIndex = 8
        Me.lblJoined.Text = "Joined:"
        '
        'lblJobs
        '
        Me.lblJobs.Location = New System.Drawing.Point(14, 182)
        Me.lblJobs.Name = "lblJobs"
        Me.lblJobs.Size = New System.Drawing.Size(500, 13)
        Me.lblJobs.TabIndex = 9
        Me.lblJobs.Text = "Jobs:"
        '
        'lblMTOW
        '
        Me.lblMTOW.Location = New System.Drawing.Point(14, 206)
        Me.lblMTOW.Name = "lblMTOW"
        Me.lblMTOW.Size = New System.Drawing.Size(500, 13)
        Me.lblMTOW.TabIndex = 10
        Me.lblMTOW.Text = "MTOW Limit:"
        '
        'lblSkillPoints
        '
        Me.lblSkillPoints.Location = New System.Drawing.Point(14, 230)
        Me.lblSkillPoints.Name = "lblSkillPoints"
        Me.lblSkillPoints.Size = New System.Drawing.Size(300, 13)
        Me.lblSkillPoints.TabIndex = 11
        Me.lblSkillPoints.Text = "Skill Points Available:"
        '
        'btnSkillTree
        '
        Me.btnSkillTree.Location = New System.Drawing.Point(330, 224)
        Me.btnSkillTree.Name = "btnSkillTree"
        Me.btnSkillTree.Size = New System.Drawing.Size(124, 26)
        Me.btnSkillTree.TabIndex = 12
        Me.btnSkillTree.Text = "Skill Tree"
        '
        'tabTypeRatings
        '
        Me.tabTypeRatings.Controls.Add(Me.gridTypes)
        Me.tabTypeRatings.Name = "tabTypeRatings"
        Me.tabTypeRatings.Size = New System.Drawing.Size(798, 281)
        Me.tabTypeRatings.Text = "Type Ratings"
        '
        'gridTypes
        '
        Me.gridTypes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridTypes.Location = New System.Drawing.Point(0, 0)
        Me.gridTypes.MainView = Me.GridView2
        Me.gridTypes.Name = "gridTypes"
        Me.gridTypes.Size = New System.Drawing.Size(798, 281)
        Me.gridTypes.TabIndex = 0
        Me.gridTypes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.gridTypes
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'tabAssignments
        '
        Me.tabAssignments.Controls.Add(Me.SplitContainerControl3)
        Me.tabAssignments.Name = "tabAssignments"
        Me.tabAssignments.Size = New System.Drawing.Size(798, 281)
        Me.tabAssignments.Text = "Assignments"
        '
        'SplitContainerControl3
        '
        Me.SplitContainerControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl3.Horizontal = False
        Me.SplitContainerControl3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        Me.SplitContainerControl3.Panel1.Controls.Add(Me.gridJobs)
        Me.SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        Me.SplitContainerControl3.Panel2.Controls.Add(Me.gridTasks)
        Me.SplitContainerControl3.Panel2.Text = "Panel2"
        Me.SplitContainerControl3.Size = New System.Drawing.Size(798, 281)
        Me.SplitContainerControl3.SplitterPosition = 140
        Me.SplitContainerControl3.TabIndex = 0
        Me.SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'gridJobs
        '
        Me.gridJobs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridJobs.Location = New System.Drawing.Point(0, 0)
        Me.gridJobs.MainView = Me.GridView3
        Me.gridJobs.Name = "gridJobs"
        Me.gridJobs.Size = New System.Drawing.Size(798, 140)
        Me.gridJobs.TabIndex = 0
        Me.gridJobs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.gridJobs
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'gridTasks
        '
        Me.gridTasks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridTasks.Location = New System.Drawing.Point(0, 0)
        Me.gridTasks.MainView = Me.GridView4
        Me.gridTasks.Name = "gridTasks"
        Me.gridTasks.Size = New System.Drawing.Size(798, 135)
        Me.gridTasks.TabIndex = 0
        Me.gridTasks.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gridTasks
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'tabLog
        '
        Me.tabLog.Controls.Add(Me.gridLog)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Size = New System.Drawing.Size(798, 281)
        Me.tabLog.Text = "Log"
        '
        'gridLog
        '
        Me.gridLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLog.Location = New System.Drawing.Point(0, 0)
        Me.gridLog.MainView = Me.GridView5
        Me.gridLog.Name = "gridLog"
        Me.gridLog.Size = New System.Drawing.Size(798, 281)
        Me.gridLog.TabIndex = 0
        Me.gridLog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.gridLog
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsBehavior.Editable = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'pilotMap
        '
        Me.pilotMap.Bearing = 0.0!
        Me.pilotMap.CanDragMap = True
        Me.pilotMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pilotMap.EmptyTileColor = System.Drawing.Color.Navy
        Me.pilotMap.GrayScaleMode = False
        Me.pilotMap.HelperLineOption = GMap.NET.WindowsForms.HelperLineOptions.DontShow
        Me.pilotMap.LevelsKeepInMemmory = 5
        Me.pilotMap.Location = New System.Drawing.Point(0, 0)
        Me.pilotMap.MarkersEnabled = True
        Me.pilotMap.MaxZoom = 2
        Me.pilotMap.MinZoom = 2
        Me.pilotMap.MouseWheelZoomEnabled = True
        Me.pilotMap.MouseWheelZoomType = GMap.NET.MouseWheelZoomType.MousePositionAndCenter
        Me.pilotMap.Name = "pilotMap"
        Me.pilotMap.NegativeMode = False
        Me.pilotMap.PolygonsEnabled = True
        Me.pilotMap.RetryLoadTile = 0
        Me.pilotMap.RoutesEnabled = True
        Me.pilotMap.ScaleMode = GMap.NET.WindowsForms.ScaleModes.[Integer]
        Me.pilotMap.SelectedAreaFillColor = System.Drawing.Color.FromArgb(CType(CType(33, Byte), Integer), CType(CType(65, Byte), Integer), CType(CType(105, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.pilotMap.ShowTileGridLines = False
        Me.pilotMap.Size = New System.Drawing.Size(410, 602)
        Me.pilotMap.TabIndex = 0
        Me.pilotMap.Zoom = 0.0R
        '
        'frmOps
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1216, 640)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.pnlButtons)
        Me.Name = "frmOps"
        Me.Text = "Pilots && Ops"
        CType(Me.pnlButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtons.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.gridPilots, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.progressRank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTypeRatings.ResumeLayout(False)
        CType(Me.gridTypes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAssignments.ResumeLayout(False)
        CType(Me.SplitContainerControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl3.ResumeLayout(False)
        CType(Me.gridJobs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLog.ResumeLayout(False)
        CType(Me.gridLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlButtons As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddTypeRating As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFirePilot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gridPilots As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents progressRank As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblHome As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSalary As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJoined As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblJobs As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMTOW As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblSkillPoints As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSkillTree As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabTypeRatings As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridTypes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabAssignments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl3 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents gridJobs As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gridTasks As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabLog As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridLog As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pilotMap As GMap.NET.WindowsForms.GMapControl
End Class
