' Lets the player pick a loan amount with a track bar and a numeric editor that are kept in step,
' capped at the limit from Banking_CalcLoanlLimit. Each change refreshes the total and the monthly
' repayment labels. On confirmation the form builds and saves a Loan, credits the company cash,
' writes a finance log entry and closes with OK.
Imports DevExpress.XtraEditors

Public Class frmSvcsBanking

    Dim myLimit As Double = 0

    Private Sub frmSvcsBanking_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblAmount.Text = lblAmount.Text & FormatCurrency(Banking_CalcLoanlLimit(), 0) & " at " & FormatNumber(Banking_InterestRate(), 2) & "%"

        tbAmount.Properties.Maximum = 50000
        tbAmount.Properties.Minimum = 20000

        myLimit = Banking_CalcLoanlLimit()

        ' The 50000/20000 bounds set above are replaced here, so the bar runs from zero to the
        ' computed limit.
        tbAmount.Properties.Maximum = myLimit
        tbAmount.Properties.Minimum = 0

        ' reset values
        tbAmount.Value = 0
        ' Setting this to zero fires the ceAmount handler. With a positive limit, that handler
        ' raises the value to 20000, so the form opens at 20000 rather than 0.
        ceAmount.Value = 0

    End Sub

    Private Sub tbAmount_EditValueChanged(sender As Object, e As EventArgs) Handles tbAmount.EditValueChanged

        ceAmount.Value = tbAmount.Value

        ' update labels 
        lblTotalAmount.Text = FormatCurrency(tbAmount.Value, 0)
        lblRepayment.Text = FormatCurrency(calc_repayment(tbAmount.Value), 0)

    End Sub

    Private Sub ceAmount_EditValueChanged(sender As Object, e As EventArgs) Handles ceAmount.EditValueChanged

        ' Values above the limit are clamped to it, and values below 20000 are raised to 20000
        ' when the limit is positive.
        If Convert.ToDouble(ceAmount.Value) > myLimit Then
            ceAmount.Value = myLimit
        End If

        If ceAmount.Value < 20000 And myLimit > 0 Then
            ceAmount.Value = 20000
        End If

        ' Convert.ToInt32 rounds any fraction before the value is copied back to the bar.
        tbAmount.Value = Convert.ToInt32(ceAmount.Value)

        ' update labels 
        lblTotalAmount.Text = FormatCurrency(tbAmount.Value, 0)
        lblRepayment.Text = FormatCurrency(calc_repayment(tbAmount.Value), 0)

    End Sub

    Public Function calc_repayment(ByVal myamount As Object) As Integer

        Dim merg As Integer

        ' Annual interest divided by 12, stored as an Integer. For example, 30000 at 6.5% gives
        ' 300 × 6.5 / 12 = 162.5, which rounds to 162.
        merg = ((myamount / 100) * Banking_InterestRate()) / 12

        Return merg

    End Function

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        If tbAmount.Value > myLimit Then tbAmount.Value = myLimit

        ' A zero amount leaves without any message.
        If tbAmount.Value = 0 Then
            Exit Sub
        End If


        Dim result As DialogResult

        ' confirm that the user wants to take out this loan
        result = XtraMessageBox.Show("Are you sure you want to take out this loan?", "Take out Loan?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If result = DialogResult.No Then
            Exit Sub
        End If

        ' take out loan
        Dim myLoan As New Loan()
        myLoan.CapitalAmount = tbAmount.Value
        myLoan.MonthlyRepayment = calc_repayment(tbAmount.Value)
        myLoan.InterestRate = Banking_InterestRate()
        myLoan.Bank = 1
        myLoan.Type = 1
        myLoan.StartDate = Now()
        ' The first repayment falls due one month after the start.
        myLoan.NextDate = Now.AddMonths(1)

        ' save loan
        If myLoan.Save() Then

            ' add cash
            Company_Add_Cash(myLoan.CapitalAmount)

            ' write entry to financial log
            finance_add_entry(myLoan.CapitalAmount, 7, "New Loan - Capital Payment", Now, 0, False, 1)

            ' destroy 
            myLoan = Nothing

            XtraMessageBox.Show("Congratulations - your loan has been successfully authorised!", "Loan Issued", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Setting DialogResult closes the modal form.
            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If


    End Sub
End Class
