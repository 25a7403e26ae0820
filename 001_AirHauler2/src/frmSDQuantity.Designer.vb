<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSDQuantity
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
      Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSDQuantity))
      Me.Label1 = New System.Windows.Forms.Label()
      Me.lblMin = New System.Windows.Forms.Label()
      Me.lblMax = New System.Windows.Forms.Label()
      Me.track1 = New DevExpress.XtraEditors.TrackBarControl()
      Me.lblValue = New System.Windows.Forms.Label()
      Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
      Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
      Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
      CType(Me.track1, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.track1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Location = New System.Drawing.Point(12, 18)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(105, 13)
      Me.Label1.TabIndex = 0
      Me.Label1.Text = "Generic Text Label 1"
      '
      'lblMin
      '
      Me.lblMin.AutoSize = True
      Me.lblMin.Location = New System.Drawing.Point(12, 58)
      Me.lblMin.Name = "lblMin"
      Me.lblMin.Size = New System.Drawing.Size(23, 13)
      Me.lblMin.TabIndex = 1
      Me.lblMin.Text = "Min"
      '
      'lblMax
      '
      Me.lblMax.AutoSize = True
      Me.lblMax.Location = New System.Drawing.Point(415, 58)
      Me.lblMax.Name = "lblMax"
      Me.lblMax.Size = New System.Drawing.Size(27, 13)
      Me.lblMax.TabIndex = 2
      Me.lblMax.Text = "Max"
      '
      'track1
      '
      Me.track1.EditValue = Nothing
      Me.track1.Location = New System.Drawing.Point(75, 48)
      Me.track1.Name = "track1"
      Me.track1.Size = New System.Drawing.Size(332, 45)
      Me.track1.TabIndex = 3
      '
      'lblValue
      '
      Me.lblValue.AutoSize = True
      Me.lblValue.Location = New System.Drawing.Point(177, 96)
      Me.lblValue.Name = "lblValue"
      Me.lblValue.Size = New System.Drawing.Size(37, 13)
      Me.lblValue.TabIndex = 4
      Me.lblValue.Text = "Value:"
      '
      'SimpleButton1
      '
      Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.OK
      Me.SimpleButton1.Location = New System.Drawing.Point(376, 125)
      Me.SimpleButton1.Name = "SimpleButton1"
      Me.SimpleButton1.Size = New System.Drawing.Size(99, 37)
      Me.SimpleButton1.TabIndex = 5
      Me.SimpleButton1.Text = "Ok"
      '
      'SimpleButton2
      '
      Me.SimpleButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
      Me.SimpleButton2.Location = New System.Drawing.Point(12, 125)
      Me.SimpleButton2.Name = "SimpleButton2"
      Me.SimpleButton2.Size = New System.Drawing.Size(99, 37)
      Me.SimpleButton2.TabIndex = 6
      Me.SimpleButton2.Text = "Cancel"
      '
      'SpinEdit1
      '
      Me.SpinEdit1.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
      Me.SpinEdit1.Location = New System.Drawing.Point(220, 93)
      Me.SpinEdit1.Name = "SpinEdit1"
      Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
      Me.SpinEdit1.Size = New System.Drawing.Size(113, 20)
      Me.SpinEdit1.TabIndex = 7
      '
      'frmSDQuantity
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.ClientSize = New System.Drawing.Size(487, 174)
      Me.Controls.Add(Me.SpinEdit1)
      Me.Controls.Add(Me.SimpleButton2)
      Me.Controls.Add(Me.SimpleButton1)
      Me.Controls.Add(Me.lblValue)
      Me.Controls.Add(Me.track1)
      Me.Controls.Add(Me.lblMax)
      Me.Controls.Add(Me.lblMin)
      Me.Controls.Add(Me.Label1)
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.Name = "frmSDQuantity"
      Me.Text = "frmSDQuantity"
      CType(Me.track1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.track1, System.ComponentModel.ISupportInitialize).EndInit()
      CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)
      Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents track1 As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents lblValue As System.Windows.Forms.Label
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
End Class
