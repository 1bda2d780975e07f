' Loads one purchase document into the form, checks its purchase type code against the refund
' flag, checks a line quantity against its purchase order, and computes the due date. LoadDetail
' reads the header and its item lines from the database into the controls and DataTable1. It also
' sets DomesticImport, which CalDueDate later reads to choose the import date rule. Every method
' opens and closes the shared sqlconn itself, so the calls must run one after another and never
' while another holds the connection open.
Imports System.Globalization
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The header query always uses ACTYPE "0". The Finally block closes the connection on every
    ''' path, including the early Exit Sub when no header is found.
    ''' </summary>
    Private Sub LoadDetail()
        ' Set to True on each branch where a header row is found, so the item lines load whenever
        ' the header exists, even for a locked month.
        Dim ChkQuerySuccess As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 returns dates as dd/mm/yyyy text. The LEFT JOINs keep the header row when
            ' the vendor, type, lock or payment row is missing; their NULL columns then read back
            ' as empty strings. LOCK_FLAG is 'Y' only when the matching year/month lock row holds
            ' '*'. PAY_FLAG is 'Y' when any payment row exists for this document.
            cmd.CommandText = _
" SELECT P.PS_NO, CONVERT(VARCHAR(10), P.PS_DATE, 103) PS_DATE, P.DO_NO, P.VAT_REFNO   " & vbCrLf & _
" , CONVERT(VARCHAR(10), P.INV_DATE, 103) INV_DATE, P.VCODE   " & vbCrLf & _
" , CONVERT(VARCHAR(10), P.DUE_DATE, 103) DUE_DATE, P.VAT_FLAG, CONVERT(VARCHAR(10), P.BL_DATE, 103) BL_DATE   " & vbCrLf & _
" , ISNULL(P.VAT_PCT,0) VAT_PCT, P.REFUND_FLAG   " & vbCrLf & _
" , P.CASH_FLAG, P.PS_CODE, P.REM, P.SERVICE_FLAG, ISNULL(P.PS_AMT,0) PS_AMT, ISNULL(P.SPECIAL_DISCOUNT,0) SPECIAL_DISCOUNT   " & vbCrLf & _
" , ISNULL(P.VAT_AMT,0) VAT_AMT, ISNULL(P.DISCOUNT_BF_VAT,0) DISCOUNT_BF_VAT   " & vbCrLf & _
" , VD.TEMP_NAME_FLAG, VD.DOMESTIC_IMPORT  " & vbCrLf & _
" , V.VNAME, P.VAT_NO, P.STORE_FLAG, VD.VCREDIT, T.PS_NAME, P.STAMP_NO  " & vbCrLf & _
" , CASE WHEN L.LOCK_FLAG = '*' THEN 'Y' ELSE 'N' END LOCK_FLAG " & vbCrLf & _
" , CASE " & vbTab & "WHEN EXISTS(SELECT PS_NO FROM PS_PAYMENT WHERE PS_NO = P.PS_NO AND ACTYPE = P.ACTYPE) THEN 'Y' ELSE 'N' END PAY_FLAG  " & vbCrLf & _
" , P.USER_ID, CONVERT(VARCHAR(10), P.UPDATE_DATE, 103) UPDATE_DATE, P.TAX_ONLY_FLAG  " & vbCrLf & _
" FROM PS_PURCHASE P LEFT JOIN PS_PSVENDER V   " & vbCrLf & _
" " & vbTab & "ON P.ACTYPE = V.ACTYPE AND P.PS_NO = V.PS_NO   " & vbCrLf & _
" " & vbTab & "LEFT JOIN PS_VENDER VD ON P.VCODE = VD.VCODE  " & vbCrLf & _
" " & vbTab & "LEFT JOIN PS_PSTYPE T ON P.PS_CODE = T.PS_CODE  " & vbCrLf & _
" " & vbTab & "LEFT JOIN PS_YEARMONTH_LOCK L ON P.[YEAR] = L.[YEAR] AND P.[MONTH] = L.[MONTH] " & vbCrLf & _
" " & vbTab & "LEFT JOIN PS_PAYMENT PM ON P.ACTYPE = PM.ACTYPE AND P.PS_NO = PM.PS_NO  " & vbCrLf & _
" WHERE P.ACTYPE = @ACTYPE    " & vbCrLf & _
" AND P.PS_NO = @PS_NO "

            cmd.Parameters.AddWithValue("@ACTYPE", "0")
            ' The typed number is trimmed for the lookup, and the textbox is then overwritten with
            ' the stored PS_NO.
            cmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            Dim myreader As SqlDataReader = cmd.ExecuteReader

            ' Only the first row is read. The join to PS_PAYMENT can return one row per payment,
            ' and those rows repeat the same header columns.
            If myreader.Read Then
                '+++++++++++++++++++++++++++++++++++++++++++++++
                TbxPS_NO.Text = myreader("PS_NO").ToString
                TbxPS_DATE.Text = myreader("PS_DATE").ToString
                TbxDO_NO.Text = myreader("DO_NO").ToString
                TbxVAT_REFNO.Text = myreader("VAT_REFNO").ToString
                TbxINV_DATE.Text = myreader("INV_DATE").ToString
                TbxVCode.Text = myreader("VCODE").ToString
                TbxVName.Text = myreader("VNAME").ToString
                TbxVName2.Text = myreader("VNAME").ToString
                TbxVCREDIT.Text = myreader("VCREDIT").ToString
                TbxDUE_DATE.Text = myreader("DUE_DATE").ToString
                TbxBLDate.Text = myreader("BL_DATE").ToString
                '+++++++++++++++++++++++++++++++++++++++++++++++
                ChkVAT_FLAG.Checked = IIf(myreader("VAT_FLAG").ToString = "*", True, False)
                ChkTaxOnly.Checked = IIf(myreader("TAX_ONLY_FLAG").ToString = "*", True, False)
                ' Val reads the leading numeric part of the text and gives 0 for an empty or NULL
                ' column.
                TbxVAT_PCT.EditValue = Val(myreader("VAT_PCT").ToString)
                ChkREFUND_FLAG.Checked = IIf(myreader("REFUND_FLAG").ToString = "*", True, False)
                '+++++++++++++++++++++++++++++++++++++++++++++++
                TbxVAT_NO.Text = myreader("VAT_NO").ToString
                '+++++++++++++++++++++++++++++++++++++++++++++++
                ChkCASH_FLAG.Checked = IIf(myreader("CASH_FLAG").ToString = "*", True, False)
                '+++++++++++++++++++++++++++++++++++++++++++++++
                TbxPS_CODE.Text = myreader("PS_CODE").ToString
                TbxPS_NAME.Text = myreader("PS_NAME").ToString
                '+++++++++++++++++++++++++++++++++++++++++++++++
                ChkSERVICE_FLAG.Checked = IIf(myreader("SERVICE_FLAG").ToString = "*", True, False)
                '+++++++++++++++++++++++++++++++++++++++++++++++
                TbxREM.Text = myreader("REM").ToString
                TbxStampNo.Text = myreader("STAMP_NO").ToString
                '+++++++++++++++++++++++++++++++++++++++++++++++
                TbxPS_AMT.EditValue = Math.Round(Decimal.Parse(CStr(Val(myreader("PS_AMT").ToString))), 2, MidpointRounding.AwayFromZero)
                TbxDISCOUNT_BF_VAT.EditValue = Val(myreader("DISCOUNT_BF_VAT").ToString)
                TbxVAT_AMT.EditValue = Val(myreader("VAT_AMT").ToString)
                TbxSpecialDiscount.EditValue = Val(myreader("SPECIAL_DISCOUNT").ToString)
                ' The total is built from the unrounded column values as amount minus pre-VAT
                ' discount plus VAT minus special discount. For example, 1000 - 50 + 66.5 - 16.5
                ' gives 1000.
                TbxTOTAL_AMT.EditValue = Val(myreader("PS_AMT").ToString) - _
                                        Val(myreader("DISCOUNT_BF_VAT").ToString) + _
                                        Val(myreader("VAT_AMT").ToString) - _
                                        Val(myreader("SPECIAL_DISCOUNT").ToString)

                ' Kept for CalDueDate, which switches to the bill-of-lading date rule when this is
                ' "I".
                DomesticImport = myreader("DOMESTIC_IMPORT").ToString
                ' A NULL or empty TEMP_NAME_FLAG copies the vendor name into the second name box.
                If myreader("TEMP_NAME_FLAG").ToString = "" Then
                    TbxVName2.Text = myreader("VNAME").ToString
                End If

                temp_name_flag = myreader("TEMP_NAME_FLAG").ToString
                '+++++++++++++++++++++++++++++++++++++++++++++++
                tbxUSER_ID.Text = myreader("USER_ID").ToString
                tbxUPDATE_DATE.Text = myreader("UPDATE_DATE").ToString
                ' The lock check runs before the payment check. A locked month disables Save and
                ' Cancel even when payment exists. A paid document only shows a message and keeps
                ' both buttons enabled.
                If myreader("LOCK_FLAG").ToString = "Y" Then
                    msgErr("เดือนนี้ประมวลผลแล้ว..ต้องใช้เดือนปัจจุบัน")
                    ChkQuerySuccess = True
                    btnSAVE.Enabled = False
                    btnCANCEL.Enabled = False
                ElseIf myreader("PAY_FLAG").ToString = "Y" Then
                    msgErr("รายการนี้ได้กรอกชำระแล้ว")
                    ChkQuerySuccess = True
                    btnSAVE.Enabled = True
                    btnCANCEL.Enabled = True
                Else
                    ChkQuerySuccess = True
                    btnSAVE.Enabled = True
                    btnCANCEL.Enabled = True
                End If
            Else
                ' When no header is found, the item grid keeps whatever rows it already held,
                ' because the tables are cleared only on the success path.
                MsgBox("ไม่พบเลขที่กรอกนี้")
                TbxPS_NO.Focus()
                Exit Sub
            End If
            myreader.Close()

            If ChkQuerySuccess Then
                ' The OLD* columns repeat ITEM, PQTY, PO_NO and PO_ITEM as read. The constant
                ' db_flag '*' marks each row as loaded from the database.
                Dim cmd_01 As SqlCommand = sqlconn.CreateCommand
                cmd_01.CommandText = _
