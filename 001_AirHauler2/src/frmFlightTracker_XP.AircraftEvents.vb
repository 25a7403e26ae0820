' Defines numeric codes for aircraft-added and aircraft-removed events on the flight tracker form.
Imports AirHauler2.frmMain
Imports System.Data.OleDb
Imports System.Net.Sockets
Imports System.XML

Partial Public Class frmFlightTracker_XP
    Inherits DevExpress.XtraEditors.XtraForm

    Enum myEVENT
        EVENT_ADDED_AIRCRAFT = 0
        ''' <summary>
        ''' Implicitly 1, one past the explicit 0 above.
        ''' </summary>
        EVENT_REMOVED_AIRCRAFT
    End Enum

End Class
