' Shows a form for selling fuel stock held at one player base, identified by the ICAO code passed
' to the constructor. On load and on each fuel-type change, populate_prices reads the base's JetA1
' and 100LL stock, limits the slider to the chosen type's whole-gallon stock and fetches that
' type's unit price. Moving the slider recomputes the sale total and the stock left after the
' sale. Selling subtracts the slider amount in the database, credits the company with the last
' computed total, writes a finance entry and closes the form with OK.
Imports Devart.Data.SQLite

Public Class frmSDSellFuel
    Private myICAO As String
    ''' <summary>
    ''' A value of 1 means JetA1 and any other value means 100LL; the combo handler sets 1 or 2, and
    ''' the form opens on JetA1.
    ''' </summary>
    Dim myFuelType As Integer = 1
    Dim myJetA1Current As Double = 0#
    Dim my100LLCurrent As Double = 0#
    Dim myJetA1Price As Double = 0#
    Dim my100LLPrice As Double = 0#
    Dim myFuelPrice As Double = 0#
    ''' <summary>
    ''' Set only in the slider handler, and this cached value is what the sell button credits and
    ''' logs.
    ''' </summary>
    Dim myTotalPrice As Double = 0#

    Private Sub frmSDSellFuel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtICAOLabel.Text = myICAO
        populate_prices()
    End Sub

    Sub New(ICAO As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myICAO = ICAO
    End Sub

    Public Sub populate_prices()
        Dim cnEE As New SQLiteConnection(myPlayerConnectionString)
        cnEE.Open()
        Dim sqlEE As String = "SELECT * FROM Base WHERE BaseICAO = :ICAO"
        Dim cmdEE As New SQLiteCommand(sqlEE, cnEE)
        cmdEE.Parameters.Add(New SQLiteParameter("ICAO", myICAO))
        Dim drEE As SQLiteDataReader
        drEE = cmdEE.ExecuteReader
        ' Only the first Base row with this ICAO is read.
        drEE.Read()
        Dim dbValue = drEE.Item("BaseFuelCurrent_JetA1")

        ' A NULL stock counts as zero gallons, which makes the slider's maximum 0.
        If Not IsDBNull(dbValue) Then
            myJetA1Current = CDbl(dbValue)
        Else
            myJetA1Current = 0.0
        End If

        dbValue = drEE.Item("BaseFuelCurrent_100LL")

        If Not IsDBNull(dbValue) Then
            my100LLCurrent = CDbl(dbValue)
        Else
            my100LLCurrent = 0.0
        End If

        TrackBarControl1.Properties.Minimum = 0

        If myFuelType = 1 Then
            ' The slider only takes whole gallons, so the stored stock is rounded down to form its
            ' upper limit.
            TrackBarControl1.Properties.Maximum = CInt(Math.Floor(myJetA1Current))
        Else
            TrackBarControl1.Properties.Maximum = CInt(Math.Floor(my100LLCurrent))
        End If

        ' Resets the chosen amount so a newly selected fuel type starts at zero gallons.
        TrackBarControl1.Value = 0

        drEE.Close()
        cnEE.Close()

        ' The unit price is fetched after the reader and connection are closed.
        If myFuelType = 1 Then
            myFuelPrice = Airport_get_JetA_Price_USG(myICAO)
        Else
            myFuelPrice = Airport_Get_100LL_Price_USG(myICAO)
        End If

        lblFuelPrice.Text = FormatCurrency(myFuelPrice)

        If myFuelType = 1 Then
            lblCurrentStock.Text = FormatNumber(myJetA1Current, 2) & " USG"
        Else
            lblCurrentStock.Text = FormatNumber(my100LLCurrent, 2) & " USG"
        End If

        lblSellAmount.Text = FormatNumber(TrackBarControl1.Value) & " USG"
        lblFuelPrice.Text = FormatCurrency(myFuelPrice) & " USG"
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        If ComboBoxEdit1.Text = "JetA1" Then
            myFuelType = 1
        Else
            myFuelType = 2
        End If

        populate_prices()
    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        lblSellAmount.Text = FormatNumber(TrackBarControl1.Value) & " USG"
        ' For example, a price of 5.50 with the slider at 200 gives a total of 1,100.00.
        lblTotalPrice.Text = FormatCurrency(myFuelPrice * TrackBarControl1.Value, 2)
        myTotalPrice = myFuelPrice * TrackBarControl1.Value
        If myFuelType = 1 Then
            ' Shows the stock left after the sale, e.g. 350.75 - 200 = 150.75 USG.
            lblCurrentStock.Text = FormatNumber(myJetA1Current - TrackBarControl1.Value, 2) & " USG"
        Else
            lblCurrentStock.Text = FormatNumber(my100LLCurrent - TrackBarControl1.Value, 2) & " USG"
        End If
    End Sub

    Private Sub btnSell_Click(sender As Object, e As EventArgs) Handles btnSell.Click
        Dim x = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to sell this fuel?", "Sell fuel?", MessageBoxButtons.YesNo)

        If x = Windows.Forms.DialogResult.Yes Then
            Dim fuelAmount As Double = TrackBarControl1.Value
            Dim sql As String = ""
            Dim fuelType As String = ""
            If myFuelType = 1 Then
                ' The subtraction runs inside the database, so the stored stock drops by the
                ' whole-gallon slider value from whatever is stored at that moment.
                sql = "UPDATE Base SET BaseFuelCurrent_JetA1 = (BaseFuelCurrent_JetA1 - " & TrackBarControl1.Value.ToString & ") WHERE BaseICAO = :ICAO"
                fuelType = "JetA1"
            Else
                sql = "UPDATE Base SET BaseFuelCurrent_100LL = (BaseFuelCurrent_100LL - " & TrackBarControl1.Value.ToString & ") WHERE BaseICAO = :ICAO"
                fuelType = "100LL"
            End If

            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            Dim cmd As SQLiteCommand
            Dim myRowsAffected As Integer = 0

            cn.Open()

            cmd = New SQLiteCommand(sql, cn)
            cmd.Parameters.Add(New SQLiteParameter("ICAO", myICAO))
            myRowsAffected = cmd.ExecuteNonQuery()

            cn.Close()

            'Actually credit payer's account
            Company_Add_Cash(myTotalPrice)

            ' Logs the negated total with a description such as "EGLL - Sell JetA1: 200 USG".
            finance_add_entry(myTotalPrice * -1, 2, myICAO & " - Sell " & fuelType & ": " & TrackBarControl1.Value.ToString & " USG", DateTime.MinValue, 0, False, 1)

            ' Closes a modally shown form with OK; answering No leaves the form open with nothing
            ' changed.
            Me.DialogResult = DialogResult.OK
        End If

    End Sub
End Class
