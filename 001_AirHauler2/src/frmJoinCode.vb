''' <summary>
''' Asks for a VA join code; Do_VA_Company reads TextEdit1 after OK and joins with do_VA_join.
''' </summary>
Public Class frmJoinCode

End Class
