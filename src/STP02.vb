' Loads receive lines from PS_RECEIVE for the current ACC_YEAR over a range of reference numbers
' into DataTable1. The user edits PCODE in GridView1, and each edited value is checked against
' PS_PRODUCT_CODE as it is entered. Save and cancel send every loaded row to a stored procedure
' inside one transaction, then reload the same range through getPList. All database work shares
' the sqlconn field, and each method opens it and closes it again in its own Finally block.
Imports DevExpress.XtraEditors.Repository
Imports EVREREX.Configuration
Imports EVREREX.DateFunction

Public Class STP02

    ''' <summary>
    ''' Shared by every query on the form. Only one method may hold it open at a time, because a
    ''' second Open on an open connection throws.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection

    Private Sub STP02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Turns the menu entry back on once this form has closed.
        mainMenu.mnuSTP02.Enabled = True
    End Sub

    Private Sub STP02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
        ' Every database method depends on this connection string, so it must be set before any
        ' search, save or cancel runs.
        sqlconn.ConnectionString = GetAccSqlConnString()
    End Sub

    Private Sub clearData()
        DataTable1.Clear()
    End Sub

    ''' <summary>
    ''' Fills DataTable1 with the rows whose REFNO lies in the range refNoFrom..refnoTo for
    ''' ACC_YEAR, ordered by REFNO and then ITEM. An empty refnoTo leaves the upper end open.
    ''' </summary>
    Private Sub getPList(ByVal refNoFrom As String, ByVal refnoTo As String)
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' The upper bound is skipped when @P_REFNO_TO is '0'. For example, From "100" with To
            ' "" sends '0', so every REFNO at or above "100" for the year is returned.
            cmd.CommandText = "SELECT [REFNO], [ITEM], [PNAME], [PSIZE], [PQTY], [BAMT], [PCODE] " & _
                            "FROM PS_RECEIVE " & _
                            " WHERE [YEAR] = @P_YEAR " & _
                            " AND [REFNO] >= @P_REFNO_FROM AND ([REFNO] <= @P_REFNO_TO or @P_REFNO_TO = '0') " & _
                            " ORDER BY [REFNO], [ITEM] ASC"
            cmd.Parameters.AddWithValue("@P_YEAR", ACC_YEAR)
            cmd.Parameters.AddWithValue("@P_REFNO_FROM", refNoFrom)
            cmd.Parameters.AddWithValue("@P_REFNO_TO", IIf(refnoTo = "", "0", refnoTo))
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = cmd
            ' Fill adds rows to whatever is already in the table, so clearing it first keeps
            ' earlier results from being doubled.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Runs after the Finally block, so it also runs when the query threw. The table was
        ' cleared before Fill, so in that case it is empty and the inputs are reset as well.
        If DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีเลขที่รับนี้")
            TbxRefNoFrom.Text = ""
            TbxRefNoTo.Text = ""
            TbxRefNoFrom.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when at least one PS_RECEIVE row exists for this refNo and year. It shows an
    ''' error and returns False when no row matches, and it also returns False when an exception
    ''' occurs.
    ''' </summary>
    Private Function checkRefNo(ByVal refNo As String) As Boolean
        checkRefNo = False
        Try
            sqlconn.Open()
            Dim dr As SqlClient.SqlDataReader
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            cmd.CommandText = "SELECT [REFNO], [ITEM], [PNAME], [PSIZE], [PQTY], [BAMT], [PCODE] " & _
                            "FROM PS_RECEIVE " & _
                            " WHERE [YEAR] = @P_YEAR " & _
                            " AND [REFNO] = @P_REFNO " & _
                            " ORDER BY [REFNO], [ITEM] ASC"
            cmd.Parameters.AddWithValue("@P_YEAR", ACC_YEAR)
            cmd.Parameters.AddWithValue("@P_REFNO", refNo)
            dr = cmd.ExecuteReader()
            If dr.Read Then
                checkRefNo = True
            Else
                msgErr("ไม่มีเลขที่รับนี้")
                checkRefNo = False
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Does not open or close conn, so the caller must pass a connection that is already open. It
    ''' returns False when the code is not found or the query fails.
    ''' </summary>
    Private Function checkPCODE(ByVal conn As SqlClient.SqlConnection, _
                               ByVal pcode As String) As Boolean
        checkPCODE = False
        Try
            Dim dr As SqlClient.SqlDataReader
            Dim cmd As SqlClient.SqlCommand = conn.CreateCommand()
            cmd.CommandText = "SELECT [PCODE] FROM PS_PRODUCT_CODE WHERE [PCODE] = @P_PCODE"
            cmd.Parameters.AddWithValue("@P_PCODE", pcode)
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                checkPCODE = True
            Else
                msgErr("ไม่มีรหัสบัญชีแยกประเภทนี้")
                checkPCODE = False
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Function

    Private Sub TbxRefNoFrom_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNoFrom.Leave
        ' Leaving a range box empties the grid, so rows loaded for an earlier range never stay
        ' visible under a range that has changed.
        clearData()
        If TbxRefNoFrom.Text.Trim <> "" Then
            Dim chk As Boolean = False
            chk = checkRefNo(TbxRefNoFrom.Text.Trim)
        End If
    End Sub

    Private Sub TbxRefNoto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNoTo.Leave
        clearData()
        If TbxRefNoTo.Text.Trim <> "" Then
            Dim chk As Boolean = False
            chk = checkRefNo(TbxRefNoTo.Text.Trim)
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Only the start of the range is required here. An empty end is passed on to getPList,
        ' which reads it as open-ended.
        If TbxRefNoFrom.Text.Trim <> "" Then
            clearData()
            getPList(TbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
        Else
            clearData()
            TbxRefNoFrom.Text = ""
            TbxRefNoTo.Text = ""
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If TbxRefNoFrom.Text.Trim = "" Then
            msgErr("กรุณากรอกเลขที่รับ")
            TbxRefNoFrom.Focus()
            Exit Sub
        End If

        ' Save works only on the rows currently loaded, including any PCODE values the user has
        ' edited in the grid.
        If DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีรายการที่สามารถบันทึกข้อมูลได้ในตาราง")
            Exit Sub
        End If

        Dim chk As Boolean = False
        Dim t As SqlClient.SqlTransaction = Nothing

        Try
            sqlconn.Open()
            ' A single transaction covers all rows, so either every row's PCODE is stored or none
            ' is.
            t = sqlconn.BeginTransaction()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            cmd.CommandText = "[STP02_PROC001]"
            cmd.CommandType = CommandType.StoredProcedure
            cmd.Transaction = t
            cmd.Connection = sqlconn
            cmd.Parameters.AddWithValue("@P_YEAR", ACC_YEAR)
            ' The parameters are created once and their values are replaced for each row, so
            ' STP02_PROC001 runs once per row with the same year and user.
            cmd.Parameters.Add("@P_REFNO", SqlDbType.VarChar)
            cmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            cmd.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            For Each dr As DataRow In DataTable1.Rows
                cmd.Parameters("@P_REFNO").Value = dr("REFNO")
                cmd.Parameters("@P_ITEM").Value = dr("ITEM")
                cmd.Parameters("@P_PCODE").Value = dr("PCODE")
                cmd.ExecuteNonQuery()
            Next
            t.Commit()
            chk = True
        Catch ex As Exception
            ' t stays Nothing when Open or BeginTransaction itself failed, so there is then
            ' nothing to roll back.
            If t IsNot Nothing Then t.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The range is reloaded after a commit so that the grid shows what the database now holds.
        If chk Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
            DataTable1.Clear()
            getPList(TbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If TbxRefNoFrom.Text.Trim = "" Then
            msgErr("กรุณากรอกตั้งแต่เลขที่รับ")
            TbxRefNoFrom.Focus()
            Exit Sub
        End If
        ' Unlike search and save, cancel demands both ends of the range. Focus still returns to
        ' the start box.
        If TbxRefNoTo.Text.Trim = "" Then
            msgErr("กรุณากรอกถึงเลขที่รับ")
            TbxRefNoFrom.Focus()
            Exit Sub
        End If
        If DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีรายการที่สามารถยกเลิกข้อมูลได้ในตาราง")
            Exit Sub
        End If
        ' The confirmation text quotes both range ends, for example "… 100 120 …".
        If msgQA("ต้องการยกเลิกข้อมูล PCODE ในเลขที่รับ " & TbxRefNoFrom.Text.Trim & " " & _
                 TbxRefNoTo.Text.Trim & " หรือไม่?") = DialogResult.Yes Then
            Dim chk As Boolean = False
            Dim t As SqlClient.SqlTransaction = Nothing
            Try
                sqlconn.Open()
                t = sqlconn.BeginTransaction()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                cmd.CommandText = "[STP02_PROC002]"
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Transaction = t
                ' Same per-row pattern as save, but STP02_PROC002 takes only REFNO and ITEM, with
                ' no PCODE.
                cmd.Parameters.AddWithValue("@P_YEAR", ACC_YEAR)
                cmd.Parameters.Add("@P_REFNO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                For Each dr As DataRow In DataTable1.Rows
                    cmd.Parameters("@P_REFNO").Value = dr("REFNO")
                    cmd.Parameters("@P_ITEM").Value = dr("ITEM")
                    cmd.ExecuteNonQuery()
                Next
                t.Commit()
                chk = True
            Catch ex As Exception
                If t IsNot Nothing Then t.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            If chk Then
                msgOK("ยกเลิกข้อมูลเรียบร้อย")
                DataTable1.Clear()
                getPList(TbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
            End If
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        TbxRefNoFrom.Text = ""
        TbxRefNoTo.Text = ""
        DataTable1.Clear()
    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        ' Only edits in the PCODE column are checked. An empty value is accepted without a lookup,
        ' so a code can be cleared.
        If GridView1.FocusedColumn Is GridView1.Columns("PCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                cmd.CommandText = "SELECT [PCODE] FROM PS_PRODUCT_CODE WHERE [PCODE] = @P_PCODE"
                cmd.Parameters.AddWithValue("@P_PCODE", e.Value.ToString)
                Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                If dr.Read() Then
                    ' On a match the cell takes the value exactly as stored in PS_PRODUCT_CODE
                    ' rather than the text that was typed.
                    e.Value = dr("PCODE").ToString
                    e.Valid = True
                Else
                    e.ErrorText = "ไม่มีรหัสบัญชีแยกประเภทนี้"
                    e.Valid = False
                End If
            Catch ex As Exception
                ' When the lookup throws, e.Valid is left unchanged, so whether the edit is
                ' accepted depends on its prior value.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

End Class
