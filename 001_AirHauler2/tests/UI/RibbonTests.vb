Public Class RibbonTests
    <Fact>
    Public Sub TheFleetItemOpensTheFleetScreen()
        NewCompany()
        ShowMainBehindLicence()
        RibbonClick("Company Information")
        RibbonClick("Fleet")
        Try
            Assert.True(isMyFleetOpen)
            Assert.Same(myMainForm, myFleetFrm.MdiParent)
        Finally
            CloseMainWindow()
        End Try
    End Sub

    ' Clicks what the ribbon shows under that caption: a page's tab or an item of the shown page.
    Private Sub RibbonClick(caption As String)
        Dim strips = UIControls(myMainForm.RibbonControl1).OfType(Of ToolStrip)()
        strips.SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)()).First(Function(i) i.Text = caption).PerformClick()
    End Sub
End Class
