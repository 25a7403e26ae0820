' Builds the in-sim AirHauler menu pages for loading and unloading cargo, fuel, onboard
' passengers, pilots and fleet, plus a few single-message confirmation screens. Each page is a
' semicolon-separated list of lines starting with the "AirHauler Menu" title, sent as one string
' prefixed with "///" through XP_send_via_udp. The paged lists open the player SQLite database,
' count the matching rows, then read every row and show at most six, starting at subpage * 6.
' Pages record what each shown line means in the shared arrays menuItemIDRegister (database ids by
' position), MenuItemForwardRegister and MenuItemBackRegister (Next and Back positions). Only page
' 120 clears those flag arrays; the other pages only set entries to True.
Imports System.Data.SqlClient
Imports System.Text

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm



    ''' <summary>
    ''' Fixed menu with three numbered actions; the Back flag is set at index 4, matching the
    ''' printed "4 - &lt;&lt; Back" option.
    ''' </summary>
    Public Sub show_AH_Menu_Page_20(ByVal subpage As Integer)
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")
        Myoutput.Append("Cargo/Fuel Loading/Unloading Menu")
        Myoutput.Append(";")
        Myoutput.Append("1 - Load Cargo")
        Myoutput.Append(";")
        Myoutput.Append("2 - Unload Cargo")
        Myoutput.Append(";")

        Myoutput.Append("3 - Load Fuel")
        Myoutput.Append(";")
        Myoutput.Append("4 - << Back")
        MenuItemBackRegister(4) = True


        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub

    ''' <summary>
    ''' Lists the base cargo waiting at the fleet's current airport, six per page, and registers
    ''' each shown row's BaseCargoId by its position so a selection can be mapped back to a database
    ''' row. subpage is zero-based and untyped, so it is late-bound Object arithmetic.
    ''' </summary>
    Public Sub show_AH_Menu_page_21(ByVal subpage)
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim mycommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Count(BaseCargoId) FROM BaseCargo WHERE BaseCargoICAO = @icao", myConnection)
        mycommand.Parameters.AddWithValue("@icao", fleet_getLocation(myFleetId))
        ' ExecuteScalar returns the row count, which is converted to Integer on assignment.
        Dim totalcharters As Integer = mycommand.ExecuteScalar
        ' The same command object is reused, so the @icao parameter added above still applies to
        ' this query.
        mycommand.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao"
        Dim myreader As Devart.Data.SQLite.SQLiteDataReader = mycommand.ExecuteReader
        Dim counter As Integer = 0
        Dim remainder As Integer = totalcharters Mod 6 'count remainder
        ' Ceiling rounds a partial page up and Max keeps at least one page so an empty list still
        ' reads "Page 1 of 1". For example, 14 rows gives Ceiling(2.33) = 3 pages, and 0 rows
        ' gives 1.
        Dim totalpages As Integer = Math.Max(1, Math.Ceiling(totalcharters / 6)) 'get total number of pages
        If remainder > 0 Then


        End If
        Myoutput.Append("Cargo Loading - Page " & subpage + 1 & " of " & totalpages & " : " & fleet_Get_Cargo_Capacity(myFleetId).ToString & " lbs avail")
        Myoutput.Append(";")
        'determine start result
        Dim startresult As Integer = 0
        ' Both branches give subpage * 6, e.g. subpage 2 starts at row 12; rows are counted in
        ' reader order, not by id.
        If subpage = 0 Then
            startresult = 0
        Else
            startresult = (subpage * 6)
        End If
        Dim counter2 As Integer = 0
        Dim i As Integer = 0
        Dim count As Integer = 0
        ' Every row is read to the end of the result set; rows before startresult are skipped and
        ' rows past the sixth on the page are counted but not shown.
        Do While myreader.Read

            If counter < startresult Then 'search until start result is recahced
            ElseIf counter >= startresult And counter < (startresult + 6) Then

                Dim myresult As String = myreader.Item("BaseCargoQuantity") & "lbs " & myreader.Item("BaseCargoTypeDesc")
                ' A destination and its distance from the current location are added only when the
                ' cargo belongs to a job, mission or VA job (any of those ids above zero).
                If myreader.Item("BaseCargoJobId") > 0 Or myreader.Item("BaseCargoMissionId") > 0 Or myreader.Item("BaseCargoVAJobId") > 0 Then
                    myresult = myresult & " > " & myreader.Item("BaseCargoToICAO") & " (" & AirportDistance(fleet_getLocation(myFleetId), myreader.Item("BaseCargoToICAO")).ToString & " NM)"
                End If

                Myoutput.Append(myresult)
                Myoutput.Append(";")
                ' The array grows by one per shown row, so index 0 through i - 1 hold the
                ' BaseCargoIds in display order; if the page shows no rows the array is left as it
                ' was.
                ReDim Preserve menuItemIDRegister(count)
                menuItemIDRegister(count) = myreader.Item("BaseCargoId")
                count = count + 1
                i = i + 1
            End If 'if results in range
            counter = counter + 1

        Loop
        myreader.Close()
        myConnection.Close()

        ' Next and Back take the positions right after the listed rows. A full page with i = 6
        ' puts Next at 6 and Back at 7; a last page with 2 rows puts Back at 2.
        If totalpages > (subpage + 1) Then 'if more pages
            Myoutput.Append(">> Next")
            Myoutput.Append(";")
            MenuItemForwardRegister(i) = True
            Myoutput.Append("<< Back")
            MenuItemBackRegister(i + 1) = True
        Else 'last page only
            Myoutput.Append("<< Back")
            MenuItemBackRegister(i) = True
        End If

        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub

    ''' <summary>
    ''' Lists cargo carried by the current fleet aircraft for unloading, six per page, registering
    ''' each shown FleetCargoId by position the same way as the loading page.
    ''' </summary>
    Public Sub show_AH_Menu_page_22(ByVal subpage)

        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()

        Dim strTotal As String = ""
        Dim strRecords As String = ""
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("", myConnection)
        'First Check if the Base is owned
        Dim blBased As Boolean = Base_check_base_owned(fleet_getLocation(myFleetId), False)
        If blBased = True Then
            strTotal = "SELECT Count(FleetCargoId) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId"
            strRecords = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId"
            ' Parameters are added once to the shared command, so both the count query and the
            ' record query use the same values.
            myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
        Else
            strTotal = "Select Count(FleetCargoId) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND (FleetCargoToICAO = @icao OR FleetCargoFromICAO = @icao)"
            strRecords = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND (FleetCargoToICAO = @icao OR FleetCargoFromICAO = @icao)"
            myCommand.Parameters.AddWithValue("@fleetId", myFleetId)
            myCommand.Parameters.AddWithValue("@icao", fleet_getLocation(myFleetId))
        End If
        myCommand.CommandText = strTotal
        Dim totalcharters As Integer = myCommand.ExecuteScalar

        myCommand.CommandText = strRecords
        Dim myreader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        Dim counter As Integer = 0
        Dim remainder As Integer = totalcharters Mod 6 'count remainder
        Dim totalpages As Integer = Math.Max(1, Math.Ceiling(totalcharters / 6)) 'get total number of pages
        If remainder > 0 Then


        End If
        Myoutput.Append("Unload Cargo Item - Page " & subpage + 1 & " of " & totalpages)
        Myoutput.Append(";")
        'determine start result
        Dim startresult As Integer = 0
        If subpage = 0 Then
            startresult = 0
        Else
            startresult = (subpage * 6)
        End If
        Dim counter2 As Integer = 0
        Dim i As Integer = 0
        ' count starts at Integer's default of 0 and indexes menuItemIDRegister for each shown
        ' row.
        Dim count As Integer
        Do While myreader.Read

            If counter < startresult Then 'search until start result is recahced
            ElseIf counter >= startresult And counter < (startresult + 6) Then

                ' Each line shows route, weight, commodity and condition percentage.
                Myoutput.Append(myreader.Item("FleetCargoFromICAO") & " > " & myreader.Item("FleetCargoToICAO") & " : " & myreader.Item("FleetCargoQuantity") & "lbs " & myreader.Item("FleetCargoCommodDesc") & ",   Cond: " & myreader.Item("FleetCargoCondition") & "%")
                Myoutput.Append(";")

                ReDim Preserve menuItemIDRegister(count)
                menuItemIDRegister(count) = myreader.Item("FleetCargoId")
                count = count + 1
                i = i + 1
            End If 'if results in range
            counter = counter + 1

        Loop
        myreader.Close()
        myConnection.Close()

        ' Same index rule as the loading page: Next at i and Back at i + 1 when more pages follow,
        ' otherwise Back at i.
        If totalpages > (subpage + 1) Then 'if more pages
            Myoutput.Append(">> Next")
            Myoutput.Append(";")
            MenuItemForwardRegister(i) = True
            Myoutput.Append("<< Back")
            MenuItemBackRegister(i + 1) = True
        Else 'last page only
            Myoutput.Append("<< Back")
            MenuItemBackRegister(i) = True
        End If

        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub


    ''' <summary>
    ''' Shows the passenger groups on board the current fleet aircraft, six per page, as read-only
    ''' lines; no ids are registered, only Next and Back positions.
    ''' </summary>
    Public Sub show_AH_Menu_page_200(ByVal subpage)

        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myCommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Count(FleetPaxId) FROM FleetPax WHERE FleetPaxFleetId = @myid", myConnection)
        myCommand.Parameters.AddWithValue("@myid", myFleetId)
        Dim totalcharters As Integer = myCommand.ExecuteScalar
        myCommand.CommandText = "SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid"
        Dim myreader As Devart.Data.SQLite.SQLiteDataReader = myCommand.ExecuteReader
        Dim counter As Integer = 0
        Dim remainder As Integer = totalcharters Mod 6 'count remainder
        Dim totalpages As Integer = Math.Max(1, Math.Ceiling(totalcharters / 6)) 'get total number of pages
        If remainder > 0 Then


        End If
        Myoutput.Append("Onboard Passenger Details - Page " & subpage + 1 & " of " & totalpages)
        Myoutput.Append(";")
        'determine start result
        Dim startresult As Integer = 0
        If subpage = 0 Then
            startresult = 0
        Else
            startresult = (subpage * 6)
        End If
        ' counter2 starts at 1 and numbers the printed lines, so after the loop it equals the
        ' number of the next free option.
        Dim counter2 As Integer = 1
        Dim i As Integer = 0
        Dim num As Integer
        Do While myreader.Read

            If counter < startresult Then 'search until start result is recahced
            ElseIf counter >= startresult And counter < (startresult + 6) Then

                ' FormatCurrency formats the sales total using the current culture's currency
                ' settings.
                Myoutput.Append(counter2.ToString & " - " & myreader.Item("FleetPaxFromICAO") & " > " & myreader.Item("FleetPaxToICAO") & " : " & myreader.Item("FleetPaxTotal") & " Pax" & "   Satisfaction: " & myreader.Item("FleetPaxSatisfaction") & "%" & "   Income: " & FormatCurrency(myreader.Item("FleetPaxSalesTotal")))
                Myoutput.Append(";")
                num = num + 1
                counter2 = counter2 + 1
            End If 'if results in range
            counter = counter + 1

        Loop
        myreader.Close()
        myConnection.Close()

        ' Here the flags use the printed option numbers: with six rows counter2 is 7, so Next is 7
        ' and Back is 8; a last page with three rows puts Back at 4.
        If totalpages > (subpage + 1) Then 'if more pages
            Myoutput.Append(counter2.ToString & " - >> Next")
            Myoutput.Append(";")
            MenuItemForwardRegister(counter2) = True

            Myoutput.Append(counter2 + 1 & " - << Back")
            MenuItemBackRegister(counter2 + 1) = True
        Else 'last page only
            Myoutput.Append(counter2.ToString & " - << Back")

            MenuItemBackRegister(counter2) = True
        End If

        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub
    ''' <summary>
    ''' Lists pilots that are not deleted and whose id is above 1, ordered by status text, as
    ''' read-only numbered lines with the same paging and Next/Back numbering as the passenger page.
    ''' </summary>
    Public Sub show_AH_Menu_page_300(ByVal subpage)

        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        ' The count uses the same WHERE clause as the record query so the page total matches the
        ' rows read.
        Dim mycommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Count(PilotId) FROM Pilot WHERE PilotId > 1 AND PilotDeleted = 0", myConnection)
        Dim totalcharters As Integer = mycommand.ExecuteScalar
        mycommand.CommandText = "SELECT * FROM Pilot WHERE PilotId > 1 AND PilotDeleted = 0 ORDER BY PilotStatus ASC"
        Dim myreader As Devart.Data.SQLite.SQLiteDataReader = mycommand.ExecuteReader
        Dim counter As Integer = 0
        Dim remainder As Integer = totalcharters Mod 6 'count remainder
        Dim totalpages As Integer = Math.Max(1, Math.Ceiling(totalcharters / 6)) 'get total number of pages
        If remainder > 0 Then


        End If
        Myoutput.Append("Pilot Details - Page " & subpage + 1 & " of " & totalpages)
        Myoutput.Append(";")
        'determine start result
        Dim startresult As Integer = 0
        If subpage = 0 Then
            startresult = 0
        Else
            startresult = (subpage * 6)
        End If
        Dim counter2 As Integer = 1
        Dim i As Integer = 0
        Dim num As Integer
        Do While myreader.Read

            If counter < startresult Then 'search until start result is recahced
            ElseIf counter >= startresult And counter < (startresult + 6) Then

                Myoutput.Append(counter2.ToString & " - " & myreader.Item("PilotName") & ": " & myreader.Item("PilotLocation") & " > " & myreader.Item("PilotStatus"))
                Myoutput.Append(";")
                num = num + 1
                counter2 = counter2 + 1
            End If 'if results in range
            counter = counter + 1

        Loop
        myreader.Close()
        myConnection.Close()

        If totalpages > (subpage + 1) Then 'if more pages
            Myoutput.Append(counter2.ToString & " - >> Next")
            Myoutput.Append(";")
            MenuItemForwardRegister(counter2) = True

            Myoutput.Append(counter2 + 1 & " - << Back")
            MenuItemBackRegister(counter2 + 1) = True
        Else 'last page only
            Myoutput.Append(counter2.ToString & " - << Back")

            MenuItemBackRegister(counter2) = True
        End If

        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub
    ''' <summary>
    ''' Lists active fleet aircraft ordered by status, read-only, with the same paging and option
    ''' numbering as the pilot page.
    ''' </summary>
    Public Sub show_AH_Menu_page_301(ByVal subpage)

        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim mycommand As New Devart.Data.SQLite.SQLiteCommand("SELECT Count(FleetId) FROM Fleet WHERE FleetInactive = 0", myConnection)
        Dim totalcharters As Integer = mycommand.ExecuteScalar
        mycommand.CommandText = "SELECT * FROM Fleet WHERE FleetInactive = 0 ORDER BY FleetStatus ASC"
        Dim myreader As Devart.Data.SQLite.SQLiteDataReader = mycommand.ExecuteReader
        Dim counter As Integer = 0
        Dim remainder As Integer = totalcharters Mod 6 'count remainder
        Dim totalpages As Integer = Math.Max(1, Math.Ceiling(totalcharters / 6)) 'get total number of pages
        If remainder > 0 Then


        End If
        Myoutput.Append("Fleet Details - Page " & subpage + 1 & " of " & totalpages)
        Myoutput.Append(";")
        'determine start result
        Dim startresult As Integer = 0
        If subpage = 0 Then
            startresult = 0
        Else
            startresult = (subpage * 6)
        End If
        Dim counter2 As Integer = 1
        Dim i As Integer = 0
        Dim num As Integer
        Do While myreader.Read

            If counter < startresult Then 'search until start result is recahced
            ElseIf counter >= startresult And counter < (startresult + 6) Then

                Dim VAResult As String = ""
                ' Any nonzero FleetIsVA marks the aircraft with a "[VA] " prefix.
                If myreader.Item("FleetIsVA") <> 0 Then
                    VAResult = "[VA] "
                End If
                Dim FleetStatus As String
                ' Status is compared as text; an "Idle" aircraft shows its location with "- Idle",
                ' any other status is shown as stored.
                If myreader.Item("FleetStatus") <> "Idle" Then
                    FleetStatus = myreader.Item("FleetLocation") & " - " & myreader.Item("FleetStatus")
                Else
                    FleetStatus = myreader.Item("FleetLocation") & " - Idle"
                End If
                Myoutput.Append(counter2.ToString & " - " & VAResult & myreader.Item("FleetDesc") & ", " & myreader.Item("FleetCondition") & "% > " & FleetStatus)
                Myoutput.Append(";")
                num = num + 1
                counter2 = counter2 + 1
            End If 'if results in range
            counter = counter + 1

        Loop
        myreader.Close()
        myConnection.Close()

        If totalpages > (subpage + 1) Then 'if more pages
            Myoutput.Append(counter2.ToString & " - >> Next")
            Myoutput.Append(";")
            MenuItemForwardRegister(counter2) = True

            Myoutput.Append(counter2 + 1 & " - << Back")
            MenuItemBackRegister(counter2 + 1) = True
        Else 'last page only
            Myoutput.Append(counter2.ToString & " - << Back")

            MenuItemBackRegister(counter2) = True
        End If

        XP_send_via_udp("///" & Myoutput.ToString)
    End Sub
    ''' <summary>
    ''' Single-message page telling the user to shut the engines down; only Back is offered, flagged
    ''' at index 0.
    ''' </summary>
    Public Sub Show_AH_Menu_Page_102()
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")
        Myoutput.Append("Engines are running!  Shutdown first!")
        Myoutput.Append(";")


        Myoutput.Append("<< Back")
        MenuItemBackRegister(0) = True
        XP_send_via_udp("///" & Myoutput.ToString)

    End Sub
    ''' <summary>
    ''' Confirmation page after a job is accepted; the only option is Back, flagged at index 1 to
    ''' match its printed number.
    ''' </summary>
    Public Sub Show_AH_Menu_Page_101()
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")
        Myoutput.Append("Job Accepted!")
        Myoutput.Append(";")


        Myoutput.Append("1 - << Back (Use Cargo Loading to load the cargo)")
        MenuItemBackRegister(1) = True
        XP_send_via_udp("///" & Myoutput.ToString)

    End Sub
    ''' <summary>
    ''' Shows the loading confirmation for one BaseCargo row: it reads the first row for the given
    ''' id, limits the offered quantity to the aircraft's free capacity, then resets the menu
    ''' registers so the only selectable line holds that id.
    ''' </summary>
    Public Sub show_AH_Menu_Page_120(ByVal myBaseCargoId)
        Dim qty As Double = 0
        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim mycmd As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoId = @id", myConn)
        mycmd.Parameters.AddWithValue("@id", myBaseCargoId)
        Dim myrdr As Devart.Data.SQLite.SQLiteDataReader = mycmd.ExecuteReader
        ' Only the first row is read; the reader stays open because its fields are used again
        ' while building the output below.
        myrdr.Read()
        qty = myrdr.Item("BaseCargoQuantity")
        ' For example, 5000 lbs of cargo with 3000 lbs free gives "Load 3000 lbs"; quantities
        ' within capacity are offered in full.
        If qty > fleet_Get_Cargo_Capacity(myFleetId) Then qty = fleet_Get_Cargo_Capacity(myFleetId)

        Dim i As Integer = 0
        ' Clears flags 0 through 8, so stale Next/Back positions from an earlier list page cannot
        ' match this page.
        For i = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next
        ' Replaces menuItemIDRegister with a single element; Preserve is not used, so earlier ids
        ' are dropped.
        ReDim menuItemIDRegister(0) 'redim and erase idregister
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")

        Myoutput.Append("Cargo Loading - " & fleet_Get_Cargo_Capacity(myFleetId).ToString & " Lbs avail")
        Myoutput.Append(";")

        Dim myResult As String = "Load " & qty & " lbs of " & myrdr.Item("BaseCargoTypeDesc")
        ' The nested check keeps the comparison from running on DBNull values; the destination is
        ' added only when both airports are present and differ.
        If Not IsDBNull(myrdr.Item("BaseCargoICAO")) And Not IsDBNull(myrdr.Item("BaseCargoToICAO")) Then
            If myrdr.Item("BaseCargoICAO") <> myrdr.Item("BaseCargoToICAO") Then
                myResult = myResult & " to " & myrdr.Item("BaseCargoToICAO")
            End If
        End If

        Myoutput.Append(myResult)
        Myoutput.Append(";")
        ' Position 0 is the load line carrying the cargo id, and Back follows at position 1.
        menuItemIDRegister(0) = myBaseCargoId
        Myoutput.Append("<< Back")
        MenuItemBackRegister(1) = True

        ' The string is built before closing the reader because it uses values read from the
        ' current row.
        Dim myfinaloutput As String = Myoutput.ToString
        myrdr.Close()
        myConn.Close()
        myConn = Nothing
        XP_send_via_udp("///" & myfinaloutput)
    End Sub
    ''' <summary>
    ''' Confirmation page shown after cargo is loaded, with a single Back option flagged at index 0.
    ''' </summary>
    Public Sub show_AH_Menu_Page_121()
        Dim Myoutput As New StringBuilder("AirHauler Menu")
        Myoutput.Append(";")
        Myoutput.Append("Cargo Loaded!!")
        Myoutput.Append(";")


        Myoutput.Append("<< Back")
        MenuItemBackRegister(0) = True
        XP_send_via_udp("///" & Myoutput.ToString)

    End Sub
End Class
