''' <summary>
''' Lists the aircraft stored in the static database for the current simulator version and lets the
''' user import, edit, re-image or delete them. setup_tables builds the DataTable columns once on
''' load, and populate_aircraft fills that table and binds it to the grid again after every change.
''' The shared field lastId remembers which aircraft to re-select after a refresh, and
''' checkCompanies carries company names from check_all_companies_fleet to the delete handler.
''' Deleting is blocked while the aircraft is in the player's fleet or in any company database, and
''' otherwise also removes its for-sale listings and refreshes the buy and for-sale forms if they
''' are open.
''' </summary>
Public Class frmAircraftManagement

    ''' <summary>
    ''' Comma-separated company names written by check_all_companies_fleet and read by the delete
    ''' handler's warning; each call overwrites it, so it only holds the result for the most
    ''' recently checked aircraft.
    ''' </summary>
    Dim checkCompanies As String = ""

    Private Sub frmAircraftManagement_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears the global flag so other forms can tell this window has been closed.
        isMyAircraftOpen = False
    End Sub

    Private Sub frmAircraftManagement_Load(sender As Object, e As EventArgs) Handles Me.Load

        isMyAircraftOpen = True

        ' setup_tables must run exactly once and before populate_aircraft, because a second
        ' Columns.Add with an existing name throws a DuplicateNameException.
        setup_tables()
        populate_aircraft()

    End Sub

    ''' <summary>
    ''' Aircraft id to focus after the next refresh; 0 means none. It is set after a successful
    ''' image or detail edit and is never reset, so later refreshes also try to select it again.
    ''' </summary>
    Dim lastId As Integer = 0

    'We use this Datatable to hold all the values we use to populate the grid
    Dim myAirData As New DataTable

    ''' <summary>
    ''' Columns added without a type default to String, while the typed ones let the grid sort and
    ''' filter by number or checkbox. The column names are also the grid captions and the keys that
    ''' populate_aircraft and the click handlers use.
    ''' </summary>
    Sub setup_tables()

        With myAirData

            .Columns.Add("AircraftId")
            .Columns.Add("Title")
            .Columns.Add("Manufacturer")
            .Columns.Add("Type")
            .Columns.Add("Colour Scheme")

            .Columns.Add("Cruise Speed", GetType(Integer))
            .Columns.Add("Max Pax", GetType(Integer))
            .Columns.Add("MTOW (Lbs)", GetType(Integer))
            .Columns.Add("Empty Weight (Lbs)", GetType(Integer))
            .Columns.Add("Cargo Cap (Lbs, Full Fuel)", GetType(Integer))

            .Columns.Add("Fuel Cap (USG)", GetType(Integer))
            .Columns.Add("Range (NM)", GetType(Integer))

            .Columns.Add("Cost New", GetType(Double))
            .Columns.Add("Exclude FS", GetType(Boolean))
            .Columns.Add("Req Net Mode", GetType(Boolean))
            .Columns.Add("SB Type")

        End With

    End Sub

    Sub populate_aircraft()
        ' Clear removes only the rows, so the columns from setup_tables are kept for the reload.
        myAirData.Clear()

        Dim mycon As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)

        mycon.Open()

        Dim command As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Aircraft WHERE AircraftFSVersion = @mytype", mycon)

        ' Only aircraft whose AircraftFSVersion equals the global myFSVer are loaded, so each
        ' simulator version sees its own list.
        command.Parameters.AddWithValue("@mytype", myFSVer)

        Dim myreader As Devart.Data.SQLite.SQLiteDataReader

        myreader = command.ExecuteReader

        If myreader.HasRows Then

            Do While myreader.Read = True

                Dim row As DataRow = myAirData.NewRow

                ' Database column names differ from the grid captions (for example AircraftNoATC
                ' fills "Exclude FS"), so each field is copied by name; typed columns convert the
                ' value as it is stored.
                row("AircraftId") = myreader.Item("AircraftId")
                row("Title") = myreader.Item("AircraftTitle")
                row("Manufacturer") = myreader.Item("AircraftManufacturer")
                row("Type") = myreader.Item("AircraftType")
                row("Colour Scheme") = myreader.Item("AircraftUIVar")
                row("Cruise Speed") = myreader.Item("AircraftCruiseSpeed")
                row("Max Pax") = myreader.Item("AircraftMaxPax")
                row("MTOW (Lbs)") = myreader.Item("AircraftMaxWeight")
                row("Empty Weight (Lbs)") = myreader.Item("AircraftEmptyWeight")
                row("Cargo Cap (Lbs, Full Fuel)") = myreader.Item("AircraftTotalCargoCapacity")
                row("Fuel Cap (USG)") = myreader.Item("AircraftMaxFuelGallons")
                row("Range (NM)") = myreader.Item("AircraftRange")
                row("Cost New") = myreader.Item("AircraftCostNew")
                row("Exclude FS") = myreader.Item("AircraftNoATC")
                row("Req Net Mode") = myreader.Item("AircraftNetworked")
                row("SB Type") = myreader.Item("AircraftSBType")

                myAirData.Rows.Add(row)

            Loop

        End If

        myreader.Close()

        mycon.Close()

        GridControl1.DataSource = myAirData

        ' The id column stays in the data source but is hidden, so the handlers can still read it
        ' with GetRowCellValue.
        GridView1.Columns("AircraftId").Visible = False

        GridView1.Columns("Exclude FS").Visible = False

        ' Finds the row handle holding lastId and focuses it, stopping at the first match. For
        ' example, with lastId = 42 stored at row handle 3, handle 3 becomes focused and selected.
        If lastId <> 0 Then

            For i As Integer = 0 To GridView1.RowCount - 1

                If GridView1.GetRowCellValue(i, "AircraftId") = lastId Then

                    GridView1.FocusedRowHandle = i

                    GridView1.SelectRow(i)

                    Exit For

                End If

            Next

        End If

    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub BarButtonItem4_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem4.ItemClick

        ' Uses the focused row rather than the selection, so only one aircraft is re-imaged.
        Dim myaircraftId As Integer = GridView1.GetFocusedRowCellValue("AircraftId")

        Dim NewUpdateAircraftImage As New UpdateAircraftImage(myaircraftId)

        NewUpdateAircraftImage.StartPosition = FormStartPosition.CenterParent

        ' The grid is reloaded only when the image dialog returns OK; lastId makes that aircraft
        ' focused again afterwards.
        If NewUpdateAircraftImage.ShowDialog = DialogResult.OK Then

            lastId = myaircraftId

            populate_aircraft() 'Refresh the GridView

        End If

        NewUpdateAircraftImage.Dispose()

    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick

        ' The global is_XP and is_MFS flags choose which importer dialog to show. Their results
        ' are not checked, because the grid is refreshed below in every case.
        If is_XP = True Then

            'We will use the XP/DX7 Importer
            Dim NewImporterXP As New frmAircraftImportXP

            NewImporterXP.StartPosition = FormStartPosition.CenterParent

            If NewImporterXP.ShowDialog = DialogResult.OK Then

            End If

        ElseIf is_MFS = True Then

            'We use the basic chooser so we know which aircraft to import
            Dim NewImportChooser As New frmAircraftImportChooserFS

            NewImportChooser.StartPosition = FormStartPosition.CenterParent

            If NewImportChooser.ShowDialog = DialogResult.OK Then

            End If

        Else 'Otherwise we can use the normal MSFS style importer :)

            'We use the basic chooser so we know which aircraft to import
            Dim NewImportChooser As New frmAircraftImportChooser

            NewImportChooser.StartPosition = FormStartPosition.CenterParent

            If NewImportChooser.ShowDialog = DialogResult.OK Then

            End If

        End If

        populate_aircraft()

    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick

        'We commence deleting an aircraft here.

        Dim myconfirmation As DialogResult = DevExpress.XtraEditors.XtraMessageBox.Show("Do you want to delete these Aircraft from the Database?", "Delete Aircraft Records?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        Dim mycount As Integer = 0

        If myconfirmation = System.Windows.Forms.DialogResult.Yes Then

            ' GetSelectedRows is read again on each pass, using row handles from the grid as it
            ' stood before any deletion.
            For mycount = 0 To GridView1.GetSelectedRows.Count - 1

                Dim OKToDelete As Boolean = True

                Dim selaircraftId As Integer = GridView1.GetRowCellValue(GridView1.GetSelectedRows(mycount), "AircraftId")

                ' First checks the player's own database; any Fleet row for this aircraft with
                ' FleetId above 0 blocks the delete.
                Dim myconxfleet As New Devart.Data.SQLite.SQLiteConnection(myPlayerConnectionString)

                myconxfleet.Open()

                Dim mycommandfleet As New Devart.Data.SQLite.SQLiteCommand("SELECT * FROM Fleet WHERE FleetAircraftId = @myid", myconxfleet)

                mycommandfleet.Parameters.AddWithValue("@myid", selaircraftId)

                Dim myreaderfleet As Devart.Data.SQLite.SQLiteDataReader

                myreaderfleet = mycommandfleet.ExecuteReader

                If myreaderfleet.HasRows Then

                    Do While myreaderfleet.Read = True

                        If myreaderfleet.Item("FleetId") > 0 Then

                            OKToDelete = False

                            Exit Do

                        End If

                    Loop

                Else

                End If

                myreaderfleet.Close()

                myconxfleet.Close()

                If OKToDelete = False Then

                    'The Aircraft exists in the Fleet so we cannot delete it :/

                    DevExpress.XtraEditors.XtraMessageBox.Show("You cannot delete an Aircraft when you have that Aircraft type within your fleet!", "Aircraft Type in Current Fleet!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    ' Exiting here stops the loop. Selections handled earlier in this loop are
                    ' already deleted, so the grid is repopulated before leaving.
                    populate_aircraft()

                    Exit Sub

                End If

                ' True means another company database holds the aircraft; the same call fills
                ' checkCompanies for the message below.
                If check_all_companies_fleet(selaircraftId) = False Then


                Else

                    DevExpress.XtraEditors.XtraMessageBox.Show("This aircraft is in the Fleet of the following companies:" & vbNewLine & vbNewLine & checkCompanies & vbNewLine & vbNewLine & "Sell or return all instances of this aircraft before removing it!", "Aircraft Type in Fleet in other companies!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                    populate_aircraft()

                    Exit Sub

                End If

                ' Deleting the aircraft record itself is handed to the Aircraft class.
                Dim myaircraft As New Aircraft(selaircraftId)

                myaircraft.Delete()

                ' Reloads the buy-aircraft list if it is open, so it no longer offers the removed
                ' aircraft.
                If isMyBuyAircraftOpen = True Then

                    myBuyAircraft.populate_aircraft_list()

                End If


                'Added 0400 2/18/2019 - Remove listing when we remove from the Database
                Dim mycon5 As New Devart.Data.SQLite.SQLiteConnection(myStaticConnectionString)

                mycon5.Open()

                ' Removes every for-sale listing for this aircraft from the static database.
                Dim myCommand5 As New Devart.Data.SQLite.SQLiteCommand("DELETE FROM ForSale WHERE FSAircraftId = @myid", mycon5)

                myCommand5.Parameters.AddWithValue("@myid", selaircraftId)

                myCommand5.ExecuteNonQuery()

                mycon5.Close()

                If isMyForSaleIsOpen = True Then

                    myForSaleForm.populate_all()

                End If

            Next

            ' Reached only if no selected aircraft hit an early Exit Sub, so the success message
            ' appears once for the whole batch.
            DevExpress.XtraEditors.XtraMessageBox.Show("Aircraft deleted!", "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)

            populate_aircraft()

        Else

            ' Answering No leaves the grid unchanged.
            Exit Sub

        End If

    End Sub

    ''' <summary>
    ''' Checks every *.db file in the Company folder under myAppPath and returns True if any file's
    ''' Fleet table has a row for the given aircraft id. For each such file, the CompanyName of the
    ''' row with CompanyID = 1 is appended to the list; for example, hits in A.db and B.db give
    ''' "NameA, NameB". Query errors in a file are ignored by the inner Catch, connection errors are
    ''' written to the console, and in both cases the scan goes on to the next file.
    ''' </summary>
    Function check_all_companies_fleet(myfleetid) As Boolean

        Dim checkCompaniesBool As Boolean = False

        Dim checkCompaniesString As String = ""

        'VALIDATION

        Dim mydir As String = myAppPath & "\Company"

        Dim nDir As New IO.DirectoryInfo(mydir)

        Dim nFiles As IO.FileInfo() = nDir.GetFiles("*.db")

        For Each foundFile As IO.FileInfo In nFiles

            Dim myconnectionstring As String = "data source=" & foundFile.FullName

            Try

                Dim myconx As New Devart.Data.SQLite.SQLiteConnection(myconnectionstring)

                myconx.Open()

                Try

                    Dim duplicate As Boolean = False 'Set up a boolean variable to track duplicates, assume no duplicates

                    Dim mycommand As New Devart.Data.SQLite.SQLiteCommand("SELECT FleetId FROM Fleet WHERE FleetAircraftId = @myfleet", myconx)

                    mycommand.Parameters.AddWithValue("@myfleet", myfleetid)

                    Dim myreader As Devart.Data.SQLite.SQLiteDataReader

                    myreader = mycommand.ExecuteReader

                    If myreader.HasRows Then

                        ' One matching row is enough; the FleetId values themselves are not
                        ' examined here.
                        duplicate = True

                    End If

                    myreader.Close()

                    If duplicate = True Then

                        checkCompaniesBool = True

                        Dim myairnamecommand As New Devart.Data.SQLite.SQLiteCommand("SELECT CompanyName FROM Company WHERE CompanyID = 1", myconx)

                        ' The first name is taken without a separator and later ones get a leading
                        ' ", ".
                        If checkCompaniesString = "" Then

                            checkCompaniesString = myairnamecommand.ExecuteScalar

                        Else

                            checkCompaniesString = checkCompaniesString & ", " & myairnamecommand.ExecuteScalar

                        End If

                    End If

                Catch

                End Try

                myconx.Close()

                myconx = Nothing

            Catch ex As Exception

                Console.WriteLine(ex.InnerException)
            End Try

        Next

        ' The name list goes into the field instead of the return value, so the caller must read
        ' checkCompanies right after this call.
        checkCompanies = checkCompaniesString

        Return checkCompaniesBool

    End Function

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick

        ' Manual refresh; lastId, if set, is selected again.
        populate_aircraft() 'Refresh the GridView

    End Sub

    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick

        ' The focused row gives the id passed to the details form, even when several rows are
        ' selected.
        Dim myid As Integer = GridView1.GetFocusedRowCellValue("AircraftId")

        Dim mycount As Integer

        Dim myselectcount As Integer = GridView1.SelectedRowsCount

        Dim mySelArray As New List(Of Integer)

        Dim myedittype As Integer = 0 'Default - editing single entry

        ' With more than one selected row, every selected aircraft id is gathered in row-handle
        ' order and the edit type switches from 0 (single) to 2. For a single edit the list stays
        ' empty.
        If myselectcount > 1 Then ' We have multiple selections

            For mycount = 0 To GridView1.RowCount - 1

                If GridView1.IsRowSelected(mycount) = True Then

                    mySelArray.Add(GridView1.GetRowCellValue(mycount, "AircraftId"))

                End If

            Next

            myedittype = 2

        End If

        ' The details form opens only when the focused row holds a positive id.
        If myid > 0 Then



            Dim myaircraftdetails As New frmStaticAircraftDetails(myid, myedittype, True, mySelArray)

            myaircraftdetails.StartPosition = FormStartPosition.CenterScreen

            myaircraftdetails.SimpleButton2.Visible = True

            If myselectcount > 1 Then

                MessageBox("Please remember you are editing MULTIPLE aircraft entries!", "Multiple Aircraft Selected!", MessageBoxButtons.OK, MessageBoxIcon.Information)

                myaircraftdetails.Text = "Edit Multiple Aircraft Details"

            End If

            If myaircraftdetails.ShowDialog = DialogResult.OK Then

                ' After a multi-row edit, only the focused aircraft is selected again after the
                ' refresh.
                lastId = myid

                populate_aircraft() 'Refresh the GridView

                MessageBox("Aircraft Details Updated!", "Update Successfull", MessageBoxButtons.OK, MessageBoxIcon.Information)

            End If

            ' A form shown with ShowDialog is hidden rather than disposed when it closes, so it is
            ' disposed here explicitly.
            myaircraftdetails.Dispose()

        End If

    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

End Class
