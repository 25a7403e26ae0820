Public Class BasesTests
    Inherits WindowTest

    <Fact>
    Public Sub TheCompanysBasesAreListedAndTheStorageDialogAddsCapacityToTheSelectedBase()
        NewCompany()
        Dim f = OpenFromRibbon(Of frmBases)(myMainForm.btnCompanyBases)
        Assert.Equal(1, f.GridView1.RowCount)
        Assert.Equal("KAWO", f.GridView1.GetFocusedRowCellValue("ICAO"))

        ' 10,000 lbs more at KAWO, at a quarter of its size modifier (0.5) a lb.
        Dim storage As Integer = base_get_commod_storage("KAWO")
        Dim cash As Double = Company_get_cash()
        Answer(Of frmBaseAddStorageCapacity)(Sub(d)
                                                 d.CalcEdit1.EditValue = storage + 10000
                                                 d.SimpleButton1.PerformClick()
                                             End Sub)
        f.XtraTabControl1.SelectedTabPage = f.tabStock
        f.btnAddStorage.PerformClick()

        Assert.Equal(storage + 10000, base_get_commod_storage("KAWO"))
        Assert.Equal(cash - 1250, Company_get_cash())
        Assert.EndsWith("/" & FormatNumber(storage + 10000, 0) & " lbs 0.0%", f.lblStock.Text)
    End Sub
End Class
