' Links the player's saved virtual-airline (VA) details with a remote web service and the local
' SQLite player database. Most functions build a fresh Player to read the stored user name,
' password, e-mail and company id. They join these with semicolons, post them through
' post_text_to_web to a page under VAURL, and parse the text reply by splitting on "<BR>", ";;;"
' or ";". The check functions clear or set the saved ids and call Save when the server rejects or
' confirms membership. VA_transfer_commod_down uses the two commodity lookups to check stock and
' read condition, posts the transfer, and only after an "OK" reply adds the goods to the local
' BaseCargo or FleetCargo tables.
Partial Module Module_VA_Functions
    ''' <summary>
    ''' Reports whether the local VA table holds a row not marked deleted with a positive VAid. Only
    ''' the first row the reader returns is examined, and an empty result leaves the answer False.
    ''' </summary>
    Public Function VA_check_exists() As Boolean

        Dim myERtn As Boolean = False

        Dim myConn As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConn.Open()
        Dim myCMD As New Devart.Data.SQLite.SQLiteCommand("SELECT VAid FROM VA WHERE VADeleted = 0", myConn)
        Dim myR As Devart.Data.SQLite.SQLiteDataReader = myCMD.ExecuteReader

        If myR.HasRows Then
            myR.Read()
            If myR("VAid") > 0 Then
                myERtn = True
            End If
        End If

        myR.Close()
        myConn.Close()
        Return myERtn

    End Function
    Public Function VA_setup_company(ByVal VAName As String, ByVal IsHiring As Boolean) As Boolean

        Return True

    End Function
    ''' <summary>
    ''' Confirms the saved VA login with the server. Without a saved user id it returns False before
    ''' any request is made. An empty, "FALSE" or "LOCAL ERROR" reply clears the saved user id,
    ''' e-mail, VA name, user name and company id and saves that, so later checks start logged out.
    ''' </summary>
    Public Function VA_Check_User_Account()
        Dim myERtn As Boolean = False

        Dim myPlayer As New Player

        If myPlayer.VAUserId = 0 Then
            Return False
        End If

        ' The server expects user name, password and e-mail, each followed by a semicolon.
        Dim postString As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/CheckLoginId.aspx", postString)

        If s = "" Or s = "FALSE" Or s = "LOCAL ERROR" Then
            myPlayer.VAUserId = 0
            myPlayer.VAEmailAddress = ""
            myPlayer.VAName = ""
            myPlayer.VAUserName = ""
            myPlayer.VACompanyID = 0
            myPlayer.Save()
            Return False
        Else
            ' A numeric reply is taken as the user id and saved. Any other reply returns False.
            If Not IsNumeric(s) Then
                Return False
            End If
            myPlayer.VAUserId = s
            myPlayer.Save()
            Return True
        End If


    End Function
    ''' <summary>
    ''' Checks that the player still belongs to their saved company. It needs both a non-zero saved
    ''' company id and a local VA_OwnCompany record with a positive ID; otherwise it returns False
    ''' without contacting the server.
    ''' </summary>
    Public Function VA_Check_Company()


        Dim myPlayer As New Player

        If myPlayer.VACompanyID = 0 Then

            Return False

        End If



        Dim myVA As New VA_OwnCompany(myPlayer.VACompanyID)
        If myVA.ID > 0 Then

            Dim postString As String = myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VACompanyID.ToString & ";"
            Dim s As String = post_text_to_web(VAURL & "VA/POST/CheckPermissions.aspx", postString.ToString)

            ' Only the exact reply "FALSE" revokes membership: the saved company id is reset to 0
            ' and saved before the user is told. Any other reply, including an empty one, counts
            ' as still being a member.
            If s = "FALSE" Then

                myPlayer.VACompanyID = 0
                myPlayer.Save()

                MessageBox("You are no longer a member of the Virtual Airline!", "Removed from VA!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                Return False

            End If

            Return True

        End If

        Return False

    End Function
    ''' <summary>
    ''' Asks the server which companies the saved e-mail and password belong to, and links one of
    ''' them to this player. The reply lists companies as records whose field 0 is the id and field
    ''' 1 the name, separated by "&lt;BR&gt;". An empty or "FALSE" reply clears the saved company
    ''' id.
    ''' </summary>
    Public Function VA_Check_Existing_Company() As Boolean

        Dim myPlayer As New Player

        Dim myPost As String = myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VACompanyID.ToString & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/POST/CheckCompaniesForLogin.aspx", myPost.ToString)

        If s = "FALSE" Or s = "" Then
            myPlayer.VACompanyID = 0
            myPlayer.Save()
            Return False
        Else
            Console.WriteLine(s)
            ' With a trailing "<BR>", a reply such as "12;Air<BR>" splits into two pieces, the
            ' second empty, so a length of 2 means a single company.
            Dim VAArray As Array = Split(s, "<BR>")
            Dim i As Integer = 0
            ' One company: if the user agrees, its id from field 0 becomes the saved company id,
            ' and field 1 is the name shown in the question.
            If VAArray.Length = 2 Then
                Dim VAInfo() As String = Split(VAArray(0), ";")
                Dim reply As DialogResult = MessageBox("You are already member of " & VAInfo(1) & "!  Associate it with this company?", "Already a member of a VA", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If reply = Windows.Forms.DialogResult.Yes Then
                    myPlayer.VACompanyID = VAInfo(0)
                    myPlayer.Save()
                    Return True
                Else
                    Return False
                End If
            ElseIf VAArray.Length > 2 Then
                Dim myJoinFrm As New frmJoinWhichVA
                myJoinFrm.StartPosition = FormStartPosition.CenterParent
                Dim i2 As Integer = 0
                For i2 = 0 To VAArray.Length - 1
                    If VAArray(i2) <> "" Then
                        Dim tempDetails() As String = Split(VAArray(i2), ";")
                        myJoinFrm.ComboBoxEdit1.Properties.Items.Add(tempDetails(1))
                    End If
                Next
                ' The first company is preselected, so a plain OK still picks a valid entry.
                myJoinFrm.ComboBoxEdit1.SelectedIndex = 0
                Dim myResult As DialogResult = myJoinFrm.ShowDialog
                ' Cancelling leaves the saved company id unchanged.
                If myResult <> Windows.Forms.DialogResult.OK Then
                    Return False
                End If
                Dim myNewIndex As Integer = myJoinFrm.ComboBoxEdit1.SelectedIndex
                Dim myInfo() As String = Split(VAArray(myNewIndex), ";")
                myPlayer.VACompanyID = myInfo(0)
                myJoinFrm.Dispose()
                myPlayer.Save()
                Return True
            ElseIf VAArray.Length = 0 Then
                Return False
            Else
                Return True
            End If
        End If

    End Function
    ''' <summary>
    ''' Returns True when the given ICAO equals the first field of any "&lt;BR&gt;"-separated record
    ''' in the company's base list. An "ERROR" or empty reply, or no match, gives False.
    ''' </summary>
    Public Function VA_Check_Base_Owned(ByVal ICAO As String) As Boolean

        Dim myERtn As Boolean = False
        Dim myPlayer As New Player

        Dim myPost As String = myPlayer.VACompanyID & ";" & myPlayer.VAEmailAddress & ";" & myPlayer.VAUserPassword & ";" & myPlayer.VAEmailAddress & ";"
        Dim s As String = post_text_to_web(VAURL & "VA/GetBaseList.aspx", myPost.ToString)

        If s <> "ERROR" And s <> "" Then
            Dim BaseArray As String() = Split(s, "<BR>")
            Dim i As Integer = 0
            For i = 0 To BaseArray.Count - 1
                If BaseArray(i) <> "" Then
                    Dim BaseInfo As String() = Split(BaseArray(i), ";")
                    If ICAO = BaseInfo(0) Then
                        myERtn = True
                        Exit For
                    End If
                End If
            Next
        End If
        Return myERtn
    End Function
    Public Function VA_getFirstBase() As String

        Return ""

    End Function
    ''' <summary>
    ''' Fetches the company's commodity list at an airport and returns the stock of one commodity.
    ''' Records are separated by ";;;" and fields by ";"; field 3 is the commodity id and field 4
    ''' the stock. For example, the record "a;b;c;7;120;85" with CommodId 7 returns 120. An empty or
    ''' "ERROR" reply, or no matching record, returns 0, the default of the unassigned Double.
    ''' </summary>
    Public Function VA_getCommodStockAtBase(ByVal myICAO As String, ByVal CommodId As Integer) As Double

        Dim myPlayer As New Player
        Dim myERtn As Double

        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myICAO & ";"

        Dim myR As Object = post_text_to_web(VAURL & "VA/getCommodList.aspx", myPost)

        Console.WriteLine(myR)

        If myR = "" Or myR = "ERROR" Then

        Else

            Dim myArray() As String = Split(myR, ";;;")
            Dim entry As String

            For Each entry In myArray
                If entry <> "" Then
                    Dim entryArray As Array = Split(entry, ";")

                    If CInt(entryArray(3)) = CommodId Then
                        ' The stock is returned as a Double without rounding.
                        myERtn = CDbl(entryArray(4).ToString)
                        Exit For
                    End If

                End If

            Next

        End If

        Return myERtn

    End Function
    ''' <summary>
    ''' Makes the same request and parse as VA_getCommodStockAtBase but returns field 5, the
    ''' condition. With the record "a;b;c;7;120;85" and CommodId 7 it returns 85. A missing
    ''' commodity or an error reply gives 0.
    ''' </summary>
    Public Function VA_getCommodConditionAtBase(ByVal myICAO As String, ByVal CommodId As Integer) As Double

        Dim myPlayer As New Player
        Dim myERtn As Double

        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myICAO & ";"

        Dim myR As Object = post_text_to_web(VAURL & "VA/getCommodList.aspx", myPost)

        Console.WriteLine(myR)

        If myR = "" Or myR = "ERROR" Then

        Else

            Dim myArray() As String = Split(myR, ";;;")
            Dim entry As String

            For Each entry In myArray
                If entry <> "" Then
                    Dim entryArray As Array = Split(entry, ";")

                    If CInt(entryArray(3)) = CommodId Then
                        myERtn = CDbl(entryArray(5).ToString)
                        Exit For
                    End If

                End If

            Next

        End If

        Return myERtn

    End Function
    ''' <summary>
    ''' Moves a quantity of a commodity from the VA's stock at an airport down to the player. It
    ''' goes either into local base storage when DeliverBase is True or onto the fleet entry
    ''' DeliverFleet. The order is: check VA stock, check or trim local storage, read condition,
    ''' post the transfer, then write the local row. Because the local write comes only after an
    ''' "OK" reply, a rejected transfer never changes the local database. It returns False after any
    ''' message to the user and True once the local write is done.
    ''' </summary>
    Public Function VA_transfer_commod_down(ByVal Quantity As Double, ByVal myICAO As String, ByVal myId As Integer, ByVal DeliverBase As Boolean, ByVal DeliverFleet As Integer) As Boolean

        Dim myCommod As New Commod(myId, "")

        'Check VA Stock Levels
        Dim stockLevel As Double = 0

        ' Stock is read fresh from the server, so a request larger than the current stock is
        ' refused.
        stockLevel = VA_getCommodStockAtBase(myICAO, myId)

        If Quantity > stockLevel Then
            MessageBox("There is no longer enough stock of this item - please adjust the quantity!", "Not Enough Stock!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        If DeliverBase = True Then
            ' When storage is short the user may shrink the transfer to what fits. For example, 50
            ' units with 30 free becomes 30, while 0 free refuses outright. Quantity is
            ' reassigned, so every later step uses the trimmed amount.
            Dim myAvailStorage As Integer = base_get_avail_commod_storage(myICAO)
            If myAvailStorage >= Quantity Then

            Else
                If myAvailStorage = 0 Then
                    MessageBox("Not Enough Available Storage at " & myICAO, "No Available Base Storage", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                ElseIf myAvailStorage < Quantity Then
                    Dim reply As DialogResult = MessageBox("There is not enough free storage at " & myICAO & vbNewLine & vbNewLine & "Would you like to adjust the quantity to " & myAvailStorage.ToString & "?", "Not enough free Storage", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    If reply = Windows.Forms.DialogResult.Yes Then
                        Quantity = myAvailStorage
                    Else
                        Return False
                    End If
                End If
            End If
        Else


        End If

        ' Condition is read before posting because it is needed for the local row written
        ' afterwards.
        Dim myCondition As Double = VA_getCommodConditionAtBase(myICAO, myId)


        Dim myPlayer As New Player

        ' Fields are company id, user name, password, commodity id, quantity, airport and
        ' commodity name; the name comes last with no trailing semicolon.
        Dim myPost As String = myPlayer.VACompanyID.ToString & ";" & myPlayer.VAUserName & ";" & myPlayer.VAUserPassword & ";" & myId & ";" & Quantity.ToString & ";" & myICAO & ";" & commod_get_name(myId)

        Dim myR As Object = post_text_to_web(VAURL & "VA/POST/BaseCommodDown.aspx", myPost)
        Console.WriteLine(myR)

        ' Only "OK" falls through to the local write. The two known error strings get specific
        ' messages, and any other reply gets a generic one.
        If myR = "OK" Then

        ElseIf myR = "ERROR - NOT FOUND" Then

            MessageBox("That commodity is no longer available!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Return False

        ElseIf myR = "ERROR - PERMISSION" Then

            MessageBox("You do not have permission to transfer commodities to the VA!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Return False

        Else

            MessageBox("Unable to transfer the commodities at this time - please try again later!", "AirHauler 2", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Return False

        End If

        ' Base delivery merges into a row for this commodity at this airport that has no job or VA
        ' job and is not in transit; only the first such row is used. With none, a new row is
        ' inserted with the airport as base, origin and destination.
        If DeliverBase = True Then

            Dim LocalConnection As New Devart.Data.SQLite.SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
            LocalConnection.Open()
            Dim LocalCMD As New Devart.Data.SQLite.SQLiteCommand
            LocalCMD.Connection = LocalConnection
            Dim LocalR As Devart.Data.SQLite.SQLiteDataReader

            LocalCMD.CommandText = "SELECT * FROM BaseCargo WHERE BaseCargoType = @id AND BaseCargoICAO = @icao AND BaseCargoJobId = 0 AND BaseCargoVAJobId = 0 AND BaseCargoInTransit = 0"
            LocalCMD.Parameters.AddWithValue("@id", myId)
            LocalCMD.Parameters.AddWithValue("@icao", myICAO)

            LocalR = LocalCMD.ExecuteReader

            Dim tmpId As Integer = 0
            Dim tmpCondition As Double = 0
            Dim tmpQuantity As Double = 0

            If LocalR.HasRows Then
                LocalR.Read()
                tmpId = LocalR("BaseCargoId")
                tmpCondition = LocalR("BaseCargoCondition")
                tmpQuantity = LocalR("BaseCargoQuantity")
            End If

            LocalR.Close()

            ' tmpId stays 0 when no row was found, which selects the insert.
            If tmpId = 0 Then

                LocalCMD.CommandText = "INSERT INTO BaseCargo (BaseCargoType, BaseCargoTypeDesc, BaseCargoICAO, BaseCargoFromICAO, BaseCargoToICAO, BaseCargoQuantity, BaseCargoCondition, BaseCargoJobId, BaseCargoInTransit) VALUES " _
                    & "(@id, @desc, @baseICAO, @fromICAO, @toICAO, @quantity, @condition, @jobid, 0)"
                ' Parameters are cleared because the same command object still carries the
                ' SELECT's parameters.
                LocalCMD.Parameters.Clear()
                LocalCMD.Parameters.AddWithValue("@id", myId)
                LocalCMD.Parameters.AddWithValue("@desc", myCommod.Desc)
                LocalCMD.Parameters.AddWithValue("@baseICAO", myICAO)
                LocalCMD.Parameters.AddWithValue("@fromICAO", myICAO)
                LocalCMD.Parameters.AddWithValue("@toICAO", myICAO)
                LocalCMD.Parameters.AddWithValue("@quantity", Quantity)
                LocalCMD.Parameters.AddWithValue("@condition", myCondition)
                LocalCMD.Parameters.AddWithValue("@jobid", 0)

            Else
                Dim newCondition As Double = 0
                ' Condition is averaged by quantity. For example, 10 units at 80 plus 30 units at
                ' 60 gives (800 + 1800) / 40 = 65. If the existing row has zero condition or
                ' quantity, the incoming condition is used.
                If tmpCondition > 0 And tmpQuantity > 0 Then
                    Dim condTotal = (tmpCondition * tmpQuantity) + (Quantity * myCondition)
                    newCondition = condTotal / (Quantity + tmpQuantity)
                Else
                    newCondition = myCondition
                End If

                ' The quantity is added in SQL to the stored value, and the averaged condition
                ' replaces the old one.
                LocalCMD.CommandText = "UPDATE BaseCargo SET BaseCargoQuantity = (BaseCargoQuantity + @quantity), BaseCargoCondition = @condition WHERE BaseCargoId = @id"
                LocalCMD.Parameters.Clear()
                LocalCMD.Parameters.AddWithValue("@quantity", Quantity)
                LocalCMD.Parameters.AddWithValue("@condition", newCondition)
                LocalCMD.Parameters.AddWithValue("@id", tmpId)

            End If

            ' Runs whichever insert or update was prepared above.
            Dim r As Integer = LocalCMD.ExecuteNonQuery

            LocalConnection.Close()

        Else

            ' Fleet delivery looks for a row of this commodity on fleet DeliverFleet, with origin
            ' at this airport and no job or VA job. When none exists it inserts one with origin
            ' and destination both set to the airport, loaded-by 1 and a load price of 0.
            Dim LocalConnection As New Devart.Data.SQLite.SQLiteConnection(Module_Setup_Environment.myPlayerConnectionString)
            LocalConnection.Open()
            Dim LocalCMD As New Devart.Data.SQLite.SQLiteCommand
            LocalCMD.Connection = LocalConnection
            Dim LocalR As Devart.Data.SQLite.SQLiteDataReader

            LocalCMD.CommandText = "SELECT FleetCargoId, FleetCargoCondition, FleetCargoQuantity FROM FleetCargo WHERE FleetCargoCommodId = @id AND FleetCargoFleetId = @deliverFleet And FleetCargoJobId = 0 AND FleetCargoVAJobId = 0 AND FleetCargoFromICAO = @from"
            LocalCMD.Parameters.AddWithValue("@id", myId)
            LocalCMD.Parameters.AddWithValue("@deliverFleet", DeliverFleet)
            LocalCMD.Parameters.AddWithValue("@from", myICAO)

            LocalR = LocalCMD.ExecuteReader

            Dim tmpId As Integer = 0
            Dim tmpCondition As Double = 0
            Dim tmpQuantity As Double = 0

            If LocalR.HasRows Then
                LocalR.Read()
                tmpId = LocalR("FleetCargoId")
                tmpCondition = LocalR("FleetCargoCondition")
                tmpQuantity = LocalR("FleetCargoQuantity")
            End If

            LocalR.Close()

            If tmpId = 0 Then

                LocalCMD.CommandText = "INSERT INTO FleetCargo (FleetCargoFromICAO, FleetCargoToICAO, FleetCargoLoadedBy, FleetCargoCommodId, FleetCargoCommodDesc, FleetCargoFleetId, FleetCargoQuantity, FleetCargoCondition, FleetCargoLoadPrice, FleetCargoVAJobId) VALUES " _
                    & "(@from, @to, @by, @id, @desc, @fleet, @quant, @condition, @price, 0)"
                LocalCMD.Parameters.Clear()
                LocalCMD.Parameters.AddWithValue("@from", myICAO)
                LocalCMD.Parameters.AddWithValue("@to", myICAO)
                LocalCMD.Parameters.AddWithValue("@by", 1)
                LocalCMD.Parameters.AddWithValue("@id", myId)
                LocalCMD.Parameters.AddWithValue("@desc", myCommod.Desc)
                LocalCMD.Parameters.AddWithValue("@fleet", DeliverFleet)
                LocalCMD.Parameters.AddWithValue("@quant", Quantity)
                LocalCMD.Parameters.AddWithValue("@condition", myCondition)
                LocalCMD.Parameters.AddWithValue("@price", 0)


            Else

                Dim newCondition As Double = 0
                ' Same weighted average as for base storage. When the existing row has no
                ' condition or quantity, the incoming condition is used instead.
                If tmpCondition > 0 And tmpQuantity > 0 Then
                    Dim condTotal As Double = (tmpCondition * tmpQuantity) + (Quantity * myCondition)
                    newCondition = condTotal / (Quantity + tmpQuantity)
                Else
                    newCondition = myCondition
                End If

                ' The update adds the quantity to the stored value, sets the load price to 0 and
                ' writes the averaged condition.
                LocalCMD.CommandText = "UPDATE FleetCargo SET FleetCargoCondition = 100, FleetCargoQuantity = (FleetCargoQuantity + @quantity), FleetCargoLoadPrice = @price, FleetCargoCondition = @condition WHERE FleetCargoId = @cargoId"
                LocalCMD.Parameters.Clear()
                LocalCMD.Parameters.AddWithValue("@quantity", Quantity)
                LocalCMD.Parameters.AddWithValue("@cargoId", tmpId)
                LocalCMD.Parameters.AddWithValue("@price", 0)
                LocalCMD.Parameters.AddWithValue("@condition", newCondition)

            End If

            Dim r As Integer = LocalCMD.ExecuteNonQuery

            LocalConnection.Close()

        End If


        ' Reached only after the server accepted the transfer and the local insert or update ran.
        Return True

    End Function
End Module
