<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStaticAircraftDetails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStaticAircraftDetails))
        Me.lblAircraft = New DevExpress.XtraEditors.LabelControl()
        Me.lblCostNew = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.txtManu = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtType = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesc = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.chkReqNet = New DevExpress.XtraEditors.CheckEdit()
        Me.chkNoATC = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtVle = New DevExpress.XtraEditors.TextEdit()
        Me.txtVfe = New DevExpress.XtraEditors.TextEdit()
        Me.txtPax = New DevExpress.XtraEditors.TextEdit()
        Me.txtRange = New DevExpress.XtraEditors.TextEdit()
        Me.txtConsumption = New DevExpress.XtraEditors.TextEdit()
        Me.txtCruise = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.SbTypeCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtManu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReqNet.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNoATC.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVfe.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPax.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConsumption.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCruise.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SbTypeCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAircraft
        '
        Me.lblAircraft.Location = New System.Drawing.Point(12, 12)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(66, 13)
        Me.lblAircraft.TabIndex = 0
        Me.lblAircraft.Text = "Aircraft Name"
        '
        'lblCostNew
        '
        Me.lblCostNew.Location = New System.Drawing.Point(371, 66)
        Me.lblCostNew.Name = "lblCostNew"
        Me.lblCostNew.Size = New System.Drawing.Size(84, 13)
        Me.lblCostNew.TabIndex = 1
        Me.lblCostNew.Text = "£100,000,000.00"
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Controls.Add(Me.SbTypeCombo)
        Me.GroupControl1.Controls.Add(Me.LabelControl12)
        Me.GroupControl1.Controls.Add(Me.txtManu)
        Me.GroupControl1.Controls.Add(Me.LabelControl11)
        Me.GroupControl1.Controls.Add(Me.txtType)
        Me.GroupControl1.Controls.Add(Me.LabelControl10)
        Me.GroupControl1.Controls.Add(Me.txtDesc)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.chkReqNet)
        Me.GroupControl1.Controls.Add(Me.chkNoATC)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtVle)
        Me.GroupControl1.Controls.Add(Me.txtVfe)
        Me.GroupControl1.Controls.Add(Me.txtPax)
        Me.GroupControl1.Controls.Add(Me.txtRange)
        Me.GroupControl1.Controls.Add(Me.txtConsumption)
        Me.GroupControl1.Controls.Add(Me.txtCruise)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 89)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(459, 395)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Aircraft Data"
        '
        'txtManu
        '
        Me.txtManu.Location = New System.Drawing.Point(179, 94)
        Me.txtManu.Name = "txtManu"
        Me.txtManu.Size = New System.Drawing.Size(201, 20)
        Me.txtManu.TabIndex = 2
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(18, 97)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 15
        Me.LabelControl11.Text = "Manufacturer"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(179, 62)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(201, 20)
        Me.txtType.TabIndex = 1
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(18, 65)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(143, 13)
        Me.LabelControl10.TabIndex = 13
        Me.LabelControl10.Text = "Aircraft Type (set ONCE only)"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(179, 32)
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(201, 20)
        Me.txtDesc.TabIndex = 0
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(19, 35)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(116, 13)
        Me.LabelControl9.TabIndex = 11
        Me.LabelControl9.Text = "Aircraft Description/Title"
        '
        'chkReqNet
        '
        Me.chkReqNet.Location = New System.Drawing.Point(178, 325)
        Me.chkReqNet.Name = "chkReqNet"
        Me.chkReqNet.Properties.Caption = ""
        Me.chkReqNet.Size = New System.Drawing.Size(75, 19)
        Me.chkReqNet.TabIndex = 10
        '
        'chkNoATC
        '
        Me.chkNoATC.Location = New System.Drawing.Point(178, 303)
        Me.chkNoATC.Name = "chkNoATC"
        Me.chkNoATC.Properties.Caption = ""
        Me.chkNoATC.Size = New System.Drawing.Size(75, 19)
        Me.chkNoATC.TabIndex = 9
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(18, 328)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(126, 13)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Requires Networked Mode"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(18, 309)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Don't show in FS"
        '
        'txtVle
        '
        Me.txtVle.Location = New System.Drawing.Point(179, 275)
        Me.txtVle.Name = "txtVle"
        Me.txtVle.Size = New System.Drawing.Size(201, 20)
        Me.txtVle.TabIndex = 8
        '
        'txtVfe
        '
        Me.txtVfe.Location = New System.Drawing.Point(179, 246)
        Me.txtVfe.Name = "txtVfe"
        Me.txtVfe.Size = New System.Drawing.Size(201, 20)
        Me.txtVfe.TabIndex = 7
        '
        'txtPax
        '
        Me.txtPax.Location = New System.Drawing.Point(179, 217)
        Me.txtPax.Name = "txtPax"
        Me.txtPax.Size = New System.Drawing.Size(201, 20)
        Me.txtPax.TabIndex = 6
        '
        'txtRange
        '
        Me.txtRange.Location = New System.Drawing.Point(179, 157)
        Me.txtRange.Name = "txtRange"
        Me.txtRange.Size = New System.Drawing.Size(201, 20)
        Me.txtRange.TabIndex = 4
        '
        'txtConsumption
        '
        Me.txtConsumption.Location = New System.Drawing.Point(179, 187)
        Me.txtConsumption.Name = "txtConsumption"
        Me.txtConsumption.Size = New System.Drawing.Size(201, 20)
        Me.txtConsumption.TabIndex = 5
        '
        'txtCruise
        '
        Me.txtCruise.Location = New System.Drawing.Point(179, 124)
        Me.txtCruise.Name = "txtCruise"
        Me.txtCruise.Size = New System.Drawing.Size(201, 20)
        Me.txtCruise.TabIndex = 3
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 219)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Max Passengers"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 278)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "Gear Damage Speed"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 249)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Flap Damage Speed"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 160)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Range (NM)"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 190)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(131, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Fuel Consumption (USG/Hr)"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 127)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Cruise Speed (kts)"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(349, 490)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(122, 39)
        Me.SimpleButton1.TabIndex = 0
        Me.SimpleButton1.Text = "Ok"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(191, 490)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(122, 39)
        Me.SimpleButton2.TabIndex = 1
        Me.SimpleButton2.Text = "Cancel"
        Me.SimpleButton2.Visible = False
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(18, 362)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(112, 13)
        Me.LabelControl12.TabIndex = 16
        Me.LabelControl12.Text = "SimBreif Type Identifier"
        '
        'SbTypeCombo
        '
        Me.SbTypeCombo.Location = New System.Drawing.Point(179, 354)
        Me.SbTypeCombo.Name = "SbTypeCombo"
        Me.SbTypeCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SbTypeCombo.Size = New System.Drawing.Size(200, 20)
        Me.SbTypeCombo.TabIndex = 17
        '
        'frmStaticAircraftDetails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(483, 535)
        Me.ControlBox = False
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblCostNew)
        Me.Controls.Add(Me.lblAircraft)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStaticAircraftDetails"
        Me.Text = "Enter Aircraft Details"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtManu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReqNet.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNoATC.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVfe.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPax.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRange.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConsumption.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCruise.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SbTypeCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblCostNew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtVle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtVfe As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPax As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtRange As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtConsumption As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCruise As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtManu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkReqNet As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkNoATC As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SbTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
End Class
