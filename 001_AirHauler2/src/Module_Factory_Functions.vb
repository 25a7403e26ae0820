''' <summary>
''' Advances production for factories held in the player's SQLite database. Factory_Process_All_now
''' walks every completed factory, shows progress on the splash screen, and hands each factory to
''' Factory_Process_Queue. Factory_Process_Queue turns elapsed time into production cycles for each
''' due queue entry, limited by the recipe ingredients the factory holds in stock. Stock is read
''' into Ingredients, the recipe is tallied into Requirements, cycles are tried one by one against
''' the in-memory stock, and the remaining stock and queue counts are written back. Rows left at
''' zero or below are then deleted and the factory's last process time is stamped.
''' </summary>
Module Module_Factory_Functions

    ''' <summary>
    ''' Returns True if any factory produced cargo in this pass; only then is the factories view
    ''' refreshed, and only when it is open.
    ''' </summary>
    Public Function Factory_Process_All_now(myDate As Date)
        'processes the queues of all completed factories
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myTotal As Integer = 0
        ' The count uses the same filter as the loop below, so it gives the progress denominator;
        ' when it is 0 the reader has no rows and the division in the loop is never reached.
        Dim myCountQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT COUNT(FactoryId) FROM Factory WHERE FactoryCompleted <> 0", myConnection)
        Dim result As Object = myCountQuery.ExecuteScalar
        If Not IsDBNull(result) Then myTotal = CInt(result)
        Dim cargoMade As Boolean = False
        Dim myQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT FactoryId, FactoryLastProcess FROM Factory WHERE FactoryCompleted <> 0", myConnection)
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader
        Dim myCount As Integer = 1
        myReader = myQuery.ExecuteReader
        If myReader.HasRows = False Then

        Else
            While myReader.Read
                ' The percentage divides by the count of completed factories, the same ones that
                ' are looped, so it ends at 100. For example, with 2 completed factories, the
                ' second one shows 100 / 2 * 2 = 100%.
                If isSplash Then DevExpress.XtraSplashScreen.SplashScreenManager.Default.SetWaitFormDescription("Processing Factories - " & CStr(CInt(100 / myTotal * myCount)) & "%")
                ' Each factory is processed on its own connections while this reader stays open,
                ' and one factory making cargo is enough for the whole pass to return True.
                If Factory_Process_Queue(CInt(myReader("FactoryId"))) = True Then cargoMade = True
                myCount += 1
            End While
        End If
        myReader.Close()
        myConnection.Close()
        If cargoMade Then
            If isFactoriesOpen Then myFactories.populate_details()
        End If
        Return cargoMade
    End Function

    ''' <summary>
    ''' Returns True when at least one due queue entry of the factory produced items; returns False
    ''' straight away, without stamping FactoryLastProcess, when no entry is due.
    ''' </summary>
    Public Function Factory_Process_Queue(FactoryId As Integer)
        'processes Queue and factory stock
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myConnection2 As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection2.Open()
        'if queue empty add time
        Dim myQuery As New Devart.Data.SQLite.SQLiteCommand("UPDATE FactoryQueue SET FactoryQueueLastProcessed = FactoryQueueStartedAt WHERE FactoryQueueLastProcessed IS NULL", myConnection2)
        myQuery.ExecuteNonQuery()
        'default time to 6 mins less than now to get queue
        Dim myQueueQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FactoryQueue WHERE FactoryQueueFactoryId = @id AND FactoryQueueLastProcessed < @mydate", myConnection)
        myQueueQuery.Parameters.AddWithValue("@id", FactoryId)
        ' An entry becomes due only six minutes after its last processing, which matches the
        ' six-minute cycle length used below.
        myQueueQuery.Parameters.AddWithValue("@mydate", Now().AddMinutes(-6))
        Dim myReader As Devart.Data.SQLite.SQLiteDataReader = myQueueQuery.ExecuteReader
        If myReader.HasRows = False Then
            myReader.Close()
            myReader = Nothing
            myConnection.Close()
            myConnection2.Close()
            Return False
        Else
            Dim cargoMade As Boolean = False
            While myReader.Read
                Dim lastProcessTime As Date
                'get ingredients 
                Dim myStockQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM FactoryStock WHERE FactoryStockFactoryId = @myid", myConnection)
                myStockQuery.Parameters.AddWithValue("@myid", FactoryId)
                ' If the factory has no stock rows, the array keeps its single default element
                ' with ItemId 0 and AvailQuant 0.
                Dim tmpIngredient(0) As Ingredients
                Dim myReaderQty As Devart.Data.SQLite.SQLiteDataReader = myStockQuery.ExecuteReader
                Dim myCount As Integer = 0
                Do While myReaderQty.Read
                    ReDim Preserve tmpIngredient(myCount)
                    tmpIngredient(myCount).ItemId = myReaderQty("FactoryStockCargoItem")
                    tmpIngredient(myCount).AvailQuant = myReaderQty("FactoryStockQuantity")
                    myCount += 1
                Loop
                myReaderQty.Close()
                If IsDBNull(myReader("FactoryQueueLastProcessed")) Then
                    lastProcessTime = CDate(myReader("FactoryQueueStartedAt"))
                Else
                    lastProcessTime = CDate(myReader("FactoryQueueLastProcessed"))
                End If
                Dim myComod As New Commod(CInt(myReader("FactoryQueueItemid")), "")
                Dim myQty As Integer = CInt(myReader("FactoryQueueQuantity"))
                Dim Ingredients1 As String = myComod.Recipe
                ' Recipe is a comma-separated list of item IDs, where a repeated ID means more of
                ' that item per cycle; an empty recipe gives one empty string.
                Dim tmpArray() As String = Split(Ingredients1, ",")
                Dim myCyclesMade As Integer = myComod.RecipeNumPerCycle
                Dim myTmpCyclesMade As Integer = 0
                Dim myRequirements(0) As Requirements
                Dim i As Integer = 0
                Dim i2 As Integer = 0
                Dim i3 As Integer = 0
                'add requirements to required array
                If tmpArray(0) <> "" Then
                    For i = 0 To tmpArray.Length - 1
                        Dim flagged As Boolean = False
                        For i2 = 0 To myRequirements.Length - 1
                            If myRequirements(i2).ItemId = CInt(tmpArray(i)) Then
                                flagged = True
                                myRequirements(i2).Quant += 1
                                Exit For
                            End If
                        Next
                        If flagged = False Then
                            ' Since i3 starts at 0, the first distinct item overwrites the
                            ' placeholder element; with an empty recipe the placeholder stays as
                            ' ItemId 0, Quant 0.
                            ReDim Preserve myRequirements(i3)
                            myRequirements(i3).ItemId = tmpArray(i)
                            myRequirements(i3).Quant += 1
                            i3 += 1
                        End If
                    Next
                Else

                End If

                Dim myTempCyclesMadePerHr As Integer = myCyclesMade
                ' Beyond twelve minutes, the base count is multiplied by elapsed minutes over 6,
                ' and the product is rounded back to Integer. For example, a base of 2 and 30
                ' minutes gives 2 * 5 = 10 attempts; 13 minutes gives about 4. At twelve minutes
                ' or less, only the base count is attempted.
                If Math.Abs(DateDiff(DateInterval.Minute, lastProcessTime, Now)) > 12 Then
                    myCyclesMade *= Math.Abs(Math.Floor(DateDiff(DateInterval.Minute, lastProcessTime, Now)) / 6)

                End If
                ' Attempts never exceed what is still left to make on this queue entry.
                If myCyclesMade > myReader("FactoryQueueQuantity") Then
                    myCyclesMade = myReader("FactoryQueueQuantity")
                End If
                myTempCyclesMadePerHr = myCyclesMade
                ' Each iteration tries one recipe cycle against the in-memory stock. Stock only
                ' goes down, so once a check fails every later one fails too, and myTmpCyclesMade
                ' counts only successes.
                For i = myTempCyclesMadePerHr To 1 Step -1
                    Dim flagok As Boolean = True
                    Dim tmpReqId As Integer = 0
                    Dim TmpReqQty As Integer = 0
                    Dim tmpReqAmt As Integer = 0
                    For i2 = 0 To myRequirements.Count - 1
                        Dim flagAvail As Boolean = False
                        For i3 = 0 To tmpIngredient.Count - 1
                            If tmpIngredient(i3).ItemId = myRequirements(i2).ItemId Then
                                flagAvail = True
                                If tmpIngredient(i3).AvailQuant < myRequirements(i2).Quant Then
                                    flagok = False
                                End If
                            End If
                        Next
                        ' Only the placeholder of an empty recipe has Quant 0, so such a recipe
                        ' passes every check and consumes nothing.
                        If Not flagAvail AndAlso myRequirements(i2).Quant > 0 Then 'do not have the item in stock
                            flagok = False
                        End If
                    Next
                    ' For example, stock {5:5, 7:1}, requirements {5:2, 7:1} and three attempts:
                    ' the first leaves {5:3, 7:0}, and the second and third fail on item 7, so one
                    ' cycle is made.
                    If flagok Then
                        'remove resources from each available stock
                        For i2 = 0 To myRequirements.Count - 1
                            For i3 = 0 To tmpIngredient.Count - 1
                                If tmpIngredient(i3).ItemId = myRequirements(i2).ItemId Then
                                    tmpIngredient(i3).AvailQuant -= myRequirements(i2).Quant
                                    Exit For
                                End If
                            Next
                        Next

                        myTmpCyclesMade += 1
                    End If
                Next


                If myTmpCyclesMade > 0 Then


                    'update stock
                    For i = 0 To tmpIngredient.Count - 1
                        ' Every stock row held in memory is written back, used or not; rows
                        ' brought to zero are removed by the delete after the loop.
                        Dim myQuery2 As New Devart.Data.SQLite.SQLiteCommand("UPDATE FactoryStock SET FactoryStockQuantity = @stock WHERE FactoryStockCargoItem = @item AND FactoryStockFactoryId = @factoryId", myConnection2)
                        myQuery2.Parameters.AddWithValue("@stock", tmpIngredient(i).AvailQuant)
                        myQuery2.Parameters.AddWithValue("@item", tmpIngredient(i).ItemId)
                        myQuery2.Parameters.AddWithValue("@factoryId", FactoryId)
                        myQuery2.ExecuteNonQuery()
                    Next
                    ' The factory is credited with the number of successful cycles, not the number
                    ' attempted.
                    myComod.AddStockToFactory(FactoryId, myTmpCyclesMade)
                    ' The remaining quantity drops and the produced count rises by the same
                    ' number, and the entry's clock restarts at now.
                    Dim MyQuery1 As New Devart.Data.SQLite.SQLiteCommand("UPDATE FactoryQueue SET FactoryQueueQuantity = (FactoryQueueQuantity - @numMade), FactoryQuantityProduced = (FactoryQuantityProduced + @numMade), FactoryQueueLastProcessed = @proc WHERE FactoryQueueId = @queueId", myConnection)
                    MyQuery1.Parameters.AddWithValue("@numMade", myTmpCyclesMade)
                    MyQuery1.Parameters.AddWithValue("@proc", Now)
                    MyQuery1.Parameters.AddWithValue("@queueId", myReader("FactoryQueueId"))
                    MyQuery1.ExecuteNonQuery()
                    cargoMade = True
                Else
                    ' Even when nothing was made, the clock restarts, so time spent waiting for
                    ' ingredients is not turned into cycles once they arrive.
                    Dim myquery3 As New Devart.Data.SQLite.SQLiteCommand("UPDATE FactoryQueue SET FactoryQueueLastProcessed = @proc WHERE FactoryQueueId = @queueId", myConnection)
                    myquery3.Parameters.AddWithValue("@proc", Now)
                    myquery3.Parameters.AddWithValue("@queueId", myReader("FactoryQueueId"))
                    myquery3.ExecuteNonQuery()
                End If

            End While
            myReader.Close()
            myReader = Nothing
            'check stock and zap any spare 0's
            Dim mySql As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM FactoryStock WHERE FactoryStockQuantity <= 0", myConnection)
            mySql.ExecuteNonQuery()
            ' Neither delete filters by factory, so empty stock rows and finished queue entries of
            ' every factory are cleared; a queue entry drops out once its quantity reaches zero.
            mySql.CommandText = "DELETE FROM FactoryQueue WHERE FactoryQueueQuantity <= 0"
            mySql.ExecuteNonQuery()

            ' The factory is stamped only when it had due queue entries, since the early return
            ' skips this.
            Dim myquery4 As New Devart.Data.SQLite.SQLiteCommand("UPDATE Factory SET FactoryLastProcess = @myProc WHERE FactoryId = @myId", myConnection)
            myquery4.Parameters.AddWithValue("@myProc", Now)
            myquery4.Parameters.AddWithValue("@myId", FactoryId)
            myquery4.ExecuteNonQuery()
            myConnection.Close()
            myConnection2.Close()
            Return cargoMade
        End If
    End Function

    ''' <summary>
    ''' Returns the summed quantity of all items in the factory's stock; SUM yields NULL when there
    ''' are no rows, and that is returned as 0.
    ''' </summary>
    Public Function factory_Get_Total_Quantity(factoryId As Integer)
        Dim myConnection As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)
        myConnection.Open()
        Dim myQuery As New Devart.Data.SQLite.SQLiteCommand("SELECT SUM(FactoryStockQuantity) FROM FactoryStock WHERE FactoryStockFactoryId = @factoryId", myConnection)
        myQuery.Parameters.AddWithValue("@factoryId", factoryId)
        Dim results As Object = myQuery.ExecuteScalar
        If IsDBNull(results) Then
            results = 0
        End If
        myQuery.Dispose()
        myConnection.Close()
        Return results
    End Function
    ''' <summary>
    ''' One stock row held in memory, reduced as cycles are made and then written back to
    ''' FactoryStock.
    ''' </summary>
    Public Structure Ingredients
        Dim ItemId As Integer
        Dim AvailQuant As Integer
    End Structure

    ''' <summary>
    ''' One distinct recipe item and how many of it a single cycle consumes.
    ''' </summary>
    Public Structure Requirements
        Dim ItemId As Integer
        Dim Quant As Integer
    End Structure


End Module
