<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFleetChangeSeating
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFleetChangeSeating))
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalFare = New DevExpress.XtraEditors.LabelControl()
        Me.lblTotalSeats = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.lblEcoTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lbl4 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.lblPremTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lbl3 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.lblBusTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lbl2 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblFirstTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lbl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboClass = New System.Windows.Forms.ComboBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.lblTotalFare)
        Me.GroupControl1.Controls.Add(Me.lblTotalSeats)
        Me.GroupControl1.Controls.Add(Me.GroupControl5)
        Me.GroupControl1.Controls.Add(Me.GroupControl4)
        Me.GroupControl1.Controls.Add(Me.GroupControl3)
        Me.GroupControl1.Controls.Add(Me.GroupControl2)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 39)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(584, 121)
        Me.GroupControl1.TabIndex = 48
        Me.GroupControl1.Text = "Seating Options"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(513, 35)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl8.TabIndex = 6
        Me.LabelControl8.Text = "Totals"
        '
        'lblTotalFare
        '
        Me.lblTotalFare.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalFare.Location = New System.Drawing.Point(517, 91)
        Me.lblTotalFare.Name = "lblTotalFare"
        Me.lblTotalFare.Size = New System.Drawing.Size(22, 13)
        Me.lblTotalFare.TabIndex = 5
        Me.lblTotalFare.Text = "0.00"
        '
        'lblTotalSeats
        '
        Me.lblTotalSeats.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSeats.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblTotalSeats.Location = New System.Drawing.Point(520, 54)
        Me.lblTotalSeats.Name = "lblTotalSeats"
        Me.lblTotalSeats.Size = New System.Drawing.Size(13, 29)
        Me.lblTotalSeats.TabIndex = 4
        Me.lblTotalSeats.Text = "0"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.lblEcoTotal)
        Me.GroupControl5.Controls.Add(Me.lbl4)
        Me.GroupControl5.Location = New System.Drawing.Point(362, 29)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(112, 81)
        Me.GroupControl5.TabIndex = 1
        Me.GroupControl5.Text = "Economy"
        '
        'lblEcoTotal
        '
        Me.lblEcoTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblEcoTotal.Location = New System.Drawing.Point(45, 60)
        Me.lblEcoTotal.Name = "lblEcoTotal"
        Me.lblEcoTotal.Size = New System.Drawing.Size(22, 13)
        Me.lblEcoTotal.TabIndex = 4
        Me.lblEcoTotal.Text = "0.00"
        '
        'lbl4
        '
        Me.lbl4.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl4.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl4.Location = New System.Drawing.Point(47, 25)
        Me.lbl4.Name = "lbl4"
        Me.lbl4.Size = New System.Drawing.Size(13, 29)
        Me.lbl4.TabIndex = 3
        Me.lbl4.Text = "0"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.lblPremTotal)
        Me.GroupControl4.Controls.Add(Me.lbl3)
        Me.GroupControl4.Location = New System.Drawing.Point(244, 29)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(112, 81)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Premium Economy"
        '
        'lblPremTotal
        '
        Me.lblPremTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblPremTotal.Location = New System.Drawing.Point(45, 60)
        Me.lblPremTotal.Name = "lblPremTotal"
        Me.lblPremTotal.Size = New System.Drawing.Size(22, 13)
        Me.lblPremTotal.TabIndex = 3
        Me.lblPremTotal.Text = "0.00"
        '
        'lbl3
        '
        Me.lbl3.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl3.Location = New System.Drawing.Point(50, 25)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(13, 29)
        Me.lbl3.TabIndex = 2
        Me.lbl3.Text = "0"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.lblBusTotal)
        Me.GroupControl3.Controls.Add(Me.lbl2)
        Me.GroupControl3.Location = New System.Drawing.Point(126, 29)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(112, 81)
        Me.GroupControl3.TabIndex = 1
        Me.GroupControl3.Text = "Business Class"
        '
        'lblBusTotal
        '
        Me.lblBusTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblBusTotal.Location = New System.Drawing.Point(45, 60)
        Me.lblBusTotal.Name = "lblBusTotal"
        Me.lblBusTotal.Size = New System.Drawing.Size(22, 13)
        Me.lblBusTotal.TabIndex = 2
        Me.lblBusTotal.Text = "0.00"
        '
        'lbl2
        '
        Me.lbl2.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl2.Location = New System.Drawing.Point(50, 25)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(13, 29)
        Me.lbl2.TabIndex = 1
        Me.lbl2.Text = "0"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblFirstTotal)
        Me.GroupControl2.Controls.Add(Me.lbl1)
        Me.GroupControl2.Location = New System.Drawing.Point(8, 29)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(112, 81)
        Me.GroupControl2.TabIndex = 0
        Me.GroupControl2.Text = "1st Class"
        '
        'lblFirstTotal
        '
        Me.lblFirstTotal.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblFirstTotal.Location = New System.Drawing.Point(45, 60)
        Me.lblFirstTotal.Name = "lblFirstTotal"
        Me.lblFirstTotal.Size = New System.Drawing.Size(22, 13)
        Me.lblFirstTotal.TabIndex = 1
        Me.lblFirstTotal.Text = "0.00"
        '
        'lbl1
        '
        Me.lbl1.Appearance.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl1.Location = New System.Drawing.Point(50, 25)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(13, 29)
        Me.lbl1.TabIndex = 0
        Me.lbl1.Text = "0"
        '
        'cboClass
        '
        Me.cboClass.FormattingEnabled = True
        Me.cboClass.Items.AddRange(New Object() {"1 Class (Economy Only)", "2 Class (Economy & Prem Econ)", "3 Class (Business, Prem, Econ)", "4 Class (1st, Bus, Prem, Econ)", "Custom"})
        Me.cboClass.Location = New System.Drawing.Point(65, 12)
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Size = New System.Drawing.Size(182, 21)
        Me.cboClass.TabIndex = 49
        Me.cboClass.Text = "1 Class (Economy Only)"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(29, 13)
        Me.LabelControl4.TabIndex = 50
        Me.LabelControl4.Text = "Class:"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(486, 170)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(110, 40)
        Me.SimpleButton1.TabIndex = 51
        Me.SimpleButton1.Text = "Ok"
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton2.Location = New System.Drawing.Point(361, 170)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(110, 40)
        Me.SimpleButton2.TabIndex = 52
        Me.SimpleButton2.Text = "Cancel"
        '
        'frmFleetChangeSeating
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(605, 218)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.cboClass)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFleetChangeSeating"
        Me.Text = "Change Aircraft Seating Configuration"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalFare As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTotalSeats As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblEcoTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblPremTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblBusTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblFirstTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lbl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboClass As System.Windows.Forms.ComboBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
End Class
