' Designer-side half of the STP05 form, holding the SQL client connection field, the constructor
' and the disposal override, along with the data-table columns and DevExpress grid fields the
' form's other members work with.
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STP05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each form instance gets its own connection object, created empty when the form is
    ''' constructed.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Const MAXITEM As Integer = 99

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents field below stays Nothing until
    ''' it is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed objects are left alone; components stays Nothing if the
        ' designer registered no container-owned components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets members attach event handlers through Handles clauses.
    ''' </summary>
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents colGNO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_CODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMP_NAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGCODE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGNAME As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGSEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rptGSec As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents colRECORD_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
End Class
