''' <summary>
''' The wait form that SplashScreenManager shows during start-up work; each
''' SetWaitFormDescription call shows its text under the caption.
''' </summary>
Public Class WaitForm1

    Public Overrides Sub SetDescription(ByVal description As String)
        lblDescription.Text = description
    End Sub

End Class
