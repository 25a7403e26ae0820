<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFlight_Result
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFlight_Result))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocation = New DevExpress.XtraEditors.LabelControl()
        Me.txtFlightTime = New DevExpress.XtraEditors.LabelControl()
        Me.txtLanding = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocationSub = New DevExpress.XtraEditors.LabelControl()
        Me.txtLandingPerformanceSub = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.ListBoxControl2 = New DevExpress.XtraEditors.ListBoxControl()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelControl1.Appearance.Options.UseBackColor = True
        Me.LabelControl1.Appearance.Options.UseForeColor = True
        Me.LabelControl1.Location = New System.Drawing.Point(435, 290)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(101, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Landing Performance"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelControl2.Appearance.Options.UseBackColor = True
        Me.LabelControl2.Appearance.Options.UseForeColor = True
        Me.LabelControl2.Location = New System.Drawing.Point(254, 290)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Flight Time"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelControl3.Appearance.Options.UseBackColor = True
        Me.LabelControl3.Appearance.Options.UseForeColor = True
        Me.LabelControl3.Location = New System.Drawing.Point(18, 290)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Current Location"
        '
        'txtLocation
        '
        Me.txtLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLocation.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLocation.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.txtLocation.Appearance.Options.UseBackColor = True
        Me.txtLocation.Appearance.Options.UseFont = True
        Me.txtLocation.Appearance.Options.UseForeColor = True
        Me.txtLocation.Location = New System.Drawing.Point(28, 309)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(59, 25)
        Me.txtLocation.TabIndex = 3
        Me.txtLocation.Text = "EGPD"
        '
        'txtFlightTime
        '
        Me.txtFlightTime.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtFlightTime.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtFlightTime.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlightTime.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.txtFlightTime.Appearance.Options.UseBackColor = True
        Me.txtFlightTime.Appearance.Options.UseFont = True
        Me.txtFlightTime.Appearance.Options.UseForeColor = True
        Me.txtFlightTime.Location = New System.Drawing.Point(254, 309)
        Me.txtFlightTime.Name = "txtFlightTime"
        Me.txtFlightTime.Size = New System.Drawing.Size(94, 25)
        Me.txtFlightTime.TabIndex = 4
        Me.txtFlightTime.Text = "00:00:00"
        '
        'txtLanding
        '
        Me.txtLanding.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLanding.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLanding.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLanding.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.txtLanding.Appearance.Options.UseBackColor = True
        Me.txtLanding.Appearance.Options.UseFont = True
        Me.txtLanding.Appearance.Options.UseForeColor = True
        Me.txtLanding.Appearance.Options.UseTextOptions = True
        Me.txtLanding.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLanding.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtLanding.Location = New System.Drawing.Point(397, 309)
        Me.txtLanding.Name = "txtLanding"
        Me.txtLanding.Size = New System.Drawing.Size(177, 25)
        Me.txtLanding.TabIndex = 5
        Me.txtLanding.Text = "Greaser"
        '
        'txtLocationSub
        '
        Me.txtLocationSub.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtLocationSub.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLocationSub.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.txtLocationSub.Appearance.Options.UseBackColor = True
        Me.txtLocationSub.Appearance.Options.UseForeColor = True
        Me.txtLocationSub.Location = New System.Drawing.Point(21, 340)
        Me.txtLocationSub.Name = "txtLocationSub"
        Me.txtLocationSub.Size = New System.Drawing.Size(78, 13)
        Me.txtLocationSub.TabIndex = 6
        Me.txtLocationSub.Text = "Dyce, Aberdeen"
        '
        'txtLandingPerformanceSub
        '
        Me.txtLandingPerformanceSub.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLandingPerformanceSub.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtLandingPerformanceSub.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.txtLandingPerformanceSub.Appearance.Options.UseBackColor = True
        Me.txtLandingPerformanceSub.Appearance.Options.UseForeColor = True
        Me.txtLandingPerformanceSub.Appearance.Options.UseTextOptions = True
        Me.txtLandingPerformanceSub.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.txtLandingPerformanceSub.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.txtLandingPerformanceSub.Location = New System.Drawing.Point(397, 340)
        Me.txtLandingPerformanceSub.Name = "txtLandingPerformanceSub"
        Me.txtLandingPerformanceSub.Size = New System.Drawing.Size(177, 19)
        Me.txtLandingPerformanceSub.TabIndex = 8
        Me.txtLandingPerformanceSub.Text = "Dyce, Aberdeen"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelControl4.Appearance.Options.UseBackColor = True
        Me.LabelControl4.Appearance.Options.UseFont = True
        Me.LabelControl4.Appearance.Options.UseForeColor = True
        Me.LabelControl4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.LabelControl4.Location = New System.Drawing.Point(22, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(199, 25)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Flight Performance"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl1.Location = New System.Drawing.Point(3, 3)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(571, 216)
        Me.ListBoxControl1.TabIndex = 11
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(397, 365)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(179, 33)
        Me.SimpleButton1.TabIndex = 12
        Me.SimpleButton1.Text = "Ok - Finish Flight Monitoring"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 49)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(563, 235)
        Me.XtraTabControl1.TabIndex = 13
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.ListBoxControl1)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(561, 210)
        Me.XtraTabPage1.Text = "Performance Data"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.ListBoxControl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(557, 207)
        Me.XtraTabPage2.Text = "Passenger Satisfaction Log"
        '
        'ListBoxControl2
        '
        Me.ListBoxControl2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBoxControl2.Location = New System.Drawing.Point(3, 3)
        Me.ListBoxControl2.Name = "ListBoxControl2"
        Me.ListBoxControl2.Size = New System.Drawing.Size(555, 204)
        Me.ListBoxControl2.TabIndex = 12
        '
        'frmFlight_Result
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 410)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtLandingPerformanceSub)
        Me.Controls.Add(Me.txtLocationSub)
        Me.Controls.Add(Me.txtLanding)
        Me.Controls.Add(Me.txtFlightTime)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFlight_Result"
        Me.Text = "Flight Results & Performance"
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFlightTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLanding As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocationSub As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLandingPerformanceSub As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ListBoxControl2 As DevExpress.XtraEditors.ListBoxControl
End Class