" SELECT PO.PS_NO, PO.ITEM, PO.ACODE, A.ANAME, PO.PNAME, PO.PSIZE, ISNULL(PO.PQTY,0) PQTY  " & _
vbTab & ", PO.PUNIT, ISNULL(PO.BAMT,0) BAMT, PO.[PERCENT] PCT, PO.DISCOUNT  " & _
vbTab & ", PO.PO_NO PO, PO.PO_ITEM PO_ITEM, PO.GCODE, PO.PPRC, PO.ITEM OLDITEM,  " & _
"ISNULL(PO.PQTY,0) OLDPQTY, PO.PO_NO OLDPO, PO.PO_ITEM OLDPO_ITEM, '*' db_flag    " & _
", PO.IP_NO, PO.REQ_ITEM, PO.STORE_FLAG, PO.PCODE PRODUCT_CODE, PO.NOT_AMT_FLAG  " & _
"FROM PS_PURCHASE_ITEM PO left join PS_ACCCODE A ON PO.ACODE = A.ACODE  " & _
"WHERE PO.ACTYPE = @ACTYPE  " & _
"AND PO.PS_NO = @PS_NO  " & _
"ORDER BY PO.ITEM "

                cmd_01.Parameters.AddWithValue("@ACTYPE", "0")
                cmd_01.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
                Dim da_01 As New SqlDataAdapter
                da_01.SelectCommand = cmd_01
                ' Fill appends to a table, so both tables are emptied first to keep lines of an
                ' earlier document out of the grid.
                DataTable1.Clear()
                DataTable2.Clear()
                da_01.Fill(DataTable1)
            End If
        Catch ex As Exception
            ' Controls already filled before the error keep their new values.
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the code exists in PS_PSTYPE and also agrees with the refund
    ''' checkbox. In every other case it returns False after showing a message.
    ''' </summary>
    Private Function check_pscode() As Boolean
        Dim pass As Boolean = False
        ' Assigned 1 or 0 below. VB converts these to True and False.
        Dim pass_sysvar As Boolean = False

        Try
            sqlconn.Open()
            Dim cmd_01 As SqlCommand = sqlconn.CreateCommand
            cmd_01.CommandText = _
