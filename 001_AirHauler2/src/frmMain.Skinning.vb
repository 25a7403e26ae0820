' Disables DevExpress form skinning in the designer, allowing it at run time.
Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then Return False
        Return True
    End Function

End Class
