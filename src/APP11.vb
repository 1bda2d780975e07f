' A form that runs the APP11_PROCESS stored procedure for a chosen year, month and VCODE range. On
' load it fills the year and month boxes from ACC_YEAR and ACC_MONTH. The process button passes
' the trimmed box texts and LoginUser to the procedure. Closing the form re-enables
' mainMenu.mnuAPP11.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Public Class APP11
    ''' <summary>
    ''' A single connection is shared by every click and is opened and closed within each click.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString)
    Private Sub APP11_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAPP11.Enabled = True
    End Sub
    Private Sub APP11_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxMonth.Text = ACC_MONTH.ToString
        ' The "0000" format pads the year to four digits, so 25 becomes "0025".
        TbxYear.Text = ACC_YEAR.ToString("0000")
    End Sub
    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        Try
            sqlconn.Open()
            Dim cmdSearch As SqlCommand = sqlconn.CreateCommand
            cmdSearch.CommandType = CommandType.StoredProcedure
            cmdSearch.CommandText = "[APP11_PROCESS]"
            ' Values go as strings, so an empty box sends an empty string.
            cmdSearch.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            cmdSearch.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
            cmdSearch.Parameters.AddWithValue("@VCODE_FROM", TbxVCODE_FROM.Text.Trim)
            cmdSearch.Parameters.AddWithValue("@VCODE_TO", TbxVCODE_TO.Text.Trim)
            cmdSearch.Parameters.AddWithValue("@USER_ID", LoginUser)
            cmdSearch.ExecuteNonQuery()
            MsgBox("ประมวลผลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' Any failure, including Open, only shows the exception message and is not rethrown.
            MsgBox(ex.Message)
        Finally
            ' Closing here lets the next click call Open again, since Open on an already open
            ' connection throws.
            sqlconn.Close()
        End Try
    End Sub
End Class
