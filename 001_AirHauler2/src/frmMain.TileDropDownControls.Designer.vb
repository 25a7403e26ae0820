Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents TileBarItem9 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup9 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem10 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup10 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem11 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup11 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem12 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup12 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem13 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tbDD_Mission As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents tb_Mission_Bar As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup14 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem15 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem16 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem17 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tbDD_Company As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar4 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup15 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem18 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem19 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem20 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem23 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem21 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem22 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem24 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tbDD_VA As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar5 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup16 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem25 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem26 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem27 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem28 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem29 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem30 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem31 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem32 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup17 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem33 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarItem34 As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents tbDD_Construction As DevExpress.XtraBars.Navigation.TileBarDropDownContainer
    Friend WithEvents TileBar6 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup18 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents TileBarItem35 As DevExpress.XtraBars.Navigation.TileBarItem
End Class
