''' <summary>
''' Asks a pilot without a VA what to do. Do_VA_Company reads the button pressed: OK creates a
''' VA, Yes joins one with a code, No applies for a job, Cancel does nothing.
''' </summary>
Public Class frmJoinCreateDialog

End Class
