' Sends the trimmed begin and end codes and the logged-in user to one stored procedure inside a
' transaction, committing on success and rolling back on error. Only after a commit are a success
' message shown and the boxes emptied; closing the form re-enables its main menu item.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns

Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Imports System.Data.SqlClient


Public Class STP13

    Private sqlconn As New SqlConnection

    Private Sub STP13_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuSTP13.Enabled = True
    End Sub

    Private Sub STP13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before Save, which opens this connection.
        sqlconn.ConnectionString = getAccSqlConnString()

        clearData()
    End Sub

    Private Sub clearData()
        TbxBeginCode.Text = ""
        TbxEndCode.Text = ""
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        Dim ret As Boolean = False
        Dim tx As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            tx = sqlconn.BeginTransaction
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand

            sqlCmd.CommandText = "[STP13_PROC001]"
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.Transaction = tx
            ' A blank box is sent as "0", not as an empty string.
            sqlCmd.Parameters.AddWithValue("@P_BEGINCODE", IIf(TbxBeginCode.Text.Trim() = "", "0", TbxBeginCode.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_ENDCODE", IIf(TbxEndCode.Text.Trim() = "", "0", TbxEndCode.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlCmd.ExecuteNonQuery()

            tx.Commit()
            ret = True
        Catch ex As Exception
            ' tx stays Nothing if Open or BeginTransaction fails, so there is no transaction to
            ' roll back.
            If tx IsNot Nothing Then tx.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after the connection has closed; on failure the typed codes stay in the boxes.
        If ret Then
            msgOK("เปลี่ยนแปลงหน่วยงานพนักงานในรายการของใช้ส่วนตัวเรียบร้อย")
            clearData()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub

End Class
