''' <summary>
''' Keeps the global XPResumeFlightFlag as the inverse of CheckEdit1's checked state whenever it
''' changes.
''' </summary>
Public Class XPResumeForm

    Private Sub CheckEdit1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckEdit1.CheckedChanged
        If CheckEdit1.Checked = True Then
            XPResumeFlightFlag = False
        Else
            XPResumeFlightFlag = True
        End If
    End Sub
End Class
