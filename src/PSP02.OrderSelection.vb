' Handles the receiving screen for goods bought against purchase orders: it looks up order lines,
' moves them onto the receipt, checks entered quantities against the order, keeps totals and due
' date current, and cancels a saved receipt. DataTable3 holds the order lines found by a search.
' DataTable1 holds the lines on the receipt. The select buttons copy rows from the first to the
' second, so a search must run before anything can be selected. Every database action opens the
' shared sqlconn and closes it in a Finally, so no connection stays open between events.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' To Cancel this data item
        If MessageBox.Show("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxPS_NO.Text.Trim & " หรือไม่?", "Question", MessageBoxButtons.YesNo, _
                         MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The two deletes and the per-line stored procedure calls share one transaction, so
            ' nothing is committed unless every step succeeds.
            Try
                sqlconn.Open()
                Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
                Dim cmd As SqlCommand

                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqlTran
                ' Every statement in this handler passes the same ACTYPE literal "0", so they all
                ' act on the same kind of record for this receipt number.
                cmd.CommandText = "Delete PS_PURCHASE where PS_NO = @PSNO AND ACTYPE = @ACTYPE"
                cmd.Parameters.AddWithValue("@PSNO", TbxPS_NO.Text.Trim)
                cmd.Parameters.AddWithValue("@ACTYPE", "0")

                cmd.ExecuteNonQuery()

                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqlTran
                cmd.CommandText = "Delete PS_PSVENDER where PS_NO = @PSNO AND ACTYPE = @ACTYPE"
                cmd.Parameters.AddWithValue("@PSNO", TbxPS_NO.Text.Trim)
                cmd.Parameters.AddWithValue("@ACTYPE", "0")

                cmd.ExecuteNonQuery()

                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqlTran
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[PSP02_CANCEL]"
                cmd.Parameters.AddWithValue("@p_ACTYPE", "0")
                cmd.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim)
                ' These four parameters are declared once and only their values change inside the
                ' loop, so a single command serves every receipt line.
                cmd.Parameters.Add("@P_PO", SqlDbType.VarChar, 255)
                cmd.Parameters.Add("@P_PO_ITEM", SqlDbType.VarChar, 255)
                cmd.Parameters.Add("@P_QTY", SqlDbType.VarChar, 255)
                cmd.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
                cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                ' The procedure is called once per receipt line with the
                ' OLDITEM/OLDPO/OLDPO_ITEM/OLDPQTY columns, not the editable PO, PO_ITEM and PQTY
                ' columns.
                For Each row As DataRow In DataTable1.Rows
                    cmd.Parameters("@p_ITEM").Value = row("OLDITEM")
                    cmd.Parameters("@P_PO").Value = row("OLDPO")
                    cmd.Parameters("@P_PO_ITEM").Value = row("OLDPO_ITEM")
                    cmd.Parameters("@P_QTY").Value = row("OLDPQTY")
                    cmd.ExecuteNonQuery()
                Next

                ' Reached only when no statement threw; on an exception control jumps straight to
                ' the message box.
                sqlTran.Commit()
                MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Runs whether or not the cancel succeeded, so the form is reset and the number
            ' refreshed even after an error.
            ClearControl()
            getLastestNo()
        End If
    End Sub

    ''' <summary>
    ''' Each of these check boxes passes focus on to a text box as soon as it gains it, so focus
    ''' never rests on the check box itself.
    ''' </summary>
    Private Sub ChkVAT_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkVAT_FLAG.Enter
        TbxVAT_PCT.Focus()
    End Sub

    Private Sub ChkREFUND_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkREFUND_FLAG.Enter
        TbxVAT_NO.Focus()
    End Sub

    Private Sub ChkCASH_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkCASH_FLAG.Enter
        TbxPS_CODE.Focus()
    End Sub

    Private Sub ChkSERVICE_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkSERVICE_FLAG.Enter
        TbxREM.Focus()
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' An empty order number does nothing.
        If TbxPONO_from_request.Text = "" Then : Exit Sub : End If

        Dim PONO As String = ""
        ' Only a non-empty result loads lines and clears the input; otherwise the typed text stays
        ' for correction.
        PONO = IsExistPONo()
        If PONO <> "" Then
            LoadPOfrREQDetail(PONO)
            TbxPONO_from_request.Text = ""
        End If
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            ' PQTY is the outstanding quantity, ordered minus received with NULLs read as 0, while
            ' ORDER_QTY keeps the full order; for example, 100 ordered with 40 received gives PQTY
            ' 60.
            da.SelectCommand.CommandText = " select PO.PO_NO PO, PO.ITEM PO_ITEM, PO.PCODE PRODUCT_CODE, " & _
                                               "PO.PNAME, PO.PSIZE, ISNULL(PO.PQTY,0) ORDER_QTY, " & _
                                               "ISNULL(PO.PQTY,0)-ISNULL(PO.RCV_QTY,0) PQTY, " & _
                                               "ISNULL(PO.RCV_QTY,0) RCV_QTY, " & _
                                               "PO.PUNIT, PO.PAMT BAMT, PO.GCODE, P.ACODE, " & _
                                               "A.ANAME  , PO.PPRC from PS_PURCHASE_ORDER po " & _
                                               "left join ps_product_code p on po.pcode = p.pcode  " & _
                                               vbTab & "left join PS_ACCCODE a on P.ACODE = A.ACODE  where PO_NO = @PO_NO "
            da.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            ' Clearing first makes a new search replace the previous results instead of appending
            ' to them.
            DataTable3.Clear()
            da.Fill(DataTable3)

            ' Renumbers the ITEM column of the freshly loaded rows.
            RearrangeItem(DataTable3, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelectAll.Click
        ' With no focused row the grid is empty, so there is nothing to move.
        If GridView2.FocusedRowHandle = GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        Dim al As New ArrayList

        For i As Integer = 0 To DataTable3.Rows.Count - 1
            Dim data As DataRow = DataTable3.Rows(i)
            'Add data To destination table
            For c As Integer = 0 To DataTable1.Rows.Count - 1
                ' A duplicate is the same PO and PO_ITEM pair already on the receipt; rows with a
                ' blank PO or PO_ITEM are never treated as duplicates.
                If data("PO").ToString <> "" And data("PO_ITEM").ToString <> "" Then
                    If data("PO").ToString = DataTable1.Rows(c)("PO").ToString And data("PO_ITEM").ToString = DataTable1.Rows(c)("PO_ITEM").ToString Then
                        MessageBox.Show("รายการนี้ซ้ำกับ item ที่ " & DataTable1.Rows(c)("ITEM").ToString, "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If
            Next
            ' ImportRow copies the row into DataTable1; the source row is kept in the list for
            ' removal afterwards.
            DataTable1.ImportRow(data)
            'Add data To list
            al.Add(data)
        Next

        ' Removal is done in a second loop because deleting rows while walking them by index would
        ' shift the remaining rows.
        For Each data As DataRow In al
            DataTable3.Rows.Remove(data)
        Next

        DataTable3.Clear()

        ' Marks the copied rows as unchanged in DataTable1.
        DataTable1.AcceptChanges()

        RearrangeItem(DataTable1, "ITEM")
        ' Recalculates the receipt totals from the new set of lines.
        CALC_PS()
    End Sub

    Private Sub BtnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelect.Click
        If GridView2.FocusedRowHandle = GridControl.InvalidRowHandle Then
            Exit Sub
        End If

        ' GetSelectedRows returns grid row handles, and GetDataSourceRowIndex maps each one to its
        ' DataTable3 position; these differ once the grid is sorted or filtered.
        Dim selrow As Integer() = GridView2.GetSelectedRows()
        Dim al As New ArrayList
        For i As Integer = 0 To selrow.Length - 1
            Dim data As DataRow = DataTable3.Rows(GridView2.GetDataSourceRowIndex(selrow(i)))
            'Add data To destination table
            For c As Integer = 0 To DataTable1.Rows.Count - 1
                If data("PO").ToString <> "" And data("PO_ITEM").ToString <> "" Then
                    If data("PO").ToString = DataTable1.Rows(c)("PO").ToString And data("PO_ITEM").ToString = DataTable1.Rows(c)("PO_ITEM").ToString Then
                        MessageBox.Show("รายการนี้ซ้ำกับ item ที่ " & DataTable1.Rows(c)("ITEM").ToString, "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If
            Next
            DataTable1.ImportRow(data)
            'Add data To list
            al.Add(data)
        Next

        ' Only the moved rows are removed, so unselected rows stay in DataTable3 and both tables
        ' are renumbered afterwards.
        For Each data As DataRow In al
            DataTable3.Rows.Remove(data)
        Next

        RearrangeItem(DataTable3, "ITEM")
        RearrangeItem(DataTable1, "ITEM")
        CALC_PS()
    End Sub

    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        If e.Column Is GridView2.Columns("PPRC") Then
            Dim drv As DataRow = Nothing

            ' The new-item row has no data source index yet, so its row is taken from the view
            ' instead.
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                drv = GridView2.GetDataRow(e.RowHandle)
            Else
                drv = DataTable3.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Val reads a blank or non-numeric cell as 0; for example, PQTY 60 at price 12.5 gives
            ' BAMT 750.
            drv("BAMT") = Val(drv("PQTY").ToString) * Val(drv("PPRC").ToString)
        End If


        If e.Column Is GridView2.Columns("PO") Or _
            e.Column Is GridView2.Columns("PO_ITEM") Or _
            e.Column Is GridView2.Columns("PQTY") Then

            ' Clearing one of these cells skips the quantity check.
            If e.Value.ToString = "" Then Exit Sub

            Dim drv As DataRow = Nothing

            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                drv = GridView2.GetDataRow(e.RowHandle)
            Else
                drv = DataTable3.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' Without both the order number and the order line the order row cannot be looked up.
            If drv("PO").ToString = "" Or drv("PO_ITEM").ToString = "" Then Exit Sub

            Dim MINUS_OLD_QTY, MINUS_OLD_PQTY, RECEIVE_QTY As Decimal
            Dim EDIT_PO_NO As String
            Dim EDIT_PO_ITEM As String = ""
            Dim RECEIVE_PO_NO As String
            Dim PO_QTY As Decimal

            MINUS_OLD_QTY = 0
            MINUS_OLD_PQTY = 0
            EDIT_PO_NO = ""
            RECEIVE_PO_NO = ""

            RECEIVE_QTY = 0
            PO_QTY = 0


            '--Recieive QTY & PQTY and PO_QTY

            If e.Value.ToString <> "" Then
                ' หาจำนวนรายการ MINUS_OLD_QTY
                If TbxPS_NO.Text.Trim = "" Then
                    ' A receipt with no number is not yet saved, so none of its quantity has been
                    ' counted against the order.
                    EDIT_PO_NO = ""
                    MINUS_OLD_QTY = 0
                Else
                    Try
                        sqlconn.Open()
                        Dim cmd As SqlCommand = sqlconn.CreateCommand
                        ' Reads what this receipt line was saved with, so its own saved quantity
                        ' can be taken back out of the order's received total.
                        cmd.CommandText = " SELECT isnull(POI.PQTY,0) MINUS_QTY, " & _
                                                "POI.PO_NO, POI.PO_ITEM  " & _
                                                "FROM PS_PURCHASE_ITEM POI  " & _
                                                "WHERE POI.PS_NO = @PS_NO  AND POI.ITEM = @ITEM "
                        cmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
                        cmd.Parameters.AddWithValue("@ITEM", Val(drv("ITEM").ToString))

                        Dim dr As SqlDataReader = cmd.ExecuteReader
                        If dr.Read Then
                            EDIT_PO_NO = dr("PO_NO").ToString
                            EDIT_PO_ITEM = dr("PO_ITEM").ToString
                            MINUS_OLD_QTY = CDec(dr("MINUS_QTY").ToString)
                        End If
                        dr.Close()
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                End If

                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    ' Reads the order line's received total and ordered quantity; if no row
                    ' matches, both stay 0.
                    cmd.CommandText = " SELECT P.PO_NO, isnull(P.RCV_QTY,0) RCV_QTY, " & _
                                        "P.VCODE, P.PS_CODE, P.GCODE, " & _
                                        "P.PNAME, P.PSIZE, P.PUNIT, isnull(P.PQTY,0) PQTY " & _
                                        " FROM PS_PURCHASE_ORDER P  " & _
                                        "WHERE P.PO_NO = @PO_NO  " & _
                                        "AND P.ITEM = @ITEM "
                    cmd.Parameters.AddWithValue("@PO_NO", drv("PO").ToString)
                    cmd.Parameters.AddWithValue("@ITEM", Val(drv("PO_ITEM").ToString))

                    Dim dr As SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        RECEIVE_QTY = CDec(dr("RCV_QTY").ToString)
                        PO_QTY = CDec(dr("PQTY").ToString)
                    End If
                    dr.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                ' The saved quantity is subtracted only if the saved line points at the same PO and
                ' PO line. If the line was moved to another order line, its old quantity counted
                ' against a different order line.
                If EDIT_PO_NO = drv("PO").ToString And Val(EDIT_PO_ITEM) = Val(drv("PO_ITEM").ToString) Then
                    MINUS_OLD_PQTY = MINUS_OLD_QTY
                End If

                ' Up to 10% over the order is accepted; for example, ordered 100, received 40
                ' including this line's saved 30, a new 100 gives 40 + 100 − 30 = 110, not over
                ' 110, but 101 would warn. The warning does not reject the value.
                If Val(RECEIVE_QTY) + Val(Val(drv("PQTY").ToString)) - Val(MINUS_OLD_PQTY) > Val(PO_QTY) * 1.1 Then
                    msgErr("กรอกจำนวนเกิน ใบสั่งซื้อแล้ว")
                End If
            End If
            ' End กำหนด RECEIVE_QTY
        End If
    End Sub

    Private Sub TbxDO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDO_NO.Leave
        ' The delivery-order number is copied into the VAT reference each time the field is left.
        TbxVAT_REFNO.Text = TbxDO_NO.Text
    End Sub

    Private Sub CalTotalAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSpecialDiscount.EditValueChanged, TbxVAT_AMT.EditValueChanged, TbxPS_AMT.EditValueChanged
        ' Total = purchase amount − discount before VAT + VAT − special discount, rounded to 2
        ' places with halves going away from zero; edits to the discount before VAT do not fire
        ' this handler directly.
        TbxTOTAL_AMT.EditValue = Math.Round(Val(TbxPS_AMT.EditValue) - Val(TbxDISCOUNT_BF_VAT.EditValue) + Val(TbxVAT_AMT.EditValue) - Val(TbxSpecialDiscount.EditValue), 2, MidpointRounding.AwayFromZero)
    End Sub

    Private Sub TbxDISCOUNT_BF_VAT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDISCOUNT_BF_VAT.Leave
        CALC_PS()
    End Sub

    Private Sub ChkCASH_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkCASH_FLAG.CheckedChanged
        ' The due date is recalculated whenever the cash flag, invoice date, bill date or credit
        ' value changes.
        CalDueDate()
    End Sub

    Private Sub TbxINV_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_DATE.Leave
        CalDueDate()
    End Sub

    Private Sub TbxBLDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxBLDate.Leave
        CalDueDate()
    End Sub

    Private Sub TbxVCREDIT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCREDIT.EditValueChanged
        CalDueDate()
    End Sub

    Private Sub TbxINV_DATE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxINV_DATE.EditValueChanged
        CalDueDate()
    End Sub

    Private Sub BtnSearchByINV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearchByINV.Click
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Looks up an existing receipt by its invoice reference.
            cmd.CommandText = "SELECT PS_NO FROM PS_PURCHASE WHERE [VAT_REFNO] = @VAT_REFNO "
            cmd.Parameters.AddWithValue("@VAT_REFNO", TbxVAT_REFNO.Text.Trim)

            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' When a match is found the receipt number is filled in and the user is told the
                ' invoice was already entered; otherwise the receipt number keeps its current
                ' text.
                TbxPS_NO.Text = dr("PS_NO").ToString.Trim
                MsgBox("เลขที่ Invoice นี้ ได้กรอกรับแล้วค่ะ")
            End If
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The detail is loaded whenever a receipt number is present, including one already in the
        ' box before the search.
        If TbxPS_NO.Text.Trim <> "" Then
            LoadDetail()
            getLastestNo()
        End If
    End Sub
End Class
