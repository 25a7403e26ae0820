Public Module UISetup
    ''' <summary>
    ''' Shows frmMain as its Load leaves it once the licence check has passed, without that Load
    ''' (whose first step is the check, which always refuses here): the screens the ribbon opens are
    ''' its MDI children, and those show only inside a shown parent.
    ''' </summary>
    Public Function ShowMainBehindLicence() As frmMain
        Dim main = myMainForm
        Dim load = GetType(frmMain).GetMethod("Main_Load", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        RemoveHandler main.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), main, load), EventHandler)
        main.RibbonControl1.Enabled = True
        main.Show()
        Return main
    End Function

    ' Closes frmMain and the screens in it without its question on quitting.
    Public Sub CloseMainWindow()
        dontasktoclose = True
        For Each child In myMainForm.MdiChildren
            child.Close()
        Next
        myMainForm.Dispose()
        myMainForm = Nothing
    End Sub

    ' A control and everything inside it.
    Public Function UIControls(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(UIControls(x)))
    End Function
End Module
