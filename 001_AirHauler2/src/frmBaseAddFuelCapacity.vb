' Dialog for buying extra fuel storage at the base whose ICAO code is passed to the constructor.
' On load it reads the current storage and lets the slider run from that value up to 10000 times
' the airport size modifier. Each slider move recomputes the cost and the new capacity into fields
' that the button handler reads. The button checks the company can pay, deducts the cash, logs a
' finance entry, saves the new capacity to the Base table and closes with OK.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmBaseAddFuelCapacity

    Dim myicao As String
    Dim currentCapacity As Double
    Dim newCapacity As Double
    Dim cost As Double
    Private Sub frmBaseAddFuelCapacity_Load(sender As Object, e As EventArgs) Handles Me.Load
        currentCapacity = base_get_fuel_Storage(myicao)

        lblCurrentCapacity.Text = currentCapacity.ToString & " USG"

        TrackBarControl1.Properties.Minimum = CInt(currentCapacity)
        ' With a size modifier of 2, the maximum is 20000 USG.
        TrackBarControl1.Properties.Maximum = CInt(10000 * Airport_get_Size_modifier(myicao))
        lblMaxCapacity.Text = TrackBarControl1.Properties.Maximum.ToString & " USG"
        TrackBarControl1.Value = CInt(currentCapacity)

    End Sub
    Public Sub New(icao As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myicao = icao

    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        Dim costperG As Double
        costperG = Airport_get_Size_modifier(myicao) / 2

        ' Each gallon costs half the size modifier. With a modifier of 2, going from 5000 to 8000
        ' USG costs 3000, shown as 1,000 per 1000 USG. The slider's minimum is the current
        ' capacity, so the cost is never negative.
        cost = CInt((TrackBarControl1.Value - currentCapacity) * costperG)
        lblCost.Text = FormatCurrency(cost, 2) & " (" & FormatCurrency(costperG * 1000, 0) & " per 1000 USG)"

        newCapacity = TrackBarControl1.Value
        lblNewCapacity.Text = newCapacity.ToString & " USG"

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If Company_Can_Afford(cost) Then
        Else
            XtraMessageBox.Show("You cannot afford to upgrade your fuel storage by this amount!", "Not Enough Cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Company_Deduct_Cash(cost)
        ' The cost is logged as a negative amount, so the ledger shows it as money spent.
        finance_add_entry(cost * -1, 15, "Upgrade " & myicao & " fuel storage to " & newCapacity.ToString & " USG", Now, 0, False, 1)


        Using myConnection As New SQLiteConnection(myPlayerConnectionString)

        myConnection.Open()

        Dim CommandText As String = "UPDATE Base SET BaseFuelStorage = @newCap WHERE BaseICAO = @icao"

        Using cmd As New SQLiteCommand(CommandText, myConnection)

        cmd.Parameters.AddWithValue("@newCap", newCapacity)
        cmd.Parameters.AddWithValue("@icao", myicao)
        cmd.ExecuteNonQuery()
        End Using

        myConnection.Close()
        End Using

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
