Partial Public Class APD04
    Inherits System.Windows.Forms.Form

    Friend WithEvents TbxSEP_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAUG_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUL_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUN_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAY_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPR_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDEC_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNOV_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOCT_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSEP_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAUG_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUL_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUN_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAY_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPR_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDEC_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNOV_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOCT_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSEP_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAUG_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUL_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUN_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAY_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPR_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDEC_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxNOV_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOCT_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxSEP_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAUG_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUL_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJUN_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxMAY_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAPR_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
End Class
