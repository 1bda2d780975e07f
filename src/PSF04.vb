' A Windows Forms form built from DevExpress editors for one record from the PS_EMPLOYEE table: a
' lookup editor, name, address, position, a radio group, a cancel checkbox and date and user
' fields. It also holds a SQL Server connection and a lookup query over PS_EMPLOYEE. The
' constructor builds the controls, and Dispose releases them.
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PSF04
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TbxGPOSITION As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADDRESS2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxADDRESS As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxPNAME As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxCANCEL_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUPDATE_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxUSER_ID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkCANCEL_FLAG As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents XtraScrollableControl1 As DevExpress.XtraEditors.XtraScrollableControl
    ''' <summary>
    ''' This field is a LookUpEdit rather than a TextEdit, so it offers a list to pick from instead
    ''' of free text.
    ''' </summary>
    Friend WithEvents TbxPCODE As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents tbxED_CODE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents rdoENG_TITLE As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents tbxOUT_DATE As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The connection is created without a connection string, so one must be set before it can be
    ''' opened.
    ''' </summary>
    Private sqlconn As New SqlConnection()
    ''' <summary>
    ''' The query returns PNAME under the alias FULL_NAME, so any binding must use FULL_NAME. Rows
    ''' come back sorted by PCODE.
    ''' </summary>
    Private lookupSQL As String = "SELECT [PCODE], [PNAME] FULL_NAME FROM PS_EMPLOYEE ORDER BY PCODE "

    ''' <summary>
    ''' InitializeComponent must run first so that the WithEvents controls exist before any code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only when disposing is true, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base form is still disposed even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
