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

    ' A type is buildable only from parts on hand: an engine on its way to another airport does not count.
    <Fact>
    Public Sub APartInTransitDoesNotCountTowardsATypeToBuild()
        NewCompany()
        Dim fac As New clsConFac With {.ICAO = "KAWO", .Name = "Works", .Completed = True, .Status = "Active"}
        fac.Save()
        ' A DC3 needs one part of each type 1 to 6 and two engines (type 7); the second engine is in transit.
        For i As Integer = 1 To 8
            PlayerExecute("INSERT INTO OwnedPart (OwnedPartICAO, OwnedPartAircraftType, OwnedPartType, OwnedPartName, OwnedPartWeight) VALUES ('KAWO', 'DC3', @p0, @p1, 100)", Math.Min(i, 7), "Part " & i)
        Next
        PlayerExecute("UPDATE OwnedPart SET OwnedPartTransitToICAO = 'KOLM' WHERE OwnedPartName = 'Part 8'")

        Assert.Empty(fac.TypesCanBuild())
    End Sub

    ' Construction facilities drawn on the factories screen's map beside its factory: every
    ' facility is drawn, the first though it has the factory's id.
    <Fact>
    Public Sub ConstructionFacilitiesAreDrawnBesideAFactoryOfTheSameId()
        NewCompany()
        OpenFactory("KAWO", "Works", "Microwave Ovens")
        Call New clsConFac With {.ICAO = "KAWO", .Name = "Works", .Completed = True, .Status = "Active"}.Save()
        Call New clsConFac With {.ICAO = "KPAE", .Name = "Yard", .Completed = True, .Status = "Active"}.Save()
        Using screen As New frmFactories
            screen.Show()
            Application.DoEvents()
            GMap_Draw_ConFac(screen.MyMap)
            Assert.Equal(3, screen.MyMap.Overlays(0).Markers.Count)
            screen.Close()
        End Using
    End Sub
End Class
