Public Class StartCompanyTests
    <Fact>
    Public Sub TheWizardIncorporatesTheCompanyAndOpensItsFirstBase()
        NewSave()
        Dim cash As Double = player_getCash()
        StartCompany("Test Air", "KAWO")
        Assert.Equal("Test Air", PlayerScalar("SELECT CompanyName FROM Company WHERE CompanyId = 1"))
        Assert.Equal(1L, CLng(PlayerScalar("SELECT COUNT(*) FROM Base WHERE BaseICAO = 'KAWO'")))
        Assert.True(player_getCash() < cash - 50000)
    End Sub
End Class
