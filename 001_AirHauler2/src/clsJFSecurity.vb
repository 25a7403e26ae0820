' Declares an empty class with no fields, properties or methods.
Imports Devart.Data.SQLite


Public Class clsJFSecurity
End Class
