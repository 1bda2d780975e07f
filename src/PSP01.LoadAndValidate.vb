' Handles the PSP01 purchase order form: it resets the entry controls, loads one order by number
' into DataTable1 and the header fields, binds the lookup controls and product list, and checks
' header and item rows before a save. LoadDetail fills DataTable1 with one row per order line, and
' header values repeat on every row. ValidateSave then reads the rows of DataTable1 that are not
' deleted. loadRefData sets the connection string on sqlconn, which LoadDetail later queries with.
' The approval flag locks grid columns and buttons after a load, and ClearControl unlocks them
' again.
Imports System.Data.SqlClient
Imports LORROZA_ACC.Configuration

Partial Public Class PSP01

    ''' <summary>
    ''' Compares Val of the item column across rows that are not deleted and returns the highest
    ''' value, so new lines can be numbered after it. Items 1, 3 and a deleted 5 give 3. An empty
    ''' table gives 0. CInt rounds a fractional maximum.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim vMAXITEM As Integer = 0
        For Each dr As DataRow In DT.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If vMAXITEM < Val(dr(ItemColName)) Then
                    vMAXITEM = CInt(Val(dr(ItemColName)))
                End If
            End If
        Next
        Return vMAXITEM
    End Function

    ''' <summary>
    ''' Renumbers the rows that are not deleted as 1, 2, 3… in table order, so items 1, 2 (deleted),
    ''' 3 become 1, skipped, 2. Deleted rows must be skipped because reading or writing their fields
    ''' throws.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim vITEM As Integer = 1
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = vITEM
                vITEM += 1
            End If
        Next
    End Sub

    Private Sub ClearControl()
        ' The day part accepts 01–09, 10–19, 20–29, 30 and 31. The month and year are fixed
        ' literals from ACC_MONTH and ACC_YEAR, so only dates inside the current accounting period
        ' can be typed.
        TbxDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxPO_DATE.Text = ""
        TbxPO_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxPS_CODE.Text = ""
        TbxPS_NAME.Text = ""
        TbxEmp_Code.Text = ""
        TbxEMP_NAME.Text = ""
        TbxGCode.Text = ""
        TbxGNAME.Text = ""
        ' Removes every row from all tables of DataSet1, so no lines from a previously loaded
        ' order remain.
        DataSet1.Clear()
        TbxReqNo.Text = ""
        TbxRefNo.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDevliPlace.Text = "LORROZA"
        TbxNeedDate.Text = ""
        TbxVCode.Text = ""
        TbxVABV.Text = ""
        TbxVAT_PCT.Text = ""
        tbxRemark.Text = ""
        TbxPS_AMT.EditValue = 0.0
        TbxDISCOUNT_BF_VAT.EditValue = 0.0
        TbxVAT_AMT.EditValue = 0.0
        TbxSpecialDiscount.EditValue = 0.0
        TbxTOTAL_AMT.EditValue = 0.0
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        CboUnitPrice.SelectedIndex = -1
        rdoLanguage.SelectedIndex = 1
        TbxMCCode.Text = ""
        TbxMCName.Text = ""
        ' Save is on and the print and close buttons are off. LoadDetail turns print on when it
        ' finds an order.
        btnSAVE.Enabled = True
        BtnPrint.Enabled = False
        BtnClosePO.Enabled = False
        BtnPrintPO.Enabled = False

        ' Reopens the grid columns that LoadDetail locks when an order is approved.
        GridView1.Columns("PCODE").OptionsColumn.AllowEdit = True
        GridView1.Columns("PNAME").OptionsColumn.AllowEdit = True
        GridView1.Columns("PSIZE").OptionsColumn.AllowEdit = True
        GridView1.Columns("ORDER_PACK_QTY").OptionsColumn.AllowEdit = True
        GridView1.Columns("ORDER_UNIT").OptionsColumn.AllowEdit = True
        GridView1.Columns("PRICE_PER_PACK").OptionsColumn.AllowEdit = True
        GridView1.Columns("PAMT").OptionsColumn.AllowEdit = True
        GridView1.Columns("IP_NO").OptionsColumn.AllowEdit = True
        GridView1.Columns("REQ_ITEM").OptionsColumn.AllowEdit = True

        BtnSelect.Enabled = True
        BtnSelectAll.Enabled = True
    End Sub

    ''' <summary>
    ''' Loads the order whose number is in TbxPO_NO. The inner joins to the type, employee,
    ''' department and vendor tables drop any line without a match, while the machine join is a left
    ''' join. Derived table A sums PPRC over the order and compares it with the currency threshold
    ''' in CS_LOV_MASTER. For example, with a threshold of 50000 and a sum of 60000, EXCEED is Y and
    ''' APPROVED is Y only when both approval flags are '*'. Dates use style 103 (dd/mm/yyyy) to
    ''' match the edit masks. SHORTAGE_QTY treats a null quantity as 0, and db_flag marks rows that
    ''' came from the database.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select PO.PO_NO, convert(varchar(10),PO.INPUT_DATE,103) INPUT_DATE, convert(varchar(10),PO.PO_DATE,103) PO_DATE, PO.PS_CODE, T.PS_NAME, PO.EMP_CODE, E.PNAME EMP_NAME, PO.GCODE, D.GNAME, PO.[USER_ID], PO.UPDATE_DATE  " & vbCrLf &
                                            " 	, PO.ITEM, PO.PCODE, PO.PNAME, PO.PSIZE, PO.PQTY, PO.PUNIT, PO.PPRC, PO.PAMT, PO.DISCOUNT, convert(varchar(10),PO.NEED_DATE,103) NEED_DATE  " & vbCrLf &
                                            " 	, PO.VCODE, V.VABV, V.VNAME, PO.JOB_NO, PO.MC_NO, PO.ALLOW_FLAG, PO.ORDER_FLAG, PO.CANCEL_FLAG, PO.REM, PO.RCV_QTY, PO.IP_NO, PO.REQ_ITEM, PO.UNIT_PRICE, PO.PO_REF_NO, PO.PAYMENT_TERM, PO.DELIVERY_PLACE, PO.DISCOUNT_BF_VAT, PO.VAT_PCT, PO.SPECIAL_DISCOUNT  " & vbCrLf &
                                            "   , PO.APPROVE_FLAG, PO.APPROVE_BY, convert(varchar(10),PO.APPROVE_DATE,103) APPROVE_DATE, PO.CLOSE_FLAG, A.APPROVED, ISNULL(PO.PQTY,0)-ISNULL(PO.RCV_QTY,0) SHORTAGE_QTY, '*' db_flag, PO.ORDER_UNIT, PO.ORDER_PACK_QTY, PO.PRICE_PER_PACK  " & vbCrLf &
                                            "   , PO.APPROVE_FLAG2, PO.APPROVE_BY2, convert(varchar(10),PO.APPROVE_DATE2,103) APPROVE_DATE2, PO.REMARK, PO.VAT_AMT  " & vbCrLf &
                                            "   , PO.MC_CODE, CASE WHEN PO.MC_CODE = 'GENERAL' THEN 'GENERAL' ELSE M.MC_NAME END MC_NAME " & vbCrLf &
                                            "   , PO.EV_FLAG " & vbCrLf &
                                            " from PS_PURCHASE_ORDER PO LEFT JOIN CS_MACHINE_CODE M ON PO.MC_CODE = M.MC_CODE " & vbCrLf &
                                            " 		, PS_PSTYPE T, PS_EMPLOYEE E, PS_DEPARTMENT D, PS_VENDER V,  " & vbCrLf &
                                            " 	   (SELECT CASE WHEN (APPROVE_FLAG = '*' and APPROVE_FLAG2 = '*' and EXCEED = 'Y') OR (APPROVE_FLAG = '*' and EXCEED = 'N') THEN 'Y'  " & vbCrLf &
                                            " 					ELSE 'N' END APPROVED  " & vbCrLf &
                                            " 		FROM (SELECT AMOUNT, APPROVE_FLAG, APPROVE_FLAG2, UNIT_PRICE,  " & vbCrLf &
                                            " 						CASE WHEN AMOUNT > (SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = CASE UNIT_PRICE   " & vbCrLf &
                                            " 											WHEN 'THB' THEN 'APPROVE_THB' WHEN 'USD' THEN 'APPROVE_USD' WHEN 'JPY' THEN 'APPROVE_JPY' END) THEN 'Y'   " & vbCrLf &
                                            " 											ELSE 'N' END EXCEED  " & vbCrLf &
                                            " 				FROM (SELECT SUM(PPRC) AMOUNT, APPROVE_FLAG, APPROVE_FLAG2, UNIT_PRICE  " & vbCrLf &
                                            " 						FROM PS_PURCHASE_ORDER WHERE PO_NO = @PO_NO GROUP BY PO_NO, APPROVE_FLAG, APPROVE_FLAG2, UNIT_PRICE) A) A) A  " & vbCrLf &
                                            " where PO.PS_CODE = T.PS_CODE  " & vbCrLf &
                                            "   AND PO.EMP_CODE = E.PCODE  " & vbCrLf &
                                            "   AND PO.GCODE = D.GCODE  " & vbCrLf &
                                            "   AND PO.VCODE = V.VCODE  " & vbCrLf &
                                            "   AND PO.PO_NO = @PO_NO "

            da.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            ' Cleared before Fill so lines from an earlier order do not accumulate.
            DataTable1.Clear()
            da.Fill(DataTable1)
            If DataTable1.Rows.Count > 0 Then
                ' Header fields come from the first row, since every line repeats them. If no row
                ' is found, all controls keep their current values.
                TbxPO_NO.Text = DataTable1.Rows(0)("PO_NO").ToString
                TbxDATE.Text = DataTable1.Rows(0)("INPUT_DATE").ToString
                TbxPO_DATE.Text = DataTable1.Rows(0)("PO_DATE").ToString
                TbxPS_CODE.Text = DataTable1.Rows(0)("PS_CODE").ToString
                TbxPS_NAME.Text = DataTable1.Rows(0)("PS_NAME").ToString
                TbxEmp_Code.Text = DataTable1.Rows(0)("EMP_CODE").ToString
                TbxEMP_NAME.Text = DataTable1.Rows(0)("EMP_NAME").ToString
                TbxGCode.Text = DataTable1.Rows(0)("GCODE").ToString
                TbxGNAME.Text = DataTable1.Rows(0)("GNAME").ToString
                tbxUSER_ID.Text = DataTable1.Rows(0)("USER_ID").ToString
                tbxUPDATE_DATE.Text = DataTable1.Rows(0)("UPDATE_DATE").ToString
                TbxRefNo.Text = DataTable1.Rows(0)("PO_REF_NO").ToString
                TbxPaymentTerm.Text = DataTable1.Rows(0)("PAYMENT_TERM").ToString
                TbxDevliPlace.Text = DataTable1.Rows(0)("DELIVERY_PLACE").ToString
                TbxNeedDate.Text = DataTable1.Rows(0)("NEED_DATE").ToString
                TbxVCode.Text = DataTable1.Rows(0)("VCODE").ToString
                TbxVABV.Text = DataTable1.Rows(0)("VNAME").ToString
                TbxDISCOUNT_BF_VAT.EditValue = Val(DataTable1.Rows(0)("DISCOUNT_BF_VAT").ToString)
                TbxVAT_PCT.EditValue = Val(DataTable1.Rows(0)("VAT_PCT").ToString)
                TbxSpecialDiscount.EditValue = Val(DataTable1.Rows(0)("SPECIAL_DISCOUNT").ToString)
                ' Nested IIf maps the currency text to a combo index: THB→0, USD→1, YEN→2, EUR→3,
                ' and any other text→-1, which means no selection.
                CboUnitPrice.SelectedIndex = IIf(DataTable1.Rows(0)("UNIT_PRICE").ToString = "THB", 0, IIf(DataTable1.Rows(0)("UNIT_PRICE").ToString = "USD", 1, IIf(DataTable1.Rows(0)("UNIT_PRICE").ToString = "YEN", 2, IIf(DataTable1.Rows(0)("UNIT_PRICE").ToString = "EUR", 3, -1))))
                tbxRemark.Text = DataTable1.Rows(0)("REMARK").ToString
                TbxMCCode.Text = DataTable1.Rows(0)("MC_CODE").ToString
                TbxMCName.Text = DataTable1.Rows(0)("MC_NAME").ToString
                chkEV.Checked = IIf(DataTable1.Rows(0)("EV_FLAG").ToString = "*", True, False)
                SummaryTotalAmt()

                ' Assigned after SummaryTotalAmt, so whatever that call put in TbxVAT_AMT is
                ' replaced by the stored VAT amount.
                TbxVAT_AMT.EditValue = Val(DataTable1.Rows(0)("VAT_AMT").ToString)
                ' An approved order keeps Save enabled but locks the line columns and the
                ' selection buttons. Close PO is offered only when CLOSE_FLAG is empty, and a null
                ' flag also becomes "" through ToString.
                If DataTable1.Rows(0)("APPROVE_FLAG").ToString = "*" Then
                    btnSAVE.Enabled = True
                    GridView1.Columns("PCODE").OptionsColumn.AllowEdit = False
                    GridView1.Columns("PNAME").OptionsColumn.AllowEdit = False
                    GridView1.Columns("PSIZE").OptionsColumn.AllowEdit = False
                    GridView1.Columns("ORDER_PACK_QTY").OptionsColumn.AllowEdit = False
                    GridView1.Columns("ORDER_UNIT").OptionsColumn.AllowEdit = False
                    GridView1.Columns("PRICE_PER_PACK").OptionsColumn.AllowEdit = False
                    GridView1.Columns("PAMT").OptionsColumn.AllowEdit = False
                    GridView1.Columns("IP_NO").OptionsColumn.AllowEdit = False
                    GridView1.Columns("REQ_ITEM").OptionsColumn.AllowEdit = False
                    BtnSelect.Enabled = False
                    BtnSelectAll.Enabled = False
                    If DataTable1.Rows(0)("CLOSE_FLAG").ToString = "" Then
                        BtnClosePO.Enabled = True
                    End If
                End If
                BtnPrint.Enabled = True
            End If
        Catch ex As Exception
            ' An exception leaves the form partly filled with whatever was set before the failure.
            MsgBox(ex.Message)
        End Try


    End Sub

