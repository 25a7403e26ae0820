' Lets the player buy fuel for the base identified by the ICAO code given to the constructor. On
' load, and again whenever the fuel type changes, populate_parameters reads the base's storage
' capacity and its JetA1 and 100LL stock. It then limits the trackbar to the free space and looks
' up the airport price for the selected type. Moving the trackbar recomputes the total and turns
' it red when it exceeds cash. Confirming checks affordability, adds the amount to the matching
' stock column, deducts the cash, logs a finance entry and closes with OK.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Public Class frmSDBuyFuel
    Private myICAO As String

    ''' <summary>
    ''' 1 selects JetA1 and any other value selects 100LL, for both price lookup and the column
    ''' updated.
    ''' </summary>
    Private myFuelType As Integer = 1
    Private myFuelPrice As Double
    Private myCurrentCapacity As Double = 0.0
    Private myMaxCapacity As Double = 0.0
    Private myJetA1Current As Double = 0.0
    Private my100LLCurrent As Double = 0.0
    Private myTotalAmount As Double = 0.0
    Private myTotalPrice As Double = 0.0
    ''' <summary>
    ''' Cash is read once, when the form is created, so the red warning compares against that
    ''' snapshot.
    ''' </summary>
    Private playerCash As Double = Company_get_cash()
    Private myColor As Color

    Private Sub frmSDBuyFuel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtICAOLabel.Text = myICAO
        ' The label's original colour is kept so it can be restored when the total becomes
        ' affordable again.
        myColor = Me.lblTotalPrice.ForeColor
        Call populate_parameters()
    End Sub

    Public Sub New(ICAO As String)
        MyBase.New()
        InitializeComponent()
        ' Stored before Load runs, because Load and populate_parameters both read it.
        myICAO = ICAO
    End Sub


    Public Sub populate_parameters()
        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim mycommand As New SQLiteCommand("SELECT * FROM Base WHERE BaseICAO = :BaseICAO", myConnection)
        mycommand.Parameters.AddWithValue("BaseICAO", myICAO)
        Dim MYREADER As SQLiteDataReader = mycommand.ExecuteReader()
        ' Only the first row matching the ICAO is used.
        MYREADER.Read()
        myMaxCapacity = MYREADER("BaseFuelStorage")


        Dim xxx = MYREADER("BaseFuelCurrent_JetA1")
        ' A NULL stock column counts as zero fuel.
        If IsDBNull(xxx) = False Then
            myJetA1Current = xxx
        Else
            myJetA1Current = 0.0
        End If
        xxx = MYREADER("BaseFuelCurrent_100LL")
        If IsDBNull(xxx) = False Then
            my100LLCurrent = xxx
        Else
            my100LLCurrent = 0.0
        End If


        ' Both fuel types share one storage pool: with storage 1000, JetA1 300 and 100LL 200, the
        ' slider can reach 500.
        myCurrentCapacity = myJetA1Current + my100LLCurrent

        Me.TrackBarControl1.Properties.Minimum = 0
        ' CInt rounds fractional free space to a whole number of gallons.
        Me.TrackBarControl1.Properties.Maximum = CInt(myMaxCapacity - myCurrentCapacity)
        ' Changing fuel type restarts the selection at zero.
        Me.TrackBarControl1.Value = 0

        MYREADER.Close()
        myConnection.Close()

        If myFuelType = 1 Then
            myFuelPrice = Airport_get_JetA_Price_USG(myICAO)
        Else
            myFuelPrice = Airport_Get_100LL_Price_USG(myICAO)
        End If

        Me.lblFuelPrice.Text = FormatCurrency(myFuelPrice)

        If myFuelType = 1 Then
            Me.lblCurrentStock.Text = FormatNumber(myJetA1Current, 2) & " USG"
        Else
            Me.lblCurrentStock.Text = FormatNumber(my100LLCurrent, 2) & " USG"
        End If


        Me.lblTotalCapacity.Text = FormatNumber(myMaxCapacity - myCurrentCapacity) & " USG"

        Me.lblRemainingCapacity.Text = FormatNumber(myMaxCapacity - myCurrentCapacity - Me.TrackBarControl1.Value) & " USG"

        Me.lblPurchaseAmount.Text = FormatNumber(Me.TrackBarControl1.Value) & " USG"
        Me.lblFuelPrice.Text = FormatCurrency(myFuelPrice) & " USG"
    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged

        Me.lblRemainingCapacity.Text = FormatNumber(myMaxCapacity - myCurrentCapacity - Me.TrackBarControl1.Value) & " USG"
        Me.lblPurchaseAmount.Text = FormatNumber(Me.TrackBarControl1.Value) & " USG"
        Me.lblTotalPrice.Text = FormatCurrency(myFuelPrice * Me.TrackBarControl1.Value, 2)
        ' Kept for the purchase button; for example, 200 USG at 5.50 gives 1100.
        myTotalPrice = myFuelPrice * Me.TrackBarControl1.Value
        If (myFuelPrice * TrackBarControl1.Value) > playerCash Then
            Me.lblTotalPrice.ForeColor = Color.Red
        Else
            Me.lblTotalPrice.ForeColor = myColor
        End If

    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        ' Any text other than "JetA1" selects 100LL.
        If Me.ComboBoxEdit1.Text = "JetA1" Then
            myFuelType = 1
        Else
            myFuelType = 2
        End If
        populate_parameters()
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' myTotalPrice stays zero until the trackbar is moved.
        If Company_Can_Afford(myTotalPrice) = False Then
            XtraMessageBox.Show("You cannot afford this amount of fuel!", "Not enough cash", MessageBoxButtons.OK)
            Exit Sub
        End If

        Dim FuelToUpdate As String = ""
        Dim fueltype As String = ""
        If myFuelType = 1 Then
            ' Only the ICAO is bound as a parameter, and the integer slider amount is concatenated
            ' into the SQL.
            FuelToUpdate = "UPDATE Base SET BaseFuelCurrent_JetA1 = (BaseFuelCurrent_JetA1 + " & Me.TrackBarControl1.Value.ToString & ") WHERE BaseICAO = :BaseICAO"
            fueltype = "JetA1"
        Else
            FuelToUpdate = "UPDATE Base SET BaseFuelCurrent_100LL = (BaseFuelCurrent_100LL + " & Me.TrackBarControl1.Value.ToString & ") WHERE BaseICAO = :BaseICAO"
            fueltype = "100LL"
        End If

        Dim myConnection4 As New SQLiteConnection(myPlayerConnectionString)
        myConnection4.Open()
        Dim myCommand4 As New SQLiteCommand(FuelToUpdate, myConnection4)
        myCommand4.Parameters.AddWithValue("BaseICAO", myICAO)
        myCommand4.ExecuteNonQuery()
        myConnection4.Close()

        Call Company_Deduct_Cash(myTotalPrice)
        ' The amount is negated so the purchase is recorded as an outflow.
        Call finance_add_entry(myTotalPrice * -1, 2, myICAO & " - Purchase " & fueltype & ": " & Me.TrackBarControl1.Value.ToString & " USG", Date.MinValue, 0, False, 1)

        ' Setting DialogResult closes the form when it is shown modally.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
