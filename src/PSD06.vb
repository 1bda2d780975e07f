''' <summary>
''' Windows form that lists PS_PURCHASE rows whose VAT_NO begins with the entered text; Load sets
''' the connection string, Search refills DataTable1, Clear empties DataSet1, and closing re-enables
''' the main menu entry.
''' </summary>
Public Class PSD06
    ''' <summary>
    ''' Connection string is assigned only in the Load handler, so LoadDetail relies on the form
    ''' having loaded.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    Private Sub ClearControl() Handles btnCLEAR.Click
        DataSet1.Clear()
    End Sub

    Private Sub LoadDetail()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand()
            ' Prefix match: entering "12" returns "123" and "129"; an empty box returns every
            ' non-null VAT_NO.
            da.SelectCommand.CommandText = " select VAT_NO, ACTYPE, PS_NO, BRANCH_CODE, [USER_ID], UPDATE_DATE " & _
             " from PS_PURCHASE " & _
             " where VAT_NO like @VAT_NO + '%' " & _
             " order by VAT_NO "

            da.SelectCommand.Parameters.AddWithValue("@VAT_NO", TbxVAT_NO.Text.Trim)

            ' Clearing first stops earlier results from merging with the new ones.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PSD06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        mainMenu.mnuPSD06.Enabled = True
    End Sub


    Private Sub PSD06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDetail()
    End Sub
End Class
