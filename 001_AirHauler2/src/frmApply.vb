''' <summary>
''' The application text for a VA job; do_apply_to_VA sends txtApplyText after OK.
''' </summary>
Public Class frmApply

End Class
