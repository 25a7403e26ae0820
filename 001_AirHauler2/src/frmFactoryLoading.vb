''' <summary>
''' Lets the player move commodity stock between an airport's base storage and one factory, both
''' held in the player's SQLite database. Load fills two arrays from BaseCargo and FactoryStock.
''' Each array backs a list box row for row, so a list's SelectedIndex is used directly as an array
''' index. The move buttons pass that index and an amount to do_move_to_factory_item or
''' do_move_to_airport_item. These update or delete the source row, update or insert the target row,
''' then call populate_all to reload both arrays, both lists and the storage labels, keeping the
''' indices in step with the data.
''' </summary>
Public Class frmFactoryLoading
    Private myAirportICAO As String = ""
    Private myFactoryId As Integer = 0
    ''' <summary>
    ''' Unallocated base cargo at myAirportICAO, in the same order as ListBoxControl1; rebuilt by
    ''' populate_available_cargo after every change.
    ''' </summary>
    Private myAvailItems As BaseStockItems()
    ''' <summary>
    ''' Factory stock rows in ListBoxControl2 order; here CargoId holds a FactoryStockId, not a
    ''' BaseCargo id.
    ''' </summary>
    Private myFactoryItems As BaseStockItems()

    ''' <summary>
    ''' One stock row used by both lists. CargoId is the row key in whichever table the row was read
    ''' from, and CargoType is the commodity code used to match base rows with factory rows.
    ''' </summary>
    Structure BaseStockItems
        Dim CargoId As Integer
        Dim CargoQuantity As Double
        Dim CargoType As Integer
        Dim CargoTypeDesc As String
        Dim CargoCondition As Double
    End Structure
    ''' <summary>
    ''' Stores the airport code and factory id that the Load handler and every query read, so they
    ''' are set before the form is shown.
    ''' </summary>
    Sub New(ByVal AirportICAO As String, ByVal FactoryId As Integer)
        InitializeComponent()
        myAirportICAO = AirportICAO
        myFactoryId = FactoryId
    End Sub

    ''' <summary>
    ''' Fills the header labels, then loads both stock lists and the storage figures in the same
    ''' order that populate_all uses.
    ''' </summary>
    Private Sub frmFactoryLoading_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblBaseIcao.Text = myAirportICAO
        'get airfield name
        Dim myAirportInfo As Airport = New Airport(myAirportICAO)
        lblBaseDetails.Text = myAirportInfo.Name

        Dim fac As New clsFactory(myFactoryId)
        lblFactoryName.Text = fac.Name

        populate_available_cargo()
        populate_factory_cargo()
        populate_values()

    End Sub

    Sub populate_available_cargo()
        Dim SQLconnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        SQLconnection.Open()

        ' Only cargo with a positive quantity that is not tied to a mission or job and is not in
        ' transit counts as movable stock.
        Dim command As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoQuantity > 0 AND BaseCargoMissionId = 0 AND BaseCargoJobId = 0 AND BaseCargoInTransit = 0", SQLconnection)
        command.Parameters.AddWithValue("@icao", myAirportICAO)
        Dim SQLreader As Devart.Data.SQLite.SQLiteDataReader

        Dim count As Integer = 0
        ' Starts with a single empty element so the array is never Nothing. A query with no rows
        ' leaves that element at quantity 0, which the check below treats as an empty list.
        ReDim myAvailItems(0)
        SQLreader = command.ExecuteReader()
        Do While SQLreader.Read() = True
            ' Grows the array by one element per row; for the first row count is 0, so the
            ' placeholder element is reused.
            ReDim Preserve myAvailItems(count)
            myAvailItems(count).CargoId = SQLreader("BaseCargoId")
            myAvailItems(count).CargoQuantity = SQLreader("BaseCargoQuantity")
            myAvailItems(count).CargoType = SQLreader("BaseCargoType")
            myAvailItems(count).CargoTypeDesc = SQLreader("BaseCargoTypeDesc")
            myAvailItems(count).CargoCondition = SQLreader("BaseCargoCondition")
            count = count + 1
        Loop
        SQLconnection.Close()

        'display on listbox once populated
        ListBoxControl1.Items.Clear()
        Dim lbString As String = ""
        ' The query only returns quantities above 0, so a single element with quantity 0 can only
        ' be the placeholder, and the list is left empty.
        If myAvailItems.Length = 1 And myAvailItems(0).CargoQuantity = 0 Then
            Exit Sub
        End If
        count = 0
        ' Adds rows in array order so that list index i always refers to myAvailItems(i).
        For count = 0 To myAvailItems.Length - 1
            ListBoxControl1.Items.Add(myAvailItems(count).CargoTypeDesc & lbString & vbTab & myAvailItems(count).CargoQuantity.ToString)
        Next
    End Sub

    Sub populate_factory_cargo()
        Dim SQLconnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        SQLconnection.Open()

        ' Only factory rows holding stock above zero are loaded, matching the filter on the base
        ' list.
        Dim command As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FactoryStock WHERE FactoryStockFactoryId = @factoryId AND FactoryStockQuantity > 0", SQLconnection)
        command.Parameters.AddWithValue("@factoryId", myFactoryId)
        Dim SQLreader As Devart.Data.SQLite.SQLiteDataReader

        Dim count As Integer = 0
        ReDim myFactoryItems(0)
        SQLreader = command.ExecuteReader()
        Do While SQLreader.Read() = True
            ReDim Preserve myFactoryItems(count)
            myFactoryItems(count).CargoId = SQLreader("FactoryStockId")
            myFactoryItems(count).CargoQuantity = SQLreader("FactoryStockQuantity")
            myFactoryItems(count).CargoType = SQLreader("FactoryStockCargoItem")
            myFactoryItems(count).CargoTypeDesc = SQLreader("FactoryStockCargoDesc")
            ' No condition is read from FactoryStock, so every factory item is held at condition
            ' 100.
            myFactoryItems(count).CargoCondition = 100
            count = count + 1
        Loop
        SQLconnection.Close()

        'display on listbox once populated
        ListBoxControl2.Items.Clear()
        Dim lbString As String = ""
        ' Same empty-result test as the base list, relying on the quantity filter in the query.
        If myFactoryItems.Length = 1 And myFactoryItems(0).CargoQuantity = 0 Then
            Exit Sub
        End If
        count = 0
        For count = 0 To myFactoryItems.Length - 1
            ListBoxControl2.Items.Add(myFactoryItems(count).CargoTypeDesc & lbString & vbTab & myFactoryItems(count).CargoQuantity.ToString)
        Next
    End Sub

    ''' <summary>
    ''' Moves either the whole of a base cargo row (quantity 0) or the given amount into the
    ''' factory; myitem is the ListBoxControl1 index, with -1 meaning nothing is selected. Both
    ''' parameters are untyped, so they arrive as Object and are compared by late binding.
    ''' </summary>
    Sub do_move_to_factory_item(ByVal myitem, ByVal quantity)
        If myitem = -1 Then
            Exit Sub
        End If

        ' 0 means the whole row. For example, a 1200 lb row moved with quantity 0 becomes a 1200
        ' lb move.
        If quantity = 0 Then
            quantity = myAvailItems(myitem).CargoQuantity
        Else
            ' leave it
        End If

        Dim itemIsTotal As Boolean = True

        Dim factoryHasItem As Boolean = False
        Dim myCount As Integer = 0

        Dim myFactoryStockId As Integer

        'check if factory already has some of this commodity type for storage
        For myCount = 0 To myFactoryItems.Length - 1
            If myFactoryItems(myCount).CargoType = myAvailItems(myitem).CargoType Then
                factoryHasItem = True
                Exit For
            End If
        Next

        'get DB details
        Dim myDBconnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myDBconnection.Open()
        Dim myDBcommand As New Devart.Data.SQLite.SQLiteCommand("", myDBconnection)

        If factoryHasItem = True Then
            ' Adds to the existing FactoryStock row rather than creating a second row of the same
            ' type.
            myFactoryStockId = myFactoryItems(myCount).CargoId
            'add to factory stock
            myDBcommand.CommandText = "UPDATE FactoryStock SET FactoryStockQuantity = (FactoryStockQuantity + @quantity) WHERE FactoryStockId = @stockId"
            myDBcommand.Parameters.AddWithValue("@quantity", quantity)
            myDBcommand.Parameters.AddWithValue("@stockId", myFactoryStockId)
            myDBcommand.ExecuteNonQuery()
            myDBcommand.Parameters.Clear()
        Else
            'create new record
            Dim base As New clsFactory(myFactoryId)

            Dim mycommand As New Devart.Data.SQLite.SQLiteCommand("INSERT INTO FactoryStock (FactoryStockFactoryICAO, FactoryStockFactoryId, FactoryStockCargoItem, FactoryStockCargoDesc, FactoryStockQuantity) VALUES (@ICAO, @FactoryId, @CargoItem, @CargoDesc, @Quantity)", myDBconnection)
            mycommand.Parameters.Add("@FactoryId", Devart.Data.SQLite.SQLiteType.Int32).Value = myFactoryId
            mycommand.Parameters.Add("@ICAO", Devart.Data.SQLite.SQLiteType.Text).Value = base.ICAO
            mycommand.Parameters.Add("@CargoItem", Devart.Data.SQLite.SQLiteType.Int32).Value = myAvailItems(myitem).CargoType
            mycommand.Parameters.Add("@CargoDesc", Devart.Data.SQLite.SQLiteType.Text).Value = myAvailItems(myitem).CargoTypeDesc
            mycommand.Parameters.Add("@Quantity", Devart.Data.SQLite.SQLiteType.Double).Value = quantity
            mycommand.ExecuteNonQuery()
        End If


        If itemIsTotal = False Then
            'update item
            myDBcommand.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @quantity) WHERE BaseCargoId = @cargoId"
            myDBcommand.Parameters.AddWithValue("@quantity", quantity)
            myDBcommand.Parameters.AddWithValue("@cargoId", myAvailItems(myitem).CargoId)
        Else
            ' A move equal to the row's full quantity deletes the BaseCargo row; anything less
            ' subtracts the amount. For example, moving 400 of 1200 leaves 800.
            If quantity = myAvailItems(myitem).CargoQuantity Then
                'delete item
                myDBcommand.CommandText = "DELETE FROM BaseCargo WHERE BaseCargoId = @cargoId"
                myDBcommand.Parameters.AddWithValue("@cargoId", myAvailItems(myitem).CargoId)
            Else
                'update item
                myDBcommand.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - @quantity) WHERE BaseCargoId = @cargoId"
                myDBcommand.Parameters.AddWithValue("@cargoId", myAvailItems(myitem).CargoId)
                myDBcommand.Parameters.AddWithValue("@quantity", quantity)
            End If
        End If
        ' Runs whichever base cargo statement was chosen above, after the factory side has already
        ' been written.
        myDBcommand.ExecuteNonQuery()

        myDBconnection.Close()

        ' Reloads both arrays and lists, because the indices the buttons use are stale after the
        ' change.
        populate_all()
    End Sub

    ''' <summary>
    ''' Same reload order as the Load handler; called at the end of every completed move.
    ''' </summary>
    Sub populate_all()
        populate_available_cargo()
        populate_factory_cargo()
        populate_values()
    End Sub

    ''' <summary>
    ''' Shows base storage capacity, free base storage and the factory's total, each taken from
    ''' helpers keyed by airport code or factory id.
    ''' </summary>
    Sub populate_values()
        lblCapacity.Text = base_get_commod_storage(myAirportICAO).ToString
        lblAvail.Text = base_get_avail_commod_storage(myAirportICAO).ToString
        lblFactoryTotal.Text = factory_Get_Total_Quantity(myFactoryId)
    End Sub

    ''' <summary>
    ''' Full move: passing 0 makes do_move_to_factory_item take the row's whole quantity.
    ''' </summary>
    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        'move to factory item
        do_move_to_factory_item(ListBoxControl1.SelectedIndex, 0)
    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        'part move to factory item
        If ListBoxControl1.SelectedIndex = -1 Then
            Exit Sub
        End If
        Dim myQuantity As Double = 0
        ' The quantity dialog is given 0 and the selected row's current quantity.
        Dim f As New frmSDQuantity(0, myAvailItems(ListBoxControl1.SelectedIndex).CargoQuantity)
        f.StartPosition = FormStartPosition.CenterParent
        f.Text = "Choose Commodity Amount"
        f.Label1.Text = "Choose Commodity Amount:"
        Dim x As DialogResult = f.ShowDialog()
        If x = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' If the dialog returns 0, the move routine treats it as a request for the whole row.
        myQuantity = f.getQuantity
        'move to factory item
        do_move_to_factory_item(ListBoxControl1.SelectedIndex, myQuantity)
    End Sub

    ''' <summary>
    ''' Full move back to the base; 0 again means the whole factory row.
    ''' </summary>
    Private Sub btnMoveFrom_Click(sender As Object, e As EventArgs) Handles btnMoveFrom.Click
        'move from factory item
        do_move_to_airport_item(ListBoxControl2.SelectedIndex, 0)
    End Sub

    ''' <summary>
    ''' Moves factory stock back to free base storage at myAirportICAO, limited by the base's free
    ''' commodity space. The factory row is deleted or reduced by the amount actually moved, which
    ''' can be less than the amount requested.
    ''' </summary>
    Sub do_move_to_airport_item(ByVal myitem, ByVal quantity)
        If myitem = -1 Then
            Exit Sub
        End If
        Dim myID As Integer = 0 'row id of item in base cargo, created here in case we need to create a new cargo item
        If quantity = 0 Then
            quantity = myFactoryItems(myitem).CargoQuantity
        End If

        Dim baseHasItem As Boolean = False

        'check if base already has some of this commodity type for storage
        Dim myDBconnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myDBconnection.Open()
        ' Looks for an existing free base row of the same commodity type to merge into;
        ' ExecuteScalar returns only the first match's id.
        Dim myDBcommand As New Devart.Data.SQLite.SQLiteCommand("SELECT BaseCargoId FROM BaseCargo WHERE BaseCargoType = @type AND BaseCargoJobId = 0 AND BaseCargoMissionId = 0 AND BaseCargoInTransit = 0 AND BaseCargoICAO = @icao", myDBconnection)
        myDBcommand.Parameters.AddWithValue("@type", myFactoryItems(myitem).CargoType)
        myDBcommand.Parameters.AddWithValue("@icao", myAirportICAO)
        Dim result = myDBcommand.ExecuteScalar
        ' When no row matches, result is Nothing rather than DBNull. It passes this test, and
        ' CInt(Nothing) gives 0, which sends control to the branch that creates a new row.
        If IsDBNull(result) = False Then
            If CInt(result) > 0 Then
                'item found type exists
                'get amount base can offload - maximum to get from base
                Dim maxOffload As Integer = base_get_avail_commod_storage(myAirportICAO)
                ' With no free space nothing is moved. The connection is closed here because this
                ' exit skips the final Close.
                If maxOffload = 0 Then
                    XtraMessageBox.Show("There is no available commodity storage space at this base!", "No space available to offload", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    myDBconnection.Close()
                    Exit Sub
                Else
                    'work out amount that can be taken off transport.
                    Dim canOffload As Double = quantity
                    ' canOffload holds quantity as requested, including any fraction of a lb.
                    ' For example, 800 requested with 500 free asks first; Yes moves 500 and
                    ' leaves 300 at the factory.
                    If canOffload > maxOffload Then
                        'ask whether to offload available quantity
                        If XtraMessageBox.Show("There is only " & maxOffload.ToString & " lbs storage available.  Offload that amount only?", "Not enough storage available", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                            canOffload = maxOffload
                        Else
                            myDBconnection.Close()
                            Exit Sub
                        End If
                    End If

                    ' Adds the possibly reduced amount to the existing base row found above.
                    myDBcommand = New Devart.Data.SQLite.SQLiteCommand("UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @myAmount) WHERE BaseCargoId = @cargoId", myDBconnection)
                    myDBcommand.Parameters.AddWithValue("@myAmount", canOffload)
                    myDBcommand.Parameters.AddWithValue("@cargoId", result)
                    myDBcommand.ExecuteNonQuery()
                    myDBcommand.Parameters.Clear()

                    'update factory record item
                    If canOffload = myFactoryItems(myitem).CargoQuantity Then
                        'delete record
                        myDBcommand.CommandText = "DELETE FROM FactoryStock WHERE FactoryStockId = @cargoId"
                        myDBcommand.Parameters.AddWithValue("@cargoId", myFactoryItems(myitem).CargoId)
                        myDBcommand.ExecuteNonQuery()
                        myDBcommand.Parameters.Clear()
                    Else
                        'reduce quantity
                        myDBcommand.CommandText = "UPDATE FactoryStock SET FactoryStockQuantity = (FactoryStockQuantity - @amount) WHERE FactoryStockId = @stockId"
                        myDBcommand.Parameters.AddWithValue("@amount", canOffload)
                        myDBcommand.Parameters.AddWithValue("@stockId", myFactoryItems(myitem).CargoId)
                        myDBcommand.ExecuteNonQuery()
                        myDBcommand.Parameters.Clear()
                    End If
                End If
            Else
                ' An id of 0 or less is treated as no existing row.
                baseHasItem = True
            End If
        Else
            ' A NULL id is also treated as no existing row.
            baseHasItem = True
        End If

        'item missing - create it
        If baseHasItem = True Then
            Dim base As Integer = base_get_avail_commod_storage(myAirportICAO)
            If base = 0 Then
                XtraMessageBox.Show("There is no available commodity storage space at this base!", "No space available to offload", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                myDBconnection.Close()
                Exit Sub
            End If

            'work out amount that can be taken off transport.
            Dim canOffload As Double = quantity
            ' For example, 300 requested with 1000 free moves all 300 and deletes the factory row.
            ' 300 requested with 200 free asks first, and Yes moves 200, leaving 100 at the
            ' factory.
            If canOffload > base Then
                'ask whether to offload available quantity
                If XtraMessageBox.Show("There is only " & base.ToString & " lbs storage available.  Offload that amount only?", "Not enough storage available", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    canOffload = base
                Else
                    myDBconnection.Close()
                    Exit Sub
                End If
            End If

            ' The new row is located at, bound to and from the same airport, with job, mission and
            ' in-transit all 0, so populate_available_cargo lists it as free stock. Its condition
            ' is 100, matching the value factory items carry.
            Dim fromCommand As Devart.Data.SQLite.SQLiteCommand = New Devart.Data.SQLite.SQLiteCommand("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoToICAO, BaseCargoFromICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoInTransit) VALUES (@ICAO, @ToICAO, @fromICAO, @Quantity, @Condition, @Type, @TypeDesc, @JobId, @MissionId, 0)", myDBconnection)
            fromCommand.Parameters.Add("@ICAO", Devart.Data.SQLite.SQLiteType.Text).Value = myAirportICAO
            fromCommand.Parameters.Add("@ToICAO", Devart.Data.SQLite.SQLiteType.Text).Value = myAirportICAO
            fromCommand.Parameters.Add("@fromICAO", Devart.Data.SQLite.SQLiteType.Text).Value = myAirportICAO
            fromCommand.Parameters.Add("@Quantity", Devart.Data.SQLite.SQLiteType.Double).Value = canOffload
            fromCommand.Parameters.Add("@Condition", Devart.Data.SQLite.SQLiteType.Int32).Value = 100
            fromCommand.Parameters.Add("@Type", Devart.Data.SQLite.SQLiteType.Int32).Value = myFactoryItems(myitem).CargoType
            fromCommand.Parameters.Add("@TypeDesc", Devart.Data.SQLite.SQLiteType.Text).Value = myFactoryItems(myitem).CargoTypeDesc
            fromCommand.Parameters.Add("@JobId", Devart.Data.SQLite.SQLiteType.Int32).Value = 0
            fromCommand.Parameters.Add("@MissionId", Devart.Data.SQLite.SQLiteType.Int32).Value = 0
            fromCommand.ExecuteNonQuery()

            'update factory stock record
            Dim factCommand As New Devart.Data.SQLite.SQLiteCommand("", myDBconnection)
            ' Compares with the quantity loaded into the array, so a capped move reduces the
            ' factory row instead of deleting it.
            If canOffload = myFactoryItems(myitem).CargoQuantity Then
                factCommand.CommandText = "DELETE FROM FactoryStock WHERE FactoryStockId = @stockId"
                factCommand.Parameters.AddWithValue("@stockId", myFactoryItems(myitem).CargoId)
                factCommand.ExecuteNonQuery()
            Else
                factCommand.CommandText = "UPDATE FactoryStock SET FactoryStockQuantity = (FactoryStockQuantity - @myAmount) WHERE FactoryStockId = @stockId"
                factCommand.Parameters.AddWithValue("@myAmount", canOffload)
                factCommand.Parameters.AddWithValue("@stockId", myFactoryItems(myitem).CargoId)
                factCommand.ExecuteNonQuery()
            End If
        End If

        ' Reached after either branch; the early exits above close the connection themselves.
        myDBconnection.Close()
        populate_all()

    End Sub

    Private Sub btnPartMoveFrom_Click(sender As Object, e As EventArgs) Handles btnPartMoveFrom.Click
        'part move from item
        If ListBoxControl2.SelectedIndex = -1 Then
            Exit Sub
        End If
        Dim myQuantity As Double = 0
        ' Same dialog as the base-side partial move, given the selected factory row's quantity.
        Dim f As New frmSDQuantity(0, myFactoryItems(ListBoxControl2.SelectedIndex).CargoQuantity)
        f.StartPosition = FormStartPosition.CenterParent
        f.Text = "Choose Commodity Amount"
        f.Label1.Text = "Choose Commodity Amount:"
        Dim x As DialogResult = f.ShowDialog()
        If x = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' A returned 0 is treated by do_move_to_airport_item as the whole factory row.
        myQuantity = f.getQuantity
        'move from factory item
        do_move_to_airport_item(ListBoxControl2.SelectedIndex, myQuantity)

    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        'OK button clicked
        'do nowt

    End Sub
End Class
