Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

End Class
