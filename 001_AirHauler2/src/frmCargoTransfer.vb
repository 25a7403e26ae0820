''' <summary>
''' Chooses the aircraft a cargo item moves to. It lists the other aircraft on the ground at the
''' same airport with their free cargo capacity, and OK needs one chosen that can take the item's
''' quantity (lbs). After OK the caller moves the FleetCargo row to getTransferId.
''' </summary>
Public Class frmCargoTransfer

    Private myTable As New DataTable
    Private myICAO As String = ""
    Private myFleetId As Integer = 0
    Private myQuantity As Double = 0
    Private myTransferId As Integer = 0

    Public Sub New(ByVal ICAO As String, ByVal FleetId As Integer, ByVal Quantity As Double)
        InitializeComponent()
        myICAO = ICAO
        myFleetId = FleetId
        myQuantity = Quantity
    End Sub

    Private Sub frmCargoTransfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        With myTable
            .Columns.Add("ID", GetType(Integer))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Registry", GetType(String))
            .Columns.Add("Type", GetType(String))
            .Columns.Add("Free Capacity (lbs)", GetType(Double))
        End With
        LabelControl1.Text = "Transfer " & myQuantity.ToString & " lbs of cargo at " & myICAO & " to:"
        populate_aircraft()
    End Sub

    Sub populate_aircraft()
        myTable.Clear()
        Dim conn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim cmd As New Devart.Data.SQLite.SQLiteCommand("SELECT FleetId, FleetDesc, FleetRegistry, FleetFlightSimType FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0 AND FleetId <> @id", conn)
        cmd.Parameters.AddWithValue("@icao", myICAO)
        cmd.Parameters.AddWithValue("@id", myFleetId)
        Dim rdr As Devart.Data.SQLite.SQLiteDataReader = cmd.ExecuteReader
        Do While rdr.Read
            Dim dr As DataRow = myTable.NewRow
            dr("ID") = rdr("FleetId")
            dr("Description") = rdr("FleetDesc").ToString
            dr("Registry") = rdr("FleetRegistry").ToString
            dr("Type") = rdr("FleetFlightSimType").ToString
            myTable.Rows.Add(dr)
        Loop
        rdr.Close()
        conn.Close()

        ' The free capacity is read after the reader is closed, because it opens its own connection.
        For Each dr As DataRow In myTable.Rows
            dr("Free Capacity (lbs)") = fleet_Get_Cargo_Capacity(dr("ID"))
        Next

        GridControl1.DataSource = myTable
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()
    End Sub

    Private Sub btnTransfer_Click(sender As Object, e As EventArgs) Handles btnTransfer.Click
        Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        If dr Is Nothing Then
            XtraMessageBox.Show("Please choose an aircraft to transfer the cargo to!", "No aircraft chosen", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        If dr("Free Capacity (lbs)") < myQuantity Then
            XtraMessageBox.Show("This aircraft cannot carry this cargo!", "Not enough capacity", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        myTransferId = dr("ID")
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' The FleetId of the chosen aircraft; 0 until Transfer is accepted.
    ''' </summary>
    Public Function getTransferId() As Integer
        Return myTransferId
    End Function

End Class
