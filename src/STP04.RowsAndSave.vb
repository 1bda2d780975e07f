' Manages the detail lines of a withdrawal document held in DataTable1, then saves the whole
' document in one SQL transaction. Text boxes named tbxG* act as the row editor: Add appends to
' DataTable1 or switches to edit mode on a duplicate OBJECT_NO, Update writes back to the focused
' grid row, and Delete moves the selected rows into DataTable2. On save, the header is validated
' and ISDATAEXIST decides between new ("A") and existing ("U"). Each DataTable2 row is then
' removed through STP04_DELETE and each DataTable1 row is written through STP04_SAVE. Every method
' here shares the one sqlconn, and each expects it to be closed on entry.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class STP04
    Inherits System.Windows.Forms.Form

#Region "Detail"

    ''' <summary>
    ''' Checks the account code against PS_ACCCODE when focus leaves the box and blanks it when no
    ''' match is found. Blank input is skipped entirely. An exception also leaves isFound False, so
    ''' a failed lookup blanks the box the same way a missing code does. sqlConn.Open sits outside
    ''' the Try, so an already-open connection raises here rather than reaching msgErr.
    ''' </summary>
    Private Sub tbxGACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGACODE.Leave
        If tbxGACODE.Text.Trim <> "" Then
            Dim isFound As Boolean = False
            sqlconn.Open()
            Try
                Dim command As SqlClient.SqlCommand = sqlconn.CreateCommand()
                command.CommandText = "SELECT ACODE FROM PS_ACCCODE WHERE ACODE = @P_ACCODE"
                command.Parameters.AddWithValue("@P_ACCODE", tbxGACODE.Text.Trim)
                Dim dr As SqlClient.SqlDataReader = command.ExecuteReader
                If dr.Read Then
                    isFound = True
                Else
                    msgErr("ไม่พบรหัสบัญชีที่ระบุ")
                    tbxGACODE.Text = ""
                    tbxGACODE.Focus()
                End If
                dr.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            If isFound = False Then
                tbxGACODE.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns False at the first failing check and focuses that box. Val reads only the leading
    ''' numeric part, so "abc" gives 0 and is rejected, "12abc" gives 12 and passes, and a negative
    ''' quantity also passes.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If tbxGOBJECT_NO.Text.Trim = "" Then
            msgErr("กรุณากรอก Object No.")
            tbxGOBJECT_NO.Focus()
            Return False
        End If
        If tbxGQTY.Text.Trim = "" Or Val(tbxGQTY.Text.Trim) = 0 Then
            msgErr("กรอกเป็น 0 ไม่ได้")
            tbxGQTY.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnGAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGAdd.Click
        If ValidateRow() = False Then Exit Sub

        ' The capacity check comes before the duplicate check, so a full table refuses even an
        ' OBJECT_NO that is already listed.
        If DataTable1.Rows.Count >= MAXITEM Then
            MsgBox("Maximum Item is " & MAXITEM)
            Exit Sub
        End If

        ' Compares trimmed OBJECT_NO values. On a match, nothing is added: that row is loaded into
        ' the editor and the form switches to update mode.
        For _iRow As Integer = 0 To DataTable1.Rows.Count - 1
            Dim _item As String = DataTable1.Rows(_iRow)("OBJECT_NO").ToString.Trim

            If _item = tbxGOBJECT_NO.Text.Trim Then
                MessageBox.Show("เลขที่วัสดุนี้กรอกซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' GetRowHandle turns the DataTable index into a grid handle. The grid is not
                ' focused here, so the FocusedRowChanged handler skips its own loading, and the
                ' fields are filled below instead.
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(_iRow)

                tbxGITEM.Text = DataTable1.Rows(_iRow)("ITEM").ToString
                tbxGOBJECT_NO.Text = DataTable1.Rows(_iRow)("OBJECT_NO").ToString
                tbxGPCODE.Text = DataTable1.Rows(_iRow)("PCODE").ToString
                tbxGPNAME.Text = DataTable1.Rows(_iRow)("PNAME").ToString
                tbxGPSIZE.Text = DataTable1.Rows(_iRow)("PSIZE").ToString
                tbxGREMAIN.Text = DataTable1.Rows(_iRow)("REMAIN_QTY").ToString
                tbxGQTY.Text = DataTable1.Rows(_iRow)("ISSUE_QTY").ToString
                tbxGACODE.Text = DataTable1.Rows(_iRow)("ISSUE_ACODE").ToString
                tbxGRQTY.Text = DataTable1.Rows(_iRow)("RQTY").ToString

                ' OBJECT_NO is locked while editing so the duplicate key cannot be changed; Update
                ' and Clear unlock it.
                tbxGOBJECT_NO.Enabled = False

                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                BtnGDelete.Visible = True
                Exit Sub
            End If
        Next

        Try
            Dim drow As DataRow = DataTable1.NewRow()
            ' ITEM is one more than what FindMaxItem returns for the ITEM column of the current
            ' rows. RECORD_NO is not set here, so a new row carries whatever the column holds by
            ' default into STP04_SAVE.
            drow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            drow("OBJECT_NO") = tbxGOBJECT_NO.Text
            drow("PCODE") = tbxGPCODE.Text
            drow("PNAME") = tbxGPNAME.Text
            drow("PSIZE") = tbxGPSIZE.Text
            drow("REMAIN_QTY") = tbxGREMAIN.EditValue
            drow("ISSUE_QTY") = tbxGQTY.EditValue
            drow("ISSUE_ACODE") = tbxGACODE.Text
            drow("RQTY") = tbxGRQTY.EditValue
            drow("PPRC") = TbxPPRC.EditValue

            DataTable1.Rows.Add(drow)
            tbxGOBJECT_NO.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs even when adding the row threw, so the editor is cleared either way.
        clearGData()
        tbxGITEM.Focus()
    End Sub

    Private Sub BtnGUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click
        If ValidateRow() = False Then Exit Sub

        ' Without a focused row nothing is written, but the editor is still cleared below.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the visible handle back to the DataTable index, which
            ' differs from the handle once the grid is sorted or filtered.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                ' ITEM is taken from the editor box, so whatever the user typed there overwrites
                ' the row's number.
                .Item("ITEM") = tbxGITEM.EditValue
                .Item("OBJECT_NO") = tbxGOBJECT_NO.Text
                .Item("PCODE") = tbxGPCODE.Text
                .Item("PNAME") = tbxGPNAME.Text
                .Item("PSIZE") = tbxGPSIZE.Text
                .Item("REMAIN_QTY") = tbxGREMAIN.EditValue
                .Item("ISSUE_QTY") = tbxGQTY.EditValue
                .Item("ISSUE_ACODE") = tbxGACODE.Text
                .Item("RQTY") = tbxGRQTY.EditValue
                .Item("PPRC") = TbxPPRC.EditValue
            End With

            BtnGUpdate.Visible = False
            btnGAdd.Visible = True
            BtnGDelete.Visible = False

            tbxGOBJECT_NO.Enabled = True
        End If

        clearGData()
        tbxGITEM.Focus()
    End Sub

    Private Sub btnGDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGDelete.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim delConfirm As Boolean = False
            ' Nothing is removed unless the user answers Yes. RearrangeItem below still runs when
            ' the answer is No.
            delConfirm = msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes
            If (delConfirm) Then
                Dim aryDel As New ArrayList
                ' The selected handles are turned into DataRow references first and removed only
                ' in a second loop. Removing inside the first loop would shift the indices that
                ' GetDataSourceRowIndex returned for the later handles.
                Dim selectedRows() As Integer = GridView1.GetSelectedRows
                For iRow As Integer = 0 To selectedRows.Length - 1
                    Dim drv As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(selectedRows(iRow)))
                    ' A copy goes into DataTable2, which btnSAVE_Click walks to call STP04_DELETE
                    ' for each removed line.
                    DataTable2.ImportRow(drv)
                    aryDel.Add(drv)
                Next

                For Each drv As DataRow In aryDel
                    DataTable1.Rows.Remove(drv)
                Next

                GridView1.RefreshData()

                clearGData()
                tbxGOBJECT_NO.Enabled = True
            End If
            ' Called with DataTable1 and its ITEM column after every delete attempt.
            RearrangeItem(DataTable1, "ITEM")
        End If
    End Sub

    ''' <summary>
    ''' Acts only when the grid control itself has focus, so focus moves made from code leave the
    ''' editor untouched. Unlike the duplicate branch in Add, this also loads TbxPPRC.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString
                tbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGREMAIN.Text = GridView1.GetFocusedRowCellValue("REMAIN_QTY").ToString
                tbxGQTY.Text = GridView1.GetFocusedRowCellValue("ISSUE_QTY").ToString
                tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ISSUE_ACODE").ToString
                tbxGRQTY.Text = GridView1.GetFocusedRowCellValue("RQTY").ToString
                TbxPPRC.Text = GridView1.GetFocusedRowCellValue("PPRC").ToString
                tbxGOBJECT_NO.Enabled = False

                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                BtnGDelete.Visible = True
            Else
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                BtnGDelete.Visible = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same loading as the click handler. It covers keyboard navigation, which moves the focused
    ''' row without raising Click.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString
                tbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGREMAIN.Text = GridView1.GetFocusedRowCellValue("REMAIN_QTY").ToString
                tbxGQTY.Text = GridView1.GetFocusedRowCellValue("ISSUE_QTY").ToString
                tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ISSUE_ACODE").ToString
                tbxGRQTY.Text = GridView1.GetFocusedRowCellValue("RQTY").ToString
                TbxPPRC.Text = GridView1.GetFocusedRowCellValue("PPRC").ToString
                tbxGOBJECT_NO.Enabled = False

                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                BtnGDelete.Visible = True
            Else
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                BtnGDelete.Visible = False
            End If

        End If
    End Sub

