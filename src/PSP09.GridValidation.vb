' Validates each cell edit in GridView1, whose rows live in DataTable1, by checking the typed
' value against lookup tables through the form-level connection sqlconn, and handles the form's
' numbering, reload, save, clear and remark events. Each database check opens sqlconn, runs one
' query and closes it in a Finally block, so checks run one after another and never share an open
' connection. A purchase-order edit copies order details into hidden O* columns and RCV_QTY on the
' row, and the later quantity check reads those columns back. Header fields and the RdoPOST_TYPE
' choice decide which groups of controls are loaded, validated and saved.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Controls
Partial Public Class PSP09
    Inherits System.Windows.Forms.Form

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        'Validate รายละเอียด ใบรับของ

        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader
        Dim rowCurrent As DataRow

        ' The new-item row is not yet in DataTable1, so it is fetched through the view. Other rows
        ' need GetDataSourceRowIndex because a view row handle differs from the table index once
        ' the grid is sorted or filtered.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
            rowCurrent = GridView1.GetDataRow(GridView1.FocusedRowHandle)
        Else
            rowCurrent = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("ACODE") Then
            'หา รายละเอียด ของแต่ละ ACODE ผู้จำหน่าย 
            If e.Value.ToString = "" Then
                'งด validate
                e.Valid = True
            Else
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.CommandText = "select ACODE from PS_ACCCODE where ACODE = @ACODE"
                    sqlcmd.Parameters.AddWithValue("@ACODE", e.Value.ToString)
                    sqlReader = sqlcmd.ExecuteReader
                    ' A match replaces the typed text with the stored code trimmed, so the cell
                    ' holds the database spelling of the code.
                    If sqlReader.Read = True Then
                        e.Value = sqlReader("ACODE").ToString.Trim
                        e.Valid = True
                    Else
                        e.ErrorText = "ไม่มีรหัส บ/ช นี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.ErrorText = ex.Message
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try

            End If
        End If

        ' Sign rule by note type. When RdoACTYPE.EditValue is 1 any positive amount is refused,
        ' and when it is 3 any negative amount is refused, so zero passes both. Other values are
        ' not checked here, and no branch sets e.Valid to True.
        If GridView1.FocusedColumn Is GridView1.Columns("BAMT") Then
            If (RdoACTYPE.EditValue = 1) And (Val(e.Value.ToString) > 0) Then
                e.ErrorText = "เป็นใบลดหนี้ต้องกรอกเป็นค่าติดลบ"
                e.Valid = False
            ElseIf (RdoACTYPE.EditValue = 3) And (Val(e.Value.ToString) < 0) Then
                e.ErrorText = "เป็นใบเพิ่มหนี้ต้องกรอกมากกว่า 0"
                e.Valid = False
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("PO_NO") Then
            'หา รายละเอียด ของใบสั่งซื้อ
            If e.Value.ToString = "" Then 'งด validate
                ' An empty order number clears every value copied from a previous order, so the
                ' row keeps no stale description or quantities.
                rowCurrent.Item("OGCODE") = DBNull.Value
                rowCurrent.Item("ONAME") = DBNull.Value
                rowCurrent.Item("OSIZE") = DBNull.Value
                rowCurrent.Item("OUNIT") = DBNull.Value
                rowCurrent.Item("OQTY") = DBNull.Value
                rowCurrent.Item("RCV_QTY") = DBNull.Value
                e.Valid = True
            Else
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    Dim SqlHave9 As String = " select PO_NO, ITEM, PS_CODE, VCODE, PQTY, RCV_QTY  " & _
                                             " from PS_PURCHASE_ORDER  " & _
                                             " where PO_NO = SUBSTRING(@PO,1,9)    " & _
                                             " and ITEM = SUBSTRING(@PO,11,1) "
                    Dim SqlHave11 As String = " select PO_NO, ITEM, PS_CODE, VCODE, PQTY, RCV_QTY  " & _
                                              " from PS_PURCHASE_ORDER  " & _
                                              " where PO_NO = SUBSTRING(@PO,1,11)    " & _
                                              " and ITEM = SUBSTRING(@PO,13,1) "

                    ' With ChkVAT_FLAG checked the order number is the first 9 characters and the
                    ' item is the single character at position 11. For example, "ABCDEFGHI-1"
                    ' gives PO_NO "ABCDEFGHI" and ITEM "1". Unchecked, it is 11 characters with
                    ' the item at position 13.
                    sqlcmd.CommandText = IIf(Me.ChkVAT_FLAG.Checked = True, SqlHave9, SqlHave11)
                    sqlcmd.Parameters.AddWithValue("@PO", e.Value.ToString)
                    sqlReader = sqlcmd.ExecuteReader
                    If sqlReader.Read = True Then
                        ' Rewriting the value as PO_NO-ITEM makes every row store the same format,
                        ' which the duplicate scan below compares against.
                        e.Value = sqlReader("PO_NO").ToString + "-" + sqlReader("ITEM").ToString
                        e.Valid = True
                    Else
                        e.ErrorText = "ไม่มี ใบสั่งซื้อนี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try

                'ถ้า ใบสั่งซื้อ ใบนี้ ถูกเลือกแล้ว ให้แจ้งเตือน
                Dim RowX As DataRow
                ' Compares against every other row, excluding the row being edited so re-entering
                ' its own order is not a duplicate. Exit Sub skips the detail load so a duplicate
                ' order never fills the row.
                For Each RowX In DataTable1.Rows
                    If (Not RowX Is rowCurrent) And (RowX.Item("PO_NO").ToString <> "") Then
                        If RowX.Item("PO_NO").ToString = e.Value.ToString Then
                            e.ErrorText = "กรอกเลขที่ P/O ซ้ำ"
                            e.Valid = False
                            Exit Sub 'ออก กรอกเลขที่ใบสั่งซื้อซ้ำ
                        End If
                    End If
                Next

                'ถ้าเลข ใบสั่งซื้อถูกต้อง และ เป็นร้านเดียวกัน ประเภท สั่งจ่าย เหมือนกัน  และยังกรอก  จำนวน ได้ 
                'ให้เอา  ข้อมูลไปแสดง
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand

                    Dim SqlHave9 As String = " select PO_NO, ITEM, PS_CODE, GCODE, PNAME, PSIZE, PUNIT , VCODE, PQTY, RCV_QTY  " & _
                                             " from PS_PURCHASE_ORDER  " & _
                                             " where PO_NO = SUBSTRING(@PO,1,9)    " & _
                                             " and ITEM = SUBSTRING(@PO,11,1) "
                    Dim SqlHave11 As String = " select PO_NO, ITEM, PS_CODE, GCODE, PNAME, PSIZE, PUNIT , VCODE, PQTY, RCV_QTY  " & _
                                              " from PS_PURCHASE_ORDER  " & _
                                              " where PO_NO = SUBSTRING(@PO,1,11)    " & _
                                              " and ITEM = SUBSTRING(@PO,13,1) "

                    sqlcmd.CommandText = IIf(Me.ChkVAT_FLAG.Checked = True, SqlHave9, SqlHave11)
                    sqlcmd.Parameters.AddWithValue("@PO", e.Value.ToString)
                    sqlReader = sqlcmd.ExecuteReader
                    ' Checks run in order: same vendor as TbxVCODE, then same purchase type unless
                    ' CboPS_CODE is "NR", then quantity. For example, row PQTY 5 with RCV_QTY 8 on
                    ' an order of 10 gives 13 > 10 and is refused. Only when all pass are the
                    ' details copied.
                    If sqlReader.Read = True Then
                        If TbxVCODE.Text.Trim <> sqlReader("VCODE").ToString Then
                            e.ErrorText = "สั่งซื้อร้านไม่ตรงกัน"
                            e.Valid = False
                        ElseIf (CboPS_CODE.Text <> "NR") And (CboPS_CODE.Text <> sqlReader("PS_CODE").ToString) Then
                            e.ErrorText = "ประเภทซื้อไม่ตรงกัน"
                            e.Valid = False
                        ElseIf (Val(rowCurrent.Item("PQTY").ToString) + Val(sqlReader("RCV_QTY").ToString) > Val(sqlReader("PQTY").ToString)) Then
                            e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                            e.Valid = False
                        Else
                            rowCurrent.Item("OGCODE") = sqlReader("GCODE").ToString
                            rowCurrent.Item("ONAME") = sqlReader("PNAME").ToString
                            rowCurrent.Item("OSIZE") = sqlReader("PSIZE").ToString
                            rowCurrent.Item("OUNIT") = sqlReader("PUNIT").ToString
                            rowCurrent.Item("OQTY") = sqlReader("PQTY").ToString
                            rowCurrent.Item("RCV_QTY") = sqlReader("RCV_QTY").ToString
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
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("GCODE") Then
            'หา ชื่อหน่วยงาน
            If e.Value.ToString = "" Then 'งด validate
                e.Valid = True
            Else
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    ' Departments with a non-null CANCEL_FLAG do not match, so cancelled codes are
                    ' refused.
                    sqlcmd.CommandText = "select GCODE, GNAME from PS_DEPARTMENT where CANCEL_FLAG is null and GCODE = @GCODE"
                    sqlcmd.Parameters.AddWithValue("@GCODE", e.Value.ToString)
                    sqlReader = sqlcmd.ExecuteReader
                    If sqlReader.Read = True Then
                        e.Value = sqlReader("GCODE").ToString
                        e.Valid = True
                    Else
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
            ' An empty quantity becomes 1 and the remaining checks are skipped.
            If e.Value.ToString = "" Then
                e.Value = 1
                e.Valid = True
                Exit Sub
            End If

            ' Zero and negative values are refused by this test.
            If Val(e.Value.ToString) <= 0 Then
                e.ErrorText = "ห้ามมีค่าน้อยกว่า 1"
                e.Valid = False
                Exit Sub
            End If

            ' Rows marked "*" in OLD_RECORD have a saved line for this document in
            ' PS_PURCHASE_ITEM. Its stored PQTY is subtracted before RCV_QTY is added. For
            ' example, new 7, saved 5, RCV_QTY 9 and OQTY 10 gives 7 - 5 + 9 = 11 > 10, which is
            ' refused.
            If rowCurrent.Item("OLD_RECORD").ToString = "*" Then
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.CommandText = "select PO_NO, ITEM, PQTY from PS_PURCHASE_ITEM where PO_NO = @PO_NO and PS_NO = @PS_NO"
                    sqlcmd.Parameters.AddWithValue("@PO_NO", rowCurrent.Item("PO_NO").ToString)
                    sqlcmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
                    sqlReader = sqlcmd.ExecuteReader
                    If sqlReader.Read = True Then
                        ' If the query fails, the message is shown but e.Valid is left as it was.
                        If (Val(e.Value.ToString) - Val(sqlReader("PQTY").ToString) + Val(rowCurrent.Item("RCV_QTY").ToString)) > Val(rowCurrent.Item("OQTY").ToString) Then
                            e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                            e.Valid = False
                        End If
                    Else
                        e.Valid = True
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

            Else
                ' New rows without an order number have no ceiling, because the PO_NO test makes
                ' the whole condition false.
                If ((Val(e.Value.ToString) + Val(rowCurrent.Item("RCV_QTY").ToString)) > Val(rowCurrent.Item("OQTY").ToString)) And (rowCurrent.Item("PO_NO").ToString <> "") Then
                    e.ErrorText = "กรอกจำนวนเกิน ใบสั่งซื้อแล้ว"
                    e.Valid = False
                End If
            End If

        End If

    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' The table and column name are passed to RearrangeItem. AcceptChanges then removes
        ' deleted rows from DataTable1 for good, so they no longer appear with a Deleted row
        ' state.
        RearrangeItem(DataTable1, "ITEM")
        DataTable1.AcceptChanges()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' Each new row takes the next number after the current highest ITEM. For example, when the
        ' highest is 3, the new row gets 4.
        e.Row.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub TbxR_PS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxR_PS_NO.Leave
        ' Only 9-character numbers are checked. Characters 6 to 9 are the running number, which
        ' must be exactly one more than the last saved number. For example, a last number ending
        ' 0041 accepts only 0042.
        If Not (TbxR_PS_NO.Text = "") And (TbxR_PS_NO.Text.Length = 9) Then
            Dim P1 As Integer = Val(TbxR_PS_NO.Text.Substring(5, 4))    'เอาเลขเรียง 4 หลัก ที่กรอก
            Dim P2 As Integer = Val(TbxR_LAST_NO.Text.Substring(5, 4))  'เลขเรียงใบสำคัญที่บันทึกแล้ว ล่าสุด 4 หลัก
            If (P1 > P2 + 1) Or (P1 <= P2) Then
                MsgBox("ต้องกรอกตามลำดับ")
                TbxR_PS_NO.Focus()
            Else
                ' The VAT number is generated only after the sequence check passes.
                TbxR_VAT_NO.Text = GetNewVATNo()
            End If
        End If
    End Sub

    Private Sub TbxPS_NO_Del_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_NO_Del.Leave
        ' The previous header is cleared before anything is looked up, so a failed lookup leaves
        ' the fields empty.
        ClearControlG1()
        If Not (TbxPS_NO_Del.Text.Trim = "") Then
            If (IsDeleted(TbxPS_NO_Del.Text.Trim) = True) Then
                MsgBox("เลขที่นี้ได้เคยปรับปรุงโดยยกเลิกไปแล้ว")
                TbxPS_NO_Del.Focus()
                Exit Sub
            Else
                ' Index 0 loads only the header of the document. Index 1 does nothing here. Index
                ' 2 loads the header and can also copy the document's header and detail lines into
                ' the new entry.
                Select Case RdoPOST_TYPE.SelectedIndex
                    Case 0
                        If Not (LoadHeaderG1()) Then
                            MsgBox("ไม่พบเลขที่กรอกนี้")
                            TbxPS_NO_Del.Focus()
                        End If
                    Case 1
                    Case 2
                        If (LoadHeaderG1) Then
                            Dim Dlg As DialogResult
                            Dlg = MessageBox.Show("ต้องการเรียกข้อมูลเก่ามาใส่ในรายการใหม่หรือไม่?", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            If Dlg = Windows.Forms.DialogResult.Yes Then
                                ' The new-entry areas are cleared first so the copied lines are
                                ' not added to lines already present. Totals are recomputed after
                                ' the detail loads.
                                ClearControlG2G3()
                                If LoadHeaderG2(TbxPS_NO_Del.Text.Trim) Then
                                    LoadDetailG3(TbxPS_NO_Del.Text.Trim)
                                    SummaryTotalAmt()
                                End If
                            End If
                        Else
                            MsgBox("ไม่พบเลขที่กรอกนี้")
                            TbxPS_NO_Del.Focus()
                        End If
                End Select
            End If
        End If

    End Sub

    Private Sub TbxPS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave
        ' Same sequence rule as the R variant, checked against TbxLAST_NO for the main number.
        If Not (TbxPS_NO.Text = "") And (TbxPS_NO.Text.Length = 9) Then
            Dim P1 As Integer = Val(TbxPS_NO.Text.Substring(5, 4))    'เอาเลขเรียง 4 หลัก ที่กรอก
            Dim P2 As Integer = Val(TbxLAST_NO.Text.Substring(5, 4))  'เลขเรียงใบสำคัญที่บันทึกแล้ว ล่าสุด 4 หลัก
            If (P1 > P2 + 1) Or (P1 <= P2) Then
                MsgBox("ต้องกรอกตามลำดับ")
                TbxPS_NO.Focus()
            Else
                TbxVAT_NO.Text = GetNewVATNo()
            End If
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' The validation matches the post type: G1 only, G2/G3 only, or both.
        Select Case RdoPOST_TYPE.SelectedIndex
            Case 0
                If ValidateSaveG1() Then
                    SaveData()
                End If
            Case 1
                If ValidateSaveG2G3() Then
                    SaveData()
                End If
            Case 2
                ' VB And evaluates both sides, so both validators run and each can report its
                ' problems even when the first fails.
                If (ValidateSaveG1() And ValidateSaveG2G3) Then
                    SaveData()
                End If
        End Select
        ' This runs after the Select whether or not SaveData was called.
        UpdateLastNo()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' Besides ClearControl, the numbering fields are blanked, so the next entry starts with no
        ' sequence to compare against.
        TbxR_PS_NO.Text = ""
        TbxR_VAT_NO.Text = ""
        TbxR_LAST_NO.Text = ""
        TbxLAST_NO.Text = ""
        TbxPS_NO.Text = ""
        TbxDATE.Focus()
    End Sub

    Private Sub RdoPOST_TYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoPOST_TYPE.SelectedIndexChanged
        ClearControl()

        ' The form is cleared before the mask and post-type layout are applied, and the remark is
        ' then reset to the default text for the current RdoACTYPE.
        SetPSNoMask()
        SetPostType()

        ' Index 0 is an invoice, 1 a credit note and 2 a debit note. The remark carries no
        ' document number until TbxDO_NO changes.
        If RdoACTYPE.SelectedIndex = 0 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่ม INV."
        ElseIf RdoACTYPE.SelectedIndex = 1 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่มใบลดหนี้"
        ElseIf RdoACTYPE.SelectedIndex = 2 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่มใบเพิ่มหนี้."
        End If
    End Sub

    Private Sub TbxDO_NO_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDO_NO.EditValueChanged
        ' The same default remark is rebuilt with the trimmed DO number appended, so each change
        ' replaces the remark instead of adding to it.
        If RdoACTYPE.SelectedIndex = 0 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่ม INV." & TbxDO_NO.Text.Trim
        ElseIf RdoACTYPE.SelectedIndex = 1 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่มใบลดหนี้" & TbxDO_NO.Text.Trim
        ElseIf RdoACTYPE.SelectedIndex = 2 Then
            TbxREM.Text = "ปรับปรุงโดยเพิ่มใบเพิ่มหนี้." & TbxDO_NO.Text.Trim
        End If
    End Sub
End Class
