' Declares a Windows Forms window made of DevExpress editors: text boxes for a name, a
' description, tax descriptions, tax amounts and totals in several numbered variants, a lookup and
' a combo box, check boxes, transaction-number fields, a tab control with two pages, a report
' viewer and a print button. The constructor only runs InitializeComponent, and Dispose releases
' the component container before the base form cleans up. The controls are Friend WithEvents
' fields, so any code in the assembly can reach them and the class can handle their events with
' Handles clauses. One SqlConnection field is shared by every method of the class.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports EVREREX.clsAmtoText

Imports System.Data.SqlClient
Imports EVREREX.clsDBConnect
Imports DevExpress.XtraTab
Imports DevExpress.Utils
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class APP05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The constructor does nothing but call InitializeComponent, so any setup of its own must come
    ''' after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit Dispose (disposing True), not from the
        ' finalizer path, and only if it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs in every case, even when the container is Nothing or disposing is False, so
        ' the base form always cleans up its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The tax description fields use the suffixes 1, 2, 3, 5 and 15, and so do the TOTAL_AMT
    ''' fields further down.
    ''' </summary>
    Friend WithEvents TbxTAX2DESC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT_2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX15DESC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX5DESC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX3DESC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX1DESC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT_15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxDesc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT_1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT_5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl42 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl44 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl45 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTOTAL_AMT_3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl46 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The TAX_AMT fields use the suffixes 1, 2, 3, 5, 10 and 15, so the 10 variant has an amount
    ''' field but no matching description or total field here.
    ''' </summary>
    Friend WithEvents TbxTAX_AMT_10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX_AMT_2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX_AMT_15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX_AMT_1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX_AMT_5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl43 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxTAX_AMT_3 As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' A LookUpEdit picks a value from a bound list, while the ComboBoxEdit below it works from its
    ''' own item list.
    ''' </summary>
    Friend WithEvents TbxVCODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents CboBank As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ReportViewerMini1 As ReportViewerMini
    Friend WithEvents BtnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl52 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkCurrent_FLAG As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' These two transaction-number boxes sit next to the ChkGLFlag and ChkCurrent_FLAG check boxes
    ''' and the labels declared around them.
    ''' </summary>
    Friend WithEvents TbxGLEVTransNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGLTransNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl53 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl55 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkGLFlag As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' A class-level Dim is Private, and the New runs once for each form instance, so all methods
    ''' of one window share this single connection object.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

End Class
