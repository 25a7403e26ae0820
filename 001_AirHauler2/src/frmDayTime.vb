''' <summary>
''' Declares a class whose body defines no fields, methods or events.
''' </summary>
Public Class frmDayTime

End Class
