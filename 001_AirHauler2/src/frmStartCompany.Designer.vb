<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStartCompany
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStartCompany))
        Me.WizardControl1 = New DevExpress.XtraWizard.WizardControl()
        Me.WelcomeWizardPage1 = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.WizardPage1 = New DevExpress.XtraWizard.WizardPage()
        Me.txtCompanyName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CompletionWizardPage1 = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.WizardPage2 = New DevExpress.XtraWizard.WizardPage()
        Me.lblCurrentCash = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.btnFind = New DevExpress.XtraEditors.SimpleButton()
        Me.lblMonthlyRental = New DevExpress.XtraEditors.LabelControl()
        Me.lblOpeningCost = New DevExpress.XtraEditors.LabelControl()
        Me.lblAirport = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboICAO = New DevExpress.XtraEditors.LookUpEdit()
        Me.AirportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StaticDataSet = New AirHauler2.StaticDataSet()
        Me.AirportTableAdapter = New AirHauler2.StaticDataSetTableAdapters.AirportTableAdapter()
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardControl1.SuspendLayout()
        Me.WizardPage1.SuspendLayout()
        CType(Me.txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPage2.SuspendLayout()
        CType(Me.cboICAO.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WizardControl1
        '
        Me.WizardControl1.Controls.Add(Me.WelcomeWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage1)
        Me.WizardControl1.Controls.Add(Me.CompletionWizardPage1)
        Me.WizardControl1.Controls.Add(Me.WizardPage2)
        Me.WizardControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardControl1.Location = New System.Drawing.Point(0, 0)
        Me.WizardControl1.Name = "WizardControl1"
        Me.WizardControl1.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WelcomeWizardPage1, Me.WizardPage1, Me.WizardPage2, Me.CompletionWizardPage1})
        Me.WizardControl1.Size = New System.Drawing.Size(661, 465)
        Me.WizardControl1.Text = "Welcome!"
        '
        'WelcomeWizardPage1
        '
        Me.WelcomeWizardPage1.IntroductionText = resources.GetString("WelcomeWizardPage1.IntroductionText")
        Me.WelcomeWizardPage1.Name = "WelcomeWizardPage1"
        Me.WelcomeWizardPage1.Size = New System.Drawing.Size(444, 332)
        Me.WelcomeWizardPage1.Text = "Start a new Company!"
        '
        'WizardPage1
        '
        Me.WizardPage1.Controls.Add(Me.txtCompanyName)
        Me.WizardPage1.Controls.Add(Me.LabelControl1)
        Me.WizardPage1.DescriptionText = "Choose a name for your new company"
        Me.WizardPage1.Name = "WizardPage1"
        Me.WizardPage1.Size = New System.Drawing.Size(629, 320)
        Me.WizardPage1.Text = "Name your Company!"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(119, 15)
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(408, 20)
        Me.txtCompanyName.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Company Name:"
        '
        'CompletionWizardPage1
        '
        Me.CompletionWizardPage1.Name = "CompletionWizardPage1"
        Me.CompletionWizardPage1.Size = New System.Drawing.Size(444, 332)
        '
        'WizardPage2
        '
        Me.WizardPage2.Controls.Add(Me.lblCurrentCash)
        Me.WizardPage2.Controls.Add(Me.LabelControl7)
        Me.WizardPage2.Controls.Add(Me.btnFind)
        Me.WizardPage2.Controls.Add(Me.lblMonthlyRental)
        Me.WizardPage2.Controls.Add(Me.lblOpeningCost)
        Me.WizardPage2.Controls.Add(Me.lblAirport)
        Me.WizardPage2.Controls.Add(Me.LabelControl5)
        Me.WizardPage2.Controls.Add(Me.LabelControl4)
        Me.WizardPage2.Controls.Add(Me.LabelControl3)
        Me.WizardPage2.Controls.Add(Me.LabelControl2)
        Me.WizardPage2.Controls.Add(Me.cboICAO)
        Me.WizardPage2.DescriptionText = "Choose your starting Airport to build a base there"
        Me.WizardPage2.Name = "WizardPage2"
        Me.WizardPage2.Size = New System.Drawing.Size(629, 320)
        Me.WizardPage2.Text = "Where will you open your first base?"
        '
        'lblCurrentCash
        '
        Me.lblCurrentCash.Location = New System.Drawing.Point(416, 110)
        Me.lblCurrentCash.Name = "lblCurrentCash"
        Me.lblCurrentCash.Size = New System.Drawing.Size(22, 13)
        Me.lblCurrentCash.TabIndex = 10
        Me.lblCurrentCash.Text = "0.00"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(319, 110)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl7.TabIndex = 9
        Me.LabelControl7.Text = "Current Cash:"
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(503, 14)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(72, 26)
        Me.btnFind.TabIndex = 8
        Me.btnFind.Text = "Find"
        '
        'lblMonthlyRental
        '
        Me.lblMonthlyRental.Location = New System.Drawing.Point(121, 148)
        Me.lblMonthlyRental.Name = "lblMonthlyRental"
        Me.lblMonthlyRental.Size = New System.Drawing.Size(0, 13)
        Me.lblMonthlyRental.TabIndex = 7
        '
        'lblOpeningCost
        '
        Me.lblOpeningCost.Location = New System.Drawing.Point(121, 110)
        Me.lblOpeningCost.Name = "lblOpeningCost"
        Me.lblOpeningCost.Size = New System.Drawing.Size(0, 13)
        Me.lblOpeningCost.TabIndex = 6
        '
        'lblAirport
        '
        Me.lblAirport.Location = New System.Drawing.Point(121, 74)
        Me.lblAirport.Name = "lblAirport"
        Me.lblAirport.Size = New System.Drawing.Size(136, 13)
        Me.lblAirport.TabIndex = 5
        Me.lblAirport.Text = "<Choose an Airport above>"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(15, 148)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Monthly Rental:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(15, 110)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Opening Cost:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 74)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(37, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Airport:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(15, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Choose Airport"
        '
        'cboICAO
        '
        Me.cboICAO.EditValue = ""
        Me.cboICAO.Location = New System.Drawing.Point(121, 16)
        Me.cboICAO.Name = "cboICAO"
        Me.cboICAO.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboICAO.Properties.DataSource = Me.AirportBindingSource
        Me.cboICAO.Properties.DisplayMember = "AirportICAO"
        Me.cboICAO.Properties.ValueMember = "AirportICAO"
        Me.cboICAO.Size = New System.Drawing.Size(361, 20)
        Me.cboICAO.TabIndex = 0
        '
        'AirportBindingSource
        '
        Me.AirportBindingSource.DataMember = "Airport"
        Me.AirportBindingSource.DataSource = Me.StaticDataSet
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
        'frmStartCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 465)
        Me.Controls.Add(Me.WizardControl1)
        Me.Name = "frmStartCompany"
        Me.Text = "frmStartCompany"
        CType(Me.WizardControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardControl1.ResumeLayout(False)
        Me.WizardPage1.ResumeLayout(False)
        Me.WizardPage1.PerformLayout()
        CType(Me.txtCompanyName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPage2.ResumeLayout(False)
        Me.WizardPage2.PerformLayout()
        CType(Me.cboICAO.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AirportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StaticDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardControl1 As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WelcomeWizardPage1 As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPage1 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents CompletionWizardPage1 As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents txtCompanyName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPage2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboICAO As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents lblMonthlyRental As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblOpeningCost As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAirport As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnFind As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StaticDataSet As AirHauler2.StaticDataSet
    Friend WithEvents AirportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AirportTableAdapter As AirHauler2.StaticDataSetTableAdapters.AirportTableAdapter
    Friend WithEvents lblCurrentCash As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
End Class
