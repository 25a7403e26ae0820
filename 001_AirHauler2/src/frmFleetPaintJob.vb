' Lets the player repaint one fleet aircraft with another livery of the same aircraft type. The
' constructor stores the fleet id. Load uses it to fill a hidden-id grid with every Aircraft row
' of the same type and sim version whose livery name differs from the current one. The repaint
' button reads the focused row's id and charges half a percent of that aircraft's new cost to
' either the personal or the company account. It then copies the livery name onto the fleet
' aircraft, saves it and closes the form with OK.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class frmFleetPaintJob


    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click

    End Sub

    Private Sub frmFleetPaintJob_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Column names must match the keys used when filling rows below and when the click handler
        ' reads "AircraftId" back.
        With myTable
            .Columns.Add("AircraftId")
            .Columns.Add("Paint Scheme/Livery")
        End With

        ' Relies on myFleetId having been set by the constructor, which runs before Load.
        Dim myFleetAircraft As FleetAircraft = New FleetAircraft(myFleetId)

        Dim mydb As New SQLiteConnection(myStaticConnectionString)
        mydb.Open()

        Dim sqlString As String
        sqlString = "SELECT AircraftId, AircraftUIVar FROM Aircraft WHERE AircraftType = @myType AND AircraftFSVersion = @ver AND AircraftUIVar <> @currentVar"

        Dim mycmd As New SQLiteCommand(sqlString, mydb)
        mycmd.Parameters.AddWithValue("@myType", myFleetAircraft.FlightSimType)
        mycmd.Parameters.AddWithValue("@ver", myFSVer)
        mycmd.Parameters.AddWithValue("@currentVar", myFleetAircraft.FlightSimVariation)
        Dim myReader As SQLiteDataReader = mycmd.ExecuteReader
        Dim newRow As DataRow

        ' An empty result leaves the table with columns but no rows, so the grid shows nothing to
        ' choose.
        If myReader.HasRows Then
            Do While myReader.Read
                newRow = myTable.NewRow
                newRow.Item("AircraftId") = myReader("AircraftId")
                newRow.Item("Paint Scheme/Livery") = myReader("AircraftUIVar")
                myTable.Rows.Add(newRow)
            Loop
        End If
        myReader.Close()
        mydb.Close()

        GridControl1.DataSource = myTable
        ' The id stays in the bound row, hidden from view, so the repaint handler can still read
        ' it from the focused row.
        GridView1.Columns("AircraftId").Visible = False
    End Sub

    Sub New(ByVal fleet_id)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myFleetId = fleet_id
    End Sub

    ''' <summary>
    ''' Stays 0 until the constructor assigns the id passed in by the caller.
    ''' </summary>
    Private myFleetId As Integer = 0
    Private myTable As New DataTable

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim aircraftId As Integer = 0

        aircraftId = CInt(GridView1.GetFocusedRowCellValue("AircraftId"))
        ' An id of 0 means there is no usable selection, so nothing is charged or changed.
        If aircraftId = 0 Then Exit Sub

        Dim myAircraft As Aircraft = New Aircraft(aircraftId)
        Dim myFleet As FleetAircraft = New FleetAircraft(myFleetId)

        ' The list already hides the current livery by name, and this check compares by name too.
        If myFleet.FlightSimVariation = myAircraft.UIVar Then
            XtraMessageBox.Show("That is the existing paint job on this aircraft currently", "No Change", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The repaint price is 0.5% of the new cost of the chosen aircraft, e.g. a cost of
        ' 2,000,000 gives 10,000.
        Dim myCost As Double = myAircraft.CostNew * 0.005
        Dim myResponce As DialogResult = XtraMessageBox.Show("Do you want to respray your aircraft to the: " &
                          myAircraft.UIVar & " livery?" & ControlChars.CrLf & ControlChars.CrLf &
                          "This will cost: " & FormatCurrency(myCost, 2),
                          "Repaint Aircraft?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If myResponce = DialogResult.Yes Then

            ' Personal aircraft are paid from the player's own cash and ledger, all others from
            ' the company's. In both branches the livery changes only after the funds check
            ' passes.
            If myFleet.IsPersonal Then
                'check plater funds 
                If Not Player_Can_Afford(myCost, True) Then
                    XtraMessageBox.Show("You do not have enough cash in your Personal Account!", "Can't Afford",
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    ' Leaving here skips Save, so nothing is charged and the aircraft is not
                    ' repainted.
                    Exit Sub
                Else
                    'Deduct cash from player
                    Call player_deduct_cash(myCost)
                    'Add finance transaction
                    Call Personal_finance_add_entry(myCost * -1, 3, "Repaint " & myFleet.Desc & " to " & myAircraft.UIVar, Now, 1)

                    'repaint plane
                    myFleet.FlightSimVariation = myAircraft.UIVar

                    XtraMessageBox.Show("Repaint Completed!", "Completed",
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                'do the company
                If Not Company_Can_Afford(myCost) Then
                    XtraMessageBox.Show("You do not have enough cash in your Company Account!", "Can't Afford",
                                        MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                Else
                    'repaaint the plane
                    myFleet.FlightSimVariation = myAircraft.UIVar

                    'deduct cash
                    Call Company_Deduct_Cash(myCost)

                    'add finance transaction
                    Call finance_add_entry(myCost * -1, 3, "Repaint " & myFleet.Desc & " to " & myAircraft.UIVar, Now, 1)

                    XtraMessageBox.Show("Repaint Completed!", "Completed",
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            'Save Plane
            myFleet.Save()
            ' Setting DialogResult closes a modally shown form and tells the caller a repaint
            ' happened.
            Me.DialogResult = DialogResult.OK
        Else
            ' Answering No leaves the form open with no charge.
            Exit Sub
        End If
    End Sub
End Class
