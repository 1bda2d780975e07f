Imports System.Data.SqlClient
''' <summary>
''' Locks and unlocks the months of a year. Each month shows two flags: the purchase/payables lock
''' (PS_YEARMONTH_LOCK, read by dbo.ISYEARMONTH_LOCKED through IsYearMonthLock) and the store lock
''' (PS_STORE_YEARMONTH_LOCK, read by dbo.ISYEARMONTH_LOCKED_STORE through IsYearMonthLock_Store,
''' also set by STR29 and edited in STP00). A ticked box is LOCK_FLAG "*", an empty one NULL.
''' Save writes the flags the user changed, adding the month's row where it has none yet.
''' </summary>
Public Class PSD00
    Private sqlconn As New SqlConnection

    ''' <summary>
    ''' One row per month 1-12; the flags, user and time come from the lock tables. The table's
    ''' changes are then accepted, so Save sees only what the user ticks or clears.
    ''' </summary>
    Private Sub LoadDetail()
        DataTable1.Clear()
        If Not IsNumeric(TbxYear.Text.Trim) Then Exit Sub
        For m As Integer = 1 To 12
            DataTable1.Rows.Add(m, DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value)
        Next
        Try
            Dim ps As New DataTable
            Dim st As New DataTable
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select [MONTH], LOCK_FLAG, [USER_ID], UPDATE_TIME " & _
                                           " from PS_YEARMONTH_LOCK where [YEAR] = @YEAR "
            da.SelectCommand.Parameters.AddWithValue("@YEAR", CInt(TbxYear.Text.Trim))
            da.Fill(ps)
            da.SelectCommand.CommandText = " select [MONTH], LOCK_FLAG, [USER_ID], UPDATE_TIME " & _
                                           " from PS_STORE_YEARMONTH_LOCK where [YEAR] = @YEAR "
            da.Fill(st)
            ' The user and time shown are those of the purchase lock, else of the store lock.
            For Each src As DataTable In New DataTable() {st, ps}
                For Each dr As DataRow In src.Rows
                    Dim m As Integer = CInt(dr("MONTH"))
                    If m < 1 Or m > 12 Then Continue For
                    Dim row As DataRow = DataTable1.Rows(m - 1)
                    row(If(src Is ps, "LOCK_FLAG", "STORE_LOCK_FLAG")) = IIf(dr("LOCK_FLAG").ToString = "*", "*", DBNull.Value)
                    If Not IsDBNull(dr("UPDATE_TIME")) Then
                        row("USER_ID") = dr("USER_ID")
                        row("UPDATE_TIME") = CDate(dr("UPDATE_TIME")).ToString("dd/MM/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                    End If
                Next
            Next
            DataTable1.AcceptChanges()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub

    Private Function FlagChanged(ByVal dr As DataRow, ByVal col As String) As Boolean
        Return dr(col, DataRowVersion.Original).ToString <> dr(col, DataRowVersion.Current).ToString
    End Function

    Private Sub SaveTable(ByVal cmd As SqlCommand, ByVal table As String, ByVal flag As Object, ByVal month As Integer)
        cmd.CommandText = " if exists(select * from " & table & " where [YEAR] = @YEAR and [MONTH] = @MONTH)" & _
                          "  BEGIN " & _
                          "  UPDATE " & table & " SET LOCK_FLAG = @LOCK_FLAG, [USER_ID] = @USER_ID, UPDATE_TIME = GETDATE() " & _
                          "  WHERE [YEAR] = @YEAR and [MONTH] = @MONTH " & _
                          "  END " & _
                          " ELSE " & _
                          "  BEGIN " & _
                          "  INSERT INTO " & table & " ([YEAR], [MONTH], LOCK_FLAG, [USER_ID], UPDATE_TIME) " & _
                          "  VALUES (@YEAR, @MONTH, @LOCK_FLAG, @USER_ID, GETDATE()) " & _
                          "  END "
        cmd.Parameters("@MONTH").Value = month
        cmd.Parameters("@LOCK_FLAG").Value = IIf(flag.ToString = "*", "*", DBNull.Value)
        cmd.ExecuteNonQuery()
    End Sub

    Private Sub PSD00_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSD00.Enabled = True
    End Sub

    Private Sub PSD00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        TbxYear.Text = ACC_YEAR.ToString
        LoadDetail()
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        If TbxYear.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        TbxYear.Text = ""
        DataSet1.Clear()
        TbxYear.Focus()
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If Not IsNumeric(TbxYear.Text.Trim) Then
            msgErr("กรุณากรอกปี")
            TbxYear.Focus()
            Exit Sub
        End If
        ' A tick still in the grid's editor is written to the row first.
        GridView1.CloseEditor()
        GridView1.UpdateCurrentRow()

        Try
            sqlconn.Open()
            Dim tran As SqlTransaction = sqlconn.BeginTransaction
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.Transaction = tran
            cmd.Parameters.AddWithValue("@YEAR", CInt(TbxYear.Text.Trim))
            cmd.Parameters.Add("@MONTH", SqlDbType.Int)
            cmd.Parameters.Add("@LOCK_FLAG", SqlDbType.VarChar, 10)
            cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            For Each dr As DataRow In DataTable1.Rows
                If dr.RowState = DataRowState.Modified Then
                    If FlagChanged(dr, "LOCK_FLAG") Then SaveTable(cmd, "PS_YEARMONTH_LOCK", dr("LOCK_FLAG"), CInt(dr("MONTH")))
                    If FlagChanged(dr, "STORE_LOCK_FLAG") Then SaveTable(cmd, "PS_STORE_YEARMONTH_LOCK", dr("STORE_LOCK_FLAG"), CInt(dr("MONTH")))
                End If
            Next
            tran.Commit()
            msgOK("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        LoadDetail()
    End Sub
End Class
