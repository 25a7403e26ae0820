' Lists the saved company databases (SQLite files) in the application's Company folder so the
' player can pick one to load. It also offers deleting a file, importing an AirHauler 1 company,
' and rebuilding a file through the sqlite3 tool. On load, the DataTable gets its columns before
' any rows are read. populate_table then fills the table and binds it to the card grid. Moving the
' focused card stores that row's full path in selectedCompany, and the OK, delete and rebuild
' actions all read that path. Confirming copies it to playerDBPath and closes the dialog with OK.
Imports DevExpress.XtraEditors
Imports System.IO
Imports System.Text
Imports Devart.Data.SQLite
Imports System.Data.OleDb


Partial Public Class frmChooseCompany
    Dim dt As New DataTable("DataTable")
    Dim selectedCompany As String
    ''' <summary>
    ''' ImageArray grows by ReDim Preserve to b+1 slots for each company row whose image query
    ''' returned a row; b counts those rows.
    ''' </summary>
    Dim ImageArray(0) As Bitmap
    Dim b As Integer = 0

    Public Sub New()
        InitializeComponent()
        AddHandler SimpleButton1.Click, AddressOf SimpleButton1_Click
    End Sub

    Private Sub frmChooseCompany_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' In XP compatibility mode the AirHauler 1 import button is hidden.
        If is_XP Then SimpleButton3.Visible = False
        do_encryption_check()
        ' Columns must exist before populate_table adds rows, so this order matters.
        set_up_Table()
        populate_table()
    End Sub

    ''' <summary>
    ''' Column order fixes grid indexes later: 0 CompanyName, 1 PlayerName, 2 FSVersion, 3 Image, 4
    ''' CompanyFilename, 5 FullFilename.
    ''' </summary>
    Sub set_up_Table()
        Dim cName As New DataColumn("CompanyName")
        cName.DataType = GetType(String)
        Dim pName As New DataColumn("PlayerName")
        pName.DataType = GetType(String)
        Dim fsVersion As New DataColumn("FSVersion")
        fsVersion.DataType = GetType(String)
        Dim cLogo As New DataColumn("Image")
        cLogo.DataType = GetType(Bitmap)
        Dim compFilename As New DataColumn("CompanyFilename")
        compFilename.DataType = GetType(String)
        ' No DataType is set, so this column keeps the DataColumn default of String.
        Dim fullFilename As New DataColumn("FullFilename")

        dt.Columns.Add(cName)
        dt.Columns.Add(pName)
        dt.Columns.Add(fsVersion)
        dt.Columns.Add(cLogo)
        dt.Columns.Add(compFilename)
        dt.Columns.Add(fullFilename)

    End Sub

    ''' <summary>
    ''' Rebuilds the row list from disk; it is called again after a delete, an import or a rebuild
    ''' so the grid matches the folder.
    ''' </summary>
    Sub populate_table()
        dt.Rows.Clear()
        Try
            'Find all ah2 company files in the company subdir of the app path

            If Not Directory.Exists(myAppPath & "\Company") Then Directory.CreateDirectory(myAppPath & "\Company")
            Dim dir As New DirectoryInfo(myAppPath & "\Company")
            ' Newest files come first, ordered by last write time; every file in the folder is
            ' tried, and any that cannot be opened or queried is skipped by the inner Catch.
            Dim l As IOrderedEnumerable(Of System.IO.FileInfo) = dir.GetFiles().OrderByDescending(Function(x) x.LastWriteTime)

            For Each file2 As FileInfo In l
                Dim nRow As DataRow
                Try
                    Dim sqlCon As New SQLiteConnection("data source=" & file2.FullName & "; Journal Mode=Off; Encryption=SQLiteCrypt; Encryption License Key=YOUR-LICENSE-KEY; FailIfMissing=false;")
                    sqlCon.Open()
                    '*************** First test to see if file is encrypted ***********
                    Dim NextItem As Boolean = False
                    ' The FSVer setting decides whether this file belongs to the current
                    ' compatibility mode before any other data is read.
                    Dim enc_cmd As SQLiteCommand = New SQLiteCommand("SELECT EnvStr from Env WHERE EnvItem = 'FSVer'", sqlCon)
                    Dim fsVer As Object = enc_cmd.ExecuteScalar()
                    'If the filetype doesn't match current compatiblity mode, skip it.
                    If is_XP Then
                        If fsVer = "XP" Then
                            'do nothing - everything is fine
                        Else
                            NextItem = True
                        End If
                    ElseIf is_MFS Then
                        If fsVer = "MFS" Then
                            'do nothing - everything is fine
                        Else
                            NextItem = True
                        End If
                    Else
                        If fsVer = "XP" Then NextItem = True
                    End If

                    If NextItem = False Then
                        '******************************
                        'file exists - try to read the information from it.
                        Dim sqlCmd As SQLiteCommand = New SQLiteCommand("SELECT CompanyName FROM Company WHERE CompanyID = 1", sqlCon)
                        'Read in Company name
                        nRow = dt.NewRow
                        ' Each query reads the row with ID 1, the single company and player record
                        ' the list relies on.
                        nRow("CompanyName") = sqlCmd.ExecuteScalar
                        'Player name
                        sqlCmd.CommandText = "SELECT PlayerName FROM Player WHERE PlayerId = 1"
                        nRow("PlayerName") = sqlCmd.ExecuteScalar
                        'FSVersion
                        sqlCmd.CommandText = "SELECT EnvStr FROM Env WHERE EnvItem = 'FSVer'"
                        nRow("FSVersion") = sqlCmd.ExecuteScalar
                        'Image retrieval
                        sqlCmd.CommandText = "SELECT CompanyImage FROM Company WHERE CompanyId = 1"
                        ' A reader is used instead of ExecuteScalar so a null blob can be told
                        ' apart and replaced.
                        Dim imgReader As SQLiteDataReader = sqlCmd.ExecuteReader
                        If imgReader.HasRows Then
                            imgReader.Read()
                            'Add entry to image array for this row
                            ReDim Preserve ImageArray(b)
                            If Not IsDBNull(imgReader.Item("CompanyImage")) Then
                                Dim img As Bitmap = BlobToImage(imgReader.Item("CompanyImage"))
                                nRow("Image") = img
                            Else
                                ' A stored logo of DBNull falls back to the first ImageList
                                ' picture; if the query returns no row at all, the Image cell
                                ' stays empty.
                                nRow("Image") = ImageList1.Images.Item(0)
                            End If
                            b += 1
                        End If
                        imgReader.Close()
                        'filename of DB
                        nRow("CompanyFilename") = file2.Name
                        nRow("FullFilename") = file2.FullName
                        dt.Rows.Add(nRow)
                        '*****************************
                    End If
                    'Close SQLite database
                    sqlCon.Close()
                    sqlCon = Nothing
                Catch ex As Exception
                    ' not a compatible file
                End Try
                ' Clearing the pools after each file means no pooled connection keeps a company
                ' file open, so later Kill or RenameFile calls on it can proceed.
                SQLiteConnection.ClearAllPools(True)

            Next
            GridControl1.DataSource = dt


            ' Index 3 is the Image column, shown with a picture editor that squeezes the logo to
            ' fit the card.
            LayoutView1.Columns(3).ColumnEdit = RepositoryItemPictureEdit1
            LayoutView1.Columns(3).Caption = "Company Logo"
            RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
            ' Index 5 holds the full path, which is kept for selection but not shown.
            LayoutView1.Columns(5).Visible = False
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' selectedCompany is only filled by a focus change, so an empty value means no card has
        ' been focused yet and the dialog stays open.
        If Not selectedCompany = "" Then
            playerDBPath = selectedCompany
        Else
            XtraMessageBox.Show("Please select a game to load", "No file selected", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        ' Setting DialogResult closes the modal form and returns OK to the caller, which then
        ' reads playerDBPath.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click

    End Sub

    Private Sub LayoutView1_CustomDrawCardFieldValue(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowCellCustomDrawEventArgs) Handles LayoutView1.CustomDrawCardFieldValue

    End Sub

    Private Sub LayoutView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles LayoutView1.FocusedRowChanged
        ' GetDataRow returns Nothing for a handle with no data row, for example when the grid is
        ' empty, and the stored path is then left unchanged.
        Dim row As DataRow = LayoutView1.GetDataRow(e.FocusedRowHandle)
        If row Is Nothing Then
        Else
            selectedCompany = (row("FullFilename"))
        End If
    End Sub
    ''' <summary>
    ''' Returns the full path of the focused card, or an empty value if none was focused.
    ''' </summary>
    Public Function get_selected_filename() As String
        Return selectedCompany
    End Function

    ''' <summary>
    ''' Deletion needs two confirmations; Kill errors are swallowed, and the list is reloaded either
    ''' way once the second prompt is confirmed.
    ''' </summary>
    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        'Delete a company file.
        If Not selectedCompany = "" Then
            playerDBPath = selectedCompany
            Dim result As DialogResult = XtraMessageBox.Show("Are you sure you want to delete this company file?", "Delete Company?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Yes Then
                result = XtraMessageBox.Show("Really sure????", "Really Delete Company?", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
                If result = Windows.Forms.DialogResult.OK Then
                    Try
                        Kill(playerDBPath)
                        XtraMessageBox.Show("Company Deleted Successfully", "Company Deleted", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Catch exx As Exception

                    End Try
                    populate_table()
                End If

            End If
        End If


    End Sub

    ''' <summary>
    ''' Reads the name and version of the chosen Access company through the ACE OLEDB provider, lets
    ''' frmImport adjust them, runs do_AH1_Import and then shows the collected ImportLog lines.
    ''' </summary>
    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        'Import from AH1 database!!
        Dim newDBPath As String = ""
        OpenFileDialog1.Title = "Choose AirHauler 1 Company File!"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ah1Filename As String = OpenFileDialog1.FileName
            ' Check to see if we can connect to the company file/container
            Dim CompanyConnection As New System.Data.OleDb.OleDbConnection("Provider=MICROSOFT.ACE.OLEDB.12.0; Data Source=" & ah1Filename & "; JET OLEDB:Database Password=YOUR-DB-PASSWORD")
            Dim C_name As String
            Dim C_FSVersion As String
            Try

                CompanyConnection.Open()
                Dim ImportCommand As OleDbCommand = New OleDbCommand("SELECT * FROM CompanyDetails WHERE ID = 1", CompanyConnection)
                Dim ReaderObject As OleDbDataReader = ImportCommand.ExecuteReader
                ' If CompanyDetails has no row with ID 1, the name and version stay unset and
                ' frmImport opens with them blank.
                If Not ReaderObject.HasRows Then
                Else
                    ReaderObject.Read()
                    C_name = ReaderObject("CompanyName")
                    C_FSVersion = ReaderObject("CompanyFSVersion")
                End If
                ReaderObject.Close()
                CompanyConnection.Close()

                'Launch the file import form!
                Dim fi As New frmImport
                fi.AH1Filename = ah1Filename
                fi.StartPosition = FormStartPosition.CenterParent
                fi.lblCompanyName.Text = C_name
                fi.lblFSVer.Text = C_FSVersion
                fi.txtNewCompanyName.Text = C_name
                If fi.ShowDialog() = Windows.Forms.DialogResult.OK Then
                    ' do_AH1_Import returns the new database path; an empty result later skips the
                    ' offer to open it.
                    newDBPath = do_AH1_Import(ah1Filename, fi.txtNewCompanyName.Text, fi.cboNewCompanyFS.Text, fi.txtFSPath.Text)
                    Dim fil As New frmImportLog
                    fil.StartPosition = FormStartPosition.CenterParent
                    Dim messageBuilder As New StringBuilder
                    For Each strMsg As String In ImportLog
                        ' Each log entry goes on its own line, joined with CR LF for the memo box.
                        messageBuilder.Append(strMsg).Append(vbCrLf)
                    Next
                    fil.MemoEdit1.Text = messageBuilder.ToString
                    fil.ShowDialog()

                End If


            Catch ex As Exception
                CompanyConnection.Close()
                ' On any failure the connection is closed and the sub returns before reloading the
                ' list.
                MessageBox("An error occured during import!", "Import from AH1 - Failed", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End Try
            populate_table()
        Else
            Exit Sub
        End If
        'prompt whether they want to load the new company after completion
        If Not newDBPath = "" Then
            ' Answering Yes selects the new file and closes the form with OK, exactly as if it had
            ' been picked in the grid.
            Dim result As DialogResult = Helper_functions_fn.MessageBox("Company Imported Successfully!  Open it?", "Import Complete!", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If result = Windows.Forms.DialogResult.Yes Then
                selectedCompany = newDBPath
                playerDBPath = newDBPath
                Me.DialogResult = Windows.Forms.DialogResult.OK
            End If
        End If
    End Sub


    Private Sub btnIntegrity_Click(sender As Object, e As EventArgs)
        If selectedCompany = "" Then Exit Sub
        Dim result As DialogResult = MessageBox("Only use this function if you are getting Callback errors when loading your company!  Proceed?", "Warning - use wisely!", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        If Not result = Windows.Forms.DialogResult.Yes Then Exit Sub
        Dim filename As String = System.IO.Path.GetFileName(selectedCompany)
        ' RenameFile takes only the new name, so the file stays in its folder and its path becomes
        ' the old full path plus "ZZZ", which the next command reads.
        My.Computer.FileSystem.RenameFile(selectedCompany, filename & "ZZZ")
        Try
            ' The sqlite3 command-line tool dumps the renamed file as SQL and pipes it into a
            ' fresh database at the original path; the True argument makes Shell wait until cmd
            ' exits.
            Shell("cmd /c sqlite3 """ & selectedCompany & "ZZZ"" .dump | sqlite3 """ & selectedCompany & """", AppWinStyle.MinimizedFocus, True)
        Catch ex As Exception
            MessageBox("Integrity Fix Unsuccessful!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End Try
        ' The renamed copy is deleted only after the rebuild finished without an exception.
        Kill(selectedCompany & "ZZZ")
        populate_table()
    End Sub


    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel closes the dialog without touching playerDBPath.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
