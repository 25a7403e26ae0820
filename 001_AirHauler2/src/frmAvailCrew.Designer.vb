<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmAvailCrew
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAvailCrew))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.Bar1 = New DevExpress.XtraBars.Bar()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.btnHire = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.DS_AvailCrew_GetCrew1 = New AirHauler2.DS_AvailCrew_GetCrew()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCrewId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrewName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colL_RankDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrewRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrewHours = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrewMonthlySalary = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colL_RankMTOWLimit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SDA_GetCrew = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblSal = New DevExpress.XtraEditors.LabelControl()
        Me.lblRank = New DevExpress.XtraEditors.LabelControl()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AvailCrew_GetCrew1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_AvailCrew_GetCrew1.Crew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar1})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.btnHire, Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3})
        Me.BarManager1.MaxItemId = 4
        '
        'Bar1
        '
        Me.Bar1.BarName = "Tools"
        Me.Bar1.DockCol = 0
        Me.Bar1.DockRow = 0
        Me.Bar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.BarButtonItem3)})
        Me.Bar1.Text = "Tools"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Refresh"
        Me.BarButtonItem2.Id = 2
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Export"
        Me.BarButtonItem3.Id = 3
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Manager = Me.BarManager1
        Me.barDockControlTop.Size = New System.Drawing.Size(1112, 29)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 553)
        Me.barDockControlBottom.Manager = Me.BarManager1
        Me.barDockControlBottom.Size = New System.Drawing.Size(1112, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 29)
        Me.barDockControlLeft.Manager = Me.BarManager1
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 524)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1112, 29)
        Me.barDockControlRight.Manager = Me.BarManager1
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 524)
        '
        'btnHire
        '
        Me.btnHire.Caption = "Hire"
        Me.btnHire.Id = 0
        Me.btnHire.ImageOptions.Image = CType(resources.GetObject("btnHire.ImageOptions.Image"), System.Drawing.Image)
        Me.btnHire.Name = "btnHire"
        Me.btnHire.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Skill Tree"
        Me.BarButtonItem1.Id = 1
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataMember = "Crew"
        Me.GridControl1.DataSource = Me.DS_AvailCrew_GetCrew1
        Me.GridControl1.Location = New System.Drawing.Point(3, 6)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.BarManager1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1106, 238)
        Me.GridControl1.TabIndex = 4
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'DS_AvailCrew_GetCrew1
        '
        Me.DS_AvailCrew_GetCrew1.Crew.Owner = Me
        Me.DS_AvailCrew_GetCrew1.DataSetName = "DS_AvailCrew_GetCrew"
        Me.DS_AvailCrew_GetCrew1.Name = "DS_AvailCrew_GetCrew1"
        Me.DS_AvailCrew_GetCrew1.Owner = Me
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCrewId, Me.colCrewName, Me.colL_RankDesc, Me.colCrewRank, Me.colCrewHours, Me.colCrewMonthlySalary, Me.colL_RankMTOWLimit})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'colCrewId
        '
        Me.colCrewId.FieldName = "CrewId"
        Me.colCrewId.Name = "colCrewId"
        '
        'colCrewName
        '
        Me.colCrewName.Caption = "Name"
        Me.colCrewName.FieldName = "CrewName"
        Me.colCrewName.Name = "colCrewName"
        Me.colCrewName.Visible = True
        Me.colCrewName.VisibleIndex = 0
        '
        'colL_RankDesc
        '
        Me.colL_RankDesc.Caption = "Rank"
        Me.colL_RankDesc.FieldName = "L_RankDesc"
        Me.colL_RankDesc.Name = "colL_RankDesc"
        Me.colL_RankDesc.Visible = True
        Me.colL_RankDesc.VisibleIndex = 2
        '
        'colCrewRank
        '
        Me.colCrewRank.FieldName = "CrewRank"
        Me.colCrewRank.Name = "colCrewRank"
        '
        'colCrewHours
        '
        Me.colCrewHours.FieldName = "CrewHours"
        Me.colCrewHours.Name = "colCrewHours"
        '
        'colCrewMonthlySalary
        '
        Me.colCrewMonthlySalary.Caption = "Monthly Salary"
        Me.colCrewMonthlySalary.DisplayFormat.FormatString = "c2"
        Me.colCrewMonthlySalary.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colCrewMonthlySalary.FieldName = "CrewMonthlySalary"
        Me.colCrewMonthlySalary.Name = "colCrewMonthlySalary"
        Me.colCrewMonthlySalary.Visible = True
        Me.colCrewMonthlySalary.VisibleIndex = 1
        Me.colCrewMonthlySalary.Width = 91
        '
        'colL_RankMTOWLimit
        '
        Me.colL_RankMTOWLimit.Caption = "MTOW Limit"
        Me.colL_RankMTOWLimit.FieldName = "L_RankMTOWLimit"
        Me.colL_RankMTOWLimit.Name = "colL_RankMTOWLimit"
        Me.colL_RankMTOWLimit.Visible = True
        Me.colL_RankMTOWLimit.VisibleIndex = 3
        Me.colL_RankMTOWLimit.Width = 76
        '
        'SDA_GetCrew
        '
        Me.SDA_GetCrew.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_GetCrew.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Crew", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("CrewId", "CrewId"), New System.Data.Common.DataColumnMapping("CrewName", "CrewName"), New System.Data.Common.DataColumnMapping("CrewRank", "CrewRank"), New System.Data.Common.DataColumnMapping("CrewHours", "CrewHours"), New System.Data.Common.DataColumnMapping("CrewMonthlySalary", "CrewMonthlySalary"), New System.Data.Common.DataColumnMapping("CrewDescription", "CrewDescription"), New System.Data.Common.DataColumnMapping("CrewExpires", "CrewExpires"), New System.Data.Common.DataColumnMapping("CrewPTime", "CrewPTime"), New System.Data.Common.DataColumnMapping("CrewPDamage", "CrewPDamage"), New System.Data.Common.DataColumnMapping("CrewPPay", "CrewPPay"), New System.Data.Common.DataColumnMapping("CrewPRepair", "CrewPRepair"), New System.Data.Common.DataColumnMapping("L_RankDesc", "L_RankDesc"), New System.Data.Common.DataColumnMapping("L_RankMTOWLimit", "L_RankMTOWLimit")})})
        '
        'sQLiteSelectCommand1
        '
        Me.sQLiteSelectCommand1.CommandText = "SELECT Crew.*, L_Rank.L_RankDesc, L_Rank.L_RankMTOWLimit" & Global.Microsoft.VisualBasic.ChrW(10) & "FROM C" &
    "rew LEFT JOIN L_Rank ON Crew.CrewRank = L_Rank.L_RankId;"
        Me.sQLiteSelectCommand1.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand1.Name = "sQLiteSelectCommand1"
        Me.sQLiteSelectCommand1.Owner = Me
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 29)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1112, 524)
        Me.SplitContainerControl1.SplitterPosition = 248
        Me.SplitContainerControl1.TabIndex = 9
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.MemoEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.lblSal)
        Me.GroupControl1.Controls.Add(Me.lblRank)
        Me.GroupControl1.Controls.Add(Me.lblName)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(3, 7)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1106, 245)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Pilot Candidate Details"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureEdit1.Location = New System.Drawing.Point(19, 29)
        Me.PictureEdit1.MenuManager = Me.BarManager1
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Properties.ZoomAccelerationFactor = 1.0R
        Me.PictureEdit1.Size = New System.Drawing.Size(154, 154)
        Me.PictureEdit1.TabIndex = 13
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(423, 39)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(108, 45)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.Text = "View Skills"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.Location = New System.Drawing.Point(21, 189)
        Me.MemoEdit1.MenuManager = Me.BarManager1
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(512, 46)
        Me.MemoEdit1.TabIndex = 11
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(423, 127)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(108, 46)
        Me.SimpleButton1.TabIndex = 10
        Me.SimpleButton1.Text = "Hire Pilot"
        '
        'lblSal
        '
        Me.lblSal.Location = New System.Drawing.Point(269, 106)
        Me.lblSal.Name = "lblSal"
        Me.lblSal.Size = New System.Drawing.Size(66, 13)
        Me.lblSal.TabIndex = 9
        Me.lblSal.Text = "LabelControl7"
        '
        'lblRank
        '
        Me.lblRank.Location = New System.Drawing.Point(269, 77)
        Me.lblRank.Name = "lblRank"
        Me.lblRank.Size = New System.Drawing.Size(66, 13)
        Me.lblRank.TabIndex = 8
        Me.lblRank.Text = "LabelControl6"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(269, 49)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(66, 13)
        Me.lblName.TabIndex = 7
        Me.lblName.Text = "LabelControl5"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(186, 106)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Monthly Salary:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(186, 77)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Rank:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(186, 49)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Name:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Controls.Add(Me.GridControl2)
        Me.GroupControl2.Location = New System.Drawing.Point(552, 27)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(549, 210)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Type Ratings Held"
        '
        'GridControl2
        '
        Me.GridControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl2.Location = New System.Drawing.Point(2, 20)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.MenuManager = Me.BarManager1
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.Size = New System.Drawing.Size(545, 188)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsBehavior.Editable = False
        '
        'frmAvailCrew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1112, 553)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmAvailCrew"
        Me.Text = "Pilots Available to Hire"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AvailCrew_GetCrew1.Crew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_AvailCrew_GetCrew1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCrewId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrewName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrewRank As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrewHours As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrewMonthlySalary As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SDA_GetCrew As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents DS_AvailCrew_GetCrew1 As DS_AvailCrew_GetCrew
    Friend WithEvents colL_RankDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colL_RankMTOWLimit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnHire As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblSal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblRank As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
End Class
