''' <summary>
''' The ATM of frmCompanyFinance and frmLedger: only asks which way the cash should go. The
''' caller opens the transfer form: Yes is personal to company (frmTransferPersonalCash), No is
''' company to personal (frmTransferCompanyCash), Cancel does nothing.
''' </summary>
Public Class frmATMDialog

End Class
