' Lists the parts stored in the SQLite Part table in a grid, optionally filtered by the aircraft
' type chosen in the combo and showing each part's distance from an airport the user picks. Load
' sets up the map and the table's columns, fills the combo, then fills the grid, while isLoading
' keeps combo events and the type filter out of that first pass. Every later search rebuilds the
' rows of the one shared myPartsTable and rebinds it. Focusing a grid row moves the map to that
' part's airport, and the global isMyPartsFinderOpen flag is set on load and cleared on close.
Imports Devart.Data.SQLite
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Public Class frmPartsFinder
#Region "Declarations"

    ''' <summary>
    ''' Columns are added once by setup_tables, and populate_grid only clears and refills the rows,
    ''' so setup_tables must run once and before populate_grid.
    ''' </summary>
    Dim myPartsTable As New DataTable
    ''' <summary>
    ''' Stays True until Load finishes, so the combo change handler does not search and
    ''' populate_grid ignores the combo during the first fill.
    ''' </summary>
    Dim isLoading As Boolean = True

#End Region

#Region "Main Form"

    Private Sub frmPartsFinder_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        isMyPartsFinderOpen = True

        Gmap_INIT(myMap)
        Gmap_Draw_Bases(myMap, False)
        ' Zoom 0 starts the map at its widest view.
        myMap.Zoom = 0

        ' The columns must exist before populate_grid adds rows to the table.
        setup_tables()
        populate_combo()
        populate_grid()

        If ZoomButtons Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        isLoading = False

    End Sub

#End Region

#Region "Data Functions"

    Public Sub populate_combo()

        Dim myTempP As SQLiteCommand
        Dim myTempPR As SQLiteDataReader

        ' Cleared first so that calling this again does not duplicate the type entries.
        cboPart.Properties.Items.Clear()

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)

        myConnection.Open()

        ' DISTINCT yields one entry per aircraft type, sorted alphabetically.
        myTempP = New SQLiteCommand("SELECT DISTINCT(PartAircraftType) AS MyType FROM Part ORDER BY PartAircraftType ASC", myConnection)
        myTempPR = myTempP.ExecuteReader()
        If myTempPR.HasRows Then
            Do While myTempPR.Read()
                cboPart.Properties.Items.Add(myTempPR("MyType"))
            Loop
        End If

        myTempPR.Close()
        myConnection.Close()

    End Sub

    Public Sub setup_tables()

        With myPartsTable
            .Columns.Add("Id")
            .Columns.Add("Airport")
            .Columns.Add("Type")
            .Columns.Add("TypeId")
            .Columns.Add("Desc")
            .Columns.Add("Price", Type.GetType("System.Decimal"))
            .Columns.Add("Weight", Type.GetType("System.Int32"))
            .Columns.Add("Distance", Type.GetType("System.Int16"))
        End With

    End Sub

    Public Sub populate_grid()

        Dim myConnection As New SQLiteConnection(myPlayerConnectionString)
        Dim myTempP As SQLiteCommand
        Dim myTempPR As SQLiteDataReader
        Dim myTempR As DataRow

        ' Rows arrive sorted by PartICAO, so parts at the same airport are consecutive and the
        ' distance is only worked out when the ICAO changes. For example, three parts at one
        ' airport followed by one at another call AirportDistance twice. The empty start value
        ' forces a lookup on the first row.
        Dim oldIcao As String = ""
        Dim oldDistance As Double = 0

        myConnection.Open()

        myTempP = New SQLiteCommand("SELECT * FROM Part ORDER BY PartICAO ASC", myConnection)

        'Was the user called this function after initial load and has selected a specific part type
        If Not isLoading And cboPart.Text <> "" Then
            myTempP.CommandText = "SELECT * FROM Part WHERE PartAircraftType = @myType ORDER BY PartICAO ASC"
            myTempP.Parameters.AddWithValue("@myType", cboPart.Text)
        End If

        ' Only rows are removed, and the columns and binding setup stay in place.
        myPartsTable.Rows.Clear()

        myTempPR = myTempP.ExecuteReader()
        If myTempPR.HasRows Then
            Do While myTempPR.Read()

                myTempR = myPartsTable.NewRow
                myTempR("Id") = myTempPR("PartId")
                myTempR("Airport") = myTempPR("PartICAO")
                myTempR("Type") = myTempPR("PartAircraftType")
                myTempR("TypeId") = myTempPR("PartType")
                myTempR("Desc") = myTempPR("PartName")
                myTempR("Price") = myTempPR("PartCost")
                myTempR("Weight") = myTempPR("PartWeight")

                ' With no reference airport chosen, the Distance cell is left unset.
                If distICAO.Text <> "" Then
                    If oldIcao = myTempPR("PartICAO") Then
                        myTempR("Distance") = oldDistance
                    Else
                        Dim newDistance As Integer
                        newDistance = AirportDistance(distICAO.Text, myTempPR("PartICAO"))
                        myTempR("Distance") = newDistance
                        oldIcao = myTempPR("PartICAO")
                        oldDistance = newDistance
                    End If
                End If

                myPartsTable.Rows.Add(myTempR)

            Loop
        End If

        myTempPR.Close()
        myConnection.Close()

        ' Id and TypeId stay in the table for code use but are hidden from the user.
        GridControl1.DataSource = myPartsTable
        GridView1.Columns("Id").Visible = False
        GridView1.Columns("TypeId").Visible = False
        GridView1.BestFitColumns()

    End Sub

#End Region

#Region "GMap"

    Private Sub frmPartsFinder_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyPartsFinderOpen = False
    End Sub

#End Region

#Region "Control Click"

    Private Sub btnFindAirport_Click(sender As Object, e As EventArgs) Handles btnFindAirport.Click

        'ICAO Search Button

        'Alright run the Choose Airport interface
        Dim frmChooser As frmSDAirportChooser
        Dim myICAO As String = ""

        Dim myResponse As DialogResult
        ' The chooser is prefilled with the current reference ICAO so the user can edit it.
        frmChooser = New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        frmChooser.StartPosition = FormStartPosition.CenterParent
        frmChooser.txtICAO.Text = distICAO.Text
        myResponse = frmChooser.ShowDialog()

        ' On cancel the chooser is disposed and the grid stays as it was.
        If (myResponse = Windows.Forms.DialogResult.OK) Then
            myICAO = frmChooser.myICAO
        Else
            frmChooser.Dispose()
            Return
        End If

        frmChooser.Dispose()

        ' An empty choice leaves the reference airport and the grid unchanged.
        If myICAO <> "" Then
            distICAO.Text = myICAO
            do_search()
        End If

    End Sub

    Public Sub do_search()
        populate_grid()
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    ''' <summary>
    ''' Centers the map on the focused row's airport each time the selection moves.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        'Are we a part selection?
        'Let zoom to show it on the map
        GMap_Position_Airport(GridView1.GetFocusedRowCellValue("Airport"), myMap)

    End Sub

#End Region

#Region "Combo"

    Private Sub cboPart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboPart.SelectedIndexChanged
        ' Without this guard, filling the combo during load would start a search before the form
        ' is ready.
        If Not isLoading Then
            do_search()
        End If
    End Sub

#End Region

#Region "Picture Edit"

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' These buttons are only visible when ZoomButtons was set at load.
        myMap.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        myMap.Zoom -= 1
    End Sub

#End Region

End Class
