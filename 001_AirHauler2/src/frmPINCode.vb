''' <summary>
''' Asks for the VA's bank PIN; frmWithdrawFromVA reads code after OK and checks it with the
''' service.
''' </summary>
Public Class frmPINCode

    Public ReadOnly Property code As String
        Get
            Return txtPin.Text
        End Get
    End Property
End Class
