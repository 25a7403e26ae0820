''' <summary>
''' A dialog for supplying the commodity a mission asks for at the mission's end airport, from owned
''' base storage there or from a parked aircraft carrying free cargo of that commodity.
''' populate_storage_list fills cboDeliverTo and the parallel storageList array, then calls
''' update_quantity_Available. That method limits SpinEdit1 to the smaller of the chosen source's
''' stock and the mission quantity. The supply button re-checks stock and sells through sell_commod
''' at the mission's price. It then checks the mission for completion, deletes a finished mission
''' and credits the pilot, and rebuilds the list.
''' </summary>
Public Class frmMissionSupplyGoods
    ''' <summary>
    ''' Index i of storageList matches item i of cboDeliverTo: -1 is base storage, a positive value
    ''' is a FleetId, and 0 means there is no source.
    ''' </summary>
    Private storageList(0) As Integer
    Private myICAO As String = ""
    Private myCommodId As Integer = 0
    Private myMissionId As Integer = 0
    Private itemPrice As Double
    ''' <summary>
    ''' Stock of the currently selected source, used as the upper bound of SpinEdit1.
    ''' </summary>
    Private QuantityAvailable As Double


    Public Sub New(ByVal MissionId As Integer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        myMissionId = MissionId
    End Sub

    Private Sub frmMissionSupplyGoods_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim objMission As New Mission(myMissionId)
        myCommodId = objMission.Commodity
        myICAO = objMission.EndICAO

        ' This first bound uses the airport stock query with its flag set to True.
        ' populate_storage_list then replaces it through update_quantity_Available for the
        ' selected source.
        QuantityAvailable = get_quantity_available()

        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable

        MemoEdit1.Text = objMission.Description

        lblAmountRequired.Text = objMission.MissionQuantity

        populate_storage_list()
    End Sub

    Sub populate_storage_list()
        Dim objMission As New Mission(myMissionId)
        lblAmountRequired.Text = objMission.MissionQuantity

        Dim i As Integer = 0
        cboDeliverTo.Properties.Items.Clear()

        Dim staticConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        staticConnection.Open()

        Dim dataCommand As Devart.Data.SQLite.SQLiteCommand
        Dim dataReader As Devart.Data.SQLite.SQLiteDataReader
        Dim playerConnection As Devart.Data.SQLite.SQLiteConnection
        Dim playerCommand As Devart.Data.SQLite.SQLiteCommand

        ' With an owned base, base storage takes index 0 and aircraft start at index 1. Otherwise
        ' index 0 holds a 0 placeholder, which the first aircraft found overwrites.
        If Base_check_base_owned(myICAO, False) = True Then
            Dim stock As Double = commod_Get_owned_stock_at_airport(myCommodId, myICAO, False, 0)

            cboDeliverTo.Properties.Items.Add("Base Storage Area (" & stock.ToString & ")")
            ReDim storageList(0)
            storageList(0) = -1
            i = 1
        Else
            ReDim storageList(0)
            storageList(0) = 0
        End If

        'Get planes at this icao
        dataCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0", staticConnection)
        dataCommand.Parameters.AddWithValue("@icao", myICAO)
        dataReader = dataCommand.ExecuteReader()

        playerConnection = New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        playerConnection.Open()

        While dataReader.Read = True
            'Get all stuff of the required type and quantity
            playerCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT SUM(FleetCargoQuantity) AS CargoQuant FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoCommodId = @commodId AND FleetCargoJobId = 0 AND FleetCargoMissionID = 0 and FleetCargoVAJobId = 0", playerConnection)
            playerCommand.Parameters.AddWithValue("@fleetId", dataReader("FleetId"))
            playerCommand.Parameters.AddWithValue("@commodId", myCommodId)
            Dim obj As Object = playerCommand.ExecuteScalar
            If IsDBNull(obj) = False Then
                ' For example, if aircraft 12 holds two free loads of 30 and 20, the sum is 50;
                ' "Desc (50)" is added and storageList(i) becomes 12.
                If obj > 0 Then
                    'we have some
                    ReDim Preserve storageList(i)
                    storageList(i) = dataReader("FleetId")

                    Dim myPlane As New FleetAircraft(dataReader("FleetId"))
                    cboDeliverTo.Properties.Items.Add(myPlane.Desc & " (" & obj.ToString & ")")
                    i = i + 1
                End If
            End If
        End While
        dataReader.Close()
        staticConnection.Close()

        playerConnection.Close()

        cboDeliverTo.SelectedIndex = 0

        ' The explicit call refreshes the bounds even when selecting index 0 raised no change
        ' event.
        update_quantity_Available()
    End Sub

    Function get_quantity_available() As Double
        Dim qty As Double = 0
        qty = commod_Get_owned_stock_at_airport(myCommodId, myICAO, True, 0)
        Return qty
    End Function

    Private Sub cboDeliverTo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDeliverTo.SelectedIndexChanged
        update_quantity_Available()
    End Sub

    Sub update_quantity_Available()

        Dim stock As Double = 0

        If cboDeliverTo.SelectedIndex = -1 Then
            'No selection
            QuantityAvailable = 0
        Else
            ' An entry of 0 leaves stock at 0, so the spin maximum becomes 0.
            If storageList(cboDeliverTo.SelectedIndex) = -1 Then
                'Base storage
                stock = commod_Get_owned_stock_at_airport(myCommodId, myICAO, False, 0)
            ElseIf storageList(cboDeliverTo.SelectedIndex) > 0 Then
                'aircraft
                stock = commod_Get_owned_stock_at_FleetId(myCommodId, storageList(cboDeliverTo.SelectedIndex))
            Else
                'none
            End If
            QuantityAvailable = stock

            SpinEdit1.Properties.MinValue = 0
            SpinEdit1.Properties.MaxValue = QuantityAvailable

            If SpinEdit1.Value > QuantityAvailable Then SpinEdit1.Value = QuantityAvailable

            Dim objMission As New Mission(myMissionId)

            ' For example, with stock 80 and a mission needing 50, the maximum drops to 50 and any
            ' larger value is cut to 50.
            If objMission.MissionQuantity < SpinEdit1.Properties.MaxValue Then
                'dont sell more than commodity requires!
                SpinEdit1.Properties.MaxValue = objMission.MissionQuantity
            End If

            If SpinEdit1.EditValue > objMission.MissionQuantity Then
                SpinEdit1.EditValue = objMission.MissionQuantity
            End If
        End If
    End Sub

    ''' <summary>
    ''' A button on the spin editor fills in the largest amount allowed: the source stock, capped at
    ''' the mission quantity.
    ''' </summary>
    Private Sub SpinEdit1_ButtonClick(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles SpinEdit1.ButtonClick
        SpinEdit1.Properties.MinValue = 0
        SpinEdit1.Properties.MaxValue = QuantityAvailable
        SpinEdit1.Value = QuantityAvailable

        Dim objMission As New Mission(myMissionId)
        If SpinEdit1.Properties.MaxValue > objMission.MissionQuantity Then
            'dont sell more than commodity requires!
            SpinEdit1.Properties.MaxValue = objMission.MissionQuantity
        End If

        If SpinEdit1.Value > objMission.MissionQuantity Then
            SpinEdit1.Value = objMission.MissionQuantity
        End If
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        If cboDeliverTo.SelectedIndex = -1 Then Exit Sub

        Dim objMission As New Mission(myMissionId)
        ' The entered amount is capped at the mission quantity; nothing happens for zero.
        If objMission.MissionQuantity < SpinEdit1.EditValue Then SpinEdit1.EditValue = objMission.MissionQuantity

        If SpinEdit1.Value > 0 Then
            'OK 
        Else
            Exit Sub
        End If


        Dim sellFromBase As Boolean = False
        Dim qtyRequired As Double = SpinEdit1.Value
        Dim sellFrom As Integer

        If storageList(cboDeliverTo.SelectedIndex) = -1 Then
            'from base storage

            Dim stock As Double = commod_Get_owned_stock_at_airport(myCommodId, myICAO, False, 0)
            ' Stock is read again at click time, and the amount is clamped to it.
            If qtyRequired > stock Then qtyRequired = stock
            ' For base storage sellFrom is 0 and sellFromBase is True; for an aircraft sellFrom is
            ' its FleetId.
            sellFrom = 0
            sellFromBase = True
        ElseIf storageList(cboDeliverTo.SelectedIndex) > 0 Then
            'from aircraft

            Dim stock As Double = commod_Get_owned_stock_at_FleetId(myCommodId, storageList(cboDeliverTo.SelectedIndex))
            If qtyRequired > stock Then qtyRequired = stock
            sellFrom = storageList(cboDeliverTo.SelectedIndex)
            sellFromBase = False
        Else
            'none
            Exit Sub
        End If

        itemPrice = objMission.CommodityPrice


        ' The sale uses the mission's commodity price and passes the mission id.
        If sell_commod(qtyRequired, itemPrice, myCommodId, myICAO, sellFrom, sellFromBase, 0, myMissionId, 0) = True Then
            If isMyBasesOpen = True Then
                myBases.populate_stock("")
            End If

            DevExpress.XtraEditors.XtraMessageBox.Show("Commodities Supplied!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            'shouldnt fail
        End If


        ' The mission is reloaded after the sale. When its remaining MissionQuantity is zero or
        ' less, it is deleted and pilot 1's completed count is raised and saved. Setting
        ' DialogResult to OK then closes the form.
        Dim objMission2 As New Mission(myMissionId)
        mission_check_Completed(myMissionId, 1, Now, False)
        If objMission2.MissionQuantity <= 0 Then
            'done
            objMission2.Delete()
            MessageBox("Your contact has enough stock of this commodity now.", "Mission fulfilled.", MessageBoxButtons.OK, MessageBoxIcon.Information)

            Dim myPilot As New Pilot(1)
            With myPilot
                .MissionCompleted += 1
            End With
            myPilot.Save()

            Me.DialogResult = System.Windows.Forms.DialogResult.OK
        End If


        ' The source list and amounts are rebuilt, so the combo reflects stock after the sale.
        populate_storage_list()
    End Sub

    Private Sub SpinEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles SpinEdit1.EditValueChanged

    End Sub
End Class
