''' <summary>
''' Form for starting a company: on load it fills the airport table and shows the player's cash, and
''' the find button lets the player pick an airport and see its costs.
''' </summary>
Public Class frmStartCompany

    Private Sub WelcomeWizardPage1_Click(sender As Object, e As EventArgs) Handles WelcomeWizardPage1.Click

    End Sub

    Private Sub frmStartCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.AirportTableAdapter.Fill(Me.StaticDataSet.Airport)
        lblCurrentCash.Text = FormatCurrency(player_getCash(), 2)

    End Sub

    Private Sub btnFind_Click(sender As Object, e As EventArgs) Handles btnFind.Click
        Dim FrmSD = New frmSDAirportChooser(True, False, False, 0, 0.0, "", False)
        FrmSD.StartPosition = FormStartPosition.CenterParent

        ' A cancelled dialog leaves the earlier code in place, so the labels below are refreshed
        ' for that code.
        If FrmSD.ShowDialog = Windows.Forms.DialogResult.OK Then
            cboICAO.EditValue = FrmSD.myICAO
        End If
        FrmSD.Dispose()

        ' Labels update only once a code is set, using the Airport built from that code.
        If cboICAO.EditValue <> "" Then
            Dim C As New Airport(cboICAO.EditValue.ToString)
            lblAirport.Text = C.Name
            lblOpeningCost.Text = FormatCurrency(C.OpeningCost, 2)
            lblMonthlyRental.Text = FormatCurrency(C.MonthlyRental, 2)
        End If

    End Sub

    Private Sub WizardPage2_Click(sender As Object, e As EventArgs) Handles WizardPage2.Click

    End Sub
End Class
