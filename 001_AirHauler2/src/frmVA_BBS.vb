Imports System.Net

Public Class frmVA_BBS

    Dim myTable As New DataTable            ' holds a list of all companies (from create VA list)
    Dim myApplyTable As New DataTable       ' holds a list of all applications that we have made
    ''' <summary>
    ''' 0 means no application is selected. GridView1_FocusedRowChanged sets this, and a
    ''' refresh resets it before reloading the list.
    ''' </summary>
    Dim currentApplicationid As Integer = 0

    Private Sub frmVA_BBS_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This flag is set in Load and cleared here, so it tracks whether this window is open.
        Module_Window_Declarations.isMyVAHiringOpen = False
    End Sub

    Private Sub frmVA_BBS_Load(sender As Object, e As EventArgs) Handles Me.Load
        Module_Window_Declarations.isMyVAHiringOpen = True
        lblStatus.Text = ""


        ' set up the data tables

        setup_table()
        ' setup_table must run before these, because they add rows to the columns it creates. It
        ' runs only here, since adding the same columns again would throw.
        populate_list()
        populate_applications()

        ' get the ID of the selected VA
        Dim xx As Integer = CardView1.GetFocusedRowCellValue("AirlineID")
        System.Console.WriteLine(xx)
        populate_VA_info(xx)

        CardView1.Columns("Logo").ColumnEdit = RepositoryItemPictureEdit1

        ' hide this unnecessary row
        Try
            CardView1.Columns("AirlineID").Visible = False
        Catch ex As Exception
        End Try

    End Sub

    Sub populate_list()
        Dim bbsText As String

        ' ------------------------------------------------------
        ' get the hiring BBS text

        'CId;Nm;Fo;Info;RepC;RepT;RepO

        For Each oldRow As DataRow In myTable.Rows
            If TypeOf oldRow("Logo") Is Bitmap Then
                DirectCast(oldRow("Logo"), Bitmap).Dispose()
            End If
        Next
        myTable.Clear()

        bbsText = Helper_functions_fn.get_text_from_web(VAURL & "VA/getVAHiring.aspx")
        Dim Lines() As String = Split(bbsText, "<BR>")

        Dim Index As Integer = 0
        For Index = 0 To Lines.Length - 1

            ' Math.Max keeps the divisor at least 1 when the response has a single line. Example
            ' with 5 lines at index 2: 100 / 4 * 2 = 50%.
            myMainForm.SetSplash("Loading VA Hiring BBS! " & CInt(100 / Math.Max(Lines.Length - 1, 1) * Index).ToString & "%")

            If Lines(Index) <> "" Then
                ' Each non-empty line needs at least eight ";" fields, because index 7 is read
                ' below. A shorter line throws.
                Dim LineDetail() As String = Split(Lines(Index), ";")
                ' Lines with an empty airline name are skipped and never become cards.
                If LineDetail(1) <> "" Then
                    Dim xRow As DataRow = myTable.NewRow()
                    xRow("AirlineId") = LineDetail(0)
                    xRow("Airline Name") = LineDetail(1)
                    xRow("Founder") = LineDetail(2)
                    xRow("Hiring Information") = LineDetail(3)
                    ' CInt throws on a non-numeric reputation value, which aborts the whole list
                    ' load.
                    xRow("Cargo Reputation") = CInt(LineDetail(4))
                    xRow("Transport Reputation") = CInt(LineDetail(5))
                    xRow("Overall Reputation") = CInt(LineDetail(6))

                    If Not (LineDetail(7) = "") Then
                        xRow("Min Rank") = CInt(LineDetail(7))
                    Else
                        ' An empty minimum rank is stored as 0.
                        xRow("Min Rank") = 0
                    End If

                    ' download the image


                    Dim bmp As Bitmap = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(Application.StartupPath & "\placeholder.jpg")))


                    ' main BBS icon as the logo ...

                    Try

                        ' Create a new WebClient instance.
                        Dim myWebClient As New WebClient()
                        Dim myPlayer As New Player
                        Dim downloadString As String = VAURL & "VA/POST/GetFile.aspx?Id=" + LineDetail(0)
                        ' Download the Web resource into memory.
                        Dim logo As New Bitmap(New IO.MemoryStream(myWebClient.DownloadData(downloadString)))
                        bmp.Dispose()
                        bmp = logo
                        ' The placeholder is loaded first so that any download or decode failure
                        ' in this block leaves it as the logo. Only a successful download gets
                        ' HasLogo 1.
                        xRow("HasLogo") = 1


                    Catch
                        xRow("HasLogo") = 0
                    End Try

                    xRow("Logo") = bmp

                    myTable.Rows.Add(xRow)

                End If

            End If

        Next

        ' populate the grid
        GridControl1.DataSource = myTable

        ' set some formatting

        CardView1.Columns("Logo").ColumnEdit = RepositoryItemPictureEdit1

        ' Columns are addressed by position here, so these indexes depend on the order in
        ' setup_table: 0 is AirlineID, 9 is HasLogo and 2 is Airline Name. Reordering the columns
        ' there changes what gets hidden and sorted.
        CardView1.Columns(0).Visible = False
        CardView1.Columns(9).Visible = False 'don't show hasLogo column
        ' HasLogo is an untyped column, so it holds the strings "1" and "0". Sorting descending
        ' still puts airlines with a downloaded logo first, and the name sort below orders each
        ' group.
        CardView1.Columns(9).SortOrder = DevExpress.Data.ColumnSortOrder.Descending ' has logo, descending - so true appears first. true  = 1, false = 0 ;)
        CardView1.Columns(2).SortOrder = DevExpress.Data.ColumnSortOrder.Ascending


        ' A fixed 150-pixel height keeps the stretched logos the same size on every card.
        RepositoryItemPictureEdit1.CustomHeight = 150
        RepositoryItemPictureEdit1.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch

        ' the BBS tab
        If (myTable.Rows.Count > 0) Then
            tabBBS.Text = "Recruitment Bulletin Board (" & myTable.Rows.Count & ")"
        Else
            tabBBS.Text = "Recruitment Bulletin Board"
        End If


        CardView1.MoveFirst()

    End Sub

    Sub setup_table()
        ' this sets up the table used to display the VA list!
        myTable.Columns.Add("AirlineID")
        ' Logo is typed as Bitmap so the picture editor can display it. The other columns default
        ' to String.
        myTable.Columns.Add("Logo", GetType(Bitmap))
        myTable.Columns.Add("Airline Name")
        myTable.Columns.Add("Founder")

        myTable.Columns.Add("Hiring Information")
        myTable.Columns.Add("Cargo Reputation")
        myTable.Columns.Add("Transport Reputation")
        myTable.Columns.Add("Overall Reputation")
        myTable.Columns.Add("Min Rank")
        myTable.Columns.Add("HasLogo")

        ' this sets up the table used to display our application table!
        With myApplyTable
            .Columns.Add("Airline Name")
            .Columns.Add("Status")
            .Columns.Add("Last Update")
            .Columns.Add("Last Update By")
            .Columns.Add("Ignored")
            .Columns.Add("Rejection Reason")
            .Columns.Add("Application Text")
            .Columns.Add("ApplyId")
            .Columns.Add("CompanyId")
        End With

    End Sub


    Private Sub RepositoryItemButtonEdit1_Click(sender As Object, e As EventArgs) Handles RepositoryItemButtonEdit1.Click
        ' function, executed when an apply button is clicked (within the card view!)

        do_apply_to_VA()

    End Sub


    Function do_apply_to_VA()

        Dim xx As Integer = 0

        ' apply to a VA!
        xx = CardView1.GetFocusedRowCellValue("AirlineID")

        ' 0 means no card is focused, because an empty cell value converts to 0.
        If xx = 0 Then
            Return False
        End If

        Dim myCompany As Player = New Player()
        Dim vaCompany As VA_OtherCompany

        ' error checking - don't allow logged in pilot to apply for a company they are already a member of
        If myCompany.VACompanyID = xx Then
            ' pilot is our member of this virtual airline already
            XtraMessageBox.Show("You can't apply for a Virtual Airline which you already a member of!", "Already joined!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If


        Dim frm As frmApply = New frmApply

        frm.StartPosition = FormStartPosition.CenterScreen
        ' The application is sent only when the dialog returns OK. The list below is refreshed
        ' either way.
        If (frm.ShowDialog() = DialogResult.OK) Then
            vaCompany = New VA_OtherCompany(xx)
            vaCompany.ApplyToVa(frm.txtApplyText.Text, False, "Pending")
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is disposed here.
        frm.Dispose()


        populate_applications()
        Return True

    End Function

    Private Sub CardView1_CustomDrawCardCaption(sender As Object, e As DevExpress.XtraGrid.Views.Card.CardCaptionCustomDrawEventArgs) Handles CardView1.CustomDrawCardCaption
        e.CardCaption = CardView1.GetRowCellValue(e.RowHandle, "Airline Name")
    End Sub

    Private Sub GridControl1_Click(sender As Object, e As EventArgs) Handles GridControl1.Click
    End Sub

    Sub populate_applications()

        ' show the list of current application processes under way!
        myApplyTable.Rows.Clear()
        currentApplicationid = 0
        btnJoinVA.Enabled = False
        Dim myHelper As Player = New Player

        ' create the post data
        Dim xString As String = myHelper.VAUserName & ";" & myHelper.VAUserPassword & ";" & myHelper.VAEmailAddress & ";"

        ' post to the web to confirm it ...
        Dim txt As String = Helper_functions_fn.post_text_to_web(VAURL & "VA/POST/VAApplications.aspx", xString.ToString)

        ' An empty reply is not an error. It falls through to an empty table, because splitting ""
        ' yields one empty line, which is skipped.
        If txt = "" Then
            ' nothing ...
        ElseIf txt = "ERROR" Or txt = "LOCAL ERROR" Then
            MessageBox("An error occured, please try again later!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            ' On error the table stays cleared and the tab caption keeps its old count.
            Exit Sub
        End If

        ' application table
        Dim lines() As String = Split(txt, "<BR>")

        Dim Index As Integer = 0
        For Index = 0 To lines.Length - 1
            If lines(Index) <> "" Then
                ' the higher the status - the higher up the list! (order descending)
                'ApplyId,CompanyId,[Company.name],StatusType.name,RejectionReason,StatusDate,StatusUser,CommentText,Ignored
                Dim LineDetail() As String = Split(lines(Index), ";")

                ' Fields used are 0, 1, 4 to 9 and 13, so each line needs at least 14 fields. The
                ' layout in the comment above does not match these indexes.
                Dim xRow As DataRow = myApplyTable.NewRow()
                xRow("ApplyId") = CInt(LineDetail(0))
                xRow("CompanyId") = CInt(LineDetail(1))
                xRow("Airline Name") = LineDetail(13)
                xRow("Status") = LineDetail(4)
                ' CDate parses using the current culture's date format.
                xRow("Last Update") = CDate(LineDetail(6))
                xRow("Last Update By") = LineDetail(8)
                xRow("Ignored") = CBool(LineDetail(9))
                xRow("Rejection Reason") = LineDetail(5)
                xRow("Application Text") = LineDetail(7)

                myApplyTable.Rows.Add(xRow)
            End If
        Next

        tabApply.Text = "My Applications (" & myApplyTable.Rows.Count & ")"

        gridApplications.DataSource = myApplyTable
        GridView1.Columns("Rejection Reason").Visible = False
        GridView1.Columns("Application Text").Visible = False
        GridView1.Columns("ApplyId").Visible = False
        GridView1.Columns("CompanyId").Visible = False
        GridView1.Columns("Ignored").Visible = False
        GridView1.BestFitColumns()
        GridView1_FocusedRowChanged(GridView1, Nothing)
    End Sub

    Private Sub gridApplications_Click(sender As Object, e As EventArgs) Handles gridApplications.Click

    End Sub

    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Only non-negative handles are data rows. Other handles leave the detail pane unchanged.
        If GridView1.FocusedRowHandle > -1 Then
            currentApplicationid = GridView1.GetFocusedRowCellValue("ApplyId")
            lblStatus.Text = GridView1.GetFocusedRowCellValue("Status")
            txtApplication.Text = GridView1.GetFocusedRowCellValue("Application Text")
            txtComments.Text = GridView1.GetFocusedRowCellValue("Rejection Reason")
            ' Join is enabled only for the exact status text "Approved".
            If GridView1.GetFocusedRowCellValue("Status") = "Approved" Then
                btnJoinVA.Enabled = True
            Else
                btnJoinVA.Enabled = False
            End If
        End If
    End Sub

    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' refresh the lists ...

        myMainForm.ShowSplash()
        populate_list()
        populate_applications()
        myMainForm.StopSplash()
    End Sub

    Private Sub CardView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles CardView1.FocusedRowChanged

        ' populate side pane info ...
        ' get the ID of the selected VA
        Dim xx As Integer = CardView1.GetFocusedRowCellValue("AirlineID")
        System.Console.WriteLine(xx)
        populate_VA_info(xx)
    End Sub

    Sub populate_VA_info(myId)
        ' displays more detailed information about a VA (in the side pane)

        cboTypes.Items.Clear()
        txtDesc.Text = ""

        Dim xVA As VA_OtherCompany = New VA_OtherCompany(myId)

        lblAirlineName.Text = xVA.Name
        lblMinRank.Text = xVA.MinRank
        lblBases.Text = xVA.NumBases.ToString
        lblPilots.Text = xVA.NumPilots.ToString
        txtDesc.Text = xVA.HiringDescription

        ' types is a list of strings!
        Dim xString As String

        For Each xString In xVA.Types
            cboTypes.Items.Add(xString)
        Next

    End Sub

    Private Sub btnApply_Click(sender As Object, e As EventArgs) Handles btnApply.Click
        ' apply button has been clicked to the side of the screen
        do_apply_to_VA()
    End Sub

    Private Sub btnBases_Click(sender As Object, e As EventArgs) Handles btnBases.Click
        ' show the bases at which this airline operates from on a map
        If CardView1.GetFocusedRowCellValue("AirlineID") > 0 Then
            Dim frm As New frmVA_BBSMap(CardView1.GetFocusedRowCellValue("AirlineID"))
            frm.StartPosition = FormStartPosition.CenterParent
            frm.ShowDialog()
            frm.Dispose()
        End If
    End Sub

    Private Sub btnJoinVA_Click(sender As Object, e As EventArgs) Handles btnJoinVA.Click
        ' join a helper to a va (if application is approved)

        Dim myHelper As Player = New Player

        ' Payload format is user;password;email;applyId; with a trailing separator.
        Dim xString As String = myHelper.VAUserName & ";" & myHelper.VAUserPassword & ";" & myHelper.VAEmailAddress & ";" & currentApplicationid & ";"

        ' post to the web to confirm it ...
        Dim Tst As String = Helper_functions_fn.post_text_to_web(VAURL & "VA/POST/VAAppJoin.aspx", xString.ToString)

        If Tst = "" Or Tst = "ERROR" Or Tst = "LOCAL ERROR" Then
            ' something went wrong
            MessageBox("Unable to join this VA!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf Tst = "ALREADY JOINED" Then
            ' helper has already joined!
            MessageBox("You are already a member of this VA!", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            ' Any reply other than the error strings above is taken as the new company ID. A
            ' non-numeric reply makes CInt throw before Save runs.
            myHelper.VACompanyID = CInt(Tst)
            myHelper.Save()
            MessageBox("You are now a member of this VA!", "Join successful!", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' refresh applications
            populate_applications()

        End If

    End Sub

    Private Sub SimpleButton2_Click(sender As Object, e As EventArgs) Handles SimpleButton2.Click
        ' update the application to a VA
        Dim xx As Integer = 0

        ' apply to a VA!
        If currentApplicationid = 0 Then
            Exit Sub
        End If
        xx = GridView1.GetFocusedRowCellValue("CompanyId")

        ' 0 means the selected application has no company.
        If xx = 0 Then
            Exit Sub
        End If

        Dim vaCompany As VA_OtherCompany = New VA_OtherCompany(xx)

        vaCompany.ApplyToVa(txtApplication.Text, False, True)

    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        ' cancel an application to a VA - get your resume back.

        If currentApplicationid > 0 And CardView1.GetFocusedRowCellValue("AirlineID") > 0 Then
            ' an application is currently selected.
        Else
            Exit Sub
        End If

        Dim xx As DialogResult = MessageBox("Do you want to delete this Application to this VA?", _
                                            "Delete Application to VA?", _
                                            MessageBoxButtons.YesNo, _
                                            MessageBoxIcon.Question)

        ' submit request to DB
        If xx = DialogResult.Yes Then
            ' The airline comes from the focused bulletin board card, while the application ID
            ' comes from the applications grid.
            Dim vaCompany As VA_OtherCompany = New VA_OtherCompany(CardView1.GetFocusedRowCellValue("AirlineID"))

            ' The list is reloaded only when the delete reports success.
            If vaCompany.DeleteApplicationToVa(currentApplicationid) = True Then
                ' re-populate the log
                populate_applications()
            End If
            ' else do nothing
        End If

    End Sub
End Class
