' Holds designer-generated control fields for a Windows Forms form built on DevExpress editors: a
' check box, text boxes with labels, data table columns, a grid column and a search button.
' Partial lets the designer's declarations and hand-written code share one class, and the
' SqlClient import brings the SQL Server data provider's names into scope for this file.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents so Handles clauses anywhere in the partial class can bind to this
    ''' control's events without AddHandler calls.
    ''' </summary>
    Friend WithEvents ChkTaxOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DataColumn69 As System.Data.DataColumn
    Friend WithEvents colDISCOUNT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxSpecialDiscount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxVAT_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDISCOUNT_BF_VAT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPS_AMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn70 As System.Data.DataColumn
    Friend WithEvents DataColumn71 As System.Data.DataColumn
    Friend WithEvents DataColumn73 As System.Data.DataColumn
    Friend WithEvents TbxBLDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSearchByINV As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Private constant fixed at compile time to 99; every part of PSP02 can see it, but other
    ''' classes cannot.
    ''' </summary>
    Private Const MAXITEM As Integer = 99

End Class
