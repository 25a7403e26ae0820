' Shows every recorded result for one sector in a grid, read from the player's SQLite database.
' The constructor stores the sector id, and the Load handler calls populate_grid, which filters
' SectorResult by that id, orders rows by departure time and binds the table to the grid.
Imports Devart.Data.SQLite
Imports System
Imports System.Windows.Forms
Imports System.Data
Imports DevExpress.XtraGrid.Columns
Imports GMap.NET.MapProviders
Imports GMap.NET
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers

Public Class frmSectorPerf

    Private mySectorID As Integer = 0

    Public Sub New(ByVal sectorId As Object)
        InitializeComponent()
        ' The Object argument is converted to Integer here, so a non-numeric value fails when the
        ' form is built.
        mySectorID = sectorId

    End Sub

    Private Sub frmSectorPerf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim myTable As New DataTable

        myTable = populate_grid()
        GridControl1.DataSource = myTable
        ' Sizing runs after binding so column widths fit the loaded rows.
        GridView1.BestFitColumns()
    End Sub

    Function populate_grid() As DataTable

        Using myPlayerConnection As New SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
            Dim dt As New DataTable

            Dim Sql As String

            myPlayerConnection.Open()

            ' The aliases become the DataTable column names, and the grid shows them as headers.
            Sql = "SELECT SRStatus as 'Status', SRFrom as 'From', SRTo AS 'To', SRDistance as 'Distance NM', " & _
                  "SRDepart As 'ATD', SRArrive as 'ATA', SRFleetDesc as 'Aircraft', SRPilot1 As 'Pilot', " & _
                  "SRTotalIncome as 'Total Sales', SRPaxEcon as 'Economy', SRPaxPrem as 'Premium', " & _
                  "SRPaxBus as 'Business', SRPaxFirst as 'First' " & _
                  "FROM SectorResult WHERE SRSectorId = @id " & _
                  "ORDER BY SRDepart ASC;"

            Using cmd As New SQLiteCommand(Sql, myPlayerConnection)
                cmd.Parameters.AddWithValue("@id", mySectorID)

                ' CloseConnection shuts the connection once the reader is disposed.
                Using reader As SQLiteDataReader = cmd.ExecuteReader(CommandBehavior.CloseConnection)
                    dt.Load(reader)
                End Using
            End Using
            ' The rows were copied into dt, so it stays usable after the connection is gone.
            Return dt

        End Using

    End Function


End Class
