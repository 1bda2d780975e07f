' Declares the controls of a Windows Forms window that holds DevExpress tabs, grids, search text
' boxes and buttons, a report viewer and a set of data columns. The constructor builds these
' controls through InitializeComponent before anything else touches them. Dispose releases the
' designer's component container and then hands off to the base form. One SqlConnection is created
' with each form instance and is shared by the form's members.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method of the form handle these objects' events through a Handles
    ''' clause. Assigning a new object to one of these fields moves the handlers to that object, so
    ''' replacing a control at run time keeps its event wiring.
    ''' </summary>
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents TbxIP_NO As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxPO_NO As EVREREX.textboxSearchPFRF
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnBookPONO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As EVREREX.ReportViewerMini
    Friend WithEvents BtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents DataColumn27 As System.Data.DataColumn
    Friend WithEvents DataColumn28 As System.Data.DataColumn
    Friend WithEvents DataColumn29 As System.Data.DataColumn
    Friend WithEvents DataColumn30 As System.Data.DataColumn
    Friend WithEvents DataColumn31 As System.Data.DataColumn
    Friend WithEvents colVCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colINV_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCV_DATE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCANCEL_ORDER_FLAG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRCV_QTY2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn32 As System.Data.DataColumn
    Friend WithEvents DataColumn33 As System.Data.DataColumn
    Friend WithEvents colSUBITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn34 As System.Data.DataColumn
    Friend WithEvents DataColumn35 As System.Data.DataColumn
    Friend WithEvents DataColumn36 As System.Data.DataColumn
    Friend WithEvents DataColumn37 As System.Data.DataColumn
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxSearchPSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSearchPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TbxSearchPCODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A repository item is an editor definition that grid columns reference rather than a control
    ''' on the form, so one lookup editor can serve several columns.
    ''' </summary>
    Friend WithEvents ResPCODE As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn38 As System.Data.DataColumn
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn39 As System.Data.DataColumn
    Friend WithEvents DataColumn40 As System.Data.DataColumn
    Friend WithEvents colORDER_UNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colORDER_PACK_QTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxVCode As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxVABV As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' A class-level Dim is Private. This initializer runs before the constructor body, so the
    ''' connection object exists from construction, but it carries no connection string until code
    ''' assigns one.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    ''' <summary>
    ''' InitializeComponent must run first because every WithEvents field above stays Nothing until
    ''' it has created the control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when the call comes from the finalizer, where other managed objects
        ' must not be touched. components is Nothing when the designer registered no components,
        ' so the check avoids a NullReferenceException.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This call runs whether or not the branch above was taken, so the base form always frees
        ' its window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub
End Class