Private Sub loadRefData()
    ' Must run before any query, because every later command created from sqlconn uses this
    ' connection string.
    sqlconn.ConnectionString = GetAccSqlConnString()

    ' The PO number and request number lookups list distinct values. The other four lookups show a
    ' code with its name from their master tables.
    TbxPO_NO.InitControlDistinct(sqlconn, "PO_NO", "PS_PURCHASE_ORDER")
    TbxPO_NO.popupTextbox.BackColor = Color.PeachPuff
    TbxReqNo.InitControlDistinct(sqlconn, "IP_NO", "PS_REQUEST")
    TbxPS_CODE.InitControl(sqlconn, "PS_CODE", "PS_CODE, PS_NAME", "PS_PSTYPE")
    TbxVCode.InitControl(sqlconn, "VCODE", "VCODE, VNAME", "PS_VENDER")
    TbxEmp_Code.InitControl(sqlconn, "PCODE", "PCODE, PNAME", "PS_EMPLOYEE")
    TbxGCode.InitControl(sqlconn, "GCODE", "GCODE, GNAME", "PS_DEPARTMENT")
    Try
        Dim sqlDa As New SqlDataAdapter
        sqlDa.SelectCommand = sqlconn.CreateCommand
            ' Only product columns are selected. DISTINCT collapses the duplicates the join
            ' creates when a product has several stock or stuff rows, so each product appears
            ' once, ordered by code.
            sqlDa.SelectCommand.CommandText = " SELECT DISTINCT P.PCODE, P.PNAME, P.PSIZE " & _
                                        " FROM PS_PRODUCT_CODE P LEFT JOIN " & _
                                        " 	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO " & _
                                        " 	FROM PS_STOCK_REMAIN " & _
                                        " 	UNION ALL " & _
                                        " 	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO " & _
                                        " 	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
                                        " ORDER BY P.PCODE "

            Dim dt As New DataTable
            sqlDa.Fill(dt)
            ' A blank row is inserted at index 0, so the product dropdown offers an empty choice
            ' first.
            Dim dr As DataRow = dt.NewRow
        dr("PCODE") = ""
        dr("PNAME") = ""
        dr("PSIZE") = ""
        dt.Rows.InsertAt(dr, 0)
        ' Display and value are both PCODE, so the grid cell stores the code shown.
        ResPCODE.DataSource = dt
        ResPCODE.DisplayMember = "PCODE"
        ResPCODE.ValueMember = "PCODE"

    Catch ex As Exception
        MsgBox(ex.Message)
    End Try
