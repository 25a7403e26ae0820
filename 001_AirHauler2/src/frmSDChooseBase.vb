' Shows the active bases from the player database in a grid so the user can pick one by its ICAO
' code. On load the form defines the table columns, then populate_bases reads the Base table into
' them and binds the grid. Clicking the use-selected button stores the focused row's ICAO in
' myICAO and sets DialogResult to OK, after which the caller reads it through get_myICAO or the
' field.
Imports Devart.Data.SQLite
Imports System.ComponentModel
Public Class frmSDChooseBase
    'data table to hold resultset
    Dim myTable As DataTable = New DataTable
    Public myICAO As String

    Private Sub frmSDChooseBase_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    Private Sub frmSDChooseBase_Load(sender As Object, e As EventArgs) Handles Me.Load
        'set column definitions for tables
        With myTable
            ' The columns must exist before populate_bases runs, because it fills rows by these
            ' column names; ID is given no type.
            .Columns.Add("ID")
            .Columns.Add("ICAO", GetType(String))
            .Columns.Add("Name", GetType(String))
            .Columns.Add("City", GetType(String))
            .Columns.Add("Country", GetType(String))
        End With
        populate_bases()
    End Sub

    Public Sub populate_bases()
        'now connect to database
        Dim conn = New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim sql = "SELECT * FROM Base WHERE BaseStatus = 'Active' ORDER BY BaseICAO"
        Dim cmd = New SQLiteCommand(sql, conn)
        Dim rdr = cmd.ExecuteReader()
        ' With no active bases the table stays empty, but the grid is still bound below.
        If rdr.HasRows = True Then
            While rdr.Read()
                Dim dr As DataRow = myTable.NewRow
                dr("ID") = rdr("BaseId")
                dr("ICAO") = rdr("BaseICAO")
                dr("Name") = rdr("BaseName")
                dr("City") = rdr("BaseCity")
                dr("Country") = rdr("BaseCountry")
                myTable.Rows.Add(dr)
            End While
        End If
        conn.Close()
        GridControl1.DataSource = myTable
        ' ID stays in the data source while hidden from view.
        GridView1.Columns("ID").Visible = False
        GridView1.BestFitColumns()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub btnUseSelected_Click(sender As Object, e As EventArgs) Handles btnUseSelected.Click
        'set the variable
        myICAO = CStr(GridView1.GetFocusedRowCellValue("ICAO"))
        ' When the cell value is Nothing, the dialog stays open with no result set.
        If myICAO Is Nothing Then Return
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel leaves myICAO as it was.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Public Function get_myICAO() As String
        Return myICAO
    End Function


End Class
