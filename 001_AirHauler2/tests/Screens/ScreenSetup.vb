Imports System.ComponentModel
Imports System.Reflection

''' <summary>
''' Set-up for the screen tests. The screens open as MDI children of the main window, which shows
''' them only while it is itself shown. The main window is shown here without its Load (which
''' holds the licence check that always refuses, and whose later set-up TestEnv has done), its
''' ribbon items are clicked as the ribbon clicks them, and a test's windows are closed after it.
''' </summary>
Public Module ScreenSetup

    ''' <summary>Shows the main window (the MDI host) on the open save, its Load left out.</summary>
    Public Sub ShowMainWindow()
        If Not myMainForm.Visible Then
            Dim key As Object = GetType(Form).GetField("LoadEvent", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
            Dim events = CType(GetType(Component).GetProperty("Events", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(myMainForm), EventHandlerList)
            events.RemoveHandler(key, events(key))
            myMainForm.Show()
        End If
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a ribbon item of the main window (its ItemClick handler runs).</summary>
    Public Sub ClickRibbon(item As DevExpress.XtraBars.BarItem)
        ShowMainWindow()
        ClickBarItem(item)
    End Sub

    ''' <summary>Clicks a bar item of a screen's menu bar (its ItemClick handler runs).</summary>
    Public Sub ClickBarItem(item As DevExpress.XtraBars.BarItem)
        GetType(DevExpress.XtraBars.BarItem).GetMethod("PerformItemClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(item, {Nothing})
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
        StopOnlineService()
    End Sub

    ''' <summary>
    ''' Hires a pilot from the crew market (the first applicant) and deploys them to a base, as
    ''' the crew market's Hire does; returns the new pilot's id.
    ''' </summary>
    Public Function HirePilot(icao As String) As Integer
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
