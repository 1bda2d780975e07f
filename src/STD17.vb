' Declares a window built from DevExpress text editors, labels and save, cancel and clear buttons,
' along with a SQL Server connection, a page size and query template strings that start empty. The
' constructor builds the controls, and Dispose releases the designer's component container before
' the base form.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STD17
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not from the finalizer, and only if
        ' the container was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbxPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCLEAR As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCANCEL As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSAVE As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPCODE As EVREREX.textboxSearchPFRF

    ''' <summary>
    ''' Each form instance gets its own connection object when fields initialize, and creating it
    ''' does not open it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(LORROZA_COMMON.Configuration.GetAccSqlConnString)
    ''' <summary>
    ''' Rows per page, fifty by default.
    ''' </summary>
    Private ROW_IN_PAGE As Integer = 50
    Private SearchQueryTemplate As String = ""

    Private CountItemTemplate As String = ""

    Private GetTopQryTemplate As String = ""
    Private GetUpQryTemplate As String = ""
    Private GetLastQryTemplate As String = ""
    Private GetDownQryTemplate As String = ""

    Private IsExistQryTemplate As String = ""

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent creates and wires them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
