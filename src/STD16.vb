' Partial Windows Forms class for the STD16 form, joined at compile time with its designer part.
' It declares the form's DevExpress text boxes and labels, a SQL Server connection built from the
' configured connection string, a page size of 50, and seven query template strings that start
' empty.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STD16
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TbxPSIZE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxLAST_PRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxAVR_PRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxSTOCK_QTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxMONTH As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The connection object is built once per form instance, when its fields are initialized, but
    ''' it is not opened here.
    ''' </summary>
    Dim sqlconn As New SqlConnection(CStr(Configuration.GetAccSqlConnString()))
    Dim ROW_IN_PAGE As Integer = 50

    ''' <summary>
    ''' The templates start as empty strings rather than Nothing, so string operations on them
    ''' before assignment do not throw a null reference error.
    ''' </summary>
    Dim SearchQueryTemplate As String = ""
    Dim CountItemTemplate As String = ""
    Dim GetTopQryTemplate As String = ""
    Dim GetUpQryTemplate As String = ""
    Dim GetLastQryTemplate As String = ""
    Dim GetDownQryTemplate As String = ""
    Dim IsExistQryTemplate As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container is disposed only on an explicit Dispose call, not during
        ' finalization, and it may be Nothing when no designer components were added.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's handle and child controls are released even
        ' when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
