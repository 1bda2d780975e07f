' Windows Forms form holding tab pages, a print button, a ReportViewerMini, labels and text edits,
' plus one SQL connection per form instance. The constructor builds the controls through
' InitializeComponent, and Dispose releases the designer's component container before the base
' form cleans up.
Imports DevExpress.Utils
Imports System
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports System.IO.Path
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Windows.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class APD04
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents TbxBVCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxEVCode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_BAL As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTOTAL_PAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTOTAL_CAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxTOTAL_BAMT As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' This field initializer runs before the constructor body, so the connection exists before
    ''' InitializeComponent. Constructing it from GetAccSqlConnString does not open it.
    ''' </summary>
    Private sqlconn As New SqlConnection(GetAccSqlConnString)

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container-owned components exist, and the check then
        ' skips it. Container cleanup only happens on explicit disposal, not from finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This base call runs for both disposing values, so the form's own resources are always
        ' released.
        MyBase.Dispose(disposing)
    End Sub
End Class
