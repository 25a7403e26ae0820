''' <summary>
''' The main window's bounds, saved in My.Settings when it closes, place it when it next opens:
''' frmMain's Load reads them (loadWindowposition, before the licence check) and its FormClosing
''' writes them back, on the close that the licence check's refusal makes.
''' </summary>
Public Class WindowBoundsTests
    <Fact>
    Public Sub TheMainWindowReopensWhereItWasClosed()
        NewSave()
        Dim settings = Global.AirHauler2.My.MySettings.Default
        Dim state = settings.WindowState, location = settings.WindowLocation, size = settings.WindowSize
        Try
            settings.WindowState = FormWindowState.Normal
            settings.WindowLocation = New Drawing.Point(211, 145)
            settings.WindowSize = New Drawing.Size(1111, 666)
            settings.Save()
            ' A new start reads what was saved.
            settings.Reload()

            ' While the licence check's refusal is showing, other bounds are saved, so only the
            ' window's own save on closing puts its bounds back.
            Dim timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       If Not Application.OpenForms.Cast(Of Form)().Any(Function(x) x.Visible AndAlso x.GetType().Name = "MessageBoxForm") Then Return
                                       timer.Stop()
                                       settings.WindowLocation = New Drawing.Point(5, 5)
                                       settings.WindowSize = New Drawing.Size(300, 200)
                                       settings.Save()
                                       AnswerMessageBoxes(DialogResult.OK)
                                   End Sub
            timer.Start()
            Dim f As New frmMain
            f.Show()
            Dim until = Now.AddSeconds(20)
            Do Until f.IsDisposed OrElse Now > until
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            timer.Dispose()
            AnswerMessageBoxes()
            Assert.True(f.IsDisposed, "the licence check did not close the main window")

            settings.Reload()
            Assert.Equal(New Drawing.Point(211, 145), settings.WindowLocation)
            Assert.Equal(New Drawing.Size(1111, 666), settings.WindowSize)
            Assert.Equal(FormWindowState.Normal, settings.WindowState)
        Finally
            settings.WindowState = state
            settings.WindowLocation = location
            settings.WindowSize = size
            settings.Save()
        End Try
    End Sub
End Class
