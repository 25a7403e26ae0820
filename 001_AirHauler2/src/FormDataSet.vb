Option Strict Off
Option Explicit On

'''<summary>
'''What every per-form Devart data set (DS_*) carries beside its table: the Name and Owner its form's designer sets.
'''</summary>
Public Class FormDataSet
    Inherits Global.Devart.Data.SQLite.SQLiteDataSet

    Public Property Name As String

    Public Property Owner As Object
End Class

'''<summary>
'''The table of a per-form data set, with the Owner its form's designer sets.
'''</summary>
Public Class FormDataTable
    Inherits Global.System.Data.DataTable

    Public Sub New(tableName As String)
        MyBase.New(tableName)
    End Sub

    Public Property Owner As Object
End Class
