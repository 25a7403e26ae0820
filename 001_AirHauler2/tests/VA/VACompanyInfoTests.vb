''' <summary>
''' The VA page's Company Info button (frmMain's Do_VA_Company after do_VA) against the online
''' service stand-in: sign-up, VA creation, the dashboard.
''' </summary>
Public Class VACompanyInfoTests
    Inherits WindowTest

    <Fact>
    Public Sub CompanyInfoSignsUpCreatesAVAAndOpensItsDashboard()
        ' Starts from a new company and adds 100,000 to its cash so that the 30,000 stake entered
        ' below can come out of it.
        NewCompany()
        Company_Add_Cash(100000)
        ' Each dialog's answer is set up before the Company Info click below: it fills that form's
        ' fields and presses its button when the form opens.
        Using va As New OnlineServiceStandIn()
            Answer(Of frmEmail)(Sub(f)
                                    f.txtEmail.Text = "bob@example.com"
                                    f.SimpleButton1.PerformClick()
                                End Sub)
            Answer(Of frmNewVAUser)(Sub(f)
                                        f.txtUsername.Text = "bob"
                                        f.txtConfEmail.Text = "bob@example.com"
                                        f.txtPassword.Text = "pw"
                                        f.txtConfPassword.Text = "pw"
                                        f.txtLocation.Text = "Walla Walla"
                                        f.SimpleButton1.PerformClick()
                                    End Sub)
            ' The create path is taken here; the second test signs in to an account that already
            ' has a VA, so it never picks.
            Answer(Of frmJoinCreateDialog)(Sub(f) f.btnCreate.PerformClick())
            Answer(Of frmNewVACompany)(Sub(f)
                                           f.txtCompany.Text = "Bob Air"
                                           f.txtICAO.Text = "KAWO"
                                           f.txtPin.Text = "4321"
                                           f.calcCash.Value = 30000
                                           f.SimpleButton1.PerformClick()
                                       End Sub)
            AnswerMessageBoxes(DialogResult.OK)
            ' Cash is read after the top-up but before the click, so the assertion below checks
            ' that exactly the 30,000 entered in calcCash left the company.
            Dim companyCash As Double = Company_get_cash()
            ClickRibbon(myMainForm.BarButtonItem1)
            AnswerMessageBoxes()

            Dim p As New Player
            ' Positive IDs show that the sign-up stored both a user and a VA in the save.
            Assert.True(p.VAUserId > 0)
            Assert.True(p.VACompanyID > 0)
            Assert.Equal(companyCash - 30000, Company_get_cash())
            Dim dash As frmVA_Main = OpenWindow(Of frmVA_Main)()
            Assert.Equal("Bob Air", dash.txtCompanyName.Text)
            ' The dashboard's cash is the 30,000 stake, formatted with two decimals as the
            ' assertion's FormatCurrency call does.
            Assert.Equal(FormatCurrency(30000, 2), dash.txtCompanyCash.Text)
            ' The new VA has one base, its home field, and one pilot, its founder.
            Assert.Equal("1", dash.txtBases.Text)
            Assert.Equal("1", dash.txtPilots.Text)
            ' The new VA's home airfield is its first base.
            Assert.True(VA_Check_Base_Owned("KAWO"))
            ' KSEA is checked so the test fails if VA_Check_Base_Owned answers True for any code.
            Assert.False(VA_Check_Base_Owned("KSEA"))
            Screenshot(dash.MdiParent, "va-company-info.png")
            dash.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CompanyInfoSignsInToAnExistingAccountAndTakesUpItsVA()
        NewCompany()
        ' The seed already holds ann and VA 1, so her email leads to the login form and not to
        ' sign-up.
        Using va As New OnlineServiceStandIn(AnnAirSeed())
            ' BoxTexts is cleared so that only this flow's messages are compared below.
            BoxTexts.Clear()
            Answer(Of frmEmail)(Sub(f)
                                    f.txtEmail.Text = "ann@example.com"
                                    f.SimpleButton1.PerformClick()
                                End Sub)
            Answer(Of frmLogin)(Sub(f)
                                    f.txtUsername.Text = "ann"
                                    ' A wrong password first: the form shows the could-not-log-in
                                    ' box and stays open, so the second click with the right
                                    ' password signs her in.
                                    f.txtPassword.Text = "wrong"
                                    f.SimpleButton1.PerformClick()
                                    f.txtPassword.Text = "pw"
                                    f.SimpleButton1.PerformClick()
                                End Sub)
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ClickRibbon(myMainForm.BarButtonItem1)
            AnswerMessageBoxes()

            Assert.Equal({"We could not log you in - check your details!", "You are already member of Ann Air!  Associate it with this company?"}, BoxTexts)
            Dim p As New Player
            ' Both IDs are 1 because ann is user 1 and founder of company 1 in the seed.
            Assert.Equal(1, p.VAUserId)
            Assert.Equal(1, p.VACompanyID)
            Dim dash As frmVA_Main = OpenWindow(Of frmVA_Main)()
            Assert.Equal("Ann Air", dash.txtCompanyName.Text)
            ' The 100,000 comes from the seeded company record, not from this save's cash.
            Assert.Equal(FormatCurrency(100000, 2), dash.txtCompanyCash.Text)
            dash.Close()
        End Using
    End Sub
End Class
