Imports System.Data.SqlClient
Imports System
Imports System.Text
Imports Microsoft.FlightSimulator.SimConnect
Imports System.Runtime.InteropServices
Imports System.Xml.XPath
Imports System.Math
Imports NAudio.Wave
Imports NAudio.CoreAudioApi
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Device.Location
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports Devart.Data.SQLite
Imports BglAnalyser
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraCharts

Partial Public Class frmFlightTrackerSimConnect
    Inherits DevExpress.XtraEditors.XtraForm

    'AirHauler Menu

#Region "AirHauler Menu Structure"
    'In the "MenuItems" variable,
    '1st dimension is for pages
    '2nd dimension is for sub-pages
    '3rd dimension is for the menu items within
    'For eg   MenuItems(0,0,0) = "Main Menu"      'Main page, 1st menu item
    '         MenuItems(0,2,2) = "Internet"       'Main page, sub-page 2 '3rd menu item
    '         MenuItems(1,2,7) = "Payment"        'Page 1, sub-page 2, 8th Menu item
    'So if submenus all are the same name, can have the menu appear under different parent menus in different pages
    '********************************************
    '*********************************************
    'MenuItemBackRegister() is an array
    'Each array item contains a boolean to indicate if the "<< Back" string is used in the menu
    '   Subscript is the menu item number of the "<< Back" string,
    '   numbering begins from 0, ending usually on 8 (first item is the menu title).
    '   For eg,
    'call function as MenuItemBackRegister(3) = True   'Means the <<Back appears in menu item no. 3 (in any page or subpage)
    '*********************************************
    '********************************************
    'MenuItemForwardRegister() is an array
    'Each array item contains a boolean to indicate if the "Next >>" string is used in the menu
    '   Subscript is the menu item number of the "Next >>" string,
    '   numbering begins from 0, ending usually on 8 (first item is the menu title).
    '   For eg,
    'call function as MenuItemForwardRegister(5) = True   'Means the Next>> mode appears in menu item no. 5 (in any page or subpage)
    '*********************************************

