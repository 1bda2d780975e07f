Partial Class mainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents mnuGroupMasterData As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem2 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuPED00 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents mnuGroupOption As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuChangeServer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barLblSlctServer As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barLblLoginUser As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem2 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem1 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuPED01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarStaticItem3 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemComboBox2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents mnuREF03 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuREF05 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuREF06 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuREF07 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuREF13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuREF17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents cmbTheme As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemComboBox3 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarListItem1 As DevExpress.XtraBars.BarListItem
    Friend WithEvents mnuREF22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarStaticItem4 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarLinkContainerItem1 As DevExpress.XtraBars.BarLinkContainerItem
    Friend WithEvents BarLargeButtonItem1 As DevExpress.XtraBars.BarLargeButtonItem
    Friend WithEvents BarStaticItem5 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents mnuSTF01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSTF02 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarSubItem5 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuGroupStore As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuCHG_MY As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents mnuCOP01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCOST As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCOST01 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar1 As DevExpress.XtraBars.Bar
    Friend WithEvents barLblMonth As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents barLblYear As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem7 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

End Class
