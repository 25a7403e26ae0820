Imports System.Reflection

''' <summary>
''' Set-up for the screen tests. The screens open as MDI children of the main window, which shows
''' them only while it is itself shown (UISetup.ShowMainBehindLicence shows it without its Load);
''' its ribbon items are clicked as the ribbon clicks them, and a test's windows are closed after it.
''' </summary>
Public Module ScreenSetup

    ''' <summary>Clicks a ribbon item of the main window, shown as the MDI host behind the licence check.</summary>
    Public Sub ClickRibbon(item As DevExpress.XtraBars.BarItem)
        If Not myMainForm.Visible Then ShowMainBehindLicence()
        ClickBarItem(item)
    End Sub

    ''' <summary>Clicks a bar item (its ItemClick handler runs) and lets the windows it opens show.</summary>
    Public Sub ClickBarItem(item As DevExpress.XtraBars.BarItem)
        ClickItem(item)
        Application.DoEvents()
    End Sub

    ''' <summary>Presses the right mouse button on a control at (x, y), as a right-click does.</summary>
    Public Sub RightClick(c As Control, x As Integer, y As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New MouseEventArgs(MouseButtons.Right, 1, x, y, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>The one open window of type T (the one a ribbon item opened).</summary>
    Public Function OpenScreen(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Single()
    End Function

    ''' <summary>Closes every window but the main one and hides the main one again.</summary>
    Public Sub CloseScreens()
        AnswerMessageBoxes()
        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot myMainForm).ToList()
            f.Close()
            f.Dispose()
        Next
        If myMainForm IsNot Nothing Then myMainForm.Hide()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Hires a pilot from the crew market (the first applicant) and deploys them to a base, as
    ''' the crew market's Hire does; returns the new pilot's id.
    ''' </summary>
    Public Function HireFromCrewMarket(icao As String) As Integer
        Generate_Crew_List()
        ClickRibbon(myMainForm.btnCrewMarketplace)
        Dim market = OpenScreen(Of frmAvailCrew)()
        Answer(Of frmSDChooseBase)(Sub(d)
                                       For r = 0 To d.GridView1.RowCount - 1
                                           If CStr(d.GridView1.GetRowCellValue(r, "ICAO")) = icao Then d.GridView1.FocusedRowHandle = r
                                       Next
                                       d.btnUseSelected.PerformClick()
                                   End Sub)
        AnswerMessageBoxes(DialogResult.OK)
        market.SimpleButton1.PerformClick()
        AnswerMessageBoxes()
        market.Close()
        market.Dispose()
        Return CInt(PlayerScalar("SELECT MAX(PilotId) FROM Pilot"))
    End Function

    ''' <summary>A fleet aircraft of catalogue type aircraftId at icao (config 1 cargo, 2 passengers).</summary>
    Public Function AddAircraft(icao As String, Optional aircraftId As Integer = 1, Optional config As Integer = 1, Optional personal As Boolean = False) As Integer
        Return New Aircraft(aircraftId).Add_to_Fleet(icao, 0, Now, config, 0, personal, False)
    End Function
End Module

''' <summary>A screen test: its windows are closed after it.</summary>
Public MustInherit Class ScreenTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseScreens()
    End Sub
End Class
