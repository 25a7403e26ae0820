Partial Public Class frmVA_Main
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' This runs while the close is still pending, before the window is gone. It never sets
    ''' e.Cancel, so it does not stop the close itself. Any other FormClosing handler that cancels
    ''' will leave the window open while isMyVAMainOpen already reads False.
    ''' </summary>
    Private Sub frmVA_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ' To ensure that the window is flagged as being closed.
        isMyVAMainOpen = False


    End Sub

End Class
