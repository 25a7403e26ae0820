Partial Public Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents TileBar1 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents tbDDCargo As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar2 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup4 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem6 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem7 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tbDD_Pax As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar3 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup5 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem2 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem3 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem8 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem4 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup3 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarGroup6 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem1 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup7 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem5 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup8 As DevExpress.XtraBars.Navigation.TileBarGroup
End Class
