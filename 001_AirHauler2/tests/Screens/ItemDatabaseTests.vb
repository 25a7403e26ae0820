''' <summary>
''' Opens the item database and checks it lists every cargo type with a tier above zero, then
''' focuses items by name so the details box shows what each is made from and what it goes into.
''' </summary>
Public Class ItemDatabaseTests
    Inherits WindowTest

    <Fact>
    Public Sub AnItemShowsWhatItIsMadeFromAndWhatItGoesInto()
        NewCompany()
        Dim f = OpenFromRibbon(Of frmItemDatabase)(myMainForm.btnItems)
        Assert.Equal(CInt(PlayerScalar("SELECT COUNT(*) FROM CargoType WHERE CargoTypeTier > 0")), f.GridView1.RowCount)

        FocusItem(f, "Microwave Ovens")
        Assert.Contains("Made from (per unit): 2 x Electronic Components, 1 x Plastic Resin, 1 x Steel", f.txtDetails.Text)
        Assert.Contains("Used to make: nothing", f.txtDetails.Text)

        FocusItem(f, "Glass")
        Assert.Contains("Made from: not made in factories", f.txtDetails.Text)
        Assert.Contains("Used to make: Display Screens, Television Sets", f.txtDetails.Text)
    End Sub

    ''' <summary>
    ''' Scans every row and focuses the last one whose Item matches; if no row matches, the focus
    ''' stays where it was.
    ''' </summary>
    Private Sub FocusItem(f As frmItemDatabase, name As String)
        For r = 0 To f.GridView1.RowCount - 1
            If CStr(f.GridView1.GetRowCellValue(r, "Item")) = name Then f.GridView1.FocusedRowHandle = r
        Next
    End Sub
End Class
