Imports System
Imports System.data
Imports System.Data.SqlClient
Imports System.Math
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STD01A
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not from the finalizer path.
        ' The components field stays Nothing when the designer added no non-visual components,
        ' hence the Nothing check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its window
        ' handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are designer-created references. WithEvents lets Handles clauses in other parts of
    ''' this partial class attach to their events, and each stays Nothing until InitializeComponent
    ''' runs.
    ''' </summary>
    Friend WithEvents DataColumn52 As System.Data.DataColumn
    Friend WithEvents DataColumn53 As System.Data.DataColumn
    Friend WithEvents DataColumn54 As System.Data.DataColumn
    Friend WithEvents DataColumn55 As System.Data.DataColumn
    Friend WithEvents TbxPUNITEng As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPSHELFEng As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colPSIZE_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSHELF_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPUNIT_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnClearTable As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxACODE As EVREREX.textboxSearchPFRF
    Friend WithEvents TextEdit6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGACODE As EVREREX.textboxSearchPFRF
    Friend WithEvents ChkGEQUIPMENTFLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents TextEdit5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn56 As System.Data.DataColumn
    Friend WithEvents DataColumn57 As System.Data.DataColumn
    Friend WithEvents colACODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEQUIPMENT_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboGPNAMEEng As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboGPNAME As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn58 As System.Data.DataColumn
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME_ENG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxGPCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnClearSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TextEdit7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPnameSearch As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataTable3 As System.Data.DataTable
    Friend WithEvents DataColumn59 As System.Data.DataColumn
    Friend WithEvents DataColumn60 As System.Data.DataColumn
    Friend WithEvents DataColumn61 As System.Data.DataColumn
    Friend WithEvents colPCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME_ENG1 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' Compile-time constant 99. As a Const, its value is fixed into each place it is used and
    ''' cannot be changed at run time.
    ''' </summary>
    Const MAXITEM As Integer = 99

    ''' <summary>
    ''' Created with no connection string, so ConnectionString must be assigned before Open is
    ''' called, or Open throws. There is one instance per form, reused by the queries this form
    ''' runs.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection


    'SQL PCODE
    Private SearchQueryTemplatePCODE As String = " SELECT PCODE,PNAME FROM PS_PRODUCT_CODE " & _
                     " WHERE PCODE LIKE '_@KEY'" & " + '%' " & _
                     " ORDER BY PCODE "

    ''' <summary>
    ''' _@KEY is a text placeholder, not a SQL parameter, and must be replaced by string
    ''' substitution before the query runs. The WHERE clause is the same as in
    ''' SearchQueryTemplatePCODE, so the count agrees with the rows the search returns. Example: the
    ''' key AB gives PCODE LIKE 'AB' + '%', which SQL Server evaluates as LIKE 'AB%', counting every
    ''' code that starts with AB.
    ''' </summary>
    Private CountItemTemplatePCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM PS_PRODUCT_CODE " & _
                     " WHERE PCODE LIKE '_@KEY'" & " + '%' "


    '## GET TOP
    Private GetTopQryTemplatePCODE As String = " SELECT TOP 1 PCODE FROM PS_PRODUCT_CODE " & _
                                " ORDER BY PCODE ASC "

    '## GET UP
    Private GetUpQryTemplatePCODE As String = " SELECT TOP 1 PCODE FROM PS_PRODUCT_CODE " & _
                                " WHERE PCODE " & " > '_@KEY' ORDER BY PCODE ASC "

    '## GET LAST
    Private GetLastQryTemplatePCODE As String = " SELECT TOP 1 PCODE FROM PS_PRODUCT_CODE " & _
                                " ORDER BY PCODE DESC "

    '## GET DOWN
    Private GetDownQryTemplatePCODE As String = " SELECT TOP 1 PCODE FROM PS_PRODUCT_CODE " & _
                                " WHERE PCODE " & " < '_@KEY' ORDER BY PCODE DESC "

    '## CHECK IS EXIST
    Private IsExistQryTemplatePCODE As String = " SELECT TOP 1 PCODE FROM PS_PRODUCT_CODE " & _
                                " WHERE PCODE = '_@KEY' "

    ''' <summary>
    ''' InitializeComponent must run first. It builds the designer-declared controls, data tables
    ''' and grid columns, so touching any of those fields before it returns would hit Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
