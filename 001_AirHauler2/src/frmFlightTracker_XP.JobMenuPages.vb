' Builds the text pages of an in-simulator menu and sends each one over UDP through
' XP_send_via_udp, with "///" in front of the text. Each page method starts a StringBuilder with
' the "AirHauler Menu" title, appends ';'-separated lines, and sets flags in MenuItemBackRegister
' and MenuItemForwardRegister at the item numbers that mean Back or Next. The job list pages also
' store the job id behind each numbered row in menuItemIDRegister, and 0 for Next and Back. The
' job and cargo pages read the player SQLite database and show six rows per page, with a
' zero-based page index passed in as subpage. Only page 100 clears the Back and Forward flags; the
' other pages only set them, so the flags and ids are shared form state left by whichever page was
' sent last.
Imports System.Data.OleDb
Imports System.Math
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports BglAnalyser
Imports DevExpress.XtraScheduler
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports System.Text
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting
Imports ImDiskNet
Imports NAudio
Imports NAudio.Dmo.Effect
Imports NAudio.Wave
Imports System.Net.Sockets
Imports System.Data.SqlClient
Imports System.Speech.Synthesis

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sends the fixed operations menu with two choices and flags item 3 as Back. It does not touch
    ''' menuItemIDRegister or the forward register.
    ''' </summary>
    Public Sub show_AH_Menu_Page_5(ByVal myval As Integer)

        ' The title is the first line, and every later line is joined to the one before it by ';'.
        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")
        sBuilder.Append("Ops Menu:")
        sBuilder.Append(";")

        sBuilder.Append("Operations Menu:")
        sBuilder.Append(";")
        sBuilder.Append("1 - Pilot Status")
        sBuilder.Append(";")
        sBuilder.Append("2 - Aircraft Status")
        sBuilder.Append(";")
        sBuilder.Append("3 - << Back")
        MenuItemBackRegister(3) = True
        XP_send_via_udp("///" & sBuilder.ToString)

    End Sub

    ''' <summary>
    ''' Lists jobs that are in progress and not completed, six per page. Job ids go into
    ''' menuItemIDRegister starting at index 1, so each register index matches the number printed in
    ''' front of its row.
    ''' </summary>
    Sub show_AH_Menu_page_3(ByVal subpage)
        ' jobs menu
        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")
        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        ' first count the jobs
        Dim mycmd As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0", mycon)
        Dim CountJobs As Integer = CType(mycmd.ExecuteScalar(), Integer)
        mycmd.CommandText = "SELECT * FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0"
        Dim mydr As SQLiteDataReader = mycmd.ExecuteReader
        Dim myCounter As Integer = 0
        ' A remainder of 0 with at least one job means the last page is full, and the extra page
        ' added by the +1 below is removed.
        Dim myModulus As Integer = CountJobs Mod 6
        ' Pages hold 6 rows, and there is always at least 1 page. For example, 0 jobs give 1 page,
        ' 7 jobs give Floor(7 / 6) + 1 = 2 pages and 12 jobs give 2.
        Dim numberpage As Integer = CInt(Math.Floor(CountJobs / 6.0) + 1)
        If myModulus = 0 And CountJobs > 0 Then
            ' no page with less than 6 items, so no extra page
            numberpage -= 1
        End If

        ' UsedMenuItems and numberMenuItems both start at 1 and both rise once per shown row, so
        ' they hold the same value when the Back item is written.
        Dim UsedMenuItems As Integer = 1

        ' The + binds tighter than &, so the zero-based subpage is shown as a one-based page
        ' number before it is concatenated.
        sBuilder.Append("Job Status - Page " & subpage + 1 & " of " & numberpage)
        sBuilder.Append(";")
        Dim icount As Integer = 0
        ' icount is the index of the first row on this page. For example, subpage 2 skips rows 0
        ' to 11 and starts at row 12.
        If subpage = 0 Then
            icount = 0
        Else
            icount = subpage * 6
        End If
        Dim numberMenuItems As Integer = 1
        Dim jobCount As Integer = 0
        Dim MenuItemIDArrayLocation As Integer = 1
        ' Rows before icount are only counted. Rows icount to icount+5 are printed. Rows after
        ' that are still read to the end of the reader but are ignored.
        Do While mydr.Read
            If jobCount < icount Then
                jobCount = jobCount + 1
            Else
                ' now we filter out the rows we don't need for the page

                If jobCount >= icount + 6 Then

                Else
                    Dim Myexpires As String = Calc_expiry(mydr.Item("JobExpiry"))
                    ' The remaining weight is JobWeightLBS minus JobDelivered, and the percent is
                    ' 100 / weight * delivered. For example, 2000 lbs with 500 delivered shows
                    ' 1,500 Lbs and 25.00%. A digit count of -1 makes FormatNumber use the
                    ' locale's default number of decimals.
                    sBuilder.Append(numberMenuItems & " - " & mydr.Item("JobFromICAO") & " > " _
                                        & mydr.Item("JobToICAO") & " : " & FormatNumber(mydr.Item("JobWeightLBS") - mydr.Item("JobDelivered"), -1) & " Lbs, " & FormatNumber(100 / mydr.Item("JobWeightLBS") * mydr.Item("JobDelivered"), 2) & "% " _
                                        & mydr.Item("JobCargoDesc") & ",   Exp: " & Myexpires)

                    sBuilder.Append(";")
                    UsedMenuItems = UsedMenuItems + 1
                    ' ReDim Preserve grows the register by one slot for each row and keeps the ids
                    ' already written for this page.
                    ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
                    menuItemIDRegister(MenuItemIDArrayLocation) = mydr.Item("JobID")
                    MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
                    numberMenuItems = numberMenuItems + 1
                End If
                jobCount = jobCount + 1
            End If
        Loop
        mydr.Close()
        mycon.Close()
        ' Next appears only when pages remain after this one. For example, with 7 jobs on subpage
        ' 0 there are 2 pages, the page shows 6 rows, Next is item 7 and Back is item 8, and both
        ' get id 0.
        If numberpage > (subpage + 1) Then
            ' more jobs to show so show next
            sBuilder.Append(numberMenuItems & " - >> Next")
            sBuilder.Append(";")
            UsedMenuItems = UsedMenuItems + 1
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0

            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1


            MenuItemForwardRegister(numberMenuItems) = True
            ' Back is the last line, so it has no trailing ';'.
            sBuilder.Append(numberMenuItems + 1 & " - << Back")
            UsedMenuItems = UsedMenuItems + 1
            MenuItemBackRegister(numberMenuItems + 1) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1

        Else
            sBuilder.Append(UsedMenuItems & " - << Back")
            UsedMenuItems = UsedMenuItems + 1
            MenuItemBackRegister(numberMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1

        End If

        XP_send_via_udp("///" & sBuilder.ToString)
    End Sub

    ''' <summary>
    ''' Lists the same in-progress, uncompleted jobs as page 3, but loads them into JobRecord values
    ''' first. It sorts them by distance from the current position (s1) to each job's origin
    ''' airport, then pages them six at a time. Unlike page 3, this page resets menuItemIDRegister
    ''' and stores the first shown row's id at index 0.
    ''' </summary>
    Sub show_AH_Menu_page_4(ByVal subpage)
        ' Jobs available
        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")
        ' ReDim without Preserve discards the ids left by the previous page.
        ReDim menuItemIDRegister(0)
        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        ' first count the jobs
        Dim mycmd As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0", mycon)
        Dim CountJobs As Integer = CType(mycmd.ExecuteScalar(), Integer)
        mycmd.CommandText = "SELECT * FROM CargoJobs WHERE JobInProgress <> 0 AND JobCompleted = 0"
        ' The array starts with one empty element. If the query returns no rows, that placeholder
        ' stays as the only record, and the display loop skips it.
        Dim myJobRecord(0) As JobRecord
        Dim felix As Integer = 0
        Dim mydr As SQLiteDataReader = mycmd.ExecuteReader
        If mydr.HasRows = True Then
            Do While mydr.Read
                ' Each row grows the array by one, and felix is both the new index and the
                ' record's Id.
                ReDim Preserve myJobRecord(felix)
                myJobRecord(felix).Id = felix
                myJobRecord(felix).JobId = CType(mydr.Item("JobID"), Double)
                myJobRecord(felix).FromICAO = CType(mydr.Item("JobFromICAO"), String)
                myJobRecord(felix).ToICAO = CType(mydr.Item("JobToICAO"), String)
                myJobRecord(felix).CargoDesc = CType(mydr.Item("JobWeightLBS") & "lbs " & mydr.Item("JobCargoDesc"), String)
                myJobRecord(felix).Expiry = Calc_expiry(mydr.Item("JobExpiry"))
                ' The distance runs from the aircraft's latitude and longitude to the origin
                ' airport's coordinates, looked up by ICAO code. It is later printed with an " NM"
                ' suffix.
                myJobRecord(felix).Distance = distance(s1.latitude, s1.longitude, Airport_Get_lat(CType(mydr.Item("JobFromICAO"), String)), Airport_Get_Lon(CType(mydr.Item("JobFromICAO"), String)), "N"c)
                myJobRecord(felix).Quantity = CType(mydr.Item("JobWeightLBS"), Double)
                myJobRecord(felix).Delivered = CType(mydr.Item("JobDelivered"), Double)

                felix = felix + 1
            Loop
        End If

        mydr.Close()

        ' The order is decided by CompareDistance. Array.Sort is not stable, so jobs with equal
        ' distances can appear in any relative order.
        Array.Sort(myJobRecord, AddressOf CompareDistance)


        Dim myCounter As Integer = 0

        Dim myModulus As Integer = (myJobRecord.Length - 1) Mod 6
        ' With n records this gives Floor((n - 1) / 6) + 1 pages. For example, 6 records give 1
        ' page, 7 records give 2, and the lone placeholder gives 1.
        Dim numberpage As Integer = CType((Math.Floor((myJobRecord.Length - 1) / 6) + 1), Integer)
        If myModulus > 0 Then
            ' they'll be a page with less than 6 items
        End If

        sBuilder.Append("Nearest Accepted Jobs - Page " & subpage + 1 & " of " & numberpage)
        sBuilder.Append(";")
        Dim icount As Integer = 0
        If subpage = 0 Then
            icount = 0
        Else
            icount = subpage * 6
        End If
        Dim UsedMenuItems As Integer = 1
        Dim jobCount As Integer = 0
        Dim MenuItemIDArrayLocation As Integer = 0
        ' jobCount walks every record index, and only indexes icount to icount+5 are printed.
        For jobCount = 0 To myJobRecord.Length - 1
            If jobCount >= icount Then
                ' now we filter out the rows we don't need for the page

                If jobCount >= icount + 6 Then

                Else
                    ' This skips the empty placeholder record that is left when no rows were read.
                    If myJobRecord(jobCount).FromICAO = "" Then
                        Continue For
                    End If
                    ' CType from Double to Integer rounds to the nearest whole number, with halves
                    ' going to the even neighbour, so 12.5 NM shows as 12. The remaining weight is
                    ' formatted with no decimals.
                    sBuilder.Append(CType(myJobRecord(jobCount).Distance, Integer).ToString() & " NM : " & myJobRecord(jobCount).FromICAO & " > " _
                                        & myJobRecord(jobCount).ToICAO & " : " & FormatNumber(myJobRecord(jobCount).Quantity - myJobRecord(jobCount).Delivered, 0) _
                                        & " Lbs, " & FormatNumber((100 / myJobRecord(jobCount).Quantity * myJobRecord(jobCount).Delivered), 2) & "% - " _
                                        & myJobRecord(jobCount).CargoDesc & ",   Exp: " & myJobRecord(jobCount).Expiry)
                    sBuilder.Append(";")
                    ' The ids for this page start at index 0, in the same order as the sorted rows
                    ' shown.
                    ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
                    menuItemIDRegister(MenuItemIDArrayLocation) = myJobRecord(jobCount).JobId
                    MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
                    UsedMenuItems = UsedMenuItems + 1
                End If

            End If
        Next

        mycon.Close()
        mycon = Nothing
        ' UsedMenuItems is one more than the rows shown. With a full page of 6 rows, Next is item
        ' 7 and Back is item 8.
        If numberpage > (subpage + 1) Then
            ' more jobs to show so show next
            sBuilder.Append(UsedMenuItems & " - >> Next")
            sBuilder.Append(";")
            MenuItemForwardRegister(UsedMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
            sBuilder.Append(UsedMenuItems + 1 & "- << Back")
            MenuItemBackRegister(UsedMenuItems + 1) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
        Else
            sBuilder.Append(UsedMenuItems & " - << Back")
            MenuItemBackRegister(UsedMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
        End If

        XP_send_via_udp("///" & sBuilder.ToString)
    End Sub

    ''' <summary>
    ''' Sends the company's cash and reputation with item 2 flagged as Back. The MenuItems(0, 6, n)
    ''' texts written first are not used to build the message sent here.
    ''' </summary>
    Sub show_AH_Menu_page_6(ByVal Subpage)


        MenuItems(0, 6, 0) = "Company Menu:"
        MenuItems(0, 6, 1) = "Cash: "
        MenuItems(0, 6, 2) = "Reputation: "
        MenuItems(0, 6, 3) = "4 - << Back"
        Dim sbuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sbuilder.Append(";")
        sbuilder.Append("Company Status:")
        sbuilder.Append(";")
        ' FormatCurrency uses the current culture's currency symbol and shows two decimals.
        sbuilder.Append("Company Cash: " & FormatCurrency(Company_get_cash, 2))
        sbuilder.Append(";")
        sbuilder.Append("Company Reputation: " & Company_get_rep.ToString & "%")
        sbuilder.Append(";")
        sbuilder.Append("2 - << Back")
        sbuilder.Append(";")
        MenuItemBackRegister(2) = True
        XP_send_via_udp("///" & sbuilder.ToString)
    End Sub

    ''' <summary>
    ''' Lists jobs that are neither in progress nor completed and whose origin is the fleet's
    ''' current location, six per page. Like page 3, it stores ids from index 1 so that they line up
    ''' with the row numbers.
    ''' </summary>
    Sub show_AH_Menu_page_7(ByVal subpage)
        ' jobs menu
        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")
        Dim UsedMenuItems As Integer = 1

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        ' first count the jobs
        Dim mycmd As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs WHERE JobInProgress = 0 AND JobCompleted = 0 AND JobFromICAO = @location", mycon)
        ' The location is bound as a parameter instead of being concatenated into the SQL text.
        mycmd.Parameters.AddWithValue("@location", fleet_getLocation(myFleetId))

        Dim CountJobs As Integer = CType(mycmd.ExecuteScalar(), Integer)
        ' Changing CommandText keeps the Parameters collection, so the row query reuses the
        ' @location value bound for the count.
        mycmd.CommandText = "SELECT * FROM CargoJobs WHERE JobInProgress = 0 AND JobCompleted = 0 AND JobFromICAO = @location"

        Dim mydr As SQLiteDataReader = mycmd.ExecuteReader
        Dim myCounter As Integer = 0
        Dim myModulus As Integer = CountJobs Mod 6
        Dim numberpage As Integer = CInt(Math.Floor(CountJobs / 6.0) + 1)
        If myModulus = 0 And CountJobs > 0 Then
            ' no page with less than 6 items, so no extra page
            numberpage -= 1
        End If

        ' fleet_getLocation is called again here for the header, separately from the query
        ' parameter.
        sBuilder.Append("Available Jobs at " & fleet_getLocation(myFleetId) & " - Page " & subpage + 1 & " of " & numberpage)
        sBuilder.Append(";")
        Dim icount As Integer = 0
        If subpage = 0 Then
            icount = 0
        Else
            icount = subpage * 6
        End If
        Dim numberMenuItems As Integer = 1
        Dim jobCount As Integer = 0
        Dim MenuItemIDArrayLocation As Integer = 1
        Do While mydr.Read
            If jobCount < icount Then
                jobCount = jobCount + 1
            Else
                ' now we filter out the rows we don't need for the page

                If jobCount >= icount + 6 Then

                Else
                    Dim Myexpires As String = Calc_expiry(mydr.Item("JobExpiry"))
                    ' This page shows the full job weight, with no delivered amount or percent.
                    sBuilder.Append(numberMenuItems & " - " & mydr.Item("JobFromICAO") & " > " _
                                        & mydr.Item("JobToICAO") & " : " & mydr.Item("JobWeightLBS") & "lbs " _
                                        & mydr.Item("JobCargoDesc") & ",   Exp: " & Myexpires)

                    sBuilder.Append(";")
                    numberMenuItems = numberMenuItems + 1
                    ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
                    menuItemIDRegister(MenuItemIDArrayLocation) = mydr.Item("JobID")
                    MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
                    UsedMenuItems = UsedMenuItems + 1
                End If
                jobCount = jobCount + 1
            End If
        Loop
        mydr.Close()
        mycon.Close()
        ' When another page follows, Next is UsedMenuItems and Back is UsedMenuItems + 1. Both get
        ' a 0 id after the job ids.
        If numberpage > (subpage + 1) Then
            ' more jobs to show so show next
            sBuilder.Append(UsedMenuItems & " - >> Next")
            sBuilder.Append(";")
            MenuItemForwardRegister(UsedMenuItems) = True
            numberMenuItems = numberMenuItems + 1
            sBuilder.Append(UsedMenuItems + 1 & " - << Back")
            MenuItemBackRegister(UsedMenuItems + 1) = True
            numberMenuItems = numberMenuItems + 1
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
        Else
            sBuilder.Append(UsedMenuItems & " - << Back")
            numberMenuItems = numberMenuItems + 1
            MenuItemBackRegister(UsedMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            ' The Back id is the last slot written, so the location is not advanced afterwards.
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
        End If

        XP_send_via_udp("///" & sBuilder.ToString)
    End Sub

    ''' <summary>
    ''' Shows the cargo on board the fleet given by myFleetId, six lines per page. The cargo lines
    ''' carry no item numbers and store no ids, so only Next and Back can be chosen.
    ''' </summary>
    Sub show_AH_Menu_page_9(ByVal subpage)
        ' current cargo
        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        mycon.Open()
        ' first count the jobs
        Dim mycmd As New SQLiteCommand("SELECT Count(FleetCargoId) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId", mycon)
        mycmd.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim CountJobs As Integer = CType(mycmd.ExecuteScalar(), Integer)
        mycmd.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @fleetId"
        Dim mydr As SQLiteDataReader = mycmd.ExecuteReader
        Dim myCounter As Integer = 0
        Dim myModulus As Integer = CountJobs Mod 6
        Dim numberpage As Integer = CInt(Math.Floor(CountJobs / 6.0) + 1)
        If myModulus = 0 And CountJobs > 0 Then
            ' no page with less than 6 items, so no extra page
            numberpage -= 1
        End If

        sBuilder.Append("Onboard Cargo Details - Page " & subpage + 1 & " of " & numberpage)
        sBuilder.Append(";")
        Dim icount As Integer = 0
        If subpage = 0 Then
            icount = 0
        Else
            icount = subpage * 6
        End If
        Dim numberMenuItems As Integer = 1
        Dim jobCount As Integer = 0
        ' An Integer defaults to 0 in VB, so this counts the cargo lines shown from 0.
        Dim MenuItemIDArrayLocation As Integer
        Do While mydr.Read
            If jobCount < icount Then
                jobCount = jobCount + 1
            Else
                ' now we filter out the rows we don't need for the page

                If jobCount >= icount + 6 Then

                Else

                    ' The condition value from FleetCargoCondition is printed as a percent.
                    sBuilder.Append(mydr.Item("FleetCargoFromICAO") & " > " _
                                        & mydr.Item("FleetCargoToICAO") & " : " & mydr.Item("FleetCargoQuantity") & "lbs " _
                                        & mydr.Item("FleetCargoCommodDesc") & ",   Cond: " & mydr.Item("FleetCargoCondition") & "%")

                    sBuilder.Append(";")
                    MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
                    numberMenuItems = numberMenuItems + 1
                End If
                jobCount = jobCount + 1
            End If
        Loop
        mydr.Close()
        mycon.Close()
        ' Next is numbered one past the last cargo line. For example, a full page of 6 lines gives
        ' Next as item 7 and Back as item 8.
        If numberpage > (subpage + 1) Then
            ' more jobs to show so show next
            sBuilder.Append(numberMenuItems & " - >> Next")
            sBuilder.Append(";")
            MenuItemForwardRegister(numberMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1

            sBuilder.Append(numberMenuItems + 1 & " - << Back")
            MenuItemBackRegister(numberMenuItems + 1) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
        Else
            sBuilder.Append(numberMenuItems & " - << Back")
            MenuItemBackRegister(numberMenuItems) = True
            ReDim Preserve menuItemIDRegister(MenuItemIDArrayLocation)
            menuItemIDRegister(MenuItemIDArrayLocation) = 0
            MenuItemIDArrayLocation = MenuItemIDArrayLocation + 1
        End If

        XP_send_via_udp("///" & sBuilder.ToString)

    End Sub

    ''' <summary>
    ''' Shows one job's route, weight, cargo and expiry, with Accept as item 1 and Back as item 2.
    ''' </summary>
    Public Sub Show_AH_Menu_Page_100(ByVal jobId As Object)
        ' show the details of the selected job

        For i As Integer = 0 To 8
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next

        Dim sBuilder As StringBuilder = New StringBuilder("AirHauler Menu")
        sBuilder.Append(";")

        Dim mycon As New SQLiteConnection(myPlayerConnectionString)
        Dim mycmd As SQLiteCommand

        mycon.Open()
        mycmd = New SQLiteCommand("SELECT * FROM CargoJobs WHERE JobId = @jobId", mycon)
        mycmd.Parameters.AddWithValue("@jobId", jobId)
        Dim mydr As SQLiteDataReader
        mydr = mycmd.ExecuteReader
        ' If no job matches, nothing is sent and the flags stay cleared.
        If mydr.HasRows = False Then
            mydr.Close()
            mycon.Close()
            Exit Sub
        Else
            ' Only the first matching row is read.
            mydr.Read()
            Dim Mexpires As String = Calc_expiry(mydr.Item("JobExpiry"))

            sBuilder.Append(mydr.Item("JobFromICAO") & " > " _
                                        & mydr.Item("JobToICAO") & " : " & mydr.Item("JobWeightLBS") & "lbs " _
                                        & mydr.Item("JobCargoDesc") & ",   Exp: " & Mexpires)

            sBuilder.Append(";")
            mydr.Close()

            mycon.Close()
            sBuilder.Append("1 - Accept Job")
            sBuilder.Append(";")

            sBuilder.Append("2 - << Back")
            MenuItemBackRegister(2) = True
            ' menuItemIDRegister is not changed here, so it still holds the ids from the page that
            ' led here.
            XP_send_via_udp("///" & sBuilder.ToString)

        End If
    End Sub

End Class
