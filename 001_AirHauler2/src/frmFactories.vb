' Shows the player's factories from the player SQLite database in a grid, with the focused
' factory's details, stock and production queue, and a map that centres on that factory's airport.
' Load sets the connection string, builds the two DataTables' columns, prepares the map and its
' factory markers, and then fills the factory grid. When focus moves in the factory grid, the
' handler stores the factory's ID in currentId and calls populate_details, which loads the stock
' dataset and then calls populate_queue. populate_factories uses currentId to focus the same
' factory again after a reload. The dialogs opened from here refresh the grid, the details or the
' map when they return, and isFactoriesOpen is set on load and cleared on close.
Imports System.ComponentModel
Imports Devart.Data.SQLite
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports AirHauler2.Commod_Functions
Imports AirHauler2.Module_Factory_Functions
Imports AirHauler2.Module_SQL_Functions
Imports AirHauler2.Module_Missions
Imports AirHauler2.Module_Window_Declarations
Imports AirHauler2.Module_GMap_Drawing

Public Class frmFactories

    ''' <summary>
    ''' Backs the queue grid. Its columns are built once in setup_datatables, and populate_queue
    ''' only clears and refills its rows.
    ''' </summary>
    Private queueTable As New DataTable
    ''' <summary>
    ''' ID of the factory that last had focus in the grid, written by the focus-change handler; 0
    ''' means no factory has been focused yet.
    ''' </summary>
    Dim currentId As Integer = 0
    ''' <summary>
    ''' Backs the factory grid. Column names here must match those used by GetFocusedRowCellValue
    ''' and GetRowCellValue throughout the form.
    ''' </summary>
    Dim factoryTable As New DataTable

    Private Sub frmFactories_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        isFactoriesOpen = False
    End Sub

    Private Sub frmFactories_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Gives the designer-placed connection the same player database string that the
        ' connections opened in code use.
        SqLiteConnection1.ConnectionString = myPlayerConnectionString
        ' Must run only once per form instance, because adding a column name that already exists
        ' to a DataTable throws.
        setup_datatables()
        isFactoriesOpen = True

        If ZoomButtons = True Then
            picZoomIn.Visible = True
            picZoomOut.Visible = True
        Else
            picZoomIn.Visible = False
            picZoomOut.Visible = False
        End If

        ' Uses the same solid green for both ends of the progress bar, so it shows as a flat
        ' blocky bar with no gradient.
        With RepositoryItemProgressBar1
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = LookAndFeelStyle.Flat
            .EndColor = Color.Green
            .StartColor = Color.Green
            .ProgressViewStyle = DevExpress.XtraEditors.Controls.ProgressViewStyle.Broken
        End With

        ' The map is initialised before it is positioned on the first base and before the markers
        ' are drawn, since both need the prepared map.
        Gmap_INIT(MyMap)
        GMap_Position_Airport(base_get_first(), MyMap)
        GMap_Draw_Factories(MyMap)

        ' currentId is still 0 here, so populate_factories loads the grid without trying to
        ' restore a focused factory.
        populate_factories()

    End Sub

    Public Sub redraw_map()

        ' Clears overlay 0 before drawing again, so repeated redraws do not stack duplicate
        ' markers.
        MyMap.Overlays(0).Markers.Clear()
        GMap_Draw_Factories(MyMap)

    End Sub

    ''' <summary>
    ''' Only Last Processed and the queue's Quantity and date columns are typed. The other columns
    ''' are untyped and hold the reader values converted to strings.
    ''' </summary>
    Public Sub setup_datatables()

        With factoryTable
            .Columns.Add("ID")
            .Columns.Add("ICAO")
            .Columns.Add("Factory Name")
            .Columns.Add("Commodities Required")
            .Columns.Add("Produces #1")
            .Columns.Add("Produces #2")
            .Columns.Add("Produces #3")
            .Columns.Add("Status")
            .Columns.Add("Last Processed", GetType(Date))
            .Columns.Add("PercentComplete")
        End With

        With queueTable
            .Columns.Add("Id")
            .Columns.Add("Status")
            .Columns.Add("Item to Produce")
            .Columns.Add("Quantity", GetType(Double))
            .Columns.Add("Started At", GetType(Date))
            .Columns.Add("Estimated Complete At", GetType(Date))
        End With


    End Sub

    ''' <summary>
    ''' Reads the queue entries of the factory focused in GridView1. If nothing is focused the ID is
    ''' 0, and the table is simply refilled with whatever the query returns for 0.
    ''' </summary>
    Public Sub populate_queue()

        Dim selectedID As Integer = GridView1.GetFocusedRowCellValue("ID")

        ' Clears only the rows, so the columns defined by setup_datatables are kept.
        queueTable.Rows.Clear()

        Dim SQLconnection As New SQLiteConnection(myPlayerConnectionString)
        SQLconnection.Open()

        Dim query As New SQLiteCommand("SELECT * FROM FactoryQueue WHERE FactoryQueueFactoryId = @factoryId", SQLconnection)
        query.Parameters.AddWithValue("@factoryId", selectedID)
        Dim reader As SQLiteDataReader = query.ExecuteReader()

        Do While reader.Read()
            Dim row As DataRow = queueTable.NewRow()
            row("Id") = reader("FactoryQueueId")
            row("Status") = reader("FactoryQueueStatus")
            ' DataRow lookup by name falls back to a case-insensitive match, so "Item To Produce"
            ' resolves to the "Item to Produce" column.
            row("Item To Produce") = com_get_name_for_commod(reader("FactoryQueueItemId"))
            row("Quantity") = reader("FactoryQueueQuantity")
            row("Started At") = reader("FactoryQueueStartedAt")
            row("Estimated Complete At") = reader("FactoryQueueFinishedAt")
            queueTable.Rows.Add(row)
        Loop

        reader.Close()
        SQLconnection.Close()

        GridControl4.DataSource = queueTable

        ' The Id column is hidden but stays in the table, because the remove-entry handler reads
        ' it from the focused row.
        GridView4.Columns("Started At").Visible = False
        GridView4.Columns("Estimated Complete At").Visible = False
        GridView4.Columns("Id").Visible = False

        GridView4.BestFitColumns()

    End Sub

    ''' <summary>
    ''' Rebuilds the factory grid from every row of the Factory table and then focuses the
    ''' previously focused factory again.
    ''' </summary>
    Public Sub populate_factories()

        ' currentId is copied before the table is cleared, because focus changes while the grid is
        ' cleared and refilled run the handler that overwrites currentId.
        Dim selectedID As Integer = currentId
        factoryTable.Clear()

        Using SQLconnection As New SQLiteConnection(myPlayerConnectionString)
        SQLconnection.Open()
        'Factories BIG LOOP
        Using query As New SQLiteCommand("SELECT * FROM Factory", SQLconnection)
        Using reader As SQLiteDataReader = query.ExecuteReader()

        ' With no rows, the table stays empty and the grid shows nothing.
        If (reader.HasRows = True) Then

            Do While reader.Read()
                Dim row As DataRow = factoryTable.NewRow()
                row("ID") = reader("FactoryId")
                row("ICAO") = reader("FactoryICAO")
                row("Factory Name") = reader("FactoryName")
                row("Commodities Required") = reader("FactoryRequires")
                row("Produces #1") = commod_get_name(reader("FactoryProd1"))
                row("Produces #2") = commod_get_name(reader("FactoryProd2"))
                row("Produces #3") = commod_get_name(reader("FactoryProd3"))
                row("Last Processed") = reader("FactoryLastProcess")
                row("PercentComplete") = reader("FactoryPercentComplete")
                ' A completion date that is still in the future means the factory is under
                ' construction, so its status shows progress instead of the stored status.
                If IsDBNull(reader("FactoryCompletedAt")) = False Then
                    If reader("FactoryCompletedAt") > Now Then
                        Dim percentComplete As Integer = 0
                        Try
                            ' Progress is the elapsed fraction of the opening-to-completion span
                            ' in seconds. With a 1000-second span and 250 seconds elapsed, 100 /
                            ' 1000 * 250 gives 25. A zero span makes the quotient infinite, the
                            ' conversion to Integer throws, and the catch leaves 0%.
                            Dim dur As Integer = DateDiff(DateInterval.Second, reader("FactoryOpeningDate"), reader("FactoryCompletedAt"))
                            Dim elapsed As Integer = DateDiff(DateInterval.Second, reader("FactoryOpeningDate"), Now)
                            percentComplete = 100 / dur * elapsed
                        Catch
                        End Try
                        row("Status") = "Under Construction - " & percentComplete.ToString & "% (Complete at: " & reader("FActoryCOMpletedAt").ToString & ")"
                    Else
                        row("Status") = reader("FactoryStatus")
                    End If
                Else
                    row("Status") = reader("FactoryStatus")
                End If

                factoryTable.Rows.Add(row)
            Loop


        End If
        End Using
        End Using

        GridControl1.DataSource = factoryTable
        SQLconnection.Close()
        End Using

        ' ID and PercentComplete are hidden but remain readable through the view's cell-value
        ' methods.
        GridView1.Columns("ID").Visible = False
        GridView1.Columns("PercentComplete").Visible = False

        GridView1.BestFitColumns()

        ' Scans the row handles for the remembered ID. The cell holds a string, so the comparison
        ' relies on VB converting it to a number for the check.
        If selectedID > 0 Then
            For row As Integer = 0 To GridView1.RowCount - 1
                If GridView1.GetRowCellValue(row, "ID") = selectedID Then
                    GridView1.FocusedRowHandle = row
                    GridView1.SelectRow(row)
                    Exit For
                End If
            Next row
        End If

    End Sub

    ''' <summary>
    ''' Stores the focused factory, refreshes its details and queue, and moves the map centre to the
    ''' latitude and longitude of that factory's ICAO airport.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        currentId = GridView1.GetFocusedRowCellValue("ID")
        populate_details()

        Dim selectedICAO As String = GridView1.GetFocusedRowCellValue("ICAO")
        Dim selectedAP As New Airport(selectedICAO)

        Dim center As New PointLatLng(selectedAP.Lat, selectedAP.Lon)
        MyMap.Position = center

    End Sub

    Private Sub GridView1_SelectionChanged(sender As Object, e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView1.SelectionChanged

    End Sub

    Public Sub pop_first()
        populate_details()
    End Sub

    Public Sub repopulate_details_from_Main()
        populate_details()
    End Sub

    ''' <summary>
    ''' Fills the detail text, stock grid and queue for the focused factory. The stock dataset is
    ''' cleared first, so when no factory is focused (ID 0) the stock view is left empty and the
    ''' queue is not reloaded.
    ''' </summary>
    Public Sub populate_details()

        DS_Factory_GetStock1.Clear()

        Dim factoryId As Integer = GridView1.GetFocusedRowCellValue("ID")
        If factoryId = 0 Then Exit Sub

        Dim detailstrList As String = ""
        Dim requiresstrList As String = ""
        Dim produces1 As Commod
        Dim produces2 As Commod
        Dim produces3 As Commod

        Dim prod1requires As Integer = 0
        Dim prod2requires As Integer = 0
        Dim prod3requires As Integer = 0


        Dim selectedFactory As New clsFactory(factoryId)

        ' Commod objects are built for all three product slots, but only slots with a non-zero ID
        ' are written to the text.
        produces1 = New Commod(selectedFactory.Prod1, "")
        produces2 = New Commod(selectedFactory.Prod2, "")
        produces3 = New Commod(selectedFactory.Prod3, "")

        ' Text layout is the ICAO, a blank line, "Items Produced:", then one line per non-zero
        ' product with its components, followed by the requirements. For example, products 5, 0
        ' and 0 give a single product line.
        detailstrList = selectedFactory.ICAO & vbCrLf & vbCrLf
        detailstrList = detailstrList & "Items Produced:"

        If Not selectedFactory.Prod1 = 0 Then detailstrList = detailstrList & vbCrLf & produces1.Desc & " - " & produces1.get_component_list()

        If Not selectedFactory.Prod2 = 0 Then detailstrList = detailstrList & vbCrLf & produces2.Desc & " - " & produces2.get_component_list()

        If Not selectedFactory.Prod3 = 0 Then detailstrList = detailstrList & vbCrLf & produces3.Desc & " - " & produces3.get_component_list()

        requiresstrList = "Requires: " & vbCrLf & vbCrLf & selectedFactory.Requires

        txtFactoryDetail.Text = detailstrList & vbCrLf & vbCrLf & requiresstrList

        ' The stock adapter's @FactoryId parameter must be set before Fill, or the stock of the
        ' previously focused factory would be fetched again.
        SDA_Factory_GetStock.SelectCommand.Parameters("@FactoryId").Value = factoryId
        SDA_Factory_GetStock.Fill(DS_Factory_GetStock1)

        populate_queue()

    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_details()
    End Sub

    ''' <summary>
    ''' Blocks manufacturing while the focused factory is not yet completed. When the focused ID is
    ''' not above 0, the check is skipped and the dialog opens directly.
    ''' </summary>
    Private Sub btnManufacture_Click(sender As Object, e As EventArgs) Handles btnManufacture.Click

        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            Dim currentFactory As New clsFactory(GridView1.GetFocusedRowCellValue("ID"))
            If currentFactory.Completed = False Then
                MessageBox("This factory is under construction! Please wait until construction is completed!", "Under Construction!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        do_manufacture()

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Processes all factories as of the current time and shows the text returned by that call.
        MsgBox(Factory_Process_All_now(Now))
    End Sub

    Private Sub btnAddStock_Click(sender As Object, e As EventArgs) Handles btnAddStock.Click

        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            Dim currentFactory As New clsFactory(GridView1.GetFocusedRowCellValue("ID"))
            If currentFactory.Completed = False Then
                MessageBox("This factory is under construction! Please wait until construction is completed!", "Under Construction!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
        End If

        ' The loading dialog receives the focused factory's ICAO and ID, and details are reloaded
        ' only when it returns OK. It is disposed explicitly, because a form shown with ShowDialog
        ' is not disposed when it closes.
        Dim frmFactoryLoadingDialog As New frmFactoryLoading(GridView1.GetFocusedRowCellValue("ICAO"), GridView1.GetFocusedRowCellValue("ID"))
        frmFactoryLoadingDialog.StartPosition = FormStartPosition.CenterParent
        Dim dr As DialogResult

        dr = frmFactoryLoadingDialog.ShowDialog()

        If dr = DialogResult.OK Then
            populate_details()
        End If

        frmFactoryLoadingDialog.Dispose()

    End Sub


    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        ' An ID of 0 opens the factory dialog for a new factory, whereas do_factory_details passes
        ' an existing ID. The chosen base in cboBase is read before the dialog is disposed.
        Dim newFacDiag As New frmNewFactory(0)
        newFacDiag.StartPosition = FormStartPosition.CenterParent
        Dim dr As DialogResult = newFacDiag.ShowDialog()

        If dr = Windows.Forms.DialogResult.OK Then
            populate_factories()
            redraw_map()
            GMap_Position_Airport(newFacDiag.cboBase.Text, MyMap)
            newFacDiag.Dispose()
        Else
            newFacDiag.Dispose()
        End If

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem4.ItemClick
        populate_factories()
    End Sub

    Private Sub txtFactoryDetail_EditValueChanged(sender As Object, e As EventArgs) Handles txtFactoryDetail.EditValueChanged

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        ' Details and queue are reloaded whatever result the stock dialog returns.
        Dim dialog As New frmDevAddStock(GridView1.GetFocusedRowCellValue("ID"))
        dialog.StartPosition = FormStartPosition.CenterParent
        dialog.ShowDialog()
        dialog.Dispose()
        populate_details()
        populate_queue()

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs)
    End Sub

    ''' <summary>
    ''' Opens the manufacture dialog for the focused factory and reloads the details, and through
    ''' them the queue, whatever the dialog returns.
    ''' </summary>
    Public Sub do_manufacture()
        Dim frmDialog As New frmManufacture(GridView1.GetFocusedRowCellValue("ICAO"), GridView1.GetFocusedRowCellValue("ID"))
        frmDialog.StartPosition = FormStartPosition.CenterParent
        frmDialog.ShowDialog()
        frmDialog.Dispose()

        populate_details()
    End Sub

    Private Sub MyMap_Load(sender As Object, e As EventArgs) Handles MyMap.Load

    End Sub

    Private Sub MyMap_OnMarkerClick(item As GMapMarker, e As MouseEventArgs) Handles MyMap.OnMarkerClick

    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem6.ItemClick

        ' The rename dialog is pre-filled with the current name. On OK the name is saved through
        ' clsFactory, and the grid is reloaded with the same factory focused again through
        ' currentId.
        If GridView1.GetFocusedRowCellValue("ID") > 0 Then
            Dim currentFactory As New clsFactory(GridView1.GetFocusedRowCellValue("ID"))
            Dim dlg As New frmSDText
            dlg.Text = "Enter New Factory Name"
            dlg.TextEdit1.Text = currentFactory.Name
            dlg.StartPosition = FormStartPosition.CenterParent


            If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
                currentFactory.Name = dlg.TextEdit1.Text
                currentFactory.Save()

                populate_factories()
            End If

            dlg.Dispose()
        End If

    End Sub

    Private Sub RemoveQueueItemToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveQueueItemToolStripMenuItem.Click

        ' Reads the hidden queue Id of the focused entry. It is 0 when no entry is focused, and
        ' nothing is deleted in that case.
        Dim selectedQueueID As Integer = GridView4.GetFocusedRowCellValue("Id")

        If selectedQueueID = 0 Then Exit Sub

        Dim dret As DialogResult = MessageBox("Are you sure you want to remove this Queue entry?", "Remove Queue Entry?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If dret = DialogResult.Yes Then

            Dim SQLconnection As New SQLiteConnection(myPlayerConnectionString)
            SQLconnection.Open()
            Dim query As New SQLiteCommand("DELETE FROM FactoryQueue WHERE FactoryQueueId = @id", SQLconnection)
            query.Parameters.AddWithValue("@id", selectedQueueID)
            query.ExecuteNonQuery()
            SQLconnection.Close()
            SQLconnection = Nothing

            ' Reloads the queue so the deleted entry disappears from the grid.
            populate_queue()

        End If

    End Sub

    ''' <summary>
    ''' Closes the focused factory only after the user confirms. Remaining stock or queue entries
    ''' each stop the close with a message, and the Mothball result decides only whether the success
    ''' message appears.
    ''' </summary>
    Private Sub BarButtonItem7_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem7.ItemClick

        Dim factoryId As Integer = GridView1.GetFocusedRowCellValue("ID")
        If factoryId = 0 Then Exit Sub

        Dim currentFactory As New clsFactory(factoryId)

        Dim dret As DialogResult = MessageBox("Are you sure you want to close the factory at " & currentFactory.ICAO & "?", "Close Factory?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dret = DialogResult.Yes Then

            If currentFactory.HasStock Then
                MessageBox("You must move all stock out of the Factory before closing it!", "Stock at factory!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            If currentFactory.HasQueue Then
                MessageBox("You must move all manufacturing queue entries for the Factory before closing it!", "Factory has Queued items!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If currentFactory.Mothball Then
                MessageBox("Factory Closed!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            ' The map and grid are redrawn whether or not Mothball reported success.
            redraw_map()
            populate_factories()

        End If

    End Sub

    Private Sub picZoomIn_Click(sender As Object, e As EventArgs) Handles picZoomIn.Click
        ' Each click on a zoom button changes the map zoom by one level.
        MyMap.Zoom += 1
    End Sub

    Private Sub picZoomOut_Click(sender As Object, e As EventArgs) Handles picZoomOut.Click
        MyMap.Zoom -= 1
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        ExportToExcel(GridControl1, "Factories")
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As ItemClickEventArgs) Handles BarButtonItem9.ItemClick

        do_factory_details()

    End Sub

    ''' <summary>
    ''' Opens the factory dialog for the focused factory for editing; both the toolbar button and a
    ''' grid double-click come here. On OK the grid and markers are reloaded and the map moves to
    ''' the base selected in the dialog.
    ''' </summary>
    Public Sub do_factory_details()

        Dim factoryId As Integer = GridView1.GetFocusedRowCellValue("ID")
        If factoryId = 0 Then Exit Sub

        Dim newFacDiag As New frmNewFactory(factoryId)
        newFacDiag.StartPosition = FormStartPosition.CenterParent
        Dim dr As DialogResult = newFacDiag.ShowDialog()

        If dr = Windows.Forms.DialogResult.OK Then

            populate_factories()
            redraw_map()
            GMap_Position_Airport(newFacDiag.cboBase.Text, MyMap)
            newFacDiag.Dispose()

        Else

            newFacDiag.Dispose()

        End If

    End Sub

    Private Sub GridControl1_DoubleClick(sender As Object, e As EventArgs) Handles GridControl1.DoubleClick

        do_factory_details()

    End Sub
End Class
