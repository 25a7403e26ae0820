<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_NPCMissionsForContact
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
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.MissionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlayerDataSet = New AirHauler2.playerDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMissionId = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionStartICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionEndICAO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionExpiry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionTimeLimit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionFee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionPercentComplete = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionResult = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionCommodity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionCommodityPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionCommodityLimit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionSuggestedAC = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionQuantity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionMaxAlt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionLightsOff = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionPax = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionAccepted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionAmountDone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionAid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionAidRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionRepAward = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMissionRepPenalty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblMissionFee = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblMissionExpiry = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnFlyMission = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAcceptMission = New DevExpress.XtraEditors.SimpleButton()
        Me.txtMissionDesc = New DevExpress.XtraEditors.MemoEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.lblRep = New DevExpress.XtraEditors.LabelControl()
        Me.lblLocation = New DevExpress.XtraEditors.LabelControl()
        Me.lblContactName = New DevExpress.XtraEditors.LabelControl()
        Me.MissionTableAdapter = New AirHauler2.playerDataSetTableAdapters.MissionTableAdapter()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MissionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Location = New System.Drawing.Point(8, 119)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl5)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(937, 424)
        Me.SplitContainerControl1.SplitterPosition = 306
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GridControl1
        '
        Me.GridControl1.DataMember = Nothing
        Me.GridControl1.DataSource = Me.MissionBindingSource
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(624, 424)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'MissionBindingSource
        '
        Me.MissionBindingSource.DataMember = "Mission"
        Me.MissionBindingSource.DataSource = Me.PlayerDataSet
        '
        'PlayerDataSet
        '
        Me.PlayerDataSet.DataSetName = "playerDataSet"
        Me.PlayerDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMissionId, Me.colMissionType, Me.colMissionStartICAO, Me.colMissionEndICAO, Me.colMissionDistance, Me.colMissionName, Me.colMissionDescription, Me.colMissionExpiry, Me.colMissionTimeLimit, Me.colMissionFee, Me.colMissionPercentComplete, Me.colMissionResult, Me.colMissionCommodity, Me.colMissionCommodityPrice, Me.colMissionCommodityLimit, Me.colMissionSuggestedAC, Me.colMissionQuantity, Me.colMissionMaxAlt, Me.colMissionLightsOff, Me.colMissionPax, Me.colMissionAccepted, Me.colMissionAmountDone, Me.colMissionAid, Me.colMissionAidRef, Me.colMissionRepAward, Me.colMissionRepPenalty})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        '
        'colMissionId
        '
        Me.colMissionId.FieldName = "MissionId"
        Me.colMissionId.Name = "colMissionId"
        '
        'colMissionType
        '
        Me.colMissionType.FieldName = "MissionType"
        Me.colMissionType.Name = "colMissionType"
        '
        'colMissionStartICAO
        '
        Me.colMissionStartICAO.Caption = "From ICAO"
        Me.colMissionStartICAO.FieldName = "MissionStartICAO"
        Me.colMissionStartICAO.Name = "colMissionStartICAO"
        Me.colMissionStartICAO.Visible = True
        Me.colMissionStartICAO.VisibleIndex = 0
        '
        'colMissionEndICAO
        '
        Me.colMissionEndICAO.Caption = "To ICAO"
        Me.colMissionEndICAO.FieldName = "MissionEndICAO"
        Me.colMissionEndICAO.Name = "colMissionEndICAO"
        Me.colMissionEndICAO.Visible = True
        Me.colMissionEndICAO.VisibleIndex = 1
        '
        'colMissionDistance
        '
        Me.colMissionDistance.Caption = "Distance"
        Me.colMissionDistance.FieldName = "MissionDistance"
        Me.colMissionDistance.Name = "colMissionDistance"
        Me.colMissionDistance.Visible = True
        Me.colMissionDistance.VisibleIndex = 2
        '
        'colMissionName
        '
        Me.colMissionName.FieldName = "MissionName"
        Me.colMissionName.Name = "colMissionName"
        '
        'colMissionDescription
        '
        Me.colMissionDescription.FieldName = "MissionDescription"
        Me.colMissionDescription.Name = "colMissionDescription"
        '
        'colMissionExpiry
        '
        Me.colMissionExpiry.Caption = "Expiry Date"
        Me.colMissionExpiry.FieldName = "MissionExpiry"
        Me.colMissionExpiry.Name = "colMissionExpiry"
        Me.colMissionExpiry.Visible = True
        Me.colMissionExpiry.VisibleIndex = 3
        '
        'colMissionTimeLimit
        '
        Me.colMissionTimeLimit.Caption = "Time Limit"
        Me.colMissionTimeLimit.FieldName = "MissionTimeLimit"
        Me.colMissionTimeLimit.Name = "colMissionTimeLimit"
        Me.colMissionTimeLimit.Visible = True
        Me.colMissionTimeLimit.VisibleIndex = 4
        '
        'colMissionFee
        '
        Me.colMissionFee.Caption = "Fee"
        Me.colMissionFee.DisplayFormat.FormatString = "c2"
        Me.colMissionFee.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colMissionFee.FieldName = "MissionFee"
        Me.colMissionFee.Name = "colMissionFee"
        Me.colMissionFee.Visible = True
        Me.colMissionFee.VisibleIndex = 5
        '
        'colMissionPercentComplete
        '
        Me.colMissionPercentComplete.Caption = "% Complete"
        Me.colMissionPercentComplete.FieldName = "MissionPercentComplete"
        Me.colMissionPercentComplete.Name = "colMissionPercentComplete"
        Me.colMissionPercentComplete.Visible = True
        Me.colMissionPercentComplete.VisibleIndex = 6
        '
        'colMissionResult
        '
        Me.colMissionResult.FieldName = "MissionResult"
        Me.colMissionResult.Name = "colMissionResult"
        '
        'colMissionCommodity
        '
        Me.colMissionCommodity.FieldName = "MissionCommodity"
        Me.colMissionCommodity.Name = "colMissionCommodity"
        '
        'colMissionCommodityPrice
        '
        Me.colMissionCommodityPrice.FieldName = "MissionCommodityPrice"
        Me.colMissionCommodityPrice.Name = "colMissionCommodityPrice"
        '
        'colMissionCommodityLimit
        '
        Me.colMissionCommodityLimit.FieldName = "MissionCommodityLimit"
        Me.colMissionCommodityLimit.Name = "colMissionCommodityLimit"
        '
        'colMissionSuggestedAC
        '
        Me.colMissionSuggestedAC.FieldName = "MissionSuggestedAC"
        Me.colMissionSuggestedAC.Name = "colMissionSuggestedAC"
        '
        'colMissionQuantity
        '
        Me.colMissionQuantity.Caption = "Quantity"
        Me.colMissionQuantity.FieldName = "MissionQuantity"
        Me.colMissionQuantity.Name = "colMissionQuantity"
        Me.colMissionQuantity.Visible = True
        Me.colMissionQuantity.VisibleIndex = 7
        '
        'colMissionMaxAlt
        '
        Me.colMissionMaxAlt.FieldName = "MissionMaxAlt"
        Me.colMissionMaxAlt.Name = "colMissionMaxAlt"
        '
        'colMissionLightsOff
        '
        Me.colMissionLightsOff.FieldName = "MissionLightsOff"
        Me.colMissionLightsOff.Name = "colMissionLightsOff"
        '
        'colMissionPax
        '
        Me.colMissionPax.FieldName = "MissionPax"
        Me.colMissionPax.Name = "colMissionPax"
        '
        'colMissionAccepted
        '
        Me.colMissionAccepted.FieldName = "MissionAccepted"
        Me.colMissionAccepted.Name = "colMissionAccepted"
        '
        'colMissionAmountDone
        '
        Me.colMissionAmountDone.FieldName = "MissionAmountDone"
        Me.colMissionAmountDone.Name = "colMissionAmountDone"
        '
        'colMissionAid
        '
        Me.colMissionAid.FieldName = "MissionAid"
        Me.colMissionAid.Name = "colMissionAid"
        '
        'colMissionAidRef
        '
        Me.colMissionAidRef.FieldName = "MissionAidRef"
        Me.colMissionAidRef.Name = "colMissionAidRef"
        '
        'colMissionRepAward
        '
        Me.colMissionRepAward.FieldName = "MissionRepAward"
        Me.colMissionRepAward.Name = "colMissionRepAward"
        '
        'colMissionRepPenalty
        '
        Me.colMissionRepPenalty.FieldName = "MissionRepPenalty"
        Me.colMissionRepPenalty.Name = "colMissionRepPenalty"
        '
        'GroupControl5
        '
        Me.GroupControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl5.Controls.Add(Me.lblMissionFee)
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.Controls.Add(Me.lblMissionExpiry)
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.btnFlyMission)
        Me.GroupControl5.Controls.Add(Me.btnAcceptMission)
        Me.GroupControl5.Controls.Add(Me.txtMissionDesc)
        Me.GroupControl5.Location = New System.Drawing.Point(-1, 3)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(304, 418)
        Me.GroupControl5.TabIndex = 6
        Me.GroupControl5.Text = "Mission Details"
        '
        'lblMissionFee
        '
        Me.lblMissionFee.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMissionFee.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionFee.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMissionFee.Location = New System.Drawing.Point(168, 330)
        Me.lblMissionFee.Name = "lblMissionFee"
        Me.lblMissionFee.Size = New System.Drawing.Size(118, 25)
        Me.lblMissionFee.TabIndex = 14
        Me.lblMissionFee.Text = "000,000.00"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Location = New System.Drawing.Point(207, 311)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "Job Fee:"
        '
        'lblMissionExpiry
        '
        Me.lblMissionExpiry.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMissionExpiry.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMissionExpiry.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblMissionExpiry.Location = New System.Drawing.Point(5, 330)
        Me.lblMissionExpiry.Name = "lblMissionExpiry"
        Me.lblMissionExpiry.Size = New System.Drawing.Size(140, 25)
        Me.lblMissionExpiry.TabIndex = 12
        Me.lblMissionExpiry.Text = "00d:00h:00m"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Location = New System.Drawing.Point(48, 311)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Expires In:"
        '
        'btnFlyMission
        '
        Me.btnFlyMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFlyMission.Location = New System.Drawing.Point(181, 380)
        Me.btnFlyMission.Name = "btnFlyMission"
        Me.btnFlyMission.Size = New System.Drawing.Size(118, 33)
        Me.btnFlyMission.TabIndex = 9
        Me.btnFlyMission.Text = "Fly Mission"
        '
        'btnAcceptMission
        '
        Me.btnAcceptMission.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAcceptMission.Location = New System.Drawing.Point(5, 380)
        Me.btnAcceptMission.Name = "btnAcceptMission"
        Me.btnAcceptMission.Size = New System.Drawing.Size(119, 33)
        Me.btnAcceptMission.TabIndex = 8
        Me.btnAcceptMission.Text = "Accept Mission"
        '
        'txtMissionDesc
        '
        Me.txtMissionDesc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtMissionDesc.EditValue = "Item Description"
        Me.txtMissionDesc.Location = New System.Drawing.Point(5, 24)
        Me.txtMissionDesc.Name = "txtMissionDesc"
        Me.txtMissionDesc.Size = New System.Drawing.Size(294, 262)
        Me.txtMissionDesc.TabIndex = 3
        Me.txtMissionDesc.UseOptimizedRendering = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.lblRep)
        Me.GroupControl1.Controls.Add(Me.lblLocation)
        Me.GroupControl1.Controls.Add(Me.lblContactName)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 10)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(936, 98)
        Me.GroupControl1.TabIndex = 1
        Me.GroupControl1.Text = "Contact Details"
        '
        'lblRep
        '
        Me.lblRep.Location = New System.Drawing.Point(370, 46)
        Me.lblRep.Name = "lblRep"
        Me.lblRep.Size = New System.Drawing.Size(66, 13)
        Me.lblRep.TabIndex = 2
        Me.lblRep.Text = "LabelControl3"
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(17, 67)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(66, 13)
        Me.lblLocation.TabIndex = 1
        Me.lblLocation.Text = "LabelControl2"
        '
        'lblContactName
        '
        Me.lblContactName.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContactName.Location = New System.Drawing.Point(17, 36)
        Me.lblContactName.Name = "lblContactName"
        Me.lblContactName.Size = New System.Drawing.Size(135, 23)
        Me.lblContactName.TabIndex = 0
        Me.lblContactName.Text = "Contact Name"
        '
        'MissionTableAdapter
        '
        Me.MissionTableAdapter.ClearBeforeFill = True
        '
        'frm_NPCMissionsForContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(957, 555)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Name = "frm_NPCMissionsForContact"
        Me.Text = "Missions from Contact"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MissionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlayerDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtMissionDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMissionId As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionStartICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionEndICAO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionDistance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionExpiry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionTimeLimit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionFee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionPercentComplete As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionResult As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionCommodity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionCommodityPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionCommodityLimit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionSuggestedAC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionMaxAlt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionLightsOff As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionPax As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionAccepted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionAmountDone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionAid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionAidRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionRepAward As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMissionRepPenalty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblMissionFee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblMissionExpiry As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFlyMission As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAcceptMission As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtMissionDesc As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PlayerDataSet As AirHauler2.playerDataSet
    Friend WithEvents MissionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MissionTableAdapter As AirHauler2.playerDataSetTableAdapters.MissionTableAdapter
    Friend WithEvents lblRep As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblContactName As DevExpress.XtraEditors.LabelControl
End Class
