' Runs a form for withdrawing an item to an employee, returning it (optionally marked damaged or
' lost) and cancelling a withdrawal. Control starts at the employee code box, whose change or
' leave handler clears the form and reloads data. Entering an object number and pressing Enter
' looks the item up and classifies it as free, held by this employee or held by someone else,
' which decides which action buttons are enabled. Each action button runs a stored procedure over
' the shared sqlconn, opening and closing it around the call, then refreshes the form and appends
' the affected row to DataTable3 or DataTable4. Return and cancel act on the row focused in
' GridView1, read from DataTable1, so a grid row must be focused before either is clicked.
Imports System.Data.SqlClient
Partial Public Class STP07
    Inherits System.Windows.Forms.Form

#Region "Common Function"

    ''' <summary>
    ''' Fetches the completed tracking record (status not WITHDRAW or CANCEL) for one reference
    ''' number and year, limited to the employee code currently typed in TbxEmpCode. It must
    ''' therefore be called before that box is cleared. It returns only the first matching row, and
    ''' returns Nothing when there is no match or when the query fails after showing the error.
    ''' </summary>
    Private Function GetReturnItem(ByVal RefNo As String, ByVal Year As Integer) As DataRow
        GetReturnItem = Nothing
        Try
            Dim adapter As New SqlClient.SqlDataAdapter
            ' No explicit Open is needed because Fill opens a closed connection itself and closes
            ' it again afterwards.
            adapter.SelectCommand = sqlconn.CreateCommand
            ' The STATUS codes are mapped to display text, and the three date columns are
            ' formatted as dd/mm/yyyy strings with SQL Server style 103. The PS_WITHDRAW and
            ' PS_PERSON_STUFF joins are LEFT joins, so item details come back null when no
            ' matching rows exist.
            adapter.SelectCommand.CommandText = _
            " select WT.EMP_CODE, WT.REFNO, WT.[YEAR] " & _
            " 	, CASE WHEN WT.STATUS = 'RETURN' THEN 'ส่งคืนแล้ว' WHEN WT.STATUS = 'DAMAGE' THEN 'เสียหาย' WHEN WT.STATUS = 'LOSS' THEN 'สูญหาย' END STATUS " & _
            " 	, convert(varchar(10),WT.WITHDRAW_DATE,103) WITHDRAW_DATE, convert(varchar(10),WT.RETURN_DATE,103) RETURN_DATE " & _
            " 	, WT.PCODE, WT.OBJECT_NO, WT.ISSUE_NO, WT.ISSUE_ACODE, WT.SEC_FLAG, WT.CURRENT_PRC " & _
            " 	, PS.[OBJECT_NAME], PS.OBJECT_SIZE, PS.SERIAL_NO, PS.REMARK, WT.RETURN_NO, convert(varchar(10),W.REALDATE,103) REALDATE " & _
            " from PS_WITHDRAW_TRACKING WT LEFT JOIN PS_WITHDRAW W ON WT.REFNO = W.REFNO AND WT.[YEAR] = W.[YEAR] " & _
            " 	LEFT JOIN PS_PERSON_STUFF PS ON W.OBJECT_NO = PS.OBJECT_NO " & _
            " where WT.STATUS not in ('WITHDRAW','CANCEL') " & _
            "   and WT.EMP_CODE = @EMP_CODE " & _
            "   and WT.YEAR = @YEAR " & _
            "   and WT.REFNO = @REFNO "
            adapter.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpCode.Text.Trim)
            adapter.SelectCommand.Parameters.AddWithValue("@REFNO", RefNo)
            adapter.SelectCommand.Parameters.AddWithValue("@YEAR", Year)
            Dim TmpTable As New DataTable
            adapter.Fill(TmpTable)
            If TmpTable.Rows.Count > 0 Then
                GetReturnItem = TmpTable.Rows(0)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Copies a grid or query row into the detail controls and enables BtnEdit. The row must
    ''' contain every column read here, which GetReturnItem's column list and GridView1's rows
    ''' supply.
    ''' </summary>
    Private Sub LoadTableTextBox(ByVal FocusRow As DataRow)
        GTbxOBJECT_NO.Text = FocusRow("OBJECT_NO").ToString
        GTbxISSUE_NO.Text = FocusRow("ISSUE_NO").ToString
        GTbxPCODE.Text = FocusRow("PCODE").ToString
        GTbxOBJECT_NAME.Text = FocusRow("OBJECT_NAME").ToString
        GTbxOBJECT_SIZE.Text = FocusRow("OBJECT_SIZE").ToString
        ' The price is assigned through EditValue, not Text, so the raw value (including DBNull)
        ' goes to the editor unformatted.
        GTbxPRC.EditValue = FocusRow("CURRENT_PRC")
        GTbxACODE.Text = FocusRow("ISSUE_ACODE").ToString
        GTbxSERIAL_NO.Text = FocusRow("SERIAL_NO").ToString
        GTbxREMARK.Text = FocusRow("REMARK").ToString
        GTbxREALDATE.Text = FocusRow("REALDATE").ToString
        ' A SEC_FLAG of exactly "*" ticks the box; any other value, null included, leaves it
        ' unticked.
        ChkSEC_FLAG.Checked = IIf(FocusRow("SEC_FLAG").ToString = "*", True, False)
        GTbxREFNO.Text = FocusRow("REFNO").ToString
        BtnEdit.Enabled = True
    End Sub

    ''' <summary>
    ''' Checks the four required inputs in order and stops at the first empty one, focusing it. For
    ''' example, with the date filled but no employee code, only the employee-code message is shown.
    ''' </summary>
    Private Function ValidateWithdraw() As Boolean
        If TbxDate.Text = "" Then
            MsgBox("กรุณากรอก วันที่ ก่อน")
            TbxDate.Focus()
            Return False
        End If

        If TbxEmpCode.Text = "" Then
            MsgBox("กรุณากรอก รหัสผู้เบิก ก่อน")
            TbxEmpCode.Focus()
            Return False
        End If

        If GTbxOBJECT_NO.Text = "" Then
            MsgBox("กรุณากรอก เลขที่วัสดุ ก่อน")
            GTbxOBJECT_NO.Focus()
            Return False
        End If

        If GTbxREALDATE.Text = "" Then
            MsgBox("กรุณากรอก วันที่เบิกจริง ก่อน")
            GTbxREALDATE.Focus()
            Return False
        End If

        Return True
    End Function

#End Region

    ''' <summary>
    ''' Re-enables the main menu entry for this form when the form closes.
    ''' </summary>
    Private Sub STP07_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP07.Enabled = True
    End Sub

    ''' <summary>
    ''' Order matters here: the connection string is set before any loader runs against sqlconn, and
    ''' the default date is filled after ClearAll.
    ''' </summary>
    Private Sub STP07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        InitControl()
        LoadLastNo()
        ClearAll()
        ReportViewerMini1.InitReport(New STR09A_Report)
        ReportViewerMini2.InitReport(New STR11A_Report)
        TbxDate.Text = DateFunction.THDateNow()
        TbxEmpCode.Focus()

    End Sub

    ''' <summary>
    ''' Both this handler and the Leave handler below reset the form before reloading, so stale rows
    ''' from a previous employee never mix with the new ones.
    ''' </summary>
    Private Sub TbxEmpCode_KeyChange(ByVal key As String) Handles TbxEmpCode.KeyChange
        ClearAll()
        If TbxEmpCode.Text.Trim <> "" Then
            LoadData()
        End If

    End Sub

    Private Sub TbxEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEmpCode.Leave
        ClearAll()
        If TbxEmpCode.Text.Trim <> "" Then
            LoadData()
        End If
    End Sub

    ''' <summary>
    ''' On Enter, looks the typed object up in two separate queries. The first fills the item
    ''' details and refuses damaged or lost items. The second classifies ownership and enables the
    ''' matching buttons.
    ''' </summary>
    Private Sub GTbxOBJECT_NO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GTbxOBJECT_NO.KeyDown
        If e.KeyCode = Keys.Enter Then

            ' ClearTable runs before any check, so an invalid entry still leaves the detail area
            ' cleared.
            ClearTable()
            If TbxEmpCode.Text.Trim = "" Then
                MsgBox("กรุณากรอกรหัสผู้เบิกก่อน")
                TbxEmpCode.Focus()
                Exit Sub
            End If

            If GTbxOBJECT_NO.Text.Trim <> "" Then
                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT ST.[OBJECT_NO], ST.[PCODE], ST.[OBJECT_NAME], ST.[OBJECT_SIZE], ST.[CURRENT_PRC] " & _
                    " 		, P.[ACODE], ST.GCODE, ST.REMARK, ST.SERIAL_NO, st.DAMAGE_FLAG, st.LOSS_FLAG " & _
                    " FROM PS_PERSON_STUFF ST LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE " & _
                    " WHERE ST.[OBJECT_NO] = @P_OBJECT_NO "
                    cmd.Parameters.AddWithValue("@P_OBJECT_NO", GTbxOBJECT_NO.Text.Trim)
                    Dim rd As SqlDataReader = cmd.ExecuteReader
                    ' A damaged or lost item exits before the ownership query runs, so no action
                    ' button is enabled for it. The Finally block still closes the connection on
                    ' that exit.
                    If rd.Read = True Then
                        If rd("DAMAGE_FLAG").ToString.Trim = "*" Then
                            MsgBox("วัสดุนี้ชำรุด")
                            Exit Sub
                        End If
                        If rd("LOSS_FLAG").ToString.Trim = "*" Then
                            MsgBox("วัสดุนี้สูญหาย")
                            Exit Sub
                        End If
                        ' Without a matching row nothing is filled here, but the ownership query
                        ' below still runs.
                        GTbxPCODE.Text = rd("PCODE").ToString
                        GTbxOBJECT_NAME.Text = rd("OBJECT_NAME").ToString
                        GTbxOBJECT_SIZE.Text = rd("OBJECT_SIZE").ToString
                        GTbxPRC.Text = rd("CURRENT_PRC").ToString
                        GTbxACODE.Text = rd("ACODE").ToString
                        GTbxREMARK.Text = rd("REMARK").ToString
                        GTbxSERIAL_NO.Text = rd("serial_no").ToString
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    ' Returns FREE when GCODE is 1300. Otherwise it returns SELF when an open
                    ' WITHDRAW tracking row links this object to this employee, and ANOTHER when
                    ' none does. Example: a non-1300 item withdrawn by employee A and scanned
                    ' under employee B gives ANOTHER. If GCODE is null, both GCODE <> '1300' tests
                    ' are unknown, so BELONG is null and none of the branches below fire.
                    cmd.CommandText = _
                    " SELECT " & _
                    " CASE WHEN GCODE = '1300' THEN 'FREE' " & _
                    " 	 WHEN EXISTS(select W.OBJECT_NO " & _
                    " 				from PS_WITHDRAW W, PS_WITHDRAW_TRACKING T " & _
                    " 				where W.REFNO = T.REFNO and W.[YEAR] = T.[YEAR] and T.STATUS = 'WITHDRAW' " & _
                    " 	  			  and W.OBJECT_NO = @OBJECT_NO and T.EMP_CODE = @EMP_CODE) and GCODE <> '1300' THEN 'SELF' " & _
                    " 	 WHEN NOT EXISTS(select W.OBJECT_NO " & _
                    " 				from PS_WITHDRAW W, PS_WITHDRAW_TRACKING T " & _
                    " 				where W.REFNO = T.REFNO and W.[YEAR] = T.[YEAR] and T.STATUS = 'WITHDRAW' " & _
                    " 	  			  and W.OBJECT_NO = @OBJECT_NO and T.EMP_CODE = @EMP_CODE) and GCODE <> '1300' THEN 'ANOTHER' " & _
                    " END BELONG " & _
                    " from PS_PERSON_STUFF " & _
                    " where OBJECT_NO = @OBJECT_NO "
                    cmd.Parameters.AddWithValue("@EMP_CODE", TbxEmpCode.Text.Trim)
                    cmd.Parameters.AddWithValue("@OBJECT_NO", GTbxOBJECT_NO.Text.Trim)
                    Dim rd As SqlDataReader = cmd.ExecuteReader
                    If rd.Read Then
                        If rd("BELONG").ToString = "FREE" Then
                            BtnWithdraw.Enabled = True
                        ElseIf rd("BELONG").ToString = "SELF" Then
                            BtnReturn.Enabled = True
                            BtnCancelWithdraw.Enabled = True
                            ' For an item this employee already holds, the matching GridView1 row
                            ' is focused so that Return and Cancel act on it.
                            GridView1.FocusedRowHandle = FindGridRow(GridControl1, GridView1, "OBJECT_NO", GTbxOBJECT_NO.Text.Trim)
                            ' The invalid row handle is treated here as no matching row.
                            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                                ' The view handle is converted to a data-source index because
                                ' sorting or grouping in the grid can make the two differ.
                                Dim GridRow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                                GTbxISSUE_NO.Text = GridRow("ISSUE_NO").ToString
                                GTbxPCODE.Text = GridRow("PCODE").ToString
                                GTbxPRC.EditValue = GridRow("CURRENT_PRC")
                                GTbxACODE.Text = GridRow("ISSUE_ACODE").ToString
                                GTbxSERIAL_NO.Text = GridRow("SERIAL_NO").ToString
                                GTbxREMARK.Text = GridRow("REMARK").ToString
                                GTbxREALDATE.Text = GridRow("REALDATE").ToString
                                GTbxREFNO.Text = GridRow("REFNO").ToString
                                ChkSEC_FLAG.Checked = IIf(GridRow("SEC_FLAG").ToString = "*", True, False)
                            End If
                        ElseIf rd("BELONG").ToString = "ANOTHER" Then
                            MsgBox("รายการนี้มีผู้เบิกไปแล้ว")
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Withdraws the item through STP07_WITHDRAW, which returns the new reference number as an
    ''' output parameter. The form is refreshed only if the call completed without an exception.
    ''' </summary>
    Private Sub BtnWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWithdraw.Click
        If ValidateWithdraw() = False Then Exit Sub
        Dim ComSuccess As Boolean = False
        ' The object number is captured before the refresh because ClearTable may empty the detail
        ' controls.
        Dim ProcOBJnum As String = GTbxOBJECT_NO.Text.Trim
        Dim NewRefNo As String = ""
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STP07_WITHDRAW]"
            cmd.Parameters.Add("@P_REFNO", SqlDbType.VarChar, 50)
            cmd.Parameters.Item("@P_REFNO").Direction = Data.ParameterDirection.Output
            cmd.Parameters.AddWithValue("@P_ISSUE_NO", ParamText(GTbxISSUE_NO.Text))
            cmd.Parameters.AddWithValue("@P_ISSUE_DATE", ParamText(DateFunction.ThDate2DBDate(TbxDate.Text)))
            cmd.Parameters.AddWithValue("@P_PCODE", ParamText(GTbxPCODE.Text))
            cmd.Parameters.AddWithValue("@P_OBJECT_NO", ParamText(GTbxOBJECT_NO.Text))
            cmd.Parameters.AddWithValue("@P_EMPLOYEE", ParamText(TbxEmpCode.Text))
            cmd.Parameters.AddWithValue("@P_GCODE", ParamText(TbxGCode.Text))
            cmd.Parameters.AddWithValue("@P_OBJECT_PRC", ParamText(GTbxPRC.Text))
            ' The security flag is sent as "*" when ticked and as a database null otherwise,
            ' matching the "*" test used when rows are loaded back.
            cmd.Parameters.AddWithValue("@P_SEC_FLAG", IIf(ChkSEC_FLAG.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@P_ACODE", ParamText(GTbxACODE.Text))
            ' The accounting period is zero-padded, so month 3 becomes "03" and year 567 becomes
            ' "0567".
            cmd.Parameters.AddWithValue("@P_MONTH", ACC_MONTH.ToString("00"))
            cmd.Parameters.AddWithValue("@P_YEAR", ACC_YEAR.ToString("0000"))
            cmd.Parameters.AddWithValue("@P_REMARK", ParamText(GTbxREMARK.Text))
            cmd.Parameters.AddWithValue("@P_REALDATE", ParamText(DateFunction.ThDate2DBDate(GTbxREALDATE.Text)))
            cmd.Parameters.AddWithValue("@P_SERIAL_NO", ParamText(GTbxSERIAL_NO.Text))
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            NewRefNo = cmd.Parameters("@P_REFNO").Value
            ComSuccess = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If ComSuccess Then
            ClearTable()
            GTbxOBJECT_NO.Focus()
            LoadWithdraw()
            ' The new withdrawal row is appended to DataTable3 by object number, then the same
            ' object is located in GridView1 and shown in the details.
            DataTable3.ImportRow(GetWithDrawItem(ProcOBJnum))
            GridView1.FocusedRowHandle = FindGridRow(GridControl1, GridView1, "OBJECT_NO", GTbxOBJECT_NO.Text.Trim)
            LoadTableTextBox(GridView1.GetDataRow(GridView1.FocusedRowHandle))
            MsgBox("เบิกของเรียบร้อยแล้ว")
            LoadLastNo()
        End If
    End Sub

    ''' <summary>
    ''' Returns the focused withdrawal through STP07_RETURN. The refresh after the Try block runs
    ''' whether or not the procedure succeeded.
    ''' </summary>
    Private Sub BtnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturn.Click

        Dim RFNum As String = ""
        Dim YEAR As Integer = 0
        Try
            ' Reference number and year come from the focused DataTable1 row. A bad focus handle
            ' throws here and lands in the Catch block.
            Dim drGrid As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            RFNum = drGrid("REFNO").ToString
            ' The year text is converted implicitly to Integer, so a non-numeric value raises an
            ' exception that the Catch block reports.
            YEAR = drGrid("YEAR").ToString
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STP07_RETURN]"
            cmd.Parameters.AddWithValue("@P_REFNO", drGrid("REFNO").ToString)
            cmd.Parameters.AddWithValue("@P_YEAR", drGrid("YEAR").ToString)
            cmd.Parameters.AddWithValue("@P_OBJECT_NO", drGrid("OBJECT_NO").ToString)
            cmd.Parameters.AddWithValue("@P_EMPLOYEE", ParamText(TbxEmpCode.Text.Trim))
            cmd.Parameters.AddWithValue("@P_GCODE", ParamText(TbxGCode.Text.Trim))
            cmd.Parameters.AddWithValue("@P_DAMAGE_FLAG", IIf(ChkDAMAGE_FLAG.Checked = True, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@P_LOSS_FLAG", IIf(ChkLOSS_FLAG.Checked = True, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@P_RETURN_DATE", DateFunction.ThDate2DBDate(TbxDate.Text.Trim))
            ' The remark gets a damage prefix when damage is ticked, otherwise a loss prefix when
            ' loss is ticked, otherwise it is sent as null. The two checkbox handlers keep at most
            ' one of them ticked.
            cmd.Parameters.AddWithValue("@P_REMARK", IIf(ChkDAMAGE_FLAG.Checked, "ชำรุด " & GTbxREMARK.Text.Trim, IIf(ChkLOSS_FLAG.Checked, "สูญหาย " & GTbxREMARK.Text.Trim, DBNull.Value)))
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("ส่งคืนเรียบร้อยแล้ว")
            ' The flags are reset only after a successful call, so after a failure they stay
            ' ticked for a retry.
            ChkDAMAGE_FLAG.Checked = False
            ChkLOSS_FLAG.Checked = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ClearTable()
        GTbxOBJECT_NO.Text = ""
        LoadWithdraw()
        LoadHistory()
        LoadLastNo()
        GTbxLastReturnNo.Text = GetLastReturnNoEmp(TbxEmpCode.Text.Trim)
        ' The returned record is looked up while TbxEmpCode still holds the employee, because
        ' GetReturnItem filters on that box.
        DataTable4.ImportRow(GetReturnItem(RFNum, YEAR))
    End Sub

    ''' <summary>
    ''' Cancels the focused withdrawal after an OK confirmation. When the procedure succeeds, the
    ''' matching reference number is also removed from DataTable3 through GridView3.
    ''' </summary>
    Private Sub BtnCancelWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancelWithdraw.Click
        Dim RFNum As String = ""
        Dim CancelOk As Boolean = False
        If MessageBox.Show("ต้องการยกเลิกการเบิกนี้ใช่หรือไม่?", "โปรดยืนยัน", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.OK Then
            Try
                Dim drGrid As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                RFNum = drGrid("REFNO").ToString
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[STP07_CANCEL_WITHDRAW]"
                cmd.Parameters.AddWithValue("@P_REFNO", drGrid("REFNO").ToString)
                cmd.Parameters.AddWithValue("@P_YEAR", drGrid("YEAR").ToString)
                cmd.Parameters.AddWithValue("@P_OBJECT_NO", drGrid("OBJECT_NO").ToString)
                cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd.ExecuteNonQuery()
                CancelOk = True
                MsgBox("ยกเลิกการเบิกนี้เรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            LoadWithdraw()
            LoadHistory()
            LoadLastNo()
            Dim SearchRow As Integer = FindGridRow(GridControl3, GridView3, "REFNO", RFNum)
            ' Removal needs both a successful cancel and a row found by reference number, so a
            ' failed call or an unlisted reference leaves DataTable3 unchanged.
            If CancelOk AndAlso SearchRow <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                DataTable3.Rows.Remove(GridView3.GetDataRow(SearchRow))
            End If

        End If
    End Sub

    ''' <summary>
    ''' Resets the whole form and puts the current date back, since ClearAll alone does not set it.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearAll()
        TbxDate.Text = DateFunction.THDateNow()
        GTbxOBJECT_NO.Text = ""
        TbxEmpCode.Text = ""
        TbxEmpCode.Focus()
    End Sub

    ''' <summary>
    ''' Shows the clicked withdrawal and enables Return and Cancel. Clicks are ignored while the
    ''' grid's Tag is "FILLING" or no row is focused.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle And GridControl1.Tag <> "FILLING" Then
            Dim GridRow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            LoadTableTextBox(GridRow)
            BtnReturn.Enabled = True
            BtnCancelWithdraw.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This handler and the next keep damage and loss mutually exclusive: ticking one unticks the
    ''' other.
    ''' </summary>
    Private Sub ChkDAMAGE_FLAG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDAMAGE_FLAG.CheckedChanged
        If ChkDAMAGE_FLAG.Checked = True Then
            ChkLOSS_FLAG.Checked = False
        End If
    End Sub

    Private Sub ChkLOSS_FLAG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkLOSS_FLAG.CheckedChanged
        If ChkLOSS_FLAG.Checked = True Then
            ChkDAMAGE_FLAG.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' These Enter handlers move focus along a fixed chain when each box is entered: SEC_FLAG to
    ''' damage, damage to loss, and loss to the serial number box.
    ''' </summary>
    Private Sub ChkSEC_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkSEC_FLAG.Enter
        ChkDAMAGE_FLAG.Focus()
    End Sub

    Private Sub ChkDAMAGE_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDAMAGE_FLAG.Enter
        ChkLOSS_FLAG.Focus()
    End Sub

    Private Sub ChkLOSS_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkLOSS_FLAG.Enter
        GTbxSERIAL_NO.Focus()
    End Sub

End Class
