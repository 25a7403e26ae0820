' Shows and edits the player's company record, the Company row with CompanyId 1 in the player
' SQLite database: its image, passenger multipliers, airline ident, name, reputation figures and
' the reputation log grid. Load sets a shared open flag and then fills the form through
' populate_company_info, which reads the row directly, takes reputation and name from a new
' clsCompany, and then refills the RepLog grid. The name edit and the log clear write to the
' database and then rerun populate_company_info to refresh the form. FormClosing clears the shared
' flag.
Imports DevExpress.XtraCharts
Imports Devart.Data.SQLite
Public Class CompanyInfo
    Dim myRepTable As New DataTable


    ''' <summary>
    ''' The shared flag is raised before any database work, so other code sees the form as open
    ''' while it fills.
    ''' </summary>
    Private Sub CompanyInfo_Load(sender As Object, e As EventArgs) Handles Me.Load
        isMyCompanyInfoOpen = True
        setup_table()
        populate_company_info()
    End Sub




    Sub setup_table()
        With myRepTable
            .Columns.Add("Date")
            .Columns.Add("Total")
            .Columns.Add("Cargo")
            .Columns.Add("Pax")
            .Columns.Add("Mission")
            .Columns.Add("Description")
        End With

    End Sub

    ''' <summary>
    ''' Expects a Company row with CompanyId 1 to exist, because the fields are read right after a
    ''' single Read.
    ''' </summary>
    Sub populate_company_info()
        Dim m_dbPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        m_dbPlayerConnection.Open()
        Dim cmd As New SQLiteCommand("SELECT * FROM Company WHERE CompanyId = 1", m_dbPlayerConnection)
        Dim m_dr As SQLiteDataReader = cmd.ExecuteReader
        m_dr.Read()
        ' A null image column leaves the current picture in place, so a refresh does not blank it.
        If Not IsDBNull(m_dr("CompanyImage")) Then
            PictureEdit1.Image = BlobToImage(m_dr("CompanyImage"))
        End If
        txtEcon.Text = m_dr("CompanyPaxMultipleEcon").ToString
        txtPrem.Text = m_dr("CompanyPaxMultiplePrem").ToString
        txtBus.Text = m_dr("CompanyPaxMultipleBus").ToString
        txtFirst.Text = m_dr("CompanyPaxMultipleFirst").ToString
        txtIdent.Text = m_dr("CompanyAirlineID").ToString
        m_dr.Close()
        m_dbPlayerConnection.Close()
        ' Reputation and name come from clsCompany rather than this reader, and each figure is
        ' shown to two decimals, so 3.14159 displays as 3.14.
        Dim myCompany As New clsCompany
        lblCargoRep.Text = FormatNumber(myCompany.CargoRep, 2)
        lblPaxRep.Text = FormatNumber(myCompany.PaxRep, 2)
        lblMissionRep.Text = FormatNumber(myCompany.MissionRep, 2)
        lblTotalRep.Text = FormatNumber(myCompany.Reputation, 2)
        lblCoName.Text = myCompany.Name

        populate_rep_chart()


    End Sub


    Sub populate_rep_chart()
        ' The adapter is pointed at the player database before each fill, so the grid shows the
        ' same file the company row came from.
        RepLogTableAdapter.Connection.ConnectionString = myPlayerConnectionString
        RepLogTableAdapter.Fill(Me.PlayerDataSet.RepLog)
        GridView1.BestFitColumns()
    End Sub


    Private Sub btnLoadImage_Click(sender As Object, e As EventArgs) Handles btnLoadImage.Click
        PictureEdit1.LoadImage()
        ' When no file is picked the image stays empty and nothing is written.
        If PictureEdit1.Image Is Nothing Then
            Exit Sub
        End If
        Dim m_dbPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
        m_dbPlayerConnection.Open()
        Dim cmd As New SQLiteCommand("UPDATE Company SET CompanyImage = @image WHERE CompanyId = 1", m_dbPlayerConnection)
        cmd.Parameters.Add(ImageToBlob("@image", PictureEdit1.Image))
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        m_dbPlayerConnection.Close()
    End Sub

    Private Sub TextEdit1_EditValueChanged(sender As Object, e As EventArgs) Handles txtEcon.EditValueChanged

    End Sub


    Private Sub BarButtonItem1_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        populate_company_info()
    End Sub

    Private Sub BarButtonItem2_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem2.ItemClick
        ' Only a Yes answer deletes anything; the DELETE has no WHERE, so every RepLog row goes,
        ' and the refresh then shows an empty grid.
        Dim cf As DialogResult = MessageBox("Do you want to Clear (delete) the contents of the Reputation Log?", "Clear Rep Log?", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If cf = DialogResult.Yes Then
            Dim m_dbPlayerConnection As New SQLiteConnection(myPlayerConnectionString)
            m_dbPlayerConnection.Open()
            Dim cmd As New SQLiteCommand("DELETE FROM RepLog", m_dbPlayerConnection)
            cmd.ExecuteNonQuery()
            m_dbPlayerConnection.Close()
            m_dbPlayerConnection = Nothing
            populate_company_info()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CompanyInfo_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Lowers the flag raised in Load.
        isMyCompanyInfoOpen = False
    End Sub

    Private Sub btnChangeName_Click(sender As Object, e As EventArgs) Handles btnChangeName.Click
        Dim myCompany As New clsCompany
        Dim NewNameForm As New frmSDText
        With NewNameForm
            .Text = "Enter New Company Name"
            .LabelControl1.Text = "Enter New Company Name:"
            ' The dialog opens with the current name, only OK saves it, and the dialog is disposed
            ' either way.
            .TextEdit1.Text = myCompany.Name
            .StartPosition = FormStartPosition.CenterParent
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                myCompany.Name = .TextEdit1.Text
                myCompany.Save()
                Call populate_company_info()
            End If
            .Dispose()
        End With
    End Sub

    Private Sub SimpleButton1_Click(sender As Object, e As EventArgs) Handles SimpleButton1.Click
        Dim myCompany As New clsCompany
        ' The trimmed ident goes both into the saved record and into the shared
        ' companyAirlineIdent, keeping the in-memory copy in step without a reload.
        myCompany.AirlineID = Trim(txtIdent.Text)
        companyAirlineIdent = Trim(txtIdent.Text)
        myCompany.Save()
    End Sub

    Private Sub BarButtonItem3_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem3.ItemClick
        ' Exports the rep log grid under the title "Rep Log".
        ExportToExcel(GridControl1, "Rep Log")
    End Sub
End Class
