Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuPSR28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR14B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR14C As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR20A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSP05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSubStore6 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSubStore1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarCheckItem1 As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents mnuSTR29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTP11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSubStore2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSubStore3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSubStore5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem45 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR04 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR05B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR08 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR03X As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR09 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR21 As DevExpress.XtraBars.BarButtonItem
End Class
