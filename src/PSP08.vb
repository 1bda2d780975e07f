' Holds the designer-side half of the PSP08 Windows form. It declares a DataTable with twenty
' DataColumn fields, DevExpress grid columns, and a panel holding a text box, a check box and a
' cancel button. It also declares the grid repository editors. The constructor runs
' InitializeComponent first, and Dispose releases the shared components container before the base
' form. Each form instance creates its own SqlConnection object, and nothing here opens it.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PSP08
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these objects' events through Handles
    ''' clauses. Assigning a new object to the field moves those handlers to it.
    ''' </summary>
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
    Friend WithEvents colACODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPSIZE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPQTY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAMT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPCT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents TbxVNAME2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkPS_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents colITEM As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    ''' <summary>
    ''' Repository items are editor templates that DevExpress grid columns use to edit their cells.
    ''' One item can serve every cell in a column.
    ''' </summary>
    Friend WithEvents ResPO_ITEM As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResGCODE As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ResVCODE As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    ''' <summary>
    ''' A LookUpEdit repository item makes cells pick from a drop-down list instead of taking free
    ''' text.
    ''' </summary>
    Friend WithEvents repAcode As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents colANAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPPRC As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This initializer runs during construction, before the body of New, so the connection object
    ''' exists before InitializeComponent is called.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' InitializeComponent must run before any other code uses the WithEvents fields. Until then
    ''' they are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing components throws.
        Try
            ' Managed components are released only when disposing is True. The container may be
            ' Nothing, so it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
