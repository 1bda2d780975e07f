' Handles the purchase-order screen's events. It moves request lines from the source grid
' (DataTable2) into the order lines (DataTable1), keeps line amounts and totals current, and
' checks vendor, purchase-type and machine codes against SQL Server. It also prints, closes and
' cancels the order. Each database step opens the shared sqlconn, runs a parameterized query or
' stored procedure, and closes the connection in a Finally block, so every handler expects the
' connection to be closed when it starts. BtnPrintPO is enabled by BtnPrint only for an approved
' order, and it prints the report that BtnPrint loaded.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Partial Public Class PSP01
    Inherits System.Windows.Forms.Form

#Region "Member"

#End Region

#Region "Event"
    ''' <summary>
    ''' Keeps PAMT equal to quantity times price when either pair of columns is edited, and only
    ''' when both cells of the pair hold a value. The new-item row has no source index, so its
    ''' DataRow comes from the view. Other rows are found in DataTable2 by source index so that grid
    ''' sorting or filtering never picks the wrong row. Example: PQTY 3 and PPRC 12.5 give PAMT
    ''' 37.5.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView2.CellValueChanged

        If e.Column Is GridView2.Columns("PQTY") Or e.Column Is GridView2.Columns("PPRC") Then
            If Not Convert.ToString(GridView2.GetRowCellValue(e.RowHandle, "PQTY")) = "" And Not Convert.ToString(GridView2.GetRowCellValue(e.RowHandle, "PPRC")) = "" Then
                Dim ndr As DataRow = Nothing
                If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                    ndr = GridView2.GetDataRow(e.RowHandle)
                Else
                    ndr = DataTable2.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
                End If
                ndr("PAMT") = ndr("PQTY") * ndr("PPRC")
            End If
        End If
        ' Writes the same PAMT column as the block above, so the pair edited last wins. For
        ' example, ORDER_PACK_QTY 2 and PRICE_PER_PACK 100 set PAMT to 200 whatever PQTY times
        ' PPRC gave.
        If e.Column Is GridView2.Columns("ORDER_PACK_QTY") Or e.Column Is GridView2.Columns("PRICE_PER_PACK") Then
            If Not Convert.ToString(GridView2.GetRowCellValue(e.RowHandle, "ORDER_PACK_QTY")) = "" And Not Convert.ToString(GridView2.GetRowCellValue(e.RowHandle, "PRICE_PER_PACK")) = "" Then
                Dim ndr As DataRow = Nothing
                If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                    ndr = GridView2.GetDataRow(e.RowHandle)
                Else
                    ndr = DataTable2.Rows(GridView2.GetDataSourceRowIndex(e.RowHandle))
                End If
                ndr("PAMT") = ndr("ORDER_PACK_QTY") * ndr("PRICE_PER_PACK")
            End If
        End If



    End Sub

    ''' <summary>
    ''' Checks a vendor code typed into the VCODE cell against PS_VENDER before the editor commits.
    ''' On a match the value is replaced by the stored code and VABV is filled in. With no match
    ''' VABV is cleared and the edit is rejected with an error text, which keeps the user in the
    ''' cell. An empty value is accepted without a query. A database error also rejects the edit.
    ''' </summary>
    Private Sub GridView2_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView2.ValidatingEditor
        If GridView2.FocusedColumn Is GridView2.Columns("VCODE") Then
            If Not e.Value.ToString = "" Then
                Try
                    sqlconn.Open()
                    Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                    sqlcomm.CommandText = "select VCODE, VABV from PS_VENDER where VCODE = @VCODE"
                    sqlcomm.Parameters.AddWithValue("@VCODE", e.Value.ToString)
                    Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                    If sqldr.Read Then
                        e.Value = sqldr("VCODE").ToString
                        GridView2.SetRowCellValue(GridView2.FocusedRowHandle, "VABV", sqldr("VABV"))
                        e.Valid = True
                    Else
                        GridView2.SetRowCellValue(GridView2.FocusedRowHandle, "VABV", DBNull.Value)
                        e.ErrorText = "ไม่มีรหัสผู้ขายนี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            Else
                e.Valid = True
            End If
        End If
    End Sub


    Private Sub BtnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelect.Click
        ' Stops when the grid has no focused row, which happens when it shows nothing.
        If ((GridView2.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle)) Then
            Exit Sub
        End If

        Dim selectItem As New ArrayList
        Dim rowIndex() As Integer
        ' Selected row handles are turned into DataTable2 rows through their source index, so the
        ' order of the selection drives the order of the import.
        rowIndex = GridView2.GetSelectedRows()
        Dim i As Integer
        For i = 0 To rowIndex.Length - 1
            Dim ndr As DataRow
            ndr = DataTable2.Rows(GridView2.GetDataSourceRowIndex(rowIndex(i)))
            Dim j As Integer
            ' The duplicate check applies only when IP_NO and REQ_ITEM are both non-empty. A match
            ' on both keys with any DataTable1 line stops the whole loop. Rows imported before the
            ' match stay in DataTable1 and are still removed below. The duplicate row and the
            ' selected rows after it stay in DataTable2.
            For j = 0 To DataTable1.Rows.Count - 1
                'ถ้าซ้ำ ให้ message แจ้ง แล้ว ถอยหลัง ออก
                If Not ndr.Item("IP_NO").ToString = "" And Not ndr.Item("REQ_ITEM").ToString = "" Then
                    If ndr.Item("IP_NO").ToString = DataTable1.Rows(j).Item("IP_NO").ToString And _
                        ndr.Item("REQ_ITEM").ToString = DataTable1.Rows(j).Item("REQ_ITEM").ToString Then
                        MessageBox.Show("รายการนี้ซ้ำกับ item ที่ " & DataTable1.Rows(j).Item("ITEM").ToString, "คำเตือน", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GoTo RemoveSelected
                    End If
                End If
            Next

            ' ImportRow copies the row and its values into DataTable1. The source row is only
            ' collected here and removed after the loop, so DataTable2 does not change while it is
            ' being walked.
            DataTable1.ImportRow(ndr)
            selectItem.Add(ndr)
        Next
RemoveSelected:
        For Each ndr As DataRow In selectItem
            DataTable2.Rows.Remove(ndr)
        Next

        ' Both tables go to RearrangeItem on ITEM once the rows have moved. SummaryTotalAmt runs
        ' last, after both tables are settled.
        RearrangeItem(DataTable1, "ITEM")
        RearrangeItem(DataTable2, "ITEM")
        SummaryTotalAmt()
    End Sub
    ''' <summary>
    ''' Works like BtnSelect but walks every DataTable2 row in table order and ignores the grid's
    ''' selection, sort and filter. The focused-row check only blocks the move when the grid has no
    ''' focused row.
    ''' </summary>
    Private Sub BtnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelectAll.Click

        If ((GridView2.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle)) Then
            Exit Sub
        End If

        Dim selectItem As New ArrayList
        Dim i As Integer
        For i = 0 To DataTable2.Rows.Count - 1
            Dim row As DataRow = DataTable2.Rows(i)
            Dim j As Integer
            For j = 0 To DataTable1.Rows.Count - 1
                'ถ้าซ้ำ ให้ message แจ้ง แล้ว ถอยหลัง ออก
                If Not row.Item("IP_NO").ToString = "" And Not row.Item("REQ_ITEM").ToString = "" Then
                    If row.Item("IP_NO").ToString = DataTable1.Rows(j).Item("IP_NO").ToString And _
                        row.Item("REQ_ITEM").ToString = DataTable1.Rows(j).Item("REQ_ITEM").ToString Then
                        MessageBox.Show("รายการนี้ซ้ำกับ item ที่ " & DataTable1.Rows(j).Item("ITEM").ToString, "คำเตือน", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        GoTo RemoveSelected
                    End If
                End If
            Next

            DataTable1.ImportRow(row)
            ' Rows are removed only after the loop, because removing them inside the For i loop
            ' would shift the indexes and skip rows.
            selectItem.Add(row)
        Next
RemoveSelected:
        For Each row As DataRow In selectItem
            DataTable2.Rows.Remove(row)
        Next

        RearrangeItem(DataTable1, "ITEM")
        RearrangeItem(DataTable2, "ITEM")
        SummaryTotalAmt()
    End Sub

    ''' <summary>
    ''' Looks up the purchase type for the code box. When it is found the name is shown. When it is
    ''' not found a message appears, focus returns to the box and the previous name stays. A blank
    ''' code clears the name without a query.
    ''' </summary>
    Private Sub TbxPS_CODE_KeyChange(ByVal key As String) Handles TbxPS_CODE.KeyChange
        If Not TbxPS_CODE.Text.Trim = "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select PS_CODE, PS_NAME from PS_PSTYPE where PS_CODE = @PS_CODE"
                sqlcomm.Parameters.AddWithValue("@PS_CODE", TbxPS_CODE.Text.Trim)
                Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                If sqldr.Read Then
                    TbxPS_NAME.Text = sqldr("PS_NAME").ToString
                Else

                    MsgBox("ไม่มีประเภทซื้อนี้")
                    TbxPS_CODE.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxPS_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup as KeyChange, so the name matches the final text when focus leaves the
    ''' box.
    ''' </summary>
    Private Sub TbxPS_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPS_CODE.Leave
        If Not TbxPS_CODE.Text.Trim = "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select PS_CODE, PS_NAME from PS_PSTYPE where PS_CODE = @PS_CODE"
                sqlcomm.Parameters.AddWithValue("@PS_CODE", TbxPS_CODE.Text.Trim)
                Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                If sqldr.Read Then
                    TbxPS_NAME.Text = sqldr("PS_NAME").ToString
                Else

                    MsgBox("ไม่มีประเภทซื้อนี้")
                    TbxPS_CODE.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxPS_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Looks up the header vendor. A match rewrites the box to the stored code and shows VNAME in
    ''' TbxVABV. No match clears both boxes. Blank text does nothing and leaves any earlier name in
    ''' place.
    ''' </summary>
    Private Sub TbxVCode_KeyChange(ByVal key As String) Handles TbxVCode.KeyChange
        If TbxVCode.Text <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select VCODE, VNAME from PS_VENDER where VCODE = @VCODE"
                sqlcomm.Parameters.AddWithValue("@VCODE", TbxVCode.Text)
                Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                If sqldr.Read Then
                    TbxVCode.Text = sqldr("VCODE").ToString
                    TbxVABV.Text = sqldr("VNAME").ToString

                Else
                    TbxVABV.Text = ""
                    ' Because the code box is cleared here, a later Leave sees empty text and
                    ' skips the query.
                    TbxVCode.Text = ""
                    MessageBox.Show("ไม่มีรหัสผู้ขายนี้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs the same vendor lookup as KeyChange so the result holds when focus leaves the box.
    ''' </summary>
    Private Sub TbxVCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCode.Leave
        If TbxVCode.Text <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select VCODE, VNAME from PS_VENDER where VCODE = @VCODE"
                sqlcomm.Parameters.AddWithValue("@VCODE", TbxVCode.Text)
                Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                If sqldr.Read Then
                    TbxVCode.Text = sqldr("VCODE").ToString
                    TbxVABV.Text = sqldr("VNAME").ToString

                Else
                    TbxVABV.Text = ""
                    TbxVCode.Text = ""
                    MessageBox.Show("ไม่มีรหัสผู้ขายนี้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Needs a PO number. One of four report classes is chosen from two choices: language index 0
    ''' or any other, and currency text exactly "THB" or anything else. Example: index 1 with "USD"
    ''' loads PO_ENG_Report.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If TbxPO_NO.Text = "" Then
            MessageBox.Show("กรุณากรอก [เลขที่ใบสั่งซื้อ]", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPO_NO.Focus()
            Exit Sub
        End If
        If rdoLanguage.SelectedIndex = 0 Then
            If CboUnitPrice.Text = "THB" Then
                ReportViewerMini1.InitReport(New POD_Report)
            Else
                ReportViewerMini1.InitReport(New PO_Report)
            End If

        Else
            If CboUnitPrice.Text = "THB" Then
                ReportViewerMini1.InitReport(New POD_ENG_Report)
            Else
                ReportViewerMini1.InitReport(New PO_ENG_Report)
            End If
        End If
        ReportViewerMini1.ClearReport()
        Try
            Cursor = Cursors.WaitCursor
            '##########################################################################'
            If DataTable1.Rows(0)("APPROVED").ToString = "Y" Then
                ReportViewerMini1.CrystalReportViewer1.ShowExportButton = True
                BtnPrintPO.Enabled = True
                ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
            Else
                ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
                BtnPrintPO.Enabled = False
                ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
            End If
            ' The PO_NO parameter is set after InitReport and ClearReport and before ViewReport,
            ' so the report shows only this order.
            ReportViewerMini1.AddParameterWithValue("PO_NO", TbxPO_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            '##########################################################################'
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
        ' Moves to the preview tab even when loading the report raised an error.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub
    ''' <summary>
    ''' Prints the loaded report first, outside the Try. Then it runs PSP01_PRINT with the PO number
    ''' and LoginUser inside a transaction.
    ''' </summary>
    Private Sub BtnPrintPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintPO.Click
        If TbxPO_NO.Text = "" Then
            MessageBox.Show("กรุณากรอก [เลขที่ใบสั่งซื้อ]", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPO_NO.Focus()
            Exit Sub
        End If
        ReportViewerMini1.PrintReport()
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand
            Dim trn As SqlTransaction = sqlconn.BeginTransaction
            sqlComm = sqlconn.CreateCommand
            sqlComm.Connection = sqlconn
            sqlComm.Transaction = trn
            sqlComm.CommandType = CommandType.Text
            ' CommandTimeout is in seconds. The line after this one sets StoredProcedure, which
            ' replaces the Text type set above.
            sqlComm.CommandTimeout = 10000
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "PSP01_PRINT"
            sqlComm.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            sqlComm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlComm.ExecuteNonQuery()
            ' If ExecuteNonQuery throws, Commit is skipped and the Catch only shows the message.
            trn.Commit()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Marks the order closed by setting CLOSE_FLAG to '*' for the PO number. The button is
    ''' disabled only when the update succeeds, because an exception jumps straight to the Catch.
    ''' </summary>
    Private Sub BtnClosePO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClosePO.Click
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "update PS_PURCHASE_ORDER set CLOSE_FLAG = '*' where PO_NO = @PO_NO"
            sqlcomm.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            sqlcomm.ExecuteNonQuery()
            BtnClosePO.Enabled = False
            MsgBox("ปิด P/O นี้เรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub TbxVAT_PCT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVAT_PCT.EditValueChanged
        SummaryTotalAmt()
    End Sub
    ''' <summary>
    ''' Cancels only when ISDATAEXIST returns "U" and no PS_PURCHASE_ITEM row exists for the PO
    ''' number. canDelete becomes True only when that query returns no rows. A query error shows its
    ''' message and leaves the handler before anything changes.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        Dim str As String = ISDATAEXIST()
        '#########################################################################################'
        'ตรวจสอบ ว่า ใบ PO รับของแล้วหรือยัง ถ้ารับแล้ว จะไม่อนุญาตยกเลิก
        Dim canDelete As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "Select PO_NO From PS_PURCHASE_ITEM  WHERE PO_NO = @p_PO_NO"
            sqlComm.Parameters.AddWithValue("@p_PO_NO", TbxPO_NO.Text.Trim)
            Dim sqldr As SqlDataReader = sqlComm.ExecuteReader
            If sqldr.Read = True Then
                canDelete = False
            Else
                canDelete = True
            End If
            sqldr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        '#########################################################################################'
        If str = "U" Then
            If canDelete Then
                If MessageBox.Show("ต้องการยกเลิกข้อมูล" & "  " & TbxPO_NO.Text.Trim & " " & "หรือไม่?", "Warning!", _
                              MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                    ' PSP01_CANCEL runs inside a transaction. Because the Catch exits,
                    ' ClearControl is reached only after a successful commit.
                    Try
                        sqlconn.Open()
                        Dim tran As SqlTransaction = sqlconn.BeginTransaction
                        Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                        sqlcomm.CommandType = CommandType.StoredProcedure
                        sqlcomm.CommandText = "PSP01_CANCEL"
                        sqlcomm.Connection = sqlconn
                        sqlcomm.Transaction = tran
                        sqlcomm.Parameters.AddWithValue("@p_PO_NO", TbxPO_NO.Text.Trim)
                        sqlcomm.ExecuteNonQuery()
                        tran.Commit()
                        MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
                    Catch ex As Exception
                        MsgBox(ex.Message)
                        Exit Sub
                    Finally
                        sqlconn.Close()
                    End Try
                    ClearControl()
                End If
            Else
                MessageBox.Show("ไม่สามารถยกเลิก P/O นี้ได้ เนื่องจากมีการกรอกรับข้อมูลที่หน้าจอ PSP02 เรียบร้อยแล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If
    End Sub


    ''' <summary>
    ''' Total equals the amount, minus the discount before VAT, plus VAT, minus the special
    ''' discount. Example: 1000 − 50 + 66.5 − 16.5 = 1000. Val reads the leading number from each
    ''' value. A change to the discount before VAT goes through SummaryTotalAmt instead of this
    ''' handler.
    ''' </summary>
    Private Sub CalTotalAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPS_AMT.EditValueChanged, TbxVAT_AMT.EditValueChanged, TbxSpecialDiscount.EditValueChanged
        TbxTOTAL_AMT.EditValue = Val(TbxPS_AMT.EditValue) - Val(TbxDISCOUNT_BF_VAT.EditValue) + Val(TbxVAT_AMT.EditValue) - Val(TbxSpecialDiscount.EditValue)
    End Sub

    Private Sub TbxDISCOUNT_BF_VAT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDISCOUNT_BF_VAT.EditValueChanged
        SummaryTotalAmt()
    End Sub
    ''' <summary>
    ''' Enter in the REQ_ITEM column commits the editor, appends a new row and moves to PCODE.
    ''' Setting Handled stops the grid's own Enter navigation.
    ''' </summary>
    Private Sub GridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown
        If (e.KeyCode = Keys.Enter) And (GridView1.FocusedColumn Is GridView1.Columns("REQ_ITEM")) Then
            GridView1.CloseEditor()
            GridView1.AddNewRow()
            GridView1.FocusedColumn = GridView1.Columns("PCODE")
            e.Handled = True
        End If
    End Sub


    ''' <summary>
    ''' Fills the machine name from CS_MACHINE_CODE. A blank code or an unknown one sets both boxes
    ''' to GENERAL, and an unknown code also shows an error.
    ''' </summary>
    Private Sub TbxMCCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxMCCode.Leave
        If TbxMCCode.Text <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select MC_CODE, MC_NAME from CS_MACHINE_CODE where MC_CODE = @MCCODE"
                sqlcomm.Parameters.AddWithValue("@MCCODE", TbxMCCode.Text)
                Dim sqldr As SqlDataReader = sqlcomm.ExecuteReader()
                If sqldr.Read Then
                    TbxMCCode.Text = sqldr("MC_CODE").ToString
                    TbxMCName.Text = sqldr("MC_NAME").ToString

                Else
                    TbxMCCode.Text = "GENERAL"
                    TbxMCName.Text = "GENERAL"
                    MessageBox.Show("ไม่มีรหัสเครื่องจักรนี้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxMCCode.Text = "GENERAL"
            TbxMCName.Text = "GENERAL"
        End If
    End Sub
#End Region

End Class
