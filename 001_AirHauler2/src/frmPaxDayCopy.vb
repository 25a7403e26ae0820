''' <summary>
''' Simple form to select days to copy a previously selected schedule to.
''' </summary>
''' <remarks></remarks>
Public Class frmPaxDayCopy

End Class