" SELECT PS_CODE, PS_NAME " & _
" FROM PS_PSTYPE " & _
" WHERE PS_CODE = @PS_CODE "
            cmd_01.Parameters.AddWithValue("@PS_CODE", TbxPS_CODE.Text.Trim)
            Dim myreader_01 As SqlDataReader = cmd_01.ExecuteReader
            ' A found code also refreshes the displayed type name.
            If myreader_01.Read Then
                TbxPS_NAME.Text = myreader_01("PS_NAME").ToString
                pass_sysvar = 1
            Else
                pass_sysvar = 0
                TbxPS_CODE.Focus()
                msgErr("ไม่มีประเภทซื้อนี้")
            End If
            myreader_01.Close()
        Catch ex As Exception
            ' After an exception pass_sysvar stays False, so the function returns False.
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' A checked refund box requires any code except "NR", and an unchecked box requires "NR".
        ' For example, a checked box with code "NR" returns False and shows a message.
        If pass_sysvar Then
            If ChkREFUND_FLAG.Checked Then
                If TbxPS_CODE.Text = "NR" Then
                    pass = 0
                    msgErr("ต้องกรอกประเภทซื้อ..คืน VAT ได้")
                Else
                    pass = 1
                End If
            Else
                If TbxPS_CODE.Text = "NR" Then
                    pass = 1
                Else
                    pass = 0
                    msgErr("ต้องกรอกประเภท..คืน VAT ไม่ได้")
                End If
            End If
        End If
        Return pass
    End Function

    '#################################################################################################################################################################

    Private Function IsQTYOK(ByVal po_no As String, ByVal po_item As Integer, ByVal item As String, ByVal rowQty As Decimal) As Boolean
        Dim minusQty As Decimal = 0
        Dim PO_PQTY As Decimal = 0
        Dim BUY_PQTY As Decimal = 0

        Dim SAVE_PO_NO As String = ""
        Dim SAVE_ITEM As String = ""

        Dim SPI_PQTY As Decimal = 0

        ' False is the default, so the function also returns False when a database error leaves
        ' the quantities at zero and rowQty is positive.
        IsQTYOK = False
        Try
            sqlconn.Open()
            Dim cmd_02 As SqlCommand = sqlconn.CreateCommand
            ' Reads the quantity already stored for this document line, and the order line it
            ' points to, so that an edited line is not counted twice. This lookup has no ACTYPE
            ' filter.
            cmd_02.CommandText = _
