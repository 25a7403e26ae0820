<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTypeRatingResult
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTypeRatingResult))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.chkClimb = New DevExpress.XtraEditors.CheckEdit()
        Me.chkHandling = New DevExpress.XtraEditors.CheckEdit()
        Me.chkLanding = New DevExpress.XtraEditors.CheckEdit()
        Me.chkOverspeed = New DevExpress.XtraEditors.CheckEdit()
        Me.chkBank = New DevExpress.XtraEditors.CheckEdit()
        Me.chkPitch = New DevExpress.XtraEditors.CheckEdit()
        Me.chkStall = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.chkAirport = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.chkGear = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.chkClimb.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkHandling.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkLanding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkOverspeed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkBank.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPitch.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkStall.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkAirport.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkGear.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(53, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(479, 29)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Congratulations!  You passed the Flight Test!"
        '
        'LabelControl2
        '
        Me.LabelControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Location = New System.Drawing.Point(131, 79)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(100, 19)
        Me.LabelControl2.TabIndex = 1
        Me.LabelControl2.Text = "Initial Climb"
        '
        'LabelControl3
        '
        Me.LabelControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl3.Location = New System.Drawing.Point(131, 116)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(141, 19)
        Me.LabelControl3.TabIndex = 2
        Me.LabelControl3.Text = "General Handling"
        '
        'LabelControl4
        '
        Me.LabelControl4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Location = New System.Drawing.Point(131, 156)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(121, 19)
        Me.LabelControl4.TabIndex = 3
        Me.LabelControl4.Text = "Landing Result"
        '
        'LabelControl5
        '
        Me.LabelControl5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl5.Location = New System.Drawing.Point(131, 262)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(113, 19)
        Me.LabelControl5.TabIndex = 4
        Me.LabelControl5.Text = "No Overspeed"
        '
        'LabelControl6
        '
        Me.LabelControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl6.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl6.Location = New System.Drawing.Point(131, 300)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(93, 19)
        Me.LabelControl6.TabIndex = 5
        Me.LabelControl6.Text = "Bank Angle"
        '
        'LabelControl7
        '
        Me.LabelControl7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl7.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl7.Location = New System.Drawing.Point(131, 370)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(64, 19)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "No Stall"
        '
        'LabelControl8
        '
        Me.LabelControl8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl8.Location = New System.Drawing.Point(131, 334)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(93, 19)
        Me.LabelControl8.TabIndex = 7
        Me.LabelControl8.Text = "Pitch Angle"
        '
        'chkClimb
        '
        Me.chkClimb.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkClimb.Location = New System.Drawing.Point(30, 81)
        Me.chkClimb.Name = "chkClimb"
        Me.chkClimb.Properties.Caption = ""
        Me.chkClimb.Size = New System.Drawing.Size(75, 19)
        Me.chkClimb.TabIndex = 8
        '
        'chkHandling
        '
        Me.chkHandling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkHandling.Location = New System.Drawing.Point(30, 118)
        Me.chkHandling.Name = "chkHandling"
        Me.chkHandling.Properties.Caption = ""
        Me.chkHandling.Size = New System.Drawing.Size(75, 19)
        Me.chkHandling.TabIndex = 9
        '
        'chkLanding
        '
        Me.chkLanding.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkLanding.Location = New System.Drawing.Point(30, 156)
        Me.chkLanding.Name = "chkLanding"
        Me.chkLanding.Properties.Caption = ""
        Me.chkLanding.Size = New System.Drawing.Size(75, 19)
        Me.chkLanding.TabIndex = 10
        '
        'chkOverspeed
        '
        Me.chkOverspeed.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkOverspeed.Location = New System.Drawing.Point(30, 264)
        Me.chkOverspeed.Name = "chkOverspeed"
        Me.chkOverspeed.Properties.Caption = ""
        Me.chkOverspeed.Size = New System.Drawing.Size(75, 19)
        Me.chkOverspeed.TabIndex = 11
        '
        'chkBank
        '
        Me.chkBank.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkBank.Location = New System.Drawing.Point(30, 302)
        Me.chkBank.Name = "chkBank"
        Me.chkBank.Properties.Caption = ""
        Me.chkBank.Size = New System.Drawing.Size(75, 19)
        Me.chkBank.TabIndex = 12
        '
        'chkPitch
        '
        Me.chkPitch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkPitch.Location = New System.Drawing.Point(30, 336)
        Me.chkPitch.Name = "chkPitch"
        Me.chkPitch.Properties.Caption = ""
        Me.chkPitch.Size = New System.Drawing.Size(75, 19)
        Me.chkPitch.TabIndex = 13
        '
        'chkStall
        '
        Me.chkStall.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkStall.Location = New System.Drawing.Point(30, 372)
        Me.chkStall.Name = "chkStall"
        Me.chkStall.Properties.Caption = ""
        Me.chkStall.Size = New System.Drawing.Size(75, 19)
        Me.chkStall.TabIndex = 14
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton1.Location = New System.Drawing.Point(227, 433)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(128, 37)
        Me.SimpleButton1.TabIndex = 15
        Me.SimpleButton1.Text = "Ok"
        '
        'chkAirport
        '
        Me.chkAirport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkAirport.Location = New System.Drawing.Point(30, 191)
        Me.chkAirport.Name = "chkAirport"
        Me.chkAirport.Properties.Caption = ""
        Me.chkAirport.Size = New System.Drawing.Size(75, 19)
        Me.chkAirport.TabIndex = 17
        '
        'LabelControl9
        '
        Me.LabelControl9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Location = New System.Drawing.Point(131, 191)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(123, 19)
        Me.LabelControl9.TabIndex = 16
        Me.LabelControl9.Text = "Correct Airport"
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(330, 80)
        Me.MemoEdit1.Name = "MemoEdit1"
        Me.MemoEdit1.Size = New System.Drawing.Size(244, 311)
        Me.MemoEdit1.TabIndex = 18
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(330, 61)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl10.TabIndex = 19
        Me.LabelControl10.Text = "Notes"
        '
        'chkGear
        '
        Me.chkGear.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkGear.Location = New System.Drawing.Point(30, 228)
        Me.chkGear.Name = "chkGear"
        Me.chkGear.Properties.Caption = ""
        Me.chkGear.Size = New System.Drawing.Size(75, 19)
        Me.chkGear.TabIndex = 21
        '
        'LabelControl11
        '
        Me.LabelControl11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelControl11.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl11.Location = New System.Drawing.Point(131, 228)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(108, 19)
        Me.LabelControl11.TabIndex = 20
        Me.LabelControl11.Text = "Landing Gear"
        '
        'frmTypeRatingResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(586, 487)
        Me.Controls.Add(Me.chkGear)
        Me.Controls.Add(Me.LabelControl11)
        Me.Controls.Add(Me.LabelControl10)
        Me.Controls.Add(Me.MemoEdit1)
        Me.Controls.Add(Me.chkAirport)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.chkStall)
        Me.Controls.Add(Me.chkPitch)
        Me.Controls.Add(Me.chkBank)
        Me.Controls.Add(Me.chkOverspeed)
        Me.Controls.Add(Me.chkLanding)
        Me.Controls.Add(Me.chkHandling)
        Me.Controls.Add(Me.chkClimb)
        Me.Controls.Add(Me.LabelControl8)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTypeRatingResult"
        Me.Text = "Type Rating Flight Test Result!"
        CType(Me.chkClimb.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkHandling.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkLanding.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkOverspeed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkBank.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPitch.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkStall.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkAirport.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkGear.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkClimb As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkHandling As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkLanding As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkOverspeed As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkBank As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkPitch As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkStall As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents chkAirport As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkGear As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
End Class
