Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuSTR31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPAIB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR04A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR03A As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR29_1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR49 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem27 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSTR50 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR27B As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR38 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR40 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR39 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR41 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem92 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem28 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem29 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPSP03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSubStore4 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuSTICKER1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR51 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR52 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTR53 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPSR14D As DevExpress.XtraBars.BarButtonItem

End Class
