Public Class CommodTests
    ' Commod: a factory makes a queued product from the components its recipe lists, as far as
    ' its stock goes (Factory_Process_Queue), and the factories screen lists the recipe.
    <Fact>
    Public Sub AFactoryMakesWhatItsComponentStockCovers()
        NewCompany("Test Air", "KAWO")
        Dim id As Integer = OpenFactory("KAWO", "Works", "Microwave Ovens")
        PlayerExecute("UPDATE Factory SET FactoryCompletedAt = @p0 WHERE FactoryId = " & id, Now.AddMinutes(-1))
        Factory_check_Construction()

        ' Stock as the factories screen's stock dialog (frmDevAddStock) puts it in; a second lot
        ' joins the first line.
        ' A microwave oven takes 2 electronic components, 1 plastic resin and 1 steel: enough for 3.
        Dim parts As New Commod(0, "Electronic Components")
        parts.AddStockToFactory(id, 4)
        parts.AddStockToFactory(id, 3)
        Call New Commod(0, "Plastic Resin").AddStockToFactory(id, 3)
        Call New Commod(0, "Steel").AddStockToFactory(id, 5)
        Assert.Equal(7L, PlayerScalar("SELECT SUM(FactoryStockQuantity) FROM FactoryStock WHERE FactoryStockCargoItem = 79"))

        ' Ten ovens queued through the factory's Manufacture dialog an hour ago (at one per
        ' 6-minute cycle, ten are due).
        Answer(Of frmManufacture)(Sub(f)
                                      f.speQuantity.Value = 10
                                      f.btnOk.PerformClick()
                                  End Sub)
        AnswerMessageBoxes(DialogResult.Yes)
        Using dialog As New frmManufacture("KAWO", id)
            Assert.Equal(DialogResult.OK, dialog.ShowDialog())
        End Using
        AnswerMessageBoxes()
        PlayerExecute("UPDATE FactoryQueue SET FactoryQueueLastProcessed = @p0", Now.AddHours(-1))
        Assert.True(Factory_Process_All_now(Now))

        Assert.Equal(3L, PlayerScalar("SELECT FactoryStockQuantity FROM FactoryStock WHERE FactoryStockCargoItem = 20 AND FactoryStockFactoryId = " & id))
        Assert.Equal("KAWO", PlayerScalar("SELECT FactoryStockFactoryICAO FROM FactoryStock WHERE FactoryStockCargoItem = 20"))
        Assert.Equal(1L, PlayerScalar("SELECT FactoryStockQuantity FROM FactoryStock WHERE FactoryStockCargoItem = 79"))
        Assert.Equal(2L, PlayerScalar("SELECT FactoryStockQuantity FROM FactoryStock WHERE FactoryStockCargoItem = 81"))
        Assert.Equal(0L, PlayerScalar("SELECT COUNT(*) FROM FactoryStock WHERE FactoryStockCargoItem = 80"))
        Assert.Equal(7L, PlayerScalar("SELECT FactoryQueueQuantity FROM FactoryQueue"))

        Using screen As New frmFactories
            screen.Show()
            Application.DoEvents()
            Assert.Contains("Microwave Ovens - 2 x Electronic Components, 1 x Plastic Resin, 1 x Steel", screen.txtFactoryDetail.Text)
            screen.Close()
        End Using
    End Sub
End Class
