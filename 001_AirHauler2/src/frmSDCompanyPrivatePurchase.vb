''' <summary>
''' Asks who pays for an aircraft. Personal closes with OK, Company with No; the buy paths read OK
''' as a personal purchase (player cash, FleetPersonal set) and any other result as a company one.
''' Both results come from the buttons' DialogResult, set in the designer.
''' </summary>
Public Class frmSDCompanyPrivatePurchase

End Class
