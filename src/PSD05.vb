Imports EVREREX.Configuration
Public Class PSD05

    ''' <summary>
    ''' The adapter's Fill opens this connection when it is closed and closes it again afterwards,
    ''' so the code never opens or closes it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

#Region " Procedure & Function "

    ''' <summary>
    ''' Empties every table in DataSet1; the ACTYPE and PS_NO boxes keep what was typed.
    ''' </summary>
    Private Sub ClearControl() Handles btnCLEAR.Click
        DataSet1.Clear()
    End Sub

    Private Sub LoadDetail()

        Try
            Dim dt As New SqlClient.SqlDataAdapter
            dt.SelectCommand = sqlconn.CreateCommand

            ' A prefix match: PS_NO box "PS01" finds "PS0100" and "PS01A", and an empty box finds
            ' every PS_NO for that ACTYPE.
            dt.SelectCommand.CommandText = " select ACTYPE, PS_NO, PS_DATE, POST_TYPE, REF_TYPE, REF_NO, REF_DATE, [USER_ID], UPDATE_DATE " & _
                " from PS_DEBIT_CREDIT " & _
                " where ACTYPE = @ACTYPE   " & _
                " and PS_NO like @PS_NO + '%' "

            dt.SelectCommand.Parameters.AddWithValue("@ACTYPE", TbxACTYPE.Text.Trim)
            dt.SelectCommand.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)

            ' Fill appends rows, so without this clear each search would add to the previous
            ' results.
            DataTable1.Clear()
            dt.Fill(DataTable1)

        Catch ex As Exception
            ' If Fill fails after the clear above, DataTable1 stays empty and only the error text
            ' is shown.
            MsgBox(ex.Message)
        End Try

    End Sub


#End Region

#Region " Form & Control Event "

    Private Sub PSD05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSD05.Enabled = True
    End Sub

    Private Sub PSD05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' LoadDetail needs this string set before the first search.
        sqlconn.ConnectionString = GetAccSqlConnString()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Every click reruns the query with the boxes' current values and replaces the earlier
        ' rows.
        LoadDetail()
    End Sub


#End Region




End Class
