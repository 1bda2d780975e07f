' A Windows form that takes its SQL connection string from Configuration when it loads, checks
' that a typed year is exactly one more than ACC_YEAR, and re-enables the main menu's mnuSTP14
' item when it closes.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class STP14
    ''' <summary>
    ''' The connection is not opened here; Load only assigns its connection string.
    ''' </summary>
    Private sqlconn As New SqlConnection
#Region "Clear"
    Private Sub clearData()
    End Sub
#End Region
    Private Sub STP14_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuSTP14.Enabled = True
    End Sub
    Private Sub STP14_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
    End Sub
    Private Sub TbxYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        ' A blank box skips the check.
        If TbxYear.Text = "" Then Exit Sub
        ' OrElse keeps CInt from running on non-numeric text; with ACC_YEAR = 10, only 11 passes.
        If Not IsNumeric(TbxYear.Text.Trim) OrElse CInt(TbxYear.Text.Trim) <> ACC_YEAR + 1 Then
            DateFunction.msgErr("ปีใหม่กรอกถูกหรือ ?...")
            ' Focus returns to TbxYear after the error message.
            TbxYear.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Button2 makes No the default answer.
        If MessageBox.Show("แน่ใจว่าจะล้างข้อมูลหรือไม่", "Action", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
        End If
    End Sub
End Class
