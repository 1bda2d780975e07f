' Handles the editing events of a purchase-entry form whose item lines sit in DataTable1 and are
' shown through GridView1. Typed codes are looked up in SQL Server tables to fill in descriptive
' columns, amount columns are recomputed, and the form totals are refreshed through CALC_PS.
' Purchase-order references are checked against the order's vendor, purchase type and quantity.
' Each query opens the shared sqlconn and closes it in Finally, so every handler expects it closed
' on entry. ValidatingEditor rejects bad codes before CellValueChanged fills the row, and saving
' runs ValidateSave, SaveData and getLastestNo in that order.
Imports System.Data
Imports System.Data.SqlClient
Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If block reacts to one group of columns, and one edit can run several blocks in turn. A
    ''' PPRC edit runs the PPRC block and then the amount block. A PQTY edit runs both the amount
    ''' block and the purchase-order quantity check.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("ACODE") Then
            Dim R As DataRow
            ' The row is taken from the view by its handle; the new-item row is not yet in
            ' DataTable1.Rows.
            R = GridView1.GetDataRow(e.RowHandle)
            Try
                ' Fills ANAME from PS_ACCCODE. When a code has no match, both ACODE and ANAME are
                ' blanked, so a stale name never stays beside a cleared or unknown code.
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandText = "select acode, aname" _
                    & " from ps_acccode" _
                    & " where acode = @acode "
                cmd.Parameters.AddWithValue("@acode", R("ACODE").ToString())
                Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    R("ANAME") = dr("ANAME").ToString
                Else
                    R("ACODE") = ""
                    R("ANAME") = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If


        ' Writes back PCODE as stored in PS_PRODUCT_CODE, along with PNAME, PSIZE and PUNIT. When
        ' there is no match, all four are blanked together.
        If e.Column Is GridView1.Columns("PRODUCT_CODE") Then
            Dim R As DataRow
            R = GridView1.GetDataRow(e.RowHandle)
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandText = "select PCODE, PNAME, PSIZE, PUNIT" _
                    & " from PS_PRODUCT_CODE" _
                    & " where PCODE = @PCODE"
                cmd.Parameters.AddWithValue("@PCODE", R("PRODUCT_CODE").ToString)
                Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    R("PRODUCT_CODE") = dr("PCODE").ToString
                    R("PNAME") = dr("PNAME").ToString
                    R("PSIZE") = dr("PSIZE").ToString
                    R("PUNIT") = dr("PUNIT").ToString
                Else
                    R("PRODUCT_CODE") = ""
                    R("PNAME") = ""
                    R("PSIZE") = ""
                    R("PUNIT") = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        ' Finds the account code mapped to this product name through PS_ACODE_DESC joined to
        ' PS_ACCCODE. Only the first returned row is used when a name maps to several codes. When
        ' there is no mapping, any ACODE entered earlier is wiped.
        If e.Column Is GridView1.Columns("PNAME") Then
            Dim R As DataRow
            R = GridView1.GetDataRow(e.RowHandle)

            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandText = " SELECT AD.ACODE, A.ANAME, AD.PNAME " _
                    & " FROM PS_ACODE_DESC AD, PS_ACCCODE A " _
                    & " WHERE AD.ACODE = A.ACODE " _
                    & " AND AD.PNAME = @P_PNAME "
                cmd.Parameters.AddWithValue("@P_PNAME", R("PNAME").ToString)
                Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    R("ANAME") = dr("ANAME").ToString
                    R("ACODE") = dr("ACODE").ToString
                Else
                    R("ACODE") = ""
                    R("ANAME") = ""
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        If e.Column Is GridView1.Columns("PPRC") Then
            Dim R As DataRow
            R = GridView1.GetDataRow(e.RowHandle)
            ' Gross amount is quantity times price. Val turns non-numeric text into 0, so for
            ' example 4 × 12.5 gives 50, and a blank quantity gives 0.
            R("BAMT") = Val(R("PQTY").ToString) * Val(R("PPRC").ToString)

            Call CALC_PS()
        End If

        If e.Column Is GridView1.Columns("BAMT") Or e.Column Is GridView1.Columns("PCT") Or e.Column Is GridView1.Columns("PQTY") Or e.Column Is GridView1.Columns("PPRC") Or e.Column Is GridView1.Columns("DISCOUNT") Then
            Dim R As DataRow
            Dim dblFAMT As Decimal
            R = GridView1.GetDataRow(e.RowHandle)
            ' FAMT is the gross amount less PCT percent, less the fixed DISCOUNT. For example,
            ' BAMT 200, PCT 10 and DISCOUNT 5 give 200 × 90 / 100 − 5 = 175.
            dblFAMT = Val(R("BAMT").ToString) * (100 - Val(R("PCT").ToString)) / 100 - Val(R("DISCOUNT").ToString)
            R("FAMT") = dblFAMT
            ' PPRC is then replaced by the net price per unit, so with FAMT 175 and PQTY 7 it
            ' becomes 25. A zero quantity sets PPRC to 0 instead of dividing by zero.
            If Val(R("PQTY").ToString) = 0 Then
                R("PPRC") = 0
            Else
                R("PPRC") = dblFAMT / Val(R("PQTY").ToString)
            End If
            Call CALC_PS()
        End If

        If e.Column Is GridView1.Columns("PO") Or _
            e.Column Is GridView1.Columns("PO_ITEM") Or _
            e.Column Is GridView1.Columns("PQTY") Then
            ' The purchase-order check runs only when the edited value is non-empty and both PO
            ' and PO_ITEM are filled in on the row.
            If e.Value.ToString = "" Then Exit Sub
            Dim R As DataRow
            R = GridView1.GetDataRow(e.RowHandle)
            If R("PO").ToString = "" Or R("PO_ITEM").ToString = "" Then Exit Sub

            Dim OLD_PQTY, QTY_OLD, OPQTY, PO_QTY As Decimal
            Dim OLD_PONO, OPONO As String
            Dim OLD_POITEM As String = ""
            OLD_PQTY = 0
            QTY_OLD = 0
            OLD_PONO = ""
            OPONO = ""
            PO_QTY = 0
            If e.Value.ToString <> "" Then
                ' A blank TbxPS_NO means the document has not been saved yet, so no earlier
                ' quantity exists. Otherwise the stored line with the same PS_NO and ITEM supplies
                ' the PO number, PO item and quantity saved before.
                If TbxPS_NO.Text.Trim = "" Then
                    OLD_PONO = ""
                    QTY_OLD = 0
                Else
                    Try
                        sqlconn.Open()
                        Dim cmd As SqlClient.SqlCommand
                        cmd = sqlconn.CreateCommand
                        cmd.CommandText = " SELECT isnull(POI.PQTY,0) MINUS_QTY, POI.PO_NO, POI.PO_ITEM " _
                                        & " FROM PS_PURCHASE_ITEM POI " _
                                        & " WHERE POI.PS_NO = @PS_NO " _
                                        & " AND POI.ITEM = @ITEM "
                        cmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
                        cmd.Parameters.AddWithValue("@ITEM", Val(R("ITEM").ToString))
                        Dim zdr As SqlClient.SqlDataReader = cmd.ExecuteReader
                        If zdr.Read Then
                            OLD_PONO = zdr("PO_NO").ToString
                            OLD_POITEM = zdr("PO_ITEM").ToString
                            QTY_OLD = CDec(zdr("MINUS_QTY").ToString)
                        End If
                        zdr.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try

                End If

                ' Reads the purchase-order line to get RCV_QTY, the quantity received so far, and
                ' PQTY, the quantity ordered. It also copies the ordered item's GCODE, name, size,
                ' unit and quantity into the row. If the line is not found, OPQTY and PO_QTY stay
                ' 0, so any positive quantity raises the warning below.
                Try
                    sqlconn.Open()
                    Dim cmd As SqlClient.SqlCommand
                    cmd = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT P.PO_NO, isnull(P.RCV_QTY,0) RCV_QTY, P.VCODE, P.PS_CODE, P.GCODE, P.PNAME, P.PSIZE, P.PUNIT, isnull(P.PQTY,0) PQTY " _
                                    & " FROM PS_PURCHASE_ORDER P " _
                                    & " WHERE P.PO_NO = @PO_NO " _
                                    & " AND P.ITEM = @ITEM "
                    cmd.Parameters.AddWithValue("@PO_NO", R("PO").ToString)
                    cmd.Parameters.AddWithValue("@ITEM", Val(R("PO_ITEM").ToString))
                    Dim xdr As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If xdr.Read Then
                        OPQTY = CDec(xdr("RCV_QTY").ToString)
                        PO_QTY = CDec(xdr("PQTY").ToString)
                        R("GCODE") = xdr("GCODE").ToString
                        R("ONAME") = xdr("PNAME").ToString
                        R("OSIZE") = xdr("PSIZE").ToString
                        R("OUNIT") = xdr("PUNIT").ToString
                        R("OQTY") = xdr("PQTY").ToString
                    End If
                    xdr.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
                '----------- check po -------------
                If OLD_PONO = R("PO").ToString And Val(OLD_POITEM) = Val(R("PO_ITEM").ToString) Then
                    OLD_PQTY = QTY_OLD
                End If
                ' Warns when the units already received on the PO, plus this row's quantity, minus
                ' what this purchase saved earlier for the same PO line, exceed the ordered quantity by
                ' more than 10%. For example, with 100 ordered, 80 received, 35 entered and 10
                ' saved earlier, the total is 80 + 35 - 10 = 105, which is within the limit of
                ' 110. The check only shows a message and never undoes the entry.
                If Val(OPQTY) + Val(Val(R("PQTY").ToString)) - Val(OLD_PQTY) > Val(PO_QTY) * 1.1 Then
                    Call msgErr("กรอกจำนวนเกิน ใบสั่งซื้อแล้ว")
                End If

            End If

        End If
    End Sub

    Private Sub TbxVAT_PCT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_PCT.Leave
        ' A negative percentage only shows a message, and the totals are left unrecalculated in
        ' that case.
        If Val(TbxVAT_PCT.EditValue) < 0 Then
            MsgBox("ไม่สามารถกรอก vat น้อยกว่า 0 ได้")
        Else
            Call CALC_PS()
        End If
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown
        ' Enter in GCODE commits the editor, opens a new row and moves focus to ACODE. Setting
        ' Handled keeps the grid from also processing the Enter key.
        If e.KeyCode = Keys.Enter And GridView1.FocusedColumn Is GridView1.Columns("GCODE") Then
            GridView1.CloseEditor()
            GridView1.AddNewRow()
            GridView1.FocusedColumn = GridView1.Columns("ACODE")
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs before the edited value is committed. Setting e.Valid to False keeps the editor open
    ''' and shows ErrorText. An empty value is accepted in every checked column.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn Is GridView1.Columns("ACODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                Try
                    sqlconn.Open()
                    Dim cmd As SqlClient.SqlCommand
                    cmd = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT ACODE FROM PS_ACCCODE WHERE ACODE = @ACODE "
                    cmd.Parameters.AddWithValue("@ACODE", e.Value.ToString())
                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        ' Replaces the typed value with the code as stored in PS_ACCCODE.
                        e.Value = dr("ACODE").ToString
                        e.Valid = True
                    Else
                        e.ErrorText = "ไม่มีรหัสบ/ชนี้" 'error check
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

        If GridView1.FocusedColumn Is GridView1.Columns("PO") Or _
        GridView1.FocusedColumn Is GridView1.Columns("PO_ITEM") Then

            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                ' PO and PO_ITEM are validated as a pair. The column being edited supplies
                ' e.Value, and the other comes from the focused row. If either is still empty, the
                ' check is skipped and the value is accepted, so the pair can be typed in either
                ' order.
                If If(GridView1.FocusedColumn Is GridView1.Columns("PO"), e.Value, GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "PO")).ToString = "" Or _
                    If(GridView1.FocusedColumn Is GridView1.Columns("PO_ITEM"), e.Value, GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "PO_ITEM")).ToString = "" Then Exit Sub
                Try
                    sqlconn.Open()
                    Dim cmd As SqlClient.SqlCommand
                    cmd = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT P.PO_NO, P.RCV_QTY, P.VCODE, P.PS_CODE, P.GCODE, P.PNAME, P.PSIZE, P.PUNIT, P.PQTY " _
                                    & " FROM PS_PURCHASE_ORDER P " _
                                    & " WHERE P.PO_NO = @PO_NO " _
                                    & " AND P.ITEM = @ITEM "
                    cmd.Parameters.AddWithValue("@PO_NO", If(GridView1.FocusedColumn Is GridView1.Columns("PO"), e.Value, GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "PO")))
                    cmd.Parameters.AddWithValue("@ITEM", If(GridView1.FocusedColumn Is GridView1.Columns("PO_ITEM"), e.Value, GridView1.GetRowCellValue(GridView1.FocusedRowHandle, "PO_ITEM")))

                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        ' The order must belong to the vendor in TbxVCode. Its PS_CODE must equal
                        ' the form's purchase type unless that type is "NR", in which case any
                        ' type is accepted.
                        If dr("VCODE").ToString <> TbxVCode.Text.Trim Then
                            e.ErrorText = "สั่งซื้อร้านไม่ตรงกัน" 'error check
                            e.Valid = False

                        ElseIf TbxPS_CODE.Text.Trim <> "NR" Then
                            If dr("PS_CODE").ToString <> TbxPS_CODE.Text.Trim Then
                                e.ErrorText = "ประเภทซื้อไม่ตรงกัน" 'error check
                                e.Valid = False
                            End If
                        Else
                            e.Valid = True
                        End If
                    Else
                        e.ErrorText = "ไม่มีใบสั่งซื้อนี้" 'error check
                        e.Valid = False
                    End If
                    dr.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If

        If GridView1.FocusedColumn Is GridView1.Columns("GCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                Try
                    sqlconn.Open()
                    Dim cmd As SqlClient.SqlCommand
                    cmd = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT GCODE, CANCEL_FLAG FROM PS_DEPARTMENT WHERE GCODE = @GCODE "
                    cmd.Parameters.AddWithValue("@GCODE", e.Value.ToString())
                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        ' A department marked with CANCEL_FLAG "*" is rejected even though it
                        ' exists.
                        If dr("CANCEL_FLAG").ToString = "*" Then
                            e.ErrorText = "หน่วยงานนี้ได้ยกเลิกแล้ว" 'error check
                            e.Valid = False
                        Else
                            e.Value = dr("GCODE").ToString
                            e.Valid = True
                        End If

                    Else
                        e.ErrorText = "ไม่มีรหัสหน่วยงานนี้" 'error check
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

    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' Renumbers ITEM after any row is deleted from DataTable1, so the item numbers stay
        ' consecutive.
        Call RearrangeItem(DataTable1, "ITEM")
    End Sub

    ''' <summary>
    ''' Also handles GridControl2's navigator, but only GridControl1's Remove button is acted on.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.EmbeddedNavigator.ButtonClick, GridControl2.EmbeddedNavigator.ButtonClick

        If e.Button Is GridControl1.EmbeddedNavigator.Buttons.Remove Then
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                If msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then
                    Dim R As DataRow
                    ' The new-item row is simply deleted. A row flagged db_flag "*" is copied into
                    ' DataTable2 and removed outright rather than marked Deleted. Any other row is
                    ' marked Deleted.
                    If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                        R = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                        R.Delete()
                    Else
                        R = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                        If R("db_flag").ToString = "*" Then
                            DataTable2.ImportRow(R)
                            DataTable1.Rows.Remove(R)
                        Else
                            R.Delete()

                        End If
                    End If
                End If
                ' Renumbering and totals run even when the user answers No.
                Call RearrangeItem(DataTable1, "ITEM")
                Call CALC_PS()
                ' The row is removed above (or kept on No), not by the navigator afterwards.
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' At MAXITEM rows only a message is shown. The row is still created, but without an ITEM
        ' number.
        If DataTable1.Rows.Count >= MAXITEM Then
            MsgBox("Maximum Item is " & MAXITEM)
            Exit Sub
        End If
        ' The new row gets ITEM one above the value FindMaxItem returns for DataTable1.
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub TbxVAT_AMT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_AMT.Leave
        ' VAT rules follow the flags. A cash service purchase with the VAT flag needs VAT when
        ' PS_AMT is non-zero. Without the VAT flag, VAT must be zero. A non-cash service purchase
        ' always needs VAT. All of these only show messages.
        If ChkSERVICE_FLAG.Checked Then
            If ChkCASH_FLAG.Checked Then
                If ChkVAT_FLAG.Checked Then
                    If Val(TbxPS_AMT.EditValue) <> 0 And Val(TbxVAT_AMT.EditValue) = 0 Then
                        Call msgErr("ต้องกรอก VAT ด้วย")
                    End If
                Else
                    If Val(TbxVAT_AMT.EditValue) <> 0 Then
                        Call msgErr("ไม่ต้องกรอก VAT")
                    End If
                End If
            Else
                If Val(TbxVAT_AMT.EditValue) = 0 Then
                    Call msgErr("ต้องกรอก VAT ด้วย")
                End If
            End If

        End If

        ' This check applies whatever the flags are set to.
        If Val(TbxVAT_AMT.EditValue) < 0 Then
            Call msgErr("ถ้ากรอกใบลดหนี้..ไปกรอกที่โปรแกรมใบลดหนี้")
        End If
    End Sub

    ''' <summary>
    ''' Recomputes PPRC as FAMT divided by PQTY on each row where both are filled in. Rows in
    ''' Deleted state are skipped, because reading their current values would throw. A zero quantity
    ''' gives a price of 0.
    ''' </summary>
    Private Sub CalPPRC()
        Dim I As Integer
        If DataTable1.Rows.Count > 0 Then
            For I = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(I).RowState <> DataRowState.Deleted Then
                    If DataTable1.Rows(I)("FAMT").ToString <> "" And DataTable1.Rows(I)("PQTY").ToString <> "" Then
                        If Val(DataTable1.Rows(I)("PQTY").ToString) = 0 Then
                            DataTable1.Rows(I)("PPRC") = 0
                        Else
                            DataTable1.Rows(I)("PPRC") = Val(DataTable1.Rows(I)("FAMT").ToString) / Val(DataTable1.Rows(I)("PQTY").ToString)
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Saves only when ValidateSave returns True, then calls getLastestNo after the save.
        If ValidateSave() Then
            SaveData()
            Call getLastestNo()

        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' CALC_PS runs after ClearControl so the totals match the emptied form. TbxPS_NO is then
        ' blanked and focused for the next entry.
        ClearControl()
        CALC_PS()
        TbxPS_NO.Text = ""
        TbxPS_NO.Focus()

    End Sub
End Class
