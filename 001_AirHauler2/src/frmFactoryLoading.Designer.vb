<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFactoryLoading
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFactoryLoading))
        Me.lblBaseIcao = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPartMoveFrom = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCapacity = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.lblAvail = New DevExpress.XtraEditors.LabelControl()
        Me.lblFactoryTotal = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnMoveFrom = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxControl2 = New DevExpress.XtraEditors.ListBoxControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ListBoxControl1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.lblBaseDetails = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.lblFactoryName = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblBaseIcao
        '
        Me.lblBaseIcao.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBaseIcao.Appearance.Options.UseFont = True
        Me.lblBaseIcao.Location = New System.Drawing.Point(98, 10)
        Me.lblBaseIcao.Name = "lblBaseIcao"
        Me.lblBaseIcao.Size = New System.Drawing.Size(42, 19)
        Me.lblBaseIcao.TabIndex = 12
        Me.lblBaseIcao.Text = "ICAO"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnPartMoveFrom)
        Me.GroupControl1.Controls.Add(Me.lblCapacity)
        Me.GroupControl1.Controls.Add(Me.LabelControl13)
        Me.GroupControl1.Controls.Add(Me.lblAvail)
        Me.GroupControl1.Controls.Add(Me.lblFactoryTotal)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.btnMoveFrom)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.ListBoxControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.ListBoxControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 64)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(618, 233)
        Me.GroupControl1.TabIndex = 10
        Me.GroupControl1.Text = "Transfer Commodities from/to airport/factory"
        '
        'btnPartMoveFrom
        '
        Me.btnPartMoveFrom.Location = New System.Drawing.Point(270, 113)
        Me.btnPartMoveFrom.Name = "btnPartMoveFrom"
        Me.btnPartMoveFrom.Size = New System.Drawing.Size(83, 26)
        Me.btnPartMoveFrom.TabIndex = 18
        Me.btnPartMoveFrom.Text = "< Part From"
        '
        'lblCapacity
        '
        Me.lblCapacity.Location = New System.Drawing.Point(81, 178)
        Me.lblCapacity.Name = "lblCapacity"
        Me.lblCapacity.Size = New System.Drawing.Size(72, 13)
        Me.lblCapacity.TabIndex = 17
        Me.lblCapacity.Text = "LabelControl12"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(16, 178)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl13.TabIndex = 16
        Me.LabelControl13.Text = "Capacity:"
        '
        'lblAvail
        '
        Me.lblAvail.Location = New System.Drawing.Point(81, 206)
        Me.lblAvail.Name = "lblAvail"
        Me.lblAvail.Size = New System.Drawing.Size(72, 13)
        Me.lblAvail.TabIndex = 15
        Me.lblAvail.Text = "LabelControl12"
        '
        'lblFactoryTotal
        '
        Me.lblFactoryTotal.Location = New System.Drawing.Point(408, 178)
        Me.lblFactoryTotal.Name = "lblFactoryTotal"
        Me.lblFactoryTotal.Size = New System.Drawing.Size(72, 13)
        Me.lblFactoryTotal.TabIndex = 14
        Me.lblFactoryTotal.Text = "LabelControl12"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(18, 206)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl8.TabIndex = 12
        Me.LabelControl8.Text = "Avail:"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(362, 178)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(28, 13)
        Me.LabelControl7.TabIndex = 11
        Me.LabelControl7.Text = "Total:"
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(270, 81)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(83, 26)
        Me.SimpleButton3.TabIndex = 9
        Me.SimpleButton3.Text = "Part To >"
        '
        'btnMoveFrom
        '
        Me.btnMoveFrom.Location = New System.Drawing.Point(270, 145)
        Me.btnMoveFrom.Name = "btnMoveFrom"
        Me.btnMoveFrom.Size = New System.Drawing.Size(83, 26)
        Me.btnMoveFrom.TabIndex = 8
        Me.btnMoveFrom.Text = "< Move From"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(270, 49)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(83, 26)
        Me.SimpleButton1.TabIndex = 7
        Me.SimpleButton1.Text = "Move To >"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(363, 30)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(51, 13)
        Me.LabelControl5.TabIndex = 6
        Me.LabelControl5.Text = "At Factory"
        '
        'ListBoxControl2
        '
        Me.ListBoxControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBoxControl2.Location = New System.Drawing.Point(363, 49)
        Me.ListBoxControl2.Name = "ListBoxControl2"
        Me.ListBoxControl2.Size = New System.Drawing.Size(243, 122)
        Me.ListBoxControl2.TabIndex = 5
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(14, 30)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl4.TabIndex = 4
        Me.LabelControl4.Text = "At Airport/Base"
        '
        'ListBoxControl1
        '
        Me.ListBoxControl1.Location = New System.Drawing.Point(14, 49)
        Me.ListBoxControl1.Name = "ListBoxControl1"
        Me.ListBoxControl1.Size = New System.Drawing.Size(243, 122)
        Me.ListBoxControl1.TabIndex = 3
        '
        'lblBaseDetails
        '
        Me.lblBaseDetails.Location = New System.Drawing.Point(14, 35)
        Me.lblBaseDetails.Name = "lblBaseDetails"
        Me.lblBaseDetails.Size = New System.Drawing.Size(68, 13)
        Me.lblBaseDetails.TabIndex = 9
        Me.lblBaseDetails.Text = "Airfield Details"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.Options.UseFont = True
        Me.LabelControl2.Location = New System.Drawing.Point(14, 10)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(66, 19)
        Me.LabelControl2.TabIndex = 8
        Me.LabelControl2.Text = "Airfield:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.Options.UseFont = True
        Me.LabelControl1.Location = New System.Drawing.Point(336, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(66, 19)
        Me.LabelControl1.TabIndex = 7
        Me.LabelControl1.Text = "Factory:"
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SimpleButton4.Location = New System.Drawing.Point(522, 303)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(108, 44)
        Me.SimpleButton4.TabIndex = 13
        Me.SimpleButton4.Text = "Ok"
        '
        'lblFactoryName
        '
        Me.lblFactoryName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFactoryName.Appearance.Options.UseFont = True
        Me.lblFactoryName.Location = New System.Drawing.Point(420, 12)
        Me.lblFactoryName.Name = "lblFactoryName"
        Me.lblFactoryName.Size = New System.Drawing.Size(42, 19)
        Me.lblFactoryName.TabIndex = 14
        Me.lblFactoryName.Text = "ICAO"
        '
        'frmFactoryLoading
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 354)
        Me.Controls.Add(Me.lblFactoryName)
        Me.Controls.Add(Me.SimpleButton4)
        Me.Controls.Add(Me.lblBaseIcao)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.lblBaseDetails)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFactoryLoading"
        Me.Text = "Factory Load/Unload"
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ListBoxControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListBoxControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblBaseIcao As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblCapacity As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAvail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblFactoryTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnMoveFrom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxControl2 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListBoxControl1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lblBaseDetails As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPartMoveFrom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFactoryName As DevExpress.XtraEditors.LabelControl
End Class
