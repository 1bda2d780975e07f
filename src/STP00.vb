' Shows the monthly lock flags of one year from PS_STORE_YEARMONTH_LOCK in DataTable1 and writes
' edited flags back. The year is loaded when the form opens (current year) and again whenever the
' year box loses focus while not blank. Saving updates only the rows whose RowState is Modified,
' then reloads. All queries share sqlconn, whose connection string is set on form load.
Imports System.Data.SqlClient

Public Class STP00
    Private sqlconn As New SqlConnection

    Private Sub LoadDetail()
        Try
            Dim Sql As String
            Sql = " select [YEAR], [MONTH], LOCK_FLAG, [USER_ID], UPDATE_TIME " & _
                  " from PS_STORE_YEARMONTH_LOCK " & _
                  " where [YEAR] = @YEAR" & _
                  " order by [MONTH]"
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = Sql
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' Clearing first keeps rows of a previously shown year out. Filled rows start as
            ' Unchanged, so only edits made afterwards count as Modified when saving.
            DataTable1.Clear()
            ' Fill opens a closed connection and closes it again. When called from the save, the
            ' connection is already open and stays open until the Finally block closes it.
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub STP00_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP00.Enabled = True
    End Sub

    Private Sub STP00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        TbxYear.Text = Date.Now.Year.ToString
        LoadDetail()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        TbxYear.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        ' A blank year skips reloading, so the grid keeps the rows already shown.
        If TbxYear.Text.Trim = "" Then
            Exit Sub
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If TbxYear.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandText = " UPDATE PS_STORE_YEARMONTH_LOCK " & _
                              " SET LOCK_FLAG = @LOCK_FLAG, [USER_ID] = @USER_ID, UPDATE_TIME = GETDATE() " & _
                              " WHERE [YEAR] = @YEAR AND [MONTH] = @MONTH "
            cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' Month and flag parameters are created once and only their values change per row,
            ' while year and user stay fixed for every update.
            cmd.Parameters.Add("@MONTH", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@LOCK_FLAG", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

            Dim Dr As DataRow
            For Each Dr In DataTable1.Rows
                If Dr.RowState = DataRowState.Modified Then
                    cmd.Parameters("@MONTH").Value = Dr("MONTH")
                    cmd.Parameters("@LOCK_FLAG").Value = Dr("LOCK_FLAG")
                    cmd.ExecuteNonQuery()
                End If
            Next

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            ' Reloading resets all rows to Unchanged, so a second save does not resend the same
            ' rows.
            LoadDetail()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
