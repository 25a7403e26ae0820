' Shows the airports where pilots are currently available as a selectable grid, and keeps the ICAO
' code of the focused row in myICAO for the caller to read. The constructor sets the mode and the
' base filter before Load runs, and Load then builds the table columns and fills the rows. In
' normal mode the locations come from idle, non-busy pilots in the player database. In VA mode
' they come from field 24 of each record in a fleet list fetched from the web. Each collected code
' is then looked up in the static Airport table to build one grid row.
Imports Devart.Data.SQLite
Public Class frmSD_CurrentLocations

    ''' <summary>
    ''' Starts empty and is overwritten on every focus change, so it stays empty if no row ever
    ''' takes focus.
    ''' </summary>
    Public myICAO As String = ""
    Public isVA As Boolean = False

    ''' <summary>
    ''' Only setup_table adds columns, and populate_grid only clears rows. setup_table must
    ''' therefore run once, before any fill, because DataTable rejects duplicate column names.
    ''' </summary>
    Dim myAirportTable As New DataTable
    ''' <summary>
    ''' When True, airports owned as bases are dropped. In normal mode this is checked while
    ''' collecting locations and again while building rows.
    ''' </summary>
    Dim excludeBases As Boolean = False

    Private Sub frmSD_CurrentLocations_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' setup and load...

        setup_table()
        populate_grid()
    End Sub

    Public Sub populate_grid()
        Dim Conn As SQLiteConnection
        Dim Comm As SQLiteCommand
        Dim Reader As SQLiteDataReader

        Dim playerConn As SQLiteConnection
        Dim playerComm As SQLiteCommand
        Dim playerReader As SQLiteDataReader

        Dim myRow As DataRow

        ' The array starts with one slot, so its length is 1 even when nothing is found. The
        ' myIcaoCnt = 0 test below is what detects an empty result.
        Dim myIcao(0) As String
        Dim myIcaoCnt As Integer = 0
        Dim noBases As Boolean = False
        Dim i As Integer = 0
        Dim j As Integer = 0

        Dim myPilot As Player

        Dim PILOTS As String
        Dim Pilot_stat() As String

        ' clear the table
        myAirportTable.Rows.Clear()

        If isVA = False Then

            ' get the locations...normal mode..
            playerConn = New SQLiteConnection(myPlayerConnectionString)
            playerConn.Open()

            ' DISTINCT lists each location once, even when several idle pilots are there.
            playerComm = New SQLiteCommand("SELECT DISTINCT(PilotLocation) FROM Pilot WHERE PilotBusy = 0 AND PilotStatus = 'Idle'", playerConn)
            playerReader = playerComm.ExecuteReader

            If playerReader.HasRows = True Then
                Do While playerReader.Read
                    ' When excludeBases is set, only locations for which Base_check_base_owned returns False are kept.
                    If excludeBases = False OrElse Base_check_base_owned(playerReader.Item("PilotLocation"), False) = False Then
                        ' The array grows by one slot per kept code, and myIcaoCnt always points
                        ' at the next free index. For example, after two codes the length is 2,
                        ' and the third ReDim makes it 3.
                        ReDim Preserve myIcao(myIcaoCnt)
                        myIcao(myIcaoCnt) = playerReader.Item("PilotLocation")
                        myIcaoCnt = myIcaoCnt + 1
                    End If
                Loop
            Else
                ' Set only when the query returns no rows. If rows exist but all are filtered out,
                ' myIcaoCnt stays 0 and the same exit is taken.
                noBases = True
            End If

            playerReader.Close()
            playerConn.Close()

        Else

            myPilot = New Player

            ' get the locations from VA website...
            PILOTS = get_text_from_web(VAURL & "VA/GetFleetList.aspx?co=" & myPilot.VACompanyID.ToString)

            ' parse into rows by splitting on <BR>
            Pilot_stat = Split(PILOTS, "<BR>")

            myIcaoCnt = 0

            ' Each non-empty record is split on ";" and field 24 is used as the location, so every
            ' record needs at least 25 fields.
            For i = 0 To Pilot_stat.Count - 1
                If Pilot_stat(i) <> "" Then
                    Dim ac_spl() As String = Split(Pilot_stat(i), ";")
                    Dim bIsPresent As Boolean = False

                    ' A linear search keeps the VA list unique, as DISTINCT does in normal mode.
                    ' The base filter is left to the row-building step.
                    For j = 0 To myIcao.Count - 1
                        If myIcao(j) = ac_spl(24) Then
                            bIsPresent = True
                        End If
                    Next

                    If bIsPresent = False Then
                        ReDim Preserve myIcao(myIcaoCnt)
                        myIcao(myIcaoCnt) = ac_spl(24)
                        myIcaoCnt = myIcaoCnt + 1
                    End If

                End If
            Next

        End If

        ' if no bases, exit
        If noBases = True Or myIcaoCnt = 0 Then
            Exit Sub
        End If

        ' continue...
        ' setup database connections...
        Conn = New SQLiteConnection(myStaticConnectionString)
        Conn.Open()

        ' The command is built once and reused for every code; only the parameter value changes.
        Comm = New SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO = @icao", Conn)
        Comm.Parameters.Add("@icao", SQLiteType.Text)

        ' loop through the icao list...
        For i = 0 To myIcao.Count - 1
            Comm.Parameters("@icao").Value = myIcao(i)
            Reader = Comm.ExecuteReader

            If Reader.HasRows = True Then
                ' Only the first matching airport row is used. Codes with no Airport row add
                ' nothing.
                Reader.Read()


                ' check if this is one of our bases...
                ' if it is and bases are excluded, don't show it...
                If excludeBases = True AndAlso Base_check_base_owned(Reader.Item("AirportICAO"), True) = True Then

                Else

                    myRow = myAirportTable.NewRow

                    myRow("ICAO") = Reader.Item("AirportICAO")

                    If IsDBNull(Reader.Item("AirportName")) = False Then
                        myRow("Name") = Reader.Item("AirportName")
                    End If
                    If IsDBNull(Reader.Item("AirportCity")) = False Then
                        myRow("City") = Reader.Item("AirportCity")
                    End If
                    If IsDBNull(Reader.Item("AirportRegion")) = False Then
                        myRow("Region") = Reader.Item("AirportRegion")
                    End If
                    If IsDBNull(Reader.Item("AirportCountry")) = False Then
                        myRow("Country") = Reader.Item("AirportCountry")
                    End If

                    myRow("Alt (ft)") = Reader.Item("AirportAlt")
                    myRow("Rwys") = Reader.Item("AirportRunways")
                    myRow("Longest Rwy") = Reader.Item("AirportLongestRunway")

                    ' Gates is the sum of both gate columns, with null counted as zero. For
                    ' example, 4 and 2 give 6.
                    Dim myGA As Integer = 0
                    Dim myJet As Integer = 0
                    If IsDBNull(Reader.Item("AirportGates")) = False Then
                        myGA = Reader.Item("AirportGates")
                    End If
                    If IsDBNull(Reader.Item("AirportGatesGA")) = False Then
                        myJet = Reader.Item("AirportGatesGA")
                    End If
                    myRow("Gates") = myGA + myJet

                    myRow("ILS") = Reader.Item("AirportHasILS")
                    myRow("Lights") = Reader.Item("AirportHasLights")

                    myRow("Opening Cost") = Reader.Item("AirportBaseOpeningCost")
                    myRow("Monthly Rental") = Reader.Item("AirportBaseMonthlyRental")

                    ' Fuel prices are rounded to two decimals, so 5.678 becomes 5.68.
                    myRow("100LL") = Math.Round(Reader.Item("AirportGallon100LL"), 2)
                    myRow("JetA") = Math.Round(Reader.Item("AirportGallonJetA"), 2)

                    myAirportTable.Rows.Add(myRow)
                End If
            End If

            ' The reader is closed before the next ExecuteReader on the same command.
            Reader.Close()
        Next


        Conn.Close()

        ' populate the grid
        GridControl1.DataSource = myAirportTable
        GridView1.BestFitColumns()
    End Sub

    Public Sub setup_table()
        ' setup the table for the list
        With myAirportTable
            .Columns.Add("ICAO", GetType(String))
            .Columns.Add("Name", GetType(String))
            .Columns.Add("City", GetType(String))
            .Columns.Add("Region", GetType(String))
            .Columns.Add("Country", GetType(String))
            ' Columns added without a type default to String, so these values are stored as text.
            .Columns.Add("Alt (ft)")
            .Columns.Add("Rwys", GetType(Integer))
            .Columns.Add("Longest Rwy", GetType(Double))
            .Columns.Add("Gates")
            .Columns.Add("ILS")
            .Columns.Add("Lights")
            .Columns.Add("Opening Cost", GetType(Double))
            .Columns.Add("Monthly Rental", GetType(Double))
            .Columns.Add("100LL")
            .Columns.Add("JetA")
        End With

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Reads the ICAO cell of whichever row now has focus.
        myICAO = GridView1.GetFocusedRowCellValue("ICAO")
    End Sub

    ''' <summary>
    ''' Both flags must be set here, before Load triggers the first populate_grid.
    ''' </summary>
    Public Sub New(ByVal isVACheck As Boolean, ByVal excludeBase As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        isVA = isVACheck
        excludeBases = excludeBase
    End Sub
End Class
