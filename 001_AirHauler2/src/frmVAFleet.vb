' Shows a virtual airline company's fleet, fetched from a web service, as a grid and as map
' markers, plus the cargo of the aircraft selected in the grid. On load the map is initialised,
' the two DataTables get their columns, the fleet table is filled and the map is centred on the
' focused row. Moving the grid focus recentres the map and refetches that aircraft's cargo.
' Toolbar buttons buy, book out, book in, override a booking or sell an aircraft. After each
' successful action the fleet is reloaded, and other forms are refreshed only when their shared
' open flags say they are open.
Imports System.Text
Imports Devart.Data.SQLite
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Web
Imports GMap.NET
Imports System.ComponentModel

Public Class frmVAFleet
    ''' <summary>
    ''' Both tables live as long as the form and are cleared, never recreated, on refresh. Columns
    ''' are added by name only, so they are string columns and numeric values stored in them are
    ''' converted to text.
    ''' </summary>
    Dim myFleetTable As New DataTable
    Dim myCargoTable As New DataTable

    Private Sub frmVAFleet_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set here and cleared in FormClosed, like the isMyFleetOpen and isMyVAEventsOpen flags
        ' this file checks before calling into those forms.
        isMyVAFleetOpen = True
        Gmap_INIT(fleetMap)
        ' Column setup must come before populating, because rows are filled by column name.
        ' Positioning comes last because it reads the focused row of the grid that
        ' populate_VA_Fleet binds.
        setup_tables()
        populate_VA_Fleet()
        position_First_Fleet_Entry()
    End Sub
    ''' <summary>
    ''' Runs once per form instance; adding the same column names again would raise a duplicate-name
    ''' error.
    ''' </summary>
    Sub setup_tables()
        With myFleetTable
            .Columns.Add("ID")
            .Columns.Add("Sim")
            .Columns.Add("Current Pilot")
            .Columns.Add("Configuration")
            .Columns.Add("Description")
            .Columns.Add("Registry")
            .Columns.Add("FS Aircraft")
            .Columns.Add("FS Manufacturer")
            .Columns.Add("FS Variation")
            .Columns.Add("FS Type")
            .Columns.Add("Current Loc")
            .Columns.Add("In Use")
            .Columns.Add("Config")
            .Columns.Add("Aircraft Condition")
            .Columns.Add("Cruise Speed")
            .Columns.Add("MTOW")
            .Columns.Add("Empty Weight")
            .Columns.Add("Fuel Capacity LBS")
            .Columns.Add("Fuel Current LBS")
            .Columns.Add("Range")
            .Columns.Add("Purchase Cost")
        End With

        With myCargoTable
            .Columns.Add("ID")
            .Columns.Add("Commodity")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Quantity")
            .Columns.Add("Condition")
        End With
    End Sub

    ''' <summary>
    ''' Sends a GET with the company ID. The reply has one aircraft per "&lt;BR&gt;"-separated
    ''' segment, with ";"-separated fields read by fixed position. A segment with fewer than 47
    ''' fields fails on the Sim lookup at index 46.
    ''' </summary>
    Public Sub populate_VA_Fleet()
        ' Clear drops the rows but keeps the columns, so the same table can be bound again below.
        myFleetTable.Clear()
        Dim mypilot As Player
        mypilot = New Player()
        Dim mycompanyid As Integer
        mycompanyid = mypilot.VACompanyID
        Dim fleetstr As String
        fleetstr = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & mycompanyid)
        Dim fleetarray() = Split(fleetstr, "<BR>")
        Dim x As Integer
        x = 0
        For x = 0 To fleetarray.Count - 1
            ' Empty segments are skipped, such as the one after a trailing "<BR>".
            If fleetarray(x) <> "" Then
                Dim fleetinfo() = Split(fleetarray(x), ";")
                Dim Row As DataRow
                Row = myFleetTable.NewRow
                Row("ID") = CInt(fleetinfo(0))
                Row("Description") = fleetinfo(2)
                Row("Registry") = fleetinfo(3)
                Row("FS Aircraft") = fleetinfo(6)
                Row("FS Manufacturer") = ""

                Row("FS Variation") = fleetinfo(5)
                Row("FS Type") = fleetinfo(4)
                Row("Current Loc") = fleetinfo(24)
                Row("In Use") = fleetinfo(17)
                Row("Config") = fleetinfo(23)
                ' Field 23 is kept raw in Config and also mapped for display: 1 becomes Cargo and
                ' any other integer becomes Passenger; non-numeric text makes CInt throw.
                If CInt(fleetinfo(23)) = 1 Then
                    Row("Configuration") = "Cargo"
                Else
                    Row("Configuration") = "Passenger"
                End If
                Row("Aircraft Condition") = fleetinfo(14)
                Row("Cruise Speed") = 0
                Row("MTOW") = fleetinfo(7)
                Row("Empty Weight") = fleetinfo(8)
                Row("Fuel Capacity LBS") = fleetinfo(9)
                Row("Fuel Current LBS") = fleetinfo(15)
                Row("Range") = fleetinfo(10)
                Row("Current Pilot") = fleetinfo(20)
                Row("Purchase Cost") = fleetinfo(21)
                ' An unrecognised sim code leaves Sim unset, so that cell stays empty.
                If fleetinfo(46) = "FSX" Then
                    Row("Sim") = "FSX/P3D"
                ElseIf fleetinfo(46) = "XP" Then
                    Row("Sim") = "XP11"
                ElseIf fleetinfo(46) = "MFS" Then
                    Row("Sim") = "MFS"
                End If
                myFleetTable.Rows.Add(Row)
            End If
        Next

        ' Columns are generated when the table is bound, so hiding them has to come after this
        ' assignment.
        fleetGrid.DataSource = myFleetTable


        GridView5.Columns("ID").Visible = False
        GridView5.Columns("Config").Visible = False
        GridView5.Columns("MTOW").Visible = False
        GridView5.Columns("Empty Weight").Visible = False
        GridView5.Columns("Fuel Capacity LBS").Visible = False
        GridView5.Columns("Fuel Current LBS").Visible = False
        GridView5.Columns("In Use").Visible = False
        GridView5.Columns("Range").Visible = False
        GridView5.Columns("Cruise Speed").Visible = False
        GridView5.Columns("FS Type").Visible = False
        GridView5.Columns("FS Variation").Visible = False

        GridView5.Columns("FS Manufacturer").Visible = False

        ' plot airports on map
        Dim airportlist As New List(Of String)
        ' A row whose aircraft already has a marker tagged "!" plus its ID in the first overlay is
        ' not drawn again. Its location still goes into airportlist, so aircraft sharing an
        ' airport stack their labels.
        For Each row In myFleetTable.Rows
            Dim foundmarker As Boolean = False
            With fleetMap
                If .Overlays.Count > 0 Then
                    For Each mymarker In .Overlays(0).Markers
                        If mymarker.Tag = "!" & row("ID").ToString Then foundmarker = True
                    Next
                End If
            End With
            airportlist.Add(row("Current Loc"))
            Dim myloop As Integer = 0
            Dim y2 As Integer = 0
            For Each str As String In airportlist
                If str = row("Current Loc") Then y2 += 1
            Next
            ' y2 counts the rows so far at this airport, the current one included, and each one
            ' shifts the label offset by a further -17. For example, the third aircraft at one
            ' airport gets -10 + 2 * -17 = -44.
            myloop = -10 + ((y2 - 1) * -17)
            If foundmarker = False Then
                Gmap_Draw_Airport(row("Current Loc"), fleetMap, "", "", "", False)
                Dim fleetmarker As New GMapMarker_Custom(New PointLatLng(Airport_Get_lat(row("Current Loc")), Airport_Get_Lon(row("Current Loc"))), "AirSmall", row("Description"), myloop)
                fleetmarker.ToolTipText = row("Description") & " - " & row("Registry")
                fleetmarker.Tag = "!" & row("ID").ToString
                ' Goes into the same first overlay that is searched above for existing tags, which
                ' keeps the "!" + ID tag the key that stops duplicates.
                fleetMap.Overlays(0).Markers.Add(fleetmarker)
                y2 += 1
            End If
        Next


        ' The tick post is a ";"-joined string of user name, password, email and company ID, with
        ' a trailing ";".
        fleetstr = mypilot.VAUserName & ";" & mypilot.VAUserPassword & ";" & mypilot.VAEmailAddress & ";" & mypilot.VACompanyID.ToString & ";"
        fleetstr = post_text_to_web(VAURL & "VA/POST/tick.aspx", fleetstr)
    End Sub

    ''' <summary>
    ''' Posts "fleetID;companyID;" and fills the cargo grid from the ";"-separated fields at
    ''' positions 0, 4, 5, 7 and 8 of each "&lt;BR&gt;" segment. From ICAO is never filled.
    ''' </summary>
    Public Sub do_fleet_cargo(myfleetid)
        Dim mypilot As Player
        mypilot = New Player()
        Dim mycompanyid As Integer
        mycompanyid = mypilot.VACompanyID
        ' Clearing before the request means that an "ERROR", "LOCAL ERROR" or empty reply leaves
        ' the grid empty instead of showing the previously selected aircraft's cargo.
        myCargoTable.Clear()
        Dim accstr As String
        Dim accarray() As String
        Dim x As Integer


        Dim sb As New StringBuilder
        sb.Append(myfleetid & ";")
        sb.Append(mypilot.VACompanyID & ";")
        accstr = post_text_to_web(VAURL & "VA/getFleetCargo.aspx", sb.ToString)
        If accstr = "ERROR" Or accstr = "LOCAL ERROR" Then
        ElseIf accstr = "" Then
        Else
            accarray = Split(accstr, "<BR>")
            x = 0
            For x = 0 To accarray.Length - 1
                If accarray(x) <> "" Then
                    Dim currentplaneinfo() As String = Split(accarray(x), ";")
                    Dim Row As DataRow
                    Row = myCargoTable.NewRow
                    Row("ID") = CInt(Trim(currentplaneinfo(0)))
                    Row("Commodity") = Trim(currentplaneinfo(7))
                    Row("To ICAO") = Trim(currentplaneinfo(4))
                    ' CDbl checks that Quantity and Condition are numeric, and non-numeric text
                    ' throws here. The values are still stored as text in the string columns.
                    Row("Quantity") = CDbl(Trim(currentplaneinfo(5)))
                    Row("Condition") = CDbl(Trim(currentplaneinfo(8)))
                    myCargoTable.Rows.Add(Row)
                End If
            Next
        End If


        GridControl4.DataSource = myCargoTable
        GridView9.Columns("ID").Visible = False
        GridView9.Columns("From ICAO").Visible = False


    End Sub
    Private Sub fleetGrid_Click(sender As Object, e As EventArgs) Handles fleetGrid.Click

    End Sub

    ''' <summary>
    ''' With no focused row the cell value is Nothing, which converts to 0. The guard then skips
    ''' both the map move and the cargo request.
    ''' </summary>
    Private Sub GridView5_FocusedRowChanged(sender As Object, e As FocusedRowChangedEventArgs) Handles GridView5.FocusedRowChanged
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub
        Dim myicao As String = GridView5.GetFocusedRowCellValue("Current Loc")
        GMap_Position_Airport(myicao, fleetMap)
        do_fleet_cargo(myid)
    End Sub

    ''' <summary>
    ''' Same focus lookup as the row-changed handler, but it only centres the map and does not load
    ''' cargo.
    ''' </summary>
    Public Sub position_First_Fleet_Entry()
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub
        Dim myicao As String = GridView5.GetFocusedRowCellValue("Current Loc")
        GMap_Position_Airport(myicao, fleetMap)
    End Sub


    Private Sub frmVAFleet_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyVAFleetOpen = False
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_Fleet()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        If do_buy_VA_aircraft() = True Then
            populate_VA_Fleet()
        End If
    End Sub

    ''' <summary>
    ''' Opens the purchase form as a modal dialog, maximised, and disposes it once it closes.
    ''' </summary>
    Function do_buy_VA_aircraft()
        Dim myfrm As frmBuyAircraft
        myfrm = New frmBuyAircraft(False, True, True)
        myfrm.Text = "Buy New VA Aircraft"
        myfrm.StartPosition = FormStartPosition.CenterScreen
        myfrm.WindowState = FormWindowState.Maximized
        myfrm.ShowDialog()
        myfrm.Dispose()
    End Function

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        do_book_out()
    End Sub

    ''' <summary>
    ''' Books the focused VA aircraft out through VAAircraft with the pilot's company ID. On success
    ''' it reloads this grid, plus the personal fleet and events forms if they are open.
    ''' </summary>
    Sub do_book_out()
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub

        Dim mypilot As Player
        mypilot = New Player()
        Dim mycompanyid As Integer
        mycompanyid = mypilot.VACompanyID

        Dim mypilot1 As New Pilot(1)
        Dim myaircraft As New VAAircraft(myid, mycompanyid)
        If myaircraft.BookOut = True Then
            XtraMessageBox.Show("Aircraft successfully booked out to you!", "Booking out complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If isMyFleetOpen = True Then
                myFleetFrm.populate_fleet_Grid()
            End If

            populate_VA_Fleet()
            If isMyVAEventsOpen = True Then
                myVAEvents.populate_VA_Events()
            End If
        Else
            XtraMessageBox.Show("Aircraft could not be booked out!", "Booking out unsuccessfull!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        do_book_in()
    End Sub

    ''' <summary>
    ''' Book-in works on the local fleet record, so the VA aircraft ID is first mapped to a FleetId
    ''' through the player database's Fleet table. The first matching row is used. With no match,
    ''' myfleetid stays 0 and the method returns without any message.
    ''' </summary>
    Sub do_book_in()
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub

        Dim myfleetid As Integer = 0
        ' The reader and connection are closed before BookIn runs, so the database connection is
        ' not held open during the book-in call.
        Dim myconn As New SQLiteConnection(myPlayerConnectionString)
        myconn.Open()
        Dim mycmd As New SQLiteCommand("SELECT * FROM Fleet WHERE FleetVAAircraftID = @vaid", myconn)
        mycmd.Parameters.AddWithValue("@vaid", myid)
        Dim mydread As SQLiteDataReader = mycmd.ExecuteReader
        If mydread.HasRows = True Then
            mydread.Read()
            myfleetid = mydread.Item("FleetId")
        End If
        mydread.Close()
        myconn.Close()
        If myfleetid = 0 Then Exit Sub
        Dim myaircraft As New FleetAircraft(myfleetid)
        If myaircraft.BookIn = True Then
            XtraMessageBox.Show("Aircraft Booked in!", "Aircraft Booked in Successfully!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If isMyFleetOpen = True Then
                myFleetFrm.populate_fleet_Grid()
            End If
            populate_VA_Fleet()

            If isMyVAEventsOpen = True Then
                myVAEvents.populate_VA_Events()
            End If
        Else
            XtraMessageBox.Show("The Aircraft could not be booked in!", "Book in failure!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        do_override_booking()
    End Sub

    Sub do_override_booking()
        Dim mypilot As Player
        mypilot = New Player()
        Dim mycompany As New VA_OwnCompany(mypilot.VACompanyID)

        ' Admin rights are checked before the focused row is even read. Non-admins get an error
        ' box and nothing is sent.
        If VA_CheckAdmin() = True Then
        Else
            MessageBox("You do not have permissions to override this booking - requires Admin permission", _
                       "Permission Denied", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub
        Dim myaircraft As New VAAircraft(myid, mypilot.VACompanyID)
        ' Only success is acted on: the fleet reloads, and a failed override shows no message.
        If myaircraft.Book_In_As_Override = True Then
            populate_VA_Fleet()
        End If
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick
        Dim myid As Integer = GridView5.GetFocusedRowCellValue("ID")
        If myid = 0 Then Exit Sub

        Dim mypilot As Player
        mypilot = New Player()
        ' The sale price is half the purchase cost scaled by the condition percentage. For
        ' example, a cost of 200000 at condition 80 gives 200000 / 2 / 100 * 80 = 80000. Both
        ' cells hold text and are converted to numbers for the arithmetic.
        Dim mycost = GridView5.GetFocusedRowCellValue("Purchase Cost") / 2 / 100 * GridView5.GetFocusedRowCellValue("Aircraft Condition")
        Dim myresult As DialogResult = MessageBox("Do you really want to sell " & GridView5.GetFocusedRowCellValue("Description") & " at " & GridView5.GetFocusedRowCellValue("Current Loc") & "?" & vbCrLf & vbCrLf & _
                                  "You will recieve " & FormatNumber(mycost, 0) & " for the aircraft.", "Sell VA Aircraft?", _
                                  MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If myresult <> DialogResult.Yes Then
            Exit Sub
        End If

        ' The field order here is company ID, email, password, aircraft ID. This differs from the
        ' tick post, so the two strings are not interchangeable.
        Dim mystr As String = mypilot.VACompanyID & ";" & mypilot.VAEmailAddress & ";" & mypilot.VAUserPassword & ";" & myid.ToString & ";"
        mystr = post_text_to_web(VAURL & "VA/POST/VASellFleet.aspx", mystr)
        ' Each known reply code gets its own message. A reply not listed here shows nothing and
        ' does not refresh.
        If mystr = "" Then
            MessageBox("Unable to sell this aircraft at the moment! Please try again later!", "A problem occured!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf mystr = "ERROR - PERMISSION" Then
            MessageBox("You do not have permission to buy/sell VA Aircraft!", "No permission!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf mystr = "ERROR - BOOKEDOUT" Then
            MessageBox("This aircraft is currentl booked out to a Pilot.  Book it back in to sell it!", "Cannot Sell Aircraft - Booked Out!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf mystr = "ERROR - CARGO" Then
            MessageBox("This aircraft has cargo on-board.  Please unload all cargo before selling!", "Cannot Sell Aircraft - Cargo Onboard!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf mystr = "OK" Then
            MessageBox("VA Aircraft sold successfully!", "Sale Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            populate_VA_Fleet()
            ' A successful sale also refreshes the VA figures on the main form, besides this grid
            ' and the events form if it is open.
            myMainForm.populate_VA_numbers()
            If isMyVAEventsOpen = True Then myVAEvents.populate_VA_Events()
        End If
    End Sub
End Class
