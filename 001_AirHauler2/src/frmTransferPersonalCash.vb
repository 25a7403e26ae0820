' Transfers money from the player's personal cash to the company account. Loading caps the entry
' at the current personal balance. The button deducts personal cash before crediting the company
' and logging both sides.
Imports DevExpress.XtraEditors

Public Class frmTransferPersonalCash
    Dim max As Double = 0
    Private Sub frmTransferPersonalCash_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBalance.Text = FormatCurrency(player_getCash)
        ' The cap is read once at load, so a later balance change is not reflected here.
        max = player_getCash()
    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        If CalcEdit1.Value < 0 Then CalcEdit1.Value = 0
        If CalcEdit1.Value > max Then CalcEdit1.Value = max
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim amount As Double = CalcEdit1.Value
        ' Deduction comes first, so if it fails nothing has been credited or logged yet.
        If player_deduct_cash(amount) Then
        Else
            XtraMessageBox.Show("Cancelled - Not enough cash in Personal Account!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        Company_Add_Cash(amount)
        finance_add_entry(amount, TransactionTypes.DepositFromPersonalAccount, "Payment from Personal Account", Now)
        ' The personal ledger gets the negated amount, so a 500 transfer is recorded as -500.
        Personal_finance_add_entry(amount * -1, 22, "Payment to Company Account", Now)

        myMainForm.populate_cash()


        XtraMessageBox.Show(FormatCurrency(amount) & " transferred to Company Account", "Transfer Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        DialogResult = DialogResult.OK

    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click

    End Sub
End Class
