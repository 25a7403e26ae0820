<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewVAUser
    Inherits DevExpress.XtraEditors.XtraForm

    'XtraForm overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewVAUser))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmail = New DevExpress.XtraEditors.TextEdit()
        Me.txtUsername = New DevExpress.XtraEditors.TextEdit()
        Me.txtPassword = New DevExpress.XtraEditors.TextEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtConfEmail = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtConfPassword = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.picCheckPass = New DevExpress.XtraEditors.PictureEdit()
        Me.picCheckEmail = New DevExpress.XtraEditors.PictureEdit()
        Me.lblExists = New DevExpress.XtraEditors.LabelControl()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConfEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConfPassword.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheckPass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCheckEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(19, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(106, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Create a new VA User"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(19, 98)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Email Address:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(19, 45)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Pilot Name/Handle:"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(19, 168)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Password:"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(138, 95)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(214, 20)
        Me.txtEmail.TabIndex = 1
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(138, 42)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(214, 20)
        Me.txtUsername.TabIndex = 0
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(138, 165)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(214, 20)
        Me.txtPassword.TabIndex = 3
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(241, 290)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(111, 38)
        Me.SimpleButton1.TabIndex = 6
        Me.SimpleButton1.Text = "Register"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(138, 290)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(97, 38)
        Me.SimpleButton2.TabIndex = 7
        Me.SimpleButton2.Text = "Cancel"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(138, 241)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(214, 20)
        Me.txtLocation.TabIndex = 5
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(19, 244)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(109, 13)
        Me.LabelControl5.TabIndex = 9
        Me.LabelControl5.Text = "Location (i.e. Country)"
        '
        'txtConfEmail
        '
        Me.txtConfEmail.Location = New System.Drawing.Point(138, 121)
        Me.txtConfEmail.Name = "txtConfEmail"
        Me.txtConfEmail.Size = New System.Drawing.Size(214, 20)
        Me.txtConfEmail.TabIndex = 2
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(19, 124)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(110, 13)
        Me.LabelControl6.TabIndex = 11
        Me.LabelControl6.Text = "Confirm Email Address:"
        '
        'txtConfPassword
        '
        Me.txtConfPassword.Location = New System.Drawing.Point(138, 191)
        Me.txtConfPassword.Name = "txtConfPassword"
        Me.txtConfPassword.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtConfPassword.Size = New System.Drawing.Size(214, 20)
        Me.txtConfPassword.TabIndex = 4
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(19, 194)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "Confirm Password:"
        '
        'picCheckPass
        '
        Me.picCheckPass.EditValue = resources.GetObject("picCheckPass.EditValue")
        Me.picCheckPass.Location = New System.Drawing.Point(358, 174)
        Me.picCheckPass.Name = "picCheckPass"
        Me.picCheckPass.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picCheckPass.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picCheckPass.Properties.ZoomAccelerationFactor = 1.0R
        Me.picCheckPass.Size = New System.Drawing.Size(37, 31)
        Me.picCheckPass.TabIndex = 14
        Me.picCheckPass.Visible = False
        '
        'picCheckEmail
        '
        Me.picCheckEmail.EditValue = resources.GetObject("picCheckEmail.EditValue")
        Me.picCheckEmail.Location = New System.Drawing.Point(359, 104)
        Me.picCheckEmail.Name = "picCheckEmail"
        Me.picCheckEmail.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.picCheckEmail.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.picCheckEmail.Properties.ZoomAccelerationFactor = 1.0R
        Me.picCheckEmail.Size = New System.Drawing.Size(37, 31)
        Me.picCheckEmail.TabIndex = 15
        Me.picCheckEmail.Visible = False
        '
        'lblExists
        '
        Me.lblExists.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExists.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblExists.Appearance.Options.UseFont = True
        Me.lblExists.Appearance.Options.UseForeColor = True
        Me.lblExists.Location = New System.Drawing.Point(138, 68)
        Me.lblExists.Name = "lblExists"
        Me.lblExists.Size = New System.Drawing.Size(123, 13)
        Me.lblExists.TabIndex = 16
        Me.lblExists.Text = "Username already exists!"
        Me.lblExists.Visible = False
        '
        'frmNewVAUser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(407, 340)
        Me.Controls.Add(Me.lblExists)
        Me.Controls.Add(Me.picCheckEmail)
        Me.Controls.Add(Me.picCheckPass)
        Me.Controls.Add(Me.txtConfPassword)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.txtConfEmail)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmNewVAUser"
        Me.Text = "Create Online User Account"
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsername.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConfEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConfPassword.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheckPass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCheckEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsername As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConfEmail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtConfPassword As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents picCheckPass As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents picCheckEmail As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lblExists As DevExpress.XtraEditors.LabelControl
End Class
