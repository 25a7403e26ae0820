''' <summary>
''' The start-up data steps of frmMain's Load and go_Load, run on the data files the build ships.
''' </summary>
Public Class StartUpDataTests
    ' The shipped files already hold every table and column update_schema adds, so it changes no
    ' schema and leaves both version rows where its checks skip every versioned step.
    <Fact>
    Public Sub TheSchemaUpdateFindsTheShippedFilesCurrent()
        FreshDataFiles()
        Dim staticSchema As String = Schema(staticDBPath)
        Dim playerSchema As String = Schema(playerDBPath)

        myMainForm.set_up_static_data()
        myMainForm.set_up_data()
        update_schema()

        Assert.Equal("2024", fn_GetDBVar("s", "DBVer", "DBVer", "ID = 1"))
        Assert.Equal(1013.0, Env_Load_Value("DBVer"))
        Assert.Equal(staticSchema, Schema(staticDBPath))
        Assert.Equal(playerSchema, Schema(playerDBPath))
    End Sub

    ' go_Load on a new company: the upkeep runs through, the marketplace gets its crew, the cash
    ' shows, the timers start and the office is made. The main form, with its
    ' timers and the office, is disposed afterwards.
    <Fact>
    Public Sub TheStartUpSequenceRunsOnANewCompany()
        NewCompany()
        Using New OnlineServiceStandIn()
            AnswerMessageBoxes(DialogResult.OK)
            Try
                myMainForm.go_Load()

                Assert.True(CLng(PlayerScalar("SELECT COUNT(*) FROM Crew")) > 0)
                Assert.StartsWith("Company Cash: ", myMainForm.BarStaticItem1.Caption)
                Assert.True(myMainForm.AI_Thinker.Enabled)
                Assert.Same(myMainForm, myOffice.MdiParent)
            Finally
                AnswerMessageBoxes()
                ' Disposing the main form stops its timers and closes the office with it; the next
                ' set-up makes a new one.
                myMainForm.Dispose()
            End Try
        End Using
    End Sub
End Class
