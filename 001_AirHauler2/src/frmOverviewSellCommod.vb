' Sells a chosen quantity of one commodity at one airport, drawing it from either base storage or
' an aircraft parked there. The constructor stores the airport, commodity and optional base cargo
' id and fetches a starting price, and the Load handler adjusts that price and fills the source
' list. storageList runs parallel to the cboDeliverTo items, so the selection, quantity and sell
' handlers all read it by the combo's index. Choosing a source resets the spin editor's limits,
' and the sell button clamps the quantity to current stock before calling sell_commod.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class frmOverviewSellCommod
    ''' <summary>
    ''' Holds one entry per combo item: -1 for base storage, a fleet id for an aircraft, or a 0
    ''' placeholder when there is no base and no aircraft has stock.
    ''' </summary>
    Dim storageList(0) As Integer
    Dim myICAO As String = ""
    Dim myCommodId As Integer = 0
    Dim myBaseCargoId As Integer = 0
    Dim itemPrice As Double
    Dim QuantityAvailable As Double
    ''' <summary>
    ''' Percentage bonus applied to the unit price when positive.
    ''' </summary>
    Dim skillMod As Double = 0

    Private Sub frmOverviewSellCommod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myAirport As New Airport(myICAO)
        skillMod = myAirport.HasCommodSellMod
        QuantityAvailable = get_quantity_available()
        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable
        Dim myCommod As New Commod(myCommodId, "")
        txtCommodDesc.Text = myCommod.Desc
        populate_storage_list()

        ' When this check returns True, the bonus is dropped, and a positive value from the
        ' lowest-price lookup replaces the constructor's price.
        If Commod_Check_Owned_Stock_At_Airport_By_ICAO(myCommodId, myICAO, True, 0) = True Then
            skillMod = 0
            Dim tmpPrice As Double = Commod_Check_Lowest_At_Airport_By_ICAO(myCommodId, myICAO, True, 0)
            If tmpPrice > 0 Then
                itemPrice = tmpPrice
            End If
        End If
        If skillMod > 0 Then
            ' Raises the price by skillMod percent, e.g. 50 with skillMod 10 gives 50 / 100 * 110
            ' = 55.00.
            itemPrice = (itemPrice / 100) * (100 + skillMod)
            itemPrice = Math.Round(itemPrice, 2)
            lblDiscount.Text = "Bonus: " & CInt(skillMod) & "%"
        Else
            lblDiscount.Text = ""
        End If
        lblPrice.Text = FormatCurrency(itemPrice, 2)
        ' The total is the unit price times the spin editor's current quantity.
        txtPrice.Text = FormatCurrency(itemPrice * Convert.ToDouble(SpinEdit1.Value), 2)
    End Sub
    Sub New(ByVal ICAO As String, ByVal CommodId As Integer, Optional BaseCargoId As Integer = 0)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Me.myICAO = ICAO
        Me.myCommodId = CommodId
        myBaseCargoId = BaseCargoId
        ' This price is only a starting value, since the Load handler may replace or raise it.
        Me.itemPrice = Commod_Get_Price(myCommodId, myICAO)

    End Sub

    Public Function get_quantity_available() As Double
        Dim quantity As Double = 0
        quantity = Commod_Get_Owned_Stock_At_Airport(myCommodId, myICAO, True, 0)
        Return quantity
    End Function

    Sub populate_storage_list()
        Dim loopvar As Integer = 0
        cboDeliverTo.Properties.Items.Clear()
        Dim conn As New SQLiteConnection(myPlayerConnectionString)
        conn.Open()
        Dim comm As SQLiteCommand
        Dim Reader As SQLiteDataReader
        Dim conn2 As SQLiteConnection
        ' With an owned base, combo index 0 maps to -1 and aircraft start at index 1; otherwise
        ' the 0 placeholder is overwritten by the first aircraft found, keeping indexes aligned.
        If Base_check_base_owned(myICAO, False) Then
            Dim baseQuant As Double = Commod_Get_Owned_Stock_At_Airport(myCommodId, myICAO, False, 0)
            cboDeliverTo.Properties.Items.Add("Base Storage Area (" & baseQuant.ToString & ")")
            ReDim storageList(0)
            storageList(0) = -1
            loopvar = 1
        Else
            ReDim storageList(0)
            storageList(0) = 0
        End If
        ' Lists only aircraft located at this airport that are not flying.
        comm = New SQLiteCommand("SELECT FleetId, FleetDesc, FleetRegistry FROM Fleet WHERE FleetLocation = :ICAO AND FleetIsFlying = 0", conn)
        comm.Parameters.AddWithValue("ICAO", myICAO)
        Reader = comm.ExecuteReader
        Dim fleetQuant As Object
        conn2 = New SQLiteConnection(myPlayerConnectionString)
        conn2.Open()
        Dim comm2 As SQLiteCommand
        While Reader.Read
            ' Runs on a second connection while the fleet reader on conn is still open, and sums
            ' only cargo not tied to a job, mission or VA job.
            comm2 = New SQLiteCommand("SELECT SUM(FleetCargoQuantity) AS CargoQuant FROM FleetCargo WHERE FleetCargoFleetId = " & Reader("FleetId").ToString & " AND FleetCargoCommodId = " & myCommodId.ToString & " AND FleetCargoJobId = 0 AND FleetCargoMissionID = 0 and FleetCargoVAJobId = 0", conn2)
            fleetQuant = comm2.ExecuteScalar
            ' SUM yields NULL when the aircraft holds none of this commodity, so such aircraft are
            ' skipped.
            If Not IsDBNull(fleetQuant) Then
                If fleetQuant > 0 Then
                    ' Grows storageList by one slot per added combo item so both stay the same
                    ' length.
                    ReDim Preserve storageList(loopvar)
                    storageList(loopvar) = CInt(Reader("FleetId"))
                    Dim fleetName As String = Reader("FleetDesc")
                    If Not IsDBNull(Reader("FleetRegistry")) Then
                        If Reader("FleetRegistry") <> "" Then
                            fleetName &= " (" & Reader("FleetRegistry") & ")"
                        End If
                    End If
                    cboDeliverTo.Properties.Items.Add(fleetName & " (" & fleetQuant.ToString & ")")
                    loopvar = loopvar + 1
                End If
            End If

        End While
        Reader.Close()
        conn.Close()
        conn2.Close()
        cboDeliverTo.SelectedIndex = 0
    End Sub

    Private Sub cboDeliverTo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDeliverTo.SelectedIndexChanged
        update_quantity_Available()
    End Sub

    Sub update_quantity_Available()
        Dim quantAvailable As Double = 0
        ' A 0 entry matches neither branch, leaving the available quantity at 0.
        If storageList(cboDeliverTo.SelectedIndex) = -1 Then
            quantAvailable = Commod_Get_Owned_Stock_At_Airport(myCommodId, myICAO, False, 0)
        ElseIf storageList(cboDeliverTo.SelectedIndex) > 0 Then
            quantAvailable = Commod_Get_Owned_Stock_At_FleetId(myCommodId, storageList(cboDeliverTo.SelectedIndex))
        Else
        End If
        lblQuantAvail.Text = quantAvailable.ToString & " Available"
        QuantityAvailable = quantAvailable
        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable
    End Sub

    Private Sub SpinEdit1_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SpinEdit1.ButtonClick
        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable
        ' The spin button sets the quantity to everything available at the selected source.
        SpinEdit1.Value = QuantityAvailable
    End Sub

    Private Sub SpinEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        txtPrice.Text = FormatCurrency(itemPrice * Convert.ToDouble(SpinEdit1.Value), 2)
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        ' A zero quantity sells nothing.
        If SpinEdit1.Value > 0 Then
            'OK continue!
        Else
            Exit Sub
        End If
        Dim fleetVar As Integer = 0
        Dim baseVar As Boolean = False
        Dim quantity As Double = SpinEdit1.Value
        If cboDeliverTo.SelectedIndex < 0 Then Exit Sub
        If storageList(cboDeliverTo.SelectedIndex) = -1 Then
            ' Stock is reread here, unlike update_quantity_Available, which passes 0 as the base
            ' cargo id; e.g. 12 requested with only 10 left sells 10.
            Dim quantAvailable As Double = Commod_Get_Owned_Stock_At_Airport(myCommodId, myICAO, False, myBaseCargoId)
            If quantity > quantAvailable Then quantity = quantAvailable
            fleetVar = 0
            baseVar = True
        ElseIf storageList(cboDeliverTo.SelectedIndex) > 0 Then
            Dim quantAvailable As Double = Commod_Get_Owned_Stock_At_FleetId(myCommodId, storageList(cboDeliverTo.SelectedIndex))
            If quantity > quantAvailable Then quantity = quantAvailable
            fleetVar = storageList(cboDeliverTo.SelectedIndex)
            baseVar = False
        Else
            'Jobs...
            Exit Sub
        End If

        ' On success, an open bases window is refreshed before closing with OK; on failure the
        ' dialog stays open.
        If sell_commod(quantity, itemPrice, myCommodId, myICAO, fleetVar, baseVar, 0, 0, myBaseCargoId) Then
            If isMyBasesOpen Then
                myBases.populate_stock("")
            End If
            XtraMessageBox.Show("Commodities Sold!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            'something went wrong...err..
        End If
    End Sub
End Class
