' Lets the player move money from their personal cash into the account of the virtual airline
' company whose id is passed to the constructor. Loading shows the current personal balance and
' stores it as the upper limit for the amount editor. The transfer button takes the personal cash
' first, then credits the company, and gives the money back if that credit fails.
Imports DevExpress.XtraEditors

Public Class frmDepositIntoVA
    ''' <summary>
    ''' Set only on load, so it is not updated if personal cash changes while the dialog is open.
    ''' </summary>
    Dim max As Double = 0
    Dim CompanyID As Integer = 0
    Private Sub frmDepositIntoVA_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        lblBalance.Text = FormatCurrency(player_getCash())
        max = player_getCash()

    End Sub

    ''' <summary>
    ''' Keeps the entered amount between zero and the loaded balance, e.g. 500 becomes 300 when the
    ''' balance is 300.
    ''' </summary>
    Private Sub CalcEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles CalcEdit1.EditValueChanged
        If CalcEdit1.Value < 0 Then
            CalcEdit1.Value = 0
        End If
        If CalcEdit1.Value > max Then
            CalcEdit1.Value = max
        End If

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim bal As Double = 0
        bal = CalcEdit1.Value
        If bal < 0 Then bal = 0
        ' A zero amount does nothing and leaves the dialog open.
        If bal > 0 Then

            ' Deducting before crediting means a failed deduction stops the transfer before the
            ' company gets anything.
            If player_deduct_cash(bal) = False Then
                XtraMessageBox.Show("Cancelled - Not enough cash in Personal Account!", "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub

            End If
            Dim s As New VA_OwnCompany(CompanyID)
            Dim p As New Player()
            Dim Result = False
            Result = s.add_cash(bal, "Deposit from " & p.VAUserName)
            If Result = True Then
                finance_add_entry(bal, TransactionTypes.DepositFromPersonalAccount, "Payment to VA: " & s.Name)
                myMainForm.populate_cash()

            Else
                ' A failed company credit returns the amount to personal cash, and no finance
                ' entry is written.
                player_add_cash(bal)
            End If
            If Result = True Then
                XtraMessageBox.Show(FormatCurrency(bal) & " transferred to Virtual Airline", "Transfer Completed", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                MessageBox("Unable to complete transfer.  You have been refunded!")
            End If
            ' Reached after both success and refund, so the caller gets OK either way.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If
    End Sub

    Public Sub New(ByVal VACompanyId As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        CompanyID = VACompanyId
    End Sub

    Private Sub LabelControl1_Click(sender As Object, e As EventArgs) Handles LabelControl1.Click

    End Sub

    Private Sub LabelControl2_Click(sender As Object, e As EventArgs) Handles LabelControl2.Click

    End Sub

    Private Sub LabelControl3_Click(sender As Object, e As EventArgs) Handles LabelControl3.Click

    End Sub

    Private Sub lblBalance_Click(sender As Object, e As EventArgs) Handles lblBalance.Click

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

    End Sub
End Class
