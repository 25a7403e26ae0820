' Dialog for choosing an aircraft type and variant to build, and for showing the build cost and
' duration worked out from the variant's maximum weight. Choosing a type reloads the variants from
' SQLite into cboVariant and into the parallel list myAir, then refreshes the cost details. After
' the dialog returns OK, the caller can read buildCost, buildHours and the selected aircraft id.
' The list and the combo items must stay in the same order, because a combo index is used to look
' up myAir.
Imports DevExpress.XtraEditors
Imports Devart.Data.SQLite
Public Class frmConBuild
    Public buildCost As Double
    Public buildHours As Double

    Public Structure airRec
        Public id As Integer
        Public type As String
    End Structure
    ''' <summary>
    ''' Holds one entry per cboVariant item, in the same order, so SelectedIndex maps straight to an
    ''' aircraft id.
    ''' </summary>
    Private myAir As New List(Of airRec)


    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Requires a typed or chosen type and a selected variant, so
        ' return_aircraft_id_for_selection has a valid index after OK.
        If cboTypes.Text <> "" And cboVariant.SelectedIndex >= 0 Then
            DialogResult = DialogResult.OK
        End If
    End Sub

    Private Sub frmConBuild_Load(sender As Object, e As EventArgs) Handles Me.Load
        lblCost.Text = ""
        lblDuration.Text = ""
    End Sub

    Private Sub cboTypes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTypes.SelectedIndexChanged
        update_type_variants()
        update_type_details()
    End Sub

    Public Sub update_type_variants()
        ' Both lists are cleared together so their indices stay aligned.
        cboVariant.Properties.Items.Clear()
        myAir.Clear()
        Dim myConn As New SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim mycmd As New SQLiteCommand("SELECT AircraftId, AircraftType, AircraftTitle, AircraftUIVar FROM Aircraft WHERE AircraftType = @type AND AircraftFSVersion = @ver ORDER BY AircraftUIVar ASC", myConn)
        mycmd.Parameters.AddWithValue("@type", cboTypes.Text)
        mycmd.Parameters.AddWithValue("@ver", myFSVer)
        Dim myReader As SQLiteDataReader = mycmd.ExecuteReader
        If myReader.HasRows Then
            While myReader.Read
                cboVariant.Properties.Items.Add(myReader("AircraftTitle"))
                Dim x As New airRec
                x.id = myReader("AircraftId")
                x.type = myReader("AircraftType")
                myAir.Add(x)
            End While
        End If
        myReader.Close()
        myConn.Close()
        ' The first variant is selected only when the query returned rows; with no rows the index
        ' stays unset and the details are blanked.
        If myAir.Count > 0 Then
            cboVariant.SelectedIndex = 0
        End If
    End Sub

    Public Sub update_type_details()
        ' This guard also covers the moment after the lists are cleared, before a variant is
        ' chosen.
        If cboVariant.SelectedIndex < 0 OrElse cboVariant.SelectedIndex >= myAir.Count Then
            lblCost.Text = ""
            lblDuration.Text = ""
            Exit Sub
        End If
        Dim myAircraft As Aircraft = New Aircraft(myAir.Item(cboVariant.SelectedIndex).id)
        Dim xCost As Double = myAircraft.MaxWeight
        Dim buildCostD As Integer = CInt(xCost * 7)
        ' For example, a MaxWeight of 60000 gives a cost of 420000 and 12 + 24 = 36 hours, which
        ' shows as 1 day and 12 hours.
        Dim buildHours As Integer = CInt(myAircraft.MaxWeight / 5000) + 24
        Me.buildCost = buildCostD
        Me.buildHours = buildHours
        Dim buildDays As Double = Math.Floor(buildHours / 24)
        Dim buildRHours As Double = buildHours - (buildDays * 24)
        lblCost.Text = FormatCurrency(buildCostD, 0)
        lblDuration.Text = buildDays.ToString & " Days, " & buildRHours.ToString & " hours."
    End Sub

    Private Sub cboVariant_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVariant.SelectedIndexChanged
        update_type_details()
    End Sub

    Public Function return_aircraft_id_for_selection() As Integer
        ' Assumes a valid selection, which the OK button enforces before the dialog closes.
        Return myAir.Item(Me.cboVariant.SelectedIndex).id
    End Function
End Class
