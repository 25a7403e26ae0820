' Handles buying and selling commodities at airports. It moves quantities between airport market
' stock in the static database and player-owned cargo rows, which sit either in base storage
' (BaseCargo) or in an aircraft hold (FleetCargo). It also charges or credits company cash and
' writes finance entries. buy_commod checks market stock, price, cash and storage before taking
' money, then merges or inserts a cargo row and lowers market stock. sell_commod first removes the
' amount from owned cargo rows, then credits revenue and handles supply-mission bookkeeping. The
' remaining functions are read-only lookups of recipes, names, prices and owned stock, where
' "free" cargo means rows whose job, mission and VA job ids are all 0.
Imports Devart.Data.SQLite

Module Commod_Functions
    ''' <summary>
    ''' Returns False with nothing changed when stock is short, the price is NULL, the company
    ''' cannot afford it, there is no storage, the user declines a smaller quantity, or the cash
    ''' deduction fails. Every check runs before cash is taken. Cash is deducted before the cargo
    ''' row is written and before market stock is lowered. Quantity is passed ByVal, so shrinking it
    ''' to fit storage affects only this call.
    ''' </summary>
    Public Function buy_commod(ByVal Quantity As Double, ByVal myICAO As String, ByVal myId As Integer, ByVal DeliverBase As Boolean, ByVal DeliverFleet As Integer) As Boolean
        Dim myCommod As New Commod(myId, "")
        'CHECK IF COMMOD STOCK EXISTS FIRST
        Dim stock_cn As New SQLiteConnection(myStaticConnectionString)
        stock_cn.Open()
        ' Market stock and price live in the static database, keyed by cargo id and airport ICAO.
        Dim stock_cmdCheck As New SQLiteCommand("SELECT AirportPricesStockCurrent FROM AirportPrices WHERE AirportPricesCargoId = @id AND AirportPricesICAO = @icao", stock_cn)
        stock_cmdCheck.Parameters.AddWithValue("@id", myId)
        stock_cmdCheck.Parameters.AddWithValue("@icao", myICAO)
        ' When no row matches, ExecuteScalar returns Nothing, which is not DBNull. Assigning it to
        ' a Double gives 0, so a missing row leaves stock at 0 and any positive quantity is
        ' refused.
        Dim chk As Object = stock_cmdCheck.ExecuteScalar()
        stock_cmdCheck.Parameters.Clear()
        stock_cn.Close()
        Dim stock As Double = 0
        If IsDBNull(chk) Then
        Else
            stock = chk
        End If
        ' A quantity equal to the stock is allowed. For example, stock 40 with a request of 50 is
        ' refused, but a request of 40 passes.
        If Quantity > stock Then
            MessageBox("There is no longer enough stock of this item - please adjust the quantity!", "Not Enough Stock!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        ' Reuses the same connection and command. The parameters were cleared above, so they must
        ' be added again before the price query.
        stock_cn.Open()
        stock_cmdCheck.CommandText = "SELECT AirportPricesPrice FROM AirportPrices WHERE AirportPricesCargoId = @id AND AirportPricesICAO = @icao"
        stock_cmdCheck.Parameters.AddWithValue("@id", myId)
        stock_cmdCheck.Parameters.AddWithValue("@icao", myICAO)

        Dim basePrice As Double = 0
        chk = stock_cmdCheck.ExecuteScalar()
        stock_cmdCheck.Parameters.Clear()
        stock_cn.Close()
        If IsDBNull(chk) Then
            Return False
        End If
        basePrice = CType(chk, Double)
        Dim TotalCost As Double = basePrice * Quantity
        Dim CargoUnitBasePrice As Double = basePrice
        Dim ap As New Airport(myICAO)
        Dim dblAirportBuyMod As Double = ap.HasCommodBuyMod
        ' The buy modifier is a percentage discount on the unit price. For example, a base price
        ' of 200 with a modifier of 10 gives a unit price of 200 / 100 × 90 = 180, and 5 units
        ' cost 900. A modifier of 0 or less leaves the price unchanged.
        If dblAirportBuyMod > 0 Then

            TotalCost = TotalCost / 100 * (100 - dblAirportBuyMod)
            CargoUnitBasePrice = basePrice / 100 * (100 - dblAirportBuyMod)
        End If

        ' Affordability is tested on the full requested quantity, before any storage reduction
        ' below.
        If Not Company_Can_Afford(TotalCost) Then
            MessageBox("You cannot afford to buy this!", "Not enough Company Cash", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If
        If DeliverBase Then
            ' Storage capacity is checked only for delivery to a base; delivery to an aircraft has
            ' no capacity check here.
            Dim storage_avail As Integer = base_get_avail_commod_storage(myICAO)
            If storage_avail >= Quantity Then
                'do nothing at all
            Else
                If storage_avail = 0 Then
                    MessageBox("Not Enough Available Storage at " & myICAO, "No Available Base Storage", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
                If storage_avail < Quantity Then
                    Dim dr As DialogResult
                    ' If the user accepts, the purchase continues with the smaller amount. For
                    ' example, with storage 30 and a request of 50, Quantity becomes 30.
                    dr = MessageBox("There is not enough free storage at " & myICAO & vbNewLine & vbNewLine & "Would you like to adjust the quantity to " & storage_avail.ToString & "?", "Not enough free Storage", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If dr = Windows.Forms.DialogResult.Yes Then
                        Quantity = storage_avail
                    Else
                        Return False
                    End If
                End If
            End If

        End If
        ' The cost is recomputed from the possibly reduced quantity and the discounted unit price,
        ' so the charge matches what is delivered: 30 × 180 = 5400.
        TotalCost = Quantity * CargoUnitBasePrice
        If Company_Deduct_Cash(TotalCost) Then
            ' The ledger amount is negated for a purchase, and the quantity is rounded by CInt.
            ' Category 5 is used for both buys and sells in this module.
            finance_add_entry(TotalCost * -1, 5, "Buy: " & myCommod.Desc & " - " & myICAO, Now, 0, False, CInt(Quantity))
        Else
            Return False
        End If


        'SUCCESFULL PURCHASE
        If DeliverBase Then
            ' Owned cargo is kept in the player database, which is separate from the static market
            ' database.
            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            cn.Open()
            ' New stock merges only into a base row that is free, meaning no job, no mission, no
            ' VA job and not in transit, at the same ICAO. Otherwise a new row is inserted with
            ' condition 100 and from/to set to this ICAO.
            Dim cmdCheck As New SQLiteCommand("SELECT BaseCargoId FROM BaseCargo WHERE BaseCargoType = @id AND BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoMissionId = 0 AND BaseCargoVAJobId = 0 AND BaseCargoInTransit = 0", cn)
            cmdCheck.Parameters.AddWithValue("@id", myId)
            cmdCheck.Parameters.AddWithValue("@icao", myICAO)
            chk = cmdCheck.ExecuteScalar()

            ' ExecuteScalar yields Nothing when no free row exists. Otherwise chk holds that row's
            ' id and is reused as the UPDATE key below.
            If chk Is Nothing Or IsDBNull(chk) Then
                'ADD TO BASE CARGO
                cmdCheck.CommandText = "INSERT INTO BaseCargo (BaseCargoType, BaseCargoTypeDesc, BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoJobId, BaseCargoInTransit) VALUES (@id, @desc, @baseICAO, @fromICAO, @toICAO, @quantity, @condition, @jobid, 0)"
                cmdCheck.Parameters.Clear()
                cmdCheck.Parameters.AddWithValue("@id", myId)
                cmdCheck.Parameters.AddWithValue("@desc", myCommod.Desc)
                cmdCheck.Parameters.AddWithValue("@baseICAO", myICAO)
                cmdCheck.Parameters.AddWithValue("@fromICAO", myICAO)
                cmdCheck.Parameters.AddWithValue("@toICAO", myICAO)
                cmdCheck.Parameters.AddWithValue("@quantity", Quantity)
                cmdCheck.Parameters.AddWithValue("@condition", 100)
                cmdCheck.Parameters.AddWithValue("@jobid", 0)
            Else
                cmdCheck.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @quantity) WHERE BaseCargoId = @id"
                cmdCheck.Parameters.Clear()
                cmdCheck.Parameters.AddWithValue("@quantity", Quantity)
                cmdCheck.Parameters.AddWithValue("@id", chk)
            End If
            chk = cmdCheck.ExecuteNonQuery
            cn.Close()
        Else
            'ADD TO FLEET
            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            cn.Open()
            ' Merging requires the same aircraft, the same commodity, free status and the same
            ' origin ICAO. Purchases made at different airports therefore stay as separate rows,
            ' each with its own load price.
            Dim cmdCheck As New SQLiteCommand("SELECT FleetCargoId FROM FleetCargo WHERE FleetCargoCommodId = @id AND FleetCargoFleetId = @deliverFleet And FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoFromICAO = @from", cn)
            cmdCheck.Parameters.AddWithValue("@id", myId)
            cmdCheck.Parameters.AddWithValue("@deliverFleet", DeliverFleet)
            cmdCheck.Parameters.AddWithValue("@from", myICAO)
            chk = cmdCheck.ExecuteScalar()
            If chk Is Nothing Or IsDBNull(chk) Then
                'ADD TO FLEET CARGO
                cmdCheck.CommandText = "INSERT INTO FleetCargo (FleetCargoFromICAO, FleetCargoToICAO, FleetCargoLoadedBy, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoFleetId, FleetCargoQuantity, FleetCargoCondition, FleetCargoLoadPrice, FleetCargoVAJobId) VALUES (@from, @to, @by, @id, @desc, @fleet, @quant, 100, @price, 0)"
                cmdCheck.Parameters.Clear()
                cmdCheck.Parameters.AddWithValue("@from", myICAO)
                cmdCheck.Parameters.AddWithValue("@to", myICAO)
                cmdCheck.Parameters.AddWithValue("@by", 1)
                cmdCheck.Parameters.AddWithValue("@id", myId)
                cmdCheck.Parameters.AddWithValue("@desc", myCommod.Desc)
                cmdCheck.Parameters.AddWithValue("@fleet", DeliverFleet)
                cmdCheck.Parameters.AddWithValue("@quant", Quantity)
                cmdCheck.Parameters.AddWithValue("@price", CargoUnitBasePrice)
            Else
                ' Merging overwrites the load price of the whole row with this purchase's unit
                ' price and resets its condition to 100.
                cmdCheck.CommandText = "UPDATE FleetCargo SET FleetCargoCondition = 100, FleetCargoQuantity = (FleetCargoQuantity + @quantity), FleetCargoLoadPrice = @price WHERE FleetCargoId = @cargoId"
                cmdCheck.Parameters.Clear()
                cmdCheck.Parameters.AddWithValue("@quantity", Quantity)
                cmdCheck.Parameters.AddWithValue("@cargoId", chk)
                cmdCheck.Parameters.AddWithValue("@price", CargoUnitBasePrice)
            End If
            chk = cmdCheck.ExecuteNonQuery
            cn.Close()
        End If
        stock_cn.Open()
        ' Market stock is lowered only after cash has moved and the cargo has been stored.
        stock_cmdCheck.CommandText = "UPDATE AirportPrices SET AirportPricesLastStockUpdate = CURRENT_TIMESTAMP, AirportPricesStockCurrent = (AirportPricesStockCurrent - @quantity) WHERE AirportPricesCargoId = @id AND AirportPricesICAO = @icao"
        stock_cmdCheck.Parameters.AddWithValue("@quantity", Quantity)
        stock_cmdCheck.Parameters.AddWithValue("@id", myId)
        stock_cmdCheck.Parameters.AddWithValue("@icao", myICAO)
        stock_cmdCheck.ExecuteNonQuery()
        ' Any stock that went negative is clamped to zero. This statement reuses the parameters
        ' bound for the previous one, because Parameters.Clear runs only after both statements.
        stock_cmdCheck.CommandText = "UPDATE AirportPrices SET AirportPricesStockCurrent = 0 WHERE AirportPricesStockCurrent < 0 AND AirportPricesCargoId = @id AND AirportPricesICAO = @icao"
        stock_cmdCheck.ExecuteNonQuery()
        stock_cmdCheck.Parameters.Clear()
        stock_cn.Close()
        Return True
    End Function
    ''' <summary>
    ''' Takes the amount from free owned cargo, either at a base or on one aircraft, then credits
    ''' amount × myPrice, where myPrice is the per-unit price supplied by the caller. Cargo is
    ''' reduced before cash is added, and the function returns False only when Company_Add_Cash
    ''' fails.
    ''' </summary>
    Public Function sell_commod(ByVal myAmount As Double, ByVal myPrice As Double, ByVal CommodId As Integer, ByVal myICAO As String, ByVal myFleetId As Integer, ByVal sellFromBase As Boolean, ByVal FleetCargoId As Integer, Optional ByVal MissionId As Integer = 0, Optional ByVal myBaseCargoId As Integer = 0) As Boolean
        Dim success As Boolean = False
        Dim myCommod As New Commod(CommodId, "")
        Dim diff As Double = myAmount
        Dim difsell As Double = 0
        If sellFromBase Then
            'check if player has any at the selected base
            Dim owned As Double = commod_Get_owned_stock_at_airport(CommodId, myICAO, False, 0)
            'start selling from the base
            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            cn.Open()
            ' The UPDATE statements run on cn1 while bcReader keeps cn busy.
            Dim cn1 As New SQLiteConnection(myPlayerConnectionString)
            cn1.Open()
            Dim cmd1 As New SQLiteCommand("", cn1)
            Dim cmd As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoJobId = 0 AND BaseCargoMissionId = 0 AND BaseCargoVAJobId = 0 AND BaseCargoInTransit = 0 AND BaseCargoICAO = @myICAO AND BaseCargoType = @commodId AND BaseCargoQuantity > 0", cn)
            cmd.Parameters.AddWithValue("@myICAO", myICAO)
            cmd.Parameters.AddWithValue("@commodId", CommodId)
            If myBaseCargoId > 0 Then
                ' When a row id is given, the query is limited to that row; the id is appended as
                ' a literal integer.
                cmd.CommandText &= " AND BaseCargoId = " & myBaseCargoId.ToString
            End If

            Dim bcReader As SQLiteDataReader
            bcReader = cmd.ExecuteReader()
            If bcReader.HasRows Then
                ' Rows are consumed in reader order until diff reaches zero. Example: rows of 30
                ' and 50 and a sale of 60 take 30 from the first row, then 30 from the second,
                ' leaving 20. Once diff is 0, later rows match the first branch and have 0
                ' subtracted. difsell counts only what was actually taken, so revenue never
                ' exceeds the stock held.
                While bcReader.Read
                    Dim avail As Double = 0
                    If bcReader("BaseCargoQuantity") >= diff Then
                        avail = diff
                        ' InvariantCulture keeps the decimal separator as "." in the SQL text,
                        ' whatever the user's locale.
                        cmd1.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - " & avail.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") WHERE BaseCargoId = " & bcReader("BaseCargoId")
                        cmd1.ExecuteNonQuery()
                        diff -= avail
                        difsell += avail
                    ElseIf bcReader("BaseCargoQuantity") < diff Then
                        avail = bcReader("BaseCargoQuantity")
                        cmd1.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity - " & avail.ToString(System.Globalization.CultureInfo.InvariantCulture) & ") WHERE BaseCargoId = " & bcReader("BaseCargoId")
                        cmd1.ExecuteNonQuery()
                        diff -= avail
                        difsell += avail
                    End If

                End While
            End If
            bcReader.Close()

            cmd.Parameters.Clear()
            ' This cleanup deletes every non-positive row with job and mission ids of 0, at every
            ' ICAO and for every commodity, not only the rows touched above.
            cmd.CommandText = "DELETE FROM BaseCargo WHERE (BaseCargoQuantity = 0 OR BaseCargoQuantity < 0) AND BaseCargoJobId = 0 AND BaseCargoMissionId = 0"
            cmd.ExecuteNonQuery()

            cn.Close()
            cn = Nothing
        Else
            'SELL CARGO FROM A FLEET HERE

            Dim cn As New SQLiteConnection(myPlayerConnectionString)
            cn.Open()
            ' A specific row is reduced by the full myAmount, and revenue is then based on
            ' myAmount through difsell.
            If FleetCargoId > 0 Then
                'update specific fleet cargo entry only

                Dim cmd As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount) WHERE FleetCargoId = @fleetCargoId AND FleetCargoCommodId = @commodId AND FleetCargoFleetId = @fleetId AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0", cn)
                cmd.Parameters.AddWithValue("@myAmount", myAmount)
                cmd.Parameters.AddWithValue("@fleetCargoId", FleetCargoId)
                cmd.Parameters.AddWithValue("@commodId", CommodId)
                cmd.Parameters.AddWithValue("@fleetId", myFleetId)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                difsell = myAmount

                'remove emptied fleetcargo
                cmd.CommandText = "DELETE FROM FleetCargo WHERE (FleetCargoQuantity = 0 OR FleetCargoQuantity < 0) AND FleetCargoId = @fleetCargo AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0"
                cmd.Parameters.AddWithValue("@fleetCargo", FleetCargoId)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
            Else

                ' Without a specific row, the amount is taken from the matching free rows of
                ' this aircraft in turn. The cleanup then removes emptied free rows across all
                ' aircraft.
                Dim cmd As New SQLiteCommand("SELECT FleetCargoId, FleetCargoQuantity FROM FleetCargo WHERE FleetCargoCommodId = @commodId AND FleetCargoFleetId = @myFleet AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoQuantity > 0", cn)
                cmd.Parameters.AddWithValue("@commodId", CommodId)
                cmd.Parameters.AddWithValue("@myFleet", myFleetId)
                Dim cn1 As New SQLiteConnection(myPlayerConnectionString)
                cn1.Open()
                Dim cmd1 As New SQLiteCommand("UPDATE FleetCargo SET FleetCargoQuantity = (FleetCargoQuantity - @myAmount) WHERE FleetCargoId = @fleetCargoId", cn1)
                Dim fcReader As SQLiteDataReader = cmd.ExecuteReader()
                ' Math.Min takes at most what each row holds. Example: rows of 10 and 25 and a
                ' sale of 20 take 10 from the first row and 10 from the second, leaving 15.
                While diff > 0 AndAlso fcReader.Read
                    Dim avail As Double = Math.Min(CDbl(fcReader("FleetCargoQuantity")), diff)
                    cmd1.Parameters.Clear()
                    cmd1.Parameters.AddWithValue("@myAmount", avail)
                    cmd1.Parameters.AddWithValue("@fleetCargoId", fcReader("FleetCargoId"))
                    cmd1.ExecuteNonQuery()
                    diff -= avail
                End While
                fcReader.Close()
                cn1.Close()
                ' Revenue in this branch uses the requested myAmount rather than the amount summed
                ' from the rows.
                difsell = myAmount
                cmd.Parameters.Clear()

                'remove emptied fleetcargo
                cmd.CommandText = "DELETE FROM FleetCargo WHERE (FleetCargoQuantity = 0 OR FleetCargoQuantity < 0) AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0"

                cmd.ExecuteNonQuery()

            End If


            cn.Close()
            cn = Nothing
        End If
        ' The sell modifier is a percentage bonus. For example, 20 units at 150 give 3000; with a
        ' modifier of 10 this becomes 3000 / 100 × 110 = 3300.
        Dim totalRevenue As Double = difsell * myPrice
        Dim ap As New Airport(myICAO)
        Dim dblAirportSellMod As Double = ap.HasCommodSellMod
        If dblAirportSellMod > 0 Then
            totalRevenue = totalRevenue / 100 * (100 + dblAirportSellMod)
        End If
        If Company_Add_Cash(totalRevenue) Then
            'Success!
            If MissionId > 0 Then
                Dim m As New Mission(MissionId)
                If m.Type = 6 Then
                    ' The mission's remaining quantity drops by the requested myAmount, not by
                    ' difsell.
                    m.MissionQuantity = m.MissionQuantity - myAmount
                    m.Save()
                    Dim nn As New NPC(m.NPC)
                    finance_add_entry(totalRevenue, 5, "Supply: " & myCommod.Desc & " to " & nn.Name & " (" & difsell.ToString & ") - " & myICAO, Now, 0, False, CInt(myAmount))
                    ' Reputation is awarded per unit. For example, an award of 50 with a commodity
                    ' limit of 100 gives 20 units × 0.5 = 10 reputation.
                    Dim dblRepInc As Double = (m.MissionRepAward / m.CommodityLimit) * myAmount
                    nn.AddRep(dblRepInc)
                End If
            Else
                'selling to market
                finance_add_entry(totalRevenue, 5, "Sell: " & myCommod.Desc & "(" & difsell.ToString & ") - " & myICAO, Now, 0, False, CInt(myAmount))
            End If
        Else
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns the raw market price for the commodity at this airport, with no airport modifier
    ''' applied, or 0 when there is no row or the price is NULL.
    ''' </summary>
    Public Function commod_Get_Price(ByVal CommodId As Integer, ByVal myICAO As String) As Double
        Dim myPrice As Double = 0

        Dim stock_cn As New SQLiteConnection(myStaticConnectionString)
        stock_cn.Open()
        Dim stock_cmdCheck As New SQLiteCommand("SELECT AirportPricesPrice FROM AirportPrices WHERE AirportPricesCargoId = @commodId AND AirportPricesICAO = @icao", stock_cn)
        stock_cmdCheck.Parameters.AddWithValue("@commodId", CommodId)
        stock_cmdCheck.Parameters.AddWithValue("@icao", myICAO)
        Dim chk As Object = stock_cmdCheck.ExecuteScalar
        If IsDBNull(chk) Or chk Is Nothing Then
            'do nothing
        Else
            myPrice = chk
        End If

        stock_cn.Close()
        Return myPrice
    End Function
    ''' <summary>
    ''' Turns a recipe string of "id,qty" pairs separated by ";" into readable text. For example,
    ''' "3,2;7,1" becomes "2 x &lt;desc of 3&gt;, 1 x &lt;desc of 7&gt;". Every item needs a numeric
    ''' id before its comma, because CInt is applied to it.
    ''' </summary>
    Public Function x_commod_get_Components(ByVal CommodId As Integer) As String
        Dim strCom As String = ""
        strCom = fn_GetDBVar("p", "CargoType", "CargoTypeRecipe", "CargoTypeId = " & CommodId.ToString)

        If strCom = "" Then Return ""
        Dim coArr() As String = Split(strCom, ";")
        Dim i As Integer = 0
        Dim strResult As String = ""
        For i = 0 To coArr.Length - 1
            If strResult = "" Then
                Dim itemArr As Array
                itemArr = Split(coArr(i), ",")
                Dim c As New Commod(CInt(itemArr(0)), "")
                strResult = itemArr(1).ToString & " x " & c.Desc
            Else
                Dim itemArr As Array
                itemArr = Split(coArr(i), ",")
                Dim c As New Commod(CInt(itemArr(0)), "")
                strResult &= ", " & itemArr(1).ToString & " x " & c.Desc
            End If
        Next
        Return strResult

    End Function
    ''' <summary>
    ''' Returns the stored recipe text unchanged, or "" when there is none.
    ''' </summary>
    Public Function commod_get_Components_String(ByVal CommodId As Integer) As String
        Dim strCom As String = ""
        strCom = fn_GetDBVar("p", "CargoType", "CargoTypeRecipe", "CargoTypeId = " & CommodId.ToString)

        If strCom = "" Then Return ""

        Return strCom


    End Function
    Public Function commod_get_name(ByVal CommodId As Integer) As String
        Dim strComName As String = ""
        strComName = fn_GetDBVar("p", "CargoType", "CargoTypeDesc", "CargoTypeId = " & CommodId.ToString)

        If strComName = "" Then Return ""

        Return strComName


    End Function
    ''' <summary>
    ''' Same parsing as the recipe formatter above, but it lists only the component names, without
    ''' quantities.
    ''' </summary>
    Public Function commod_get_Components_Items_only(ByVal CommodId As Integer) As String
        Dim strCom As String = ""
        strCom = fn_GetDBVar("p", "CargoType", "CargoTypeRecipe", "CargoTypeId = " & CommodId.ToString)
        If strCom = "" Then Return ""

        Dim strComponents() As String = Split(strCom, ";")
        Dim intItemIndex As Integer = 0
        Dim strResult As String = ""
        For intItemIndex = 0 To strComponents.Length - 1
            Dim itemArr As Array = Split(strComponents(intItemIndex), ",")
            Dim c As New Commod(CInt(itemArr(0)), "")
            If strResult = "" Then
                strResult = c.Desc
            Else
                strResult &= ", " & c.Desc
            End If
        Next

        Return strResult
    End Function
    ''' <summary>
    ''' Adds up free base stock of this commodity at the ICAO that is not in transit. When
    ''' includeFleet is set, it also adds free cargo on every aircraft parked at that ICAO and not
    ''' flying. NULL and non-positive sums add nothing, and SpecificBaseCargoId limits only the base
    ''' part.
    ''' </summary>
    Public Function commod_Get_owned_stock_at_airport(ByVal CommodId As Integer, ByVal myICAO As String, Optional includeFleet As Boolean = True, Optional SpecificBaseCargoId As Integer = 0) As Double
        Dim owned As Double = 0
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmdCheck As New SQLiteCommand("SELECT SUM(BaseCargoQuantity) FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoMissionId = 0 AND BaseCargoVAJobId = 0 AND BaseCargoType = @commodId AND BaseCargoInTransit = 0", cn)
        If SpecificBaseCargoId > 0 Then
            cmdCheck.CommandText &= " AND BaseCargoId = " & SpecificBaseCargoId.ToString
        End If
        cmdCheck.Parameters.AddWithValue("@icao", myICAO)
        cmdCheck.Parameters.AddWithValue("@commodId", CommodId)

        Dim check As Object = cmdCheck.ExecuteScalar()
        If Not IsDBNull(check) Then
            If CType(check, Double) > 0 Then
                owned += CType(check, Double)
            End If
        End If
        If includeFleet Then
            'check in fleet
            cmdCheck.Parameters.Clear()
            cmdCheck.CommandText = "SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0"
            cmdCheck.Parameters.AddWithValue("@icao", myICAO)
            Dim rdrFleet As SQLiteDataReader = cmdCheck.ExecuteReader()
            ' One SUM query runs per parked aircraft on the same connection, while the fleet
            ' reader is still open.
            While rdrFleet.Read
                Dim cmdSumCargo As New SQLiteCommand("", cn)
                cmdSumCargo.CommandText = "SELECT SUM(FleetCargoQuantity) as result FROM FleetCargo WHERE FleetCargoFleetId = @cargoFleet AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoCommodId = @commodId"
                cmdSumCargo.Parameters.AddWithValue("@cargoFleet", rdrFleet("FleetId"))
                cmdSumCargo.Parameters.AddWithValue("@commodId", CommodId)
                check = cmdSumCargo.ExecuteScalar()
                If Not IsDBNull(check) Then
                    If CType(check, Double) > 0 Then
                        owned += CType(check, Double)
                    End If
                End If

            End While
            rdrFleet.Close()


            cmdCheck = Nothing
            rdrFleet = Nothing
        End If
        cn.Close()
        cn = Nothing
        Return owned
    End Function
    ''' <summary>
    ''' Returns True when any matching base row, or any free cargo row on an aircraft parked here,
    ''' has this ICAO as its origin. The base query filters only on job id and transit, not on
    ''' mission id, VA job id or quantity.
    ''' </summary>
    Public Function commod_check_owned_stock_at_airport_by_ICAO(ByVal CommodId As Integer, ByVal myICAO As String, Optional includeFleet As Boolean = True, Optional SpecificBaseCargoId As Integer = 0) As Boolean
        Dim verified As Boolean = False
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmdCheck As New SQLiteCommand("SELECT * FROM BaseCargo WHERE BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoType = @commodId AND BaseCargoInTransit = 0", cn)
        If SpecificBaseCargoId > 0 Then
            cmdCheck.CommandText &= " AND BaseCargoId = " & SpecificBaseCargoId.ToString
        End If
        cmdCheck.Parameters.AddWithValue("@icao", myICAO)
        cmdCheck.Parameters.AddWithValue("@commodId", CommodId)
        Dim rdr As SQLiteDataReader = cmdCheck.ExecuteReader
        If rdr.HasRows Then
            While rdr.Read
                If rdr("BaseCargoFromICAO") = myICAO Then
                    verified = True
                End If
            End While
        End If
        rdr.Close()
        If includeFleet Then
            'check in fleet
            cmdCheck.Parameters.Clear()
            cmdCheck.CommandText = "SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0"
            cmdCheck.Parameters.AddWithValue("@icao", myICAO)
            Dim rdrFleet As SQLiteDataReader = cmdCheck.ExecuteReader()
            While rdrFleet.Read
                Dim cmdInner As New SQLiteCommand("", cn)
                cmdInner.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @cargoFleet AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoCommodId = @commodId"
                cmdInner.Parameters.AddWithValue("@cargoFleet", rdrFleet("FleetId"))
                cmdInner.Parameters.AddWithValue("@commodId", CommodId)
                Dim rdrCargo As SQLiteDataReader = cmdInner.ExecuteReader()
                If rdrCargo.HasRows Then
                    While rdrCargo.Read
                        If rdrCargo("FleetCargoFromICAO") = myICAO Then
                            verified = True

                        End If

                    End While
                End If
                rdrCargo.Close()
            End While
            rdrFleet.Close()


            cmdCheck = Nothing
            rdrFleet = Nothing
        End If
        cn.Close()
        cn = Nothing
        Return verified
    End Function
    ''' <summary>
    ''' Returns the lowest load price among free cargo of this commodity on aircraft parked at the
    ''' ICAO and not flying, or 0 when there is none. For example, load prices of 180 and 150 give
    ''' 150. The start value 9999999 works as "none found", so a load price at or above it is never
    ''' recorded.
    ''' </summary>
    Public Function commod_check_lowest_at_airport_by_ICAO(ByVal CommodId As Integer, ByVal myICAO As String, Optional includeFleet As Boolean = True, Optional SpecificBaseCargoId As Integer = 0) As Double
        Dim lowestPrice As Double = 9999999
        Dim bHasItem As Boolean = False

        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmdInner As New SQLiteCommand("", cn)
        cmdInner.CommandText = "SELECT FleetId FROM Fleet WHERE FleetLocation = @icao AND FleetIsFlying = 0"
        cmdInner.Parameters.AddWithValue("@icao", myICAO)
        Dim rdrFleet As SQLiteDataReader = cmdInner.ExecuteReader()
        While rdrFleet.Read
            Dim cmdInner1 As New SQLiteCommand("", cn)
            cmdInner1.CommandText = "SELECT * FROM FleetCargo WHERE FleetCargoFleetId = @cargoFleet AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoCommodId = @commodId"
            cmdInner1.Parameters.AddWithValue("@cargoFleet", rdrFleet("FleetId"))
            cmdInner1.Parameters.AddWithValue("@commodId", CommodId)
            Dim rdr1 As SQLiteDataReader = cmdInner1.ExecuteReader()
            If rdr1.HasRows Then
                While rdr1.Read
                    If rdr1("FleetCargoLoadPrice") < lowestPrice Then
                        lowestPrice = rdr1("FleetCargoLoadPrice")
                        bHasItem = True
                    End If

                End While
            End If
            rdr1.Close()
        End While
        rdrFleet.Close()
        cmdInner = Nothing
        rdrFleet = Nothing

        cn.Close()
        cn = Nothing

        If bHasItem = True And lowestPrice <> 9999999 Then
            Return lowestPrice
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Sums free cargo of one commodity on one aircraft, whatever its location or flight state. It
    ''' returns 0 for NULL or non-positive sums.
    ''' </summary>
    Public Function commod_Get_owned_stock_at_FleetId(ByVal CommodId As Integer, ByVal myFleetId As Integer) As Double
        Dim owned As Double = 0
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim check As Object

        Dim cmdInner As New SQLiteCommand("", cn)
        cmdInner.CommandText = "SELECT SUM(FleetCargoQuantity) FROM FleetCargo WHERE FleetCargoFleetId = @fleetId AND FleetCargoJobId = 0 AND FleetCargoMissionId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoCommodId = @commodId"
        cmdInner.Parameters.AddWithValue("@fleetId", myFleetId)
        cmdInner.Parameters.AddWithValue("@commodId", CommodId)
        check = cmdInner.ExecuteScalar()
        If Not IsDBNull(check) Then
            If CType(check, Double) > 0 Then
                owned += CType(check, Double)
            End If
        End If

        cmdInner = Nothing

        cn.Close()
        cn = Nothing

        Return owned
    End Function
    ''' <summary>
    ''' Reads the fragile flag of a cargo type from the player database and returns False when the
    ''' type has no row.
    ''' </summary>
    Public Function commod_is_fragile(ByVal cargoTypeId As Integer) As Boolean
        Dim bValue As Boolean = False
        Dim cn As New SQLiteConnection(myPlayerConnectionString)
        cn.Open()
        Dim cmd As New SQLiteCommand("", cn)
        cmd.CommandText = "SELECT * FROM CargoType WHERE CargoTypeId = @typeId"
        cmd.Parameters.AddWithValue("@typeId", cargoTypeId)
        Dim rdr As SQLiteDataReader = cmd.ExecuteReader()
        If rdr.HasRows Then
            rdr.Read()
            bValue = CBool(rdr("CargoTypeFragile"))
        End If
        rdr.Close()

        cn.Close()
        Return bValue
    End Function

End Module
