' Dialog that registers a new virtual airline company with a remote server and records the cash
' transfer locally. Loading fills the airport table and shows company cash, and the airport button
' picks the home airfield and shows its monthly rental. The create button validates the inputs,
' posts one semicolon-separated string, and changes local state only when the reply is numeric.
' Closing the form closes the airport adapter's connection.
Imports DevExpress.XtraEditors

Public Class frmNewVACompany
    Private Sub frmNewVACompany_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        AirportTableAdapter.Connection.Close()
    End Sub

    Private Sub frmNewVACompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The connection string has to be set before Fill runs, because Fill connects with it.
        AirportTableAdapter.Connection.ConnectionString = myStaticConnectionString
        AirportTableAdapter.Fill(StaticDataSet.Airport)
        lblCash.Text = "Company Cash: " & FormatCurrency(Company_get_cash)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' The checks run in order, so only the first missing field is reported.
        If txtCompany.Text = "" Then
            MessageBox("You must enter a Company Name!", "Missing Company Name!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf txtICAO.Text = "" Then
            MessageBox("You must choose a Home Airfield!", "Missing Home Airfield!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        ElseIf txtPin.Text = "" Then
            MessageBox("You must enter a Bank PIN number!", "Missing Pin Number!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If
        ' This check runs before the post, so an amount the company cannot afford never reaches
        ' the server.
        If Company_Can_Afford(calcCash.Value) = False Then
            XtraMessageBox.Show("You do not have enough Company Cash to transfer that amount!", "Not enough Company Cash", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim vaPlayer As New Player
        Dim vaHome As New Airport(txtICAO.Text)
        Dim postString As String = ""
        ' Fields are positional, each ended by ';', e.g. name;5000;player;userid;ICAO;pin;rental;.
        postString = txtCompany.Text & ";" & calcCash.Value.ToString & ";" & vaPlayer.Name & ";" & vaPlayer.VAUserId & ";" & txtICAO.Text & ";" & txtPin.Text & ";" & vaHome.MonthlyRental.ToString & ";"
        Dim result As String = post_text_to_web(VAURL & "VA/POST/AddVA.aspx", postString)

        Console.WriteLine(result)
        ' Only a numeric reply is taken as the new VA company id.
        If IsNumeric(result) Then
            ' The numeric reply becomes the new company id that is saved on the player.
            Dim VACompanyID As Integer = result
            vaPlayer.VACompanyID = VACompanyID
            vaPlayer.Save()
            ' Cash is deducted and logged only after the server accepted, e.g. a 5000 transfer
            ' records -5000.
            Company_Deduct_Cash(calcCash.Value)
            finance_add_entry(calcCash.Value * -1, 18, "Transfer to " & txtCompany.Text, DateTime.MinValue, 0, False, 1)
            XtraMessageBox.Show("Company Created!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Setting DialogResult closes the dialog, while both failure branches leave it open
            ' for another try.
            Me.DialogResult = Windows.Forms.DialogResult.OK
        ElseIf result = "ERROR: ALREADY EXISTS" Then
            XtraMessageBox.Show("There is already a company with this name, please change your Company Name and try again!", "Already Exists!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            XtraMessageBox.Show("User already exists, or an error occured!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        ' The chooser is disposed on both the cancel and OK paths.
        Dim dlg As New frmSDAirportChooser(False, True, False, 0, 0, "", False)
        dlg.StartPosition = FormStartPosition.CenterParent
        Dim diaresult As DialogResult = dlg.ShowDialog()
        If diaresult = Windows.Forms.DialogResult.OK Then

        Else
            dlg.Dispose()
            Exit Sub
        End If
        Dim chosenICAO As String = dlg.myICAO
        dlg.Dispose()
        ' An empty choice leaves the earlier airfield and rental label unchanged.
        If chosenICAO = "" Then Exit Sub
        Dim chosenAirport As New Airport(chosenICAO)
        lblMonthlyRental.Text = "Monthly Rental: " & FormatNumber(chosenAirport.MonthlyRental)

        txtICAO.Text = chosenICAO
    End Sub
End Class