" SELECT POI.PQTY MINUS_QTY, POI.PO_NO, POI.PO_ITEM " & _
" FROM PS_PURCHASE_ITEM POI " & _
" WHERE POI.PS_NO = @PS_NO " & _
" AND POI.ITEM = @ITEM "
            cmd_02.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            cmd_02.Parameters.AddWithValue("@ITEM", item)
            Dim myreader_02 As SqlDataReader = cmd_02.ExecuteReader
            If myreader_02.Read Then
                SAVE_PO_NO = myreader_02("PO_NO").ToString
                SAVE_ITEM = myreader_02("PO_ITEM").ToString
                minusQty = Val(myreader_02("MINUS_QTY").ToString)
            End If
            myreader_02.Close()

            ' RCV_QTY is the quantity already received against the order line, and PQTY is the
            ' quantity ordered. A missing order line leaves both at 0.
            Dim cmd_01 As SqlCommand = sqlconn.CreateCommand
            cmd_01.CommandText = _
" SELECT P.PO_NO, P.RCV_QTY, P.VCODE, P.PS_CODE, P.GCODE, P.PNAME, P.PSIZE, P.PUNIT, P.PQTY " & _
" FROM PS_PURCHASE_ORDER P " & _
" WHERE P.PO_NO = @PO_NO " & _
" AND P.ITEM = @po_ITEM "
            cmd_01.Parameters.AddWithValue("@PO_NO", po_no)
            cmd_01.Parameters.AddWithValue("@po_ITEM", po_item)
            Dim myreader_01 As SqlDataReader = cmd_01.ExecuteReader
            If myreader_01.Read Then
                PO_PQTY = Val(myreader_01("RCV_QTY").ToString)
                BUY_PQTY = Val(myreader_01("PQTY").ToString)
            End If
            myreader_01.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Only a quantity already stored for this line against the same order line is taken back out. A
        ' new line, or one stored against another order line, subtracts nothing.
        If SAVE_PO_NO = po_no And Val(SAVE_ITEM) = po_item Then
            SPI_PQTY = minusQty
        End If

        ' Received quantities may exceed the ordered quantity by at most 10%. For example, with
        ' 100 ordered, 80 received and 30 already stored on this line, a new value of 35 gives 85,
        ' which is at most 110 and passes. A value of 65 gives 115 and is rejected.
        If Convert.ToDouble(PO_PQTY + rowQty - SPI_PQTY) > Convert.ToDouble(BUY_PQTY * 1.1) Then
            msgErr("กรอกจำนวนเกิน ใบสั่งซื้อแล้ว")
            IsQTYOK = False
            Exit Function
        End If

        IsQTYOK = True
    End Function


    ''' <summary>
    ''' A cash purchase clears the due date. Otherwise the date is built in up to three passes, and
    ''' each later pass overwrites the earlier one: the invoice-date rule, the bill-of-lading rule
    ''' for imports, then a rule for two specific vendor codes. Without a vendor code or credit
    ''' days, the current value is left unchanged.
    ''' </summary>
    Private Sub CalDueDate()
        If ChkCASH_FLAG.Checked Then
            TbxDUE_DATE.Text = ""
        Else
            If TbxVCode.Text = "" Then
                Exit Sub
            End If
            If TbxVCREDIT.Text = "" Then
                Exit Sub
            End If
            ' The length test uses the untrimmed text and expects a 10-character date. The text
            ' passes through ThDate2DBDate and is then parsed with en-US culture.
            If TbxINV_DATE.Text.Trim <> "" And TbxINV_DATE.Text.Length = 10 Then
                Dim dateExp_02 As Date
                Dim billDate_02 As Date = Date.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New CultureInfo("en-US"))
                ' For 30, 60, 90, 120, 150 or 300 credit days, the rule moves to the 1st of the
                ' month after the invoice, adds 1, 2, 3, 4, 5 or 10 months, then adds 4 days. An
                ' invoice in month M with 30 days' credit is therefore due on the 5th of month
                ' M+2.
                If Val(TbxVCREDIT.Text.Trim) = 30 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(2)
                    dateExp_02 = dateExp_02.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(3)
                    dateExp_02 = dateExp_02.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(4)
                    dateExp_02 = dateExp_02.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(5)
                    dateExp_02 = dateExp_02.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddMonths(10)
                    dateExp_02 = dateExp_02.AddDays(4)
                Else
                    ' Any other credit value counts its days from the 1st of the month after the
                    ' invoice. For example, 45 days lands 45 days after that 1st.
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    dateExp_02 = dateExp_02.AddDays(Val(TbxVCREDIT.Text.Trim))
                End If
                TbxDUE_DATE.Text = dateExp_02.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
            End If
            ' Import purchases with a bill-of-lading date replace the invoice result. The listed
            ' credit values give the last day of month M+N, where M is the bill month and N is 1,
            ' 2, 3, 4, 5 or 10. For example, 30 days goes to the 1st of M+2, then back one day to
            ' the end of M+1. This date has no length check before parsing.
            If DomesticImport = "I" Then
                If TbxBLDate.Text.Trim <> "" Then
                    Dim dateExp As Date
                    Dim billDate As Date = Date.Parse(ThDate2DBDate(TbxBLDate.Text.Trim), New CultureInfo("en-US"))
                    dateExp = billDate.AddMonths(1)
                    dateExp = dateExp.AddDays((dateExp.Day - 1) * -1)
                    If Val(TbxVCREDIT.Text.Trim) = 30 Then
                        dateExp = dateExp.AddMonths(1)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                        dateExp = dateExp.AddMonths(2)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                        dateExp = dateExp.AddMonths(3)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                        dateExp = dateExp.AddMonths(4)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                        dateExp = dateExp.AddMonths(5)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                        dateExp = dateExp.AddMonths(10)
                        dateExp = dateExp.AddDays((dateExp.Day - 1) * -1).AddDays(-1)
                    Else
                        ' Other credit values add their days to the 1st of the month after the
                        ' bill date.
                        dateExp = dateExp.AddDays(Val(TbxVCREDIT.Text.Trim))
                    End If

                    TbxDUE_DATE.Text = dateExp.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
                End If
            End If
            ' These two vendor codes are checked last, so they override the import rule. Listed
            ' credit values give the 20th of month M+1+N after the invoice month M, for example
            ' the 20th of M+2 for 30 days. Other values add their days to the 1st of M+1.
            If TbxVCode.Text.Trim = "ซ042" Or TbxVCode.Text.Trim = "อ059" Then
                If TbxINV_DATE.Text.Trim <> "" And TbxINV_DATE.Text.Length = 10 Then
                    Dim dateExp_02 As Date
                    Dim billDate_02 As Date = Date.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New CultureInfo("en-US"))
                    dateExp_02 = billDate_02.AddMonths(1)
                    dateExp_02 = dateExp_02.AddDays((dateExp_02.Day - 1) * -1)
                    If Val(TbxVCREDIT.Text.Trim) = 30 Then
                        dateExp_02 = dateExp_02.AddMonths(1)
                        dateExp_02 = dateExp_02.AddDays(19)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                        dateExp_02 = dateExp_02.AddMonths(2)
                        dateExp_02 = dateExp_02.AddDays(19)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                        dateExp_02 = dateExp_02.AddMonths(3)
                        dateExp_02 = dateExp_02.AddDays(19)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                        dateExp_02 = dateExp_02.AddMonths(4)
                        dateExp_02 = dateExp_02.AddDays(19)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                        dateExp_02 = dateExp_02.AddMonths(5)
                        dateExp_02 = dateExp_02.AddDays(19)
                    ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                        dateExp_02 = dateExp_02.AddMonths(10)
                        dateExp_02 = dateExp_02.AddDays(19)
                    Else
                        dateExp_02 = dateExp_02.AddDays(Val(TbxVCREDIT.Text.Trim))
                    End If
                    TbxDUE_DATE.Text = dateExp_02.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
                End If
            End If
        End If
    End Sub

End Class
