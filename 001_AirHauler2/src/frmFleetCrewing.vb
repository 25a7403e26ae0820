' Lets the user assign a captain and, when the aircraft needs two crew, a first officer to one
' fleet aircraft. The load handler builds a FleetAircraft for the given id, and two DataTables
' each hold pilot ids in the same order as the names in their combo box. A pilot is offered only
' if they are at the aircraft's location and hold a type rating for its FlightSimType, and each
' list leaves out whoever is picked in the other list. Saving maps each combo's selected index
' back to a pilot id, writes it to the aircraft and closes the dialog with OK.
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite

Public Class frmFleetCrewing
    Dim myFleetId As Integer = 0
    ''' <summary>
    ''' Row i of Table1 holds the pilot id for item i of ComboBoxEdit1, so SelectedIndex can be used
    ''' directly as a row index; Table2 pairs with ComboBoxEdit2 the same way.
    ''' </summary>
    Dim Table1 As New DataTable
    Dim Table2 As New DataTable
    Dim myFleet As FleetAircraft
    Sub New(ByVal fleetId As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myFleetId = fleetId
    End Sub
    Private Sub frmFleetCrewing_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The FleetAircraft must be loaded before anything else here, since the labels, the
        ' enabled state and both queries read its values.
        myFleet = New FleetAircraft(myFleetId)
        LabelControl6.Text = "Crew members required: " & myFleet.PilotsRequired
        LabelControl1.Text = "Assign from Crew At: " & myFleet.Location
        If myFleet.PilotsRequired = 1 Then
            ComboBoxEdit1.Enabled = True
            ComboBoxEdit2.Enabled = False
        Else
            ComboBoxEdit1.Enabled = True
            ComboBoxEdit2.Enabled = True
        End If
        ' Columns must exist before pop_combo_1 adds rows. They are added only once, because the
        ' load handler runs only once.
        setup_tables()
        ' At this point ComboBoxEdit2 has no selection, so the captain list excludes nobody.
        pop_combo_1()
        If myFleet.PilotsRequired = 2 Then
            pop_combo_2()
        End If

    End Sub
    Sub setup_tables()
        With Table1
            .Columns.Add("Id")
            .Columns.Add("Name")
        End With
        With Table2
            .Columns.Add("Id")
            .Columns.Add("Name")
        End With
    End Sub

    Sub pop_combo_1()
        ' Rows and items are both cleared so that indexes stay aligned after each refill.
        Table1.Rows.Clear()
        ComboBoxEdit1.Properties.Items.Clear()
        Dim my_source As Integer = 0
        ' SelectedIndex is -1 when nothing is picked. my_source then stays 0, and the query's
        ' PilotId > 1 filter means no returned row can match it.
        If ComboBoxEdit2.SelectedIndex >= 0 Then
            Dim R As DataRow = Table2.Rows(ComboBoxEdit2.SelectedIndex)
            my_source = R("ID")
        End If
        Dim tmp_conn As New SQLiteConnection(myPlayerConnectionString)
        tmp_conn.Open()
        Dim tmp_command As New SQLiteCommand("SELECT Pilot.* FROM Pilot INNER JOIN PilotTypeRating ON PilotTypeRating.PilotTypeRatingPilot = Pilot.PilotId WHERE PilotId > 1 AND PilotLocation = @myloc AND PilotTypeRating.PilotTypeRatingType = @mytype", tmp_conn)
        tmp_command.Parameters.AddWithValue("@mytype", myFleet.FlightSimType)
        tmp_command.Parameters.AddWithValue("@myloc", myFleet.Location)
        Dim tmp_reader As SQLiteDataReader = tmp_command.ExecuteReader()
        If tmp_reader.HasRows Then
            While tmp_reader.Read
                If my_source = tmp_reader("PilotId") Then
                    Continue While
                End If
                Dim R As DataRow = Table1.NewRow
                R("ID") = tmp_reader("PilotId")
                R("Name") = tmp_reader("PilotName")
                Table1.Rows.Add(R)
            End While
        End If
        tmp_reader.Close()
        Dim i As Integer = 0
        Dim ii As Integer = 0
        Dim AssignedName As String = ""
        ' Items are added in row order, which keeps combo item i matched to table row i.
        For i = 0 To Table1.Rows.Count - 1
            Dim R As DataRow = Table1.Rows(i)
            ComboBoxEdit1.Properties.Items.Add(R("Name"))
            If R("ID") = myFleet.CurrentPilot Then
                ii = i
                AssignedName = R("Name")
            End If
        Next i

        ' The current pilot is preselected by name only when they are in the list. Otherwise the
        ' combo is left empty and Save will ask for a choice.
        If Not AssignedName = "" Then
            ComboBoxEdit1.EditValue = AssignedName
        End If

        tmp_conn.Close()
        tmp_conn = Nothing

    End Sub

    Sub pop_combo_2()
        Table2.Rows.Clear()
        ComboBoxEdit2.Properties.Items.Clear()
        Dim my_source As Integer = 0
        ' This mirrors pop_combo_1: the pilot selected as captain is left out of the first officer
        ' list.
        If ComboBoxEdit1.SelectedIndex >= 0 Then
            Dim R As DataRow = Table1.Rows(ComboBoxEdit1.SelectedIndex)
            my_source = R("ID")
        End If
        Dim tmp_conn As New SQLiteConnection(myPlayerConnectionString)
        tmp_conn.Open()
        Dim tmp_command As New SQLiteCommand("SELECT Pilot.* FROM Pilot INNER JOIN PilotTypeRating ON PilotTypeRating.PilotTypeRatingPilot = Pilot.PilotId WHERE PilotId > 1 AND PilotLocation = @myloc AND PilotTypeRating.PilotTypeRatingType = @mytype", tmp_conn)
        tmp_command.Parameters.AddWithValue("@mytype", myFleet.FlightSimType)
        tmp_command.Parameters.AddWithValue("@myloc", myFleet.Location)
        Dim tmp_reader As SQLiteDataReader = tmp_command.ExecuteReader()
        If tmp_reader.HasRows Then
            While tmp_reader.Read
                If my_source = tmp_reader("PilotId") Then
                    Continue While
                End If
                Dim R As DataRow = Table2.NewRow
                R("ID") = tmp_reader("PilotId")
                R("Name") = tmp_reader("PilotName")
                Table2.Rows.Add(R)
            End While
        End If
        tmp_reader.Close()
        Dim i As Integer = 0
        Dim ii As Integer = 0
        Dim AssignedName As String = ""
        For i = 0 To Table2.Rows.Count - 1
            Dim R As DataRow = Table2.Rows(i)
            ComboBoxEdit2.Properties.Items.Add(R("Name"))
            ' The preselection compares against CurrentPilot2 rather than CurrentPilot.
            If R("ID") = myFleet.CurrentPilot2 Then
                ii = i
                AssignedName = R("Name")
            End If
        Next i

        If Not AssignedName = "" Then
            ComboBoxEdit2.EditValue = AssignedName
        End If

        tmp_conn.Close()
        tmp_conn = Nothing

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        If ComboBoxEdit1.Text = "" Then
            XtraMessageBox.Show("Please choose a Captain for the Aircaft!", "No Pilot Selected", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' The first officer check runs only for multi-crew aircraft. For example, with
        ' PilotsRequired = 1 the second combo is ignored and CurrentPilot2 is never changed here.
        If myFleet.PilotsRequired > 1 Then
            If ComboBoxEdit2.Text = "" Then
                XtraMessageBox.Show("Please choose a F/O for the Aircaft!", "No Pilot Selected", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If
        End If
        ' The selected index is converted to a pilot id through Table1. If no item is selected, 0
        ' is stored.
        Dim my_source As Integer = 0
        If ComboBoxEdit1.SelectedIndex >= 0 Then
            Dim R As DataRow = Table1.Rows(ComboBoxEdit1.SelectedIndex)
            my_source = R("ID")
        End If
        myFleet.CurrentPilot = my_source
        If myFleet.PilotsRequired > 1 Then
            Dim c2pilot As Integer = 0
            If ComboBoxEdit2.SelectedIndex >= 0 Then
                Dim R As DataRow = Table2.Rows(ComboBoxEdit2.SelectedIndex)
                c2pilot = R("ID")
            End If
            myFleet.CurrentPilot2 = c2pilot
        End If
        myFleet.Save()
        ' Setting DialogResult closes a modal dialog and tells the caller that the crew was saved.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ComboBoxEdit1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit1.SelectedIndexChanged
        If myFleet.PilotsRequired > 1 Then
            ' A new captain refreshes the first officer list without that pilot. If the text still
            ' matches, it is cleared so the same pilot cannot fill both seats.
            pop_combo_2()
            If ComboBoxEdit1.Text = ComboBoxEdit2.Text Then
                ComboBoxEdit2.Text = ""
            End If
        End If
    End Sub

    Private Sub ComboBoxEdit2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxEdit2.SelectedIndexChanged
        ' The captain list is rebuilt only when both combos show the same name, which removes the
        ' first officer from the captain choices.
        If ComboBoxEdit2.Text = ComboBoxEdit1.Text Then
            pop_combo_1()
        End If
    End Sub
End Class
