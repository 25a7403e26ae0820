' Shows the passengers carried by one fleet aircraft in a grid and lets the user disembark a
' selected group. The constructor stores the fleet id. Load builds the table's columns and then
' fills it from the FleetPax rows for that id. The disembark menu item reloads the grid after a
' successful disembark.
Imports Devart.Data.SQLite

Public Class frmPaxManifest


    Dim mytable As New DataTable
    ''' <summary>
    ''' Set only by the constructor; pop_table uses it to filter FleetPax rows.
    ''' </summary>
    Dim myFleetId As Integer

    Private Sub frmPaxManifest_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The columns must exist before pop_table writes to them by name.
        Setup_table()
        pop_table()
    End Sub


    Public Sub Setup_table()
        With mytable
            .Columns.Add("ID")
            .Columns.Add("From ICAO")
            .Columns.Add("To ICAO")
            .Columns.Add("Number of Passengers")
            .Columns.Add("Satisfaction")
            .Columns.Add("Income")
            .Columns.Add("Arrival Time")
        End With
        GridControl1.DataSource = mytable
        ' ID stays in the table but is hidden, so the disembark handler can still read it from the
        ' focused row.
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()
    End Sub

    Public Sub pop_table()
        ' Clearing first makes each reload replace the rows rather than add to them.
        mytable.Rows.Clear()

        Dim myplayerconn As New SQLiteConnection(myPlayerConnectionString)
        myplayerconn.Open()

        Dim cmd1 As New SQLiteCommand("SELECT * FROM FleetPax WHERE FleetPaxFleetId = @myid", myplayerconn)
        Dim dr1 As SQLiteDataReader

        cmd1.Parameters.AddWithValue("@myid", myFleetId)

        Dim newrow As DataRow

        dr1 = cmd1.ExecuteReader
        If dr1.HasRows Then
            Do While dr1.Read
                newrow = mytable.NewRow
                newrow("ID") = dr1("FleetPaxId")
                newrow("From ICAO") = dr1("FleetPaxFromICAO")
                newrow("To ICAO") = dr1("FleetPaxToICAO")
                newrow("Number of Passengers") = dr1("FleetPaxTotal")
                newrow("Satisfaction") = dr1("FleetPaxSatisfaction")
                newrow("Income") = dr1("FleetPaxSalesTotal")
                newrow("Arrival Time") = CDate(dr1("FleetPaxArriveTime"))
                mytable.Rows.Add(newrow)
            Loop
        End If
        myplayerconn.Close()

        GridControl1.DataSource = mytable
        GridView1.BestFitColumns()

    End Sub

    Public Sub New(fleetid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myFleetId = fleetid
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub DisembarkPassengersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DisembarkPassengersToolStripMenuItem.Click
        ' Only a focused row whose ID is above zero is passed to PAX_do_disembark, and the grid is
        ' reloaded only when that call returns True.
        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            If PAX_do_disembark(CInt(GridView1.GetFocusedRowCellValue("ID"))) Then
                pop_table()
            End If
        End If

    End Sub
End Class
