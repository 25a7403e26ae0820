Public Class ChooseCompanyTests
    ' The chooser (frmChooseCompany) is the start's first window. New Company runs the
    ' start-company wizard on a new save in Company\ and opens it as a new game; the chooser then
    ' lists that save by its company's name, and choosing it there names the save set_up_data
    ' opens: the company incorporated, its first base opened, both paid from the player's cash.
    <Fact>
    Public Sub ANewCompanyIsMadeInTheChooserThenListedAndLoaded()
        NewSave()
        Dim cash As Double = player_getCash()
        Dim folder As String = BinDir & "Company"
        Directory.CreateDirectory(folder)
        Dim before As String() = Directory.GetFiles(folder)
        Try
            Answer(Of frmChooseCompany)(Sub(f) f.SimpleButton1.PerformClick())
            Answer(Of frmStartCompany)(Sub(f)
                                           f.txtCompanyName.Text = "Chooser Air"
                                           f.cboICAO.EditValue = "KAWO"
                                           f.DialogResult = DialogResult.OK
                                       End Sub)
            Answer(Of frmTransferPersonalCash)(Sub(f) f.DialogResult = DialogResult.Cancel)
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            playerDBPath = ""
            Using chooser As New frmChooseCompany
                Assert.Equal(DialogResult.OK, chooser.ShowDialog())
            End Using
            AnswerMessageBoxes()
            Dim made As String = Path.GetFullPath(playerDBPath.Replace("\", "/"))
            Assert.True(hasNewGame)
            Assert.Equal({made}, Directory.GetFiles(folder).Except(before))
            Assert.StartsWith("Chooser Air", Path.GetFileName(made))

            Dim listed As New List(Of String)
            Answer(Of frmChooseCompany)(Sub(f)
                                            For r As Integer = 0 To f.LayoutView1.RowCount - 1
                                                listed.Add("" & f.LayoutView1.GetRowCellValue(r, "CompanyName"))
                                            Next
                                            f.LayoutView1.FocusedRowHandle = listed.IndexOf("Chooser Air")
                                            f.btnOK.PerformClick()
                                        End Sub)
            playerDBPath = ""
            Using chooser As New frmChooseCompany
                Assert.Equal(DialogResult.OK, chooser.ShowDialog())
            End Using
            Assert.Contains("Chooser Air", listed)
            Assert.Equal(made, Path.GetFullPath(playerDBPath.Replace("\", "/")))

            myMainForm.set_up_data()
            Assert.Equal("Chooser Air", PlayerScalar("SELECT CompanyName FROM Company WHERE CompanyId = 1"))
            Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM Base WHERE BaseICAO = 'KAWO'"))
            Assert.True(player_getCash() < cash - 50000)
        Finally
            AnswerMessageBoxes()
            Devart.Data.SQLite.SQLiteConnection.ClearAllPools(True)
            For Each made As String In Directory.GetFiles(folder).Except(before)
                File.Delete(made)
            Next
        End Try
    End Sub

    ' A New Company whose wizard is cancelled leaves no save behind in Company\, and the chooser
    ' stays open on the company that was chosen before.
    <Fact>
    Public Sub ACancelledNewCompanyLeavesNoSave()
        NewSave()
        Dim folder As String = BinDir & "Company"
        Directory.CreateDirectory(folder)
        Dim before As String() = Directory.GetFiles(folder)
        Dim opened As String = playerDBPath
        Dim left As String() = Nothing
        Dim stayed As DialogResult
        Try
            Answer(Of frmStartCompany)(Sub(f) f.DialogResult = DialogResult.Cancel)
            Answer(Of frmChooseCompany)(Sub(f)
                                            f.SimpleButton1.PerformClick()
                                            left = Directory.GetFiles(folder).Except(before).ToArray()
                                            stayed = f.DialogResult
                                            f.DialogResult = DialogResult.Cancel
                                        End Sub)
            Using chooser As New frmChooseCompany
                chooser.ShowDialog()
            End Using
            Assert.Empty(left)
            Assert.Equal(DialogResult.None, stayed)
            Assert.Equal(opened, playerDBPath)
        Finally
            For Each made As String In Directory.GetFiles(folder).Except(before)
                File.Delete(made)
            Next
        End Try
    End Sub
End Class
