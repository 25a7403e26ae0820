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

    ' clsFactory: the factories screen's Close Factory refuses while the factory holds stock and
    ' removes it once empty.
    <Fact>
    Public Sub AFactoryClosesOnlyOnceItHoldsNoStock()
        NewCompany("Test Air", "KAWO")
        Dim id As Integer = OpenFactory("KAWO", "Works", "Microwave Ovens")
        Call New Commod(0, "Steel").AddStockToFactory(id, 5)
        Using screen As New frmFactories
            screen.Show()
            Application.DoEvents()
            AnswerMessageBoxes(DialogResult.Yes, DialogResult.OK)
            ClickItem(screen.BarButtonItem7)
            Assert.Equal(1L, PlayerScalar("SELECT COUNT(*) FROM Factory"))

            PlayerExecute("DELETE FROM FactoryStock")
            ClickItem(screen.BarButtonItem7)
            AnswerMessageBoxes()
            Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM Factory"))
            screen.Close()
        End Using
    End Sub

    ' frmFactoryLoading: stock moved from the factory back to its base is listed there as
    ' available, even while cargo of the same type is in transit at that base.
    <Fact>
    Public Sub StockMovedBackToTheBaseIsListedBesideCargoInTransit()
        NewCompany("Test Air", "KAWO")
        Dim id As Integer = OpenFactory("KAWO", "Works", "Microwave Ovens")
        Call New Commod(0, "Steel").AddStockToFactory(id, 5)
        PlayerExecute("INSERT INTO BaseCargo (BaseCargoICAO, BaseCargoQuantity, BaseCargoType, BaseCargoTypeDesc, BaseCargoJobId, BaseCargoMissionId, BaseCargoInTransit) SELECT 'KAWO', 3, FactoryStockCargoItem, 'Steel', 0, 0, 1 FROM FactoryStock")
        Using f As New frmFactoryLoading("KAWO", id)
            f.Show()
            Application.DoEvents()
            f.ListBoxControl2.SelectedIndex = 0
            f.btnMoveFrom.PerformClick()
            Assert.Equal(1, f.ListBoxControl1.Items.Count)
            Assert.Equal("Steel" & vbTab & "5", f.ListBoxControl1.Items(0).ToString)
            f.Close()
        End Using
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FactoryStock"))
    End Sub

    ' frmFactories' Manufacture with no factory in the list opens the dialog with no products; a
    ' quantity typed and OK clicked queue nothing.
    <Fact>
    Public Sub ManufactureWithNoFactoryQueuesNothing()
        NewCompany("Test Air", "KAWO")
        Using dialog As New frmManufacture("KAWO", 0)
            dialog.Show()
            Application.DoEvents()
            dialog.speQuantity.Value = 10
            dialog.btnOk.PerformClick()
            Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FactoryQueue"))
            dialog.Close()
        End Using
    End Sub
End Class
