Imports Devart.Data.SQLite
''' <summary>
''' Airport picker. The player types part of an ICAO code, name or city and picks a row; the
''' dialog answers OK only with a row picked, and the caller then reads myICAO (or get_myICAO).
''' </summary>
Public Class frmSDAirportChooser

    Public myICAO As String = ""

    Private myAirportTable As New DataTable
    Private showCosts As Boolean = False
    Private excludeBases As Boolean = False
    Private maxDistance As Double = 0
    Private hasRef As Boolean = False
    Private refLat As Double = 0
    Private refLon As Double = 0

    ''' <summary>
    ''' showBaseCosts adds the base opening cost and monthly rental; excludeOwnBases leaves out the
    ''' airports where the company already has a base (and shows the costs too). isSearch has no
    ''' effect. Distances are measured from fromICAO, or from the aircraft fleetId when fromICAO is
    ''' no airport. maxRange above 0 keeps airports within that many NM; inRangeOnly keeps those
    ''' within the aircraft's range.
    ''' </summary>
    Public Sub New(ByVal showBaseCosts As Boolean, ByVal excludeOwnBases As Boolean, ByVal isSearch As Boolean, ByVal fleetId As Integer, ByVal maxRange As Double, ByVal fromICAO As String, ByVal inRangeOnly As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        showCosts = showBaseCosts Or excludeOwnBases
        excludeBases = excludeOwnBases
        maxDistance = maxRange

        Dim myFrom As New Airport(fromICAO)
        If myFrom.ID = 0 And fleetId > 0 Then
            myFrom = New Airport(fleet_getLocation(fleetId))
        End If
        If myFrom.ID > 0 Then
            hasRef = True
            refLat = myFrom.Lat
            refLon = myFrom.Lon
        End If

        ' The tighter of the two limits wins.
        If inRangeOnly And fleetId > 0 And hasRef Then
            Dim myFleetAircraft As New FleetAircraft(fleetId)
            If maxDistance <= 0 Or myFleetAircraft.Range < maxDistance Then
                maxDistance = myFleetAircraft.Range
            End If
        End If
        If hasRef = False Then maxDistance = 0
    End Sub

    Private Sub frmSDAirportChooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setup_table()
        ' A caller may put an ICAO into txtICAO before showing the dialog.
        If txtICAO.Text <> "" Or maxDistance > 0 Then
            populate_airports()
        End If
    End Sub

    ''' <summary>
    ''' Run once only: adding a column name again throws.
    ''' </summary>
    Private Sub setup_table()
        With myAirportTable
            .Columns.Add("ICAO", GetType(String))
            .Columns.Add("Name", GetType(String))
            .Columns.Add("City", GetType(String))
            .Columns.Add("Country", GetType(String))
            .Columns.Add("Longest Rwy", GetType(Double))
            If hasRef Then .Columns.Add("Distance (NM)", GetType(Integer))
            If showCosts Then
                .Columns.Add("Opening Cost", GetType(Double))
                .Columns.Add("Monthly Rental", GetType(Double))
            End If
        End With
    End Sub

    ''' <summary>
    ''' Lists the enabled airports whose ICAO starts with, or whose name or city contains, the
    ''' search text, within the distance limit if there is one.
    ''' </summary>
    Public Sub populate_airports()
        myAirportTable.Clear()
        myICAO = ""

        Dim conn As New SQLiteConnection(myStaticConnectionString)
        conn.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Airport WHERE AirportDisabled = 0 AND (AirportICAO LIKE @start OR AirportName LIKE @part OR AirportCity LIKE @part) ORDER BY AirportICAO", conn)
        cmd.Parameters.AddWithValue("@start", Trim(txtICAO.Text) & "%")
        cmd.Parameters.AddWithValue("@part", "%" & Trim(txtICAO.Text) & "%")
        Dim rdr As SQLiteDataReader = cmd.ExecuteReader
        While rdr.Read
            Dim myDist As Double = 0
            If hasRef Then myDist = distance(refLat, refLon, rdr("AirportLat"), rdr("AirportLon"), "N"c)
            If maxDistance > 0 And myDist > maxDistance Then Continue While
            If excludeBases Then
                If Base_check_base_owned(rdr("AirportICAO"), True) Then Continue While
            End If

            Dim row As DataRow = myAirportTable.NewRow
            row("ICAO") = rdr("AirportICAO")
            If Not IsDBNull(rdr("AirportName")) Then row("Name") = rdr("AirportName")
            If Not IsDBNull(rdr("AirportCity")) Then row("City") = rdr("AirportCity")
            If Not IsDBNull(rdr("AirportCountry")) Then row("Country") = rdr("AirportCountry")
            row("Longest Rwy") = rdr("AirportLongestRunway")
            If hasRef Then row("Distance (NM)") = CInt(myDist)
            If showCosts Then
                row("Opening Cost") = rdr("AirportBaseOpeningCost")
                row("Monthly Rental") = rdr("AirportBaseMonthlyRental")
            End If
            myAirportTable.Rows.Add(row)
        End While
        rdr.Close()
        conn.Close()

        GridControl1.DataSource = myAirportTable
        GridView1.BestFitColumns()
        If GridView1.RowCount > 0 Then
            myICAO = CStr(GridView1.GetFocusedRowCellValue("ICAO"))
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        Dim dv As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If dv Is Nothing Then
            myICAO = ""
        Else
            myICAO = dv("ICAO")
        End If
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        populate_airports()
    End Sub

    Private Sub txtICAO_KeyDown(sender As Object, e As KeyEventArgs) Handles txtICAO.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.SuppressKeyPress = True
            populate_airports()
        End If
    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick, btnOK.Click
        If myICAO <> "" Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Public Function get_myICAO() As String
        Return myICAO
    End Function

End Class
