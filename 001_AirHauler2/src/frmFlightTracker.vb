' Declares an empty Friend class, with GMap.NET mapping and Devart SQLite namespaces imported.
Imports System.Math
Imports GMap.NET
Imports GMap.NET.MapProviders
Imports GMap.NET.WindowsForms
Imports GMap.NET.WindowsForms.Markers
Imports GMap.NET.WindowsForms.ToolTips

Imports Devart.Data
Imports Devart.Data.SQLite


Friend Class frmFlightTracker


End Class
