''' <summary>
''' Dialog for repaying part of a loan's capital or settling the whole loan, with the loan rebuilt
''' from the stored id on load and again on payment. When CheckEdit1 is ticked, the amount entered
''' is repaid, the loan is saved, and it is deleted if its capital reaches zero. Otherwise, capital
''' plus settlement fee is paid and the loan is deleted. A successful payment deducts company cash,
''' adds a negative finance entry and returns OK, while the trackbar and calculator editor keep each
''' other in step.
''' </summary>
Public Class frmPayLoan
    ''' <summary>
    ''' Set once by the constructor, so it must be in place before Load or the pay button run.
    ''' </summary>
    Dim myLoanId As Integer
    Private Sub frmPayLoan_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load the loan

        Dim Loan As New Loan(myLoanId)

        ' max repayment is CapitalAmount
        TrackBarControl1.Properties.Minimum = 0
        ' CInt rounds, so capital 1500.6 gives a maximum of 1501; the pay handler still limits the
        ' amount to the exact capital.
        TrackBarControl1.Properties.Maximum = CInt(Loan.CapitalAmount)


        ' Labels

        lblCapitalOutstanding.Text = FormatCurrency(Loan.CapitalAmount, 2) & " Capital Amount"
        lblToSettle.Text = FormatCurrency(Loan.CapitalAmount + Loan.SettlementFee, 2) & " To Settle"

        ' Setting the editor fires its change handler, which moves the trackbar back to 0.
        CalcEdit1.Value = 0

    End Sub

    Public Sub New(LoanId As Integer)

        ' This call is required by the designer.
        InitializeComponent()


        myLoanId = LoanId

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim Loan As New Loan(myLoanId)
        Dim Total As Double

        If CheckEdit1.Checked = True Then

            ' Clamps the amount into 0..capital, so capital 1000 with 1200 entered pays 1000.
            If CalcEdit1.Value < 0 Then CalcEdit1.Value = 0
            If CalcEdit1.Value > Loan.CapitalAmount Then CalcEdit1.Value = Loan.CapitalAmount

            Dim Paid As Double = CalcEdit1.Value

            Dim result As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Pay " & FormatCurrency(CalcEdit1.Value, 2) & "?", "Make Payment", MessageBoxButtons.OKCancel)

            If result = DialogResult.OK Then

                ' Capital is lowered only in memory; if the cash deduction below fails, Save is
                ' never called and the stored loan stays unchanged.
                Loan.CapitalAmount -= CalcEdit1.Value

                If Loan.CapitalAmount < 0 Then Loan.CapitalAmount = 0

                ' deduct cash from company
                If Company_Deduct_Cash(CalcEdit1.Value) = False Then
                    DevExpress.XtraEditors.XtraMessageBox.Show("You do not have enough cash to pay this amount!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If

                If Loan.Save Then

                    ' The negative amount records money leaving the company.
                    finance_add_entry(CalcEdit1.Value * -1, TransactionType.b_LoanRepayment, "Loan Capital Repayment", Now, 0, False, 1)

                    ' Show message
                    DevExpress.XtraEditors.XtraMessageBox.Show("Repayment Made Successfully!", "Repayment Made", MessageBoxButtons.OK, MessageBoxIcon.Information)


                    ' IF CAPITAL AMOUNT IS ZERO THEN DELETE LOAN

                    If Loan.CapitalAmount = 0 Then
                        MessageBox("There is no Captial Amount remaining on this Loan, and it has now been settled.", "Loan Settled", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Loan.Delete()
                    End If

                    ' Returning OK closes the dialog when it is shown modally.
                    Me.DialogResult = Windows.Forms.DialogResult.OK
                End If

            End If

        Else

            ' Same total shown in the "To Settle" label at load.
            Total = Loan.CapitalAmount + Loan.SettlementFee

            Dim result2 As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Pay " & FormatCurrency(Total, 2) & " to settle this loan?", "Make Payment", MessageBoxButtons.OKCancel)

            If result2 = DialogResult.OK Then

                ' delete the loan, no need to update the Capital amount to 0

                ' deduct cash from company
                If Company_Deduct_Cash(Total) = True Then
                    ' The loan is deleted only after the cash has been deducted.
                    Loan.Delete()
                Else
                    DevExpress.XtraEditors.XtraMessageBox.Show("You do not have enough cash to pay this amount!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If


                finance_add_entry(Total * -1, TransactionType.b_LoanRepayment, "Loan Settlement Repayment", Now, 0, False, 1)

                ' Show message
                DevExpress.XtraEditors.XtraMessageBox.Show("Repayment Made Successfully!  The loan is settled!", "Repayment Made", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.DialogResult = Windows.Forms.DialogResult.OK

            End If

        End If
    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        ' The trackbar and editor mirror each other through these two handlers.
        CalcEdit1.Value = TrackBarControl1.Value
    End Sub

    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        ' CInt rounds to the nearest integer, with halves going to the even number, so 250.5 gives
        ' 250 and 251.5 gives 252.
        TrackBarControl1.Value = CInt(CalcEdit1.Value)
    End Sub
End Class
