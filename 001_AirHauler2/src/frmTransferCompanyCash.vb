''' <summary>
''' The ATM's other way: company cash to the personal account. Like frmTransferPersonalCash, the
''' dialog moves the cash and writes both ledgers itself; the caller only refreshes on OK.
''' </summary>
Public Class frmTransferCompanyCash
    Dim max As Double = 0
    Private Sub frmTransferCompanyCash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBalance.Text = FormatCurrency(Company_get_cash)
        ' A snapshot taken at load, so the overdraft that Company_Deduct_Cash allows is never
        ' drawn into the personal account.
        max = Company_get_cash()
    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        If CalcEdit1.Value < 0 Then CalcEdit1.Value = 0
        If CalcEdit1.Value > max Then CalcEdit1.Value = max
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim amount As Double = CalcEdit1.Value
        ' Deduct first, so a failed deduction leaves the personal balance and both ledgers
        ' untouched.
        If Company_Deduct_Cash(amount) = False Then
            XtraMessageBox.Show("Cancelled - Not enough cash in Company Account!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        player_add_cash(amount)
        finance_add_entry(amount * -1, 22, "Payment to Personal Account", Now)
        Personal_finance_add_entry(amount, 22, "Payment from Company Account", Now)

        myMainForm.populate_cash()

        XtraMessageBox.Show(FormatCurrency(amount) & " transferred to Personal Account", "Transfer Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        DialogResult = DialogResult.OK
    End Sub
End Class
