' Presents an aircraft marketplace. Catalogue aircraft for the current sim version are loaded from
' the static SQLite database into a DevExpress grid, and the focused row drives an image and text
' summary. Buying or leasing starts from the focused row's hidden ID and runs modal dialogs for
' ownership, seating and delivery airport. It then inserts a Fleet row into the player database,
' records the finance entry, seeds jobs and refreshes open windows. VA purchases go through
' Aircraft.Add_to_Fleet instead, are copied into a VAAircraft and saved to the VA, and the staging
' Fleet row is deleted.
Imports DevExpress.XtraEditors

Public Class frmBuyAircraft
    ''' <summary>
    ''' Set from the constructor's personal argument; when True on load, the Lease button is
    ''' disabled. do_buy_aircraft overwrites it with the ownership dialog's answer, and both insert
    ''' paths store it through CInt, where True becomes -1 and False 0.
    ''' </summary>
    Private isPersonal As Boolean = False
    ''' <summary>
    ''' Selects the VA purchase route in btnBuy_Click and, like isPersonal, disables the Lease
    ''' button on load.
    ''' </summary>
    Private isVA As Boolean = False
    ''' <summary>
    ''' Holds the HideLease constructor argument.
    ''' </summary>
    Private noLease As Boolean = False
    ''' <summary>
    ''' Backing table bound to GridControl1. Its columns are added once by setup_Table, and each
    ''' populate_aircraft_list call clears and refills its rows.
    ''' </summary>
    Private myTable As New DataTable

    ''' <summary>
    ''' Clears the global open flag so other code can tell this window is gone.
    ''' </summary>
    Private Sub frmBuyAircraft_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        isMyBuyAircraftOpen = False
    End Sub
    ''' <summary>
    ''' Order matters here: columns must exist before populate_aircraft_list fills rows. setup_Table
    ''' runs only here because adding an existing column name to a DataTable throws, which is why
    ''' the refresh button calls populate_aircraft_list alone.
    ''' </summary>
    Private Sub frmBuyAircraft_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        isMyBuyAircraftOpen = True
        ' Personal and VA buyers cannot lease, so the button is greyed out; the Lease bar item
        ' (BarButtonItem3) is not touched here.
        If isPersonal = True Or isVA = True Then
            btnLease.Enabled = False
        End If
        setup_Table()
        populate_aircraft_list()
    End Sub
    ''' <summary>
    ''' Numeric columns are typed Int32 or Double so the grid sorts them as numbers and the currency
    ''' format set later applies; the text columns default to String.
    ''' </summary>
    Sub setup_Table()
        With myTable
            .Columns.Add("ID")
            .Columns.Add("Description")
            .Columns.Add("Manufacturer")
            .Columns.Add("Type")
            .Columns.Add("Paint Scheme")
            .Columns.Add("Cruise Speed", Type.GetType("System.Int32"))
            .Columns.Add("MTOW", Type.GetType("System.Int32"))
            .Columns.Add("Cargo Capacity", Type.GetType("System.Int32"))
            .Columns.Add("Max Pax", Type.GetType("System.Int32"))
            .Columns.Add("Range (NM)", Type.GetType("System.Int32"))
            .Columns.Add("Cost New", Type.GetType("System.Double"))
            .Columns.Add("Lease Price", Type.GetType("System.Double"))
        End With
    End Sub

    ''' <summary>
    ''' Reloads the marketplace from the static database, keeping only aircraft for the current sim
    ''' version (myFSVer) with a positive new cost, then rebinds and formats the grid.
    ''' </summary>
    Sub populate_aircraft_list()
        Dim AIRCRAFTSconn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        AIRCRAFTSconn.Open()
        Dim aircraftSQLcmd As Devart.Data.SQLite.SQLiteCommand
        Dim aircraftSQLreader As Devart.Data.SQLite.SQLiteDataReader
        Dim mySQL As String = ""

        mySQL = "SELECT * FROM Aircraft WHERE AircraftFSVersion = @myver AND AircraftCostNew > 0"
        aircraftSQLcmd = New Devart.Data.SQLite.SQLiteCommand(mySQL, AIRCRAFTSconn)
        aircraftSQLcmd.Parameters.AddWithValue("@myver", myFSVer)
        ' Clearing first lets the refresh button reuse the same table without duplicating rows.
        myTable.Rows.Clear()
        aircraftSQLreader = aircraftSQLcmd.ExecuteReader
        If aircraftSQLreader.HasRows Then
            Do While aircraftSQLreader.Read
                Dim row As DataRow
                row = myTable.NewRow
                row("ID") = aircraftSQLreader("AircraftID")
                row("Description") = aircraftSQLreader("AircraftTitle")
                row("Manufacturer") = aircraftSQLreader("AircraftManufacturer")
                row("Type") = aircraftSQLreader("AircraftType")
                row("Paint Scheme") = aircraftSQLreader("AircraftUIVar")
                row("Cruise Speed") = aircraftSQLreader("AircraftCruiseSpeed")
                row("MTOW") = aircraftSQLreader("AircraftMaxWeight")
                row("Cargo Capacity") = aircraftSQLreader("AircraftTotalCargoCapacity")
                row("Max Pax") = aircraftSQLreader("AircraftMaxPax")
                row("Range (NM)") = aircraftSQLreader("AircraftRange")
                row("Cost New") = aircraftSQLreader("AircraftCostNew")
                ' The lease price shown equals the deposit do_lease_aircraft charges: 12.5% of
                ' cost new rounded to a whole amount, e.g. 250000 gives 31250.
                row("Lease Price") = Math.Round((aircraftSQLreader("AircraftCostNew") * 0.125), 0)
                myTable.Rows.Add(row)
            Loop
        End If
        aircraftSQLreader.Close()
        AIRCRAFTSconn.Close()
        ' Binding after the rows are filled lets the grid create its columns from myTable, so the
        ' Columns lookups below find them by name.
        GridControl1.DataSource = myTable
        ' ID stays as the row key that the buy, lease and detail code read back with
        ' GetFocusedRowCellValue.
        GridView1.Columns("ID").Visible = False
        GridView1.Columns("Cost New").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        ' "c" renders the Double as currency in the current culture.
        GridView1.Columns("Cost New").DisplayFormat.FormatString = "c"
        GridView1.Columns("Lease Price").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Lease Price").DisplayFormat.FormatString = "c"

        ' Under the is_XP flag the AircraftUIVar values are headed Details instead of Paint
        ' Scheme; only the caption changes.
        If is_XP Then
            GridView1.Columns("Paint Scheme").Caption = "Details"
        End If
        GridView1.BestFitColumns()


    End Sub
    ''' <summary>
    ''' personal and VA choose the buying mode, and either one disables the Lease button in the Load
    ''' handler.
    ''' </summary>
    Sub New(ByVal personal As Boolean, Optional ByVal VA As Boolean = False, Optional ByVal HideLease As Boolean = False)
        ' This call is required by the designer.
        InitializeComponent()
        isPersonal = personal
        isVA = VA
        noLease = HideLease
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    Private Sub btnLease_Click(sender As System.Object, e As System.EventArgs) Handles btnLease.Click
        do_lease_aircraft()
    End Sub

    ''' <summary>
    ''' VA mode routes to the VA purchase, which ends by closing this form; otherwise the normal
    ''' purchase runs and the form stays open.
    ''' </summary>
    Private Sub btnBuy_Click(sender As System.Object, e As System.EventArgs) Handles btnBuy.Click
        If isVA = False Then
            do_buy_aircraft()
        Else
            do_buy_VA_aircraft()
        End If

    End Sub

    Private Sub GridControl1_Click(sender As System.Object, e As System.EventArgs) Handles GridControl1.Click
    End Sub

    ''' <summary>
    ''' Every focus change, including the first row after binding, refreshes the picture and memo
    ''' for the newly focused aircraft.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_aircraft_details(GridView1.GetFocusedRowCellValue("ID"))
    End Sub
    ''' <summary>
    ''' Builds a multi-line summary for one catalogue aircraft from a fresh query on the static
    ''' database and shows it beside the aircraft image. myid is the grid's ID cell value, which is
    ''' Nothing when no row is focused, hence the early exit.
    ''' </summary>
    Sub populate_aircraft_details(myid As Object)
        If IsNothing(myid) Then Exit Sub
        PictureEdit1.Image = aircraft_Get_image(CInt(myid))
        Dim myText As String = ""
        Dim AIRCRAFTSconn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        AIRCRAFTSconn.Open()
        Dim aircraftSQLcmd As Devart.Data.SQLite.SQLiteCommand
        aircraftSQLcmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = @id", AIRCRAFTSconn)
        aircraftSQLcmd.Parameters.AddWithValue("@id", CInt(myid))
        Dim aircraftSQLreader As Devart.Data.SQLite.SQLiteDataReader
        aircraftSQLreader = aircraftSQLcmd.ExecuteReader
        ' Only the first matching row is read.
        aircraftSQLreader.Read()

        myText = "Aircraft: " & aircraftSQLreader("AircraftTitle")
        myText = myText & ControlChars.CrLf
        myText = myText & "Manufacturer: " & aircraftSQLreader("AircraftManufacturer")
        myText = myText & ControlChars.CrLf
        myText = myText & "Type: " & aircraftSQLreader("AircraftType")
        myText = myText & ControlChars.CrLf
        myText = myText & "Color Scheme: " & aircraftSQLreader("AircraftUIVar")
        myText = myText & ControlChars.CrLf
        myText = myText & ControlChars.CrLf
        myText = myText & "Cruise Speed: " & aircraftSQLreader("AircraftCruiseSpeed") & " kts"
        myText = myText & ControlChars.CrLf
        ' CInt rounds the weights to whole pounds for display, e.g. 12499.6 shows as 12500.
        myText = myText & "MTOW: " & CInt(aircraftSQLreader("AircraftMaxWeight")) & " lbs"
        myText = myText & ControlChars.CrLf
        myText = myText & "Empty Weight: " & CInt(aircraftSQLreader("AircraftEmptyWeight")) & " lbs"
        myText = myText & ControlChars.CrLf
        myText = myText & "Cargo Capacity: " & CInt(aircraftSQLreader("AircraftTotalCargoCapacity")) & " lbs"
        myText = myText & ControlChars.CrLf
        ' The runway length is looked up from the max takeoff weight; a result of 0 or less is
        ' shown as under 1000 m instead of a number.
        If CInt(fleet_getRwyRequired(aircraftSQLreader("AircraftMaxWeight"))) > 0 Then
            myText = myText & "Runway Req: " & CInt(fleet_getRwyRequired(aircraftSQLreader("AircraftMaxWeight"))) & " m"
        Else
            myText = myText & "Runway Req: < 1000 m"
        End If
        myText = myText & ControlChars.CrLf
        myText = myText & ControlChars.CrLf
        ' FormatCurrency with 2 gives two decimals in the current culture's currency style.
        myText = myText & "Cost New: " & FormatCurrency(aircraftSQLreader("AircraftCostNew"), 2)

        ' Reader and connection are closed only after every field has been read, because the
        ' reader needs the open connection.
        aircraftSQLreader.Close()
        MemoEdit1.Text = myText
        AIRCRAFTSconn.Close()
        AIRCRAFTSconn = Nothing
        aircraftSQLcmd = Nothing
    End Sub

    ''' <summary>
    ''' Calls do_buy_aircraft directly, so this bar item takes the normal purchase route even when
    ''' the form was opened in VA mode.
    ''' </summary>
    Private Sub BarButtonItem2_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_buy_aircraft()
    End Sub

    ''' <summary>
    ''' Starts a lease the same way btnLease does, whether or not that button was disabled on load.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        do_lease_aircraft()
    End Sub

    ''' <summary>
    ''' Buys the focused aircraft for the player's VA company. Add_to_Fleet first creates it in the
    ''' player Fleet table to obtain a fully built FleetAircraft. Its values are copied into a
    ''' VAAircraft and saved to the VA, the staging Fleet row is deleted, and the VA's cash is then
    ''' deducted. Declining or cancelling most steps closes the whole form, as does finishing.
    ''' </summary>
    Sub do_buy_VA_aircraft()
        Dim myResult As DialogResult
        Dim myIn As String = GridView1.GetFocusedRowCellValue("ID")
        ' GetFocusedRowCellValue returns Nothing when no row is focused; VB treats a Nothing
        ' string as equal to "", so both cases stop here.
        If myIn = "" Then Exit Sub
        Dim myid As Integer = CInt(myIn)

        ' The catalogue Aircraft supplies the type and price for the prompt, and later the cost
        ' and ID for the cash deduction.
        Dim myaircraft As New Aircraft(myid)
        Dim myText As String = ""
        myText = "Do you want to buy this " & myaircraft.Type & " for " &
            FormatCurrency(myaircraft.CostNew, 2) & " for your VA Company?"
        myText = myText & ControlChars.NewLine
        myText = myText & ControlChars.NewLine
        myResult = XtraMessageBox.Show(myText, "Buy Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myResult = Windows.Forms.DialogResult.Yes Then

        Else
            Me.Close()
            Exit Sub
        End If

        Dim myPlayer As New Player
        Dim myVA As New VA_OwnCompany(myPlayer.VACompanyID)
        ' The cash check comes before anything creates data, so a VA without enough cash leaves no
        ' Fleet row behind.
        If myVA.Cash >= myaircraft.CostNew Then

        Else
            MessageBox("Your VA Account does not have enough cash to purchase this Aircraft!",
                   "Not enough cash in VA account!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Exit Sub
        End If
        'Get config
        '1 Purposing
        '2 Passenger
        Dim myConfig As Integer = 1
        Dim myfrmConfig As New frmSDAircraftConfig
        myfrmConfig.StartPosition = FormStartPosition.CenterParent
        ' OK from the config dialog means config 1; Cancel or closing the dialog means 2.
        myResult = myfrmConfig.ShowDialog()
        If myResult = Windows.Forms.DialogResult.OK Then
            myConfig = 1
        Else
            myConfig = 2
        End If
        myfrmConfig.Dispose()

        Dim myICAO As String = ""
        Dim myFrm2 As New frmSD_VAChooseBase
        myFrm2.StartPosition = FormStartPosition.CenterParent
        ' The ICAO is read before Dispose while the dialog's state is still available.
        If myFrm2.ShowDialog = Windows.Forms.DialogResult.OK Then
            myICAO = myFrm2.get_myICAO()
            myFrm2.Dispose()
        Else
            myFrm2.Dispose()
            Me.Close()
            Exit Sub
        End If
        ' An OK with no airport chosen is treated like a cancel.
        If myICAO = "" Then
            Me.Close()
            Exit Sub
        End If

        ' The returned id identifies the new Fleet row; the seating dialog below runs only for
        ' passenger config when that id is positive.
        Dim myPurchaseID As Integer = myaircraft.Add_to_Fleet(myICAO, myaircraft.CostNew, Now.ToUniversalTime, myConfig, 0, False, True)
        If myConfig = 2 And myPurchaseID > 0 Then
            Dim myfrm3 As New frmFleetChangeSeating(myPurchaseID)
            myfrm3.StartPosition = FormStartPosition.CenterParent
            If myfrm3.ShowDialog = Windows.Forms.DialogResult.OK Then
            End If
            myfrm3.Dispose()
        End If
        'now chenge over to VA
        Dim myFleetAircraft As New FleetAircraft(myPurchaseID)
        ' Every field is copied from the freshly created FleetAircraft, so any seating chosen in
        ' frmFleetChangeSeating is carried into the four seat classes and ClassConfig; MaxPax and
        ' Pax both take TotalPax.
        Dim myVAAircraft As New VAAircraft
        With myVAAircraft
            .AirlineID = myPlayer.VACompanyID
            .Desc = myFleetAircraft.Desc
            .Registry = myFleetAircraft.Registry
            .FlightSimType = myFleetAircraft.FlightSimType
            .FlightSimVariation = myFleetAircraft.FlightSimVariation
            .FlightSimAircraft = myFleetAircraft.FlightSimAircraft
            .MTOW = myFleetAircraft.MTOW
            .EmptyWeight = myFleetAircraft.EmptyWeight
            .FuelCapacityLBS = myFleetAircraft.FuelCapacityLBS
            .FuelCurrentLBS = myFleetAircraft.FuelCurrentLBS
            .Range = myFleetAircraft.Range
            .Pax = myFleetAircraft.TotalPax
            .Capacity = myFleetAircraft.CargoCapacity
            .CurrentCargoCapacity = myFleetAircraft.CurrentCargoCapacity
            .Condition = myFleetAircraft.Condition
            .Config = myFleetAircraft.Config
            .Location = myFleetAircraft.Location
            .Lat = myFleetAircraft.Lat
            .Lon = myFleetAircraft.Lon
            .Elev = myFleetAircraft.Elev
            .MaxPax = myFleetAircraft.TotalPax
            .Class1 = myFleetAircraft.SeatClass1
            .Class2 = myFleetAircraft.SeatClass2
            .Class3 = myFleetAircraft.SeatClass3
            .Class4 = myFleetAircraft.SeatClass4
            .ClassConfig = myFleetAircraft.SeatClassConfig
            .CruiseSpeed = myFleetAircraft.CruiseSpeed
            .FuelBurn = myFleetAircraft.FuelBurnPerHourUSG
            .FuelType = myFleetAircraft.FuelType
            .FuelCurrentUSG = myFleetAircraft.FuelCurrentUSG
            .FuelCapacityUSG = myFleetAircraft.FuelCapacityUSG
            ' Maintenance counters start at the same 50, 100 and 300 used for new Fleet rows in
            ' the normal buy and lease inserts.
            .TimeTo50 = 50.0
            .TimeTo100 = 100.0
            .TimeToAnnual = 300.0
            .PurchaseCost = myFleetAircraft.PurchaseCost
            ' Stored in UTC, matching the purchase time passed to Add_to_Fleet.
            .PurchaseDate = Now.ToUniversalTime
        End With
        ' The staging Fleet row is deleted on both branches, so afterwards the aircraft exists
        ' only in the VA fleet or nowhere. Each branch then refreshes whichever fleet, VA fleet
        ' and VA events windows are open.
        If myVAAircraft.SaveToVA Then
            myFleetAircraft.Delete(False)
            XtraMessageBox.Show("Aircraft registered in VA Fleet!",
                                "Success!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If isMyFleetOpen Then
                myFleetFrm.populate_fleet_Grid()
            End If
            If isMyVAFleetOpen Then
                myVAFleet.populate_VA_Fleet()
            End If
            If isMyVAEventsOpen Then
                myVAEvents.populate_VA_Events()
            End If
        Else
            myFleetAircraft.Delete(False)
            XtraMessageBox.Show("An error occured, please try again later!",
                                "Failure!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            If isMyFleetOpen Then
                myFleetFrm.populate_fleet_Grid()
            End If
            If isMyVAFleetOpen Then
                myVAFleet.populate_VA_Fleet()
            End If
            If isMyVAEventsOpen Then
                myVAEvents.populate_VA_Events()
            End If
        End If
        'deduct cash
        If myVA.deduct_fleet_cash(myaircraft.CostNew, myICAO, myaircraft.ID) Then
            'deducted cash
            If isMyVAMainOpen Then myVAMain.populate_VA_details()
        Else
            ' The deduction runs after the VA save block, whichever way that block went; when
            ' deduct_fleet_cash returns False this message is shown and the form closes.
            MessageBox("Unable to purchase! Not enough cash or incorrect permissions!!",
                       "Unable to purchase this aircraft!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Exit Sub
        End If

        ' A completed VA purchase also closes the marketplace.
        Me.Close()
        Exit Sub

    End Sub
    ''' <summary>
    ''' Buys the focused aircraft for the player personally or for the company. Steps run in a fixed
    ''' order: base check, confirmation, ownership choice, affordability, seating config and
    ''' delivery location. Then come cash deduction, finance entry, Fleet insert, job seeding,
    ''' optional seat layout, window refresh, image copy, achievements and the type-rating prompt.
    ''' Leaving a dialog before the cash step changes neither database; after it, the money and the
    ''' Fleet row are committed.
    ''' </summary>
    Sub do_buy_aircraft()
        Dim myResult As DialogResult
        'check if we have a valid base
        If Base_Get_Number(True) = 0 And isNomad = False Then
            ' Outside nomad mode, at least one operational base must exist; a nomad player takes
            ' delivery at the pilot's location instead.
            XtraMessageBox.Show("You cannot purchase or lease aircraft without at least one operational base!",
                                "No operational bases!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Same Nothing-or-empty guard as the VA route.
        Dim myIn As String = GridView1.GetFocusedRowCellValue("ID")
        If myIn = "" Then Exit Sub

        Dim myid As Integer = CInt(myIn)
        ' The price comes from aircraft_get_price_new for the ID, not from the grid's Cost New
        ' cell, and feeds the prompt, the affordability check, the deduction and the stored price.
        Dim purchasePrice As Double = aircraft_get_price_new(GridView1.GetFocusedRowCellValue("ID"))

        Dim myText As String = ""
        myText = "Do you want to buy this " & GridView1.GetFocusedRowCellValue("Type") & " for " &
            FormatCurrency(purchasePrice, 2) & "?"
        myText = myText & ControlChars.NewLine
        myText = myText & ControlChars.NewLine
        myResult = XtraMessageBox.Show(myText, "Buy Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myResult = Windows.Forms.DialogResult.Yes Then

        Else
            Exit Sub
        End If


        ' OK here means a personal purchase and anything else a company one. The answer overwrites
        ' the isPersonal field for the rest of the form's life, including later leases.
        Dim myfrm As New frmSDCompanyPrivatePurchase
        myfrm.StartPosition = FormStartPosition.CenterParent
        myResult = myfrm.ShowDialog
        If myResult = Windows.Forms.DialogResult.OK Then
            isPersonal = True
        Else
            isPersonal = False
        End If
        myfrm.Dispose()
        'check if we can afford it if needed
        If isPersonal Then
            ' Personal buys check the player's own funds; company buys check company funds with
            ' the same price.
            If Not Player_Can_Afford(purchasePrice, False) Then
                XtraMessageBox.Show("You cannot afford this aircraft!",
                                    "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        Else
            If Company_Can_Afford(purchasePrice) Then

            Else
                XtraMessageBox.Show("You cannot afford this aircraft!",
                                    "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If
        'Get config
        '1 Purposing
        '2 Passenger
        Dim myConfig As Integer = 1
        ' Same mapping as the VA route: OK gives 1, any other result 2.
        Dim myfrmConfig As New frmSDAircraftConfig
        myfrmConfig.StartPosition = FormStartPosition.CenterParent
        myResult = myfrmConfig.ShowDialog()
        If myResult = Windows.Forms.DialogResult.OK Then
            myConfig = 1
        Else
            myConfig = 2
        End If
        myfrmConfig.Dispose()
        ' Pilot 1 supplies the nomad delivery location and the later type-rating check.
        Dim myPilot As New Pilot(1)

        Dim myICAO As String = ""
        ' Delivery point: nomads take the pilot's current location, personal buyers may pick any
        ' airport from the chooser, and company buyers must pick one of their bases.
        If isNomad Then
            myICAO = myPilot.Location
        Else
            'choose the destination
            If isPersonal Then
                Dim myAirportFrm As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
                myAirportFrm.StartPosition = FormStartPosition.CenterParent
                myResult = myAirportFrm.ShowDialog
                If myResult = Windows.Forms.DialogResult.OK Then
                    myICAO = myAirportFrm.myICAO
                Else
                    myAirportFrm.Dispose()
                    Exit Sub
                End If
                myAirportFrm.Dispose()
            Else
                Dim myBaseFrm As New frmSDChooseBase
                myBaseFrm.StartPosition = FormStartPosition.CenterParent
                myResult = myBaseFrm.ShowDialog
                If myResult = Windows.Forms.DialogResult.OK Then
                Else
                    myBaseFrm.Dispose()
                    Exit Sub
                End If
                myICAO = myBaseFrm.myICAO
                myBaseFrm.Dispose()
            End If
        End If
        ' An empty location ends the purchase before any money moves.
        If myICAO = "" Then Exit Sub

        ' Two connections are needed: the static database supplies the catalogue row and the
        ' player database receives the Fleet row.
        Dim PLAYERconnect As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        PLAYERconnect.Open()
        Dim AIRCRAFTSconn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        AIRCRAFTSconn.Open()
        Dim aircraftSQLcmd As Devart.Data.SQLite.SQLiteCommand
        Dim aircraftSQLreader As Devart.Data.SQLite.SQLiteDataReader

        aircraftSQLcmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = @id", AIRCRAFTSconn)
        aircraftSQLcmd.Parameters.AddWithValue("@id", myid)
        aircraftSQLreader = aircraftSQLcmd.ExecuteReader
        ' The reader stays open until after the insert, since most parameters are read from this
        ' single row.
        aircraftSQLreader.Read()

        If isPersonal Then
            ' The amount is negated so the ledger shows an outflow, e.g. a 250000 purchase is
            ' logged as -250000.
            player_deduct_cash(purchasePrice)
            Dim myFinText As String = "Purchase Aircraft: " & aircraftSQLreader("AircraftType") & " delivered to: " & myICAO
            Personal_finance_add_entry(purchasePrice * -1, 3, myFinText, Now(), 1, 0)
        Else
            '1 is operating costs

            Company_Deduct_Cash(purchasePrice)
            Dim myFinText As String = "Purchase Aircraft: " & aircraftSQLreader("AircraftType") & " delivered to: " & myICAO
            ' Company ledger entry, again with the price negated.
            finance_add_entry(purchasePrice * -1, 3, myFinText, Now(), 0, False, 1)
        End If
        Dim myText2 As String = ""

        Dim mysqlcmd As Devart.Data.SQLite.SQLiteCommand


        myText2 = ""
        ' FleetCondition is fixed at 100, and FleetInactive and FleetISFLYING at 0, inside the
        ' VALUES list. Every @ name in this list needs a matching parameter below.
        myText2 = "INSERT INTO Fleet (FleetDesc, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, FleetFuelCapacityUSG, FleetFuelCurrentLBS, FleetFuelCurrentUSG, FleetLocation, FleetCondition, FleetStatus, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetInactive, FleetISFLYING, FleetLeased, FleetPriceNew, FleetPurchaseCost, FleetPersonal, FleetConfig, FleetTimeTo50HourCheck, FleetTimeTo100HourCheck, FleetTimeToAnnualCheck, FleetConfigTitle) "
        myText2 = myText2 & " VALUES (@Desc, @FlightSimAircraft, @FlightSimType, @FlightSimVariation, @AircraftId, @Endurance, @CruiseSpeed, @Range, @FuelBurnPerHourUSG, @MTOW, @EmptyWeight, @FuelType, @FuelCapacityLBS, @FuelCapacityUSG, @FuelCurrentLBS, @FuelCurrentUSG, @Location, 100, @Status, @TotalPax, @CargoCapacity, @CurrentCargoCapacity, @PilotsRequired, 0,0, @Leased, @PriceNew, @PurchaseCost, @Personal, @myconfig, @50, @100, @annual, @configTitle)"
        mysqlcmd = New Devart.Data.SQLite.SQLiteCommand(myText2, PLAYERconnect)

        ' With is_MFS the catalogue title becomes the fleet description; otherwise the aircraft
        ' type does.
        If is_MFS Then
            mysqlcmd.Parameters.Add("@Desc", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftTitle")
        Else
            mysqlcmd.Parameters.Add("@Desc", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftType")
        End If
        mysqlcmd.Parameters.Add("@FlightSimAircraft", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftTitle")
        mysqlcmd.Parameters.Add("@FlightSimType", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftType")
        mysqlcmd.Parameters.Add("@FlightSimVariation", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftUIVar")
        mysqlcmd.Parameters.Add("@AircraftId", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftId")
        ' Endurance starts at 0 on a new aircraft.
        mysqlcmd.Parameters.Add("@Endurance", Devart.Data.SQLite.SQLiteType.Real).Value = 0
        mysqlcmd.Parameters.Add("@CruiseSpeed", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftCruiseSpeed")
        mysqlcmd.Parameters.Add("@Range", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftRange")
        mysqlcmd.Parameters.Add("@FuelBurnPerHourUSG", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftFuelBurnPerHour")
        mysqlcmd.Parameters.Add("@MTOW", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxWeight")
        mysqlcmd.Parameters.Add("@EmptyWeight", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftEmptyWeight")
        mysqlcmd.Parameters.Add("@FuelType", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftFuelType")
        ' CInt of a VB Boolean gives -1 for True and 0 for False, so a personal aircraft is stored
        ' with FleetPersonal = -1.
        mysqlcmd.Parameters.Add("@Personal", Devart.Data.SQLite.SQLiteType.Integer).Value = CInt(isPersonal)
        Dim _idealWeight As Double
        ' Pounds per US gallon depend on fuel type: type 1 uses 6.02 and any other type 6.7. For
        ' 100 gallons of type 1 the capacity is 602 lbs.
        If aircraftSQLreader("AircraftFuelType") = 1 Then
            _idealWeight = 6.02
        Else
            _idealWeight = 6.7
        End If
        mysqlcmd.Parameters.Add("@FuelCapacityLBS", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxFuelGallons") * _idealWeight
        mysqlcmd.Parameters.Add("@FuelCapacityUSG", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxFuelGallons")
        ' Delivered fuel is a random amount between 10% and 70% of tank capacity, so 100 gallons
        ' gives 10 to 70. The pound figure reuses the same per-gallon weight so both columns
        ' agree.
        Dim FUEL As Double = fn_getRandom(aircraftSQLreader("AircraftMaxFuelGallons") * 0.1,
                                          aircraftSQLreader("AircraftMaxFuelGallons") * 0.7)
        mysqlcmd.Parameters.Add("@FuelCurrentUSG", Devart.Data.SQLite.SQLiteType.Real).Value = FUEL
        mysqlcmd.Parameters.Add("@FuelCurrentLBS", Devart.Data.SQLite.SQLiteType.Real).Value = FUEL * _idealWeight
        mysqlcmd.Parameters.Add("@Location", Devart.Data.SQLite.SQLiteType.Text).Value = myICAO
        ' New aircraft start Idle at the delivery location with all cargo capacity free.
        mysqlcmd.Parameters.Add("@Status", Devart.Data.SQLite.SQLiteType.Text).Value = "Idle"
        mysqlcmd.Parameters.Add("@TotalPax", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftMaxPax")
        mysqlcmd.Parameters.Add("@CargoCapacity", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftTotalCargoCapacity")
        mysqlcmd.Parameters.Add("@CurrentCargoCapacity", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftTotalCargoCapacity")
        Dim _pilotreqd As Integer = 0
        ' More than 20000 lbs MTOW needs two pilots; exactly 20000 still needs one.
        If aircraftSQLreader("AircraftMaxWeight") > 20000 Then
            _pilotreqd = 2
        Else
            _pilotreqd = 1
        End If
        mysqlcmd.Parameters.Add("@PilotsRequired", Devart.Data.SQLite.SQLiteType.Integer).Value = _pilotreqd
        ' Leased = 0 marks an owned aircraft; the lease path sets 1.
        mysqlcmd.Parameters.Add("@Leased", Devart.Data.SQLite.SQLiteType.Integer).Value = 0
        ' CInt rounds to the nearest integer and sends halves to the even neighbour, so 1234.5 is
        ' stored as 1234.
        mysqlcmd.Parameters.Add("@PriceNew", Devart.Data.SQLite.SQLiteType.Real).Value = CInt(purchasePrice)
        mysqlcmd.Parameters.Add("@PurchaseCost", Devart.Data.SQLite.SQLiteType.Real).Value = CInt(purchasePrice)
        mysqlcmd.Parameters.AddWithValue("@myconfig", myConfig)
        ' The three maintenance countdowns start at 50, 100 and 300.
        mysqlcmd.Parameters.AddWithValue("@50", 50)
        mysqlcmd.Parameters.AddWithValue("@100", 100)
        mysqlcmd.Parameters.AddWithValue("@annual", 300)
        mysqlcmd.Parameters.AddWithValue("@configTitle", aircraftSQLreader("AircraftConfigTitle"))

        mysqlcmd.ExecuteNonQuery()


        ' The command is reused on the player connection for LAST_INSERT_ROWID, which SQLite
        ' reports per connection, so it must run before PLAYERconnect closes. Parameters are
        ' cleared because the new text uses none.
        mysqlcmd.Parameters.Clear()
        Dim myFleetID As Integer = 0

        Dim myObj As Object

        mysqlcmd.CommandText = "SELECT LAST_INSERT_ROWID()"
        myObj = mysqlcmd.ExecuteScalar
        ' A DBNull result leaves myFleetID at 0, which later skips the seating step.
        If IsDBNull(myObj) Then
        Else
            myFleetID = CInt(myObj)
        End If

        aircraftSQLreader.Close()

        ' For i = 0 To myCities runs myCities + 1 times; each pass generates a job from the
        ' delivery airport tied to the new fleet ID.
        Dim myCities As Integer = fn_getRandom(5, 10)
        'put jobs in
        '5 to 10 initial jobs
        For i = 0 To myCities
            NEW_generate_job_code(myICAO, 0, "", myFleetID, True, 1.0F)
        Next

        ' The overview refresh comes after the jobs exist so it can show them.
        If isMyOverviewOpen Then
            myOverview.populate_all()
        End If
        ' Both connections close before the confirmation and the follow-up dialogs.
        AIRCRAFTSconn.Close()
        PLAYERconnect.Close()
        fn_play_Sound("cashregister")
        XtraMessageBox.Show("Purchase Completed!",
                            "Purchase Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' Passenger config triggers a seat-layout step on the new aircraft, reloaded from the
        ' database so Config and the four seat classes reflect what was stored.
        If myConfig = 2 And myFleetID > 0 Then
            Dim myfleetaircraft As New FleetAircraft(myFleetID)
            If myFleetID > 0 Then
                ' Stops if the stored config is not 2.
                If myfleetaircraft.Config <> 2 Then
                    XtraMessageBox.Show("This aircraft is not configured for passengers!",
                            "Wrong config", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                Dim myClass1 As Integer = myfleetaircraft.SeatClass1
                Dim myClass2 As Integer = myfleetaircraft.SeatClass2
                Dim myClass3 As Integer = myfleetaircraft.SeatClass3
                Dim myClass4 As Integer = myfleetaircraft.SeatClass4
                Dim myConfigFrm As New frmFleetChangeConfig(myFleetID)
                ' The shared config form is relabelled for choosing seats and opens on the first
                ' class option.
                myConfigFrm.LabelControl1.Visible = False
                myConfigFrm.StartPosition = FormStartPosition.CenterParent
                myConfigFrm.lblDesc.Text = "Choose new aircraft seating configuration below"
                myConfigFrm.Text = "Change Seating for Aircraft"
                myConfigFrm.cboClass.SelectedIndex = 0
                myResult = myConfigFrm.ShowDialog
                If myResult = Windows.Forms.DialogResult.OK Then
                    'has config changed?
                    If myClass1 = myConfigFrm.class1 And myClass2 = myConfigFrm.class2 And myClass3 = myConfigFrm.class3 And myClass4 = myConfigFrm.class4 Then
                        ' Identical counts in all four classes count as no change. Exit Sub ends
                        ' do_buy_aircraft, so the fleet refresh, image copy, achievement check and
                        ' type-rating prompt below are skipped on this path, as on the other early
                        ' exits in this block.
                        MessageBox("No changes required!",
                                 "No Seat Configuration Changes", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        myConfigFrm.Dispose()
                        Exit Sub
                    End If

                    ' Reconfiguring needs the company check to pass for 1% of the purchase cost,
                    ' e.g. 5000 on a 500000 aircraft. Config 2 and the chosen seat counts and
                    ' layout are then written.
                    If Company_Can_Afford(CInt(myfleetaircraft.PurchaseCost * 0.01)) Then
                        'AH app applies passenger config
                        fleet_set_config(myFleetID, 2)
                        Dim _config As Integer = myConfigFrm.class_config
                        Dim _pax1 As Integer = myConfigFrm.class1
                        Dim _pax2 As Integer = myConfigFrm.class2
                        Dim _pax3 As Integer = myConfigFrm.class3
                        Dim _pax4 As Integer = myConfigFrm.class4
                        fleet_set_pax(myFleetID, _pax1, _pax2, _pax3, _pax4, _config)

                        If isMyFleetOpen Then
                            myFleetFrm.populate_fleet_Grid()
                        End If
                    Else
                        MessageBox("You cannot afford to reconfigure this aircraft!",
                                  "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        myConfigFrm.Dispose()
                        Exit Sub
                    End If

                Else

                End If
            End If
        End If

        ' Refreshes only the list the aircraft belongs to: the personal fleet for personal buys,
        ' the company fleet grid otherwise.
        If isPersonal = True Then
            If isMyPersonalOpen Then
                myPersonalFrm.populate_fleet()
            End If
        Else
            'this is a company purchase
            If isMyFleetOpen Then
                myFleetFrm.populate_fleet_Grid()
            End If
        End If


        ' The fleet aircraft is reloaded after the seating step and given the catalogue aircraft's
        ' image before saving.
        Dim myFleetAircraft2 As New FleetAircraft(myFleetID)
        Dim myAircraft As New Aircraft(myFleetAircraft2.AircraftId)
        myFleetAircraft2.Image = myAircraft.Image
        myFleetAircraft2.Save()
        Check_Achievements()
        ' Without a type rating the player is offered the test. The personal form is brought
        ' forward if open, or else created as an MDI child of this form's parent, and then runs
        ' the test for the new aircraft.
        If myPilot.CanFlyByFleetId(myFleetID) = False Then
            myResult = XtraMessageBox.Show("You do not have a Type Rating for this aircraft!  Take the Type Rating test now?",
                                           "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If myResult = Windows.Forms.DialogResult.Yes Then
                If isMyPersonalOpen Then
                    myPersonalFrm.BringToFront()
                Else
                    myPersonalFrm = New frmPersonal
                    myPersonalFrm.MdiParent = Me.MdiParent
                    myPersonalFrm.WindowState = FormWindowState.Maximized
                    myPersonalFrm.Show()
                End If
                myPersonalFrm.do_type_rating(myFleetID)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Leases the focused aircraft. It requires a base (unless nomad) and a reputation of at least
    ''' 40, and charges the company a deposit of 12.5% of the new price. It then inserts a Fleet row
    ''' marked leased, with a monthly rental of one eighteenth of the price due first a month from
    ''' now. After the insert it mirrors do_buy_aircraft: jobs, image, optional seating, fleet
    ''' refresh, achievements and the type-rating prompt.
    ''' </summary>
    Sub do_lease_aircraft()

        Dim myResult As DialogResult
        'check if we have a valid base
        If Base_Get_Number(True) = 0 And isNomad = False Then
            XtraMessageBox.Show("You cannot purchase or lease aircraft without at least one operational base!",
                                "No operational bases!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myIn As String = GridView1.GetFocusedRowCellValue("ID")
        If myIn = "" Then Exit Sub

        Dim myid As Integer = CInt(myIn)

        'check if we can afford it if needed
        If Company_get_rep() < 40 Then
            ' A reputation of exactly 40 is enough; anything lower is refused before any prompt.
            XtraMessageBox.Show("You need a reputation of 40 or greater to lease aircraft!",
                                      "Reputation too low!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim purchasePrice As Double = aircraft_get_price_new(GridView1.GetFocusedRowCellValue("ID"))
        ' For a 180000 aircraft the deposit is 22500 and the monthly rental 10000, both rounded to
        ' whole amounts. The deposit matches the grid's Lease Price column.
        Dim leaseDeposit As Double = Math.Round(purchasePrice * 0.125, 0)
        Dim leaseMonthly As Double = Math.Round(purchasePrice / 18, 0)

        Dim myText As String = ""
        myText = "Do you want to lease this " & GridView1.GetFocusedRowCellValue("Description") & "?"
        myText = myText & ControlChars.NewLine
        myText = myText & ControlChars.NewLine
        myText = myText & "Initial Deposit: " & FormatCurrency(leaseDeposit, 2) & ", Monthly Rental: " & FormatCurrency(leaseMonthly, 2)
        myResult = XtraMessageBox.Show(myText, "Lease Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myResult = Windows.Forms.DialogResult.Yes Then

        Else
            Exit Sub
        End If

        ' Only the deposit has to be affordable; monthly payments are not checked here.
        If Company_Can_Afford(leaseDeposit) Then

        Else
            XtraMessageBox.Show("You cannot afford the deposit!",
                                "Not enough cash!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Get config
        '1 Purposing
        '2 Passenger
        Dim myConfig As Integer = 1
        Dim myfrmConfig As New frmSDAircraftConfig
        myfrmConfig.StartPosition = FormStartPosition.CenterParent
        ' Same config mapping as the buy routes.
        myResult = myfrmConfig.ShowDialog()
        If myResult = Windows.Forms.DialogResult.OK Then
            myConfig = 1
        Else
            myConfig = 2
        End If
        Dim myPilot As New Pilot(1)

        Dim myICAO As String = ""
        ' Leased aircraft go to a chosen base, or to the pilot's location for nomads; no free
        ' airport choice is offered.
        If isNomad = False Then
            Dim myfrm As New frmSDChooseBase
            myfrm.StartPosition = FormStartPosition.CenterParent
            myResult = myfrm.ShowDialog
            If myResult = Windows.Forms.DialogResult.OK Then
            Else
                myfrm.Dispose()
                Exit Sub
            End If
            myICAO = myfrm.myICAO
            myfrm.Dispose()
        Else
            myICAO = myPilot.Location
        End If
        ' An empty location ends the lease before any money moves.
        If myICAO = "" Then Exit Sub

        Dim PLAYERconnect As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        PLAYERconnect.Open()
        Dim AIRCRAFTSconn As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        AIRCRAFTSconn.Open()
        Dim aircraftSQLcmd As Devart.Data.SQLite.SQLiteCommand
        Dim aircraftSQLreader As Devart.Data.SQLite.SQLiteDataReader

        aircraftSQLcmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = @id", AIRCRAFTSconn)
        aircraftSQLcmd.Parameters.AddWithValue("@id", myid)
        aircraftSQLreader = aircraftSQLcmd.ExecuteReader
        aircraftSQLreader.Read()


        '1 is operating costs
        Company_Deduct_Cash(leaseDeposit)
        ' The company pays the deposit, and the ledger records it as a negative amount, before the
        ' Fleet row is inserted.
        Dim myFinText As String = "Lease Aircraft: " & aircraftSQLreader("AircraftType") & " delivered to: " & myICAO
        finance_add_entry(leaseDeposit * -1, 3, myFinText, Now(), 0, False, 1)

        Dim myText2 As String = ""

        Dim mysqlcmd As Devart.Data.SQLite.SQLiteCommand


        myText2 = ""
        ' Unlike the buy insert, this row has FleetMonthlyRental, FleetMonthlyRentalNextDue and
        ' FleetLeaseDeposit, but no FleetPurchaseCost.
        myText2 = "INSERT INTO Fleet (FleetDesc, FleetFlightSimAircraft, FleetFlightSimType, FleetFlightSimVariation, FleetAircraftId, FleetEndurance, FleetCruiseSpeed, FleetRange, FleetFuelBurnPerHourUSG, FleetMTOW, FleetEmptyWeight, FleetFuelType, FleetFuelCapacityLBS, FleetFuelCapacityUSG, FleetFuelCurrentLBS, FleetFuelCurrentUSG, FleetLocation, FleetCondition, FleetStatus, FleetTotalPax, FleetCargoCapacity, FleetCurrentCargoCapacity, FleetPilotsRequired, FleetInactive, FleetISFLYING, FleetLeased, FleetMonthlyRental, FleetMonthlyRentalNextDue, FleetLeaseDeposit, FleetPriceNew, FleetPersonal, FleetConfig, FleetTimeTo50HourCheck, FleetTimeTo100HourCheck, FleetTimeToAnnualCheck, FleetConfigTitle) "
        myText2 = myText2 & " VALUES (@Desc, @FlightSimAircraft, @FlightSimType, @FlightSimVariation, @AircraftId, @Endurance, @CruiseSpeed, @Range, @FuelBurnPerHourUSG, @MTOW, @EmptyWeight, @FuelType, @FuelCapacityLBS, @FuelCapacityUSG, @FuelCurrentLBS, @FuelCurrentUSG, @Location, 100, @Status, @TotalPax, @CargoCapacity, @CurrentCargoCapacity, @PilotsRequired, 0,0, @Leased, @MonthlyRental, @MonthlyRentalNextDue, @Deposit, @PriceNew, @Personal, @myconfig, @50, @100, @annual, @configTitle)"
        mysqlcmd = New Devart.Data.SQLite.SQLiteCommand(myText2, PLAYERconnect)
        If is_MFS Then
            mysqlcmd.Parameters.Add("@Desc", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftTitle")
        Else
            mysqlcmd.Parameters.Add("@Desc", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftType")
        End If
        mysqlcmd.Parameters.Add("@FlightSimAircraft", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftTitle")
        mysqlcmd.Parameters.Add("@FlightSimType", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftType")
        mysqlcmd.Parameters.Add("@FlightSimVariation", Devart.Data.SQLite.SQLiteType.Text).Value = aircraftSQLreader("AircraftUIVar")
        mysqlcmd.Parameters.Add("@AircraftId", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftId")
        mysqlcmd.Parameters.Add("@Endurance", Devart.Data.SQLite.SQLiteType.Real).Value = 0
        mysqlcmd.Parameters.Add("@CruiseSpeed", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftCruiseSpeed")
        mysqlcmd.Parameters.Add("@Range", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftRange")
        mysqlcmd.Parameters.Add("@FuelBurnPerHourUSG", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftFuelBurnPerHour")
        mysqlcmd.Parameters.Add("@MTOW", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxWeight")
        mysqlcmd.Parameters.Add("@EmptyWeight", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftEmptyWeight")
        mysqlcmd.Parameters.Add("@FuelType", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftFuelType")
        Dim _idealWeight As Double
        If aircraftSQLreader("AircraftFuelType") = 1 Then
            _idealWeight = 6.02
        Else
            _idealWeight = 6.7
        End If
        mysqlcmd.Parameters.Add("@FuelCapacityLBS", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxFuelGallons") * _idealWeight
        mysqlcmd.Parameters.Add("@FuelCapacityUSG", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftMaxFuelGallons")
        Dim FUEL As Double = fn_getRandom(aircraftSQLreader("AircraftMaxFuelGallons") * 0.1, aircraftSQLreader("AircraftMaxFuelGallons") * 0.7)
        mysqlcmd.Parameters.Add("@FuelCurrentUSG", Devart.Data.SQLite.SQLiteType.Real).Value = FUEL
        mysqlcmd.Parameters.Add("@FuelCurrentLBS", Devart.Data.SQLite.SQLiteType.Real).Value = FUEL * _idealWeight
        mysqlcmd.Parameters.Add("@Location", Devart.Data.SQLite.SQLiteType.Text).Value = myICAO
        mysqlcmd.Parameters.Add("@Status", Devart.Data.SQLite.SQLiteType.Text).Value = "Idle"
        mysqlcmd.Parameters.Add("@TotalPax", Devart.Data.SQLite.SQLiteType.Integer).Value = aircraftSQLreader("AircraftMaxPax")
        mysqlcmd.Parameters.Add("@CargoCapacity", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftTotalCargoCapacity")
        mysqlcmd.Parameters.Add("@CurrentCargoCapacity", Devart.Data.SQLite.SQLiteType.Real).Value = aircraftSQLreader("AircraftTotalCargoCapacity")
        Dim _pilotreqd As Integer = 0
        If aircraftSQLreader("AircraftMaxWeight") > 20000 Then
            _pilotreqd = 2
        Else
            _pilotreqd = 1
        End If
        mysqlcmd.Parameters.Add("@PilotsRequired", Devart.Data.SQLite.SQLiteType.Integer).Value = _pilotreqd
        ' Leased = 1 marks the aircraft as rented.
        mysqlcmd.Parameters.Add("@Leased", Devart.Data.SQLite.SQLiteType.Integer).Value = 1
        mysqlcmd.Parameters.Add("@MonthlyRental", Devart.Data.SQLite.SQLiteType.Real).Value = leaseMonthly
        ' The next due date is one month from local now. AddMonths clamps to the month's last day,
        ' so 31 January becomes 28 or 29 February.
        mysqlcmd.Parameters.Add("@MonthlyRentalNextDue", Devart.Data.SQLite.SQLiteType.DateTime).Value = Now.AddMonths(1)
        mysqlcmd.Parameters.Add("@Deposit", Devart.Data.SQLite.SQLiteType.Real).Value = leaseDeposit
        ' The new price is stored unrounded here, unlike the CInt used on the buy path.
        mysqlcmd.Parameters.Add("@PriceNew", Devart.Data.SQLite.SQLiteType.Real).Value = purchasePrice
        ' Taken from the isPersonal field as it currently stands, converted with CInt (True -1,
        ' False 0).
        mysqlcmd.Parameters.Add("@Personal", Devart.Data.SQLite.SQLiteType.Integer).Value = CInt(isPersonal)

        mysqlcmd.Parameters.AddWithValue("@myconfig", myConfig)
        mysqlcmd.Parameters.AddWithValue("@50", 50)
        mysqlcmd.Parameters.AddWithValue("@100", 100)
        mysqlcmd.Parameters.AddWithValue("@annual", 300)
        mysqlcmd.Parameters.AddWithValue("@configTitle", aircraftSQLreader("AircraftConfigTitle"))

        mysqlcmd.ExecuteNonQuery()
        ' The catalogue reader is done once the insert has run; closing it leaves the player
        ' connection used next untouched.
        aircraftSQLreader.Close()

        'get its FLEETID
        Dim myFleetID As Integer = 0

        Dim myObj As Object

        ' LAST_INSERT_ROWID must run on PLAYERconnect before it closes, since SQLite tracks it per
        ' connection.
        mysqlcmd.CommandText = "SELECT LAST_INSERT_ROWID()"
        myObj = mysqlcmd.ExecuteScalar
        If IsDBNull(myObj) Then
        Else
            myFleetID = CInt(myObj)
        End If

        ' Both connections close before jobs are generated, whereas the buy path generates jobs
        ' first.
        AIRCRAFTSconn.Close()
        PLAYERconnect.Close()

        Dim myCities As Integer = fn_getRandom(5, 10)
        'put jobs in
        '5 to 10 initial jobs
        For i = 0 To myCities
            NEW_generate_job_code(myICAO, 0, "", myFleetID, True, 1.0F)
        Next

        If isMyOverviewOpen Then
            myOverview.populate_all()
        End If

        ' Here the image is copied before the seating step, the reverse of the buy path.
        Dim myFleetAircraft As New FleetAircraft(myFleetID)
        Dim myAircraft As New Aircraft(myFleetAircraft.AircraftId)
        myFleetAircraft.Image = myAircraft.Image
        myFleetAircraft.Save()
        XtraMessageBox.Show("Lease Completed Succesfully!",
                            "Lease Completed", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Passenger config opens the seating form for the new fleet ID; its dialog result is not
        ' acted on.
        If myConfig = 2 And myFleetID > 0 Then
            Dim myfrm3 As New frmFleetChangeSeating(myFleetID)
            myfrm3.StartPosition = FormStartPosition.CenterParent
            If myfrm3.ShowDialog = Windows.Forms.DialogResult.OK Then
            End If
            myfrm3.Dispose()
        End If
        ' isPersonal picks which open fleet list is refreshed.
        If isPersonal = True Then
            If isMyPersonalOpen Then
                myPersonalFrm.populate_fleet()
            End If
        Else
            'this is a company purchase
            If isMyFleetOpen Then
                myFleetFrm.populate_fleet_Grid()
            End If
        End If


        ' The achievement check and type-rating offer work as at the end of do_buy_aircraft.
        Check_Achievements()
        If myPilot.CanFlyByFleetId(myFleetID) = False Then
            myResult = XtraMessageBox.Show("You do not have a Type Rating for this aircraft!  Take the Type Rating test now?",
                           "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If myResult = Windows.Forms.DialogResult.Yes Then
                If isMyPersonalOpen Then
                    myPersonalFrm.BringToFront()
                Else
                    myPersonalFrm = New frmPersonal
                    myPersonalFrm.MdiParent = Me.MdiParent
                    myPersonalFrm.WindowState = FormWindowState.Maximized
                    myPersonalFrm.Show()
                End If
                myPersonalFrm.do_type_rating(myFleetID)
            End If
        End If
    End Sub

    ''' <summary>
    ''' For an unbound column captioned Cost to Lease, supplies 12.5% of the row's AircraftCostNew
    ''' value rounded to two decimals; every other column is left alone.
    ''' </summary>
    Private Sub GridView1_CustomUnboundColumnData(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles GridView1.CustomUnboundColumnData
        If e.Column.Caption = "Cost to Lease" Then
            e.Value = Math.Round(GridView1.GetRowCellValue(e.ListSourceRowIndex, "AircraftCostNew") * 0.125, 2)
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(sender As System.Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

    End Sub

    ''' <summary>
    ''' Exports the grid as shown, under the name Marketplace.
    ''' </summary>
    Private Sub BarButtonItem4_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        ExportToExcel(GridControl1, "Marketplace")
    End Sub

    ''' <summary>
    ''' Refresh reloads rows only; setup_Table is not called again because the columns already
    ''' exist.
    ''' </summary>
    Private Sub BarButtonItem1_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_aircraft_list()
    End Sub
End Class
