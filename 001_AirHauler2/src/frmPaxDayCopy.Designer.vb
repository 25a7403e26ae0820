<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPaxDayCopy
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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblday = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.chkMon = New DevExpress.XtraEditors.CheckEdit()
        Me.chkTue = New DevExpress.XtraEditors.CheckEdit()
        Me.chkWed = New DevExpress.XtraEditors.CheckEdit()
        Me.chkThu = New DevExpress.XtraEditors.CheckEdit()
        Me.chkFri = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSat = New DevExpress.XtraEditors.CheckEdit()
        Me.chkSun = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAircraft = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.chkMon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkWed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkThu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFri.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSat.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(10, 141)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Copy To:"
        '
        'lblday
        '
        Me.lblday.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblday.Location = New System.Drawing.Point(12, 92)
        Me.lblday.Name = "lblday"
        Me.lblday.Size = New System.Drawing.Size(72, 25)
        Me.lblday.TabIndex = 1
        Me.lblday.Text = "Monday"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 73)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(102, 13)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "Copy Schedule From:"
        '
        'chkMon
        '
        Me.chkMon.Location = New System.Drawing.Point(40, 160)
        Me.chkMon.Name = "chkMon"
        Me.chkMon.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMon.Properties.Appearance.Options.UseFont = True
        Me.chkMon.Properties.Caption = "Monday"
        Me.chkMon.Size = New System.Drawing.Size(130, 27)
        Me.chkMon.TabIndex = 3
        '
        'chkTue
        '
        Me.chkTue.Location = New System.Drawing.Point(40, 193)
        Me.chkTue.Name = "chkTue"
        Me.chkTue.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTue.Properties.Appearance.Options.UseFont = True
        Me.chkTue.Properties.Caption = "Tuesday"
        Me.chkTue.Size = New System.Drawing.Size(130, 27)
        Me.chkTue.TabIndex = 4
        '
        'chkWed
        '
        Me.chkWed.Location = New System.Drawing.Point(40, 226)
        Me.chkWed.Name = "chkWed"
        Me.chkWed.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkWed.Properties.Appearance.Options.UseFont = True
        Me.chkWed.Properties.Caption = "Wednesday"
        Me.chkWed.Size = New System.Drawing.Size(130, 27)
        Me.chkWed.TabIndex = 5
        '
        'chkThu
        '
        Me.chkThu.Location = New System.Drawing.Point(40, 259)
        Me.chkThu.Name = "chkThu"
        Me.chkThu.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkThu.Properties.Appearance.Options.UseFont = True
        Me.chkThu.Properties.Caption = "Thursday"
        Me.chkThu.Size = New System.Drawing.Size(130, 27)
        Me.chkThu.TabIndex = 6
        '
        'chkFri
        '
        Me.chkFri.Location = New System.Drawing.Point(40, 292)
        Me.chkFri.Name = "chkFri"
        Me.chkFri.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFri.Properties.Appearance.Options.UseFont = True
        Me.chkFri.Properties.Caption = "Friday"
        Me.chkFri.Size = New System.Drawing.Size(130, 27)
        Me.chkFri.TabIndex = 7
        '
        'chkSat
        '
        Me.chkSat.Location = New System.Drawing.Point(40, 325)
        Me.chkSat.Name = "chkSat"
        Me.chkSat.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSat.Properties.Appearance.Options.UseFont = True
        Me.chkSat.Properties.Caption = "Saturday"
        Me.chkSat.Size = New System.Drawing.Size(130, 27)
        Me.chkSat.TabIndex = 8
        '
        'chkSun
        '
        Me.chkSun.Location = New System.Drawing.Point(40, 358)
        Me.chkSun.Name = "chkSun"
        Me.chkSun.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSun.Properties.Appearance.Options.UseFont = True
        Me.chkSun.Properties.Caption = "Sunday"
        Me.chkSun.Size = New System.Drawing.Size(130, 27)
        Me.chkSun.TabIndex = 9
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "Aircraft:"
        '
        'lblAircraft
        '
        Me.lblAircraft.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAircraft.Location = New System.Drawing.Point(12, 31)
        Me.lblAircraft.Name = "lblAircraft"
        Me.lblAircraft.Size = New System.Drawing.Size(72, 25)
        Me.lblAircraft.TabIndex = 11
        Me.lblAircraft.Text = "Monday"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(30, 402)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(230, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "Note that all existing sectors for this aircraft on "
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(30, 421)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(249, 13)
        Me.LabelControl7.TabIndex = 13
        Me.LabelControl7.Text = "the selected day(s) will be deleted prior to the Copy"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(187, 448)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(103, 34)
        Me.SimpleButton1.TabIndex = 14
        Me.SimpleButton1.Text = "Ok"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(67, 448)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(103, 34)
        Me.SimpleButton2.TabIndex = 15
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmPaxDayCopy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 494)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.lblAircraft)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.chkSun)
        Me.Controls.Add(Me.chkSat)
        Me.Controls.Add(Me.chkFri)
        Me.Controls.Add(Me.chkThu)
        Me.Controls.Add(Me.chkWed)
        Me.Controls.Add(Me.chkTue)
        Me.Controls.Add(Me.chkMon)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.lblday)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "frmPaxDayCopy"
        Me.Text = "Copy Schedule to other Day(s)"
        CType(Me.chkMon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkWed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkThu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFri.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSat.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblday As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkMon As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkTue As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkWed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkThu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkFri As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSat As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkSun As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAircraft As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
