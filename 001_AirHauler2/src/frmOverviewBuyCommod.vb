' Runs a purchase dialog for one commodity at one airport. The constructor stores the airport and
' commodity and reads the base price. Load applies any airport discount and reads the stock on
' hand from the static database. It then lists the places the goods can be delivered to: the base
' storage area if a base is owned, plus the player's fleet aircraft parked there. Choosing a
' destination sets the spin limit to the smaller of stock and free capacity. The buy button sends
' the chosen quantity and destination to buy_commod.
Imports Devart.Data
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmOverviewBuyCommod
    ''' <summary>
    ''' Maps combo rows to destinations. Slot 0 is -1 when a base is listed as row 0, otherwise 0 as
    ''' a placeholder. Fleet ids start at slot 1, so combo row i maps to slot i with a base, or to
    ''' slot i+1 without one.
    ''' </summary>
    Private storageList(0) As Integer

    Private myICAO As String = ""
    Private myCommodId As Integer = 0
    Private itemPrice As Double = 0
    Private QuantityAvailable As Double = 0
    Private StorageAvailable As Double = 0
    Private skillMod As Double = 0

    Private Sub frmOverviewBuyCommod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ap As Airport = New Airport(myICAO)
        skillMod = ap.HasCommodBuyMod()

        If skillMod > 0 Then
            ' Takes skillMod percent off the price, e.g. 50 with a 10 mod gives 50/100*90 = 45.
            itemPrice = (itemPrice / 100) * (100 - skillMod)
            itemPrice = Math.Round(itemPrice, 2)
            Me.lblDiscount.Text = "Discount: " & CInt(skillMod) & "%"
        Else
            Me.lblDiscount.Text = ""
        End If

        ' Must be set before populate_storage_list, whose selection of row 0 fires
        ' update_storage_available, and that uses QuantityAvailable to cap the spin maximum.
        QuantityAvailable = get_quantity_available()
        Me.lblAvailable.Text = "Available: " & QuantityAvailable.ToString
        Me.lblPrice.Text = FormatCurrency(itemPrice, 2)

        SpinEdit1.Properties.MinValue = 0
        ' Provisional cap; update_storage_available narrows it once a destination is selected.
        SpinEdit1.Properties.MaxValue = CDec(QuantityAvailable)

        Dim myComm As Commod = New Commod(myCommodId, "")
        txtCommodDesc.Text = myComm.Desc
        populate_storage_list()

        'update total cost
        txtPrice.Text = FormatCurrency(itemPrice * SpinEdit1.Value, 2)
        SpinEdit1.Focus()
    End Sub

    ''' <summary>
    ''' Returns the airport's current stock of this commodity. A missing row or any database error
    ''' yields 0, so the form then offers nothing to buy.
    ''' </summary>
    Public Function get_quantity_available() As Double
        Dim quantityAVail As Double = 0
        Dim myPlayerDB As SQLite.SQLiteConnection = Nothing
        Try
            Dim dt As New DataTable
            myPlayerDB = New SQLite.SQLiteConnection(myStaticConnectionString)
            myPlayerDB.Open()
            Dim query As String = "SELECT AirportPricesStockCurrent FROM AirportPrices" & _
                            " WHERE AirportPricesICAO = :icao" & _
                            " AND AirportPricesCargoId = " & myCommodId.ToString

            Dim cmd2 As New SQLite.SQLiteCommand(query, myPlayerDB)
            cmd2.Parameters.Add(New SQLite.SQLiteParameter("icao", myICAO))
            Dim scalarResult = cmd2.ExecuteScalar
            ' With no matching row ExecuteScalar returns Nothing, which is not DBNull and converts
            ' to 0 here.
            If Not IsDBNull(scalarResult) Then quantityAVail = scalarResult

            myPlayerDB.Close()
            myPlayerDB = Nothing
        Catch ex As Exception

        Finally
            If myPlayerDB IsNot Nothing Then myPlayerDB.Close()
        End Try

        Return quantityAVail

    End Function

    ''' <summary>
    ''' Rebuilds the combo and storageList in step, so each combo row keeps the index its
    ''' storageList slot needs.
    ''' </summary>
    Public Sub populate_storage_list()

        'Clear the commodity destination combo box and populate with available
        'storage areas (base and fleet members)
        cboDeliverTo.Properties.Items.Clear()

        'check to see if there is a base
        If Base_check_base_owned(myICAO, False) Then
            cboDeliverTo.Properties.Items.Add("Base Storage Area")
            ReDim storageList(0)
            storageList(0) = -1
        Else
            ReDim storageList(0)
            storageList(0) = 0
        End If

        Dim i As Integer = 1
        ' Uses the player database, not the static one that holds prices and stock.
        Dim myPlayerDB As New SQLite.SQLiteConnection(myPlayerConnectionString)
        Dim SQL As String
        Dim cmd As SQLite.SQLiteCommand
        Dim myReader As SQLite.SQLiteDataReader = Nothing

        myPlayerDB.Open()
        Try

            SQL = "SELECT FleetId, FleetDesc, FleetRegistry" & _
                " FROM Fleet WHERE FleetLocation = :icao AND FleetIsFlying = 0"

            cmd = New SQLite.SQLiteCommand(SQL, myPlayerDB)
            cmd.Parameters.Add(New SQLite.SQLiteParameter("icao", myICAO))
            myReader = cmd.ExecuteReader

            While myReader.Read
                ReDim Preserve storageList(i)
                storageList(i) = myReader("FleetId")
                Dim str As String = myReader("FleetDesc")
                If Not IsDBNull(myReader("FleetRegistry")) Then
                    If myReader("FleetRegistry") <> "" Then
                        ' Appends a non-empty registry in parentheses with no space, e.g.
                        ' "Desc(REG)".
                        str = str & "(" & myReader("FleetRegistry") & ")"
                    End If
                End If
                cboDeliverTo.Properties.Items.Add(str)
                i = i + 1
            End While

        Finally
            If myReader IsNot Nothing Then myReader.Close()
            myPlayerDB.Close()
        End Try

        'set first item
        cboDeliverTo.SelectedIndex = 0

    End Sub

    Public Sub update_storage_available()
        Dim cboIndex As Integer = 0
        cboIndex = cboDeliverTo.SelectedIndex

        'if option = 0, then determinstorage is base storage
        Dim baseStorage As Boolean = False
        Dim fleetId As Integer = 0
        ' Same row-to-destination mapping as in SimpleButton1_Click; a change to one must be made
        ' to both.
        If storageList(0) = -1 Then
            If cboIndex = 0 Then
                baseStorage = True
            Else
                fleetId = storageList(cboIndex)
            End If
        Else
            fleetId = storageList(cboIndex + 1)
        End If

        If baseStorage Then
            Me.lblFreeSpace.Text = base_get_avail_commod_storage(myICAO) & " lbs Storage"
            ' StorageAvailable is in lbs and is compared with QuantityAvailable directly below.
            StorageAvailable = base_get_avail_commod_storage(myICAO)
        Else
            Me.lblFreeSpace.Text = fleet_Get_Cargo_Capacity(fleetId) & " lbs Storage"
            StorageAvailable = fleet_Get_Cargo_Capacity(fleetId)
        End If

        'check spinedit max
        If QuantityAvailable > StorageAvailable Then
            SpinEdit1.Properties.MaxValue = StorageAvailable
        Else
            SpinEdit1.Properties.MaxValue = QuantityAvailable
        End If

        ' With no free space the purchase button is disabled so nothing can be bought for this
        ' destination.
        If StorageAvailable <= 0 Then
            StorageAvailable = 0
            SpinEdit1.Properties.MaxValue = 0
            SimpleButton1.Enabled = False
        Else
            SimpleButton1.Enabled = True
        End If

    End Sub

    Sub New(ByVal ICAO As String, ByVal CommodId As Integer)
        InitializeComponent()
        myICAO = ICAO
        myCommodId = CommodId
        ' Reads the undiscounted price; Load applies any discount after the form is built.
        itemPrice = commod_Get_Price(myCommodId, myICAO)

    End Sub

    ''' <summary>
    ''' Fills the spin with the largest amount that both the stock and the chosen storage allow.
    ''' </summary>
    Private Sub SpinEdit1_ButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs) Handles SpinEdit1.ButtonClick

        'set to max ammount available at storage area
        Dim itemAmount As Double = QuantityAvailable
        If itemAmount > StorageAvailable Then
            itemAmount = StorageAvailable
        End If

        SpinEdit1.Value = itemAmount

    End Sub

    Private Sub SpinEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        'update total cost
        txtPrice.Text = FormatCurrency(itemPrice * SpinEdit1.Value, 2)
    End Sub

    Private Sub cboDeliverTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDeliverTo.SelectedIndexChanged
        update_storage_available()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        ' A zero quantity is ignored, and the dialog stays open.
        If SpinEdit1.Value = 0 Then
            Exit Sub
        End If

        'Buy commodities
        Dim cboIndex As Integer = 0
        cboIndex = cboDeliverTo.SelectedIndex

        'if option = 0, then determinstorage is base storage
        Dim baseStorage As Boolean = False
        Dim fleetId As Integer = 0
        If storageList(0) = -1 Then
            If cboIndex = 0 Then
                baseStorage = True
            Else
                fleetId = storageList(cboIndex)
            End If
        Else
            fleetId = storageList(cboIndex + 1)
        End If

        ' On success the open bases form refreshes its stock list, and setting DialogResult closes
        ' the dialog. On failure nothing more happens here and the form stays open.
        If buy_commod(SpinEdit1.Value, myICAO, myCommodId, baseStorage, fleetId) Then

            'refresh base form
            If isMyBasesOpen Then
                myBases.populate_stock("")
            End If

            XtraMessageBox.Show("Commodities Purchased!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else

        End If

    End Sub

End Class
