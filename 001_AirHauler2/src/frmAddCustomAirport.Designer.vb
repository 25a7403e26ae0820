<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddCustomAirport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddCustomAirport))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtICAO = New DevExpress.XtraEditors.TextEdit()
        Me.txtName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRegion = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCountry = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtState = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLat = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLon = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAlt = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRunways = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLongest = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtICAO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRegion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAlt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRunways.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLongest.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 52)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "ICAO"
        '
        'txtICAO
        '
        Me.txtICAO.Location = New System.Drawing.Point(70, 49)
        Me.txtICAO.Name = "txtICAO"
        Me.txtICAO.Size = New System.Drawing.Size(297, 20)
        Me.txtICAO.TabIndex = 1
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(70, 75)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(297, 20)
        Me.txtName.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(13, 78)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Name"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(70, 101)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(297, 20)
        Me.txtCity.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(13, 104)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(19, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "City"
        '
        'txtRegion
        '
        Me.txtRegion.Location = New System.Drawing.Point(70, 127)
        Me.txtRegion.Name = "txtRegion"
        Me.txtRegion.Size = New System.Drawing.Size(297, 20)
        Me.txtRegion.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(13, 130)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(33, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Region"
        '
        'txtCountry
        '
        Me.txtCountry.Location = New System.Drawing.Point(70, 153)
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Size = New System.Drawing.Size(297, 20)
        Me.txtCountry.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(13, 156)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Country"
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(70, 179)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(297, 20)
        Me.txtState.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(13, 182)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "State"
        '
        'txtLat
        '
        Me.txtLat.Location = New System.Drawing.Point(159, 240)
        Me.txtLat.Name = "txtLat"
        Me.txtLat.Size = New System.Drawing.Size(208, 20)
        Me.txtLat.TabIndex = 13
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(13, 243)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(129, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Latitude (Decimal Degrees)"
        '
        'txtLon
        '
        Me.txtLon.Location = New System.Drawing.Point(159, 266)
        Me.txtLon.Name = "txtLon"
        Me.txtLon.Size = New System.Drawing.Size(208, 20)
        Me.txtLon.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(13, 269)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(137, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Longitude (Decimal Degrees)"
        '
        'txtAlt
        '
        Me.txtAlt.Location = New System.Drawing.Point(159, 292)
        Me.txtAlt.Name = "txtAlt"
        Me.txtAlt.Size = New System.Drawing.Size(208, 20)
        Me.txtAlt.TabIndex = 17
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(13, 295)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Alt (ft AMSL)"
        '
        'txtRunways
        '
        Me.txtRunways.Location = New System.Drawing.Point(159, 337)
        Me.txtRunways.Name = "txtRunways"
        Me.txtRunways.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRunways.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtRunways.Size = New System.Drawing.Size(208, 20)
        Me.txtRunways.TabIndex = 19
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(13, 340)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "Runways"
        '
        'txtLongest
        '
        Me.txtLongest.Location = New System.Drawing.Point(159, 363)
        Me.txtLongest.Name = "txtLongest"
        Me.txtLongest.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtLongest.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtLongest.Size = New System.Drawing.Size(208, 20)
        Me.txtLongest.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(13, 366)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(93, 13)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Longest Ruway (m)"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(272, 413)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(94, 42)
        Me.SimpleButton1.TabIndex = 22
        Me.SimpleButton1.Text = "Ok"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(159, 413)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(94, 42)
        Me.SimpleButton2.TabIndex = 23
        Me.SimpleButton2.Text = "Cancel"
        '
        'LabelControl12
        '
        Me.LabelControl12.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl12.Appearance.Options.UseForeColor = True
        Me.LabelControl12.Location = New System.Drawing.Point(14, 21)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(202, 13)
        Me.LabelControl12.TabIndex = 24
        Me.LabelControl12.Text = "NOTE THAT ALL FIELDS ARE MANDATORY"
        '
        'frmAddCustomAirport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 468)
        Me.Controls.Add(Me.LabelControl12)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.txtLongest)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.txtRunways)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.txtAlt)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.txtLon)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.txtLat)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtState)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtCountry)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtRegion)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.txtCity)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.txtICAO)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddCustomAirport"
        Me.Text = "Add Custom Airport"
        CType(Me.txtICAO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCountry.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAlt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRunways.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLongest.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtICAO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRegion As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCountry As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLat As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLon As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAlt As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRunways As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLongest As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
