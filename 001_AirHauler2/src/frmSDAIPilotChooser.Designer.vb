<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDAIPilotChooser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDAIPilotChooser))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DS_SDPilotChooser_GetAIPilots1 = New AirHauler2.DS_SDPilotChooser_GetAIPilots()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SDA_GetAIPilotsByLimit = New Devart.Data.SQLite.SQLiteDataAdapter()
        Me.sQLiteSelectCommand1 = New Devart.Data.SQLite.SQLiteCommand()
        Me.SqLiteConnection1 = New Devart.Data.SQLite.SQLiteConnection()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SDPilotChooser_GetAIPilots1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DS_SDPilotChooser_GetAIPilots1.Pilot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(102, 19)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Choose Pilot"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(11, 42)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(627, 240)
        Me.GridControl1.TabIndex = 3
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        '
        'DS_SDPilotChooser_GetAIPilots1
        '
        Me.DS_SDPilotChooser_GetAIPilots1.DataSetName = "DS_SDPilotChooser_GetAIPilots"
        Me.DS_SDPilotChooser_GetAIPilots1.Name = "DS_SDPilotChooser_GetAIPilots1"
        Me.DS_SDPilotChooser_GetAIPilots1.Pilot.Owner = Me
        Me.DS_SDPilotChooser_GetAIPilots1.Owner = Me
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(389, 288)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(117, 46)
        Me.SimpleButton2.TabIndex = 5
        Me.SimpleButton2.Text = "Cancel"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(521, 288)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(117, 46)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.Text = "Ok"
        '
        'SDA_GetAIPilotsByLimit
        '
        Me.SDA_GetAIPilotsByLimit.SelectCommand = Me.sQLiteSelectCommand1
        Me.SDA_GetAIPilotsByLimit.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Pilot", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("PilotId", "PilotId"), New System.Data.Common.DataColumnMapping("PilotName", "PilotName"), New System.Data.Common.DataColumnMapping("PilotFlightMin", "PilotFlightMin"), New System.Data.Common.DataColumnMapping("PilotRWMin", "PilotRWMin"), New System.Data.Common.DataColumnMapping("PilotRank", "PilotRank"), New System.Data.Common.DataColumnMapping("PilotLocation", "PilotLocation"), New System.Data.Common.DataColumnMapping("PilotLocationId", "PilotLocationId"), New System.Data.Common.DataColumnMapping("PilotJobsCompleted", "PilotJobsCompleted"), New System.Data.Common.DataColumnMapping("PilotJobsFailed", "PilotJobsFailed"), New System.Data.Common.DataColumnMapping("PilotMaxJobSize", "PilotMaxJobSize"), New System.Data.Common.DataColumnMapping("PilotMaxJobDistance", "PilotMaxJobDistance"), New System.Data.Common.DataColumnMapping("PilotMaxPayDay", "PilotMaxPayDay"), New System.Data.Common.DataColumnMapping("PilotStatus", "PilotStatus"), New System.Data.Common.DataColumnMapping("PilotMonthlySalary", "PilotMonthlySalary"), New System.Data.Common.DataColumnMapping("PilotPay", "PilotPay"), New System.Data.Common.DataColumnMapping("PilotNextPayDay", "PilotNextPayDay"), New System.Data.Common.DataColumnMapping("PilotPayMissed", "PilotPayMissed"), New System.Data.Common.DataColumnMapping("PilotPTime", "PilotPTime"), New System.Data.Common.DataColumnMapping("PilotPDamage", "PilotPDamage"), New System.Data.Common.DataColumnMapping("PilotPPay", "PilotPPay"), New System.Data.Common.DataColumnMapping("PilotPRepair", "PilotPRepair"), New System.Data.Common.DataColumnMapping("PilotUD1", "PilotUD1"), New System.Data.Common.DataColumnMapping("PilotUD2", "PilotUD2"), New System.Data.Common.DataColumnMapping("PilotUD3", "PilotUD3"), New System.Data.Common.DataColumnMapping("PilotUD4", "PilotUD4"), New System.Data.Common.DataColumnMapping("PilotUD5", "PilotUD5"), New System.Data.Common.DataColumnMapping("L_RankDesc", "L_RankDesc"), New System.Data.Common.DataColumnMapping("L_RankMTOWLimit", "L_RankMTOWLimit"), New System.Data.Common.DataColumnMapping("L_RankUpAtJobs", "L_RankUpAtJobs")})})
        '
        'sQLiteSelectCommand1
        '
        Me.sQLiteSelectCommand1.CommandText = resources.GetString("sQLiteSelectCommand1.CommandText")
        Me.sQLiteSelectCommand1.Connection = Me.SqLiteConnection1
        Me.sQLiteSelectCommand1.Name = "sQLiteSelectCommand1"
        Me.sQLiteSelectCommand1.Parameters.Add(New Devart.Data.SQLite.SQLiteParameter("@mylimit", CType(20, Devart.Data.SQLite.SQLiteType), 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "", System.Data.DataRowVersion.Current, Nothing))
        Me.sQLiteSelectCommand1.Owner = Me
        '
        'SqLiteConnection1
        '
        Me.SqLiteConnection1.ConnectionString = Global.AirHauler2.My.MySettings.Default.PlayerDatasetConnectionString
        Me.SqLiteConnection1.Name = "SqLiteConnection1"
        Me.SqLiteConnection1.Owner = Me
        '
        'frmSDAIPilotChooser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 343)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSDAIPilotChooser"
        Me.Text = "Choose Pilot"
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SDPilotChooser_GetAIPilots1.Pilot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DS_SDPilotChooser_GetAIPilots1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SDA_GetAIPilotsByLimit As Devart.Data.SQLite.SQLiteDataAdapter
    Friend WithEvents sQLiteSelectCommand1 As Devart.Data.SQLite.SQLiteCommand
    Friend WithEvents SqLiteConnection1 As Devart.Data.SQLite.SQLiteConnection
    Friend WithEvents DS_SDPilotChooser_GetAIPilots1 As AirHauler2.DS_SDPilotChooser_GetAIPilots
End Class
