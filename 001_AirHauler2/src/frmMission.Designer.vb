<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMission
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMissionNPC = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionLocation = New DevExpress.XtraEditors.LabelControl()
        Me.txtMissionDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionFee = New DevExpress.XtraEditors.LabelControl()
        Me.btnAcceptMission = New DevExpress.XtraEditors.SimpleButton()
        Me.btnFlyMission = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSupplyGoods = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(984, 561)
        Me.SplitContainerControl1.SplitterPosition = 330
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(649, 561)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblMissionNPC)
        Me.GroupControl1.Controls.Add(Me.lblMissionLocation)
        Me.GroupControl1.Controls.Add(Me.txtMissionDesc)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.lblMissionExpiry)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.lblMissionFee)
        Me.GroupControl1.Controls.Add(Me.btnAcceptMission)
        Me.GroupControl1.Controls.Add(Me.btnFlyMission)
        Me.GroupControl1.Controls.Add(Me.btnSupplyGoods)
        Me.GroupControl1.Controls.Add(Me.btnRefresh)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(330, 561)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Mission Details"
        '
        'lblMissionNPC
        '
        Me.lblMissionNPC.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionNPC.Appearance.Options.UseFont = True
        Me.lblMissionNPC.Location = New System.Drawing.Point(8, 26)
        Me.lblMissionNPC.Name = "lblMissionNPC"
        Me.lblMissionNPC.Size = New System.Drawing.Size(84, 16)
        Me.lblMissionNPC.TabIndex = 0
        Me.lblMissionNPC.Text = "Contact Name"
        '
        'lblMissionLocation
        '
        Me.lblMissionLocation.Location = New System.Drawing.Point(8, 48)
        Me.lblMissionLocation.Name = "lblMissionLocation"
        Me.lblMissionLocation.Size = New System.Drawing.Size(40, 13)
        Me.lblMissionLocation.TabIndex = 1
        Me.lblMissionLocation.Text = "Location"
        '
        'txtMissionDesc
        '
        Me.txtMissionDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMissionDesc.Location = New System.Drawing.Point(8, 70)
        Me.txtMissionDesc.Name = "txtMissionDesc"
        Me.txtMissionDesc.Properties.ReadOnly = True
        Me.txtMissionDesc.Size = New System.Drawing.Size(314, 330)
        Me.txtMissionDesc.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(8, 410)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.TabIndex = 3
        Me.LabelControl6.Text = "Expires In:"
        '
        'lblMissionExpiry
        '
        Me.lblMissionExpiry.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMissionExpiry.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionExpiry.Appearance.Options.UseFont = True
        Me.lblMissionExpiry.Location = New System.Drawing.Point(8, 428)
        Me.lblMissionExpiry.Name = "lblMissionExpiry"
        Me.lblMissionExpiry.Size = New System.Drawing.Size(96, 19)
        Me.lblMissionExpiry.TabIndex = 4
        Me.lblMissionExpiry.Text = "00d 00h 00m"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(170, 410)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(22, 13)
        Me.LabelControl4.TabIndex = 5
        Me.LabelControl4.Text = "Fee:"
        '
        'lblMissionFee
        '
        Me.lblMissionFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMissionFee.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionFee.Appearance.Options.UseFont = True
        Me.lblMissionFee.Location = New System.Drawing.Point(170, 428)
        Me.lblMissionFee.Name = "lblMissionFee"
        Me.lblMissionFee.Size = New System.Drawing.Size(80, 19)
        Me.lblMissionFee.TabIndex = 6
        Me.lblMissionFee.Text = "0,000.00"
        '
        'btnAcceptMission
        '
        Me.btnAcceptMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptMission.Location = New System.Drawing.Point(8, 470)
        Me.btnAcceptMission.Name = "btnAcceptMission"
        Me.btnAcceptMission.Size = New System.Drawing.Size(150, 33)
        Me.btnAcceptMission.TabIndex = 7
        Me.btnAcceptMission.Text = "Accept Mission"
        '
        'btnFlyMission
        '
        Me.btnFlyMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFlyMission.Location = New System.Drawing.Point(170, 470)
        Me.btnFlyMission.Name = "btnFlyMission"
        Me.btnFlyMission.Size = New System.Drawing.Size(150, 33)
        Me.btnFlyMission.TabIndex = 8
        Me.btnFlyMission.Text = "Accept && Fly Mission"
        '
        'btnSupplyGoods
        '
        Me.btnSupplyGoods.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupplyGoods.Location = New System.Drawing.Point(8, 512)
        Me.btnSupplyGoods.Name = "btnSupplyGoods"
        Me.btnSupplyGoods.Size = New System.Drawing.Size(150, 33)
        Me.btnSupplyGoods.TabIndex = 9
        Me.btnSupplyGoods.Text = "Supply Goods"
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Location = New System.Drawing.Point(170, 512)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(150, 33)
        Me.btnRefresh.TabIndex = 10
        Me.btnRefresh.Text = "Refresh Missions"
        '
        'frmMission
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 561)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "frmMission"
        Me.Text = "Available Missions"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMissionNPC As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMissionLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMissionDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMissionExpiry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMissionFee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAcceptMission As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnFlyMission As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSupplyGoods As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
End Class
