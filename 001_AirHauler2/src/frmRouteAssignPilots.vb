''' <summary>
''' Lets the user choose which pilots fly a route and returns their ids to the caller. The
''' constructor stores the route id, which Load needs to read the required pilot count and to fill
''' the list. The list holds pilots who have a type rating for the route's aircraft type and a
''' PilotRoute of 0. A private array stores those pilots' ids in the same order as the list items.
''' The check handler updates the selected count on screen. The OK button accepts the dialog once
''' enough pilots are checked, and get_selected_pilots then maps the checked list positions back to
''' pilot ids.
''' </summary>
Public Class frmRouteAssignPilots

    Private myRouteId As Integer = 0

    ''' <summary>
    ''' Matches the list item for item: element i holds the pilot id of list item i. It starts with
    ''' one element, not zero.
    ''' </summary>
    Private pilotArray(0) As Integer
    ''' <summary>
    ''' Next free slot in pilotArray while the list is being filled.
    ''' </summary>
    Private p As Integer = 0
    Dim numPilotsReq As Integer = 0
    Dim numPilotsSelected As Integer = 0

    Private Sub frmRouteAssignPilots_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim cn4 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        cn4.Open()
        Dim myCmd4 As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT RoutePilots FROM Route WHERE ROuteId = @routeId", cn4)
        myCmd4.Parameters.AddWithValue("@routeId", myRouteId)
        ' The scalar result is converted to Integer when it is assigned.
        numPilotsReq = myCmd4.ExecuteScalar
        myCmd4.Dispose()
        cn4.Close()

        lblPilotsRequired.Text = numPilotsReq.ToString
        lblPilotsSelected.Text = numPilotsSelected.ToString

        Call populate_pilot_combo()
    End Sub

    Public Sub New(ByVal RouteId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myRouteId = RouteId
    End Sub

    Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
        ' go through checked list box and if the number of checked boxes is less than pilots required then tell user to check the correct number.
        Dim i As Integer = 0
        Dim numChecked As Integer = 0
        For i = 0 To CheckedListBoxControl1.Items.Count - 1
            If CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked Then
                numChecked += 1
            End If
        Next
        ' Checking more pilots than required also passes; with 2 required, 3 checked is accepted.
        If numChecked >= numPilotsReq Then

            ' good to go
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("You must assign the correct number of pilots for this route!", "Not enough pilots assigned", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Setting DialogResult closes the modal form, so the caller can then call
        ' get_selected_pilots.
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Finds the aircraft type in three steps: the route's fleet id and that fleet's aircraft id
    ''' come from the player database, and the type name comes from the static database. It then
    ''' lists the pilots rated for that type.
    ''' </summary>
    Sub populate_pilot_combo()
        p = 0
        ' Resets the ids so the array's indexes start again at zero, in line with list items added
        ' from here on.
        ReDim pilotArray(0)

        Dim cn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim cn2 As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        cn.Open()
        Dim acType As String = ""
        Dim myCmd As Devart.Data.SQLite.SQLiteCommand
        myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT RouteFleetId FROM Route WHERE RouteId = @routeId", cn)
        myCmd.Parameters.AddWithValue("@routeId", myRouteId)
        Dim myFleetId As Integer = myCmd.ExecuteScalar
        myCmd.Parameters.Clear()
        myCmd.CommandText = "SELECT FleetAircraftId FROM Fleet WHERE FleetId = @fleetId"
        myCmd.Parameters.AddWithValue("@fleetId", myFleetId)
        Dim myAircraftId As Integer = myCmd.ExecuteScalar
        cn2.Open()
        Dim myCmd2 As Devart.Data.SQLite.SQLiteCommand
        myCmd2 = New Devart.Data.SQLite.SQLiteCommand("SELECT AircraftType FROM Aircraft WHERE AircraftId = @aircraftId", cn2)
        myCmd2.Parameters.AddWithValue("@aircraftId", myAircraftId)
        acType = myCmd2.ExecuteScalar
        cn2.Close()

        Dim cn3 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        cn3.Open()
        Dim myCmd3 As Devart.Data.SQLite.SQLiteCommand
        ' PilotRoute = 0 limits the list to pilots who have no route yet.
        myCmd3 = New Devart.Data.SQLite.SQLiteCommand("SELECT PilotTypeRating.PilotTypeRatingId, PilotTypeRating.PilotTypeRatingPilot, Pilot.PilotName, Pilot.PilotRank, PilotTypeRating.PilotTypeRatingType, Pilot.PilotRoute AS Expr1 FROM PilotTypeRating INNER JOIN Pilot ON PilotTypeRating.PilotTypeRatingPilot = Pilot.PilotId WHERE (PilotTypeRating.PilotTypeRatingType = @myType) AND (Pilot.PilotRoute = 0)", cn3)
        myCmd3.Parameters.Add("@myType", Devart.Data.SQLite.SQLiteType.Text).Value = acType
        Dim DR3 As Devart.Data.SQLite.SQLiteDataReader = myCmd3.ExecuteReader

        Do While (DR3.Read() = True)
            ' Grows the array by one slot per row, so index p matches the list item added just
            ' below.
            ReDim Preserve pilotArray(p)
            pilotArray(p) = DR3("PilotTypeRatingPilot")
            p += 1
            CheckedListBoxControl1.Items.Add(DR3("PilotName"))
        Loop
        DR3.Close()
        cn3.Close()
        cn.Close()

    End Sub

    Private Sub CheckedListBoxControl1_ItemCheck(sender As System.Object, e As DevExpress.XtraEditors.Controls.ItemCheckEventArgs) Handles CheckedListBoxControl1.ItemCheck
        Dim i As Integer = 0
        Dim numChecked As Integer = 0
        For i = 0 To CheckedListBoxControl1.Items.Count - 1
            If CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked Then
                numChecked += 1
            End If
        Next
        numPilotsSelected = numChecked
        lblPilotsSelected.Text = numPilotsSelected.ToString
    End Sub

    ''' <summary>
    ''' Returns the id of every checked pilot in list order.
    ''' </summary>
    Public Function get_selected_pilots() As Array
        ' An upper bound of -1 gives an empty array of length 0.
        Dim selected(-1) As Integer
        Dim i As Integer = 0
        For i = 0 To CheckedListBoxControl1.Items.Count - 1
            If CheckedListBoxControl1.Items(i).CheckState = CheckState.Checked Then
                ' Adds one slot each time: after two checked items the length is 2, and the id
                ' goes in index 1.
                ReDim Preserve selected(selected.Length)
                ' Depends on pilotArray matching the list order set up in populate_pilot_combo.
                selected(selected.Length - 1) = pilotArray(i)
            End If
        Next
        Return selected
    End Function

End Class
