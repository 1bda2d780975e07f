' Handles the item grid of the STP01 form: the editors below the grid are filled from the focused
' row, edited, and written back into DataTable1 by the update button. Clicking or moving in the
' grid loads a row and switches the buttons to update mode, locking the quantity when REMAIN_QTY
' differs from PQTY. A successful update writes the row, refreshes totals through setTotalBaht,
' clears the editors and returns to add mode. Rows are keyed by IP_NO plus ORDER_ITEM, and an
' update that changes the key is refused when another row already holds the new key. Group codes
' typed by the user are checked against active codes in the database when the field is left.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Partial Public Class STP01

    ''' <summary>
    ''' Applies the editor values to the focused row once ValidateRow passes. There are two paths.
    ''' If the focused row still has the same IP_NO and ORDER_ITEM as the editors, the row is
    ''' overwritten directly. Otherwise the key is changing, so the whole table is first scanned for
    ''' another row holding the new key, and the update is refused if one is found.
    ''' </summary>
    Private Sub BtnGUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click

        If ValidateRow() Then
            Dim dr1 As Object
            Dim dr2 As Object
            dr1 = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
            ' IP_NO is compared trimmed, but ORDER_ITEM is compared as exact text, so "5" and " 5"
            ' count as different items.
            If dr1("IP_NO").ToString.Trim = TbxIPNO.Text.Trim And dr1("ORDER_ITEM").ToString = TbxGOrderItem.Text Then
                If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                    dr2 = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    dr2("ITEM") = tbxGITEM.Text
                    dr2("PNAME") = tbxGPNAME.Text
                    dr2("PSIZE") = tbxGPSIZE.Text
                    dr2("PUNIT") = tbxGPUNIT.Text
                    dr2("ORDER") = tbxGORDER.Text
                    dr2("IP_NO") = TbxIPNO.Text
                    ' IIf evaluates both branches. An empty editor stores DBNull rather than its
                    ' EditValue, so blank numeric fields reach the table as nulls; for example, an
                    ' empty quantity box leaves PQTY null.
                    dr2("ORDER_ITEM") = IIf(TbxGOrderItem.Text = "", System.DBNull.Value, TbxGOrderItem.EditValue)
                    dr2("GCODE") = tbxGGCODE.Text
                    dr2("PQTY") = IIf(tbxGPQTY.Text = "", System.DBNull.Value, tbxGPQTY.EditValue)
                    ' REMAIN_QTY follows PQTY only while the quantity is editable, so a partly
                    ' withdrawn row keeps its remaining quantity and its lock.
                    If tbxGPQTY.Enabled Then
                        dr2("REMAIN_QTY") = IIf(tbxGPQTY.Text = "", System.DBNull.Value, tbxGPQTY.EditValue)
                    End If
                    dr2("BAMT") = IIf(tbxGBAMT.Text = "", System.DBNull.Value, tbxGBAMT.EditValue)
                    dr2("PERCENT") = IIf(tbxGPERCENT.Text = "", System.DBNull.Value, tbxGPERCENT.EditValue)
                    dr2("ORDER_REMAIN_QTY") = IIf(TbxGBqty.Text = "", System.DBNull.Value, TbxGBqty.EditValue)
                    dr2("ORDER_QTY") = IIf(TbxOrderQty.Text = "", System.DBNull.Value, TbxOrderQty.EditValue)
                    dr2("PCODE") = TbxPCODE.Text
                    dr2("SERIAL") = TbxGSerial.Text
                    ' setTotalBaht runs after every field is written, so it sees the new values.
                    ' The buttons then return to add mode and the editors are cleared for the next
                    ' entry.
                    setTotalBaht()
                    BtnGUpdate.Visible = False
                    btnGAdd.Visible = True
                    btnGDelete.Visible = False
                    clearGData()
                    tbxGITEM.Text = ""
                    tbxGPNAME.Focus()
                End If
            Else
                ' Counts rows that already carry the new key. The focused row itself can't match
                ' here, because reaching this branch means its key differs from the editors.
                ' Example: the focused row A1/2 is edited to item 3 while another row holds A1/3;
                ' that gives i = 1, and the update is refused.
                Dim i As Integer = 0
                For Each row As DataRow In DataTable1.Rows
                    ' Rows with an empty IP_NO or ORDER_ITEM never count as duplicates.
                    If row("IP_NO").ToString <> "" And row("ORDER_ITEM").ToString <> "" Then
                        If row("IP_NO").ToString.Trim = TbxIPNO.Text.Trim And row("ORDER_ITEM").ToString = TbxGOrderItem.Text Then
                            i += 1
                        Else
                            i = i
                        End If
                    End If
                Next
                If i >= 1 Then
                    MsgBox("This Item (P/O NO = " & tbxGORDER.Text.Trim & ", ORDER ITEM = " & TbxGOrderItem.Text & " ) was already Added.")
                    tbxGORDER.Focus()
                    Exit Sub
                End If


                ' Makes the same writes as the matching-key branch, but is reached only when no
                ' other row shares the new key.
                If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
                    Dim dr As Object
                    dr = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    dr("ITEM") = tbxGITEM.Text
                    dr("PNAME") = tbxGPNAME.Text
                    dr("PSIZE") = tbxGPSIZE.Text
                    dr("PUNIT") = tbxGPUNIT.Text
                    dr("ORDER") = tbxGORDER.Text
                    dr("IP_NO") = TbxIPNO.Text
                    dr("ORDER_ITEM") = IIf(TbxGOrderItem.Text = "", System.DBNull.Value, TbxGOrderItem.EditValue)
                    dr("GCODE") = tbxGGCODE.Text
                    dr("PQTY") = IIf(tbxGPQTY.Text = "", System.DBNull.Value, tbxGPQTY.EditValue)
                    If tbxGPQTY.Enabled Then
                        dr("REMAIN_QTY") = IIf(tbxGPQTY.Text = "", System.DBNull.Value, tbxGPQTY.EditValue)
                    End If
                    dr("BAMT") = IIf(tbxGBAMT.Text = "", System.DBNull.Value, tbxGBAMT.EditValue)
                    dr("PERCENT") = IIf(tbxGPERCENT.Text = "", System.DBNull.Value, tbxGPERCENT.EditValue)
                    dr("ORDER_REMAIN_QTY") = IIf(TbxGBqty.Text = "", System.DBNull.Value, TbxGBqty.EditValue)
                    dr("ORDER_QTY") = IIf(TbxOrderQty.Text = "", System.DBNull.Value, TbxOrderQty.EditValue)
                    dr("PCODE") = TbxPCODE.Text
                    dr("SERIAL") = TbxGSerial.Text

                    setTotalBaht()
                    BtnGUpdate.Visible = False
                    btnGAdd.Visible = True
                    btnGDelete.Visible = False
                    clearGData()
                    tbxGITEM.Text = ""
                    tbxGPNAME.Focus()

                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Returns True when GCODE exists among non-cancelled codes in PS_DEPARTMENT or PS_SUBCONTRACT.
    ''' sqlconn is opened before the Try, so a failure to open is not caught here and reaches the
    ''' caller. Once the connection is open, the Finally closes it on every path.
    ''' </summary>
    Private Function checkGCODE(ByVal GCODE As String) As Boolean
        Dim chk As Boolean = False

        sqlconn.Open()
        Try
            Dim SQL As String
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            Dim dr As SqlDataReader
            ' UNION ALL can return the code twice when both tables hold it, but only whether a
            ' first row exists matters. The code is passed as a parameter rather than concatenated
            ' into the SQL text.
            SQL = " SELECT [GCODE]  FROM (SELECT GCODE FROM PS_DEPARTMENT WHERE CANCEL_FLAG IS NULL " & _
                  "       UNION ALL  " & _
                  "      SELECT GCODE FROM PS_SUBCONTRACT WHERE CANCEL_FLAG IS NULL) D " & _
                  " WHERE [GCODE] = @P_GCODE"

            sqlCmd.CommandText = SQL
            sqlCmd.Parameters.AddWithValue("@P_GCODE", GCODE)
            dr = sqlCmd.ExecuteReader
            If dr.Read() Then
                chk = True
            Else
                chk = False
            End If
            dr.Close()
        Catch ex As Exception
            ' On a query error the message is shown and chk keeps whatever it held, normally
            ' False, so the code is treated as not found.
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return chk
    End Function

    ''' <summary>
    ''' A blank code is allowed. A non-blank code that checkGCODE rejects is cleared and focus
    ''' returns to the field, so the user must enter a valid code or leave it empty.
    ''' </summary>
    Private Sub tbxGGCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGGCODE.Leave
        If tbxGGCODE.Text.Trim <> "" Then
            If checkGCODE(tbxGGCODE.Text) = False Then
                DateFunction.msgErr("ไม่พบรหัสหน่วยงานที่ระบุหรือรหัสหน่วยงานนี้ได้ถูกยกเลิกไปแล้ว")
                tbxGGCODE.Text = ""
                tbxGGCODE.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' When PNAME is left empty, ITEM is rewritten as its trimmed text: "  12 " becomes "12", and
    ''' text of only spaces becomes empty.
    ''' </summary>
    Private Sub tbxGPNAME_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGPNAME.Leave
        If tbxGPNAME.Text = "" Then
            Dim temp As String = ""
            If tbxGITEM.Text.Trim <> "" Then
                temp = tbxGITEM.Text.Trim
            End If
            tbxGITEM.Text = temp
        End If
    End Sub

    ''' <summary>
    ''' Recalculates totals when a cell is edited directly in the grid, not only when the update
    ''' button is used.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        setTotalBaht()
    End Sub

    ''' <summary>
    ''' Loads the focused row into the editors and switches to update mode. The IsFocused check
    ''' limits this to the user working in the grid, so it doesn't overwrite the editors while they
    ''' have focus. The body matches GridView1_FocusedRowChanged, and any change must be made in
    ''' both.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGPUNIT.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                tbxGORDER.Text = GridView1.GetFocusedRowCellValue("ORDER").ToString
                TbxIPNO.Text = GridView1.GetFocusedRowCellValue("IP_NO").ToString
                TbxGOrderItem.Text = GridView1.GetFocusedRowCellValue("ORDER_ITEM").ToString
                tbxGGCODE.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGPQTY.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                tbxGBAMT.Text = GridView1.GetFocusedRowCellValue("BAMT").ToString
                tbxGPERCENT.Text = GridView1.GetFocusedRowCellValue("PERCENT").ToString
                TbxGOldOrder.Text = GridView1.GetFocusedRowCellValue("OLD_ORDER").ToString
                TbxGOldItem.Text = GridView1.GetFocusedRowCellValue("OLD_ORDER_ITEM").ToString
                TbxGBqty.Text = GridView1.GetFocusedRowCellValue("ORDER_REMAIN_QTY").ToString
                TbxOrderQty.Text = GridView1.GetFocusedRowCellValue("ORDER_QTY").ToString
                TbxPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                ' TbxOldPqty keeps the quantity as loaded, apart from tbxGPQTY, which the user may
                ' change.
                TbxOldPqty.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                TbxRCVQTY.Text = GridView1.GetFocusedRowCellValue("RCV_QTY").ToString
                tbxPNAME.Text = GridView1.GetFocusedRowCellValue("PPNAME").ToString
                tbxPSIZE.Text = GridView1.GetFocusedRowCellValue("PPSIZE").ToString
                TbxUnit.Text = GridView1.GetFocusedRowCellValue("PPUNIT").ToString
                tbxPRC.Text = GridView1.GetFocusedRowCellValue("PREFER_PRC").ToString
                TbxGSerial.Text = GridView1.GetFocusedRowCellValue("SERIAL").ToString
                ' A PQTY different from REMAIN_QTY means part of the row has been withdrawn, so a
                ' message is shown and the quantity editor is locked. For example, PQTY 10 with
                ' REMAIN_QTY 4 locks it, while 10 and 10 unlocks it. Both cells must convert to
                ' Integer; an empty cell makes CType throw.
                If CType(GridView1.GetFocusedRowCellValue("PQTY").ToString, Integer) <> CType(GridView1.GetFocusedRowCellValue("REMAIN_QTY").ToString, Integer) Then
                    DateFunction.msgErr("รายการนี้เบิกไปแล้ว  ห้ามแก้ไขจำนวน")
                    tbxGPQTY.Enabled = False
                Else
                    tbxGPQTY.Enabled = True
                End If

                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                btnGDelete.Visible = True
            Else
                ' With an empty table there is no row to edit, so the buttons stay in add mode.
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                btnGDelete.Visible = False
            End If
        End If
    End Sub
    ''' <summary>
    ''' Does the same work as GridView1_Click, but fires whenever the focused row moves while the
    ''' grid has focus, so moving with the keyboard loads each row as it is reached.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGITEM.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGPUNIT.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                tbxGORDER.Text = GridView1.GetFocusedRowCellValue("ORDER").ToString
                TbxIPNO.Text = GridView1.GetFocusedRowCellValue("IP_NO").ToString
                TbxGOrderItem.Text = GridView1.GetFocusedRowCellValue("ORDER_ITEM").ToString
                tbxGGCODE.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGPQTY.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                tbxGBAMT.Text = GridView1.GetFocusedRowCellValue("BAMT").ToString
                tbxGPERCENT.Text = GridView1.GetFocusedRowCellValue("PERCENT").ToString
                TbxGOldOrder.Text = GridView1.GetFocusedRowCellValue("OLD_ORDER").ToString
                TbxGOldItem.Text = GridView1.GetFocusedRowCellValue("OLD_ORDER_ITEM").ToString
                TbxGBqty.Text = GridView1.GetFocusedRowCellValue("ORDER_REMAIN_QTY").ToString
                TbxOrderQty.Text = GridView1.GetFocusedRowCellValue("ORDER_QTY").ToString
                TbxPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                TbxOldPqty.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                TbxRCVQTY.Text = GridView1.GetFocusedRowCellValue("RCV_QTY").ToString
                tbxPNAME.Text = GridView1.GetFocusedRowCellValue("PPNAME").ToString
                tbxPSIZE.Text = GridView1.GetFocusedRowCellValue("PPSIZE").ToString
                TbxUnit.Text = GridView1.GetFocusedRowCellValue("PPUNIT").ToString
                tbxPRC.Text = GridView1.GetFocusedRowCellValue("PREFER_PRC").ToString
                TbxGSerial.Text = GridView1.GetFocusedRowCellValue("SERIAL").ToString
                ' Applies the same quantity lock rule as GridView1_Click, including the need for
                ' both cells to hold integer text.
                If CType(GridView1.GetFocusedRowCellValue("PQTY").ToString, Integer) <> CType(GridView1.GetFocusedRowCellValue("REMAIN_QTY").ToString, Integer) Then
                    DateFunction.msgErr("รายการนี้เบิกไปแล้ว  ห้ามแก้ไขจำนวน")
                    tbxGPQTY.Enabled = False
                Else
                    tbxGPQTY.Enabled = True
                End If

                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                btnGDelete.Visible = True
            Else
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                btnGDelete.Visible = False
            End If
        End If
    End Sub


End Class
