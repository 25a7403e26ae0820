<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmNewVACompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewVACompany))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompany = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.calcCash = New DevExpress.XtraEditors.CalcEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCash = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPin = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.AirportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaticDataSet = New AirHauler2.StaticDataSet()
        Me.AirportTableAdapter = New AirHauler2.StaticDataSetTableAdapters.AirportTableAdapter()
        Me.txtICAO = New DevExpress.XtraEditors.TextEdit()
        Me.lblMonthlyRental = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcCash.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPin.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtICAO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(21, 17)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Create New Virtual Airline:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(21, 59)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "VA Name:"
        '
        'txtCompany
        '
        Me.txtCompany.Location = New System.Drawing.Point(141, 56)
        Me.txtCompany.Name = "txtCompany"
        Me.txtCompany.Size = New System.Drawing.Size(250, 20)
        Me.txtCompany.TabIndex = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(21, 156)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(235, 13)
        Me.LabelControl3.TabIndex = 3
        Me.LabelControl3.Text = "Starting Capital (from current Company Account)"
        '
        'calcCash
        '
        Me.calcCash.Location = New System.Drawing.Point(141, 175)
        Me.calcCash.Name = "calcCash"
        Me.calcCash.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.calcCash.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCash.Size = New System.Drawing.Size(250, 20)
        Me.calcCash.TabIndex = 3
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(411, 296)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(96, 36)
        Me.SimpleButton1.TabIndex = 5
        Me.SimpleButton1.Text = "Create Company"
        '
        'lblCash
        '
        Me.lblCash.Location = New System.Drawing.Point(294, 156)
        Me.lblCash.Name = "lblCash"
        Me.lblCash.Size = New System.Drawing.Size(79, 13)
        Me.lblCash.TabIndex = 6
        Me.lblCash.Text = "Company Cash: "
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(309, 296)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(96, 36)
        Me.SimpleButton2.TabIndex = 6
        Me.SimpleButton2.Text = "Cancel"
        '
        'txtPin
        '
        Me.txtPin.Location = New System.Drawing.Point(141, 223)
        Me.txtPin.Name = "txtPin"
        Me.txtPin.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPin.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtPin.Properties.Mask.EditMask = "####"
        Me.txtPin.Size = New System.Drawing.Size(250, 20)
        Me.txtPin.TabIndex = 4
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(21, 226)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl4.TabIndex = 8
        Me.LabelControl4.Text = "Bank PIN (4 digits)"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(21, 85)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Home Airfield:"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(411, 76)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(73, 31)
        Me.SimpleButton3.TabIndex = 2
        Me.SimpleButton3.Text = "Choose"
        '
        'AirportBindingSource
        '
        Me.AirportBindingSource.DataMember = "Airport"
        Me.AirportBindingSource.DataSource = Me.StaticDataSet
        Me.AirportBindingSource.Filter = "AirportFSDefault = 1"
        '
        'StaticDataSet
        '
        Me.StaticDataSet.DataSetName = "StaticDataSet"
        Me.StaticDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AirportTableAdapter
        '
        Me.AirportTableAdapter.ClearBeforeFill = True
        '
        'txtICAO
        '
        Me.txtICAO.Enabled = False
        Me.txtICAO.Location = New System.Drawing.Point(141, 86)
        Me.txtICAO.Name = "txtICAO"
        Me.txtICAO.Size = New System.Drawing.Size(249, 20)
        Me.txtICAO.TabIndex = 11
        '
        'lblMonthlyRental
        '
        Me.lblMonthlyRental.Location = New System.Drawing.Point(141, 112)
        Me.lblMonthlyRental.Name = "lblMonthlyRental"
        Me.lblMonthlyRental.Size = New System.Drawing.Size(79, 13)
        Me.lblMonthlyRental.TabIndex = 12
        Me.lblMonthlyRental.Text = "Monthly Rental: "
        '
        'frmNewVACompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(519, 344)
        Me.Controls.Add(Me.lblMonthlyRental)
        Me.Controls.Add(Me.txtICAO)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.txtPin)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.lblCash)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.calcCash)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.txtCompany)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewVACompany"
        Me.Text = "Create New VA"
        CType(Me.txtCompany.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCash.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPin.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtICAO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCompany As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcCash As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StaticDataSet As StaticDataSet
    Friend WithEvents AirportBindingSource As BindingSource
    Friend WithEvents AirportTableAdapter As StaticDataSetTableAdapters.AirportTableAdapter
    Friend WithEvents txtICAO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblMonthlyRental As DevExpress.XtraEditors.LabelControl
End Class
