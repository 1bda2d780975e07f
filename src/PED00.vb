' A Windows form for maintaining the PS_DEPARTMENT table through one shared SqlConnection that
' each data method opens and closes itself. On load it fills a grid with every row; picking a grid
' row, or typing or leaving the GCODE box, copies one record into the detail controls. The form's
' save, delete and recover operations each send the trimmed GCODE and the login user to their own
' stored procedure. Detail loading begins with clearData, so a code with no matching row leaves
' the fields blank.
Imports System.Data.SqlClient
Public Class PED00
    ''' <summary>
    ''' The form owns this connection; its connection string is set only in PED00_Load, so no data
    ''' method may run before the form loads.
    ''' </summary>
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' Grid query: style 103 turns both dates into dd/mm/yyyy text, so the grid shows and copies
    ''' them as strings.
    ''' </summary>
    Dim sqlStr As String = "SELECT [GCODE], [GNAME], [GPOSITION], [GNAME_ENG], [GPOSIT_ENG], [CANCEL_FLAG], CONVERT(VARCHAR(10), [CANCEL_DATE], 103) [CANCEL_DATE], [USER_ID], CONVERT(VARCHAR(10), [UPDATE_TIME], 103) [UPDATE_TIME] FROM [PS_DEPARTMENT] ORDER BY [GCODE] "
    Private Sub clearData()
        tbxGNAME.Text = ""
        tbxGNAME_ENG.Text = ""
        tbxGPOSITION.Text = ""
        tbxGPOSITION_ENG.Text = ""
        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    ''' <summary>
    ''' Looks up one row by the trimmed GCODE. The parameter keeps the typed text out of the SQL
    ''' string, and the Finally closes the connection even when the query fails.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim ObjRd As SqlClient.SqlDataReader
            Dim objcmd As SqlClient.SqlCommand

            objcmd = sqlconn.CreateCommand()
            objcmd.CommandText = "SELECT [GCODE], [GNAME], [GPOSITION], [GNAME_ENG], [GPOSIT_ENG], [CANCEL_FLAG], CONVERT(VARCHAR(10), [CANCEL_DATE], 103) [CANCEL_DATE], [USER_ID], CONVERT(VARCHAR(10), [UPDATE_TIME], 103) [UPDATE_TIME] FROM [PS_DEPARTMENT] WHERE [GCODE] = @GCODE  "
            objcmd.Parameters.AddWithValue("@GCODE", TbxGCode.Text.Trim)

            ObjRd = objcmd.ExecuteReader
            ' When no row matches, nothing is written, so the controls keep whatever the caller
            ' left in them.
            If ObjRd.Read Then
                TbxGCode.Text = ObjRd("GCODE").ToString
                tbxGNAME.Text = ObjRd("GNAME").ToString
                tbxGNAME_ENG.Text = ObjRd("GNAME_ENG").ToString
                tbxGPOSITION.Text = ObjRd("GPOSITION").ToString
                tbxGPOSITION_ENG.Text = ObjRd("GPOSIT_ENG").ToString
                tbxUSER_ID.Text = ObjRd("USER_ID").ToString
                tbxUPDATE_DATE.Text = ObjRd("UPDATE_TIME").ToString
                ' A cancelled row is marked by "*" in CANCEL_FLAG; any other value, including
                ' NULL, leaves the box unchecked.
                ChkCancelled.Checked = IIf(ObjRd("CANCEL_FLAG").ToString = "*", True, False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The connection is not opened here because the data adapter's Fill opens a closed connection
    ''' and closes it again.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = sqlStr
            ' Clearing the whole dataset first keeps a refill from appending duplicates of rows
            ' already in DataTable1.
            DataSet1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the largest numeric value in a column, or 0 for an empty table. Val reads leading
    ''' digits, so a column holding "3", "7" and "x" gives 7.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        FindMaxItem = 0
        For Each drTmp As DataRow In DT.Rows
            ' Deleted rows are skipped because reading their current values throws.
            If drTmp.RowState <> DataRowState.Deleted Then
                If FindMaxItem < Val(drTmp.Item(ItemColName)) Then
                    FindMaxItem = CInt(Val(drTmp.Item(ItemColName)))
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Numbers rows by their position, not by a running count, so deleted rows leave gaps: for rows
    ''' A, deleted, C the result is A=1 and C=3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For IndexTmp As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(IndexTmp).RowState <> DataRowState.Deleted Then
                DT.Rows(IndexTmp).Item(ItemColName) = IndexTmp + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Checks the required fields in order and stops at the first empty one, showing an error and
    ''' focusing that control so only one problem is reported at a time.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxGCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอก GCODE")
            TbxGCode.Focus()
            Return False
        ElseIf tbxGNAME.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอก GNAME")
            tbxGNAME.Focus()
            Return False
        ElseIf tbxGPOSITION.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอก GPOSITION")
            tbxGPOSITION.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Blank optional texts go to the procedure as DBNull rather than empty strings, and the
    ''' transaction is committed only after the procedure call returns without error.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim objTran As SqlClient.SqlTransaction
            Dim objcmd As SqlClient.SqlCommand
            objTran = sqlconn.BeginTransaction

            objcmd = sqlconn.CreateCommand
            objcmd.Transaction = objTran

            objcmd.CommandType = CommandType.StoredProcedure
            objcmd.CommandText = "[PED00_PROC001]"
            objcmd.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
            objcmd.Parameters.AddWithValue("@P_GNAME", IIf(tbxGNAME.Text.Trim = "", DBNull.Value, tbxGNAME.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_GPOSITION", IIf(tbxGPOSITION.Text.Trim = "", DBNull.Value, tbxGPOSITION.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_GNAME_ENG", IIf(tbxGNAME_ENG.Text.Trim = "", DBNull.Value, tbxGNAME_ENG.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_GPOSIT_ENG", IIf(tbxGPOSITION_ENG.Text.Trim = "", DBNull.Value, tbxGPOSITION_ENG.Text.Trim))
            ' The audit user comes from the login setting, not from the read-only user box on the
            ' form.
            objcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()

            objTran.Commit()

            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Deletion is left to the stored procedure with no confirmation prompt, so any caller must ask
    ''' the user first if that is wanted.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim objcmd As SqlClient.SqlCommand
            objcmd = sqlconn.CreateCommand
            objcmd.CommandType = CommandType.StoredProcedure
            objcmd.CommandText = "[PED00_PROC002]"
            objcmd.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
            objcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sends the same two parameters as DeleteData to a different procedure; its message reports
    ''' the record as recovered.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim objcmd As SqlClient.SqlCommand
            objcmd = sqlconn.CreateCommand
            objcmd.CommandType = CommandType.StoredProcedure
            objcmd.CommandText = "[PED00_PROC003]"
            objcmd.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
            objcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Acts only while the grid has input focus, so focus changes caused from code or other
        ' controls do not overwrite the detail boxes.
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                TbxGCode.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString()
                tbxGNAME.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString()
                tbxGNAME_ENG.Text = GridView1.GetFocusedRowCellValue("GNAME_ENG").ToString()
                tbxGPOSITION.Text = GridView1.GetFocusedRowCellValue("GPOSITION").ToString()
                tbxGPOSITION_ENG.Text = GridView1.GetFocusedRowCellValue("GPOSIT_ENG").ToString()
                tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString()
                tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_TIME").ToString()
                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)
            End If
        End If
    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            ' An invalid handle means no row is focused; reading cells then would give nothing to
            ' copy.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                TbxGCode.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString()
                tbxGNAME.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString()
                tbxGNAME_ENG.Text = GridView1.GetFocusedRowCellValue("GNAME_ENG").ToString()
                tbxGPOSITION.Text = GridView1.GetFocusedRowCellValue("GPOSITION").ToString()
                tbxGPOSITION_ENG.Text = GridView1.GetFocusedRowCellValue("GPOSIT_ENG").ToString()
                tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString()
                tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_TIME").ToString()
                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)
            End If
        End If
    End Sub
    Private Sub PED00_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on when the form closes.
        My.Forms.mainMenu.mnuPED00.Enabled = True
    End Sub

    Private Sub PED00_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl and LoadTable, since both use
        ' sqlconn.
        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())
        TbxGCode.InitControl(sqlconn, "GCODE", "PS_DEPARTMENT")
        Call clearData()
        TbxGCode.Text = ""
        LoadTable()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call clearData()
        TbxGCode.Text = ""
    End Sub

    ''' <summary>
    ''' Runs the same steps as the Leave handler: blank out the details, then load only a non-empty
    ''' code of at most four characters.
    ''' </summary>
    Private Sub TbxGCODE_KeyChange(ByVal key As String) Handles TbxGCode.KeyChange
        Call clearData()
        If TbxGCode.Text.Trim = "" Then
            Exit Sub
        End If
        ' Length is measured before trimming, so "ABCD " with a trailing space counts as five
        ' characters and is rejected.
        If TbxGCode.Text.Length > 4 Then
            MessageBox.Show("กรอกได้ไม่เกิน 4 ตัวอักษร")
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub TbxGCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        Call clearData()
        If TbxGCode.Text.Trim = "" Then
            Exit Sub
        End If
        If TbxGCode.Text.Length > 4 Then
            MessageBox.Show("กรอกได้ไม่เกิน 4 ตัวอักษร")
        Else
            LoadDetail()
        End If
    End Sub
End Class
