Public Class ConstructionTests
    Inherits WindowTest

    ' Construction: a facility's available parts are listed once, and stay so after Refresh.
    <Fact>
    Public Sub AFacilitysPartsAreListedOnceAfterRefresh()
        NewCompany()
        Call New clsConFac With {.ICAO = "KAWO", .Name = "Works", .Completed = True, .Status = "Active"}.Save()
        For i As Integer = 1 To 8
            PlayerExecute("INSERT INTO OwnedPart (OwnedPartICAO, OwnedPartAircraftType, OwnedPartType, OwnedPartName, OwnedPartWeight) VALUES ('KAWO', 'DC3', @p0, @p1, 100)", i, "Part " & i)
        Next
        Dim f = OpenFromRibbon(Of frmConstruction)(myMainForm.BarButtonItem32)
        Assert.Equal(8, f.GridView3.RowCount)
        ClickItem(f.BarButtonItem1)
        Assert.Equal(8, f.GridView3.RowCount)
    End Sub
End Class
