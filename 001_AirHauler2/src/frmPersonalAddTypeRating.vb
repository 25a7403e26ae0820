' A dialog for picking a flight sim type that pilot 1 does not yet hold a type rating for, showing
' its cost and then tying it to one fleet aircraft of that type. On load it fills the combo and
' prices the selection, and each later selection change prices it again. Confirming looks up a
' fleet aircraft of the chosen type and closes with OK only once a nonzero fleet id is found. The
' caller then reads getCharge and getFleetId.
Imports System.Security.AccessControl
Imports System.Collections.Specialized

Public Class frmPersonalAddTypeRating

    ''' <summary>
    ''' Cost of the chosen rating, reset by every pricing pass and read through getCharge.
    ''' </summary>
    Dim myCharge As Double = 0

    Dim myFleetId As Integer = 0
    ''' <summary>
    ''' Aircraft id passed to the constructor, used to preselect that aircraft's sim type; 0 means
    ''' no preset.
    ''' </summary>
    Dim myId As Integer = 0

    Sub New(PresetId As Integer)
        InitializeComponent()
        myId = PresetId
    End Sub

    Private Sub frmPersonalAddTypeRating_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate_combo()
        ' Runs even when the combo stays empty and no selection event fires, so the cost label
        ' always shows a value.
        populate_pricing()
    End Sub

    Sub populate_combo()
        Dim activefts As New StringCollection()
        Dim sims As New StringCollection()
        Dim sqlite_conn_player0 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        sqlite_conn_player0.Open()
        Dim sqlite_cmd_player0 As Devart.Data.SQLite.SQLiteCommand
        ' Collects the types pilot 1 already holds, so they can be excluded from the fleet's types
        ' below.
        sqlite_cmd_player0 = New Devart.Data.SQLite.SQLiteCommand("SELECT DISTINCT(PilotTypeRatingType) FROM PIlotTypeRating WHERE PilotTypeRatingPilot = 1", sqlite_conn_player0)
        Dim sqlite_datareader_player0 = sqlite_cmd_player0.ExecuteReader()

        If sqlite_datareader_player0.HasRows Then

            Do While sqlite_datareader_player0.Read
                activefts.Add(CType(sqlite_datareader_player0("PilotTypeRatingType"), String))
            Loop

        End If

        sqlite_datareader_player0.Close()
        sqlite_conn_player0.Close()

        Dim sqlite_conn_player As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        sqlite_conn_player.Open()

        Dim sqlite_cmd_player As Devart.Data.SQLite.SQLiteCommand

        sqlite_cmd_player = New Devart.Data.SQLite.SQLiteCommand("SELECT DISTINCT(FleetFlightSimType) FROM Fleet ORDER BY FleetFlightSimType ASC", sqlite_conn_player)
        Dim sqlite_datareader_player = sqlite_cmd_player.ExecuteReader()
        If sqlite_datareader_player.HasRows Then
            Do While sqlite_datareader_player.Read
                Dim pfts As Boolean = False
                ' Linear scan of the held types; a match means the fleet type is skipped.
                For Each fts As String In activefts
                    If sqlite_datareader_player("FleetFlightSimType") = fts Then
                        pfts = True
                        Exit For
                    End If
                Next
                If pfts = True Then
                    'this is already a current pilot flight type rating
                Else
                    sims.Add(CType(sqlite_datareader_player("FleetFlightSimType"), String))
                End If

            Loop
        End If
        sqlite_datareader_player.Close()

        sqlite_conn_player.Close()

        Dim myAircraft As New FleetAircraft(myId)
        Dim myIndex As Integer = 0
        For Each sim As String In sims
            cboTypes.Properties.Items.Add(sim)
            ' Remembers the combo position of the preset aircraft's type; if none matches, myIndex
            ' stays 0.
            If sim = myAircraft.FlightSimType Then
                myIndex = cboTypes.Properties.Items.Count - 1
            End If
        Next

        ' With no preset the first entry is chosen; with a preset the matching entry is chosen, or
        ' the first when nothing matched.
        If myId = 0 And cboTypes.Properties.Items.Count > 0 Then
            cboTypes.SelectedIndex = 0
        End If
        If myId > 0 Then
            cboTypes.SelectedIndex = myIndex
        End If
    End Sub

    Private Sub cboTypes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTypes.SelectedIndexChanged
        populate_pricing()
    End Sub

    Function populate_pricing()
        myCharge = 0
        ' An empty combo means nothing to price, so the cost shows zero and the query is skipped.
        If cboTypes.Text = "" Then
            lblCost.Text = FormatCurrency(0, 2)
            Return False
        End If
        Dim sqlite_conn_static As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)
        sqlite_conn_static.Open()


        Dim sqlite_cmd_static As Devart.Data.SQLite.SQLiteCommand

        Try

            sqlite_cmd_static = New Devart.Data.SQLite.SQLiteCommand("SELECT AVG(AircraftMaxWeight) FROM Aircraft WHERE AircraftType = @mytype", sqlite_conn_static)
            sqlite_cmd_static.Parameters.AddWithValue("@mytype", cboTypes.Text)
            ' With no matching Aircraft row the average is NULL, the conversion throws, and the
            ' Catch leaves myCharge at 0 and shows it.
            Dim rowCount As Double = CType(sqlite_cmd_static.ExecuteScalar(), Double)
            ' The average max weight is divided by 2.2 and then by 1000, and the result is charged
            ' at 283 per unit. For example, an average of 22000 gives 10, for a charge of 2830.
            rowCount = rowCount / 2.2 / 1000
            Const myRate As Double = 283

            myCharge = myRate * rowCount
            lblCost.Text = FormatCurrency(myCharge, 2)
        Catch ex As Exception
            lblCost.Text = FormatCurrency(myCharge, 2)
        Finally
            sqlite_conn_static.Close()
        End Try

        Return True

    End Function

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        Dim sqlite_conn_player As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        sqlite_conn_player.Open()

        Dim sqlite_cmd_player As Devart.Data.SQLite.SQLiteCommand

        sqlite_cmd_player = New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(FleetId) as FleetCount FROM Fleet WHERE FleetFlightSimType = @mytype", sqlite_conn_player)
        sqlite_cmd_player.Parameters.AddWithValue("@mytype", cboTypes.Text)
        Dim rowCount As Object = sqlite_cmd_player.ExecuteScalar()
        Dim inRowCount As Integer = 0
        If IsDBNull(rowCount) = False Then
            inRowCount = CType(rowCount, Integer)
        End If

        ' With more than one aircraft of the type, the user picks one in the chooser. Cancelling
        ' leaves myFleetId unchanged.
        If rowCount > 1 Then
            Dim frmchooser As New frmSDFleetChooser2(0, 0, False, cboTypes.Text, False, False, False, 0)
            frmchooser.StartPosition = FormStartPosition.CenterParent
            Dim choice As DialogResult = frmchooser.ShowDialog()
            If choice = Windows.Forms.DialogResult.OK Then
                myFleetId = frmchooser.GetSelectedId()
            End If
            frmchooser.Dispose()
        Else
            ' With one matching aircraft, the same command is reused to read that aircraft's
            ' FleetId directly.
            sqlite_cmd_player.CommandText = "SELECT FleetId FROM Fleet WHERE FleetFlightSimType = @mytype"
            myFleetId = CType(sqlite_cmd_player.ExecuteScalar(), Integer)
        End If

        sqlite_conn_player.Close()

        ' Without a fleet id the dialog stays open, and no result is returned.
        If myFleetId = 0 Then Exit Sub

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' Meaningful after the dialog returns OK; it holds the charge for the type selected last.
    ''' </summary>
    Function getCharge() As Double
        Return myCharge
    End Function

    Function getFleetId() As Integer
        Return myFleetId
    End Function
End Class
