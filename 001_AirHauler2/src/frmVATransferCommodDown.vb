' Moves a quantity of one commodity out of a virtual-airline base's stock, either into the base
' storage area or onto a grounded aircraft at the same airport. The constructor fixes the airport
' and commodity. Load reads the stock and builds the destination list. Each change of destination
' recomputes the spin editor's limit from stock and free space. The transfer button maps the
' chosen item back to a base flag or fleet id before calling the transfer routine.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class frmVATransferCommodDown

    ''' <summary>
    ''' Parallel to the combo items. Slot 0 is a marker: -1 means item 0 is the base storage area, 0
    ''' means there is no base item. Fleet ids follow from slot 1.
    ''' </summary>
    Private storageList(0) As Integer
    Private myICAO As String = ""
    Private myCommodId As Integer = 0
    Private itemPrice As Double = 0
    Private QuantityAvailable As Double = 0
    Private StorageAvailable As Double = 0
    Private skillMod As Double = 0

    Sub New(ByVal ICAO As String, ByVal CommodId As Integer)

        InitializeComponent()
        myICAO = ICAO
        myCommodId = CommodId
        itemPrice = commod_Get_Price(myCommodId, myICAO)

    End Sub


    Private Sub frmVATransferCommodDown_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Dim myAirport = New Airport(myICAO)

        ' Stock must be read before the storage list is filled, because selecting the first item
        ' triggers update_storage_available, which compares against QuantityAvailable.
        QuantityAvailable = VA_getCommodStockAtBase(myICAO, myCommodId)
        lblAvailQuant.Text = QuantityAvailable.ToString

        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable

        populate_storage_list()

        SpinEdit1.Focus()

    End Sub

    Public Sub populate_storage_list()
        'Sub called during Load which populates the combobox for airport storage and aircraft available
        Dim numAircraft As Integer = 1
        Dim tmpSQLite As SQLiteConnection
        Dim tmpCommand As SQLiteCommand
        Dim dataReader As SQLiteDataReader
        Dim reportStr As String


        cboDeliverTo.Properties.Items.Clear()

        ' Only an owned base offers its storage area as a destination, so the marker in slot 0
        ' records whether combo indices are shifted by that extra item.
        If Base_check_base_owned(myICAO, False) Then
            cboDeliverTo.Properties.Items.Add("Base Storage Area")
            ReDim storageList(0)
            storageList(0) = -1
        Else
            ReDim storageList(0)
            storageList(0) = 0
        End If

        'Open fleets in ICAO and load these.
        tmpSQLite = New SQLiteConnection(myPlayerConnectionString)
        tmpSQLite.Open()

        ' Only aircraft parked at this airport and not currently flying can receive cargo.
        tmpCommand = New SQLiteCommand("SELECT FleetId, FleetDesc, FleetRegistry FROM Fleet WHERE FleetLocation = :FleetLocation AND FleetIsFlying = 0", tmpSQLite)
        tmpCommand.Parameters.AddWithValue("FleetLocation", myICAO)

        dataReader = tmpCommand.ExecuteReader
        Do While dataReader.Read
            ' The array grows one slot per fleet, keeping combo item n aligned with storageList(n)
            ' when the base item is present.
            ReDim Preserve storageList(numAircraft)
            storageList(numAircraft) = dataReader("FleetId")
            reportStr = dataReader("FleetDesc")
            ' The registry is appended only when it is neither null nor empty, e.g. "desc(REG)".
            If Not IsDBNull(dataReader("FleetRegistry")) Then
                If dataReader("FleetRegistry") <> "" Then
                    reportStr = reportStr & "(" & dataReader("FleetRegistry") & ")"
                End If
            End If

            cboDeliverTo.Properties.Items.Add(reportStr)

            numAircraft += 1
        Loop
        dataReader.Close()
        tmpSQLite.Close()

        ' Clearing the items reset the selection, so choosing index 0 fires the change handler and
        ' sets the initial limits.
        cboDeliverTo.SelectedIndex = 0

    End Sub

    Public Sub update_storage_available()
        'Sub called when combobox index changed which sets labels etc regarding space available on the aircraft or at base.

        Dim cboIndex As Integer = 0

        cboIndex = cboDeliverTo.SelectedIndex

        'setup variables
        Dim isBase As Boolean = False
        Dim fleetId As Integer = 0
        ' With the base item present, combo index 2 reads storageList(2). Without it, combo index
        ' 0 reads storageList(1), skipping the marker slot.
        If storageList(0) = -1 Then
            If cboIndex = 0 Then
                isBase = True
            Else
                fleetId = storageList(cboIndex)
            End If
        Else
            fleetId = storageList(cboIndex + 1)
        End If

        If isBase Then
            lblFreeSpace.Text = base_get_avail_commod_storage(myICAO) & " lbs Storage Available"
            StorageAvailable = base_get_avail_commod_storage(myICAO)
        Else
            lblFreeSpace.Text = fleet_Get_Cargo_Capacity(fleetId) & " lbs Available"
            StorageAvailable = fleet_Get_Cargo_Capacity(fleetId)
        End If

        ' The limit is the smaller of stock and free space, e.g. 500 in stock and 300 lbs free
        ' gives a maximum of 300.
        If QuantityAvailable > StorageAvailable Then
            SpinEdit1.Properties.MaxValue = StorageAvailable
        Else
            SpinEdit1.Properties.MaxValue = QuantityAvailable
        End If

        ' With no free space the quantity is forced to 0 and the transfer button is disabled.
        If StorageAvailable <= 0 Then
            SpinEdit1.Properties.MaxValue = 0
            StorageAvailable = 0
            SimpleButton1.Enabled = False
        Else
            SimpleButton1.Enabled = True
        End If

    End Sub

    Private Sub SpinEdit1_ButtonClick(sender As Object, e As ButtonPressedEventArgs) Handles SpinEdit1.ButtonClick
        'sub called when max is clicked which sets quantity to the max value
        Dim qty As Double = QuantityAvailable

        ' Applies the same smaller-of rule as update_storage_available, so the value never exceeds
        ' the editor's maximum.
        If qty > StorageAvailable Then
            qty = StorageAvailable
        End If

        SpinEdit1.Value = qty
    End Sub


    Private Sub cboDeliverTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliverTo.SelectedIndexChanged
        update_storage_available()
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click

        ' A zero quantity does nothing. The index mapping below repeats the one in
        ' update_storage_available.
        If SpinEdit1.Value = 0 Then Exit Sub

        Dim cboIndex As Integer = 0

        cboIndex = cboDeliverTo.SelectedIndex

        'setup variables
        Dim isBase As Boolean = False
        Dim fleetId As Integer = 0
        If storageList(0) = -1 Then
            If cboIndex = 0 Then
                isBase = True
            Else
                fleetId = storageList(cboIndex)
            End If
        Else
            fleetId = storageList(cboIndex + 1)
        End If

        'Proceed with the movement.
        If VA_transfer_commod_down(Convert.ToDouble(SpinEdit1.Value), myICAO, myCommodId, isBase, fleetId) Then
            ' The bases screen's stock list is refreshed only when it is open.
            If isMyBasesOpen Then
                myBases.populate_stock("")
            End If

            XtraMessageBox.Show("Commodities Transferred!!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Setting DialogResult closes a modally shown form. After a failed transfer the form
            ' stays open.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Else
        End If

    End Sub
End Class
