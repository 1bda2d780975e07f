' Validates grid cells and runs note-level actions for a purchase note form whose lines are kept
' in DataTable1 and edited through GridView1. The validating handler picks its checks by the
' focused column. It looks up account codes, purchase orders and departments through the shared
' sqlconn connection, which each lookup opens and closes in its own Try block, and it copies order
' details into the edited row. DataTable1 events keep ITEM numbering in step with added and
' deleted rows. Leaving the note number field loads an existing note or starts a new one, and the
' buttons save, clear or delete it, resetting TbxLAST_NO, which the sequence check on TbxPS_NO
' compares against.
Partial Public Class PSP08
    Inherits System.Windows.Forms.Form

    Private Sub GridView1_ValidatingEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        '--- Declare Datarow ---
        Dim _dr As DataRow = Nothing

        ' The new-item row has no data-source index yet, so its row comes from GetDataRow. Other
        ' rows are mapped from the row handle to their position in DataTable1 so that, when the
        ' grid is sorted or filtered, the row written below is the one being edited.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            _dr = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Else
            _dr = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("ACODE") Then
            '--- Validate Accode ---
            If e.Value.ToString = "" Then
                e.Valid = True
                _dr.Item("ANAME") = ""
                Exit Sub
            Else
                Try
                    sqlconn.Open()
                    Dim sql As String = "select ACODE, ANAME from PS_ACCCODE where ACODE = @ACODE"
                    Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                    With sqlcmd
                        .CommandText = sql
                        .Parameters.AddWithValue("@ACODE", e.Value.ToString)
                    End With
                    Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
                    If dr.Read = True Then
                        ' The code is replaced with the trimmed value stored in PS_ACCCODE, so the
                        ' cell keeps the database form of the code, and the matching name is
                        ' written into the same row.
                        e.Value = dr.Item("ACODE").ToString.Trim
                        _dr.Item("ANAME") = dr.Item("ANAME").ToString.Trim
                        e.Valid = True
                    Else
                        ' When no account matches, the name is blanked and the edit is refused
                        ' with the error text shown in the grid.
                        e.ErrorText = "ไม่มีรหัส บ/ช นี้"
                        _dr.Item("ANAME") = ""
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("PQTY") Then
            ' Both account types refuse a negative quantity. The PQTY block further down runs
            ' after this one and adds its own checks.
            If rdoAcType.SelectedIndex = 0 And Val(e.Value.ToString) < 0 Then
                e.ErrorText = "จำนวนห้ามติดลบ"
                e.Valid = False
            ElseIf rdoAcType.SelectedIndex = 1 And Val(e.Value.ToString) < 0 Then
                e.ErrorText = "จำนวนห้ามติดลบ"
                e.Valid = False
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("PPRC") Then
            ' Type 0 accepts only a zero or negative price and type 1 only a zero or positive one.
            ' Val reads non-numeric text as 0, so such text passes both branches.
            If rdoAcType.SelectedIndex = 0 And Val(e.Value.ToString) > 0 Then
                e.ErrorText = "เป็นใบลดหนี้ต้องกรอกเป็นค่าติดลบ"
                e.Valid = False
            ElseIf rdoAcType.SelectedIndex = 1 And Val(e.Value.ToString) < 0 Then
                e.ErrorText = "เป็นใบเพิ่มหนี้ต้องกรอกมากกว่า 0"
                e.Valid = False
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("BAMT") Then
            If rdoAcType.SelectedIndex = 0 And Val(e.Value.ToString) > 0 Then
                e.ErrorText = "เป็นใบลดหนี้ต้องกรอกเป็นค่าติดลบ"
                e.Valid = False
            ElseIf rdoAcType.SelectedIndex = 1 And Val(e.Value.ToString) < 0 Then
                e.ErrorText = "เป็นใบเพิ่มหนี้ต้องกรอกมากกว่า 0"
                e.Valid = False
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("PO_NO") Then
            '--- Validate PO_NO ---
            If e.Value.ToString = "" Then '--- วาง PO_NO เป็นค่าว่าง ---
                '--- Empty record ---
                _dr.Item("OGCODE") = System.DBNull.Value
                _dr.Item("ONAME") = System.DBNull.Value
                _dr.Item("OSIZE") = System.DBNull.Value
                _dr.Item("OUNIT") = System.DBNull.Value
                _dr.Item("OQTY") = System.DBNull.Value
                _dr.Item("RCV_QTY") = System.DBNull.Value

                e.Valid = True
                Exit Sub
            Else
                Try
                    sqlconn.Open()
                    Dim sql_1 As String
                    Dim sql_2 As String
                    Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                    With sqlcmd

                        ' The entered value is a PO number, one separator character, then a
                        ' one-character item. With the VAT flag set, "ABCDEFGHI-3" gives PO_NO
                        ' "ABCDEFGHI" and ITEM "3". Without it, the PO part is 11 characters and
                        ' the item is character 13.
                        sql_1 = " select PO_NO, ITEM, PS_CODE, VCODE, PQTY, RCV_QTY " & _
                                " from PS_PURCHASE_ORDER " & _
                                " where PO_NO = SUBSTRING(@PO,1,9) " & _
                                "   and ITEM = SUBSTRING(@PO,11,1) "
                        sql_2 = " select PO_NO, ITEM, PS_CODE, VCODE, PQTY, RCV_QTY " & _
                                " from PS_PURCHASE_ORDER " & _
                                " where PO_NO = SUBSTRING(@PO,1,11) " & _
                                "   and ITEM = SUBSTRING(@PO,13,1) "

                        .CommandText = IIf(chkVAT_FLAG.Checked = True, sql_1, sql_2)
                        .Parameters.AddWithValue("@PO", e.Value.ToString)
                    End With
                    Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
                    If dr.Read = True Then '--- วาง PO_NO ถูกต้อง ---
                        ' The cell is rewritten as PO_NO-ITEM from the database. That matches the
                        ' layout the SUBSTRING offsets expect and the form the duplicate scan
                        ' compares.
                        e.Value = dr.Item("PO_NO").ToString & "-" & dr.Item("ITEM").ToString
                        e.Valid = True
                    Else '--- วาง PO_NO ไม่ถูกต้อง ---
                        e.ErrorText = "ไม่มี ใบสั่งซื้อนี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            End If

            '--- Check Duplicated PO Before Validated ---
            For Each dr As DataRow In DataTable1.Rows
                ' The row being edited and rows with no PO are skipped, so a line can keep its own
                ' PO, and blank lines never count as duplicates.
                If Not dr Is _dr And Not dr.Item("PO_NO").ToString = "" Then
                    If dr.Item("PO_NO").ToString = e.Value.ToString Then
                        e.ErrorText = "กรอกเลขที่ P/O ซ้ำ"
                        e.Valid = False
                        Exit Sub
                    End If
                End If
            Next

            '--- Get Data From PS_PURCHASE_ORDER ---
            Try
                sqlconn.Open()
                Dim sql_1 As String
                Dim sql_2 As String
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                With sqlcmd

                    sql_1 = " select PO_NO, ITEM, PS_CODE, GCODE, PNAME, PSIZE, PUNIT , VCODE, PQTY, RCV_QTY " & _
                            " from PS_PURCHASE_ORDER " & _
                            " where PO_NO = SUBSTRING(@PO,1,9) " & _
                            "   and ITEM = SUBSTRING(@PO,11,1) "
                    sql_2 = " select PO_NO, ITEM, PS_CODE, GCODE, PNAME, PSIZE, PUNIT , VCODE, PQTY, RCV_QTY " & _
                            " from PS_PURCHASE_ORDER " & _
                            " where PO_NO = SUBSTRING(@PO,1,11) " & _
                            "   and ITEM = SUBSTRING(@PO,13,1) "

                    .CommandText = IIf(chkVAT_FLAG.Checked = True, sql_1, sql_2)
                    .Parameters.AddWithValue("@PO", e.Value.ToString)
                End With
                Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
                If dr.Read = True Then
                    ' The order must belong to the vendor in TbxVCODE. Its purchase type must
                    ' match CboPS_CODE unless the combo holds "NR". This line's quantity plus what
                    ' was already received must stay within the ordered quantity.
                    If Not TbxVCODE.Text.Trim = dr.Item("VCODE").ToString Then
                        e.ErrorText = "สั่งซื้อร้านไม่ตรงกัน"
                        e.Valid = False
                    ElseIf Not CboPS_CODE.Text = "NR" And Not CboPS_CODE.Text = dr.Item("PS_CODE").ToString Then
                        e.ErrorText = "ประเภทซื้อไม่ตรงกัน"
                        e.Valid = False
                    ElseIf Val(_dr.Item("PQTY").ToString) + Val(dr.Item("RCV_QTY").ToString) > Val(dr.Item("PQTY").ToString) Then
                        e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                        e.Valid = False
                    Else
                        ' Order details are stored as strings in the O* columns and RCV_QTY. The
                        ' later PQTY checks read OQTY and RCV_QTY from these columns.
                        _dr.Item("OGCODE") = dr.Item("GCODE").ToString
                        _dr.Item("ONAME") = dr.Item("PNAME").ToString
                        _dr.Item("OSIZE") = dr.Item("PSIZE").ToString
                        _dr.Item("OUNIT") = dr.Item("PUNIT").ToString
                        _dr.Item("OQTY") = dr.Item("PQTY").ToString
                        _dr.Item("RCV_QTY") = dr.Item("RCV_QTY").ToString
                        e.Valid = True
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                e.Valid = False
            Finally
                sqlconn.Close()
            End Try


        End If

        If GridView1.FocusedColumn Is GridView1.Columns("GCODE") Then
            '--- Validate Department ---
            If e.Value.ToString = "" Then '--- วาง GCODE เป็นค่าว่าง ---
                e.Valid = True
                Exit Sub
            Else
                Try
                    sqlconn.Open()
                    ' Only departments whose CANCEL_FLAG is null are accepted.
                    Dim sql As String = "select GCODE, GNAME from PS_DEPARTMENT where CANCEL_FLAG is null and GCODE = @GCODE"
                    Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                    With sqlcmd
                        .CommandText = sql
                        .Parameters.AddWithValue("@GCODE", e.Value.ToString)
                    End With
                    Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
                    If dr.Read = True Then '--- วาง GCODE ถูกต้อง ---
                        e.Value = dr.Item("GCODE").ToString
                        e.Valid = True
                    Else '--- วาง GCODE ไม่ถูกต้อง ---
                        e.ErrorText = "ไม่มีรหัสหน่วยงานนี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("PQTY") Then
            '--- Validate PQTY ---
            If e.Value.ToString = "" Then '--- วาง PQTY เป็นค่าว่าง ---
                ' An empty quantity becomes 1 and is accepted at once, skipping the order checks
                ' below.
                e.Value = 1
                e.Valid = True
                Exit Sub
            Else
                ' A zero quantity sets the error, but the checks below still run. They only set
                ' e.Valid to False, so they can never accept it again.
                If e.Value = 0 Then
                    e.ErrorText = "ห้ามมีค่าน้อยกว่า 1"
                    e.Valid = False
                End If

                ' For a line already saved on this note, the quantity saved in PS_PURCHASE_ITEM is
                ' already part of RCV_QTY. It is taken out before the total is compared with the
                ' ordered quantity.
                If _dr.Item("OLD_RECORD").ToString = "*" Then '--- ถ้าเป็น OLD_RECORD ---
                    Try
                        sqlconn.Open()
                        Dim sql As String = "select PO_NO, ITEM, PQTY from PS_PURCHASE_ITEM where PO_NO = @PO_NO and PS_NO = @PS_NO"
                        Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                        With sqlcmd
                            .CommandText = sql
                            .Parameters.AddWithValue("@PO_NO", _dr.Item("PO_NO").ToString)
                            .Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
                        End With
                        Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
                        If dr.Read = True Then
                            ' For example, a new quantity of 7, a saved quantity of 4 and 8
                            ' received give 7 - 4 + 8 = 11. That is more than an OQTY of 10, so
                            ' the edit is refused.
                            If Val(e.Value.ToString) - Val(dr.Item("PQTY").ToString) + Val(_dr.Item("RCV_QTY").ToString) > Val(_dr.Item("OQTY").ToString) Then
                                e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                                e.Valid = False
                            End If
                        Else
                            ' When no saved line matches this PO and note, the ordered-quantity
                            ' check is skipped and the earlier checks decide.
                        End If
                    Catch ex As Exception
                        ' An error here only shows the message. e.Valid keeps whatever the earlier
                        ' checks set.
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                Else
                    ' For a line that is not yet saved, the new quantity plus RCV_QTY must stay
                    ' within OQTY. The check applies only when the line has a PO number.
                    If Val(e.Value.ToString) + Val(_dr.Item("RCV_QTY").ToString) > Val(_dr.Item("OQTY").ToString) And Not _dr.Item("PO_NO").ToString = "" Then
                        e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                        e.Valid = False
                    End If
                End If
            End If

        End If
    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' After a delete, ITEM is passed to RearrangeItem. AcceptChanges then commits every
        ' pending change in DataTable1, which removes the deleted row from the table and marks all
        ' remaining rows as unchanged.
        RearrangeItem(DataTable1, "ITEM")
        DataTable1.AcceptChanges()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' Each new row takes the next item number. If FindMaxItem returns 3, the new row gets ITEM
        ' 4.
        e.Row.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub TbxPS_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave
        ' The form is cleared before the note number is checked, so data from the previous note is
        ' gone even when the new number is refused or empty.
        ClearControl()
        If Not TbxPS_NO.Text = "" Then
            ' Characters 8-9 of the note number are its running number. It may be at most one
            ' above the last number: after 05, 06 is allowed and 07 is refused. Both texts must be
            ' at least 9 characters long for the check to run.
            If TbxPS_NO.Text.Length >= 9 AndAlso TbxLAST_NO.Text.Length >= 9 AndAlso Val(TbxPS_NO.Text.Substring(7, 2)) > Val(TbxLAST_NO.Text.Substring(7, 2)) + 1 Then '--- กรอกต้องเรียงลำดับ ---
                MsgBox("ต้องกรอกตามลำดับ")
                TbxPS_NO.Focus()

                ' An out-of-order number returns focus to the field and stops here, so nothing is
                ' loaded and no VAT number is issued.
                Exit Sub
            End If
            ' LoadHeader returning True means the note already exists, and its lines are then
            ' loaded. Otherwise the note is new and a fresh VAT number is filled in.
            If LoadHeader() = True Then '--- PS_NO เป็นของเก่า ---
                LoadDetail()
            Else '--- PS_NO ใหม่ ---
                TbxVAT_NO.Text = GetNewVATNo()
            End If
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Saving runs only when ValidateSave passes. The note is then reloaded from the database
        ' so that the form shows what was stored, and TbxLAST_NO is refreshed for the next
        ' sequence check.
        If ValidateSave() = True Then
            SaveData()
            LoadHeader()
            LoadDetail()

            '--- Set TbxLAST_NO enventry ---
            TbxLAST_NO.Text = GetLastPSNo()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' Clearing also empties TbxLAST_NO. With it empty, the sequence check on leaving TbxPS_NO
        ' is skipped, because it needs both texts to be at least 9 characters.
        ClearControl()
        '--- Clear Last PS_NO And Current PS_NO ---
        TbxLAST_NO.Text = ""
        TbxPS_NO.Text = ""
        TbxDate.Focus()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The note is deleted only after the user answers Yes, and the form is then reset in the
        ' same way as the Clear button.
        If MessageBox.Show("ต้องการยกเลิกข้อมูล " & " " & TbxPS_NO.Text.Trim & " " & "หรือไม่?", "Warning!", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            '--- Delete ---
            DeleteData()
            '--- Clear Control ---
            ClearControl()
            '--- Clear Last PS_NO And Current PS_NO ---
            TbxLAST_NO.Text = ""
            TbxPS_NO.Text = ""
            TbxDate.Focus()
        End If
    End Sub

    Private Sub TbxDO_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDO_NO.Leave
        ' Each time the DO number field is left, its text overwrites the VAT reference number.
        TbxVAT_REFNO.Text = TbxDO_NO.Text
    End Sub
End Class
