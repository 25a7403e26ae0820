' Provides a dialog for adding a custom airport or editing an existing one. The constructor stores
' an id and an ICAO code. On load, a positive id fills the fields from an Airport built from that
' code. The apply button requires every field. When the id is zero, it queries the Airport table
' and refuses an ICAO that is already there. It then copies the entered values into an Airport,
' flags it as custom, saves it and sets the dialog result to OK.
Imports System.Drawing
Imports DevExpress.XtraEditors
Imports System.Windows.Forms
Imports Devart.Data
Imports Devart.Data.SQLite

Public Class frmAddCustomAirport
    ''' <summary>
    ''' Zero means a new airport is being added and a positive value means an existing one is being
    ''' edited; both the load handler and the duplicate check branch on this.
    ''' </summary>
    Dim myId As Integer = 0
    ''' <summary>
    ''' ICAO code used to load the existing airport's values when myId is positive.
    ''' </summary>
    Dim myICAO As String = ""

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' Apply Edits
        If txtICAO.Text = "" Then
            MessageBox("You must enter an ICAO code for this airport!", "No ICAO code!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf txtName.Text = "" Or txtCity.Text = "" Or txtRegion.Text = "" Or txtCountry.Text = "" Or txtState.Text = "" Or txtLat.Text = "" Or txtLon.Text = "" Or txtAlt.Text = "" Or txtRunways.Text = "" Or txtLongest.Text = "" Then
            MessageBox("You have one or more blank fields!  All fields are mandatory!!!", "Missing Airport Data!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            Dim doEdits As Boolean = False
            ' ------------------------
            ' If this is a new record, make sure there is no record already in the database.
            If myId = 0 Then
                ' We are adding a record - verify the Record does not already exist
                Dim conn As New SQLiteConnection(myStaticConnectionString)
                conn.Open()
                ' Parameterized lookup on the typed code; any returned row means the airport is
                ' already stored.
                Dim cmd As New SQLiteCommand("SELECT AirportICAO FROM Airport WHERE AirportICAO = @icao", conn)
                cmd.Parameters.AddWithValue("@icao", txtICAO.Text)
                Dim rdr As SQLiteDataReader = cmd.ExecuteReader
                ' On a duplicate the reader and connection are closed before leaving, so nothing
                ' is saved.
                If rdr.HasRows Then
                    Dim myresult As DialogResult = XtraMessageBox.Show("An Airport Record already exists for " & txtICAO.Text & ".  You cannot add a Custom entry for an airport that already exists!", "Airport Already in Database!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    rdr.Close()
                    conn.Close()
                    Exit Sub
                End If
                rdr.Close()
                conn.Close()
            End If
            ' --------------------------
            If doEdits = True Then Exit Sub
            ' GO AHEAD WITH THE DATA EDIT
            Dim myAirport As New Airport(txtICAO.Text)
            With myAirport
                .ICAO = txtICAO.Text
                .Name = txtName.Text
                .City = txtCity.Text
                .Region = txtRegion.Text
                .State = txtState.Text
                .Country = txtCountry.Text
                ' Numeric fields are assigned only when the text parses; for example "abc" in
                ' txtLat leaves Lat at whatever the Airport already held.
                If IsNumeric(txtLat.Text) Then .Lat = CDbl(txtLat.Text)
                If IsNumeric(txtLon.Text) Then .Lon = CDbl(txtLon.Text)
                If IsNumeric(txtAlt.Text) Then .Alt = CDbl(txtAlt.Text)
                If IsNumeric(txtRunways.Text) Then .Runways = CInt(txtRunways.Text)
                If IsNumeric(txtLongest.Text) Then .LongestRunway = CInt(txtLongest.Text)
                ' Marks the record as user-added rather than default airport data.
                .IsDefault = False
                .IsCustom = True
            End With
            myAirport.Save()

            ' Setting DialogResult tells the code that opened this form that the save went
            ' through.
            Me.DialogResult = DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Callers pass 0 to add, or the record id and its ICAO code to edit.
    ''' </summary>
    Public Sub New(id As Integer, icao As String)
        InitializeComponent()
        myId = id
        myICAO = icao
    End Sub

    Private Sub frmAddCustomAirport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Populate the FORM with values if this is a CURRENT AIRPORT
        If myId > 0 Then
            Dim myAirport As New Airport(myICAO)
            With myAirport
                txtICAO.Text = .ICAO
                txtName.Text = .Name
                txtCity.Text = .City
                txtRegion.Text = .Region
                txtState.Text = .State
                txtCountry.Text = .Country
                ' ToString and the later CDbl both follow the current culture, so displayed
                ' numbers parse back the same way on save.
                txtLat.Text = .Lat.ToString
                txtLon.Text = .Lon.ToString
                txtAlt.Text = .Alt.ToString
                txtRunways.Text = .Runways.ToString
                txtLongest.Text = .LongestRunway.ToString
            End With
        End If
    End Sub

    Private Sub txtRunways_EditValueChanged(sender As Object, e As EventArgs) Handles txtRunways.EditValueChanged

    End Sub
End Class
