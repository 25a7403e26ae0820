Public Class FactoryTests
    ' clsFactory: a new factory is saved with the components its products need, and opens once
    ' its construction time has passed (Module_Parts.Factory_check_Construction).
    <Fact>
    Public Sub ANewFactoryNeedsItsProductsComponentsAndOpensOnceBuilt()
        NewCompany("Test Air", "KAWO")
        Dim cash As Double = Company_get_cash()
        Dim id As Integer = OpenFactory("KAWO", "Works", "Microwave Ovens", "Television Sets")

        Assert.Equal("Electronic Components, Plastic Resin, Steel, Glass", PlayerScalar("SELECT FactoryRequires FROM Factory WHERE FactoryId = " & id))
        ' Tooling is 10,000 times each product's fee (1.4 and 1.6).
        Assert.Equal(cash - 30000, Company_get_cash(), 0)
        Assert.False(New clsFactory(id).Completed)

        PlayerExecute("UPDATE Factory SET FactoryCompletedAt = @p0 WHERE FactoryId = " & id, Now.AddMinutes(-1))
        Factory_check_Construction()
        Dim built As New clsFactory(id)
        Assert.True(built.Completed)
        Assert.Equal("Idle", built.Status)
    End Sub
End Class
