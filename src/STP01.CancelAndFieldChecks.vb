' Cancels a goods-receipt reference and handles the field-level checks of the STP01 receipt form,
' all against the shared sqlconn connection. Cancelling walks every row of DataTable1 inside one
' transaction and skips items whose PS_RECEIVE row is flagged complete. Leave handlers look up
' vendor, purchase-order and product data and recompute the received balance as the user tabs
' through the fields. The order and order-item handlers only load PO data once both fields are
' filled.
Imports System.Data.SqlClient
Partial Public Class STP01
    Inherits System.Windows.Forms.Form

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click


        ' validateSave runs before the ref-no check, so its own checks come first and can stop the
        ' cancel on their own.
        If (Me.validateSave() = False) Then
            Exit Sub
        End If
        If (TbxRefNo.Text.Trim = "") Then
            msgErr("กรุณากรอก REF NO.")
            TbxRefNo.Focus()
            Exit Sub
        End If
        If msgQA("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxRefNo.Text.Trim() & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim isComplete As Boolean = False
            Dim isOK As Boolean = False
            Dim item As String = "ไอเท็มที่ "
            ' The outer Try catches failures of Open or BeginTransaction and always closes the
            ' connection; the inner Try rolls back every item cancelled so far if any command
            ' fails.
            Try
            sqlconn.Open()
            Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction
            Try
                For Each dr As DataRow In DataTable1.Rows
                    Dim sql As SqlCommand = sqlconn.CreateCommand
                    sql.CommandText = "SELECT COMPLETE_FLAG FROM PS_RECEIVE WHERE [REFNO] = @P_REFNO " & _
                                      " AND [YEAR] = @P_YEAR " & _
                                      " AND [ITEM] = @P_ITEM "
                    sql.Transaction = sqltrans
                    ' The year key is the first four characters of ThDate2DBDate applied to the
                    ' current-date box, and it is built the same way for the stored procedure
                    ' below.
                    sql.Parameters.AddWithValue("@P_YEAR", ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
                    sql.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim())
                    sql.Parameters.AddWithValue("@P_ITEM", dr("ITEM").ToString)
                    Dim sqldr As SqlDataReader = sql.ExecuteReader

                    ' A missing PS_RECEIVE row counts as cancellable, just like a row that is not
                    ' flagged.
                    If sqldr.Read() Then
                        ' Items flagged "*" are not cancelled; their numbers are added to item
                        ' with a trailing comma so they can be reported after the commit.
                        If sqldr("COMPLETE_FLAG").ToString = "*" Then
                            isOK = False
                            item += dr("ITEM").ToString & ","
                        Else
                            isOK = True
                        End If
                    Else
                        isOK = True
                    End If
                    sqldr.Close()

                    If isOK Then
                        Dim sqlCAN As SqlCommand = sqlconn.CreateCommand
                        sqlCAN.CommandText = "[STP01_CANCEL]"
                        sqlCAN.CommandType = CommandType.StoredProcedure
                        sqlCAN.Transaction = sqltrans
                        sqlCAN.Parameters.AddWithValue("@P_YEAR", ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
                        sqlCAN.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim())
                        sqlCAN.Parameters.AddWithValue("@P_ITEM", dr("ITEM").ToString())
                        ' Blank old order, order-item and quantity values are sent as DBNull
                        ' rather than as empty strings.
                        sqlCAN.Parameters.AddWithValue("@P_OLDORDER", IIf(dr("OLD_ORDER").ToString.Trim() = "", DBNull.Value, dr("OLD_ORDER").ToString.Trim()))
                        sqlCAN.Parameters.AddWithValue("@P_OLDORDERITEM", IIf(dr("OLD_ORDER_ITEM").ToString.Trim() = "", DBNull.Value, dr("OLD_ORDER_ITEM").ToString.Trim()))
                        sqlCAN.Parameters.AddWithValue("@p_OLDPQTY", IIf(dr("OLD_PQTY").ToString.Trim() = "", DBNull.Value, dr("OLD_PQTY").ToString.Trim()))
                        sqlCAN.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        sqlCAN.ExecuteNonQuery()
                    End If
                Next
                ' isComplete is set only after the commit, so the success message and the form
                ' reset run only when the whole transaction succeeded.
                sqltrans.Commit()
                isComplete = True

            Catch ex As Exception
                sqltrans.Rollback()
                msgErr(ex.Message)
            End Try
            Catch exTrans As Exception
                msgErr(exTrans.Message)
            Finally
                sqlconn.Close()
            End Try

            If isComplete Then
                ' item starts with a non-empty prefix, so a comma appears only if at least one
                ' item was skipped. For example, skipping items 2 and 5 gives prefix+"2,5,", and
                ' the last comma is removed before the reason is appended.
                If item.IndexOf(",") > 0 Then
                    item = item.Remove(item.Length - 1, 1)
                    item += " ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว"
                    msgOK("ยกเลิกรายการเรียบร้อยโดยที่ " & vbCrLf & item)
                    getLastestNo()
                Else
                    msgOK("ยกเลิกรายการเรียบร้อย")
                    getLastestNo()
                End If
                clearData()
                clearGData()
                tbxGITEM.Text = ""
                DataTable1.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the same fields as a successful cancel, and also clears the ref no.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxRefNo.Text = ""
        clearGData()
        tbxGITEM.Text = ""
        DataTable1.Clear()
        getLastestNo()
    End Sub

    Private Sub TbxVCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCode.Leave
        If TbxVCode.Text.Trim = "" Then Exit Sub
        checkVender(TbxVCode.Text.Trim)
    End Sub

    ''' <summary>
    ''' Compares the trimmed texts exactly and only shows or clears a warning label, so a mismatched
    ''' date does not block input.
    ''' </summary>
    Private Sub TbxInvDate_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxInvDate.Leave
        If TbxInvDate.Text.Trim = "" Then Exit Sub
        If TbxInvDate.Text.Trim <> TbxCurrentDate.Text.Trim Then
            lblCheckDate.Text = "วันที่ปัจจุบันที่กรอกไม่ตรงวันที่รับของ"
        Else
            lblCheckDate.Text = ""
        End If
    End Sub

    Private Sub tbxGBAMT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGBAMT.Leave
        If tbxGBAMT.Text = "" Then Exit Sub
        ' Val ignores text after the number, and the commas are stripped first; for example,
        ' "1,234.5" becomes "1,234.50", and non-numeric text becomes "0.00".
        tbxGBAMT.Text = Val(tbxGBAMT.Text.Replace(",", "")).ToString("#,##0.00")
    End Sub

    Private Sub tbxGORDER_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGORDER.Leave

        ' Both fields empty clears the PO data; only one filled waits for the other field; both
        ' filled reloads. TbxGOrderItem_Leave repeats this logic.
        If tbxGORDER.Text = "" And TbxGOrderItem.Text = "" Then
            clearPOData()
            Exit Sub
        ElseIf tbxGORDER.Text = "" Or TbxGOrderItem.Text = "" Then
            Exit Sub
        Else
            clearPOData()
            Dim ipNo As String = ""
            ipNo = IsExistPONo()
            ' An empty result from IsExistPONo blanks the order field just left, so the user must
            ' enter it again.
            If ipNo <> "" Then
                TbxIPNO.Text = ipNo
                LoadPOfrREQDetail(ipNo, TbxGOrderItem.Text.Trim)
            Else
                tbxGORDER.Text = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same logic as tbxGORDER_Leave, except that a failed lookup blanks the order-item field.
    ''' </summary>
    Private Sub TbxGOrderItem_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGOrderItem.Leave

        If tbxGORDER.Text = "" And TbxGOrderItem.Text = "" Then
            clearPOData()
            Exit Sub
        ElseIf tbxGORDER.Text = "" Or TbxGOrderItem.Text = "" Then
            Exit Sub
        Else
            clearPOData()
            Dim ipNo As String = ""
            ipNo = IsExistPONo()
            If ipNo <> "" Then
                TbxIPNO.Text = ipNo
                LoadPOfrREQDetail(ipNo, TbxGOrderItem.Text.Trim)
            Else
                TbxGOrderItem.Text = ""
            End If
        End If

    End Sub

    Private Sub tbxGPQTY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGPQTY.Leave

        ' An empty quantity becomes "0" and returns at once, so no balance is recomputed and the
        ' negative check is skipped.
        If tbxGPQTY.Text = "" Then
            tbxGPQTY.Text = "0"
            Exit Sub
        Else
            If tbxGORDER.Text <> "" And TbxGOrderItem.Text <> "" Then
                ' With a ref no (an existing receipt), the old received quantity is added back
                ' before checking and computing the balance.
                If tbxGPQTY.Text <> "" And TbxRefNo.Text <> "" Then
                    ' The entered quantity is scaled by 0.9, so the rejection applies only when it
                    ' exceeds the remaining amount by more than about 11%. With 90 remaining, 100
                    ' passes (90-90=0) but 101 fails (90-90.9<0). The balance shown below can
                    ' therefore be negative.
                    If Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) + Val(Me.TbxOldPqty.EditValue) - Val(Me.tbxGPQTY.EditValue) * 0.9 < 0 Then
                        MessageBox.Show("กรอก [จำนวนรับ] เกิน [จำนวนสั่ง]", "ผิดพลาด", MessageBoxButtons.OK, _
                         MessageBoxIcon.Error)
                        Me.tbxGPQTY.EditValue = "0"
                    End If
                    TbxGBqty.Text = Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) + Val(Me.TbxOldPqty.EditValue) - Val(Me.tbxGPQTY.EditValue)
                ElseIf tbxGPQTY.Text <> "" And TbxRefNo.Text = "" Then
                    If Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) - Val(Me.tbxGPQTY.EditValue) * 0.9 < 0 Then
                        MessageBox.Show("กรอก [จำนวนรับ] เกิน [จำนวนสั่ง]", "ผิดพลาด", MessageBoxButtons.OK, _
                         MessageBoxIcon.Error)
                        Me.tbxGPQTY.EditValue = "0"
                    End If
                    TbxGBqty.Text = Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) - Val(Me.tbxGPQTY.EditValue)
                End If
            End If
        End If
        ' Checked after the overrun test, so a negative entry is reset to 0 and the balance is
        ' recomputed with the same formula as above.
        If Val(Me.tbxGPQTY.EditValue) < 0 Then
            MessageBox.Show("ไม่สามารถกรอกจำนวนรับน้อยกว่า [0] ได้", "ผิดพลาด", MessageBoxButtons.OK, _
             MessageBoxIcon.Error)
            Me.tbxGPQTY.EditValue = "0"

            If TbxRefNo.Text <> "" Then
                TbxGBqty.Text = Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) + Val(Me.TbxOldPqty.EditValue) - Val(Me.tbxGPQTY.EditValue)
                Exit Sub
            Else
                TbxGBqty.Text = Val(Me.TbxOrderQty.EditValue) - Val(Me.TbxRCVQTY.EditValue) - Val(Me.tbxGPQTY.EditValue)
                Exit Sub
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves focus on to the product code as soon as the checkbox is entered, so the checkbox
    ''' cannot hold focus.
    ''' </summary>
    Private Sub ChkCashFlag_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkCashFlag.Enter
        Me.TbxPCODE.Focus()
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave

        If TbxPCODE.Text.Trim = "" Then Exit Sub

        If Me.TbxPCODE.Text.Trim <> "" Then
            sqlconn.Open()

            Try
                Dim SqlSelect As SqlCommand = sqlconn.CreateCommand
                ' punit joins PUNIT, "=" and UNIT_TYPE for display in TbxUnit, while the plain
                ' PUNIT is aliased as unit for the grid-side unit box.
                SqlSelect.CommandText = " SELECT P.PCODE, p.pname, p.psize, p.refer_prc, p.PUNIT unit, (p.PUNIT + '=' + p.UNIT_TYPE) punit FROM PS_PRODUCT_CODE P " & _
                                        " WHERE P.PCODE = @PCODE "
                SqlSelect.Parameters.AddWithValue("@PCODE", Me.TbxPCODE.Text.Trim)

                Dim sqlsel As SqlDataReader = SqlSelect.ExecuteReader

                If sqlsel.Read = True Then
                    ' Writes back the code as stored, then fills both the header product fields
                    ' and the grid-entry (tbxG*) fields from the same row.
                    Me.TbxPCODE.Text = sqlsel("PCODE").ToString.Trim
                    Me.tbxPNAME.Text = sqlsel("PNAME").ToString.Trim
                    Me.tbxPSIZE.Text = sqlsel("psize").ToString.Trim
                    Me.TbxUnit.Text = sqlsel("punit").ToString.Trim
                    Me.tbxPRC.Text = sqlsel("refer_prc").ToString.Trim
                    tbxGPNAME.Text = sqlsel("PNAME").ToString.Trim
                    tbxGPSIZE.Text = sqlsel("psize").ToString.Trim
                    tbxGPUNIT.Text = sqlsel("unit").ToString.Trim
                Else
                    msgErr("ไม่มีรหัสสินค้านี้")
                End If
                sqlsel.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

End Class
