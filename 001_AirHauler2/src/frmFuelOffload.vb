''' <summary>
''' Lets the player pick where fuel offloaded from one aircraft goes, using the airport code, source
''' fleet id and fuel type passed to the constructor. On load it lists the other parked aircraft at
''' that airport and shows the local sale price per US gallon, 100LL when the type is 1 and Jet A
''' otherwise. Choosing an aircraft closes the dialog with DialogResult.Ignore, and the caller then
''' reads get_FleetId.
''' </summary>
Public Class frmFuelOffload
    'Offload fuel from an aircraft
    'can go to the depot, the airport or another aircraft at the same airport

    Private myFleetId As Integer = 0
    Private myType As Integer = 0
    Private myICAO As String = ""

    Private Sub frmFuelOffload_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        populate_other_aircraft()
        
        If myType = 1 Then
            LabelControl2.Text = "Sell the fuel at this airport for " & FormatCurrency(Airport_Get_100LL_Price_USG(myICAO), 2) & " per USG"
        Else
            LabelControl2.Text = "Sell the fuel at this airport for " & FormatCurrency(Airport_get_JetA_Price_USG(myICAO), 2) & " per USG"
        End If

    End Sub

    Public Structure FleetList
        Dim Desc As String
        Dim id As Integer
    End Structure

    ''' <summary>
    ''' Starts with one element so index 0 exists for the no-rows check in populate_other_aircraft.
    ''' </summary>
    Dim myArray(0) As FleetList

    Sub populate_other_aircraft()
        Dim myConn As Devart.Data.SQLite.SQLiteConnection
        myConn = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As Devart.Data.SQLite.SQLiteCommand
        myCmd = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Fleet WHERE FleetLocation = :icao AND FleetIsFlying = 0 AND FleetId <> " & myFleetId.ToString, myConn)
        myCmd.Parameters.AddWithValue("icao", myICAO)
        Dim dr As Devart.Data.SQLite.SQLiteDataReader
        dr = myCmd.ExecuteReader
        Dim resizeCount As Integer = 0
        ' If the query returns no rows, element 0 keeps id 0 and the aircraft button is disabled
        ' below.
        myArray(0).id = 0
        If dr.HasRows Then
            Do While dr.Read = True
                ' Grows by one slot per row, so three rows give indexes 0 to 2, in the same order
                ' as the combo items.
                ReDim Preserve myArray(resizeCount)
                myArray(resizeCount).Desc = dr("FleetDesc") & " - " & dr("FleetRegistry")
                myArray(resizeCount).id = dr("FleetId")
                resizeCount += 1
            Loop
        End If
        dr.Close()
        myConn.Close()

        ComboBoxEdit1.Properties.Items.Clear()
        If myArray(0).id = 0 Then
            btnAircraft.Enabled = False
        Else
            For i = 0 To myArray.Length - 1
                ComboBoxEdit1.Properties.Items.Add(myArray(i).Desc)
            Next
        End If
    End Sub
    Public Sub New(ByVal icao As String, ByVal fleetid As Integer, ByVal type As Integer)
        InitializeComponent()
        myICAO = icao
        myFleetId = fleetid
        myType = type
    End Sub

    Public Function get_FleetId() As Integer
        ' Combo index maps directly to myArray because items were added in array order.
        Return myArray(ComboBoxEdit1.SelectedIndex).id
    End Function

    Private Sub btnAircraft_Click(sender As System.Object, e As System.EventArgs) Handles btnAircraft.Click
        ' Stops the dialog from closing without a chosen aircraft, which keeps get_FleetId from
        ' indexing with -1.
        If ComboBoxEdit1.SelectedIndex < 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please select an aircraft to fuel!", "No aircraft selected!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Ignore
        End If
    End Sub
End Class
