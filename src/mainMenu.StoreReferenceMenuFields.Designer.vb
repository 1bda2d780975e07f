Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents BarStaticItem6 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuCOST02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents imgColSmall As DevExpress.Utils.ImageCollection
    Friend WithEvents mnuCOSTX As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCOST10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuINIT As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD00 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD01A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD13X As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTD18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSubStore7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem7 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem8 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSTD19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP05 As DevExpress.XtraBars.BarButtonItem
End Class
