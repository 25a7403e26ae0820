''' <summary>
''' One-line text prompt. The caller sets Text, LabelControl1 and TextEdit1 before showing it and
''' reads TextEdit1.Text after an OK result.
''' </summary>
Public Class frmSDText

End Class
