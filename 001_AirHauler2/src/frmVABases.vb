''' <summary>
''' Shows the virtual airline's bases in a grid and on a map, lets the player open or close a base,
''' and lists the commodities stored at the selected base along with how full its storage is. Load
''' sets up the map and the column layouts of the two DataTables, fetches the base list from the web
''' service, marks each base on the map, centres the map on the first base and loads the focused
''' base's stock. Every server call is a semicolon-delimited text POST carrying the player's
''' credentials, and each reply is plain text compared against strings such as "OK", "ERROR" or
''' "PERMISSIONS". GridView2 is the source of the current base: drawing, positioning and detail
''' loading all read ICAO from it, so populate_VA_Bases must bind the table before they run. The
''' myICAO field holds the base whose detail was last loaded, and the transfer and storage dialogs
''' receive it.
''' </summary>
Public Class frmVABases

    Private myBaseTable As New DataTable
    Private myCommodTable As New DataTable
    Private myICAO As String

    ''' <summary>
    ''' Raises isMyVABasesOpen, which the Closing handler lowers again.
    ''' </summary>
    Private Sub frmVABases_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' open and load the VA Bases info from the site
        isMyVABasesOpen = True

        ' setup 
        Gmap_INIT(baseMap)

        setup_tables()
        populate_VA_Bases()

        Draw_VA_Bases(baseMap)
        ' Reads row 0 of GridView2, so it only works after populate_VA_Bases has bound the table.
        Position_First_VA_Base(baseMap)

        populate_base_detail()

      
    End Sub
    ''' <summary>
    ''' Columns are added without types, so every cell is stored as an Object. populate_base_detail
    ''' and the grids look columns up by these exact names.
    ''' </summary>
    Sub setup_tables()
        'create the base table first

        With myBaseTable
            .Columns.Add("ICAO")
            .Columns.Add("Name")
            .Columns.Add("City")
            .Columns.Add("State")
            .Columns.Add("Country")
            .Columns.Add("Opening Cost")
            .Columns.Add("Monthly Rental")
            .Columns.Add("Storage Capacity")

        End With


        ' now the commod table

        With myCommodTable
            .Columns.Add("ID")
            .Columns.Add("CargoId")
            .Columns.Add("Commodity")
            .Columns.Add("Quantity")
            .Columns.Add("Condition")

        End With

     

    End Sub
    Sub populate_VA_Bases()

        ' Clears first, so an "ERROR" or empty reply leaves an empty grid rather than the previous
        ' list.
        myBaseTable.Clear()

        ' do the POST, returning a list of bases - delimited by <BR>
        Dim myNewPlayer As New Player
        ' The server expects the fields in this order: company ID, email, password, email.
        Dim myposttext As String = myNewPlayer.VACompanyID & ";" & myNewPlayer.VAEmailAddress & ";" & myNewPlayer.VAUserPassword & ";" & myNewPlayer.VAEmailAddress & ";"

        Dim recstring As String = post_text_to_web(VAURL & "VA/GetBaseList.aspx", myposttext.ToString)

        ' Each base record is "ICAO;opening cost;monthly rental;storage capacity". Records are
        ' separated by <BR>, so a trailing <BR> leaves an empty last element that the check below
        ' skips.
        If recstring <> "ERROR" And recstring <> "" Then
            ' list returned
            ' split first of all on <BR>


            Dim recArray() As String = Split(recstring, "<BR>")

            Dim t As Integer = 0
            For t = 0 To recArray.Count - 1
                If recArray(t) <> "" Then

                Dim mysplit = Split(recArray(t), ";")
                Dim myAirport As Airport = New Airport(mysplit(0))
                Dim myrow As DataRow = myBaseTable.NewRow
                ' A base whose airport lookup yields no ICAO is skipped rather than added as a
                ' blank row.
                If IsDBNull(myAirport.ICAO) = True Or IsNothing(myAirport.ICAO) = True Then
                Else
                            myrow("ICAO") = myAirport.ICAO
                            myrow("Name") = myAirport.Name
                            myrow("City") = myAirport.City
                            myrow("State") = myAirport.State
                            myrow("Country") = myAirport.Country
                            ' CDbl throws on a non-numeric field, which stops the rest of the list
                            ' from loading.
                            myrow("Opening Cost") = CDbl(mysplit(1))
                            myrow("Monthly Rental") = CDbl(mysplit(2))
                            myrow("Storage Capacity") = CDbl(mysplit(3))
                            myBaseTable.Rows.Add(myrow)
                    End If
                End If

            Next

            ' all good

        End If

        ' The table is bound before Draw_VA_Bases because drawing walks the rows of GridView2, not
        ' the DataTable.
        gridBase.DataSource = myBaseTable
        GridView2.BestFitColumns()
        Draw_VA_Bases(baseMap)



        ' After the list is shown, sends username, password, email and company ID to the tick
        ' endpoint.
        myposttext = myNewPlayer.VAUserName & ";" & myNewPlayer.VAUserPassword & ";" & myNewPlayer.VAEmailAddress & ";" & myNewPlayer.VACompanyID.ToString & ";"

        myposttext = post_text_to_web(VAURL & "VA/POST/tick.aspx", myposttext)

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_VA_Bases()

    End Sub
    ''' <summary>
    ''' Each row is drawn inside its own Try, so one airport that fails to draw does not stop the
    ''' remaining markers.
    ''' </summary>
    Sub Draw_VA_Bases(MyMap As GMap.NET.WindowsForms.GMapControl)
        Dim i As Integer = 0

        For i = 0 To GridView2.RowCount - 1

            Try
                ' draw it on the bases map
                Gmap_Draw_Airport(GridView2.GetRowCellValue(i, "ICAO"), MyMap, "Blue", "", "", False)
            Catch ex As Exception
                Console.WriteLine(ex.InnerException)
            End Try

        Next
    End Sub
    Sub Position_First_VA_Base(mymap As GMap.NET.WindowsForms.GMapControl)
        Dim myicao As String = GridView2.GetRowCellValue(0, "ICAO")
        ' In VB a Nothing string compares equal to "", so an empty ICAO cell also leaves the map
        ' where it is.
        If myicao = "" Then Exit Sub
        Dim mypos As GMap.NET.PointLatLng = New GMap.NET.PointLatLng(Airport_Get_lat(myicao), Airport_Get_Lon(myicao))
        mymap.Position = mypos
        mymap.Refresh()
    End Sub

    Private Sub frmVABases_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        isMyVABasesOpen = False
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        do_new_VA_base()
    End Sub
    ''' <summary>
    ''' Returns True only when the server confirms the new base. Exit Function returns the Boolean
    ''' default False, as does the final Else branch. The order is: pick airport, confirm cost,
    ''' check cash, withdraw cash, add base, refund if the add fails.
    ''' </summary>
    Function do_new_VA_base() As Boolean
        Dim myNewPlayer As New Player
        Dim mycompanyid As Integer = myNewPlayer.VACompanyID

        ' OPEN A NEW VA BASE
        ' choose the airport
        Dim myairportICAo As String

        Dim myFrm As New frmSDAirportChooser(False, False, False, 0, 0, "", False)
        myFrm.StartPosition = FormStartPosition.CenterParent
        myFrm.Text = "Choose Departure Airport"
        Dim myresult As System.Windows.Forms.DialogResult = myFrm.ShowDialog()

        If myresult = System.Windows.Forms.DialogResult.OK Then
            ' Read the chosen ICAO before Dispose, since the chooser is released on both paths.
            myairportICAo = myFrm.get_myICAO
            myFrm.Dispose()
        Else
            myFrm.Dispose()
            Return False
        End If
        If myairportICAo = "" Then Exit Function

        Dim mymsgresult As System.Windows.Forms.DialogResult

        ' we need to check the price of the airport opening first
        Dim myDepAirport As Airport = New Airport(myairportICAo)
        ' ask user if they are sure?

        mymsgresult = MessageBox("Opening a base at " & myairportICAo & " will cost " & FormatCurrency(myDepAirport.OpeningCost, 0) & ".  Do you want to open the base?", "Open Base?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If mymsgresult <> Windows.Forms.DialogResult.Yes Then
            Return False
        End If


        ' we need to check we have enough VA Company Cash Available

        Dim myVACompany As VA_OwnCompany = New VA_OwnCompany(mycompanyid)


        ' The comparison is <=, so cash exactly equal to the cost is refused. For example, 50000
        ' cash against a 50000 opening cost shows the warning.
        If myVACompany.Cash <= myDepAirport.OpeningCost Then
            DevExpress.XtraEditors.XtraMessageBox.Show("You cannot afford to open a base at " & myairportICAo, "Not enough VA Cash!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Function
        End If


        ' Withdraw the cash away
        Dim myposttext As String = ""
        ' FormatNumber with 0 decimals rounds the cost, for example 12345.6 becomes "12,346" in an
        ' English locale. The same text is sent to the add and refund calls, so all three amounts
        ' agree. The "; " before the amount includes a space.
        myposttext = mycompanyid.ToString & ";" & myNewPlayer.VAUserName & ";" & myNewPlayer.VAUserPassword & "; " & FormatNumber(myDepAirport.OpeningCost, 0) & ";"
        Dim recstr3 As String = post_text_to_web(VAURL & "VA/POST/VACashOutNoPIN.aspx", myposttext)
        Console.WriteLine(recstr3)
        ' Cash is taken before the base is created. Any reply other than "OK" stops here, before
        ' the base is added.
        If recstr3 = "OK" Then
            ' all good
        Else
            DevExpress.XtraEditors.XtraMessageBox.Show("Not enough cash", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Exit Function
        End If

        ' then we execute the backend script
        myposttext = mycompanyid.ToString & ";" & myNewPlayer.VAUserName & ";" & myNewPlayer.VAUserPassword & ";" & myairportICAo & ";" & FormatNumber(myDepAirport.OpeningCost, 0) & ";" & FormatNumber(myDepAirport.MonthlyRental, 0) & ";"
        recstr3 = post_text_to_web(VAURL & "VA/POST/VAAddBase.aspx", myposttext)
        Console.WriteLine(recstr3)
        ' The refund covers every non-OK reply, including PERMISSIONS and already-exists.
        If recstr3 <> "OK" Then
            ' no base was opened, so pay the cash withdrawn above back in
            post_text_to_web(VAURL & "VA/POST/VACashIn.aspx", mycompanyid.ToString & ";" & myNewPlayer.VAUserName & ";" & myNewPlayer.VAUserPassword & ";" & FormatNumber(myDepAirport.OpeningCost, 0) & ";")
        End If
        If recstr3 = "OK" Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Base Opened!", "Success!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            ' Reload the grid and map so the new base appears, and refresh the events form if it
            ' is open.
            populate_VA_Bases()

            If isMyVAEventsOpen = True Then
                myVAEvents.populate_VA_Events()
            End If
            Return True
        ElseIf recstr3 = "PERMISSIONS" Then
            MessageBox("You do not have permission to open/close bases!", "No Permissions!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        ElseIf recstr3 = "ERROR: Already exists! " Then
            MessageBox("You already have a base at this location!", "Base Already Exists!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Else
            MessageBox("Unable to add the base.  Please try again later!", "A problem occurred!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Function

    Private Sub gridBase_Click(sender As Object, e As EventArgs) Handles gridBase.Click

    End Sub

    ''' <summary>
    ''' Recentres the map on the newly focused base and reloads its stock, so the detail grid always
    ''' follows the selected row.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged

        Dim myicao As String = GridView2.GetFocusedRowCellValue("ICAO")
        If myicao <> "" Then
            Dim mypos As GMap.NET.PointLatLng = New GMap.NET.PointLatLng(Airport_Get_lat(myicao), Airport_Get_Lon(myicao))
            baseMap.Position = mypos
            baseMap.Refresh()
        End If
        populate_base_detail()

    End Sub

    ''' <summary>
    ''' Closing sends company ID, email, password and ICAO. After "OK", the bases list, the events
    ''' form (if open) and the main form's VA figures are all refreshed.
    ''' </summary>
    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' close a base
        Dim myICAO As String = GridView2.GetFocusedRowCellValue("ICAO")


        If myICAO = "" Then Exit Sub

        Dim mymsgresult As System.Windows.Forms.DialogResult

        ' check first
        mymsgresult = MessageBox("Do you really want to close the base at " & myICAO & "?", "Close Base At " & myICAO, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If mymsgresult <> Windows.Forms.DialogResult.Yes Then
            ' nope. exit
            Exit Sub
        End If


        Dim myNewPlayer As New Player
        Dim myposttext As String = myNewPlayer.VACompanyID.ToString & ";" & myNewPlayer.VAEmailAddress & ";" & myNewPlayer.VAUserPassword & ";" & myICAO & ";"
        Dim recstr = post_text_to_web(VAURL & "VA/POST/VACloseBase.aspx", myposttext)
        Console.WriteLine(recstr)
        If recstr = "OK" Then
            ' all good
            MessageBox("Base Closed!", "Base Closure Complete!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            populate_VA_Bases()
            If isMyVAEventsOpen = True Then
                myVAEvents.populate_VA_Events()

            End If

            myMainForm.populate_VA_numbers()

        Else
            If recstr = "PERMISSIONS" Then
                MessageBox("You do not have permissions to open/close bases!", "No Permissions!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                MessageBox("Unable to close  the base.  Please try again later!", "A problem occurred!", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If
        End If

    End Sub
    ''' <summary>
    ''' Commodity records are separated by ";;;" and their fields by ";". Field 0 is the ID, 3 the
    ''' cargo ID, 4 the quantity and 5 the condition. Quantities are summed to show storage use.
    ''' </summary>
    Sub populate_base_detail()

        ' With no focused row there is no base to query, so the previous detail stays on screen.
        If IsNothing(GridView2.GetFocusedRowCellValue("ICAO")) Then
            Exit Sub
        End If

        ' Unbound first, so an empty or "ERROR" reply leaves the detail grid blank. The total then
        ' stays 0 and the bar shows 0%.
        GridControl1.DataSource = Nothing
        ' Stored in the field because the transfer and add-storage dialogs are opened for this
        ' ICAO.
        myICAO = GridView2.GetFocusedRowCellValue("ICAO")

        Dim mystor As Object = GridView2.GetFocusedRowCellValue("Storage Capacity")

        ' do the POST, returning a list of commods - delimited by ;;;
        Dim myNewPlayer As New Player
        Dim myTotalQty As Double = 0.0
        Dim myposttext As String = myNewPlayer.VACompanyID.ToString & ";" & myNewPlayer.VAUserName & ";" & myNewPlayer.VAUserPassword & ";" & myICAO & ";"

        Dim recstring = post_text_to_web(VAURL & "VA/getCommodList.aspx", myposttext)

        Console.WriteLine(recstring)

        If recstring = "" Or recstring = "ERROR" Then
            ' no commod here
        Else

            myCommodTable.Clear()

            Dim recArray() As String = Split(recstring, ";;;")


            Dim myline As String
            For Each myline In recArray

                If myline <> "" Then

                    Dim mysplit As Array = Split(myline, ";")
                    Dim myrow As DataRow = myCommodTable.NewRow
                    myrow("ID") = mysplit(0)
                    myrow("CargoId") = mysplit(3)
                    myrow("Commodity") = commod_get_name(mysplit(3))
                    myrow("Quantity") = CInt(mysplit(4).ToString)
                    myrow("Condition") = FormatNumber(mysplit(5), 2)
                    ' The quantity goes through CInt, so fractional quantities are rounded before
                    ' they are summed.
                    myTotalQty = myTotalQty + CInt(mysplit(4).ToString)

                    myCommodTable.Rows.Add(myrow)

                End If

            Next

            GridControl1.DataSource = myCommodTable
            ' ID and CargoId stay in the table for the transfer button but are hidden from view.
            GridView1.Columns("ID").Visible = False
            GridView1.Columns("CargoId").Visible = False
            GridView1.BestFitColumns()
        End If

        Dim myPercentage As Double = 0
        ' Zero capacity is guarded to avoid dividing by zero. For example, a capacity of 800 with
        ' 200 stored gives (100/800)*200 = 25, so the bar shows 25 and the label reads "200/800
        ' 25.0%".
        If CDbl(mystor) > 0 Then myPercentage = (100 / mystor) * myTotalQty
        progressStock.EditValue = CInt(myPercentage)
        lblPercentageStock.Text = FormatNumber(myTotalQty, 0) & "/" & FormatNumber(mystor, 0) & " " & FormatNumber(myPercentage, 1) & "%"


    End Sub

    ''' <summary>
    ''' Opens the transfer dialog only when the focused commodity row has a positive cargo ID. After
    ''' an OK, the Bases form is refreshed if it is open. This base's stock is reloaded whatever the
    ''' dialog returns.
    ''' </summary>
    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick
        ' this transfers the base storage to the company depot
        If GridView1.GetFocusedRowCellValue("CargoId") > 0 Then
            Dim myfrm As New frmVATransferCommodDown(myICAO, GridView1.GetFocusedRowCellValue("CargoId"))
            myfrm.StartPosition = FormStartPosition.CenterParent
            Dim myresult = myfrm.ShowDialog

            If myresult = Windows.Forms.DialogResult.OK Then
                If isMyBasesOpen = True Then
                    myBases.populate_base_Details()
                End If
            End If
            myfrm.Dispose()
            populate_base_detail()
        End If

    End Sub
    Private Sub btnIncreaseVAStorage_Click(sender As Object, e As EventArgs) Handles btnIncreaseVAStorage.Click
        Dim myfrm As New frmVABaseAddStorage(myICAO)
        myfrm.StartPosition = FormStartPosition.CenterParent
        Dim myresult = myfrm.ShowDialog()

        If myresult = Windows.Forms.DialogResult.OK Then
            ' populate_VA_Bases clears and rebinds the table, which moves focus. The row handle is
            ' saved and restored so the same base stays selected, and its detail is reloaded to
            ' show the new capacity.
            Dim myRowHandle As Integer = GridView2.FocusedRowHandle
            populate_VA_Bases()
            GridView2.FocusedRowHandle = myRowHandle
            populate_base_detail()
        Else

        End If
        myfrm.Dispose()

    End Sub
End Class
