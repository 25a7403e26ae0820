''' <summary>
''' Lists aircraft from the static database in a grid and shows the picture and specifications of
''' the focused aircraft. On load, the table adapter gets the static connection string and fills the
''' dataset. When the constructor asked for defaults only, the grid shows just the default aircraft.
''' Each focus change stores the row's id and runs a separate query on that aircraft to build a text
''' summary. Callers read the last focused id through Get_AircraftId, and closing the form closes
''' the adapter's connection.
''' </summary>
Public Class frmSDAircraftChooser
    ''' <summary>
    ''' Id of the most recently focused grid row; it stays 0 until the grid raises its first focus
    ''' change.
    ''' </summary>
    Private currentid As Integer = 0
    Private Sub frmSDAircraftChooser_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing


        Me.AircraftTableAdapter.Connection.Close()


    End Sub

    Private Sub frmSDAircraftChooser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populate_aircraft()


    End Sub
    ''' <summary>
    ''' Set once by the constructor and read by populate_aircraft to decide whether to filter the
    ''' grid.
    ''' </summary>
    Private defaultOnly As Boolean = False

    Sub New(Optional showDefaultOnly As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        defaultOnly = showDefaultOnly
    End Sub
    Sub populate_aircraft()


        ' Fill uses this connection string, so it has to be set before the Fill call below.
        Me.AircraftTableAdapter.Connection.ConnectionString = myStaticConnectionString


        If defaultOnly Then
            ' The filter is on the binding source, so the filled table still holds every aircraft
            ' and only the shown rows need a nonzero AircraftIsDefault.
            Me.AircraftBindingSource.Filter = "AircraftIsDefault <> 0"
        End If
        Me.AircraftTableAdapter.Fill(Me.StaticDataSet.Aircraft)


    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        ' The same cell is read twice: once converted for Get_AircraftId, and once passed
        ' unconverted to the details query.
        currentid = CInt(GridView1.GetFocusedRowCellValue("AircraftId"))

        populate_aircraft_details(GridView1.GetFocusedRowCellValue("AircraftId"))


    End Sub

    Sub populate_aircraft_details(ByVal myid As Object)

        Me.PictureEdit1.Image = aircraft_Get_image(CInt(myid))


        Dim my_info As String = ""

        Dim con2 As New Devart.Data.SQLite.SQLiteConnection(Module_Setup_Environment.myStaticConnectionString)

        con2.Open()
        ' The id is bound as the named parameter :AircraftId instead of being concatenated into
        ' the SQL.
        Dim oComm_sql As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftId = :AircraftId", con2)
        oComm_sql.Parameters.AddWithValue("AircraftId", myid)


        Dim Rs As Devart.Data.SQLite.SQLiteDataReader = oComm_sql.ExecuteReader
        Rs.Read()

        my_info = "Aircraft: " & Rs.Item("AircraftTitle")
        my_info = my_info & vbCrLf
        my_info = my_info & "Manufacturer: " & Rs.Item("AircraftManufacturer")
        my_info = my_info & vbCrLf
        my_info = my_info & "Type: " & Rs.Item("AircraftType")
        my_info = my_info & vbCrLf
        my_info = my_info & "Color Scheme: " & Rs.Item("AircraftUIVar")
        my_info = my_info & vbCrLf
        my_info = my_info & vbCrLf
        my_info = my_info & "Cruise Speed: " & Rs.Item("AircraftCruiseSpeed") & " kts"
        my_info = my_info & vbCrLf
        ' CInt rounds the weights to whole pounds, so 1234.6 becomes 1235.
        my_info = my_info & "MTOW: " & CInt(Rs.Item("AircraftMaxWeight")) & " lbs"
        my_info = my_info & vbCrLf
        my_info = my_info & "Empty Weight: " & CInt(Rs.Item("AircraftEmptyWeight")) & " lbs"
        my_info = my_info & vbCrLf
        my_info = my_info & "Cargo Capacity: " & CInt(Rs.Item("AircraftTotalCargoCapacity")) & " lbs"
        my_info = my_info & vbCrLf
        my_info = my_info & vbCrLf

        ' FormatCurrency formats the cost with the current culture's currency settings.
        my_info = my_info & "Cost New: " & FormatCurrency(Rs.Item("AircraftCostNew"))

        Rs.Close()


        Me.MemoEdit1.Text = my_info

        con2.Close()
        con2 = Nothing
        oComm_sql = Nothing


    End Sub

    ''' <summary>
    ''' Returns currentid boxed as Object.
    ''' </summary>
    Public Function Get_AircraftId() As Object

        Return currentid


    End Function

    Private Sub btnBuy_Click(sender As Object, e As EventArgs) Handles btnBuy.Click

    End Sub
End Class