#End Region

#Region "Save / Clear"

    ''' <summary>
    ''' Checks the header fields in a fixed order and focuses the first empty one. The period lock
    ''' is tested only after the date is known to be non-empty, with the date first converted by
    ''' ThDate2DBDate.
    ''' </summary>
    Private Function validateSave() As Boolean

        If TbxSDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันเดือนปี")
            TbxSDate.Focus()
            Return False

        ElseIf TbxEmpCode.Text.Trim = "" Then
            msgErr("กรุณากรอกผู้เบิก")
            TbxEmpCode.Focus()
            Return False

        ElseIf TbxMCCode.Text.Trim = "" Then
            msgErr("กรุณากรอกสถานที่ที่เบิกไปใช้")
            TbxMCCode.Focus()
            Return False

        ElseIf TbxGCode.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสหน่วยงาน")
            TbxGCode.Focus()
            Return False

        ElseIf IsYearMonthLock_Store(ThDate2DBDate(TbxSDate.Text.Trim)) Then
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxSDate.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when PS_WITHDRAW already has this REFNO in the year of the entered date with
    ''' ISSUE_TYPE '1', and "A" when it does not. On any exception it shows the message and returns
    ''' the empty initial value. The year is the first four characters of the ThDate2DBDate result.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim stat As String = ""
        Try
            sqlconn.Open()
            Dim command As SqlCommand = sqlconn.CreateCommand()
            command.CommandText = " SELECT DISTINCT W.[YEAR], W.[REFNO] FROM [PS_WITHDRAW] W " & _
                                  " WHERE W.[YEAR] = @YEAR AND W.[REFNO]= @REFNO AND W.ISSUE_TYPE = '1' "
            command.Parameters.AddWithValue("@YEAR", ThDate2DBDate(TbxSDate.Text).Substring(0, 4))
            command.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim dr As SqlDataReader = command.ExecuteReader
            If dr.Read Then
                stat = "U"
            Else
                stat = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return stat
    End Function

    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        If validateSave() = False Then Exit Sub

        Dim isSuccess As Boolean = False
        Dim _refno As String = ""
        Dim _refno1 As String = ""
        Dim _FLAG As String = ""
        Dim _isAllFound As Boolean = False
        Dim _stockqty As Double = 0

        ' The date text is read by position: characters 0-1 give the day, 3-4 the month and 6-9
        ' the year. Text in any other layout either throws here, outside the Try, or yields wrong
        ' parts.
        Dim _month As Integer = CInt(TbxSDate.Text.Trim.Substring(3, 2))
        Dim _year As Integer = CInt(TbxSDate.Text.Trim.Substring(6, 4))
        Dim _date As Integer = CInt(TbxSDate.Text.Trim.Substring(0, 2))

        ' ISDATAEXIST can run twice, once per ElseIf, each time opening and closing sqlconn. If
        ' both calls return "" after an error, _FLAG stays empty: no sequence is generated, and
        ' the rows are saved under TbxRefNo as typed.
        If TbxRefNo.Text.Trim = "" Then
            _FLAG = "A"
        ElseIf ISDATAEXIST() = "A" Then
            _FLAG = "A"
        ElseIf ISDATAEXIST() = "U" Then
            _FLAG = "U"
        End If

        ' ISDATAEXIST opens and closes the same sqlconn, so it has to run before this Open, not
        ' inside the transaction.
        ' Every command below must carry this transaction; SqlClient rejects a command on a
        ' connection with a pending local transaction unless the command is enlisted in it.
        Dim tx As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            tx = sqlconn.BeginTransaction
            ' Only new documents get a number from STP04_GEN_SEQUENCE. The same day, month, year
            ' and issue type "1" are passed again to STP04_SAVE.
            If _FLAG = "A" Then
                '######################### Create DISBURSEMENT REFNO
                Dim cmd_act As SqlClient.SqlCommand = sqlconn.CreateCommand()
                cmd_act.Transaction = tx
                cmd_act.Connection = sqlconn
                cmd_act.CommandType = CommandType.StoredProcedure
                cmd_act.CommandText = "[STP04_GEN_SEQUENCE]"
                cmd_act.Parameters.AddWithValue("@P_DATE", _date)
                cmd_act.Parameters.AddWithValue("@P_MONTH", _month)
                cmd_act.Parameters.AddWithValue("@P_YEAR", _year)
                cmd_act.Parameters.AddWithValue("@P_ISSUE_TYPE", "1")
                cmd_act.Parameters.Add("@O_REFNO", SqlDbType.VarChar, 255)
                cmd_act.Parameters("@O_REFNO").Direction = ParameterDirection.Output

                cmd_act.ExecuteNonQuery()
                _refno = cmd_act.Parameters("@O_REFNO").Value
            End If        'End cmd_act

            ' Lines removed through btnGDelete_Click are deleted first, inside the same
            ' transaction. Empty ITEM or OBJECT_NO values are sent as DBNull. The reference used
            ' is TbxRefNo, not a newly generated number.
            For Each drv As DataRow In DataTable2.Rows
                Dim cmd_h As SqlClient.SqlCommand = sqlconn.CreateCommand()
                cmd_h.Transaction = tx
                cmd_h.Connection = sqlconn
                cmd_h.CommandType = CommandType.StoredProcedure
                cmd_h.CommandText = "[STP04_DELETE]"
                cmd_h.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                cmd_h.Parameters.AddWithValue("@P_YEAR", _year)
                cmd_h.Parameters.AddWithValue("@P_ITEM", IIf(drv("ITEM").ToString.Trim = "", DBNull.Value, drv("ITEM").ToString.Trim))
                cmd_h.Parameters.AddWithValue("@P_OBJECT_NO", IIf(drv("OBJECT_NO").ToString.Trim = "", DBNull.Value, drv("OBJECT_NO").ToString.Trim))
                cmd_h.Parameters.AddWithValue("@P_ISSUE_DATE", ThDate2DBDate(TbxSDate.Text.Trim))
                cmd_h.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                cmd_h.ExecuteNonQuery()
            Next

            ' One command is built once; per row, only the parameters without values set here are
            ' refilled in the loop below. A new document uses the generated _refno, and an
            ' existing one uses TbxRefNo.
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            cmd.Transaction = tx
            cmd.Connection = sqlconn
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STP04_SAVE]"
            cmd.Parameters.AddWithValue("@P_REFNO", IIf(_FLAG = "A", _refno, TbxRefNo.Text.Trim))
            cmd.Parameters.AddWithValue("@P_ISSUE_DATE", ThDate2DBDate(TbxSDate.Text.Trim))
            cmd.Parameters.Add("@P_PCODE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_RECORD_NO", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_OBJECT_NO", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@P_EMPLOYEE", IIf(TbxEmpCode.Text.Trim = "", DBNull.Value, TbxEmpCode.Text.Trim))
            cmd.Parameters.AddWithValue("@P_GCODE", IIf(TbxGCode.Text.Trim = "", DBNull.Value, TbxGCode.Text.Trim))
            cmd.Parameters.Add("@P_ISSUE_QTY", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_OBJECT_PRC", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@P_SEC_FLAG", "*")

            ' The flag is "*" when the box is checked and DBNull otherwise.
            cmd.Parameters.AddWithValue("@P_SUBMAKER_FLAG", IIf(ChkSubmakerFlag.Checked = False, DBNull.Value, "*"))

            cmd.Parameters.Add("@P_ACODE", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@P_ISSUE_TYPE", "1")
            cmd.Parameters.AddWithValue("@P_MONTH", _month)
            cmd.Parameters.AddWithValue("@P_YEAR", _year)
            cmd.Parameters.AddWithValue("@P_MCCODE", IIf(TbxMCCode.Text.Trim = "", DBNull.Value, TbxMCCode.Text.Trim))
            cmd.Parameters.AddWithValue("@P_STF_TYPE", STF_TYPE)
            cmd.Parameters.AddWithValue("@P_JOB_NO", IIf(TbxJobNo.Text.Trim = "", DBNull.Value, TbxJobNo.Text.Trim))
            cmd.Parameters.Add("@P_REMAIN", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            'OUTPUT

            cmd.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            cmd.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output

            ' One STP04_SAVE call runs per DataTable1 row. Any failure jumps to the Catch, and the
            ' rollback there undoes every delete, save and sequence call made in this transaction.
            For Each drv As DataRow In DataTable1.Rows
                cmd.Parameters("@P_PCODE").Value = drv("PCODE")
                cmd.Parameters("@P_ITEM").Value = drv("ITEM")
                cmd.Parameters("@P_RECORD_NO").Value = drv("RECORD_NO")
                cmd.Parameters("@P_OBJECT_NO").Value = drv("OBJECT_NO")
                cmd.Parameters("@P_ISSUE_QTY").Value = drv("ISSUE_QTY")
                cmd.Parameters("@P_OBJECT_PRC").Value = drv("PPRC")
                cmd.Parameters("@P_ACODE").Value = drv("ISSUE_ACODE")

                cmd.Parameters("@P_REMAIN").Value = drv("REMAIN_QTY")
                cmd.ExecuteNonQuery()
                ' Each call overwrites _refno1, so the reference shown after saving comes from the
                ' last row. With no rows it stays "".
                _refno1 = cmd.Parameters("@OUT_REF_NO").Value
            Next


            tx.Commit()
            isSuccess = True
        Catch ex As Exception
            If tx IsNot Nothing Then tx.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The form is reset only after a commit. After a rollback, the grid and DataTable2 keep
        ' their contents so the user can retry.
        If isSuccess = True Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
            TbxRefNo.Text = _refno1
            clearData()
            clearGData()
            DataTable1.Clear()
            getReceiveData()
            getLastNo()

        End If
    End Sub

    ''' <summary>
    ''' Returns the form to its empty add state. OBJECT_NO is unlocked because choosing a grid row
    ''' or hitting a duplicate disables it.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        clearGData()
        DataTable1.Clear()
        getLastNo()
        TbxRefNo.Text = ""
        tbxGOBJECT_NO.Enabled = True
    End Sub

#End Region


End Class
