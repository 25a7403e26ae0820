' Builds the cargo loading form's view of one fleet aircraft at its current or overridden airport:
' passengers, on-board cargo, cargo available to load, fuel and weight limits. The Load handler
' fixes the working location and destination first, then calls the populate routines, which read
' the player database (and, for virtual airline cargo, a web list). Each routine fills a
' class-level array or field (myOnBoardItems, myAvailItems, PaxWeight, FuelCurrentLbs, MTOW,
' emptyWeight) that other parts of the form read. The routines can be called again to refresh the
' lists after cargo or fuel changes.
Imports Devart.Data.SQLite
Imports DevExpress.Utils

Partial Public Class CargoLoading
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets up the form in a fixed order. myICAO must be settled before any populate routine runs,
    ''' because every query and distance below is keyed on it.
    ''' </summary>
    Private Sub CargoLoading_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim myFleet As New FleetAircraft(myFleetId)

        ' With an overridden location, the form works at myNewLoc instead of the aircraft's stored
        ' location. The action buttons and the transfer button are disabled, so the screen can
        ' show cargo there but not act on it.
        If OverrideLoc = True Then
            myICAO = myNewLoc
            Me.SimpleButton1.Enabled = False
            Me.SimpleButton2.Enabled = False
            Me.SimpleButton3.Enabled = False
            Me.btnTransfer.Enabled = False
        Else
            myICAO = myFleet.Location
        End If

        Dim myPlayer As New Player

        ' The virtual airline checkbox is offered only to players with a company id above zero.
        ' Otherwise it is also unchecked, so populate_available_cargo never fetches the web cargo
        ' list for them.
        If myPlayer.VACompanyID > 0 Then
            Me.chkShowVA.Visible = True
        Else
            Me.chkShowVA.Visible = False
            Me.chkShowVA.Checked = False
        End If

        'does this aircraft have any passengers? first check mission manager
        Dim myERROR As Integer

        ' A mission fixes the destination used for the distance label and marks the aircraft as
        ' carrying passengers when the mission has any. hasPax is only ever set to True here,
        ' never reset.
        If myMissionId > 0 Then
            Dim myMission As New Mission(myMissionId)
            myToICAO = myMission.EndICAO
            If myMission.MissionPax > 0 Then
                hasPax = True
            End If
        End If

        If myToICAO <> "" Then
            Me.lblDistTo.Text = "Distance to " & myToICAO & ": " & AirportDistance(myICAO, myToICAO) & "NM"
        Else
            Me.lblDistTo.Text = ""
        End If

        Dim thisAirport As New Airport(myICAO)

        myForeColour = Me.lblAvail.ForeColor

        Me.lblAvailFuel.Visible = False

        ' The depot option is hidden when the player does not own a base at this airport.
        If Base_check_base_owned(myICAO, False) = False Then
            Me.radioDepot.Visible = False
        End If

        Me.lblBaseIcao.Text = myICAO
        Me.lblAircraftDesc.Text = myFleet.Desc
        Me.lblBaseDetails.Text = thisAirport.Details

        myERROR = myPlayer.VACompanyID

        ' lblCapacity is set here, but populate_available_cargo below rewrites it as MTOW minus
        ' empty weight, so that second value is what the user sees.
        Me.lblCapacity.Text = fleet_Get_Cargo_Capacity(myFleetId).ToString

        populate_pax_info()
        populate_available_cargo()
        populate_fleet_cargo()
        ' Current fuel as a percentage of capacity. For example, capacity 1000 lbs and current 250
        ' lbs gives 100 / 1000 * 250 = 25.0%.
        Dim myPercent As Double = 100 / myFleet.FuelCapacityLBS * myFleet.FuelCurrentLBS

        ' The per-pound fuel price is chosen by the aircraft's fuel type: 100LL for AvGas, JetA
        ' for everything else. The fuel group caption names the type.
        If myFleet.FuelType = FuelTypeEnum.AvGas Then
            myfuelPrice = Airport_Get_100LL_Price_LBS(myICAO)
            Me.GroupControl2.Text = "Fuel Loading (100LL)  Current: " & FormatNumber(myPercent, 1) & "%"
        Else
            myfuelPrice = Airport_get_JetA_Price_LBS(myICAO)
            Me.GroupControl2.Text = "Fuel Loading (JetA)  Current: " & FormatNumber(myPercent, 1) & "%"
        End If

        ' Runs after the cargo and passenger routines, so the weight update that follows sees the
        ' loads they just stored.
        populate_fuel_position()
        update_MTOW_values()

        check_transfer()

    End Sub

    ''' <summary>
    ''' Shows the transfer button only while the airport reports more than zero aircraft at this
    ''' location for this fleet id. The Load handler calls it last, and it can be called again after
    ''' cargo moves.
    ''' </summary>
    Public Sub check_transfer()

        Dim myAirport As New Airport(myICAO)

        If myAirport.HasAircraftAtLoc(False, myFleetId) > 0 Then
            Me.btnTransfer.Visible = True
        Else
            Me.btnTransfer.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Works out passenger count, passenger weight and luggage weight, stores them in PaxWeight,
    ''' myNumPax and myLuggage, and shows them in the passenger labels. Mission passengers take
    ''' priority; the FleetPax table is read only when the mission has none.
    ''' </summary>
    Public Sub populate_pax_info()

        Dim myNumPax As Double
        Dim myNumLuggage As Double
        Dim myNumPaxWeight As Double

        Dim hasMissionPax As Boolean = False

        If myMissionId > 0 Then
            Dim myMission As New Mission(myMissionId)

            If myMission.MissionPax > 0 Then
                myNumPax = myMission.MissionPax
                ' For mission passengers, luggage and weight are computed from the head count and
                ' the mission's start and end airports, not read from stored rows.
                myNumLuggage = Pax_calc_luggage(myMission.MissionPax, myMission.StartICAO, myMission.EndICAO)
                myNumPaxWeight = pax_calc_weight(myMission.MissionPax)
                hasMissionPax = True
            End If
        End If

        If hasMissionPax = False Then
            Dim myConn As New SQLiteConnection(myPlayerConnectionString)
            myConn.Open()

            Dim myCommPax As New SQLiteCommand("SELECT SUM(FleetPaxTotal) As TotalPax, SUM(FleetPaxTotalLuggage) as TotalLuggage, SUM(FleetPaxWeight) as TotalPaxWeight FROM FleetPax WHERE FleetPaxFleetId = @myid", myConn)

            myCommPax.Parameters.AddWithValue("@myid", myFleetId)

            Dim myReaderPax As SQLiteDataReader

            myReaderPax = myCommPax.ExecuteReader

            ' SUM with no matching rows still returns one row whose values are NULL. The IsDBNull
            ' test on TotalPax leaves all three totals at zero in that case.
            If myReaderPax.HasRows = True Then
                myReaderPax.Read()
                If IsDBNull(myReaderPax.Item("TotalPax")) = False Then
                    myNumPax = myReaderPax.Item("TotalPax")
                    myNumLuggage = myReaderPax.Item("TotalLuggage")
                    myNumPaxWeight = myReaderPax.Item("TotalPaxWeight")
                End If
            End If

            myReaderPax.Close()

            myConn.Close()
        End If

        If myNumPax > 0 Then
            hasPax = True
            Me.lblPaxLbs.Text = myNumPax.ToString & " Pax, " & myNumPaxWeight.ToString & " lbs"
            Me.lblPaxLuggageLbs.Text = myNumLuggage.ToString & " lbs"
            ' The total shown and stored in PaxWeight is people plus luggage. For example, 4 pax
            ' weighing 680 lbs with 120 lbs of luggage gives 800 lbs.
            Me.lblTotalLbs.Text = (myNumPaxWeight + myNumLuggage).ToString & " lbs"
            PaxWeight = myNumPaxWeight + myNumLuggage
        Else
            Me.lblPaxLbs.Text = "0 lbs"
            Me.lblPaxLuggageLbs.Text = "0 lbs"
            Me.lblTotalLbs.Text = "0 lbs"
            PaxWeight = 0
        End If

        ' The count is held as a Double while it is summed, then cut to an Integer for the class
        ' field.
        Me.myNumPax = CInt(myNumPax)
        myLuggage = myNumLuggage
    End Sub

    ''' <summary>
    ''' Sets up the fuel slider and its labels for the aircraft's current fuel.
    ''' </summary>
    Public Sub populate_fuel_position()
        Dim thisFleet As New FleetAircraft(myFleetId)

        Dim LbsperGallon As Double = 0
        If myFleet.FuelType = FuelTypeEnum.AvGas Then
            LbsperGallon = 2.72155
        Else
            LbsperGallon = 3.075356
        End If
        FuelCurrentLbs = thisFleet.FuelCurrentLBS
        Dim FuelCurrentGallons As Double = thisFleet.FuelCurrentUSG


        Me.lblCurrentFuel.Text = FormatNumber(FuelCurrentLbs, 1) & " Lbs" & vbCrLf & FormatNumber(FuelCurrentGallons * LbsperGallon, 1) & " Kg" & vbCrLf & FormatNumber(FuelCurrentGallons, 1) & " USG"

        Me.lblSliderLower.Text = FormatNumber(FuelCurrentLbs, 1) & " Lbs, " & FormatNumber(FuelCurrentGallons * LbsperGallon, 1) & " Kg"
        FuelCapacityLbs = thisFleet.FuelCapacityLBS
        Dim FuelCapacityGallons As Double = thisFleet.FuelCapacityUSG


        ' The slider's minimum is the fuel already on board and its maximum is tank capacity, so
        ' it can only express fuel to add, never to drain.
        Me.trackFuel.Properties.Maximum = FuelCapacityLbs
        Me.trackFuel.Properties.Minimum = FuelCurrentLbs

        If FuelCurrentLbs > 0 Then

            Me.lblSliderLower.Text = FormatNumber(FuelCurrentLbs, 1) & " Lbs, " & FormatNumber(FuelCurrentGallons * LbsperGallon, 1) & " Kg"
        End If


        Me.lblSliderUpper.Text = FormatNumber(FuelCapacityLbs, 1) & " Lbs, " & FormatNumber(FuelCapacityGallons * LbsperGallon, 1) & " Kg"


        ' Starting the slider at the current fuel means nothing is queued to load yet, which is
        ' why the amount and cost labels are reset to zero.
        Me.trackFuel.Value = FuelCurrentLbs

        Me.lblFuelToLoad.Text = "Amount to Load: 0 Lbs, 0 Kg"
        Me.lblFuelCost.Text = FormatCurrency(0, 2)

    End Sub

    ''' <summary>
    ''' Rebuilds myOnBoardItems from the FleetCargo rows for this aircraft and lists them in
    ''' ListBoxControl2. It also works out which items can go on by overland transport. The
    ''' connection is closed in Finally even if reading fails.
    ''' </summary>
    Public Sub populate_fleet_cargo()

        Dim hasOverland As Boolean = False
        Dim OverlandList As String = ""

        Dim mySQlconnect As New SQLiteConnection(myPlayerConnectionString)

        mySQlconnect.Open()

        Try
        Dim mySQLcomm As New SQLiteCommand("SELECT * FROM FleetCargo WHERE FleetCargoFleetId = " & myFleetId.ToString, mySQlconnect)
        Dim myReader As SQLiteDataReader


        myReader = mySQLcomm.ExecuteReader

        Dim myCtr As Integer = 0

        ' ReDim to index 0 leaves one default element when there are no rows. The empty-hold test
        ' after the loop relies on this.
        ReDim myOnBoardItems(0)

        While myReader.Read

            ReDim Preserve myOnBoardItems(myCtr)

            ' Commodity 1001 and virtual airline cargo with a job id above zero keep the
            ' description stored on the row. Other cargo, including rows where the VA job id is
            ' NULL, takes its description from the Commod lookup.
            If myReader.Item("FleetCargoCommodId") = 1001 Then
                myOnBoardItems(myCtr).CargoTypeDesc = myReader.Item("FleetCargoCommodDesc")
            Else
                If IsDBNull(myReader.Item("FleetCargoVAJobId")) = False Then
                    If myReader.Item("FleetCargoVAJobId") > 0 Then
                        myOnBoardItems(myCtr).CargoTypeDesc = myReader.Item("FleetCargoCommodDesc")
                    Else
                        Dim thisCommod As New Commod(myReader.Item("FleetCargoCommodId"), "")
                        myOnBoardItems(myCtr).CargoTypeDesc = thisCommod.Desc
                    End If
                Else
                    Dim thisCommod As New Commod(myReader.Item("FleetCargoCommodId"), "")
                    myOnBoardItems(myCtr).CargoTypeDesc = thisCommod.Desc
                End If
            End If

            myOnBoardItems(myCtr).CargoId = myReader.Item("FleetCargoId")
            myOnBoardItems(myCtr).CargoJobId = myReader.Item("FleetCargoJobId")
            myOnBoardItems(myCtr).CargoMissionId = myReader.Item("FleetCargoMissionId")

            If IsDBNull(myReader.Item("FleetCargoVAJobId")) = False Then
                myOnBoardItems(myCtr).CargoVAJobId = myReader.Item("FleetCargoVAJobId")
            Else
                myOnBoardItems(myCtr).CargoVAJobId = 0
            End If

            myOnBoardItems(myCtr).CargoQuantity = myReader.Item("FleetCargoQuantity")
            myOnBoardItems(myCtr).CargoType = myReader.Item("FleetCargoCommodId")
            myOnBoardItems(myCtr).CargoCondition = myReader.Item("FleetCargoCondition")

            If IsDBNull(myReader.Item("FleetCargoToICAO")) = False Then
                myOnBoardItems(myCtr).CargoToICAO = myReader.Item("FleetCargoToICAO")
            End If

            If IsDBNull(myReader.Item("FleetCargoFromICAO")) = False Then
                myOnBoardItems(myCtr).CargoFromICAO = myReader.Item("FleetCargoFromICAO")
            End If

            If IsDBNull(myReader.Item("FleetCargoTimeElapsed")) = False Then
                myOnBoardItems(myCtr).TimeElapsed = myReader.Item("FleetCargoTimeElapsed")
            End If

            If IsDBNull(myReader.Item("FleetCargoOtherId")) = False Then
                myOnBoardItems(myCtr).CargoOtherId = myReader.Item("FleetCargoOtherId")
            End If

            ' Every on-board item is stamped with the current airport, not with where it was
            ' loaded.
            myOnBoardItems(myCtr).CargoICAO = myICAO

            ' Cargo can go overland when its destination is less than 200 NM from here and is not
            ' this airport, and it did not start here. For example, cargo bound for an airport 150
            ' NM away that was loaded elsewhere qualifies. Cargo picked up at this airport, or
            ' bound for it, does not.
            If IsDBNull(myReader.Item("FleetCargoToICAO")) = False AndAlso ((AirportDistance(myReader.Item("FleetCargoToICAO"), myICAO) < 200) And (myReader.Item("FleetCargoToICAO") <> myICAO)) Then

                If IsDBNull(myReader.Item("FleetCargoFromICAO")) OrElse myReader.Item("FleetCargoFromICAO") <> myICAO Then

                    myOnBoardItems(myCtr).canOverland = True
                    hasOverland = True

                    If OverlandList = "" Then
                        OverlandList = myReader.Item("FleetCargoToICAO")
                    Else
                        OverlandList = OverlandList & ", " & myReader.Item("FleetCargoToICAO")
                    End If

                End If
            Else
                myOnBoardItems(myCtr).canOverland = False
            End If

            myCtr = myCtr + 1

        End While

        Me.ListBoxControl2.Items.Clear()

        ' A single element with quantity zero is the placeholder left by the ReDim above, so the
        ' list is left blank. A real single row with quantity zero is hidden the same way.
        If myOnBoardItems.Length = 1 And myOnBoardItems(0).CargoQuantity = 0 Then
            'do nothing cargo hold is empty otherwise you get a 1 for one entry at 0
        Else

            Dim tagStr As String = ""

            For myctr = 0 To myOnBoardItems.Length - 1

                ' Only one origin tag is applied, in this order of precedence: mission [M], job
                ' [J], virtual airline [VA], then commodity 1001 [P]. Overland eligibility then
                ' appends " >", giving for example " [J] >".
                If myOnBoardItems(myctr).CargoMissionId > 0 Then
                    tagStr = " [M]"
                Else
                    If myOnBoardItems(myctr).CargoJobId > 0 Then
                        tagStr = " [J]"
                    Else
                        If myOnBoardItems(myctr).CargoVAJobId > 0 Then
                            tagStr = " [VA]"
                        Else
                            If myOnBoardItems(myctr).CargoType = 1001 Then
                                tagStr = " [P]"
                            Else
                                tagStr = ""
                            End If
                        End If
                    End If
                End If

                If myOnBoardItems(myCtr).canOverland = True Then
                    If tagStr = "" Then
                        tagStr = " >"
                    Else
                        tagStr = tagStr & " >"
                    End If
                End If

                Me.ListBoxControl2.Items.Add(myOnBoardItems(myctr).CargoTypeDesc & tagStr & vbTab & myOnBoardItems(myctr).CargoQuantity.ToString & vbTab & myOnBoardItems(myctr).CargoToICAO)
            Next
        End If

        If hasOverland = True Then
            Me.lblOverlandIndicator.Text = "Overland transport available to: " & OverlandList
            Me.lblOverlandIndicator.Visible = True
        Else
            Me.lblOverlandIndicator.Visible = False
        End If

        Finally
            mySQlconnect.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills myAvailItems from up to three sources in turn: base cargo at this airport, owned parts
    ''' when chkShowParts is checked, and the virtual airline web list. It then fills
    ''' ListBoxControl1 and refreshes the MTOW and capacity labels. myCtr runs on across all sources
    ''' so each appends after the last.
    ''' </summary>
    Public Sub populate_available_cargo()
        Dim myCtr As Integer

        Dim mySQLConnect As New SQLiteConnection(myPlayerConnectionString)

        mySQLConnect.Open()

        ' Only base cargo with a positive quantity that is not marked in transit can be loaded.
        Dim mySQLComm As New SQLiteCommand("Select * FROM BaseCargo WHERE BaseCargoICAO = @baseicao AND BaseCargoQuantity > 0 AND BaseCargoInTransit = 0", mySQLConnect)
        mySQLComm.Parameters.AddWithValue("@baseicao", myICAO)
        Dim myReader As SQLiteDataReader

        myReader = mySQLComm.ExecuteReader

        myCtr = 0


        ReDim myAvailItems(0)

        If myReader.HasRows = True Then
            While myReader.Read

                ReDim Preserve myAvailItems(myCtr)

                myAvailItems(myCtr).CargoId = myReader.Item("BaseCargoId")
                myAvailItems(myCtr).CargoICAO = myReader.Item("BaseCargoICAO")

                If IsDBNull(myReader.Item("BaseCargoFromICAO")) = False Then
                    myAvailItems(myCtr).CargoFromICAO = myReader.Item("BaseCargoFromICAO")
                Else
                    myAvailItems(myCtr).CargoFromICAO = ""
                End If

                If IsDBNull(myReader.Item("BaseCargoToICAO")) = False Then
                    myAvailItems(myCtr).CargoToICAO = myReader.Item("BaseCargoToICAO")
                Else
                    myAvailItems(myCtr).CargoToICAO = ""
                End If

                myAvailItems(myCtr).CargoQuantity = myReader.Item("BaseCargoQuantity")
                myAvailItems(myCtr).CargoType = myReader.Item("BaseCargoType")
                myAvailItems(myCtr).CargoTypeDesc = myReader.Item("BaseCargoTypeDesc")
                myAvailItems(myCtr).CargoJobId = myReader.Item("BaseCargoJobId")
                myAvailItems(myCtr).CargoMissionId = myReader.Item("BaseCargoMissionId")
                myAvailItems(myCtr).CargoVAJobId = 0
                myAvailItems(myCtr).CargoCondition = myReader.Item("BaseCargoCondition")

                If IsDBNull(myReader.Item("BaseCargoTimeElapsed")) = False Then
                    myAvailItems(myCtr).TimeElapsed = myReader.Item("BaseCargoTimeElapsed")
                End If

                myCtr = myCtr + 1

            End While
        End If

        myReader.Close()

        If Me.chkShowParts.Checked Then

            '...part description, name, weight
            mySQLComm.CommandText = ("SELECT * FROM OwnedPart WHERE OwnedPartICAO = @icao AND OwnedPartTransitToICAO IS NULL")
            ' The same command object is reused for the parts query. The old @baseicao parameter
            ' is cleared first so only @icao is bound.
            mySQLComm.Parameters.Clear()
            mySQLComm.Parameters.AddWithValue("@icao", myICAO)
            myReader = mySQLComm.ExecuteReader

            If myReader.HasRows = True Then
                While myReader.Read()

                    ReDim Preserve myAvailItems(myCtr)

                    myAvailItems(myCtr).CargoId = 0
                    myAvailItems(myCtr).CargoICAO = myReader.Item("OwnedPartICAO")

                    myAvailItems(myCtr).CargoFromICAO = myReader.Item("OwnedPartICAO")
                    myAvailItems(myCtr).CargoToICAO = ""
                    ' A part is treated as cargo of type 1001 whose quantity is its weight.
                    ' CargoOtherId carries the part id, and CargoId stays zero because there is no
                    ' base cargo row for it.
                    myAvailItems(myCtr).CargoQuantity = myReader.Item("OwnedPartWeight")
                    myAvailItems(myCtr).CargoType = 1001
                    myAvailItems(myCtr).CargoTypeDesc = myReader.Item("OwnedPartAircraftType") & " - " & myReader.Item("OwnedPartName")
                    myAvailItems(myCtr).CargoJobId = 0
                    myAvailItems(myCtr).CargoMissionId = 0
                    myAvailItems(myCtr).CargoVAJobId = 0
                    myAvailItems(myCtr).CargoVACargoId = 0
                    myAvailItems(myCtr).CargoCondition = 100
                    myAvailItems(myCtr).CargoOtherId = myReader.Item("OwnedPartId")
                    myCtr = myCtr + 1
                End While
            End If

            myReader.Close()

        End If

        Dim myResult As String = ""

        Dim myPlayer As New Player

        ' The web list is fetched when the form was opened for a VA job or the VA checkbox is
        ' ticked. The company id and airport are passed in the query string.
        If myVAJobId > 0 Or chkShowVA.Checked = True Then
            myResult = get_text_from_web(VAURL & "VA/getCargoList.aspx?co=" & myPlayer.VACompanyID.ToString & "&icao=" & myICAO)

            ' An empty reply or the word ERROR, in any letter case, adds nothing and is not shown
            ' to the user as a failure.
            If myResult <> "" And myResult.ToUpper <> "ERROR" Then

                Dim seperator As String = "<BR>"
                Dim tmpArray() As String
                Dim mySplitArray() As String
                ' Records are separated by "<BR>" and fields by ";". Fields 3 to 7 give the
                ' location, destination, quantity, type and description, and field 1 is stored as
                ' the VA job id, which drives the [VA] tag. Blank records, such as the one after a
                ' trailing separator, are skipped.
                tmpArray = Split(myResult, seperator)

                Dim x As Integer = 0


                For x = 0 To tmpArray.Length - 1
                    If tmpArray(x) = "" Then Continue For
                    mySplitArray = Split(tmpArray(x), ";")
                    ReDim Preserve myAvailItems(myCtr)
                    myAvailItems(myCtr).CargoId = 0
                    myAvailItems(myCtr).CargoICAO = mySplitArray(3)    'current location
                    myAvailItems(myCtr).CargoFromICAO = mySplitArray(3)    'Cargo is FROM here, hence it appears on the load cargo screen.
                    myAvailItems(myCtr).CargoToICAO = mySplitArray(4)    'destination 
                    myAvailItems(myCtr).CargoQuantity = CDbl(mySplitArray(5)) 'quantity
                    myAvailItems(myCtr).CargoType = CInt(mySplitArray(6)) 'cargoType
                    myAvailItems(myCtr).CargoTypeDesc = mySplitArray(7) 'cargoDesc
                    myAvailItems(myCtr).CargoJobId = 0
                    myAvailItems(myCtr).CargoMissionId = 0
                    myAvailItems(myCtr).CargoVAJobId = CInt(mySplitArray(1))   'VA CargoId
                    myAvailItems(myCtr).CargoVACargoId = 0
                    myAvailItems(myCtr).CargoCondition = 100 'default condition
                    myCtr = myCtr + 1
                Next

            Else
                'do nothing is not an error if there is no cargo loaded.
            End If


        End If

        mySQLConnect.Close()
        mySQLConnect = Nothing

        Me.ListBoxControl1.Items.Clear()
        Dim mytag As String

        ' Same empty-placeholder test as on the on-board list. The tags shown here follow the same
        ' precedence but without overland markers.
        If myAvailItems.Length = 1 And myAvailItems(0).CargoQuantity = 0 Then
            'do nothing array is empty
        Else

            For myCtr = 0 To myAvailItems.Length - 1
                If myAvailItems(myCtr).CargoMissionId > 0 Then
                    mytag = " [M]"
                Else
                    If myAvailItems(myCtr).CargoJobId > 0 Then
                        mytag = " [J]"
                    Else
                        If myAvailItems(myCtr).CargoVAJobId > 0 Then
                            mytag = " [VA]"
                        Else
                            If myAvailItems(myCtr).CargoType = 1001 Then
                                mytag = " [P]"
                            Else
                                mytag = ""
                            End If
                        End If
                    End If
                End If
                Me.ListBoxControl1.Items.Add(myAvailItems(myCtr).CargoTypeDesc & mytag & vbTab & myAvailItems(myCtr).CargoQuantity.ToString & vbTab & myAvailItems(myCtr).CargoToICAO)

            Next

        End If


        ' MTOW and empty weight are rounded to whole pounds, and kilograms are shown by dividing
        ' pounds by 2.2. For example, MTOW 5000 and empty 3000 gives a capacity of "2,000 lbs,
        ' 909.1 Kg".
        MTOW = System.Math.Round(Fleet_Get_MTOW(myFleetId))
        Me.lblMTOW.Text = FormatNumber(MTOW, 0) & "lbs, " & FormatNumber(MTOW / 2.2, 1) & " Kg"

        emptyWeight = Math.Round(Fleet_Get_EmptyWeight(myFleetId))
        Me.lblCapacity.Text = FormatNumber(MTOW - emptyWeight, 0) & " lbs, " & FormatNumber((MTOW - emptyWeight) / 2.2, 1) & " Kg"

    End Sub


End Class
