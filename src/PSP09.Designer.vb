Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PSP09
    Inherits System.Windows.Forms.Form

    Dim sqlconn As New SqlConnection

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Group3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colACODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResVCODE As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResDecimal2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPCT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResPO_ITEM As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents colGCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResGCODE As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResInt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResDate As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResChecker As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents TbxTOTAL_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPS_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVNAME2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Group2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChkPS_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RdoACTYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents CboPS_CODE As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TbxPS_NAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkREFUND_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSERVICE_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCASH_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkVAT_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxVNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_PCT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVCREDIT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_REFNO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPS_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxREM As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxLAST_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblScreenName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataSet1 As System.Data.DataSet
    Friend WithEvents DataTable1 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents Group1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ChkPS_FLAG_Del As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxTOTAL_AMT_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPS_AMT_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CboPS_CODE_Del As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_NAME_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVAT_AMT_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkREFUND_FLAG_Del As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSERVICE_FLAG_Del As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkCASH_FLAG_Del As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkVAT_FLAG_Del As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TbxVNAME_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxVCODE_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDUE_DATE_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxINV_DATE_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_PCT_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVCREDIT_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_REFNO_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPS_NO_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxREM_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_NO_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDO_NO_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxLAST_NO_Del As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RdoPOST_TYPE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents TbxR_PS_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxR_LAST_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxR_VAT_NO As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
End Class
