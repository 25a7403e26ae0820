Imports Devart.Data.SQLite

''' <summary>
''' The items database: every commodity that airport markets trade and factories make or use,
''' that is the company's CargoType rows of tier 1 and up (tier 0 is job-only cargo such as mail).
''' Selecting an item shows its picture and description, what one unit is made from and what it
''' goes into.
''' </summary>
Public Class frmItemDatabase

    Dim myItemTable As New DataTable

    Private Sub frmItemDatabase_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set on load and cleared in FormClosed, so it says whether this form is open.
        isMyItemDataOpen = True

        setup_tables()
        populate_items()
    End Sub

    Private Sub frmItemDatabase_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        isMyItemDataOpen = False
    End Sub

    ''' <summary>
    ''' Call this only once per form, since adding a column name that already exists throws.
    ''' </summary>
    Sub setup_tables()
        With myItemTable
            .Columns.Add("Id", GetType(Integer))
            .Columns.Add("Item")
            .Columns.Add("Tier", GetType(Integer))
            .Columns.Add("Weight/Unit (lbs)", GetType(Double))
            .Columns.Add("Nominal Cost", GetType(Double))
        End With
        GridControl1.DataSource = myItemTable
        GridView1.Columns("Id").Visible = False
        GridView1.Columns("Nominal Cost").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        GridView1.Columns("Nominal Cost").DisplayFormat.FormatString = "c2"
    End Sub

    ''' <summary>
    ''' Raw goods first, then the made goods tier by tier, each tier in name order.
    ''' </summary>
    Public Sub populate_items()
        myItemTable.Rows.Clear()

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCmd As New SQLiteCommand("SELECT CargoTypeId, CargoTypeDesc, CargoTypeTier, CargoTypeWeightPerUnit, CargoTypeNominalCost FROM CargoType WHERE CargoTypeTier > 0 ORDER BY CargoTypeTier, CargoTypeDesc", myConn)
        Dim dr As SQLiteDataReader = myCmd.ExecuteReader

        Do While dr.Read
            Dim myrow As DataRow = myItemTable.NewRow
            myrow("Id") = dr("CargoTypeId")
            myrow("Item") = dr("CargoTypeDesc")
            myrow("Tier") = dr("CargoTypeTier")
            myrow("Weight/Unit (lbs)") = dr("CargoTypeWeightPerUnit")
            myrow("Nominal Cost") = dr("CargoTypeNominalCost")
            myItemTable.Rows.Add(myrow)
        Loop
        dr.Close()
        myConn.Close()

        GridView1.BestFitColumns()
        populate_item_details(GridView1.GetFocusedRowCellValue("Id"))
    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        populate_item_details(GridView1.GetFocusedRowCellValue("Id"))
    End Sub

    ''' <summary>
    ''' An empty grid gives Nothing for the focused Id, which converts to 0 and clears the pane.
    ''' </summary>
    Sub populate_item_details(ByVal myId As Integer)
        If myId = 0 Then
            txtDetails.Text = ""
            PictureEdit1.Image = Nothing
            Exit Sub
        End If

        Dim myCommod As New Commod(myId, "")
        Dim mystring As String = myCommod.Desc & " (Tier " & myCommod.Tier.ToString & ")"
        mystring = mystring & vbNewLine & fn_GetCargoVerboseForId(myId)
        mystring = mystring & vbNewLine & vbNewLine

        Dim myComponents As String = myCommod.get_component_list()
        If myComponents = "" Then
            mystring = mystring & "Made from: not made in factories"
        Else
            mystring = mystring & "Made from (per unit): " & myComponents
            mystring = mystring & vbNewLine & "Made per production cycle: " & myCommod.RecipeNumPerCycle.ToString
        End If
        mystring = mystring & vbNewLine & vbNewLine

        Dim myConn As New SQLiteConnection(myPlayerConnectionString)
        myConn.Open()

        Dim myCmd As New SQLiteCommand("SELECT CargoTypeImage FROM CargoType WHERE CargoTypeId = @id", myConn)
        myCmd.Parameters.AddWithValue("@id", myId)
        PictureEdit1.Image = BlobToImage(myCmd.ExecuteScalar())

        ' A recipe lists one component id per unit needed ("79,79,80"), so an item goes into every
        ' recipe that names its id.
        Dim myUsedIn As String = ""
        myCmd.Parameters.Clear()
        myCmd.CommandText = "SELECT CargoTypeDesc, CargoTypeRecipe FROM CargoType WHERE CargoTypeRecipe IS NOT NULL ORDER BY CargoTypeDesc"
        Dim dr As SQLiteDataReader = myCmd.ExecuteReader
        Do While dr.Read
            For Each myItem As String In Split(dr("CargoTypeRecipe").ToString, ",")
                If Trim(myItem) = myId.ToString Then
                    If myUsedIn <> "" Then myUsedIn = myUsedIn & ", "
                    myUsedIn = myUsedIn & dr("CargoTypeDesc")
                    Exit For
                End If
            Next
        Loop
        dr.Close()
        myConn.Close()

        If myUsedIn = "" Then
            mystring = mystring & "Used to make: nothing"
        Else
            mystring = mystring & "Used to make: " & myUsedIn
        End If

        txtDetails.Text = mystring
    End Sub

End Class
