' Declares the designer-built fields of the STD04 form: DevExpress TextEdit editors, a
' textboxSearchPFRF box, a scrollable container, a label and a SqlConnection, all WithEvents so
' handlers can attach to them. Alongside them sit a row count of 50 and seven query template
' strings. The constructor calls InitializeComponent to build the controls, and Dispose releases
' the components container, when one exists, before handing off to the base Form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STD04
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbxAprPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFebPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxDecQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxOctQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAugQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxJunQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxAprQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxFebQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit27 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit28 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit29 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit36 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEoyPrc As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxEoyQty As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SqlConn As System.Data.SqlClient.SqlConnection
    Friend WithEvents TbxPCode As textboxSearchPFRF
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    Friend WithEvents TbxYear As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl

    Dim ROW_IN_PAGE As Integer = 50
    Dim SearchQueryTemplate As String = ""
    Dim CountItemTemplate As String = ""
    Dim GetTopQryTemplate As String = ""
    Dim GetUpQryTemplate As String = ""
    Dim GetLastQryTemplate As String = ""
    Dim GetDownQryTemplate As String = ""
    Dim IsExistQryTemplate As String = ""

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents control fields are created before any
    ''' handler or caller touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' AndAlso short-circuits, so components.Dispose is skipped when no container was created;
        ' the base Dispose below runs in every case.
        If disposing AndAlso components Is Nothing = False Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
