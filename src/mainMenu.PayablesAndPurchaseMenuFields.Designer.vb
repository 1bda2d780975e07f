Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuSTP06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP08S As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGroupPurchase As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem10 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuAPD02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPD03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPD04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAPP12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPAYTABLE As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPERIOD As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD00 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSD08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF03A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSF06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem12 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem13 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem11 As DevExpress.XtraBars.BarSubItem
End Class
