' Shows a picker dialog listing aircraft from the player database's Fleet table and reports which
' one the user focused. The constructors only store filter options. Load first builds the table's
' columns, then populate_table runs one query whose WHERE clause grows with each active filter,
' drops some rows in code, binds the result to the grid and can focus a start airfield. Each
' change of focused row updates selectedID, which GetSelectedId returns to the caller.
Imports Devart.Data.SQLite
Public Class frmSDFleetChooser2
    Private myFleetTable As New DataTable
    ''' <summary>
    ''' Stays 0 when no row is focused; it is set only by GridView1_FocusedRowChanged.
    ''' </summary>
    Private selectedID As Integer = 0
    ''' <summary>
    ''' The pilot's type ratings; when the collection is not empty, the query keeps only aircraft
    ''' whose sim type matches one of them.
    ''' </summary>
    Private myTypes As New Collections.Specialized.StringCollection
    ''' <summary>
    ''' 0 means no configuration filter; otherwise it must equal FleetConfig, where 1 is shown as
    ''' cargo.
    ''' </summary>
    Private myFilter As Integer = 0
    Private myNoRoute As Boolean = False
    Private myPilotId As Integer = 0
    Private myIncludePersonal As Boolean = True
    Private myIncludeVA As Boolean = True
    Private myStartICAO As String = ""
    ''' <summary>
    ''' While False, any aircraft whose hasSector returns True is left out of the list.
    ''' </summary>
    Private ignorePaxSectors As Boolean = False
    Private myTypeFilter As String = ""
    Private myMinSeats As Integer = 0

    Private Sub frmSDFleetChooser2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        setup_table()
        populate_table()
    End Sub

    ''' <summary>
    ''' Columns are added by name only, so they hold strings. Calling this a second time would add
    ''' the same names again, which DataTable rejects.
    ''' </summary>
    Public Sub setup_table()
        With myFleetTable
            .Columns.Add("ID")
            .Columns.Add("Company/Personal")
            .Columns.Add("Configuration")
            .Columns.Add("Location")
            .Columns.Add("Description")
            .Columns.Add("Registry")
            .Columns.Add("Type")
            .Columns.Add("Status")
            .Columns.Add("Range")
            .Columns.Add("MTOW")
            .Columns.Add("Condition")
            .Columns.Add("Pilots Req")
            .Columns.Add("Cargo Capacity")
        End With
    End Sub

    ''' <summary>
    ''' Clears rows but keeps the columns, so it can be called again after setup_table to refresh
    ''' the list.
    ''' </summary>
    Public Sub populate_table()
        'Clear table if contains data
        myFleetTable.Clear()

        'Get Pilot Type Ratings if one selected
        If myPilotId > 0 Then
            Dim myPilot As New Pilot(myPilotId)
            lblTRInfo.Text = "(Showing aircraft which " & myPilot.Name & " is Type Rated on only)"
            ' myTypes is replaced only here; with no pilot it keeps its earlier contents, which
            ' start empty.
            myTypes = myPilot.GetTypes
        Else
            lblTRInfo.Text = ""
        End If

        'Change Caption if a filter selection is made
        If myFilter = 1 Then
            LabelControl1.Text = "Choose Cargo Aircraft from Fleet"
        ElseIf myFilter = 2 Then
            LabelControl1.Text = "Choose Passenger Aircraft from Fleet"
        Else
            LabelControl1.Text = "Choose Aircraft from Fleet"
        End If

        'Open the player database
        Dim SQLConnect As New Devart.Data.SQLite.SQLiteConnection
        SQLConnect.ConnectionString = myPlayerConnectionString
        SQLConnect.Open()

        'Fleet Query
        Dim pQuery As String = "SELECT * FROM Fleet WHERE FleetInactive = 0 AND FleetUnavailable = 0 AND FleetMission = 0"
        ' The integer is joined into the SQL text directly, while string filters below use named
        ' parameters.
        If myFilter > 0 Then
            pQuery &= " AND FleetConfig = " & myFilter
        End If
        If myNoRoute Then
            pQuery &= " AND FleetCurrentRoute = 0"
        End If
        If myIncludePersonal = False Then
            pQuery &= " AND FleetPersonal = 0"
        End If
        If myIncludeVA = False Then
            pQuery &= " AND FleetIsVA = 0"
        End If
        If myTypeFilter <> "" Then
            pQuery &= " AND FleetFlightSimType = :typefilter"
        End If
        If myMinSeats > 0 Then
            pQuery &= " AND FleetTotalPax >= :minseats"
        End If

        'Setup Types String if TR
        Dim tQuery As String = ""
        Dim tIndex As Integer = 0
        ' With two ratings, A and B, this builds "(FleetFlightSimType = :type0 OR
        ' FleetFlightSimType = :type1)" and leaves tIndex at 2. With no ratings it stays "()" and
        ' is dropped.
        tQuery = "("
        For Each tr As String In myTypes
            If tQuery = "(" Then
                tQuery &= "FleetFlightSimType = :type" & tIndex
            Else
                tQuery &= " OR FleetFlightSimType = :type" & tIndex
            End If
            tIndex += 1
        Next
        tQuery &= ")"
        If tQuery = "()" Then tQuery = ""
        If tQuery <> "" Then
            pQuery &= " AND " & tQuery
        End If
        Dim pCmd As New SQLiteCommand(pQuery, SQLConnect)
        ' Binds type0 to typeN-1 in the same order as the placeholders made above, so each name
        ' matches its position in myTypes.
        For p As Integer = 0 To tIndex - 1
            pCmd.Parameters.Add(New SQLiteParameter("type" & p, myTypes(p)))
        Next
        If myTypeFilter <> "" Then pCmd.Parameters.Add(New SQLiteParameter("typefilter", myTypeFilter))
        If myMinSeats > 0 Then pCmd.Parameters.Add(New SQLiteParameter("minseats", myMinSeats))
        Dim pRead As SQLiteDataReader = pCmd.ExecuteReader()

        ' Each row builds a FleetAircraft by ID before the sector check, so every aircraft
        ' returned by the query is looked up.
        If pRead.HasRows Then
            Do While pRead.Read
                Dim tmpFleetAC As New FleetAircraft(pRead("FleetID"))
                If tmpFleetAC.hasSector() And ignorePaxSectors = False Then
                    'Do nothing
                Else
                    Dim tmpRow As DataRow = myFleetTable.NewRow
                    tmpRow("ID") = pRead("FleetID")
                    ' An aircraft flagged both personal and VA is labelled Personal, because the
                    ' VA branch is checked second.
                    If pRead("FleetPersonal") Then
                        tmpRow("Company/Personal") = "Personal"
                    ElseIf pRead("FleetIsVA") Then
                        tmpRow("Company/Personal") = "VA"
                    Else
                        tmpRow("Company/Personal") = "Company"
                    End If
                    ' Any configuration other than 1 is shown as Pax.
                    If pRead("FleetConfig") = 1 Then
                        tmpRow("Configuration") = "Cargo"
                    Else
                        tmpRow("Configuration") = "Pax"
                    End If

                    tmpRow("Location") = pRead("FleetLocation")
                    tmpRow("Description") = pRead("FleetDesc")
                    ' The VA tag is added to the description as well as to the Company/Personal
                    ' column.
                    If pRead("FleetIsVA") <> 0 Then
                        tmpRow("Description") = "[VA] " & tmpRow("Description")
                    End If
                    tmpRow("Registry") = pRead("FleetRegistry")
                    tmpRow("Type") = pRead("FleetFlightSimType")
                    tmpRow("Status") = pRead("FleetStatus")
                    tmpRow("Range") = pRead("FleetRange")
                    tmpRow("MTOW") = pRead("FleetMTOW")
                    tmpRow("Condition") = pRead("FleetCondition")
                    tmpRow("Pilots Req") = pRead("FleetPilotsRequired")
                    tmpRow("Cargo Capacity") = pRead("FleetCargoCapacity")

                    myFleetTable.Rows.Add(tmpRow)
                End If
            Loop
        End If

        'Close connection
        SQLConnect.Close()

        'Bind the Data
        GridControl1.DataSource = myFleetTable
        ' The ID stays hidden from the user but is still read back through GetDataRow when focus
        ' changes.
        GridView1.Columns("ID").Visible = False

        GridView1.BestFitColumns()

        'Get Start Airfield
        'Try to capture Starting ICAO
        If myStartICAO <> "" Then
            ' Only the first row whose Location equals the start ICAO gets focus. That raises
            ' FocusedRowChanged, so selectedID follows it. With no match the grid keeps its
            ' default focus.
            For i As Integer = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(i, "Location") = myStartICAO Then
                    GridView1.FocusedRowHandle = i
                    GridView1.SelectRow(i)
                    Exit For
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Only stores options. The table is built in Load, so every option must be set before the form
    ''' is shown.
    ''' </summary>
    Public Sub New(configFilter As Integer, Optional PilotId As Integer = 0, Optional NoCurrentRouteOnly As Boolean = False, Optional IncludePersonal As Boolean = True, Optional IncludeVA As Boolean = True, Optional startICAO As String = "", Optional ignoreRoutes As Boolean = False)
        InitializeComponent()
        myFilter = configFilter
        myNoRoute = NoCurrentRouteOnly
        myPilotId = PilotId
        myIncludePersonal = IncludePersonal
        myIncludeVA = IncludeVA
        myStartICAO = startICAO
        ignorePaxSectors = ignoreRoutes
    End Sub

    ''' <summary>
    ''' As above, without a start airport, plus FlightSimType, which lists only aircraft of that
    ''' simulator type when not "", and MinSeats, which lists only aircraft with at least that many
    ''' seats when above 0.
    ''' </summary>
    Public Sub New(configFilter As Integer, PilotId As Integer, NoCurrentRouteOnly As Boolean, FlightSimType As String, IncludePersonal As Boolean, IncludeVA As Boolean, ignoreRoutes As Boolean, MinSeats As Integer)
        ' Chains with an empty start ICAO. The two extra fields are set afterwards, which still
        ' takes effect because populate_table runs only at Load.
        Me.New(configFilter, PilotId, NoCurrentRouteOnly, IncludePersonal, IncludeVA, "", ignoreRoutes)
        myTypeFilter = FlightSimType
        myMinSeats = MinSeats
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' GetDataRow gives Nothing for a handle that has no data row, for example when the grid is
        ' empty, and selectedID then falls back to 0.
        Dim dv As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If dv Is Nothing Then
            selectedID = 0
        Else
            selectedID = dv("ID")
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when no aircraft is focused, so callers must treat 0 as no choice.
    ''' </summary>
    Public Function GetSelectedId() As Integer
        Return selectedID
    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

    End Sub
End Class