#End Region

    Public Sub show_AH_Menu_Page_1()
        Const pageNo As Integer = 0 'starts from 0, the page number
        Const subPageNo As Integer = 1 'Starts from 0, the submenu number
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim i As Integer
        Dim tmpMsg As String

        ' SimConnect menu text is a run of null-separated strings: the title, then the prompt,
        ' then the selectable items. The register subscripts count only the items after the
        ' prompt, starting from 0.
        strMsg.Append(vbNullChar)

        ' subPageNo is the constant 1, so only isPax decides which title is written.
        If subPageNo = 1 And isPax = True Then
            strMsg.Append(MenuItems(pageNo, subPageNo, 0) & "   [Pax: " & Get_Pax_Satisfaction() & "%]")
        Else
            strMsg.Append(MenuItems(pageNo, subPageNo, 0)) ' writes the menu title to submenu 0 
        End If

        For i = 1 To 8
            If MenuItems(pageNo, subPageNo, i) = "" Then
                Continue For
            Else
                strMsg.Append(vbNullChar)
                ' Item 6 is replaced by a location-based label on each call, so its stored text is
                ' never shown.
                If i = 6 Then 'to interpret the display at menu item 6
                    strMsg.Append("Available Jobs at " & find_location(CSng(s1.latitude), CSng(s1.longitude), 1, False)) 'locate city from lat and long
                Else
                    strMsg.Append(MenuItems(pageNo, subPageNo, i))
                End If
            End If
        Next

        ' Item 8 lands at selection index 7 only while items 1 to 7 are all non-empty. Each
        ' skipped empty item moves the later ones down by one index.
        MenuItemBackRegister(7) = True
        tmpMsg = strMsg.ToString()

        ' Any failure in sending, including fsx_simconnect being Nothing, is caught and dropped,
        ' so the menu simply does not appear.
        Try
            ' All pages share EVENT_MENU_1, so selections from every page come back under the same
            ' event.
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 

        Catch
        End Try
    End Sub
    Public Sub show_AH_Menu_Page_2()
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)
        strMsg.Append("Onboard Status:")
        strMsg.Append(vbNullChar)
        If isPax = True Then
            strMsg.Append("Passenger Satisfaction: " & Get_Pax_Satisfaction().ToString & "%")
            strMsg.Append(vbNullChar)
        End If
        strMsg.Append("Cargo Condition: " & fleet_get_Cargo_Condition(myFleetId).ToString & "%  (Select for Details)")
        strMsg.Append(vbNullChar)
        strMsg.Append("Aircraft Condition: " & fleet_getCondition(myFleetId).ToString & "%")
        strMsg.Append(vbNullChar)
        strMsg.Append("Aircraft Faults:")
        strMsg.Append(vbNullChar)
        strMsg.Append("<< Back")

        ' Back is index 4 when the passenger line is shown above it, and index 3 without it.
        If isPax = True Then
            MenuItemBackRegister(4) = True
        Else
            MenuItemBackRegister(3) = True
        End If
        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display

        Catch
        End Try

    End Sub
    Public Sub show_AH_Menu_page_3(ByVal subpage As Object)
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)

        'Create the database connection
        Dim Player_dbConn As New SQLiteConnection(myPlayerConnectionString) : Player_dbConn.Open()

        'Set SQLQuery Command 
        Dim tmpInfoPlayer As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs " &
                                                 "WHERE JobInProgress <> 0 AND JobCompleted = 0", Player_dbConn)

        'Calculate number of records and find number of pages
        Dim num_records As Integer = CInt(tmpInfoPlayer.ExecuteScalar())
        tmpInfoPlayer.CommandText = "SELECT * FROM CargoJobs " &
                                                 "WHERE JobInProgress <> 0 AND JobCompleted = 0"
        Dim JobdReaderPlayer As SQLiteDataReader = tmpInfoPlayer.ExecuteReader()
        Dim i As Integer = 0 'Counter of records
        Dim BalanceJobs As Integer
        Dim NumPages As Integer
        BalanceJobs = num_records Mod 6
        ' "/" yields a Double, so Ceiling rounds up. 5 jobs give 1 page, 7 give 2, and 12
        ' give 2. No jobs still give 1 page.
        NumPages = CInt(System.Math.Max(1, System.Math.Ceiling(num_records / 6)))

        ' + binds tighter than &, so the page number is added before it is joined to the text.
        ' Subpage 0 shows "Page 1".
        strMsg.Append("Job Status - Page " & subpage + 1 & " of " & NumPages)
        strMsg.Append(vbNullChar)

        'Loop through the jobs and write the job to the menu
        'Only up to 6 jobs per page
        'Relies on the Database reader on FIFO basis
        'And so will not work if dataReaders go Last First.... fine for now
        Dim j As Integer = 0
        If subpage = 0 Then
            j = 0
        Else
            ' This is the index of the first record shown on the page. Subpage 2 starts at record
            ' 12 and shows records 12 to 17.
            j = CInt(subpage * 6)
        End If

        Dim menuItemCount As Integer = 0

        Dim i_tmp As Integer = 0
        Dim menuIDCount As Integer = 0
        With JobdReaderPlayer
            While .Read
                ' Every row is read, and rows before j or from j + 6 on are skipped. Later pages
                ' still scan from the first row.
                If i_tmp >= j AndAlso i_tmp < j + 6 Then
                    'Get Formatted expiry time
                    Dim strExpiry As String = Calc_expiry(CDate(JobdReaderPlayer("JobExpiry")))

                    strMsg.Append(JobdReaderPlayer("JobFromICAO") & " > " & JobdReaderPlayer("JobToICAO") & " : " &
                                        JobdReaderPlayer("JobWeightLBS") & " lbs " & JobdReaderPlayer("JobCargoDesc") & ",   Exp: " & strExpiry)

                    strMsg.Append(vbNullChar)
                    ' The register grows by one per shown row, so menuItemIDRegister(k) is the
                    ' JobID of selection index k on this page.
                    ReDim Preserve menuItemIDRegister(menuIDCount)
                    menuItemIDRegister(menuIDCount) = CDbl(JobdReaderPlayer("JobID"))
                    menuIDCount += 1
                    menuItemCount += 1
                End If
                i_tmp += 1
            End While
        End With
        JobdReaderPlayer.Close()
        Player_dbConn.Close()
        If NumPages > (subpage + 1) Then 'Show next scroll button
            strMsg.Append(">> Next")
            strMsg.Append(vbNullChar)
            ' Next sits right after the last job row and Back follows it. For example, six rows
            ' put Next at index 6 and Back at 7.
            MenuItemForwardRegister(menuItemCount) = True
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount + 1) = True
        Else
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount) = True
        End If

        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 

        Catch
        End Try

    End Sub
    Public Sub show_AH_Menu_page_4(ByVal subpage As Object)
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String
        strMsg.Append(vbNullChar)
        ' Reset so this page's IDs start from index 0. With no jobs shown it holds a single 0.
        ReDim menuItemIDRegister(0)

        'Create the database connection
        Dim Player_dbConn As New SQLiteConnection(myPlayerConnectionString) : Player_dbConn.Open()
        Dim tmpInfoPlayer As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs " &
                                                 "WHERE JobInProgress <> 0 AND JobCompleted = 0", Player_dbConn)

        'Calculate number of records and find number of pages
        Dim num_records As Integer = CInt(tmpInfoPlayer.ExecuteScalar())
        tmpInfoPlayer.CommandText = "SELECT * FROM CargoJobs " &
                                                 "WHERE JobInProgress <> 0 AND JobCompleted = 0"

        'Initialise job record array and read records into array.  
        'Later we can sort the array and list them to find nearest jobs.
        Dim jobRecords(0) As JobRecord

        Dim i As Integer = 0 'Counter of records
        Dim JobdReaderPlayer As SQLiteDataReader = tmpInfoPlayer.ExecuteReader()
        With JobdReaderPlayer
            While .Read
                ' jobRecords always keeps at least one element, since it starts as jobRecords(0)
                ' and is only grown here.
                ReDim Preserve jobRecords(i)
                jobRecords(i).Id = i
                jobRecords(i).JobId = CDbl(JobdReaderPlayer("JobID"))
                jobRecords(i).FromICAO = CStr(JobdReaderPlayer("JobFromICAO"))
                jobRecords(i).ToICAO = CStr(JobdReaderPlayer("JobToICAO"))
                jobRecords(i).CargoDesc = CStr(JobdReaderPlayer("JobWeightLBS") & "lbs " & JobdReaderPlayer("JobCargoDesc"))
                jobRecords(i).Expiry = Calc_expiry(CDate(JobdReaderPlayer("JobExpiry")))

                'calculate distance to fromICAO from aircraft present location
                jobRecords(i).Distance = CStr(distance(s1.latitude, s1.longitude, _
                                                      Airport_Get_lat(CStr(JobdReaderPlayer("JobFromICAO"))), _
                                                      Airport_Get_Lon(CStr(JobdReaderPlayer("JobFromICAO"))), "N"c))
                i += 1
            End While
        End With
        JobdReaderPlayer.Close()

        ' Records are ordered by CompareDistance. Id keeps each record's position in reader order.
        Array.Sort(jobRecords, AddressOf CompareDistance)

        Dim BalanceJobs As Integer
        Dim NumPages As Integer
        BalanceJobs = (jobRecords.Length - 1) Mod 6
        ' Length - 1 is used as the record count. 6 records give Floor(5 / 6) + 1 = 1 page, and 7
        ' records give 2 pages.
        NumPages = CInt(System.Math.Floor((jobRecords.Length - 1) / 6) + 1)

        strMsg.Append("Nearest Jobs - Page " & subpage + 1 & " of " & NumPages)
        strMsg.Append(vbNullChar)

        'Loop through the first 6 jobs and write the job to the menu
        'Only up to 6 jobs per page
        Dim j As Integer = 0
        If subpage = 0 Then
            j = 0
        Else
            j = CInt(subpage * 6)
        End If

        Dim MenuItemCount As Integer = 0

        Dim i_tmp As Integer = 0
        Dim menuIDCount As Integer = 0

        For i_tmp = 0 To i - 1
            If i_tmp < j Then
                Continue For
            End If

            If i_tmp >= j + 6 Then
                Exit For
            Else
                ' CInt on the Distance string rounds it to a whole number for display.
                strMsg.Append(CInt(jobRecords(i_tmp).Distance).ToString & " NM : " & jobRecords(i_tmp).FromICAO &
                                     " > " & jobRecords(i_tmp).ToICAO & " : " & jobRecords(i_tmp).CargoDesc &
                                     ",   Exp: " & jobRecords(i_tmp).Expiry)
                strMsg.Append(vbNullChar)

                ReDim Preserve menuItemIDRegister(menuIDCount)
                menuItemIDRegister(menuIDCount) = jobRecords(i_tmp).JobId
                menuIDCount += 1

                MenuItemCount += 1
            End If

        Next

        Player_dbConn.Close()
        Player_dbConn = Nothing
        If NumPages > (subpage + 1) Then 'Code for calling the Next Scroll code appears in next page 
            strMsg.Append(">> Next")
            strMsg.Append(vbNullChar)
            MenuItemForwardRegister(MenuItemCount) = True
            strMsg.Append("<< Back")
            MenuItemBackRegister(MenuItemCount + 1) = True
        Else
            strMsg.Append("<< Back")
            MenuItemBackRegister(MenuItemCount) = True
        End If

        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 

        Catch
        End Try

    End Sub
    Public Sub show_AH_Menu_page_6(ByVal Subpage As Object)


        ' '""" Redefine menu structure here to correctly reflect cash in wallet and company reputation """"
        MenuItems(0, 6, 0) = "Company Menu:"
        ' These entries are rewritten on every call, so MenuItems must already be dimensioned to
        ' hold (0, 6, 3). The text sent below is built separately and does not read them.
        MenuItems(0, 6, 1) = "Cash: "
        MenuItems(0, 6, 2) = "Reputation: "
        MenuItems(0, 6, 3) = "<< Back"
        '' '"""------------------------------end of menu definition---------------------------------------"""

        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String = ""
        strMsg.Append(vbNullChar)
        strMsg.Append("Company Status:")
        strMsg.Append(vbNullChar)
        ' Shown with two decimal places in the system's regional currency format.
        strMsg.Append("Company Cash: " & FormatCurrency(Company_get_cash, 2))
        strMsg.Append(vbNullChar)
        strMsg.Append("Company Reputation: " & Company_get_rep.ToString & "%")
        strMsg.Append(vbNullChar)
        strMsg.Append("<< Back")
        strMsg.Append(vbNullChar)
        ' Back is item 2, after Cash and Reputation.
        MenuItemBackRegister(2) = True
        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 
        Catch
        End Try
    End Sub
    Public Sub show_AH_Menu_page_7(ByVal subpage As Object)
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)

        'Create the database connection
        Dim Player_dbConn As New SQLiteConnection(myPlayerConnectionString) : Player_dbConn.Open()
        Dim tmpInfoPlayer As New SQLiteCommand("SELECT Count(JobID) FROM CargoJobs " &
                                                 "WHERE JobInProgress = 0 AND JobCompleted = 0 " &
                                                 "AND JobFromICAO = @fromICAO", Player_dbConn)
        tmpInfoPlayer.Parameters.AddWithValue("@fromICAO", fleet_getLocation(myFleetId))
        'Calculate number of records and find number of pages
        Dim num_records As Integer = CInt(tmpInfoPlayer.ExecuteScalar())
        ' The @fromICAO parameter stays attached to the command, so the list query reuses it. Both
        ' queries must keep the same WHERE clause or the page count will not match the rows
        ' listed.
        tmpInfoPlayer.CommandText = "SELECT * FROM CargoJobs " &
                                               "WHERE JobInProgress = 0 AND JobCompleted = 0 " &
                                               "AND JobFromICAO = @fromICAO"
        Dim JobdReaderPlayer As SQLiteDataReader = tmpInfoPlayer.ExecuteReader()
        Dim i As Integer = 0 'Counter of records
        Dim BalanceJobs As Integer
        Dim NumPages As Integer
        BalanceJobs = num_records Mod 6
        NumPages = CInt(System.Math.Max(1, System.Math.Ceiling(num_records / 6)))

        strMsg.Append("Available Jobs at " & fleet_getLocation(myFleetId) & " - Page " & subpage + 1 & " of " & NumPages)
        strMsg.Append(vbNullChar)

        'Loop through the jobs and write the job to the menu
        'Only up to 6 jobs per page
        'Relies on the Database reader on FIFO basis
        'And so will not work if dataReaders go Last First.... fine for now
        Dim j As Integer = 0
        If subpage = 0 Then
            j = 0
        Else
            j = CInt(subpage * 6)
        End If
        Dim i_tmp As Integer = 0
        ' Unassigned Integers start at 0 in VB, so both counters begin at 0.
        Dim menuItemCount As Integer

        Dim menuIDCount As Integer
        With JobdReaderPlayer
            While .Read
                If i_tmp >= j AndAlso i_tmp < j + 6 Then
                    'Get Formatted expiry time
                    Dim strExpiry As String = Calc_expiry(CDate(JobdReaderPlayer("JobExpiry")))

                    strMsg.Append(JobdReaderPlayer("JobFromICAO") & " > " & JobdReaderPlayer("JobToICAO") & " : " &
                                        JobdReaderPlayer("JobWeightLBS") & "lbs " & JobdReaderPlayer("JobCargoDesc") & ",   Exp: " & strExpiry)
                    strMsg.Append(vbNullChar)
                    ReDim Preserve menuItemIDRegister(menuIDCount)
                    menuItemIDRegister(menuIDCount) = CDbl(JobdReaderPlayer("JobID"))
                    menuIDCount += 1
                    menuItemCount += 1
                End If
                i_tmp += 1
            End While
        End With
        JobdReaderPlayer.Close()
        Player_dbConn.Close()
        If NumPages > (subpage + 1) Then 'Show next scroll button
            strMsg.Append(">> Next")
            strMsg.Append(vbNullChar)
            MenuItemForwardRegister(menuItemCount) = True
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount + 1) = True
        Else
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount) = True
        End If

        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 

        Catch
        End Try

    End Sub

    Public Sub show_AH_Menu_page_9(ByVal subpage As Object)
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)

        'Create the database connection
        Dim Player_dbConn As New SQLiteConnection(myPlayerConnectionString) : Player_dbConn.Open()
        Dim tmpInfoPlayer As New SQLiteCommand("SELECT Count(FleetCargoId) FROM FleetCargo " &
                                                 "WHERE FleetCargoFleetId = @fleetId", Player_dbConn)
        tmpInfoPlayer.Parameters.AddWithValue("@fleetId", myFleetId)
        'Calculate number of records and find number of pages
        Dim num_records As Integer = CInt(tmpInfoPlayer.ExecuteScalar())
        ' The @fleetId parameter stays on the command and is reused here. Keep this WHERE clause
        ' the same as the count query's.
        tmpInfoPlayer.CommandText = "SELECT * FROM FleetCargo " &
                                               "WHERE FleetCargoFleetId = @fleetId"
        Dim cargoReader As SQLiteDataReader = tmpInfoPlayer.ExecuteReader()
        Dim i As Integer = 0 'Counter of records
        Dim BalanceJobs As Integer
        Dim NumPages As Integer
        BalanceJobs = num_records Mod 6
        NumPages = CInt(System.Math.Max(1, System.Math.Ceiling(num_records / 6)))

        strMsg.Append("Onboard Cargo Details - Page " & subpage + 1 & " of " & NumPages)
        strMsg.Append(vbNullChar)

        'Loop through the cargo and write each item to the menu
        'Only up to 6 items per page
        'Relies on the Database reader on FIFO basis
        'And so will not work if dataReaders go Last First.... fine for now
        Dim j As Integer = 0
        If subpage = 0 Then
            j = 0
        Else
            j = CInt(subpage * 6)
        End If
        Dim i_tmp As Integer = 0
        Dim menuItemCount As Integer

        Dim menuIDCount As Integer
        With cargoReader
            While .Read
                If i_tmp >= j AndAlso i_tmp < j + 6 Then
                    strMsg.Append(cargoReader("FleetCargoFromICAO") & " > " & cargoReader("FleetCargoToICAO") & " : " &
                                        cargoReader("FleetCargoQuantity") & "lbs " & cargoReader("FleetCargoCommodDesc") & ",   Cond: " & cargoReader("FleetCargoCondition") & "%")
                    strMsg.Append(vbNullChar)

                    ' This page stores nothing in menuItemIDRegister; only the counts move.
                    menuIDCount += 1
                    menuItemCount += 1
                End If
                i_tmp += 1
            End While
        End With
        cargoReader.Close()
        Player_dbConn.Close()
        If NumPages > (subpage + 1) Then 'Show next scroll button
            strMsg.Append(">> Next")
            strMsg.Append(vbNullChar)
            MenuItemForwardRegister(menuItemCount) = True
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount + 1) = True
        Else
            strMsg.Append("<< Back")
            MenuItemBackRegister(menuItemCount) = True
        End If

        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display 

        Catch
        End Try

    End Sub

    Public Sub Show_AH_Menu_Page_100(ByVal jobId As Object)
        'This is for showing the Job Detail and Asking if Player wish to accept it
        Dim i As Integer = 0

        ' Among these pages only this one clears the registers. The others only set flags to True,
        ' so earlier flags stay set until a job detail page is shown. Both arrays need at least
        ' nine elements.
        For i = 0 To 8 'reset all
            MenuItemBackRegister(i) = False
            MenuItemForwardRegister(i) = False
        Next i
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)

        'Create the database connection
        Dim Player_dbConn As New SQLiteConnection(myPlayerConnectionString) : Player_dbConn.Open()
        Dim tmpInfoPlayer As New SQLiteCommand("SELECT * FROM CargoJobs " &
                                                 "WHERE JobId = " & "@jobId", Player_dbConn)
        ' jobId is passed as given; AddWithValue takes the parameter type from its runtime value.
        tmpInfoPlayer.Parameters.AddWithValue("@jobId", jobId)
        Dim JobdReaderPlayer As SQLiteDataReader = tmpInfoPlayer.ExecuteReader()

        If JobdReaderPlayer.HasRows = False Then
            JobdReaderPlayer.Close()
            Player_dbConn.Close()
            ' The registers are already cleared here, and no menu is sent for a JobId that is not
            ' found.
            Exit Sub
        Else
            JobdReaderPlayer.Read()

            'Still inside the reader
            Dim strExpiry As String = Calc_expiry(CDate(JobdReaderPlayer("JobExpiry")))

            strMsg.Append(JobdReaderPlayer("JobFromICAO") & " > " & JobdReaderPlayer("JobToICAO") & " : " & _
                                JobdReaderPlayer("JobWeightLBS") & "lbs " & JobdReaderPlayer("JobCargoDesc") & _
                                ",   Exp: " & strExpiry)

        End If
        strMsg.Append(vbNullChar)

        JobdReaderPlayer.Close()
        Player_dbConn.Close()

        strMsg.Append("Accept Job")
        strMsg.Append(vbNullChar)
        strMsg.Append("<< Back")
        ' Accept Job is item 0 and Back is item 1. The job text is the prompt, not an item.
        MenuItemBackRegister(1) = True

        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display

        Catch
        End Try
    End Sub
    Public Sub show_AH_Menu_Page_20(ByVal subpage As Integer)
        Dim strMsg As New Text.StringBuilder("AirHauler Menu")
        Dim tmpMsg As String

        strMsg.Append(vbNullChar)
        strMsg.Append("Cargo/Fuel Loading/Unloading Menu")
        strMsg.Append(vbNullChar)
        strMsg.Append("Load Cargo")
        strMsg.Append(vbNullChar)
        strMsg.Append("Unload Cargo")
        strMsg.Append(vbNullChar)
        strMsg.Append("Load Fuel")
        strMsg.Append(vbNullChar)
        strMsg.Append("<< Back")
        ' Load Cargo, Unload Cargo and Load Fuel take indexes 0 to 2, so Back is 3.
        MenuItemBackRegister(3) = True
        tmpMsg = strMsg.ToString()

        Try
            fsx_simconnect.Text(SIMCONNECT_TEXT_TYPE.MENU, 0, EVENT_ID.EVENT_MENU_1, tmpMsg) 'Update menu display

        Catch
        End Try
    End Sub

End Class
