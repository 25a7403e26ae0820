''' <summary>
''' Asks how a new aircraft is configured. Cargo closes with OK, Passenger with No; the buy and
''' lease paths read OK as cargo (FleetConfig 1) and any other result as passenger (FleetConfig 2).
''' Both results come from the buttons' DialogResult, set in the designer.
''' </summary>
Public Class frmSDAircraftConfig

End Class