End Sub

''' <summary>
''' Checks run in order and stop at the first failure, which shows a message, usually moves focus to
''' the field, and returns False.
''' </summary>
Private Function ValidateSave() As Boolean
    If TbxDATE.Text = "" Then
        MsgBox("กรุณากรอก วันที่กรอก ก่อนสั่งบันทึก")
        TbxDATE.Focus()
        Return False
    Else
        ' The text is read as dd/MM/yyyy: Substring(3, 2) is the month and Substring(6, 4) the
        ' year. Text shorter than ten characters makes Substring throw, and nothing here catches
        ' it.
        Dim Tbx_Month As Integer = CInt(TbxDATE.Text.Trim.Substring(3, 2))
        Dim TR_YEAR, Year As Integer
        Year = CInt(TbxDATE.Text.Trim.Substring(6, 4))
        If Tbx_Month <> ACC_MONTH Then
            MessageBox.Show("เดือน ไม่ตรงกับในระบบ")
            TbxDATE.Focus()
            Return False
        End If
        If Year <> ACC_YEAR Then
            MessageBox.Show("ปี ไม่ตรงกับในระบบ")
            TbxDATE.Focus()
            Return False
        End If
    End If
    If TbxPO_DATE.Text = "" Then
        MsgBox("กรุณากรอก วันที่ซื้อ ก่อนสั่งบันทึก")
        TbxPO_DATE.Focus()
        Return False
    Else
        ' Applies the same period check to the purchase date, so both dates must fall in ACC_MONTH
        ' and ACC_YEAR.
        Dim Tbx_Month As Integer = CInt(TbxPO_DATE.Text.Trim.Substring(3, 2))
        Dim TR_YEAR, Year As Integer
        Year = CInt(TbxPO_DATE.Text.Trim.Substring(6, 4))
        If Tbx_Month <> ACC_MONTH Then
            MessageBox.Show("เดือน ไม่ตรงกับในระบบ")
            TbxPO_DATE.Focus()
            Return False
        End If
        If Year <> ACC_YEAR Then
            MessageBox.Show("ปี ไม่ตรงกับในระบบ")
            TbxPO_DATE.Focus()
            Return False
        End If
    End If
    ' For the four required codes only emptiness is checked, not whether the code exists.
    If TbxPS_CODE.Text = "" Then
        MsgBox("กรุณากรอก ประเภทซื้อ ก่อนสั่งบันทึก")
        TbxPS_CODE.Focus()
        Return False
    End If
    If TbxEmp_Code.Text = "" Then
        MsgBox("กรุณากรอก ผู้สั่งซื้อ ก่อนสั่งบันทึก")
        TbxEmp_Code.Focus()
        Return False
    End If
    If TbxGCode.Text = "" Then
        MsgBox("กรุณากรอก หน่วยงาน ก่อนสั่งบันทึก")
        TbxGCode.Focus()
        Return False
    End If
    If TbxVCode.Text = "" Then
        MsgBox("กรุณากรอก [สั่งร้าน] ก่อนสั่งบันทึก")
        TbxVCode.Focus()
        Return False
    End If

    ' Rows that are deleted or have an empty ITEM are skipped. Every other row needs a name and a
    ' positive PQTY.
    If DataTable1.Rows.Count > 0 Then
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                If DataTable1.Rows(i)("ITEM").ToString <> "" Then
                    If DataTable1.Rows(i)("PNAME").ToString = "" Then
                        MsgBox("กรุณากรอก [รายการสินค้า] ในตารางให้ครบถ้วน")
                        Return False
                    ElseIf Val(DataTable1.Rows(i)("PQTY").ToString) <= 0 Then
                        MsgBox("กรุณากรอก [จำนวน] ในตารางให้ครบถ้วน และจำนวนห้ามติดลบ หรือเป็น 0")
                        Return False
                    ElseIf Math.Abs((Val(DataTable1.Rows(i)("ORDER_PACK_QTY").ToString) * Val(DataTable1.Rows(i)("PRICE_PER_PACK").ToString)) - (Val(DataTable1.Rows(i)("PQTY").ToString) * Val(DataTable1.Rows(i)("PPRC").ToString))) > 5 Then
                        MsgBox("Item ที่ " & DataTable1.Rows(i)("ITEM").ToString & "กรุณากรอกจำนวนหรือราคาหน่วยย่อยให้ถูกต้อง ราคารวม จะต้องเท่ากับ [จำนวนหน่วยใหญ่xราคา/หน่วยใหญ่]")
                        Return False
                    End If
                End If
            End If
        Next
    End If
    ' Reached only when every header and line check has passed.
    Return True
End Function


End Class
