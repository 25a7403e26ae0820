' Loads a pilot's personal screen and fleet details from two SQLite databases, and handles actions
' on the selected fleet aircraft: flying, loading cargo, switching between cargo and passenger
' configuration, and reseating. The player database holds achievements, visits, type ratings, the
' ledger and the fleet's cargo, passengers and sectors. The static database supplies the count of
' enabled airports. setup_table defines the columns of the form-level tables myTRTable,
' myCargoTable, myVisitTable and myPaxTable, and the populate methods clear and refill those
' tables. Selecting a row in GridView3 stores myFleetId, which the fleet detail and action methods
' then read; most actions that change an aircraft refresh the list through populate_fleet.
Imports System.Runtime.InteropServices
Imports Devart.Common
Imports Devart.Data
Imports Devart.Data.SQLite
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGrid.Views.Base
Imports GMap.NET.WindowsForms
Imports GMap.NET
Partial Public Class frmPersonal
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Builds one wide tile per Achievement row. Each tile has an image element with the bold name
    ''' and a trophy or no_trophy picture, plus a bottom-left element with the description.
    ''' </summary>
    Public Sub populate_achievements()

        Me.TileControl1.Groups(0).Items.Clear()

        Dim myPlayerCon As New SQLiteConnection(myPlayerConnectionString)

        myPlayerCon.Open()

        Dim myAchCmd As New SQLiteCommand("SELECT * FROM Achievement", myPlayerCon)

        Dim myAchReader As SQLiteDataReader

        myAchReader = myAchCmd.ExecuteReader

        ' With no rows the loop is skipped and no tiles are added.
        If myAchReader.HasRows Then

            While myAchReader.Read

                Dim tileitem1 As New DevExpress.XtraEditors.TileItem
                tileitem1.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide

                ' HTML text must be enabled on the item for the <B> tags around the name to render
                ' as bold rather than as literal text.
                tileitem1.AllowHtmlText = DevExpress.Utils.DefaultBoolean.True

                Dim piximi As New DevExpress.XtraEditors.TileItemElement

                ' AchAwarded is converted with CBool, so 0 gives no_trophy and any non-zero value
                ' gives trophy; a null value cannot be converted.
                If Not CBool(myAchReader("AchAwarded")) Then
                    piximi.Image = My.Resources.no_trophy
                Else
                    piximi.Image = My.Resources.trophy
                End If

                ' The name is concatenated into the markup exactly as stored.
                piximi.Text = "<B>" & myAchReader("AchName") & "</B>"
                piximi.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleRight

                Dim textimi As New DevExpress.XtraEditors.TileItemElement

                textimi.Text = myAchReader("AchDescription")
                textimi.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft

                tileitem1.Elements.Add(piximi)
                tileitem1.Elements.Add(textimi)

                Me.TileGroup1.Items.Add(tileitem1)

            End While

        End If

        ' The reader is closed before its connection.
        myAchReader.Close()

        myPlayerCon.Close()

    End Sub


    ''' <summary>
    ''' Fills the header labels from a new Player and from Pilot 1, the same pilot ID used by the
    ''' type-rating query and the fly check.
    ''' </summary>
    Public Sub populate_cash()

        Dim myPlayer As New Player

        Me.lblName.Text = myPlayer.Name
        Me.lblHandle.Text = myPlayer.Handle

        Dim myPilot As New Pilot(1)

        ' Shows the rank text followed by the number in brackets, e.g. RankText "Captain" with
        ' Rank 3 gives "Captain (3)".
        Me.lblRank.Text = myPilot.RankText & " (" & myPilot.Rank & ")"

        lblCargoComp.Text = myPilot.JobsCompleted
        lblPaxComp.Text = myPilot.PaxJobsCompleted
        lblMisComp.Text = myPilot.MissionCompleted

        ' FormatCurrency with 2 uses the current culture's currency symbol and two decimals.
        Me.lblCash.Text = FormatCurrency(player_getCash(), 2)


    End Sub

    ''' <summary>
    ''' Both table adapters are pointed at the player database before filling; setting the
    ''' connection string after Fill would leave that fill on the adapter's previous connection.
    ''' </summary>
    Public Sub populate_ledger()

        Me.PersonalLedgerTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        Me.PersonalAccHistoryTableAdapter.Connection.ConnectionString = myPlayerConnectionString

        Me.PersonalAccHistoryTableAdapter.Fill(Me.PlayerDataSet.PersonalAccHistory)

        Me.PersonalLedgerTableAdapter.Fill(Me.PlayerDataSet.PersonalLedger)

    End Sub
    ''' <summary>
    ''' Must run once, before any populate method writes named columns into these tables; a second
    ''' call would add duplicate column names, which DataTable rejects.
    ''' </summary>
    Public Sub setup_table()

        ' The type-rating table is only defined here; populate_Type_Ratings binds it to its grid.
        myTRTable.Columns.Add("Aircraft Type", GetType(String))
        myTRTable.Columns.Add("Date Achieved", GetType(Date))

        With myCargoTable

            ' Columns added without a type hold strings.
            .Columns.Add("ID")
            .Columns.Add("Commodity")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Quantity")
            .Columns.Add("Condition")

        End With

        GridControl4.DataSource = myCargoTable

        ' The cargo ID stays in the table but is hidden from the user.
        GridView5.Columns("ID").Visible = False

        GridView5.BestFitColumns()

        ' Visit Grid 

        With myVisitTable

            .Columns.Add("ICAO")
            ' Visits and dates are typed so the grid sorts them numerically and chronologically
            ' instead of as text.
            .Columns.Add("Visits", GetType(Integer))
            .Columns.Add("Last Visit Date", GetType(Date))

        End With

        GridControl6.DataSource = myVisitTable

        'Pax tables
        With myPaxTable

            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Number of Passengers")
            .Columns.Add("Satisfaction")
            .Columns.Add("Income")
            .Columns.Add("Arrival Time")

        End With

        GridControl7.DataSource = myPaxTable

        ' The passenger row ID is kept but hidden, as for cargo.
        GridView8.Columns("ID").Visible = False

        GridView8.BestFitColumns()


    End Sub

    ''' <summary>
    ''' Refills the visit grid from the player database and sets lblVisited to the visited count
    ''' against all enabled airports in the static database.
    ''' </summary>
    Public Sub populate_visits()

        myVisitTable.Rows.Clear()

        Dim myplayercon As New SQLiteConnection(myPlayerConnectionString)

        myplayercon.Open()

        Dim myCount As Integer = 0

        ' Descending VisitNumber puts the most-visited airports first in the table.
        Dim myStaticCmd As New SQLiteCommand("SELECT * From Visit ORDER BY VisitNumber DESC", myplayercon)
        Dim myStaticReader As SQLiteDataReader

        myStaticReader = myStaticCmd.ExecuteReader


        If myStaticReader.HasRows Then

            While myStaticReader.Read

                Dim rw As DataRow = myVisitTable.NewRow

                rw("ICAO") = myStaticReader("VisitICAO")
                rw("Visits") = myStaticReader("VisitNumber")
                rw("Last Visit Date") = myStaticReader("VisitLastDate")

                myVisitTable.Rows.Add(rw)

                ' myCount counts Visit rows, so it equals the number of airports listed.
                myCount += 1

            End While

        End If

        myStaticReader.Close()
        myplayercon.Close()

        Me.GridControl6.DataSource = myVisitTable

        'Total Airports avail
        Dim AirCount As Integer = 0

        Dim myStaticCon As New SQLiteConnection(myStaticConnectionString)
        myStaticCon.Open()

        ' Only airports with AirportDisabled = 0 count toward the total.
        Dim myCountCmd As New SQLiteCommand("SELECT Count(AirportID) as AirCount FROM Airport WHERE AirportDisabled = 0", myStaticCon)

        Dim AirAns As Object = myCountCmd.ExecuteScalar

        If IsDBNull(AirAns) Then
            'do nothing
        Else
            AirCount = AirAns
        End If

        ' Percentage visited, e.g. 25 visits out of 500 airports gives (100 / 500) * 25 = 5, shown
        ' as "25 of 500 (5.000%)". The "/" operator works in Double, so a zero AirCount raises no
        ' exception and yields an infinite or NaN percentage.
        Dim myPercent As Double = (100 / AirCount) * myCount

        Me.lblVisited.Text = myCount.ToString & " of " & AirCount.ToString & " (" & FormatNumber(myPercent, 3) & "%)"

        myStaticCon.Close()
        myStaticCon = Nothing

        myplayercon = Nothing
        myStaticReader = Nothing

    End Sub

    ''' <summary>
    ''' Rebuilds the type-rating grid for pilot 1 from PilotTypeRating, one row per rated aircraft
    ''' type with its award date.
    ''' </summary>
    Public Sub populate_Type_Ratings()

        myTRTable.Rows.Clear()

        Dim myplayercon As New SQLiteConnection(myPlayerConnectionString)

        myplayercon.Open()

        Dim myTRCmd As New SQLiteCommand("SELECT * FROM PilotTypeRating WHERE PilotTypeRatingPilot = 1", myplayercon)

        Dim myTRReader As SQLiteDataReader

        myTRReader = myTRCmd.ExecuteReader

        If myTRReader.HasRows Then

            While myTRReader.Read

                Dim rw As DataRow = myTRTable.NewRow

                rw("Aircraft Type") = myTRReader("PilotTypeRatingType")
                rw("Date Achieved") = myTRReader("PilotTypeRatingAwarded")

                myTRTable.Rows.Add(rw)

            End While

        End If

        myTRReader.Close()

        myplayercon.Close()

        GridControl1.DataSource = myTRTable

    End Sub

    Private Sub btnFlyAircraft_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Stores the focused fleet ID in the shared myFleetId and centres the map on the aircraft's
    ''' airport; an empty location leaves the map where it was.
    ''' </summary>
    Private Sub GridView3_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView3.FocusedRowChanged

        myFleetId = GridView3.GetFocusedRowCellValue("FleetId")

        Dim myLoc As String = GridView3.GetFocusedRowCellValue("FleetLocation")

        If myLoc <> "" Then
            Dim myPoint1 As New PointLatLng(Airport_Get_lat(myLoc), Airport_Get_Lon(myLoc))
            myMap.Position = myPoint1
            myMap.Refresh()
        End If

        ' populate_fleet_details reads myFleetId, so it has to be called after the assignment
        ' above.
        populate_fleet_details()

    End Sub

    ''' <summary>
    ''' Shows the details of the aircraft in myFleetId, then fills its cargo grid and, through
    ''' populate_fleet_pax, its passenger grid.
    ''' </summary>
    Public Sub populate_fleet_details()
        Dim mySelAir As New FleetAircraft(myFleetId)

        Dim myConfig As String = "Cargo"

        ' Config 2 means passenger; any other value is shown as cargo, and seat changes are
        ' disabled.
        If mySelAir.Config = 2 Then
            myConfig = "Passenger"
            lblPaxSeats.Text = mySelAir.TotalPax
            btnChangeSeats.Enabled = True

            ' Seat counts are listed from class 4 down to class 1, separated by slashes.
            txtSeatConfig.Text = mySelAir.SeatClass4 & " / " & mySelAir.SeatClass3 & " / " & mySelAir.SeatClass2 & " / " & mySelAir.SeatClass1
            txtSeatConfig.Visible = True

        Else
            lblPaxSeats.Text = "N/A"
            btnChangeSeats.Enabled = False
            txtSeatConfig.Text = "0 / 0 / 0 / 0"
            txtSeatConfig.Visible = False
        End If

        lblConfig.Text = myConfig
        lblCondition.Text = mySelAir.Condition
        lbl50.Text = FormatNumber(mySelAir.TimeTo50HourCheck, 1)
        lbl100.Text = FormatNumber(mySelAir.TimeTo100HourCheck, 1)
        lblAnnual.Text = FormatNumber(mySelAir.TimeToAnnualCheck, 1)
        lblRange.Text = mySelAir.Range
        lblFuelCap.Text = mySelAir.FuelCapacityLBS
        lblCargoCap.Text = mySelAir.CargoCapacity

        If mySelAir.Leased Then

            LabelControl4.Visible = True

            txtRentalCost.Text = FormatCurrency(mySelAir.MonthlyRental, 0)

            txtRentalCost.Visible = True

            txtNextDue.Text = mySelAir.MonthlyRentalNextDue.ToShortDateString

            txtNextDue.Visible = True

            ' An overdue rental date turns red; Color.Empty puts back the default colour when it
            ' is not overdue.
            If mySelAir.MonthlyRentalNextDue < Now Then
                txtNextDue.ForeColor = Color.Red
            Else
                txtNextDue.ForeColor = Color.Empty
            End If

        Else

            LabelControl4.Visible = False
            txtRentalCost.Visible = False
            txtNextDue.Visible = False

        End If

        ' Status is matched on its first nine characters, so any status starting with "Impounded"
        ' shows the pay-fine button and the release time.
        If Microsoft.VisualBasic.Left(mySelAir.Status, 9) = "Impounded" Then
            btnPayFine.Visible = True
            lblImpounded.Text = "Impounded until " & mySelAir.UnavailableUntil.ToString(ddMM & " HH:mm")
            lblImpounded.Visible = True
        Else
            btnPayFine.Visible = False
            lblImpounded.Visible = False

            ' Apart from impounding, only an unavailable aircraft with reason "Delivery" gets a
            ' message; the label is already hidden for every other case.
            If mySelAir.Unavailable Then
                If mySelAir.UnavailableReason = "Delivery" Then
                    lblImpounded.Text = "In Transit until " & mySelAir.UnavailableUntil.ToString(ddMM & " HH:mm")
                    lblImpounded.Visible = True
                Else
                    lblImpounded.Visible = False
                End If
            End If

        End If

        ' The premium, due date and their two captions are shown only for insured aircraft.
        If mySelAir.Insured Then
            lblInsurance.Text = FormatCurrency(mySelAir.InsurancePremium, 0)
            txtInsuranceDue.Text = mySelAir.InsuranceNextDue.ToString(ddMM)
            lblInsurance.Visible = True
            txtInsuranceDue.Visible = True
            LabelControl11.Visible = True
            LabelControl13.Visible = True
        Else
            lblInsurance.Text = "0"
            txtInsuranceDue.Text = ""
            lblInsurance.Visible = False
            txtInsuranceDue.Visible = False
            LabelControl11.Visible = False
            LabelControl13.Visible = False
        End If

        myCargoTable.Rows.Clear()

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)

        mycon.Open()

        Dim myCmd As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @myid", mycon)

        ' The fleet ID is passed as a parameter rather than built into the SQL text.
        myCmd.Parameters.AddWithValue("@myid", myFleetId)

        Dim myReader As SQLiteDataReader
        myReader = myCmd.ExecuteReader
        If myReader.HasRows Then

            While myReader.Read

                Dim rw As DataRow = myCargoTable.NewRow

                rw("ID") = myReader("FleetCargoId")
                rw("Commodity") = myReader("FleetCargoCommodDesc")
                rw("From ICAO") = myReader("FleetCargoFromICAO")
                rw("To ICAO") = myReader("FleetCargoToICAO")
                rw("Quantity") = myReader("FleetCargoQuantity")
                rw("Condition") = myReader("FleetCargoCondition")

                myCargoTable.Rows.Add(rw)

            End While

        End If

        mycon.Close()

        GridControl4.DataSource = myCargoTable

        ' Columns are refitted after each reload so widths follow the new contents.
        GridView5.BestFitColumns()

        ' Passenger loads for the same aircraft are refreshed last.
        populate_fleet_pax(myFleetId)

    End Sub

    ''' <summary>
    ''' Refills the passenger grid with the FleetPax rows of the given fleet ID. CDate requires
    ''' every FleetPaxArriveTime to be convertible to a date.
    ''' </summary>
    Public Sub populate_fleet_pax(myfleetid As Object)

        myPaxTable.Rows.Clear()

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)

        mycon.Open()

        Dim myCmd As New SQLiteCommand("SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid", mycon)

        myCmd.Parameters.AddWithValue("@myid", myfleetid)

        Dim myReader As SQLiteDataReader
        myReader = myCmd.ExecuteReader
        If myReader.HasRows Then

            While myReader.Read

                Dim rw As DataRow = myPaxTable.NewRow

                rw("ID") = myReader("FleetPaxId")
                rw("From ICAO") = myReader("FleetPaxFromICAO")
                rw("To ICAO") = myReader("FleetPaxToICAO")
                rw("Number of Passengers") = myReader("FleetPaxTotal")
                rw("Satisfaction") = myReader("FleetPaxSatisfaction")
                rw("Income") = myReader("FleetPaxSalesTotal")
                rw("Arrival Time") = CDate(myReader("FleetPaxArriveTime"))

                myPaxTable.Rows.Add(rw)

            End While

        End If

        mycon.Close()

        GridControl7.DataSource = myPaxTable

        GridView8.BestFitColumns()

    End Sub

    Private Sub ChartControl4_Click(sender As Object, e As EventArgs) Handles ChartControl4.Click

    End Sub

    ''' <summary>
    ''' Runs the checks in order: availability, type rating, maintenance, failed ferry mission. Then
    ''' it asks for a destination and starts the flight from the aircraft's current location.
    ''' </summary>
    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click

        'Fly button

        'Bring up destination list.....

        'Check condition and maint due?????
        Dim myFleetAircraft As New FleetAircraft(myFleetId)

        If myFleetAircraft.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        'Check no Type Ratings!
        Dim myPilot As New Pilot(1)

        ' Answering Yes hands over to the type-rating test and ends here; answering No continues
        ' with the checks below.
        If myPilot.CanFly(myFleetAircraft.FlightSimType) = False Then

            Dim ansMsg As DialogResult = XtraMessageBox.Show("You do not have a Type Rating for this aircraft!  Take the Type Rating test now?", "Not Type Rated!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If ansMsg = Windows.Forms.DialogResult.Yes Then

                myPersonalFrm.do_type_rating(myFleetAircraft.ID)
                Exit Sub

            End If

        End If

        ' A False result from Check_Maintenance ends the click here without a message.
        If myFleetAircraft.Check_Maintenance Then
            'NO MESSAGE NEEDED!
        Else
            'CASE FLEET HAS SERIOUS PROBLEMS - ie Panels, Oil leak etc!
            Exit Sub
        End If

        'Check if Fleet ac is in Error for ferry mission!
        Dim myFerry As Integer = 0
        Dim myMission As Mission

        ' A positive Mission value ties the aircraft to a mission.
        If myFleetAircraft.Mission > 0 Then

            myMission = New Mission(myFleetAircraft.Mission)

            ' A ferry aircraft below 20% condition fails its mission (19 fails, 20 passes).
            If myMission.Type = MissionType.Ferry And myFleetAircraft.Condition < 20 Then

                'Messages
                myMission.Result = 2 'SET TO LOST!!!

                Company_add_rep(myMission.MissionRepPenalty * -1, 3, Now, "", "Failed Ferry Mission: " & myFleetAircraft.Desc & " (Condition: " & myFleetAircraft.Condition.ToString & "%" & ") at " & myFleetAircraft.Location & " (Ferry from " & myMission.StartICAO & " to " & myMission.EndICAO & ")", False)

                Dim myNPC As New NPC(myMission.NPC)

                myNPC.DeductRep(myMission.MissionRepPenalty)

                myNPC.Save()

                myMission.Save()

                ' The ferried aircraft is removed from the fleet and the fleet list is reloaded
                ' before the player is told.
                myFleetAircraft.Delete(False)

                populate_fleet()

                MessageBox("You have failed the Mission!  Condition < 20%!", "Aircraft Returned", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Exit Sub

            Else

                ' A ferry aircraft still above the limit passes its ID to the airport chooser.
                myFerry = myFleetAircraft.ID

            End If

        End If

        Dim myICAO As String = ""

        Dim myFrm As New frmSDAirportChooser(False, False, False, myFerry, 0, myFleetAircraft.ID, False)

        myFrm.StartPosition = FormStartPosition.CenterParent
        ' The destination is read only when the chooser closes with OK, and before it is disposed.
        If myFrm.ShowDialog = Windows.Forms.DialogResult.OK Then
            myICAO = myFrm.myICAO
        End If
        myFrm.Dispose()

        ' Cancelling the chooser leaves myICAO empty, so nothing is flown.
        If myICAO = "" Then
            Exit Sub
        End If

        Generic_fly_now(myFleetId, fleet_getLocation(myFleetId), myICAO, myFleetAircraft.Mission)

    End Sub

    Private Sub btnLoadCargo_Click(sender As Object, e As EventArgs) Handles btnLoadCargo.Click

        do_load_cargo()

    End Sub

    Public Sub do_load_cargo()

        ' A zero fleet ID skips loading entirely.
        If myFleetId = 0 Then
            Exit Sub
        End If

        Dim myFleetAircraft As New FleetAircraft(myFleetId)

        If myFleetAircraft.UnavailableUntil > Now Then
            XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        Dim myFrm As New CargoLoading(myFleetId, False, False, "", 0, False, 0, False, Date.MinValue)
        myFrm.StartPosition = FormStartPosition.CenterParent
        Dim ansCargoLoading As DialogResult = myFrm.ShowDialog()

        ' The fleet list is refreshed only when the loading dialog returns OK.
        If ansCargoLoading = Windows.Forms.DialogResult.OK Then

            populate_fleet()

        End If

    End Sub

    Private Sub btnConfigChange_Click(sender As Object, e As EventArgs) Handles btnConfigChange.Click

        do_change_config()


    End Sub

    ''' <summary>
    ''' Switches the selected aircraft between cargo (Config 1) and passenger (any other value).
    ''' Mission and availability checks come first, and each direction is applied only when its
    ''' dialog returns OK.
    ''' </summary>
    Public Sub do_change_config()

        If myFleetId > 0 Then
            Dim myFleetAircraft As New FleetAircraft(myFleetId)

            If myFleetAircraft.Mission > 0 Then

                MessageBox("This aircraft is part of a Ferry mission and cannot be reconfigured!!", "Aircraft not available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub

            End If

            If myFleetAircraft.UnavailableUntil > Now Then
                XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If


            ' Cargo to passenger: the configuration is set to 2, then the class seat counts and
            ' class configuration chosen in the dialog are saved.
            If myFleetAircraft.Config = 1 Then

                Dim myFrm As New frmFleetChangeConfig(myFleetId)

                myFrm.StartPosition = FormStartPosition.CenterParent
                myFrm.lblDesc.Text = "Change the aircraft configuration from Cargo to Passenger?"

                Dim myTraining As DialogResult = myFrm.ShowDialog()

                If myTraining = Windows.Forms.DialogResult.OK Then

                    fleet_set_config(myFleetId, 2)

                    Dim myclass_config As Integer = myFrm.get_class_config
                    Dim myclass1 As Integer = myFrm.get_class1
                    Dim myclass2 As Integer = myFrm.get_class2
                    Dim myclass3 As Integer = myFrm.get_class3
                    Dim myclass4 As Integer = myFrm.get_class4

                    fleet_set_pax(myFleetId, myclass1, myclass2, myclass3, myclass4, myclass_config)

                    populate_fleet()

                Else

                End If

                myFrm.Dispose()

            Else

                ' Passenger to cargo: any Sector rows using this aircraft need the player's
                ' consent before the change goes ahead.
                Dim checkRoutes As Boolean = False

                Dim mySectorcon As New SQLiteConnection(myPlayerConnectionString)

                mySectorcon.Open()

                Dim mySectorCmd As New SQLiteCommand("SELECT * FROM Sector WHERE SectorFleetId = @myid", mySectorcon)

                mySectorCmd.Parameters.AddWithValue("@myid", myFleetId)

                Dim mySectorRdr As SQLiteDataReader

                mySectorRdr = mySectorCmd.ExecuteReader

                ' Only whether a sector exists matters, so no rows are read.
                If mySectorRdr.HasRows Then
                    checkRoutes = True
                End If

                mySectorRdr.Close()

                mySectorcon.Close()

                mySectorcon = Nothing

                If checkRoutes Then

                    Dim ansRoute As DialogResult

                    ansRoute = XtraMessageBox.Show("This Aircraft is ultilised on Passenger Sectors! Remove these Sectors?", "Cancel Sectors?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                    ' Declining the sector removal ends the change before the confirmation dialog
                    ' opens.
                    If ansRoute = Windows.Forms.DialogResult.No Then
                        Exit Sub
                    End If

                End If

                Dim myFrm As New frmFleetChangeConfigPax

                myFrm.StartPosition = FormStartPosition.CenterParent
                myFrm.lblDesc.Text = "Change the aircraft configuration from Passenger to Cargo?"

                Dim myans As DialogResult = myFrm.ShowDialog()

                If myans = Windows.Forms.DialogResult.OK Then

                    ' Sectors are deleted only after the confirmation dialog returns OK, so
                    ' cancelling there keeps them.
                    fleet_set_config(myFleetId, 1)

                    Dim myDeleteCon As New SQLiteConnection(myPlayerConnectionString)

                    myDeleteCon.Open()

                    Dim myDeleteCmd As New SQLiteCommand("DELETE FROM Sector WHERE SectorFleetId = @myid", myDeleteCon)

                    myDeleteCmd.Parameters.AddWithValue("@myid", myFleetId)

                    myDeleteCmd.ExecuteNonQuery()

                    myDeleteCon.Close()


                    ' The routes window is refreshed only while it is open, so it stops listing
                    ' the deleted sectors.
                    If isMySimplePaxOpen Then
                        mySimplePax.populate_routes()
                    End If

                    populate_fleet()

                Else

                End If

                myFrm.Dispose()

            End If

        End If

    End Sub

    Private Sub btnChangeSeats_Click(sender As Object, e As EventArgs) Handles btnChangeSeats.Click

        do_change_seating()

    End Sub

    ''' <summary>
    ''' Changes the seating of a passenger aircraft through the same dialog used for conversion. It
    ''' requires the aircraft to be available, to have no mission and to already have Config 2.
    ''' </summary>
    Public Sub do_change_seating()

        If myFleetId > 0 Then
            Dim myAC As New FleetAircraft(myFleetId)

            If myAC.UnavailableUntil > Now Then
                XtraMessageBox.Show("This aircraft is not currently available.", "Not currently available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            If myAC.Mission > 0 Then

                MessageBox("This aircraft is part of a Ferry mission and cannot be reconfigured!!", "Aircraft not available!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Exit Sub

            End If

            If myAC.Config <> 2 Then
                XtraMessageBox.Show("This aircraft is not configured for passengers!", "Wrong config", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Dim myFrm As New frmFleetChangeConfig(myFleetId)

            myFrm.StartPosition = FormStartPosition.CenterParent
            myFrm.lblDesc.Text = "Choose new aircraft seating configuration below"
            myFrm.Text = "Change Seating for Aircraft"

            Dim myTraining As DialogResult = myFrm.ShowDialog()

            If myTraining = Windows.Forms.DialogResult.OK Then

                ' The configuration is written as 2 again before the new seat counts are saved
                ' with fleet_set_pax.
                fleet_set_config(myFleetId, 2)

                Dim myclass_config As Integer = myFrm.get_class_config
                Dim myclass1 As Integer = myFrm.get_class1
                Dim myclass2 As Integer = myFrm.get_class2
                Dim myclass3 As Integer = myFrm.get_class3
                Dim myclass4 As Integer = myFrm.get_class4

                fleet_set_pax(myFleetId, myclass1, myclass2, myclass3, myclass4, myclass_config)

                populate_fleet()

            Else

            End If

        End If

    End Sub

End Class
