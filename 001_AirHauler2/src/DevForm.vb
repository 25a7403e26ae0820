' Runs one-off maintenance jobs on SQLite data from a developer form, with one button per job. The
' jobs fill airport population and longest-runway columns, copy each airport's ICAO into its gate
' and runway rows, store a picture in cargo types, and search for airports that should get new
' stock. Most jobs open a reader over Airport and run one parameterized UPDATE per row, sometimes
' on a second connection inside a transaction. SimpleButton10 drives check_value and check_add to
' fill NewStock, and SimpleButton11 then draws those airports on the map that the load handler set
' up. Other buttons open an airport chooser and play sounds.
Imports Devart.Data

Public Class DevForm

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        process_route(1)
    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        Dim myFrmSDChooser As New frmSDAirportChooser(True, False, False, 0, 0, "", False)
        myFrmSDChooser.StartPosition = FormStartPosition.CenterParent
        myFrmSDChooser.ShowDialog()

    End Sub

    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click


        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()

        Dim myCMD1 As New SQLite.SQLiteCommand("SELECT AirportId, AirportICAO FROM Airport", myConn)
        ' The SELECT text here never runs; it is replaced with the UPDATE for every row read.
        Dim myCMD2 As New SQLite.SQLiteCommand("SELECT * FROM Airport", myConn)
        Dim myData1 As SQLite.SQLiteDataReader

        Dim myTran As SQLite.SQLiteTransaction


        myData1 = myCMD1.ExecuteReader
        ' The transaction starts after the reader is open on the same connection, and myCMD2 is
        ' enlisted in it, so all the per-airport UPDATEs are committed together at the end.
        myTran = myConn.BeginTransaction
        myCMD2.Transaction = myTran
        Dim myVal As Double = 0
        Dim mySql As String = ""
        Dim rowCounter As Integer = 0
        Do While myData1.Read
            ' The catchment value for the row's ICAO is what gets stored as AirportPopulation.
            myVal = fn_get_catchment_for_ICAO(myData1("AirportICAO"))
            mySql = "UPDATE Airport SET AirportPopulation = @myVal WHERE AirportId = @airportId"
            myCMD2.CommandText = mySql
            ' The same command object is reused for every row, so its parameters must be cleared
            ' first; otherwise each AddWithValue would stack another copy of the parameter onto
            ' the last row's set.
            myCMD2.Parameters.Clear()
            myCMD2.Parameters.AddWithValue("@myVal", myVal)
            myCMD2.Parameters.AddWithValue("@airportId", myData1("AirportId"))
            myCMD2.ExecuteNonQuery()
            rowCounter += 1


            Console.WriteLine(rowCounter.ToString & "  " & myData1("AirportICAO") & "   " & myVal.ToString)
            myVal = 0
        Loop
        ' The reader is closed before Commit, so the commit runs with no reader still open on the
        ' connection.
        myData1.Close()

        myTran.Commit()
        Console.WriteLine(Now.ToLongTimeString)

        myConn.Close()
        SimpleButton3.Text = rowCounter.ToString & " done"


    End Sub

    Private Sub SimpleButton4_Click(sender As Object, e As EventArgs) Handles SimpleButton4.Click
        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myCMD1 As New SQLite.SQLiteCommand("SELECT * FROM Airport", myConn)
        Dim myCMD2 As New SQLite.SQLiteCommand("SELECT * FROM Runway", myConn)
        Dim myCMD3 As New SQLite.SQLiteCommand("", myConn)
        Dim myData1 As SQLite.SQLiteDataReader

        ' Left untyped so it can hold either the numeric scalar or DBNull.
        Dim myLength
        Dim myCounter As Integer = 0
        myData1 = myCMD1.ExecuteReader
        Do While myData1.Read
            myCMD2.CommandText = "SELECT MAX(RunwayLength) FROM Runway WHERE RunwayAirportId = @airportId"
            myCMD2.Parameters.Clear()
            myCMD2.Parameters.AddWithValue("@airportId", myData1("AirportId"))
            ' MAX over no matching rows gives NULL. For example, an airport with no Runway rows
            ' yields DBNull, and 0 is stored as its longest runway.
            myLength = myCMD2.ExecuteScalar
            If IsDBNull(myLength) Then
                myLength = 0
            Else

            End If

            ' No transaction is used here, so each airport's UPDATE is committed on its own as it
            ' runs.
            myCMD3.CommandText = "UPDATE Airport SET AirportLongestRunway = @myVal WHERE AirportId = @airportId"
            myCMD3.Parameters.Clear()
            myCMD3.Parameters.AddWithValue("@myVal", myLength)
            myCMD3.Parameters.AddWithValue("@airportId", myData1("AirportId"))
            myCMD3.ExecuteNonQuery()
            Console.WriteLine(myCounter.ToString)
            myCounter += 1
        Loop
        myConn.Close()
        SimpleButton4.Text = "Done"


    End Sub

    Private Sub SimpleButton5_Click(sender As Object, e As EventArgs) Handles SimpleButton5.Click
        Dim myPicture As Image
        PictureEdit1.LoadImage()
        myPicture = PictureEdit1.Image
        ' When the edit holds no image after loading, nothing is written.
        If PictureEdit1.Image Is Nothing Then

        Else
            ' This job writes to the player database, not the static one the other jobs use.
            Dim myConn As New SQLite.SQLiteConnection(myPlayerConnectionString)
            myConn.Open()
            ' The UPDATE has no WHERE clause, so every CargoType row receives the same image.
            Dim mycmd As New SQLite.SQLiteCommand("UPDATE CargoType SET CargoTypeImage = @image", myConn)
            ' ImageToBlob supplies the @image parameter built from the loaded picture.
            mycmd.Parameters.Add(ImageToBlob("@image", myPicture))
            mycmd.ExecuteNonQuery()
            mycmd.Dispose()
            myConn.Close()

        End If

    End Sub

    Private Sub SimpleButton6_Click(sender As Object, e As EventArgs) Handles SimpleButton6.Click
        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        ' Airport rows are read on myConn while the updates go through a second connection that
        ' holds the transaction, so the reader and the writes stay on separate connections.
        Dim myConn2 As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn2.Open()
        Dim myTran As SQLite.SQLiteTransaction
        myTran = myConn2.BeginTransaction

        Dim myCMD1 As New SQLite.SQLiteCommand("SELECT * FROM Airport", myConn)

        Dim myCMD2 As New SQLite.SQLiteCommand("", myConn2)
        Dim myData As SQLite.SQLiteDataReader
        Dim counter As Integer = 0
        myData = myCMD1.ExecuteReader
        Do While myData.Read
            ' Every gate of the airport gets its ICAO. For example, an airport with three Gate
            ' rows has all three updated by one statement.
            myCMD2.CommandText = "UPDATE Gate SET GateICAO = @icao WHERE GateAirport = @airportId"
            myCMD2.Parameters.Clear()
            myCMD2.Parameters.AddWithValue("@icao", myData("AirportICAO"))
            myCMD2.Parameters.AddWithValue("@airportId", myData("AirportId"))
            myCMD2.ExecuteNonQuery()
            counter = counter + 1
            SimpleButton6.Text = counter.ToString
            ' Lets the form repaint the running count on the button while the loop is busy.
            Application.DoEvents()


        Loop
        myTran.Commit()
        myConn.Close()
        myConn2.Close()
        SimpleButton6.Text = "Done"
    End Sub

    Private Sub SimpleButton7_Click(sender As Object, e As EventArgs) Handles SimpleButton7.Click
        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myConn2 As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn2.Open()
        Dim myTran As SQLite.SQLiteTransaction
        myTran = myConn2.BeginTransaction

        Dim myCMD1 As New SQLite.SQLiteCommand("SELECT * FROM Airport", myConn)

        Dim myCMD2 As New SQLite.SQLiteCommand("", myConn2)
        Dim myData As SQLite.SQLiteDataReader
        Dim counter As Integer = 0
        myData = myCMD1.ExecuteReader
        Do While myData.Read
            ' Same pattern as the gate job, applied to Runway rows keyed by RunwayAirportId.
            myCMD2.CommandText = "UPDATE Runway SET RunwayAirportICAO = @icao WHERE RunwayAirportId = @airportId"
            myCMD2.Parameters.Clear()
            myCMD2.Parameters.AddWithValue("@icao", myData("AirportICAO"))
            myCMD2.Parameters.AddWithValue("@airportId", myData("AirportId"))
            myCMD2.ExecuteNonQuery()
            counter = counter + 1
            SimpleButton7.Text = counter.ToString
            Application.DoEvents()


        Loop
        myTran.Commit()
        myConn.Close()
        myConn2.Close()
        SimpleButton7.Text = "Done"
    End Sub

    Private Sub SimpleButton8_Click(sender As Object, e As EventArgs) Handles SimpleButton8.Click
        ' BubbleLoop runs as a task, so the cabin sound is started off the UI thread.
        Task.Factory.StartNew(Sub() BubbleLoop())
    End Sub

    Private Sub SimpleButton9_Click(sender As Object, e As EventArgs) Handles SimpleButton9.Click
        Dim myPlayer As New MCIPlayer(Me, myAppPath & "Sounds\Seatbelt.wav")
        myPlayer.Play(AudioPlayMode.Background)
    End Sub

    Private Sub BubbleLoop()

        Dim myPlayer As New MCIPlayer(Me, myAppPath & "Sounds\cabin.wav")
        myPlayer.Play(AudioPlayMode.Background)

    End Sub

    Private Sub SimpleButton10_Click(sender As Object, e As EventArgs) Handles SimpleButton10.Click
        ' Three connections are opened so that three readers can be open at once: cargo types on
        ' myConn2, candidate airports on myConn, and neighbour searches on myConn3.
        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()
        Dim myConn2 As New SQLite.SQLiteConnection(myStaticConnectionString)
        Dim myConn3 As New SQLite.SQLiteConnection(myStaticConnectionString)


        myConn2.Open()
        myConn3.Open()
        ' Only tier-2 cargo types are checked, and each one needs the components listed in its
        ' recipe.
        Dim mycmd As New SQLite.SQLiteCommand("SELECT * FROM CargoType WHERE CargoTypeTier = 2", myConn2)

        Dim mydata As SQLite.SQLiteDataReader

        Dim counter As Integer = 0
        Dim counter2 As Integer = 0
        Dim counter3 As Integer = 0

        mydata = mycmd.ExecuteReader
        Do While mydata.Read

            counter = 0
            counter2 += 1
            listStock.Items.Add("Check Item: " & mydata("CargoTypeDesc") & " ======================================")
            listStock.Items.Add(mydata("CargoTypeRecipe"))
            Dim mycomps As New List(Of Integer)
            Dim components() As String
            Dim numComp As Integer = 0
            ' The recipe is a comma-separated list of cargo ids. For example, "12,40" becomes the
            ' list [12, 40]; each piece is converted to Integer when it is added.
            components = Split(mydata("CargoTypeRecipe"), ",")
            For numComp = 0 To components.Count - 1
                mycomps.Add(components(numComp))

            Next

            ' The candidate airports, those with more than 10 gates, are queried again for every
            ' cargo type.
            Dim mycmd4 As New SQLite.SQLiteCommand("SELECT * From Airport WHERE AirportGates > 10 ORDER BY AirportICAO ", myConn)

            Dim mydata2 As SQLite.SQLiteDataReader

            mydata2 = mycmd4.ExecuteReader
            Dim ok As Boolean = False


            Do While mydata2.Read

                ' The Airport object supplies Lat and Lon for the neighbour window below.
                Dim mytestairport As New Airport(mydata2("AirportICAO").ToString)
                Dim myTestCheck As Boolean = False
                counter += 1
                ok = False
                ' If this airport itself prices every component, it needs nothing added.
                myTestCheck = check_value(mydata2("AirportICAO"), mycomps)
                If myTestCheck Then
                    ok = True
                Else

                    ' The window spans 1 on either side of the airport's Lat and Lon. For example,
                    ' Lat 51.5 searches 50.5 to 52.5.
                    Dim myXMile As Integer = 1
                    Dim mycmd3 As New SQLite.SQLiteCommand("SELECT * FROM Airport WHERE AirportICAO <> @icao AND AirportLat > @latMin AND AirportLat < @latMax AND AirportLon > @lonMin AND AirportLon < @lonMax", myConn3)
                    mycmd3.Parameters.AddWithValue("@icao", mydata2("AirportICAO"))
                    mycmd3.Parameters.AddWithValue("@latMin", mytestairport.Lat - myXMile)
                    mycmd3.Parameters.AddWithValue("@latMax", mytestairport.Lat + myXMile)
                    mycmd3.Parameters.AddWithValue("@lonMin", mytestairport.Lon - myXMile)
                    mycmd3.Parameters.AddWithValue("@lonMax", mytestairport.Lon + myXMile)
                    Dim mydata3 As SQLite.SQLiteDataReader = mycmd3.ExecuteReader
                    counter3 = 0
                    If mydata3.HasRows Then
                        Do While mydata3.Read
                            counter3 += 1
                            myTestCheck = check_value(mydata3("AirportICAO"), mycomps)
                            If myTestCheck = True Then
                                Exit Do

                            End If

                        Loop
                    Else
                        ' An airport with no neighbours in the window is treated as passing, so it
                        ' never gets stock added.
                        myTestCheck = True
                    End If
                    mydata3.Close()


                End If
                ' Only when neither the airport nor any neighbour passes check_value is the cargo
                ' type recorded at this airport.
                If myTestCheck Then
                Else

                    check_add(mydata2("AirportICAO"), mydata("CargoTypeId"))

                    listStock.Items.Add("Ok - " & mydata2("AirportICAO"))

                End If


                ' Shows cargo types processed, airports checked for the current type, and
                ' neighbours scanned in the last window search.
                LabelControl1.Text = counter2.ToString & " / " & counter.ToString & " / " & counter3.ToString


                Application.DoEvents()

            Loop
            mydata2.Close()


        Loop
        mydata.Close()
        myConn.Close()
        myConn3.Close()
        myConn2.Close()


    End Sub

    ''' <summary>
    ''' Returns True only when every component has at least one AirportPrices row for the ICAO and
    ''' every such row has a positive price. Output gets one entry per price row, or a single False
    ''' when a component has no rows. For example, components [12, 40] with 12 priced at 5 and no
    ''' row for 40 give [True, False], so the result is False.
    ''' </summary>
    Function check_value(ByVal icao As String, ByVal components As List(Of Integer)) As Boolean


        Dim myConn As New SQLite.SQLiteConnection(myStaticConnectionString)
        myConn.Open()


        Dim check As Boolean = False

        Dim myCMD4 As New SQLite.SQLiteCommand("", myConn)
        Dim counter2 As Integer = 0
        Dim output As New List(Of Boolean)

        For counter2 = 0 To components.Count - 1
            myCMD4.CommandText = "SELECT * FROM AirportPrices WHERE AirportPricesICAO = @icao AND AirportPricesCargoId = @cargoId"
            myCMD4.Parameters.Clear()
            myCMD4.Parameters.AddWithValue("@icao", icao)
            myCMD4.Parameters.AddWithValue("@cargoId", components(counter2))
            Dim myData4 As SQLite.SQLiteDataReader = myCMD4.ExecuteReader
            If myData4.HasRows Then
                Do While myData4.Read
                    If myData4("AirportPricesPrice") > 0 Then
                        check = True
                        output.Add(True)
                    Else
                        output.Add(False)
                    End If
                Loop
            Else
                output.Add(False)
            End If
            myData4.Close()

        Next

        myConn.Close()

        Dim trueOK As Boolean = True
        ' check is set only by a positive price, so an empty component list, or one where no row
        ' is positive, returns False without looking at output.
        If check Then

            For counter2 = 0 To output.Count - 1

                If Not output(counter2) Then
                    trueOK = False


                End If

            Next
        Else
            trueOK = False
        End If

        Return trueOK


    End Function
    ''' <summary>
    ''' Inserts a NewStock row for the ICAO and cargo id, with the name looked up by
    ''' commod_get_name, and logs it to the list. Any exception goes to the console and is
    ''' swallowed, and True is returned either way.
    ''' </summary>
    Function check_add(icao, itemId)
        Try


            Dim myConn2 As New SQLite.SQLiteConnection(myStaticConnectionString)
            myConn2.Open()
            Dim myCMD5 As New SQLite.SQLiteCommand("INSERT INTO NewStock (ICAO, CommodId, CommodName) VALUES (@icao, @commodId, @commodName)", myConn2)
            myCMD5.Parameters.AddWithValue("@icao", icao)
            myCMD5.Parameters.AddWithValue("@commodId", itemId)
            myCMD5.Parameters.AddWithValue("@commodName", commod_get_name(itemId))
            myCMD5.ExecuteNonQuery()
            myConn2.Close()
            listStock.Items.Add("Added - " & icao & " - " & commod_get_name(itemId))

        Catch ex As Exception
            Console.WriteLine(ex.ToString)

        End Try
        Return True

    End Function

    Private Sub listStock_SelectedIndexChanged(sender As Object, e As EventArgs) Handles listStock.SelectedIndexChanged

    End Sub

    Private Sub DevForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets up myMap, which SimpleButton11 later draws on.
        Gmap_INIT(myMap)
    End Sub

    Private Sub SimpleButton11_Click(sender As Object, e As EventArgs) Handles SimpleButton11.Click
        Dim myconnection As New SQLite.SQLiteConnection(myStaticConnectionString)
        myconnection.Open()
        ' DISTINCT makes each airport appear once, even when several cargo types were added for
        ' it.
        Dim myCMD As New SQLite.SQLiteCommand("SELECT DISTINCT(ICAO) as myICAO FROM NewStock", myconnection)
        Dim myData As SQLite.SQLiteDataReader
        myData = myCMD.ExecuteReader
        Do While myData.Read
            ' Draws each airport that check_add recorded, with the remaining arguments left empty
            ' or False.
            Gmap_Draw_Airport(myData("myICAO"), myMap, "", "", "", False)
        Loop
        myData.Close()
        myconnection.Close()
    End Sub
End Class
