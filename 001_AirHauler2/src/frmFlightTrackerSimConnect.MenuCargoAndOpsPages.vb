' Builds the in-simulator text menus for cargo loading, cargo unloading, onboard passengers,
' pilots, fleet, one job's progress, and two fixed notices. Each paged method counts the matching
' rows in the player database and reads all of them. It keeps up to six rows for the requested
' page, joins title, prompt and rows with null characters, and sends the menu through SimConnect.
' Alongside the text, the methods fill shared registers. menuItemIDRegister maps each row index to
' its record id, and MenuItemForwardRegister and MenuItemBackRegister flag which choice index
' means Next or Back, so the code handling a selection can turn the chosen index into an action.
' The job page instead uses semicolons and goes out through XP_send_via_udp.
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports System.Text
Imports Devart.Data.SQLite
Imports System.Net.Mail
Imports System.Net.Sockets
Imports System.Device.Location
Imports NAudio.Wave
Imports NAudio.Wave.SampleProviders
Imports System.Speech.Synthesis
Imports BglAnalyser

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Lists the cargo waiting at the fleet's current airport, six rows per page. subpage is
    ''' zero-based, so the heading shows subpage + 1 and the row window starts at subpage * 6.
    ''' </summary>
    Public Sub show_AH_Menu_page_21(ByVal subpage)

        ' SimConnect menu text is a null-separated list: first the title, then a prompt line, then
        ' one string per selectable item. Item choice indexes therefore start at 0 with the first
        ' row after the heading.
        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        Dim my_menu As String

        Dim myConnection1 As New SQLiteConnection(myPlayerConnectionString)
        myConnection1.Open()

        ' get total number of routes in the database
        Dim myCommand As New SQLiteCommand("SELECT Count(BaseCargoId) FROM BaseCargo WHERE BaseCargoICAO = @icao", myConnection1)
        myCommand.Parameters.AddWithValue("@icao", fleet_getLocation(myFleetId))

        ' The count is taken before the reader opens and only sizes the page total. The rows
        ' themselves come from the second query, which runs on the same command with the same
        ' @icao parameter.
        Dim total_record As Integer = myCommand.ExecuteScalar

        ' retrieve all records
        myCommand.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao"
        Dim myReader1 As SQLiteDataReader = myCommand.ExecuteReader()

        Dim record_count As Integer = 0

        ' A page holds 6 items. Floor(n / 6) + 1 gives 1 page for 0 records and 3 for 13; an exact
        ' multiple of 6 drops the extra page, so 12 gives 2.
        Dim extra_records As Integer = total_record Mod 6
        Dim total_pages As Integer = Math.Floor(total_record / 6) + 1

        If extra_records = 0 And total_record > 0 Then
            total_pages -= 1
        End If

        ' The heading is the menu prompt, so it takes no choice index. The capacity figure comes
        ' from fleet_Get_Cargo_Capacity for the current fleet.
        myBuilder.Append("Cargo Loading - Page " & subpage + 1 & " of " & total_pages & " : " & fleet_Get_Cargo_Capacity(myFleetId).ToString & " lbs avail")
        myBuilder.Append(Chr(0))

        Dim start_at As Integer = 0

        ' Both branches give subpage * 6. For subpage 2 the window covers zero-based rows 12 to
        ' 17.
        If subpage = 0 Then
            start_at = 0
        Else
            start_at = subpage * 6
        End If

        Dim entries_done As Integer = 0
        Dim current_record As Integer = 0
        Dim menuCount As Integer = 0

        ' Every row is read. Rows before start_at, or at start_at + 6 and beyond, fall into the
        ' empty branches and are only counted, so current_record is the zero-based position across
        ' the whole result.
        Do While myReader1.Read()

            If current_record < start_at Then
            ElseIf current_record >= (start_at + 6) Then
            Else

                Dim cargoStr As String = myReader1.Item("BaseCargoQuantity") & "lbs " & myReader1.Item("BaseCargoTypeDesc")
                ' Cargo tied to a job, mission or VA job (any of the three ids above zero) also
                ' shows its destination and the distance to it from the fleet's current location.
                If myReader1.Item("BaseCargoJobId") > 0 Or _
                myReader1.Item("BaseCargoMissionId") > 0 Or _
                myReader1.Item("BaseCargoVAJobId") > 0 Then
                    cargoStr = cargoStr & " > " & myReader1.Item("BaseCargoToICAO") & " (" & AirportDistance(fleet_getLocation(myFleetId), myReader1.Item("BaseCargoToICAO")).ToString & " NM)"
                End If
                myBuilder.Append(cargoStr)
                myBuilder.Append(Chr(0))


                ' The register grows by one per displayed row, so index n holds the BaseCargoId of
                ' the nth item on this page, matching the choice index the menu returns for that
                ' row.
                ReDim Preserve menuItemIDRegister(menuCount)
                menuItemIDRegister(menuCount) = myReader1.Item("BaseCargoId")

                menuCount += 1
                entries_done += 1
            End If
            current_record += 1
        Loop

        myReader1.Close()
        myConnection1.Close()

        ' Next and Back take the indexes right after the rows. With 4 rows and more pages, Next is
        ' index 4 and Back index 5; on the last page Back takes index 4. Only true flags are
        ' written here.
        If total_pages > (subpage + 1) Then
            'More pages to come then add the next and back menus
            myBuilder.Append(">> Next")
            myBuilder.Append(Chr(0))
            MenuItemForwardRegister(entries_done) = True
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done + 1) = True
        Else
            ' No more pages so only add the back menu option
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done) = True
        End If

        my_menu = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)
        Catch
            ' on shutdown of the program we get an invalid simconnect handle error so catch the errors with this
        End Try

    End Sub

    ''' <summary>
    ''' Lists the fleet's cargo for unloading, paged and indexed the same way as the loading page.
    ''' </summary>
    Public Sub show_AH_Menu_page_22(ByVal subpage)

        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        Dim my_menu As String

        Dim myConnection1 As New SQLiteConnection(myPlayerConnectionString)
        myConnection1.Open()

        ' get total number of records

        Dim myCommandText1 As String = ""
        Dim myCommandText2 As String = ""
        Dim myCommand As New SQLiteCommand("", myConnection1)
        ' At an owned base, every cargo item on the fleet is listed. Elsewhere, only items whose
        ' origin or destination is the current location are listed.
        Dim myBaseCheck As Boolean = Base_check_base_owned(fleet_getLocation(myFleetId), False) ' used to display owned base cargo and info

        If myBaseCheck = True Then
            myCommandText1 = "SELECT Count(FleetCargoId) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId"
            myCommandText2 = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId"
            myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
        Else
            myCommandText1 = "Select Count(FleetCargoId) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND (FleetCargoToICAO = @icao OR FleetCargoFromICAO = @icao)"
            myCommandText2 = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND (FleetCargoToICAO = @icao OR FleetCargoFromICAO = @icao)"
            myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
            myCommand.Parameters.AddWithValue("@icao", fleet_getLocation(myFleetId))
        End If

        ' Both queries run on this one command, so the parameters added above serve the count and
        ' the row select alike; the two branches differ only in filter and parameter set.
        myCommand.CommandText = myCommandText1

        Dim total_record As Integer = myCommand.ExecuteScalar

        ' retrieve all records
        myCommand.CommandText = myCommandText2

        Dim myReader1 As SQLiteDataReader = myCommand.ExecuteReader()

        Dim record_count As Integer = 0

        ' Same six-per-page arithmetic as the loading page: 7 records give 2 pages, and the
        ' seventh record appears alone on page 2.
        Dim extra_records As Integer = total_record Mod 6
        Dim total_pages As Integer = Math.Floor(total_record / 6) + 1

        If extra_records = 0 And total_record > 0 Then
            total_pages -= 1
        End If

        myBuilder.Append("Unload Cargo Item - Page " & subpage + 1 & " of " & total_pages)
        myBuilder.Append(Chr(0))

        Dim start_at As Integer = 0

        If subpage = 0 Then
            start_at = 0
        Else
            start_at = subpage * 6
        End If

        Dim entries_done As Integer = 0
        Dim current_record As Integer = 0
        Dim menuCount As Integer = 0

        Do While myReader1.Read()

            If current_record < start_at Then
            ElseIf current_record >= (start_at + 6) Then
            Else

                ' Each row shows route, quantity, commodity and condition percentage.
                myBuilder.Append(myReader1.Item("FleetCargoFromICAO") & " > " & _
                                 myReader1.Item("FleetCargoToICAO") & " : " & _
                                 myReader1.Item("FleetCargoQuantity") & "lbs " & myReader1.Item("FleetCargoCommodDesc") & _
                                 ",   Cond: " & myReader1.Item("FleetCargoCondition") & "%")
                myBuilder.Append(Chr(0))


                ' Index n again holds the FleetCargoId of the nth row, so a selected index
                ' resolves to a fleet cargo record.
                ReDim Preserve menuItemIDRegister(menuCount)
                menuItemIDRegister(menuCount) = myReader1.Item("FleetCargoId")

                menuCount += 1
                entries_done += 1
            End If
            current_record += 1
        Loop

        myReader1.Close()
        myConnection1.Close()

        ' Next and Back indexes follow the rows exactly as on the loading page.
        If total_pages > (subpage + 1) Then
            'More pages to come then add the next and back menus
            myBuilder.Append(">> Next")
            myBuilder.Append(Chr(0))
            MenuItemForwardRegister(entries_done) = True
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done + 1) = True
        Else
            ' No more pages so only add the back menu option
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done) = True
        End If

        my_menu = myBuilder.ToString

        ' Errors from the SimConnect send are swallowed here too, so a failed send leaves the
        ' registers set but shows nothing.
        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Shows the passenger groups on board the current fleet, six per page, as information rows.
    ''' </summary>
    Public Sub show_AH_Menu_page_200(ByVal subpage)

        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        Dim my_menu As String

        Dim myConnection1 As New SQLiteConnection(myPlayerConnectionString)
        myConnection1.Open()

        ' get total number of routes in the database
        Dim myCommand As New SQLiteCommand("SELECT Count(FleetPaxId) FROM FleetPax WHERE FleetPaxFleetId = @myid", myConnection1)
        myCommand.Parameters.AddWithValue("@myid", myFleetId)
        Dim total_record As Integer = myCommand.ExecuteScalar

        ' retrieve all records
        myCommand.CommandText = "SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid"
        Dim myReader1 As SQLiteDataReader = myCommand.ExecuteReader()

        Dim record_count As Integer = 0

        ' Paging works as on the cargo pages. With no groups the total is 1 page, no rows are
        ' added, and Back lands on index 0.
        Dim extra_records As Integer = total_record Mod 6
        Dim total_pages As Integer = Math.Floor(total_record / 6) + 1

        If extra_records = 0 And total_record > 0 Then
            total_pages -= 1
        End If

        myBuilder.Append("Onboard Passenger Details - Page " & subpage + 1 & " of " & total_pages)
        myBuilder.Append(Chr(0))

        Dim start_at As Integer = 0

        If subpage = 0 Then
            start_at = 0
        Else
            start_at = subpage * 6
        End If

        Dim entries_done As Integer = 0
        Dim current_record As Integer = 0
        Dim menuCount As Integer = 0

        Do While myReader1.Read()

            If current_record < start_at Then
            ElseIf current_record >= (start_at + 6) Then
            Else

                ' Each row shows route, head count, satisfaction and the group's sales total,
                ' formatted by FormatCurrency in the current culture's currency format.
                myBuilder.Append(myReader1.Item("FleetPaxFromICAO") & " > " & _
                                 myReader1.Item("FleetPaxToICAO") & " : " & _
                                 myReader1.Item("FleetPaxTotal") & " Pax   " & _
                                 "Satisfaction: " & myReader1.Item("FleetPaxSatisfaction") & "%" & _
                                 "   Income: " & FormatCurrency(myReader1.Item("FleetPaxSalesTotal")))

                myBuilder.Append(Chr(0))

                ' Rows here store no id in menuItemIDRegister. They are counted only so that the
                ' Next and Back indexes come after them.
                menuCount += 1
                entries_done += 1
            End If
            current_record += 1
        Loop

        myReader1.Close()
        myConnection1.Close()

        If total_pages > (subpage + 1) Then
            'More pages to come then add the next and back menus
            myBuilder.Append(">> Next")
            myBuilder.Append(Chr(0))
            MenuItemForwardRegister(entries_done) = True
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done + 1) = True
        Else
            ' No more pages so only add the back menu option
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done) = True
        End If

        my_menu = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)
        Catch
            ' on shutdown of the program we get an invalid simconnect handle error so catch the errors with this
        End Try
    End Sub

    ''' <summary>
    ''' Shows one cargo job's progress; jobId picks the CargoJobs row.
    ''' </summary>
    Sub Show_AH_Menu_Page_30(ByVal jobId)

        ' reset all forward and back registers
        Dim i As Integer = 0
        For i = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next

        Dim myBuilder As New StringBuilder("AirHauler Menu")
        ' Semicolons separate the parts here instead of null characters. This text goes to
        ' XP_send_via_udp, not SimConnect.
        myBuilder.Append(";")


        Dim my_menu As String

        Dim myConnection3 As New SQLiteConnection(myPlayerConnectionString)
        myConnection3.Open()

        Dim myCommand3 As New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = @jobId", myConnection3)
        myCommand3.Parameters.AddWithValue("@jobId", jobId)

        Dim myReader3 As SQLiteDataReader = myCommand3.ExecuteReader

        ' An unknown job id sends nothing and leaves every flag cleared.
        If myReader3.HasRows = False Then
            myReader3.Close()
            myConnection3.Close()
            Exit Sub
        Else

            myReader3.Read()

            ' Calc_expiry turns the job's expiry date into the text shown after Exp.
            Dim mystr As String = Calc_expiry(CDate(myReader3.Item("JobExpiry")))

            ' The delivered share is 100 / weight * delivered, to two decimals. For example, 500
            ' of 2000 lbs gives 25.00%.
            myBuilder.Append(myReader3.Item("JobFromICAO") & " > " & myReader3.Item("JobToICAO") & " : " & _
                             myReader3.Item("JobDelivered") & " / " & myReader3.Item("JobWeightLBS") & "lbs " & _
                             FormatNumber((100 / myReader3.Item("JobWeightLBS")) * myReader3.Item("JobDelivered"), 2) & "% - " & _
                             myReader3.Item("JobCargoDesc") & ",   Exp: " & mystr)


            myBuilder.Append(";")
            myReader3.Close()
            myConnection3.Close()

            myBuilder.Append("1 - << Back")

            ' Flags 1 to 8 all mean Back, so any choice from 1 to 8 returns, while index 0 stays
            ' cleared.
            MenuItemBackRegister(1) = True
            MenuItemBackRegister(2) = True
            MenuItemBackRegister(3) = True
            MenuItemBackRegister(4) = True
            MenuItemBackRegister(5) = True
            MenuItemBackRegister(6) = True
            MenuItemBackRegister(7) = True
            MenuItemBackRegister(8) = True

            my_menu = myBuilder.ToString
            XP_send_via_udp("///" & my_menu)

        End If

    End Sub

    ''' <summary>
    ''' Lists pilots in status order, six per page, as information rows with no ids registered.
    ''' </summary>
    Public Sub show_AH_Menu_page_300(ByVal subpage)

        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        Dim my_menu As String

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' get total number of routes in the database
        Dim myCommand As New SQLiteCommand("SELECT Count(PilotId) FROM Pilot WHERE PilotId > 1 AND PilotDeleted = 0", myConnection)

        Dim total_record As Integer = myCommand.ExecuteScalar

        ' retrieve all records
        myCommand.CommandText = "SELECT * FROM Pilot WHERE PilotId > 1 AND PilotDeleted = 0 ORDER BY PilotStatus ASC"
        Dim myReader1 As SQLiteDataReader = myCommand.ExecuteReader()

        Dim record_count As Integer = 0

        ' Same page count arithmetic as the other pages: 6 pilots give exactly 1 page, 7 give 2.
        Dim extra_records As Integer = total_record Mod 6
        Dim total_pages As Integer = Math.Floor(total_record / 6) + 1

        If extra_records = 0 And total_record > 0 Then
            total_pages -= 1
        End If

        myBuilder.Append("Pilot Details - Page " & subpage + 1 & " of " & total_pages)
        myBuilder.Append(Chr(0))

        Dim start_at As Integer = 0

        If subpage = 0 Then
            start_at = 0
        Else
            start_at = subpage * 6
        End If

        Dim entries_done As Integer = 0
        Dim current_record As Integer = 0
        Dim menuCount As Integer = 0


        Do While myReader1.Read()

            If current_record < start_at Then
            ElseIf current_record >= (start_at + 6) Then
            Else

                ' Each row reads name, then location, then status.
                myBuilder.Append(myReader1.Item("PilotName") & ": " & myReader1.Item("PilotLocation") & " > " & myReader1.Item("PilotStatus"))
                myBuilder.Append(Chr(0))

                ' As on the passenger page, the count only positions Next and Back after the rows.
                menuCount += 1
                entries_done += 1
            End If
            current_record += 1
        Loop

        myReader1.Close()
        myConnection.Close()

        If total_pages > (subpage + 1) Then
            'More pages to come then add the next and back menus
            myBuilder.Append(">> Next")
            myBuilder.Append(Chr(0))
            MenuItemForwardRegister(entries_done) = True
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done + 1) = True
        Else
            ' No more pages so only add the back menu option
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done) = True
        End If

        my_menu = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)
        Catch
            ' on shutdown of the program we get an invalid simconnect handle error so catch the errors with this
        End Try
    End Sub

    ''' <summary>
    ''' Lists active aircraft in status order, six per page, as information rows with no ids
    ''' registered.
    ''' </summary>
    Public Sub show_AH_Menu_page_301(ByVal subpage)

        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        Dim my_menu As String

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        ' get total number of routes in the database
        Dim myCommand As New SQLiteCommand("SELECT Count(FleetId) FROM Fleet WHERE FleetInactive = 0", myConnection)

        Dim total_record As Integer = myCommand.ExecuteScalar

        ' retrieve all records
        myCommand.CommandText = "SELECT * FROM Fleet WHERE FleetInactive = 0 ORDER BY FleetStatus ASC"
        Dim myReader1 As SQLiteDataReader = myCommand.ExecuteReader()

        Dim record_count As Integer = 0

        Dim extra_records As Integer = total_record Mod 6
        Dim total_pages As Integer = Math.Floor(total_record / 6) + 1

        If extra_records = 0 And total_record > 0 Then
            total_pages -= 1
        End If

        myBuilder.Append("Fleet Details - Page " & subpage + 1 & " of " & total_pages)
        myBuilder.Append(Chr(0))

        Dim start_at As Integer = 0

        If subpage = 0 Then
            start_at = 0
        Else
            start_at = subpage * 6
        End If

        Dim entries_done As Integer = 0
        Dim current_record As Integer = 0
        Dim menuCount As Integer = 0


        Do While myReader1.Read()

            If current_record < start_at Then
            ElseIf current_record >= (start_at + 6) Then
            Else

                Dim mystr As String = ""
                ' A non-zero FleetIsVA prefixes the row with [VA].
                If myReader1.Item("FleetIsVA") <> 0 Then mystr = "[VA] "

                Dim mystr2 As String
                ' Both branches produce location - status, and an Idle status yields the same text
                ' either way.
                If myReader1.Item("FleetStatus") <> "Idle" Then
                    mystr2 = myReader1.Item("FleetLocation") & " - " & myReader1.Item("FleetStatus")
                Else
                    mystr2 = myReader1.Item("FleetLocation") & " - " & "Idle"
                End If
                myBuilder.Append(mystr & myReader1.Item("FleetDesc") & ", " & myReader1.Item("FleetCondition") & "% > " & mystr2)
                myBuilder.Append(Chr(0))

                menuCount += 1
                entries_done += 1
            End If
            current_record += 1
        Loop

        myReader1.Close()
        myConnection.Close()

        ' Next and Back are placed right after the rows, as on the other paged menus.
        If total_pages > (subpage + 1) Then
            'More pages to come then add the next and back menus
            myBuilder.Append(">> Next")
            myBuilder.Append(Chr(0))
            MenuItemForwardRegister(entries_done) = True
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done + 1) = True
        Else
            ' No more pages so only add the back menu option
            myBuilder.Append("<< Back")
            MenuItemBackRegister(entries_done) = True
        End If

        my_menu = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Fixed notice with one choice. After the title and the prompt line, &lt;&lt; Back is item 0,
    ''' so only Back flag 0 is set.
    ''' </summary>
    Sub Show_AH_Menu_Page_102()
        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))
        myBuilder.Append("Engines are running!  Shutdown first!")
        myBuilder.Append(Chr(0))
        myBuilder.Append("<< Back")

        MenuItemBackRegister(0) = True
        Dim my_menu As String = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)

        Catch
            ' on shutdown of the program we get an invalid simconnect handle error so catch the errors with this
        End Try

    End Sub

    ''' <summary>
    ''' Fixed confirmation after a job is accepted. Its single Back choice is item 0, as on the
    ''' engine notice.
    ''' </summary>
    Sub Show_AH_Menu_Page_101()
        Dim myBuilder As New StringBuilder("AirHauler Menu")
        myBuilder.Append(Chr(0))


        myBuilder.Append("Job Accepted!")
        myBuilder.Append(Chr(0))
        myBuilder.Append("<< Back (Use Cargo Loading to load the cargo)")

        MenuItemBackRegister(0) = True
        Dim my_menu As String = myBuilder.ToString

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, my_menu)

        Catch
            ' on shutdown of the program we get an invalid simconnect handle error so catch the errors with this
        End Try

    End Sub


End Class
