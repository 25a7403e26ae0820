' Dialog that lets the user choose a quantity between bounds given at construction, keeping a
' track bar and a spin editor in step and returning the track bar's value.
Imports DevExpress
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Public Class frmSDQuantity

  ' Variables
  Private myMin As Double = 0
  Private myMax As Double = 0

  ' Methods
  Public Sub New(min As Object, max As Object)

    InitializeComponent()

    ' The Object arguments are converted to Double here and applied to the controls only on Load.
    myMin = min
    myMax = max

  End Sub

  Public Function getQuantity() As Object

    Return Me.track1.Value

  End Function

  Private Sub frmSDQuantity_Load(sender As Object, e As EventArgs) Handles Me.Load

    Me.track1.Properties.Minimum = myMin
    Me.track1.Properties.Maximum = myMax

    Me.SpinEdit1.EditValue = myMin
    Me.track1.Value = myMin

    Me.lblMin.Text = myMin.ToString
    Me.lblMax.Text = myMax.ToString

  End Sub

  Private Sub track1_EditValueChanged(sender As Object, e As EventArgs) Handles track1.EditValueChanged

    Me.SpinEdit1.EditValue = track1.Value.ToString

  End Sub

  Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged

    ' Each editor mirrors its change to the other, so either can set what getQuantity returns.
    Me.track1.Value = Me.SpinEdit1.EditValue

  End Sub

End Class
