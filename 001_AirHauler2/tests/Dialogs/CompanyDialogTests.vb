''' <summary>
''' The rules the company's own dialogs carry (ATM, Options, newspaper, name and handle),
''' through the screens that open them.
''' </summary>
Public Class CompanyDialogTests
    Inherits WindowTest

    ' The ledger's ATM, company to personal: no more than the company holds moves, and both
    ' ledgers book it.
    <Fact>
    Public Sub TheAtmMovesCompanyCashToThePlayerAndBooksItInBothLedgers()
        NewCompany()
        Company_Add_Cash(10000)
        Dim company As Double = Company_get_cash()
        Dim personal As Double = player_getCash()

        ClickRibbon(myMainForm.btnLedger)
        Answer(Of frmATMDialog)(Sub(f) f.btnToPersonal.PerformClick())
        ' The amount asked is 5,000 more than the company holds; the asserts below expect only the
        ' company's balance to move, and the refusal-free path confirms the one message box with
        ' OK before the click.
        Answer(Of frmTransferCompanyCash)(Sub(f)
                                              f.CalcEdit1.Value = CDec(company + 5000)
                                              AnswerMessageBoxes(DialogResult.OK)
                                              f.SimpleButton1.PerformClick()
                                          End Sub)
        ' The dialogs above are modal, so their answers are registered first; this click on the
        ' ledger's button then opens the ATM and each answer runs in turn.
        ClickItem(myLedger.BarButtonItem4)
        AnswerMessageBoxes()

        ' Emptied to the cent: a tolerance of two decimals, where the personal side below is
        ' compared to whole units.
        Assert.Equal(0.0, Company_get_cash(), 2)
        Assert.Equal(personal + company, player_getCash(), 0)
        ' The company side books the move as a negative amount, the personal side as the same
        ' positive amount.
        Assert.Equal(-company, CDbl(PlayerScalar("SELECT CompanyLedgerAmount FROM CompanyLedger WHERE CompanyLedgerDescription = 'Payment to Personal Account'")), 2)
        Assert.Equal(company, CDbl(PlayerScalar("SELECT PLedgerAmount FROM PersonalLedger WHERE PLedgerDescription = 'Payment from Company Account'")), 2)
    End Sub

    ' What Options saves is what the next start (Initial_company_setup) reads back.
    <Fact>
    Public Sub OptionsSavedAreReadBackAtTheNextStart()
        NewCompany()
        Answer(Of frmOptionsForm)(Sub(f)
                                      f.cboFSVer.EditValue = "P3D4"
                                      f.txtFSPath.Text = "C:\Sims\P3D"
                                      f.chkWideFS.Checked = True
                                      f.spinJobDistance.Value = 75
                                      f.cboLineColour.EditValue = "Red"
                                      f.chkUSDates.Checked = True
                                      f.SimpleButton1.PerformClick()
                                  End Sub)
        myMainForm.mnu_do_options_options()

        ' Every option is reset to a value unlike the one saved, so the asserts pass only if
        ' Initial_company_setup reads each one back from the save.
        myFSVer = "" : myFSPath = "" : isWideFS = False : JobDistanceThreshold = 1
        colJobLineColour = Drawing.Color.Empty : USDates = False : ddMM = ""
        Initial_company_setup()

        ' The path typed without a trailing backslash is read back with one.
        Assert.Equal({"P3D4", "C:\Sims\P3D\"}, {myFSVer, myFSPath})
        Assert.True(isWideFS)
        Assert.Equal(75, JobDistanceThreshold)
        Assert.Equal("Red", colJobLineColour.Name)
        ' US dates turn the day-month format into "MM/dd".
        Assert.Equal({True, "MM/dd"}, {CObj(USDates), CObj(ddMM)})
    End Sub

    ' The newspaper lists the news newest first; an item deleted is not listed again.
    <Fact>
    Public Sub ANewsItemDeletedIsNotShownAgain()
        NewCompany()
        ' One hour older, so listed newest first the focused row on opening is "Latest news".
        News_Add_Entry(Now.AddHours(-1), "Older news", "older body")
        News_Add_Entry(Now, "Latest news", "latest body")

        Dim shown As New List(Of String)
        ' The first viewing records the focused headline with its body, then deletes it.
        Answer(Of frmNewspaper)(Sub(f)
                                    shown.Add(CStr(f.GridView1.GetFocusedRowCellValue("Headline")) & ": " & f.txtBody.Text)
                                    f.btnDelete.PerformClick()
                                    f.Close()
                                End Sub)
        show_news()
        ' The second viewing records the focused headline and the row count: only the older item
        ' should remain, one row.
        Answer(Of frmNewspaper)(Sub(f)
                                    shown.Add(CStr(f.GridView1.GetFocusedRowCellValue("Headline")) & " of " & f.GridView1.RowCount)
                                    f.Close()
                                End Sub)
        show_news()

        Assert.Equal({"Latest news: latest body", "Older news of 1"}, shown.ToArray())
    End Sub

    ' Personal's Change Name needs both a name and a handle; the handle also names pilot 1.
    <Fact>
    Public Sub TheNameAndHandleChangedAreThePlayersAndTheHandleNamesTheirPilot()
        NewCompany()
        ClickRibbon(myMainForm.BarButtonItem19)
        Dim refusedStaysOpen As Boolean = False
        ' First a blank handle: the message is answered OK and the dialog must stay open with no
        ' result; then a handle is given and the change goes through.
        Answer(Of frmChangeNameHandle)(Sub(f)
                                           f.txtName.Text = "Ann Smith"
                                           f.txtHandle.Text = ""
                                           AnswerMessageBoxes(DialogResult.OK)
                                           f.SimpleButton1.PerformClick()
                                           AnswerMessageBoxes()
                                           refusedStaysOpen = f.Visible AndAlso f.DialogResult = DialogResult.None
                                           f.txtHandle.Text = "annie"
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
        ' The button opens the dialog answered above; the personal screen was opened by the ribbon
        ' click.
        myPersonalFrm.btnChangeName.PerformClick()

        Assert.True(refusedStaysOpen)
        Dim p As New Player
        ' The handle is also the name of pilot 1.
        Assert.Equal({"Ann Smith", "annie", "annie"}, {p.Name, p.Handle, New Pilot(1).Name})
    End Sub
End Class
