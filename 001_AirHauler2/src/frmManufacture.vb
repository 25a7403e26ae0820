' Lets the player queue a production run at one factory. The constructor stores the factory id,
' and Load then reads that factory's row from the player database. Load fills myList and the item
' combo with up to three products and their recipes. Changing the chosen item or the quantity
' recomputes the build time and the components needed, scaled by the quantity. Confirming inserts
' a Pending row into FactoryQueue and closes the dialog with OK.
Imports Devart.Data.SQLite
Imports DevExpress.XtraEditors

Public Class frmManufacture
    Public Structure ItemCombo
        Dim item As String
        Dim itemId As Integer
        Dim quantity As Integer
        Dim recipe As String
        Dim recipe_desc As String
        Dim CycleQuantity As Integer
    End Structure
    Private Structure req
        Dim ItemId As Integer
        Dim Quantity As Integer
    End Structure

    Private myICAO As String
    Private myFactoryId As Integer = 0
    ''' <summary>
    ''' Index i here matches combo index i, because products are added to both in the same order. It
    ''' starts with one empty slot, which the first product overwrites.
    ''' </summary>
    Private myList(0) As ItemCombo
    ''' <summary>
    ''' Holds both the number of products stored and the next free index in myList. It is a field,
    ''' so it keeps growing if the list is filled again.
    ''' </summary>
    Dim l As Integer = 0

    Private Sub frmManufacture_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        populate_item_combo()
    End Sub
    Sub populate_item_combo()
        Dim n As Commod
        Dim a As Commod
        Dim t As Commod

        cboItem.Properties.Items.Clear()

        Dim pcn As SQLiteConnection
        pcn = New SQLiteConnection(myPlayerConnectionString)
        pcn.Open()

        Dim myCMD As SQLiteCommand
        myCMD = New SQLiteCommand("SELECT * FROM Factory WHERE FactoryId = @myId", pcn)
        myCMD.Parameters.AddWithValue("@myId", myFactoryId)
        Dim myDR As SQLiteDataReader
        myDR = myCMD.ExecuteReader

        ' When the factory row is missing, the combo stays empty and btnOk_Click later stops at
        ' its selection check.
        If myDR.HasRows = False Then
            myDR.Close()
            pcn.Close()
            Exit Sub
        End If

        Dim i As Integer
        i = 0

        myDR.Read()

        ' A product column that is null or not positive is skipped, so myList holds only the
        ' factory's real products, in column order.
        If IsDBNull(myDR("FactoryProd1")) = False AndAlso myDR("FactoryProd1") > 0 Then
            n = New Commod(myDR("FactoryProd1"), "")
            ReDim Preserve myList(l)
            myList(l).itemId = myDR("FactoryProd1")
            myList(l).item = n.Desc
            myList(l).recipe = n.Recipe
            myList(l).recipe_desc = n.component_list
            myList(l).CycleQuantity = n.RecipeNumPerCycle
            l += 1
        End If

        If IsDBNull(myDR("FactoryProd2")) = False AndAlso myDR("FactoryProd2") > 0 Then
            ReDim Preserve myList(l)
            a = New Commod(myDR("FactoryProd2"), "")
            myList(l).itemId = myDR("FactoryProd2")
            myList(l).item = a.Desc
            myList(l).recipe = a.Recipe
            myList(l).recipe_desc = a.component_list
            myList(l).CycleQuantity = a.RecipeNumPerCycle
            l += 1
        End If

        If IsDBNull(myDR("FactoryProd3")) = False AndAlso myDR("FactoryProd3") > 0 Then
            t = New Commod(myDR("FactoryProd3"), "")
            ReDim Preserve myList(l)
            myList(l).itemId = myDR("FactoryProd3")
            myList(l).item = t.Desc
            myList(l).recipe = t.Recipe
            myList(l).recipe_desc = t.component_list
            myList(l).CycleQuantity = t.RecipeNumPerCycle
            l += 1
        End If

        myDR.Close()
        pcn.Close()

        If IsNothing(myList) = True Then Exit Sub

        For i = 0 To myList.Length - 1
            If IsNothing(myList(i).item) = False Then cboItem.Properties.Items.Add(myList(i).item)
        Next

        If cboItem.Properties.Items.Count > 0 Then
            ' Setting the index fires cboItem_SelectedIndexChanged, which sets the spin limit and
            ' computes the build time.
            cboItem.SelectedIndex = 0
            speQuantity.Value = myList(0).quantity
        End If
    End Sub
    Public Sub New(ICAO As String, factoryID As Integer)

        InitializeComponent()
        myICAO = ICAO
        myFactoryId = factoryID

    End Sub


    Private Sub cboItem_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboItem.SelectedIndexChanged

        ' The chosen entry sets both the spin limit and its value. When Value changes,
        ' EditValueChanged also rebuilds the requirement list.
        speQuantity.Properties.MaxValue = myList(cboItem.SelectedIndex).quantity
        speQuantity.Value = myList(cboItem.SelectedIndex).quantity

        Dim d As Single
        d = 0

        ' Build time is the number of cycles times the interval. Quantity 10 with CycleQuantity 4
        ' and interval 3 gives 7.5, which Convert.ToInt32 rounds to the even 8, shown as 8.0 mins.
        d = System.Convert.ToInt32((speQuantity.Value / myList(cboItem.SelectedIndex).CycleQuantity) * Env_buildInterval)

        lblTime.Text = "Build Time: " & FormatNumber(d, 1) & " mins"

    End Sub
    Sub update_requires_list()

        Dim s As String
        s = ""

        If cboItem.SelectedIndex < 0 Then Exit Sub
        ' get source list
        s = myList(cboItem.SelectedIndex).recipe
        ' The recipe is a comma-separated list of item ids in which a repeated id means more units
        ' per item. For example, "5,5,7" becomes id 5 ×2 and id 7 ×1.
        Dim a As Array = Split(s, ",")

        ' main array
        Dim myReq(0) As req
        Dim cc, bb, ee As Integer
        cc = 0
        bb = 0
        ee = 0

        Dim q As Single

        ' for each item in source
        For ee = 0 To a.Length - 1

            Dim found As Boolean
            found = False

            For bb = 0 To myReq.Count - 1
                If myReq(bb).ItemId = a(ee) Then
                    myReq(bb).Quantity += 1
                    found = True
                    Exit For
                End If
            Next

            If found = False Then
                ' cc counts the distinct ids found so far, so the array grows by one slot for each
                ' new id.
                ReDim Preserve myReq(cc)
                myReq(cc).ItemId = a(ee)
                myReq(cc).Quantity = 1
                cc += 1
            End If

        Next

        s = ""
        Dim cmd As Commod

        For cc = 0 To myReq.Count - 1
            cmd = New Commod(myReq(cc).ItemId, "")
            If s = "" Then
                ' Per-unit counts are scaled by the chosen quantity. With "5,5,7" and quantity 10,
                ' the lines read 20 x and 10 x.
                s = (CDec(myReq(cc).Quantity) * speQuantity.Value).ToString() & " x " & cmd.Desc
            Else
                s = s & vbCrLf & (CDec(myReq(cc).Quantity) * speQuantity.Value).ToString() & " x " & cmd.Desc
            End If
        Next

        txtReq.Text = s

        q = 0

        ' Uses the same rounding as the selection handler, so both places show the same time.
        q = System.Convert.ToInt32((speQuantity.Value / myList(cboItem.SelectedIndex).CycleQuantity) * Env_buildInterval)
        lblTime.Text = "Build Time: " & FormatNumber(q, 1) & " mins"

    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        If speQuantity.Value = 0 Then Exit Sub
        If cboItem.SelectedIndex < 0 Then Exit Sub
        ' An item id of 0 would mean the empty placeholder slot, so no queue row is written for
        ' it.
        If myList(cboItem.SelectedIndex).itemId = 0 Then Exit Sub

        Dim s As String
        s = "Build " & speQuantity.Value & " lbs of " & myList(cboItem.SelectedIndex).item & "?"
        Dim d As DialogResult
        d = XtraMessageBox.Show(s, "Build Items?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If d <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Dim sql As SQLiteConnection
        sql = New SQLiteConnection(myPlayerConnectionString)
        sql.Open()

        Dim cmd, uCMD As SQLiteCommand
        cmd = New SQLiteCommand("", sql)
        Try

        Dim allPresent As Boolean
        allPresent = False

        ' Queues the run as Pending with nothing produced yet. The start and last-processed times
        ' are both set to now.
        uCMD = New SQLiteCommand("INSERT INTO FactoryQueue (FactoryQueueFactoryId, FactoryQueueItemId, FactoryQueueQuantity, FactoryQueueStartedAt, FactoryQueueStatus, FactoryQuantityProduced, FactoryQueueLastProcessed) VALUES (@FactoryId, @ItemId, @Quantity, @StartTime, @Status, 0, @proc)", sql)
        uCMD.Parameters.Add("@FactoryId", CType(20, SQLiteType)).Value = myFactoryId
        uCMD.Parameters.Add("@ItemId", CType(20, SQLiteType)).Value = myList(cboItem.SelectedIndex).itemId
        uCMD.Parameters.Add("@Quantity", CType(2, SQLiteType)).Value = speQuantity.Value
        uCMD.Parameters.Add("@StartTime", CType(10, SQLiteType)).Value = Now
        uCMD.Parameters.Add("@Status", CType(3, SQLiteType)).Value = "Pending"
        uCMD.Parameters.Add("@proc", CType(10, SQLiteType)).Value = Now
        uCMD.ExecuteNonQuery()

        ' Removes empty stock rows for every factory, not only this one.
        cmd.CommandText = "DELETE FROM FactoryStock WHERE FactoryStockQuantity = 0"
        cmd.ExecuteNonQuery()
        Finally
            If uCMD IsNot Nothing Then uCMD.Dispose()
            cmd.Dispose()
            sql.Close()
        End Try

        ' Setting DialogResult closes the form when it is shown modally and reports OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub speQuantity_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles speQuantity.EditValueChanged
        ' Any quantity change recomputes the component list and the build time from the current
        ' selection.
        update_requires_list()
    End Sub
End Class
