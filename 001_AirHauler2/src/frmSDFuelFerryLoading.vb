' Lets the player load fuel into an aircraft as cargo. In mode 0 the fuel is bought at the
' airport's price, and in mode 1 it is drawn free from the company base's stock. The constructor
' stores the mode, airport, fleet id and an amount of fuel already reserved. Load then works out
' capacity, availability and price, and the trackbar handler keeps the chosen amount and its cost
' current. The button click pays or deducts base stock, then adds the pounds to the fleet's
' unassigned fuel cargo row for that type, or inserts a new row.
Imports Devart.Data.SQLite

Public Class frmSDFuelFerryLoading
    ''' <summary>
    ''' A value of 1 means 100LL and any other value means JetA1. It selects the conversion factor,
    ''' the commodity id and the base fuel column.
    ''' </summary>
    Private myType As Integer = 0
    Private myICAO As String = ""
    ''' <summary>
    ''' 0 buys fuel at the airport price; 1 takes it from the company base at no cost.
    ''' </summary>
    Private myMode As Integer = 0
    Private myFleetId As Integer = 0
    Private myPricePerLBS As Double = 0
    ''' <summary>
    ''' Cargo capacity left after FuelToLoadLbs is subtracted; this is the upper limit for the
    ''' trackbar value.
    ''' </summary>
    Private myAircraftCargoCapacity As Double = 0
    Private myFuelAvailableLBS As Double = 0
    Private myFuelAvailableUSG As Double = 0

    Private myCost As Double = 0
    Private myAmountLBS As Double = 0

    ''' <summary>
    ''' Pounds per US gallon for the fuel type, set in Load. Every USG figure on the form is pounds
    ''' divided by this value, so Load must run before the other handlers.
    ''' </summary>
    Private fuelMod = 0
    Private FuelToLoadLbs As Double = 0

    Private Sub frmSDFuelFerryLoading_Load(sender As Object, e As EventArgs) Handles Me.Load
        'get fuel type
        myType = fleet_get_fuel_type(myFleetId)

        'get cargo capacity
        myAircraftCargoCapacity = fleet_Get_Cargo_Capacity(myFleetId) - FuelToLoadLbs

        ' For example, 602 lbs of 100LL / 6.02 gives 100 USG, and 670 lbs of JetA1 / 6.7 also
        ' gives 100 USG.
        If myType = 1 Then
            fuelMod = 6.02
        Else
            fuelMod = 6.7
        End If

        ' At the airport, availability is limited only by remaining capacity. For example, a
        ' capacity of 2000 lbs with FuelToLoad 500 gives 1500 lbs, which is about 223.88 USG of
        ' JetA1.
        If myMode = 0 Then 'base fuel 
            'fuel price per lb
            myPricePerLBS = Airport_Get_Fuel_Price_Lbs(myICAO, myType)

            'fuel available lbs
            myFuelAvailableLBS = myAircraftCargoCapacity

            'fuel availabme usg
            myFuelAvailableUSG = myAircraftCargoCapacity / fuelMod

        Else 'company fuel
            ' Base fuel costs nothing. Its stock is held in USG and converted to pounds here, and
            ' it may exceed the aircraft's capacity.
            myPricePerLBS = 0

            myFuelAvailableUSG = base_get_fuel_current(myICAO, myType)
            myFuelAvailableLBS = myFuelAvailableUSG * fuelMod

        End If

        'set up trackbar control
        With TrackBarControl1
            .Properties.Minimum = 0
            .Value = 0
            ' The trackbar works in whole pounds, so CInt rounds the available weight.
            .Properties.Maximum = CInt(myFuelAvailableLBS)
        End With
        lblAvailableQuantity.Text = FormatNumber(myFuelAvailableLBS, 2) & " lbs / " & FormatNumber(myFuelAvailableUSG, 2) & " USG"
        lblCapacity.Text = FormatNumber((myAircraftCargoCapacity - TrackBarControl1.Value), 2) & " lbs / " & FormatNumber((myAircraftCargoCapacity - TrackBarControl1.Value) / fuelMod, 2) & " USG"
        lblAmount.Text = TrackBarControl1.Value.ToString & " lbs / " & "0 USG"
        lblCost.Text = FormatCurrency(0, 2)
    End Sub

    Public Sub New(ByVal mode As Integer, ByVal icao As String, ByVal fleetid As Integer, Optional ByVal FuelToLoad As Double = 0)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myMode = mode
        myICAO = icao
        myFleetId = fleetid

        FuelToLoadLbs = FuelToLoad
    End Sub

    Private Sub TrackBarControl1_EditValueChanged(sender As Object, e As EventArgs) Handles TrackBarControl1.EditValueChanged
        ' In base mode the trackbar maximum can be larger than the aircraft's remaining capacity,
        ' so the value is held down to that capacity.
        If TrackBarControl1.Value > myAircraftCargoCapacity Then 'check we can carry this much
            TrackBarControl1.Value = myAircraftCargoCapacity
        End If

        'get amount
        myAmountLBS = TrackBarControl1.Value

        lblAvailableQuantity.Text = FormatNumber(myFuelAvailableLBS, 2) & " lbs / " & FormatNumber(myFuelAvailableUSG, 2) & " USG"
        lblCapacity.Text = FormatNumber((myAircraftCargoCapacity - TrackBarControl1.Value), 2) & " lbs / " & FormatNumber((myAircraftCargoCapacity - TrackBarControl1.Value) / fuelMod, 2) & " USG"
        lblAmount.Text = TrackBarControl1.Value.ToString & " lbs / " & FormatNumber(myAmountLBS / fuelMod, 2) & " USG"

        'get cost
        myCost = myPricePerLBS * TrackBarControl1.Value

        ' The button click charges myCost. In base mode it is always 0 because Load set the price
        ' to zero.
        lblCost.Text = FormatCurrency(myCost, 2)
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim strDescription As String = ""
        Dim strFuelType As String = ""
        Dim AmountUSG As Double = 0

        If myType = 1 Then
            strFuelType = "100LL"
        Else
            strFuelType = "JetA1"
        End If

        ' Gallons are rounded to a whole number for the description and the base deduction, while
        ' the cargo row gets the exact pounds. For example, 1000 lbs of JetA1 is 149.25 USG, which
        ' becomes 149.
        AmountUSG = Math.Round(myAmountLBS / fuelMod)
        strDescription = myICAO & " - Purchase " & strFuelType & ": " & AmountUSG.ToString & " USG (" & myAmountLBS.ToString & " Lbs)"

        If myMode = 0 Then
            'check cash and pay
            If Company_Can_Afford(myCost) = True Then
                'deduct cash from company
                Company_Deduct_Cash(myCost)

                'add finance entry
                finance_add_entry(myCost * -1, 2, strDescription, Now, 0, False, 1)
            Else
                DevExpress.XtraEditors.XtraMessageBox.Show("You cannot afford this amount of fuel!", "Not enough cash!", Windows.Forms.MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                ' Resets the form's DialogResult so the dialog stays open after the refusal. The
                ' exit comes before any base or cargo change.
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
        End If

        'remove fuel from company base
        If myMode = 1 Then
            Dim strFuelCol As String = ""
            If myType = 1 Then
                strFuelCol = "BaseFuelCurrent_100LL"
            Else
                strFuelCol = "BaseFuelCurrent_JetA1"
            End If

            Dim connBase As New SQLiteConnection(myPlayerConnectionString)
            connBase.Open()

            ' Base stock is kept in USG, so the rounded gallon figure is subtracted from the
            ' column for this fuel type.
            Dim cmdBase As New SQLiteCommand("UPDATE Base SET " & strFuelCol & " = (" & strFuelCol & " - " & AmountUSG.ToString & ")" & " WHERE BaseICAO = @ICAO", connBase)
            cmdBase.Parameters.Add("@ICAO", DbType.String).Value = myICAO
            cmdBase.ExecuteNonQuery()

            connBase.Close()
        End If

        'find fleet cargo for correct fuel type and perform transsaction
        Dim myCommodId As Integer = 0
        If myType = 1 Then
            ' Commodity ids 100 and 101 mark fuel cargo of each type in FleetCargo.
            myCommodId = 100
        Else
            myCommodId = 101
        End If

        'get cargos
        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = " & myFleetId.ToString, conn)

        Dim dr As SQLiteDataReader
        dr = cmd.ExecuteReader

        Dim i As Integer = 0
        ' The array starts with one default element, and each row ReDims it to index i. With no
        ' rows, the single empty item has type 0 and cannot match a fuel commodity.
        Dim Cargos(0) As CargoItems
        Dim tmpCOmmod As Commod
        While dr.Read
            tmpCOmmod = New Commod(dr("FleetCargoCommodId"), "")

            ReDim Preserve Cargos(i)
            Cargos(i).CargoId = dr("FleetCargoId")
            Cargos(i).CargoJobId = dr("FleetCargoJobId")
            Cargos(i).CargoQuantity = dr("FleetCargoQuantity")
            Cargos(i).CargoType = dr("FleetCargoCommodId")
            Cargos(i).CargoTypeDesc = tmpCOmmod.Desc
            Cargos(i).CargoCondition = dr("FleetCargoCondition")
            If Not IsDBNull(dr("FleetCargoToICAO")) Then 'has cargo been loaded into an aircraft
                Cargos(i).CargoToICAO = dr("FleetCargoToICAO")
            End If
            If Not IsDBNull(dr("FleetCargoFromICAO")) Then 'has cargo been loaded into an aircraft
                Cargos(i).CargoICAO = dr("FleetCargoFromICAO")
            End If

            i += 1
        End While
        dr.Close()

        Dim FoundFuel As Boolean = False
        For i = 0 To Cargos.Length - 1
            ' Only rows with JobId 0, which are not tied to a job, receive added fuel, and the
            ' first match found is used.
            If Cargos(i).CargoType = myCommodId And Cargos(i).CargoJobId = 0 Then
                'matched up fuel type
                FoundFuel = True
                ' Exit For leaves i on the matched index, which the update below reads. Without
                ' the exit, i would end one past the array.
                Exit For
            End If
        Next

        'insert fuel into fleet
        Dim ConnCargo As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        ConnCargo.Open()
        Dim cmdCargo As New Devart.Data.SQLite.SQLiteCommand("", ConnCargo)

        If FoundFuel = True Then
            'add to fleet loaded cargo for the relevent cargo type
            Dim CargoId As Integer = Cargos(i).CargoId

            'add fuel to loaded cargo with cargo id of 'CargoId'
            cmdCargo.CommandText = "UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity + " & myAmountLBS.ToString & ") WHERE FleetCargoId = " & CargoId.ToString
            ' The exact, unrounded pounds are added to the existing quantity.
            cmdCargo.ExecuteNonQuery()
        Else
            'add fuel to fleet as new cargo
            Dim TmpCom As New Commod(myCommodId, "")
            ' A new row starts with condition 100, an empty destination and no job, so later
            ' purchases of the same type will find it and add to it.
            Dim cmd2 As New SQLiteCommand("INSERT INTO FleetCargo (FleetCargoFleetId, FleetCargoFromICAO, FleetCargoToICAO, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoQuantity, FleetCargoCondition, FleetCargoJobId, FleetCargoVAJobId) VALUES (@FleetId, @FromICAO, @ToICAO, @CommodId, @CommodDesc, @Quantity, @Condition, @JobId, 0)", ConnCargo)
            cmd2.Parameters.Add("@FleetId", DbType.Int32).Value = myFleetId
            cmd2.Parameters.Add("@FromICAO", DbType.String).Value = myICAO
            cmd2.Parameters.Add("@ToICAO", DbType.String).Value = ""
            cmd2.Parameters.Add("@CommodId", DbType.Int32).Value = myCommodId
            cmd2.Parameters.Add("@CommodDesc", DbType.String).Value = TmpCom.Desc
            cmd2.Parameters.Add("@Quantity", DbType.Double).Value = myAmountLBS
            cmd2.Parameters.Add("@Condition", DbType.Int32).Value = 100
            cmd2.Parameters.Add("@JobId", DbType.String).Value = 0
            cmd2.ExecuteNonQuery()
        End If

        ConnCargo.Close()

        ' The first connection stays open through the whole transaction and is closed last.
        conn.Close()

    End Sub

    ''' <summary>
    ''' Holds one FleetCargo row as read by the button click. Only CargoId, CargoType and CargoJobId
    ''' decide the fuel match.
    ''' </summary>
    Public Structure CargoItems
        Dim CargoId As Integer
        Dim CargoICAO As String
        Dim CargoToICAO As String
        Dim CargoQuantity As Double
        Dim CargoType As Integer
        Dim CargoTypeDesc As String
        Dim CargoJobId As Integer
        Dim CargoCondition As Double
    End Structure

End Class
