''' <summary>
''' The developer's "Gridtest" window: an MDI child holding a grid.
''' </summary>
Public Class frmGridTest

End Class
