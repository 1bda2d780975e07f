Partial Class PSP01
    Inherits System.Windows.Forms.Form

    Friend WithEvents colDISCOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxDISCOUNT_BF_VAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMCCode As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxMCName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents chkEV As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents BtnPrintPO As DevExpress.XtraEditors.SimpleButton

End Class
