' Moves money from a virtual airline company's cash into the player's personal account. Load shows
' the company balance for the id given to the constructor. The button first checks a PIN with the
' web service, then deducts from the company, and only after that succeeds credits the player,
' logs a finance entry and refreshes the main form's cash display.
Imports DevExpress.XtraEditors

Public Class frmWithdrawFromVA
    Dim max As Double = 0
    Dim companyId As Integer = 0
    Private Sub frmWithdrawFromVA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim myairline As New VA_OwnCompany(companyId)
        lblBalance.Text = FormatCurrency(myairline.Cash, 2)
        max = myairline.Cash
    End Sub
    Public Sub New(myCompanyId)
        ' This call is required by the designer.
        InitializeComponent()

        companyId = myCompanyId

    End Sub


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim myairline As New VA_OwnCompany(companyId)
        Dim myPlayer As New Player
        Dim myPin As String
        Dim frmPin As New frmPINCode

        frmPin.StartPosition = FormStartPosition.CenterParent
        If frmPin.ShowDialog = DialogResult.OK Then
            myPin = frmPin.code
            ' Semicolon-separated credentials and PIN, with each field followed by a semicolon.
            Dim str = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";" & myPin.ToString & ";"
            Dim result2 As String = post_text_to_web(VAURL & "VA/POST/CheckPIN.aspx", str.ToString)
            ' Any reply other than exactly "OK" is treated as a wrong PIN, and the method exits
            ' before any money moves.
            If result2 = "FALSE" Or result2 = "END" Or result2 = "ERROR" Or result2 = "LOCAL ERROR" Then
                XtraMessageBox.Show("Incorrect PIN - please try again!", "Pin incorrect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                frmPin.Dispose()

                Exit Sub
            Else
                If result2 = "OK" Then
                    frmPin.Dispose()
                Else
                    XtraMessageBox.Show("Incorrect PIN - please try again!", "Pin incorrect", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    frmPin.Dispose()
                    Exit Sub

                End If
            End If
        Else
            ' Cancelling the PIN dialog leaves DialogResult unset, so this form stays open.
            frmPin.Dispose()
            Exit Sub
        End If

        Dim l_amt As Double = CalcEdit1.Value
        ' The company deduction, which also carries the PIN, runs before the personal credit, so a
        ' failed deduction credits nothing.
        Dim myresult = myairline.deduct_cash(l_amt, "Withdrawl by " & myPlayer.VAUserName, "", myPin)
        If myresult = True Then

        Else

            XtraMessageBox.Show("Either not enough cash, you don't have permission, or an error occured!!", "Error occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' Setting DialogResult closes the modal form and reports Abort to the caller.
            DialogResult = DialogResult.Abort
            Exit Sub
        End If

        ' This runs only after a successful deduction.
        player_add_cash(l_amt)
        finance_add_entry(l_amt * 1, 17, "Payment To Personal Account from Virtual Airline", Now, 0, False, 1)
        myMainForm.populate_cash()

        XtraMessageBox.Show(FormatCurrency(l_amt, 2) & " transferred to Personal Account", "Transfer Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Setting OK closes the dialog after the transfer completes.
        DialogResult = DialogResult.OK

    End Sub

End Class
