' Loads, validates, saves and cancels a purchase document and its item lines for this form, using
' the shared sqlconn connection and the DataTable1 grid source. LoadHeader reads the header by
' PS_NO and ACTYPE into the controls, and LoadDetail fills DataTable1 with the items. ValidateSave
' checks the controls and rows against ACC_MONTH and ACC_YEAR, SaveData writes the header and then
' each item through stored procedures in one transaction, and DeleteData calls a cancel procedure.
' Each method that opens sqlconn itself closes it in Finally, so the connection must already be
' closed when that method is called. Errors are shown in a message box rather than raised.
Imports System.Data.SqlClient

Partial Public Class PSP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a row matches both the typed PS_NO and the selected ACTYPE. A failed
    ''' query is shown to the user and returns False.
    ''' </summary>
    Private Function LoadHeader() As Boolean
        Dim found As Boolean = False
        ' Holds PS_CODE until after the reader and connection are closed, when it is copied into
        ' CboPS_CODE.
        Dim pstype As String = ""

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns each date into dd/mm/yyyy text, the layout ValidateSave slices. All
            ' joins are inner, so a purchase with no matching PS_PSTYPE, PS_VENDER or PS_PSVENDER
            ' row counts as not found. VNAME comes from the vendor table and VNAME2 from
            ' PS_PSVENDER for this document. TOTAL_AMT is PS_AMT plus VAT_AMT, e.g. 1000 + 70 =
            ' 1070.
            sqlcmd.CommandText = " select P.PS_NO, P.ACTYPE, convert(varchar(10),P.PS_DATE,103) PS_DATE " & _
                                 " 	, P.DO_NO, P.VAT_REFNO, convert(varchar(10),P.INV_DATE,103) INV_DATE " & _
                                 " 	, P.VCODE, V.VNAME, V.VCREDIT " & _
                                 " 	, convert(varchar(10),P.DUE_DATE,103) DUE_DATE " & _
                                 " 	, P.VAT_FLAG, P.VAT_PCT, P.REFUND_FLAG, P.CASH_FLAG, P.VAT_NO " & _
                                 " 	, P.PS_CODE, T.PS_NAME, T.PS_FLAG, P.SERVICE_FLAG, P.REM, P.PS_AMT, P.VAT_AMT, P.PS_AMT+P.VAT_AMT TOTAL_AMT " & _
                                 " 	, P.[USER_ID], P.UPDATE_TIME " & _
                                 " 	, PV.VNAME VNAME2 " & _
                                 " from PS_PURCHASE P, PS_PSTYPE T, PS_VENDER V, PS_PSVENDER PV " & _
                                 " where P.PS_CODE = T.PS_CODE " & _
                                 "   and P.VCODE = V.VCODE " & _
                                 "   and P.ACTYPE = PV.ACTYPE" & _
                                 " and P.PS_NO = PV.PS_NO " & _
                                 "   and P.PS_NO = @PS_NO " & _
                                 "   and P.ACTYPE = @ACTYPE "
            sqlcmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)
            Dim rs As SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is read; any further rows are ignored.
            If rs.Read Then
                TbxDATE.Text = rs("PS_DATE").ToString
                TbxPS_NO.Text = rs("PS_NO").ToString.Trim
                TbxDO_NO.Text = rs("DO_NO").ToString.Trim
                TbxVAT_REFNO.Text = rs("VAT_REFNO").ToString.Trim
                TbxINV_DATE.Text = rs("INV_DATE").ToString
                TbxVCODE.Text = rs("VCODE").ToString.Trim
                TbxVNAME.Text = rs("VNAME").ToString.Trim
                TbxVNAME2.Text = rs("VNAME2").ToString.Trim
                TbxVCREDIT.Text = rs("VCREDIT").ToString.Trim
                TbxDUE_DATE.Text = rs("DUE_DATE").ToString
                ' A set flag is stored as "*". Any other value, including null, leaves the box
                ' unchecked, which matches the "*" or DBNull that SaveData writes.
                ChkVAT_FLAG.Checked = IIf(rs("VAT_FLAG").ToString = "*", True, False)
                TbxVAT_PCT.Text = rs("VAT_PCT").ToString
                ChkREFUND_FLAG.Checked = IIf(rs("REFUND_FLAG").ToString = "*", True, False)
                TbxVAT_NO.Text = rs("VAT_NO").ToString
                ChkCASH_FLAG.Checked = IIf(rs("CASH_FLAG").ToString = "*", True, False)
                pstype = rs("PS_CODE").ToString
                TbxPS_NAME.Text = rs("PS_NAME").ToString.Trim
                ChkSERVICE_FLAG.Checked = IIf(rs("SERVICE_FLAG").ToString = "*", True, False)
                TbxREM.Text = rs("REM").ToString
                ' Amounts are assigned as raw values, so a null column reaches the editor as
                ' DBNull rather than as text.
                TbxPS_AMT.EditValue = rs("PS_AMT")
                TbxVAT_AMT.EditValue = rs("VAT_AMT")
                TbxTOTAL_AMT.EditValue = rs("TOTAL_AMT")

                found = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the reader that is still open.
            sqlconn.Close()
        End Try

        If found = True Then
            ' The type code and the cancel button are set only after a successful load, so
            ' btnCANCEL is enabled only for a document that exists.
            CboPS_CODE.Text = pstype
            btnCANCEL.Enabled = True
        End If

        Return found
    End Function

    ''' <summary>
    ''' Replaces the rows of DataTable1 with the items of the current PS_NO and ACTYPE. Fill opens
    ''' and closes the closed sqlconn by itself. If Fill fails, the table stays empty because it was
    ''' already cleared.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The *= operator is SQL Server's outer-join form, so every item is kept and the order
            ' columns are null when no order line matches. The order number is taken from the
            ' first 8 characters of PO_NO and the order item from character 10. FAMT is the amount
            ' after the percent discount, e.g. BAMT 200 with PERCENT 10 gives 180, and a null
            ' percent counts as 0. OLD_RECORD is '*' on every loaded row.
            da.SelectCommand.CommandText = " select I.PS_NO, I.ACTYPE, I.ITEM, I.ACODE, I.PNAME, I.PSIZE, I.PQTY, I.PUNIT, I.BAMT " & _
                                           "  	, I.[PERCENT] PCT, I.PO_NO, I.GCODE, I.PPRC " & _
                                           "  	, O.GCODE OGCODE, O.PNAME ONAME, O.PSIZE OSIZE, O.PUNIT OUNIT, O.PQTY OQTY, O.RCV_QTY, '*' OLD_RECORD " & _
                                           "    , I.BAMT * (100 - isnull(I.[PERCENT],0)) / 100 FAMT " & _
                                           "   , isnull(I.PPRC,0) PPRC " & _
                                           "  from PS_PURCHASE_ITEM I, PS_PURCHASE_ORDER O " & _
                                           "  where I.PS_NO = @PS_NO " & _
                                           "    and I.ACTYPE = @ACTYPE " & _
                                           "    and SUBSTRING(I.PO_NO,1,8) *= O.PO_NO " & _
                                           "    and SUBSTRING(I.PO_NO,10,1) *= O.ITEM " & _
                                           "  order by I.ITEM "
            da.SelectCommand.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)
            ' Clearing first keeps rows from a previously loaded document from mixing with the new
            ' ones.
            DataTable1.Clear()
            da.Fill(DataTable1)
            If DataTable1.Rows.Count > 0 Then

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs its checks in order and stops at the first failure, which shows a message and usually
    ''' focuses the offending control. A True result means SaveData may run.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxDATE.Text = "" Then
            MsgBox("กรุณากรอก วันที่กรอก ก่อนสั่งบันทึก")
            TbxDATE.Focus()
            Return False
        End If

        If TbxPS_NO.Text = "" Then
            MsgBox("กรุณากรอก เลขที่กรอก ก่อนสั่งบันทึก")
            TbxPS_NO.Focus()
            Return False
        End If

        If TbxREM.Text = "" Then
            MsgBox("กรุณากรอก อธิบายรายการ ก่อนสั่งบันทึก")
            TbxREM.Focus()
            Return False
        End If

        If TbxVNAME2.Text = "" Then
            MsgBox("กรุณากรอก ชื่อบริษัท/ร้านค้า ก่อนสั่งบันทึก")
            TbxVNAME2.Focus()
            Return False
        End If

        If TbxDUE_DATE.Text = "" Then
            MsgBox("กรุณากรอก due date ก่อนสั่งบันทึก")
            TbxDUE_DATE.Focus()
            Return False
        End If

        ' Dates are dd/mm/yyyy, so characters 4-5 hold the month and characters 7-10 the year.
        ' Both the entry date and the invoice date must fall in the accounting period held in
        ' ACC_MONTH and ACC_YEAR.
        If CDbl(TbxDATE.Text.Trim.Substring(3, 2)) <> ACC_MONTH Then
            MessageBox.Show("เดือน ของระบบไม่ตรงกับวันที่กรอก")
            Return False
        End If

        If CDbl(TbxDATE.Text.Trim.Substring(6, 4)) <> ACC_YEAR Then
            MessageBox.Show("ปี ของระบบไม่ตรงกับวันที่กรอก")
            Return False
        End If

        If CDbl(TbxINV_DATE.Text.Trim.Substring(3, 2)) <> ACC_MONTH Then
            MessageBox.Show("เดือน ของระบบไม่ตรงกับ [วันที่ใน Inv]")
            Return False
        End If

        If CDbl(TbxINV_DATE.Text.Trim.Substring(6, 4)) <> ACC_YEAR Then
            MessageBox.Show("ปี ของระบบไม่ตรงกับ [วันที่ใน Inv]")
            Return False
        End If

        ' When ChkPS_FLAG is checked, each item row needs a PO_NO. On a failure the grid moves
        ' focus to that row's PO_NO cell.
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i).Item("PO_NO").ToString = "" And ChkPS_FLAG.Checked Then
                MsgBox("ต้องกรอกเลขที่สั่งซื้อด้วย")

                GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                GridView1.FocusedColumn = GridView1.Columns.Item("PO_NO")

                Return False
            End If

        Next

        ' VAT rules apply only to service documents. If the document is paid in cash, VAT must be
        ' nonzero; otherwise VAT must be nonzero when ChkVAT_FLAG is set and zero when it is not.
        ' Non-service documents skip these checks.
        If ChkSERVICE_FLAG.Checked And ChkCASH_FLAG.Checked Then
            If Val(TbxVAT_AMT.EditValue.ToString) = 0 Then
                MsgBox("ต้องกรอก VAT ด้วย")
                TbxVAT_AMT.Focus()
                Return False
            End If
        ElseIf ChkSERVICE_FLAG.Checked And ChkCASH_FLAG.Checked = False Then
            If ChkVAT_FLAG.Checked = True And Val(TbxVAT_AMT.EditValue.ToString) = 0 Then
                MsgBox("ต้องกรอก VAT ด้วย")
                TbxVAT_AMT.Focus()
                Return False
            ElseIf ChkVAT_FLAG.Checked = False And Val(TbxVAT_AMT.EditValue.ToString) <> 0 Then
                MsgBox("ไม่ต้องกรอก VAT")
                TbxVAT_AMT.Focus()
                Return False
            End If
        End If

        ' For the first ACTYPE option the total must not be positive. Exit Function returns the
        ' Boolean default of False, so saving is blocked.
        If RdoACTYPE.SelectedIndex = 0 Then
            If Val(TbxTOTAL_AMT.EditValue.ToString) > 0 Then
                MsgBox("เป็นใบลดหนี้ต้องกรอกเป็นค่าติดลบ")
                Exit Function
            End If

        End If

        Return True
    End Function

    ''' <summary>
    ''' Writes the header through PSP08_HEADER, then makes one PSP08_DETAIL call per item row, all
    ''' in a single transaction. The commit runs only after every call succeeds; an error skips the
    ''' commit and shows the message.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim trans As SqlTransaction
            trans = sqlconn.BeginTransaction

            Dim sqlcmd As SqlCommand, sqlcmd1 As SqlCommand
            sqlcmd1 = sqlconn.CreateCommand
            sqlcmd1.Connection = sqlconn
            sqlcmd1.Transaction = trans
            sqlcmd1.CommandType = CommandType.StoredProcedure
            sqlcmd1.CommandText = "[PSP08_HEADER]"
            sqlcmd1.Parameters.AddWithValue("@p_BRANCH_CODE", getBranch())
            sqlcmd1.Parameters.AddWithValue("@p_DATE", ThDate2DBDate(TbxDATE.Text))
            sqlcmd1.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
            sqlcmd1.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
            sqlcmd1.Parameters.AddWithValue("@p_ACTYPE", RdoACTYPE.EditValue)
            sqlcmd1.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim)
            sqlcmd1.Parameters.AddWithValue("@p_DO_NO", ParamText(TbxDO_NO.Text))
            sqlcmd1.Parameters.AddWithValue("@p_VAT_REFNO", ParamText(TbxVAT_REFNO.Text))
            sqlcmd1.Parameters.AddWithValue("@p_INV_DATE", ParamText(ThDate2DBDate(TbxINV_DATE.Text)))
            sqlcmd1.Parameters.AddWithValue("@p_VCODE", ParamText(TbxVCODE.Text))
            sqlcmd1.Parameters.AddWithValue("@p_VNAME2", ParamText(TbxVNAME2.Text))
            sqlcmd1.Parameters.AddWithValue("@p_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
            ' Flags are sent as "*" or DBNull, the same encoding LoadHeader reads back.
            sqlcmd1.Parameters.AddWithValue("@p_VAT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", DBNull.Value))
            sqlcmd1.Parameters.AddWithValue("@p_VAT_PCT", ParamText(TbxVAT_PCT.Text))
            sqlcmd1.Parameters.AddWithValue("@p_REFUND_FLAG", IIf(ChkREFUND_FLAG.Checked, "*", DBNull.Value))
            sqlcmd1.Parameters.AddWithValue("@p_VAT_NO", ParamText(TbxVAT_NO.Text))
            sqlcmd1.Parameters.AddWithValue("@p_CASH_FLAG", IIf(ChkCASH_FLAG.Checked, "*", DBNull.Value))
            sqlcmd1.Parameters.AddWithValue("@p_PS_CODE", ParamText(CboPS_CODE.Text))
            sqlcmd1.Parameters.AddWithValue("@p_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked, "*", DBNull.Value))
            sqlcmd1.Parameters.AddWithValue("@p_REM", ParamText(TbxREM.Text))

            sqlcmd1.Parameters.AddWithValue("@p_PS_AMT", ParamText(TbxPS_AMT.EditValue))
            sqlcmd1.Parameters.AddWithValue("@p_VAT_AMT", ParamText(TbxVAT_AMT.EditValue))

            sqlcmd1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd1.ExecuteNonQuery()

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = trans
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSP08_DETAIL]"
            sqlcmd.Parameters.AddWithValue("@p_BRANCH_CODE", getBranch())
            sqlcmd.Parameters.AddWithValue("@p_ACTYPE", RdoACTYPE.EditValue)
            sqlcmd.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_PS_DATE", ThDate2DBDate(TbxDATE.Text))
            sqlcmd.Parameters.AddWithValue("@p_DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text)))
            sqlcmd.Parameters.AddWithValue("@p_DO_NO", ParamText(TbxDO_NO.Text))
            sqlcmd.Parameters.AddWithValue("@p_VCODE", ParamText(TbxVCODE.Text))
            sqlcmd.Parameters.AddWithValue("@p_VAT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@p_VAT_PCT", ParamText(TbxVAT_PCT.Text))
            sqlcmd.Parameters.AddWithValue("@p_CASH_FLAG", IIf(ChkCASH_FLAG.Checked, "*", DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@p_PS_CODE", ParamText(CboPS_CODE.Text))
            sqlcmd.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
            sqlcmd.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
            sqlcmd.Parameters.AddWithValue("@p_INV_DATE", ParamText(ThDate2DBDate(TbxINV_DATE.Text)))
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            ' The item parameters are declared once and given new values for each row, so the
            ' header-level parameters above are sent unchanged on every detail call.
            sqlcmd.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_ACODE", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PUNIT", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PQTY", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_BAMT", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PERCENT", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PPRC", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_PO_NO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters.Add("@p_GCODE", SqlDbType.VarChar, 255)

            Dim row As DataRow
            For Each row In DataTable1.Rows
                ' Rows deleted in the grid are skipped, because their values cannot be read while
                ' the row is in the Deleted state.
                If row.RowState = DataRowState.Deleted Then Continue For

                sqlcmd.Parameters("@p_ITEM").Value = row("ITEM")
                sqlcmd.Parameters("@p_ACODE").Value = row("ACODE")
                sqlcmd.Parameters("@p_PNAME").Value = row("PNAME")
                sqlcmd.Parameters("@p_PSIZE").Value = row("PSIZE")
                sqlcmd.Parameters("@p_PUNIT").Value = row("PUNIT")
                sqlcmd.Parameters("@p_PQTY").Value = row("PQTY")
                sqlcmd.Parameters("@p_BAMT").Value = row("BAMT")
                ' The grid column PCT feeds the procedure parameter @p_PERCENT.
                sqlcmd.Parameters("@p_PERCENT").Value = row("PCT")
                sqlcmd.Parameters("@p_PPRC").Value = row("PPRC")
                sqlcmd.Parameters("@p_PO_NO").Value = row("PO_NO")
                sqlcmd.Parameters("@p_GCODE").Value = row("GCODE")
                sqlcmd.ExecuteNonQuery()
            Next

            ' Committing only here means the header and all of its items are stored together or
            ' not at all.
            trans.Commit()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls PSP08_CANCEL for the current ACTYPE and PS_NO as a single command, with no
    ''' transaction. What cancelling changes is left to the procedure.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSP08_CANCEL]"
            sqlcmd.Parameters.AddWithValue("@p_ACTYPE", RdoACTYPE.EditValue)
            sqlcmd.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSP08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's entry on the main menu when the form closes.
        mainMenu.mnuPSP08.Enabled = True
    End Sub
End Class
