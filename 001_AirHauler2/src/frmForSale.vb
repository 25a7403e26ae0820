' Lists the aircraft offered for sale in a grid backed by an in-memory DataTable, shows listings
' on a map, and lets the player buy the focused listing. Load builds three coloured progress-bar
' editors and the table columns, initialises the map, then fills the grid and markers and centres
' the map; populate_all repeats those last three steps after a purchase or a refresh. Focusing a
' grid row pans the map and fills the detail panel, and clicking a marker focuses the matching
' row. A purchase checks funds and bases, optionally schedules delivery, takes the cash, logs it,
' saves a new fleet aircraft and deletes the listing. A shared flag is true only while the form is
' open.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmForSale
  ''' <summary>
  ''' Colour variants of the Condition cell editor, styled in Load and chosen per cell in
  ''' GridView1_CustomRowCellEdit.
  ''' </summary>
  Private redRep As New RepositoryItemProgressBar
  Private greenRep As New RepositoryItemProgressBar
  Private yellowRep As New RepositoryItemProgressBar
  ''' <summary>
  ''' Grid data source. setup_table adds its columns once, so a second call would fail on duplicate
  ''' column names; populate_forSale only replaces the rows.
  ''' </summary>
  Private myTable As New DataTable
  Private Sub GroupControl1_Paint(sender As Object, e As PaintEventArgs) Handles GroupControl1.Paint

  End Sub

  Private Sub frmForSale_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
    ' Clears the open flag that frmForSale_Load sets.
    IsMyForSaleIsOpen = False
  End Sub

  Private Sub frmForSale_Load(sender As Object, e As EventArgs) Handles Me.Load
    IsMyForSaleIsOpen = True
    lblName.Text = ""
    lblType.Text = ""
    lblManufacturer.Text = ""
    lblMTOW.Text = ""
    lblCruise.Text = ""
    lblRange.Text = ""
    If ZoomButtons Then
      picZoomIn.Visible = True
      picZoomOut.Visible = True
    Else
      picZoomIn.Visible = False
      picZoomOut.Visible = False
    End If
    ' The editors are registered with the grid before any rows are loaded. The map is initialised
    ' before the marker and position calls that use myMap.
    CreateRepositoryItem(redRep, Color.Red)
    CreateRepositoryItem(greenRep, Color.Green)
    CreateRepositoryItem(yellowRep, Color.DarkGoldenrod)
    setup_table()
    Gmap_INIT(myMap)
    populate_forSale()
    populate_map_markers()
    set_map_loc()


  End Sub
  ''' <summary>
  ''' Id and AircraftId are hidden keys that the focus handlers, marker clicks and purchase read
  ''' back. Price, Cargo Cap, Max Pax and MTOW are typed Integer so they sort as numbers; the other
  ''' columns are untyped.
  ''' </summary>
  Public Sub setup_table()
    With myTable
      .Columns.Add("Id")
      .Columns.Add("AircraftId")
      .Columns.Add("Aircraft Name")
      .Columns.Add("Type")
      .Columns.Add("Paint Job")
      .Columns.Add("Condition")
      .Columns.Add("Price", GetType(Integer))
      .Columns.Add("Location")
      .Columns.Add("Cargo Cap", GetType(Integer))
      .Columns.Add("Max Pax", GetType(Integer))
      .Columns.Add("MTOW", GetType(Integer))
      .Columns.Add("Config")
      .Columns.Add("Seller Name")
    End With
    GridControl1.DataSource = myTable
    With GridView1
      .Columns("Id").Visible = False
      .Columns("AircraftId").Visible = False
      .BestFitColumns()
    End With
  End Sub
  ''' <summary>
  ''' Rows are cleared first, so repeated calls never duplicate listings. Only listings whose
  ''' FSVersion equals myFSVer are loaded. The LEFT JOIN keeps listings with no matching Aircraft
  ''' row, in which case Max Pax is DBNull. A DBNull in price, cargo or MTOW would make CInt throw.
  ''' </summary>
  Public Sub populate_forSale()
    myTable.Rows.Clear()
    Dim conn As New SQLiteConnection(myStaticConnectionString)
    conn.Open()
    Dim sql As String
    sql = "SELECT ForSale.*, AircraftMaxPax FROM ForSale LEFT JOIN Aircraft ON FSAircraftId = AircraftId WHERE FSVersion = @ver"
    Dim cmd As New SQLiteCommand(sql, conn)
    cmd.Parameters.AddWithValue("@ver", myFSVer)
    Dim dr As SQLiteDataReader
    dr = cmd.ExecuteReader
    Dim myRow As DataRow
    If dr.HasRows = True Then
      While dr.Read = True
        myRow = myTable.NewRow
        myRow("Id") = dr("FSid")
        myRow("Aircraft Name") = dr("FSName")
        myRow("AircraftId") = dr("FSAircraftId")
        myRow("Type") = dr("FSType")
        myRow("Paint Job") = dr("FSUiVar")
        myRow("Condition") = dr("FSCondition")
        myRow("Price") = CInt(dr("FSPrice"))
        myRow("Location") = dr("FSLocation")
        myRow("Cargo Cap") = CInt(dr("FSCargoCapacity"))
        myRow("MTOW") = CInt(dr("FSMTOW"))
        myRow("Config") = dr("FSConfigDesc")
        myRow("Seller Name") = dr("FSDealerName")
        myRow("Max Pax") = dr("AircraftMaxPax")
        myTable.Rows.Add(myRow)
      End While
    End If
    dr.Close()
    conn.Close()
    conn = Nothing

    GridControl1.DataSource = myTable
    ' The designer editor is the default for Condition; GridView1_CustomRowCellEdit then overrides
    ' it cell by cell.
    GridView1.Columns("Condition").ColumnEdit = Me.GridControl1.RepositoryItems("RepositoryItemProgressBar1")
    If is_XP Then GridView1.Columns("Paint Job").Caption = "Details"
    GridView1.BestFitColumns()
  End Sub

  ''' <summary>
  ''' Queries ForSale without a version filter and centres the map on the first returned row's
  ''' FSLocation. With no rows, the map stays where it is.
  ''' </summary>
  Public Sub set_map_loc()
    Dim conn As New SQLiteConnection(myStaticConnectionString)
    conn.Open()
    Dim sql = "SELECT * FROM ForSale"
    Dim cmd As New SQLiteCommand(sql, conn)
    Dim dr As SQLiteDataReader
    dr = cmd.ExecuteReader
    If dr.HasRows Then
      dr.Read()
      GMap_Position_Airport(dr("FSLocation"), myMap)
    End If
    dr.Close()
    conn.Close()
    conn = Nothing
  End Sub
  ''' <summary>
  ''' Clears the first overlay, then passes every airport with AirportDisabled = 0 and AirportCustom
  ''' = 1 to Gmap_Draw_Airport.
  ''' </summary>
  Public Sub populate_map()

    Dim conn As New SQLiteConnection(myStaticConnectionString)
    conn.Open()
    Dim cmd As New SQLiteCommand
    Dim dr As SQLiteDataReader

    Dim count As Integer = 0
    myMap.Overlays(0).Markers.Clear()
    cmd.Connection = conn
    cmd.CommandText = "SELECT AirportICAO FROM Airport WHERE AirportDisabled = 0 AND AirportCustom = 1"
    dr = cmd.ExecuteReader
    While (dr.Read())
      Gmap_Draw_Airport(dr("AirportICAO"), myMap, "", "", "", False)
    End While
    dr.Close()
    conn.Close()
    conn = Nothing
  End Sub

  ''' <summary>
  ''' Condition bands: below 40 is red, above 70 is green, and 40 to 70 inclusive is yellow. For
  ''' example, 40 gives yellow and 71 gives green. The column is matched by its designer name, not
  ''' its caption.
  ''' </summary>
  Private Sub GridView1_CustomRowCellEdit(sender As Object, e As CustomRowCellEditEventArgs) Handles GridView1.CustomRowCellEdit
    If e.Column.Name = "colCondition" Then
      If e.CellValue < 40 Then
        e.RepositoryItem = redRep
      ElseIf e.CellValue > 70 Then
        e.RepositoryItem = greenRep
      Else
        e.RepositoryItem = yellowRep
      End If
    End If
  End Sub

  ''' <summary>
  ''' Runs for every focus change, including those made by myMap_OnMarkerClick. It pans to the
  ''' listing's airport and refreshes the detail panel.
  ''' </summary>
  Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
    GMap_Position_Airport(GridView1.GetFocusedRowCellValue("Location"), myMap)

    populate_aircraft_details()

  End Sub

  ''' <summary>
  ''' Loads the catalogue Aircraft from the focused row's hidden AircraftId and fills the labels and
  ''' picture from it.
  ''' </summary>
  Public Sub populate_aircraft_details()
    Dim myAcId As Integer = 0
    myAcId = GridView1.GetFocusedRowCellValue("AircraftId")
    Dim myFsId As Integer = 0
    myFsId = GridView1.GetFocusedRowCellValue("Id")
    Dim myForSale As New Aircraft(myAcId)

    lblName.Text = myForSale.Title
    lblManufacturer.Text = myForSale.Manufacturer
    lblType.Text = myForSale.Type
    lblMTOW.Text = CInt(myForSale.MaxWeight).ToString & " lbs"
    lblCruise.Text = CInt(myForSale.CruiseSpeed).ToString & " kts"
    lblRange.Text = CInt(myForSale.Range).ToString & " NM"
    ' A required length of zero or less is shown as "< 1000 m" rather than a number.
    If fleet_getRwyRequired(myForSale.MaxWeight) > 0 Then
      lblRwyReq.Text = FormatNumber(fleet_getRwyRequired(myForSale.MaxWeight), 0) & " m"
    Else
      lblRwyReq.Text = "< 1000 m"
    End If
    PictureEdit1.Image = aircraft_Get_image(myAcId)
    myForSale = Nothing

  End Sub

  Private Sub GridView1_GroupRowExpanded(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowEventArgs) Handles GridView1.GroupRowExpanded

  End Sub
  ''' <summary>
  ''' Nothing is charged until the confirmation, the account choice, the affordability and base
  ''' checks, and the optional delivery prompts have all passed. Each early Exit Sub therefore
  ''' leaves money and fleet untouched.
  ''' </summary>
  Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
    Dim forSale As New ForSale(GridView1.GetFocusedRowCellValue("Id"))
    Dim ac As New Aircraft(forSale.AircraftID)
    Dim result As System.Windows.Forms.DialogResult
    result = DevExpress.XtraEditors.XtraMessageBox.Show("Are you sure you want to purchase this aircraft for " & FormatCurrency(forSale.Price, 0) & "?", "Purchase " & forSale.Name & "?", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Question)
    If (result = Windows.Forms.DialogResult.Yes) Then
      Dim isPersonal As Boolean = False
      Dim myPForm As New frmSDCompanyPrivatePurchase
      myPForm.StartPosition = FormStartPosition.CenterParent
      result = myPForm.ShowDialog
      ' Only OK marks the purchase as personal. Cancel or closing the dialog means a company
      ' purchase.
      If result = Windows.Forms.DialogResult.OK Then
        isPersonal = True
      Else
        isPersonal = False
      End If
      myPForm.Dispose()
      If isPersonal Then
        If Player_Can_Afford(forSale.Price, False) = False Then
          XtraMessageBox.Show("You cannot afford this aircraft!", "Not enough cash in PERSONAL account!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
          Exit Sub
        End If
      Else
        If Company_Can_Afford(forSale.Price) = False Then
          XtraMessageBox.Show("You cannot afford this aircraft!", "Not enough cash in COMPANY account!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
          Exit Sub
        End If
        ' The operational-base check applies only to company purchases and is skipped in nomad
        ' mode.
        If Not isNomad Then
          If Base_Get_Number(True) = 0 Then
            XtraMessageBox.Show("You cannot purchase or lease aircraft without at least one operational base!", "No operational bases!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
          End If
        End If
      End If
      Dim forSaleDelivery As Boolean = False
      Dim deliveryDate As DateTime = Now
      Dim deliverTo As String = ""
      ' Delivery is offered only outside nomad mode and when at least one operational base exists.
      ' Otherwise the aircraft is collected at the listing location.
      If Not isNomad Then
        If Base_Get_Number(True) > 0 Then
          result = XtraMessageBox.Show("Would you like the aircraft delivered (Yes), or will you collect it (No)?", "Delivery or Collect?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
          If result = Windows.Forms.DialogResult.No Then

          Else
            'delivery
            forSaleDelivery = True
            Dim bse As New frmSDChooseBase
            bse.StartPosition = FormStartPosition.CenterParent
            result = bse.ShowDialog
            ' Cancelling the base dialog aborts the whole purchase.
            If result = Windows.Forms.DialogResult.OK Then

            Else
              bse.Dispose()
              Exit Sub
            End If
            deliverTo = bse.myICAO
            bse.Dispose()
            Dim bd As Double = AirportDistance(deliverTo, forSale.Location)
            ' Hours are (distance / cruise speed + 4) * 2, rounded to an Integer on assignment.
            ' For example, a distance of 300 at a cruise of 150 gives (2 + 4) * 2 = 12 hours.
            Dim btim As Integer = ((bd / ac.CruiseSpeed) + 4) * 2
            deliveryDate = Now.AddHours(btim)
            result = XtraMessageBox.Show("Delivery to " & deliverTo & " will take " & FormatNumber(btim, 0) & " Hours (Estimated: " & deliveryDate.ToString & ").  Accept?", "Delivery Time", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            ' Declining the estimated time aborts the purchase before any cash is taken.
            If result <> Windows.Forms.DialogResult.Yes Then
              Exit Sub
            End If
          End If
        End If
      End If
      ' Cash leaves the chosen account and a negative entry in category 3 is logged. The wording
      ' depends on delivery versus collection.
      If isPersonal = False Then
        Company_Deduct_Cash(forSale.Price)
        If forSaleDelivery Then
          finance_add_entry(forSale.Price * -1, 3, "Purchase Used Aircraft: " & forSale.Type & ", delivery to " & deliverTo, Now, 0, False, 1)
        Else
          finance_add_entry(forSale.Price * -1, 3, "Purchase Used Aircraft: " & forSale.Type & ", collect from " & forSale.Location, Now, 0, False, 1)
        End If
      Else
        player_deduct_cash(forSale.Price)
        If forSaleDelivery Then
          Personal_finance_add_entry(forSale.Price * -1, 3, "Purchase Used Aircraft: " & forSale.Type & ", delivery to " & deliverTo, Now, 0, 0)
        Else
          Personal_finance_add_entry(forSale.Price * -1, 3, "Purchase Used Aircraft: " & forSale.Type & ", collect from " & forSale.Location, Now, 0, 0)
        End If
      End If

      ' The fleet record combines listing data (condition, price paid, config, location) with
      ' catalogue data from ac. A delivered aircraft sits at the base but stays unavailable until
      ' deliveryDate.
      Dim newaircraft As New FleetAircraft
      With newaircraft
        .AircraftId = forSale.AircraftID
        .CargoCapacity = ac.TotalCargoCapacity
        .CurrentCargoCapacity = ac.TotalCargoCapacity
        .MTOW = ac.MaxWeight
        .EmptyWeight = ac.EmptyWeight
        .Condition = forSale.Condition
        .PriceNew = ac.CostNew
        .PurchaseCost = forSale.Price
        If forSaleDelivery Then
          .Location = deliverTo
          .Inactive = True
          .UnavailableUntil = deliveryDate
          .UnavailableReason = "Delivery"
          .Status = "In Transit"
          .Unavailable = True
        Else
          .Location = forSale.Location
          .Inactive = False
          .Unavailable = False
          .Status = "Idle"
        End If
        .Config = forSale.Config
        .Desc = ac.Type
        .FlightSimAircraft = ac.Title
        .FlightSimType = ac.Type
        .FlightSimVariation = ac.UIVar
        .AircraftId = ac.ID
        .CruiseSpeed = ac.CruiseSpeed
        .Range = ac.Range
        .FuelBurnPerHourUSG = ac.FuelBurnPerHourUSG
        .FuelCapacityUSG = ac.MaxFuelGallons
        Dim ct As Double

        ' ct is pounds per gallon: 6.02 for FuelType 1, otherwise 6.7. For example, 100 gallons of
        ' type 1 weigh 602 lbs.
        If ac.FuelType = 1 Then
          ct = 6.02
        Else
          ct = 6.7
        End If
        .FuelCapacityLBS = ac.MaxFuelGallons * ct
        Dim pc As Integer = 1
        ' A maximum weight strictly above 20000 needs two pilots; exactly 20000 needs one.
        If ac.MaxWeight > 20000 Then
          pc = 2
        Else
          pc = 1
        End If
        .PilotsRequired = pc
        ' The aircraft starts at 70% of capacity. For example, 100 gallons gives 70 USG, which at
        ' 6.02 is 421.4 lbs.
        .FuelCurrentUSG = ac.MaxFuelGallons * 0.7
        .FuelCurrentLBS = ac.MaxFuelGallons * 0.7 * ct
        .FuelType = ac.FuelType
        ' Endurance in hours is full tanks divided by burn per hour.
        .Endurance = ac.MaxFuelGallons / ac.FuelBurnPerHourUSG
        .IsFlying = False
        .IsPersonal = isPersonal
        .IsVA = False
        .TotalPax = ac.MaxPax



        ' Config 2 puts every seat in class 4 and zeroes the other classes. Other configs leave
        ' the seat fields unset.
        If .Config = 2 Then
          .SeatClassConfig = 0
          .SeatClass4 = ac.MaxPax
          .SeatClass3 = 0
          .SeatClass2 = 0
          .SeatClass1 = 0
        End If

        ' Maintenance countdowns start fresh at 50, 100 and 300.
        .TimeTo50HourCheck = 50
        .TimeTo100HourCheck = 100
        .TimeToAnnualCheck = 300

      End With
      ' The record is saved, the image is read from a new Aircraft built from the saved
      ' AircraftId, and the record is saved again with that image.
      newaircraft.Save()
      Dim fa As New Aircraft(newaircraft.AircraftId)

      newaircraft.Image = fa.Image
      newaircraft.Save()
      ' The listing is deleted only after the fleet record is saved. The grid, markers and an open
      ' fleet grid are then refreshed.
      forSale.Delete()

      populate_all()
      If IsMyFleetOpen Then
        myFleetFrm.populate_fleet_Grid()
      End If

      Fn_play_Sound("cashregister")
      XtraMessageBox.Show(forSale.Name & " purchased successfully!", "Purchase Complete!", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
      Check_Achievements()
    End If
  End Sub
  ''' <summary>
  ''' Rebuilds the markers for this version's listings that have FSPrivateSale = 1. The overlay is
  ''' cleared first, and a listing whose FSid already tags a marker is skipped.
  ''' </summary>
  Public Sub populate_map_markers()
    Dim conn As New SQLiteConnection(myStaticConnectionString)
    conn.Open()
    Dim sql As String = ""
    myMap.Overlays(0).Markers.Clear()
    sql = "SELECT * FROM ForSale WHERE FSVersion = @myver AND FSPrivateSale = 1"
    Dim cmd As New SQLiteCommand(sql, conn)
    cmd.Parameters.AddWithValue("@myver", myFSVer)
    Dim dr As SQLiteDataReader
    dr = cmd.ExecuteReader
    If dr.HasRows Then
      While dr.Read

        With myMap
          Dim cont As Boolean = False
          For Each marker As GMap.NET.WindowsForms.GMapMarker In .Overlays(0).Markers

            If marker.Tag = dr("FSid").ToString Then
              cont = True

            Else


            End If
          Next
          If cont = False Then
            Dim icao As Object = dr("FSLocation")
            Gmap_Draw_Airport(icao, myMap, "", "", "", False)
            Dim mytype As String = ""
            ' FSConfig 1 is labelled Cargo; any other value is labelled Pax.
            If dr("FSConfig") = 1 Then
              mytype = "Cargo"
            Else
              mytype = "Pax"
            End If

            Dim marker As GMapMarker_Custom = New GMapMarker_Custom _
            (New GMap.NET.PointLatLng(Airport_Get_lat(icao), Airport_Get_Lon(icao)), "Aircraft", dr("FSName") & " - " & mytype, 0)

            'Text marker
            marker.ToolTipText = dr("FSName") & " - " & mytype & " - " & FormatCurrency(dr("FSPrice"), 2)
            ' The tag holds the listing Id as text; myMap_OnMarkerClick parses it back to find the
            ' row.
            marker.Tag = dr("FSId").ToString
            .Overlays(0).Markers.Add(marker)
          End If


        End With
      End While
    End If

    dr.Close()
    conn.Close()
    dr = Nothing
    conn = Nothing
  End Sub

 
  Private Sub myMap_Load(sender As Object, e As EventArgs) Handles myMap.Load

  End Sub

  ''' <summary>
  ''' A tag starting with "@" is an airport code: the first row whose Location matches the rest of
  ''' the tag is focused. Any other tag is read as a listing Id, and a non-numeric tag makes CInt
  ''' throw. Changing FocusedRowHandle raises GridView1_FocusedRowChanged, which pans the map and
  ''' fills the details.
  ''' </summary>
  Private Sub myMap_OnMarkerClick(item As GMap.NET.WindowsForms.GMapMarker, e As MouseEventArgs) Handles myMap.OnMarkerClick
    Dim id As String = item.Tag
    If Microsoft.VisualBasic.Left(id, 1) = "@" Then
      Dim counter As Integer = 0
      counter = 0


      For counter = 0 To GridView1.RowCount - 1
        If GridView1.GetRowCellValue(counter, "Location") = Mid(id, 2) Then
          GridView1.FocusedRowHandle = counter
          Exit For
        End If
      Next


    Else
      Dim counter As Integer = 0


      For counter = 0 To GridView1.RowCount - 1
        If GridView1.GetRowCellValue(counter, "Id") = CInt(id) Then
          GridView1.FocusedRowHandle = counter
          Exit For
        End If
      Next

    End If
  End Sub
  ''' <summary>
  ''' The grid is reloaded before the markers and the map position, in the same order Load uses.
  ''' </summary>
  Public Sub populate_all()
    populate_forSale()
    populate_map_markers()
    set_map_loc()
  End Sub
  Public Sub New()

    InitializeComponent()
    ' The table adapter gets the same connection string as the direct queries.
    ForSaleTableAdapter1.Connection.ConnectionString = myStaticConnectionString
  End Sub
  ''' <summary>
  ''' Equal start and end colours give a solid bar. Maximum 100 matches condition as a percentage.
  ''' Each editor is added to the grid's RepositoryItems so the grid can use it.
  ''' </summary>
  Private Sub CreateRepositoryItem(ByVal item As RepositoryItemProgressBar, ByVal color As Color)
    With item
      .LookAndFeel.UseDefaultLookAndFeel = False
      .LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
      .EndColor = color
      .StartColor = color
      .ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
      .PercentView = True
      .Maximum = 100
      .ShowTitle = True
    End With

    GridControl1.RepositoryItems.Add(item)
  End Sub
  Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
    populate_all()
  End Sub
  ''' <summary>
  ''' Returns Nothing when the stored image is NULL; otherwise the blob is converted by BlobToImage.
  ''' </summary>
  Public Function aircraft_Get_image(ByVal myId As Integer) As Image
    Dim conn As New SQLiteConnection(myStaticConnectionString)
    conn.Open()
    Dim sma As String = "SELECT AircraftImage FROM Aircraft WHERE AircraftId = @myid"
    Dim smd As New SQLiteCommand(sma, conn)
    smd.Parameters.AddWithValue("@myid", myId)
    Dim b As Object = smd.ExecuteScalar
    Dim bmp As Image = Nothing
    If Not IsDBNull(b) Then
      bmp = BlobToImage(b)
    End If
    conn.Close()
    Return bmp
  End Function

  Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
  End Sub

  ''' <summary>
  ''' Each click changes the zoom by one level.
  ''' </summary>
  Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
    myMap.Zoom = myMap.Zoom + 1
  End Sub

  Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
    myMap.Zoom = myMap.Zoom - 1
  End Sub

  Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
    ' Exports the grid under the name "For Sale".
    ExportToExcel(GridControl1, "For Sale")
  End Sub
End Class
