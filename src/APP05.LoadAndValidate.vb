' Loads a saved withholding-tax payment into the form, lists the vendor's purchase documents that
' can still go on it, keeps the line count and total in step with DataTable1, and checks the form
' before saving. LoadData reads by the number in TbxPAY_NO in three stages: the purchase-and-bank
' header, then the withholding-tax record, then the payment lines. Stages two and three run only
' if stage one found a row. The reader stages open and close the shared sqlconn themselves, while
' the adapters let Fill open and close it. CalTotal must follow any change to DataTable1, because
' ValidateSave checks PAY_AMT plus TAX_AMT against the total it writes.
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class APP05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets header, amount, tax-bracket and GL fields to blank, zero or unchecked, unbinds the
    ''' document picker and clears DataSet1. TbxVCODE, TbxTaxID, TbxPS_DATE, TbxPAY_NO and
    ''' Rdo_PERSON_TYPE are not touched here, so they keep their values until LoadData or the user
    ''' changes them.
    ''' </summary>
    Private Sub ClearControl()
        TbxVABV.Text = ""
        CboBank.Text = ""
        TbxBANK_AC.Text = ""
        ' Amount editors get a Decimal zero rather than blank text, so a later
        ' Val(EditValue.ToString) reads them as 0.
        TbxPAY_AMT.EditValue = 0D
        TbxTAX_AMT.EditValue = 0D
        TbxTotalItem.EditValue = 0D
        TbxTotalAmount.EditValue = 0D
        ResPS_NO.DataSource = Nothing

        ' CalTotal is not called here, which is why TbxTotalItem and TbxTotalAmount are zeroed
        ' directly above.
        DataSet1.Clear()

        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

        TbxWH_NO.Text = ""
        TbxVADR1.Text = ""
        TbxTOTAL_AMT_3.EditValue = 0D
        TbxTAX_AMT_3.EditValue = 0D
        TbxTOTAL_AMT_5.EditValue = 0D
        TbxTAX_AMT_5.EditValue = 0D
        TbxTOTAL_AMT_1.EditValue = 0D
        TbxTAX_AMT_1.EditValue = 0D
        TbxTOTAL_AMT_2.EditValue = 0D
        TbxTAX_AMT_2.EditValue = 0D
        TbxTOTAL_AMT_10.EditValue = 0D
        TbxTAX_AMT_10.EditValue = 0D
        TbxTOTAL_AMT_15.EditValue = 0D
        TbxTAX_AMT_15.EditValue = 0D
        TbxName.Text = ""
        TbxDesc.Text = ""
        TbxTAX1DESC.Text = ""
        TbxTAX2DESC.Text = ""
        TbxTAX3DESC.Text = ""
        TbxTAX5DESC.Text = ""
        TbxTAX10DESC.Text = ""
        TbxTAX15DESC.Text = ""
        ChkCurrent_FLAG.Checked = False

        TbxGLEVTransNo.Text = ""
        TbxGLTransNo.Text = ""
        ChkGLFlag.Checked = False


        TbxVABV.Enabled = False

        TbxVABV.Enabled = False
        ' Vendor name and address stay read-only; LoadData fills them from the withholding-tax
        ' query.
        TbxVABV.Properties.ReadOnly = True
        TbxVADR1.Properties.ReadOnly = True

    End Sub

    ''' <summary>
    ''' Binds ResPS_NO to vendor VCODE's purchase documents that may go on payment PayNo, one row
    ''' per document with its payable AMOUNT. Fill opens sqlconn if it is closed and closes it
    ''' again. A database error is shown in a message box, and the picker keeps its previous data
    ''' source.
    ''' </summary>
    Private Sub GenResPS_NO(ByVal VCODE As String, ByVal PayNo As String)
        Try
            Dim DA As New SqlClient.SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            ' AMOUNT is each document's sum of inner rows minus DISCOUNT_BF_VAT, with NULL counted
            ' as 0. Inner rows are item amounts per account, each BAMT*(100-PERCENT)/100 -
            ' DISCOUNT, plus one VAT row, coded '11640' or '51270' by REFUND_FLAG, when VAT_FLAG
            ' is '*'. Example: BAMT 1000, PERCENT 10, DISCOUNT 50 gives 850; VAT_AMT 70 makes 920;
            ' DISCOUNT_BF_VAT 20 leaves 900. With TAX_ONLY_FLAG set, item rows coded '11640' drop
            ' out, so that code's amount comes only from the VAT row. Documents on another
            ' PAY_TYPE '8' payment are excluded, while those on PayNo stay listed for editing.
            DA.SelectCommand.CommandText = " select P.PS_NO, P.ACTYPE, SUM(I.BAMT)-ISNULL(P.DISCOUNT_BF_VAT,0) AMOUNT  " & _
                                            " from PS_PURCHASE P LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                            "	LEFT JOIN  " & _
                                            "		(SELECT P.VCODE, V.VNAME, I.ACODE, A.ANAME  " & _
                                            "			, SUM(ISNULL(I.BAMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                            "		from PS_PURCHASE P LEFT JOIN   " & _
                                            "			(SELECT PS_NO, ACODE, [PERCENT], ACTYPE, SUM((BAMT*(100-ISNULL([PERCENT],0))/100)-ISNULL(DISCOUNT,0)) BAMT FROM PS_PURCHASE_ITEM GROUP BY PS_NO, ACODE, [PERCENT], ACTYPE) I ON P.PS_NO = I.PS_NO AND P.ACTYPE = I.ACTYPE  " & _
                                            "			LEFT JOIN PS_ACCCODE A ON I.ACODE = A.ACODE  " & _
                                            "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                            "		where P.CASH_FLAG is null  " & _
                                            "		  and P.ACTYPE in ('0','1','3','5')  " & _
                                            "		  and I.ACODE <> CASE WHEN P.TAX_ONLY_FLAG IS NOT NULL THEN '11640' ELSE '' END  " & _
                                            "		group by P.VCODE, V.VNAME, I.ACODE, A.ANAME, P.ACTYPE, P.PS_NO  " & _
                                            "		UNION ALL  " & _
                                            "		select P.VCODE, V.VNAME, '11640', 'VAT ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                            "		from PS_PURCHASE P   " & _
                                            "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                            "		where P.CASH_FLAG is null   " & _
                                            "		  and P.ACTYPE in ('0','1','3','5')  " & _
                                            "		  and P.VAT_FLAG = '*' and P.REFUND_FLAG = '*'  " & _
                                            "		 group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO  " & _
                                            "		UNION ALL  " & _
                                            "		select P.VCODE, V.VNAME, '51270', 'VAT ไม่ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                            "		from PS_PURCHASE P   " & _
                                            "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                            "		where P.CASH_FLAG is null   " & _
                                            "		  and P.ACTYPE in ('0','1','3','5')  " & _
                                            "		  and P.VAT_FLAG = '*' and P.REFUND_FLAG is null  " & _
                                            "		group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO  " & _
                                            "		) I ON P.ACTYPE = I.ACTYPE AND P.PS_NO = I.PS_NO " & _
                                            " where P.CASH_FLAG is null  " & _
                                            "   and P.ACTYPE in ('0','1','3','5')  " & _
                                            "   and P.VCODE = @VCODE  " & _
                                            "   and P.PS_NO not in (select PS_NO from PS_PAYMENT where PAY_NO <> @PAY_NO and PAY_TYPE = '8' and PAY_NO <> @PAY_NO)  " & _
                                            " GROUP BY P.PS_NO, P.ACTYPE, P.DISCOUNT_BF_VAT  order by P.ACTYPE, P.PS_NO "

            ' AddWithValue passes the vendor code and payment number as parameters, not as text
            ' joined into the SQL.
            DA.SelectCommand.Parameters.AddWithValue("@VCODE", VCODE)
            DA.SelectCommand.Parameters.AddWithValue("@PAY_NO", PayNo)
            Dim dt As New DataTable
            DA.Fill(dt)
            ResPS_NO.DataSource = dt

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Recomputes the visible line count and total from DataTable1, and must run after each change
    ''' to the lines because ValidateSave compares against TbxTotalAmount.
    ''' </summary>
    Private Sub CalTotal()
        Dim Total As Decimal
        For Each DtRow As DataRow In DataTable1.Rows
            ' Reading a field of a Deleted row throws, so such rows are skipped; they stay in Rows
            ' until AcceptChanges.
            If DtRow.RowState <> DataRowState.Deleted Then
                ' Val reads a blank or DBNull AMOUNT (its ToString is empty) as 0 and always takes
                ' '.' as the decimal point, so "920.5" adds 920.5.
                Total = Total + Val(DtRow.Item("AMOUNT").ToString)
            End If
        Next
        ' Select() with no filter returns only non-deleted rows, so the count matches the rows
        ' summed above: three rows with one deleted shows 2.
        TbxTotalItem.EditValue = DataTable1.Select().Length.ToString
        TbxTotalAmount.EditValue = Total
    End Sub

    ''' <summary>
    ''' Fills the form for the number in TbxPAY_NO. The flag ret gates the later stages, so a number
    ''' with no header row leaves the withholding fields and lines as they were.
    ''' </summary>
    Private Sub LoadData()
        Dim ret As Boolean = False
        Try
            ' The reader is released when Finally closes sqlconn, which lets the next stage open
            ' the connection again.
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand
            Dim Dr As SqlClient.SqlDataReader

            cmd = sqlconn.CreateCommand
            ' Finds PS_PURCHASE by PS_NO using the payment number. The comma join needs DO_NO to
            ' match a PS_BANK_CODE, so a header without a bank match returns no row and ret stays
            ' False. PAY_AMT is PS_AMT minus DISCOUNT_BF_VAT, with NULL counted as 0, so 1000 and
            ' 100 give 900.
            cmd.CommandText = " select PS_NO, ACTYPE, PAY_DATE, DO_NO BANK_CODE, B.BANK_NAME, P.PS_AMT-ISNULL(P.DISCOUNT_BF_VAT,0) PAY_AMT, VAT_AMT TAX_AMT, P.USER_ID, P.UPDATE_DATE, P.CURRENT_FLAG, P.GL_TRANS_NO, P.GL_EV_TRANS_NO, P.GL_FLAG " & _
                              " from PS_PURCHASE P, PS_BANK B " & _
                              " where PS_NO = @PS_NO " & _
                              "   and P.DO_NO = B.PS_BANK_CODE "

            cmd.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
            Dr = cmd.ExecuteReader
            If Dr.Read Then
                CboBank.Text = Dr.Item("BANK_CODE").ToString
                TbxBANK_AC.Text = Dr.Item("BANK_NAME").ToString
                TbxPAY_AMT.EditValue = Val(Dr.Item("PAY_AMT").ToString)
                TbxTAX_AMT.EditValue = Val(Dr.Item("TAX_AMT").ToString)
                tbxUSER_ID.Text = Dr.Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = Dr.Item("UPDATE_DATE").ToString
                ' A stored '*' checks the box, and any other value, including NULL, leaves it
                ' unchecked.
                ChkCurrent_FLAG.Checked = IIf(Dr.Item("CURRENT_FLAG").ToString = "*", True, False)
                ChkGLFlag.Checked = IIf(Dr.Item("GL_FLAG").ToString = "*", True, False)
                TbxGLTransNo.Text = Dr.Item("GL_TRANS_NO").ToString
                TbxGLEVTransNo.Text = Dr.Item("GL_EV_TRANS_NO").ToString

                ret = True

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Reached only with a header row. The assignment to ret below is already True, so the line
        ' stage runs even when no withholding-tax row exists.
        If ret = True Then
            Try
                sqlconn.Open()

                Dim DR As SqlClient.SqlDataReader
                Dim cmd As SqlClient.SqlCommand


                cmd = sqlconn.CreateCommand

                ' Name, address and tax id come from the withholding-tax row when the vendor's
                ' TEMP_NAME_FLAG is '*', and from the vendor master otherwise. A vendor missing
                ' from the LEFT JOIN therefore yields the NULL master values. Style 103 returns
                ' PS_DATE as dd/mm/yyyy text.
                cmd.CommandText = " SELECT T.WH_NO, T.VCODE, convert(varchar(10),T.PS_DATE,103) PS_DATE, T.TOTAL_AMT, T.TAX_AMT " & vbCrLf & _
                                  " 	, T.TOTAL_AMT_5, T.TAX_AMT_5, T.TOTAL_AMT_1, T.TAX_AMT_1, T.TOTAL_AMT_2, T.TAX_AMT_2, T.TOTAL_AMT_15, T.TAX_AMT_15, T.TOTAL_AMT_10, T.TAX_AMT_10 " & vbCrLf & _
                                  " 	, T.[USER_ID], T.UPDATE_DATE, T.[DESC], T.[NAME], T.TAX1_DESC, T.TAX2_DESC, T.TAX3_DESC, T.TAX5_DESC, T.TAX15_DESC, T.TAX10_DESC " & vbCrLf & _
                                  " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VNAME ELSE V.VNAME END VNAME " & vbCrLf & _
                                  " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VADR1 ELSE V.VADR1 END VADR1 " & vbCrLf & _
                                  " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.TAX_ID ELSE V.TAX_ID END TAX_ID, T.PERSON_TYPE " & vbCrLf & _
                                  " FROM PS_WITHHOLDING_TAX T LEFT JOIN PS_VENDER V ON T.VCODE = V.VCODE " & vbCrLf & _
                                  " WHERE PAY_NO = @PAY_NO  "

                cmd.Parameters.AddWithValue("@PAY_NO", TbxPAY_NO.Text.Trim)
                DR = cmd.ExecuteReader

                If DR.Read Then
                    TbxWH_NO.Text = DR.Item("WH_NO").ToString
                    TbxVCODE.EditValue = DR.Item("VCODE").ToString
                    TbxVABV.Text = DR.Item("VNAME").ToString
                    TbxVADR1.Text = DR.Item("VADR1").ToString
                    TbxTaxID.Text = DR.Item("TAX_ID").ToString
                    TbxPS_DATE.Text = DR.Item("PS_DATE").ToString
                    ' The unsuffixed TOTAL_AMT/TAX_AMT pair fills the _3 boxes; every other
                    ' bracket maps to the box with the same suffix.
                    TbxTOTAL_AMT_3.EditValue = DR.Item("TOTAL_AMT").ToString
                    TbxTAX_AMT_3.EditValue = DR.Item("TAX_AMT").ToString

                    TbxTOTAL_AMT_5.EditValue = DR.Item("TOTAL_AMT_5").ToString
                    TbxTAX_AMT_5.EditValue = DR.Item("TAX_AMT_5").ToString
                    TbxTOTAL_AMT_1.EditValue = DR.Item("TOTAL_AMT_1").ToString
                    TbxTAX_AMT_1.EditValue = DR.Item("TAX_AMT_1").ToString
                    TbxTOTAL_AMT_2.EditValue = DR.Item("TOTAL_AMT_2").ToString
                    TbxTAX_AMT_2.EditValue = DR.Item("TAX_AMT_2").ToString
                    TbxTOTAL_AMT_10.EditValue = DR.Item("TOTAL_AMT_10").ToString
                    TbxTAX_AMT_10.EditValue = DR.Item("TAX_AMT_10").ToString
                    TbxTOTAL_AMT_15.EditValue = DR.Item("TOTAL_AMT_15").ToString
                    TbxTAX_AMT_15.EditValue = DR.Item("TAX_AMT_15").ToString
                    TbxDesc.Text = DR.Item("DESC").ToString
                    TbxName.Text = DR.Item("NAME").ToString
                    TbxTAX1DESC.Text = DR.Item("TAX1_DESC").ToString
                    TbxTAX2DESC.Text = DR.Item("TAX2_DESC").ToString
                    TbxTAX3DESC.Text = DR.Item("TAX3_DESC").ToString
                    TbxTAX5DESC.Text = DR.Item("TAX5_DESC").ToString
                    TbxTAX10DESC.Text = DR.Item("TAX10_DESC").ToString
                    TbxTAX15DESC.Text = DR.Item("TAX15_DESC").ToString
                    ' The raw column value is assigned, so a radio item is selected only if its
                    ' value equals PERSON_TYPE.
                    Rdo_PERSON_TYPE.EditValue = DR.Item("PERSON_TYPE")

                    ret = True

                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        If ret = True Then
            Try


                ' Fill opens and closes sqlconn itself, so this stage needs no Finally.
                Dim DA As New SqlClient.SqlDataAdapter

                DA.SelectCommand = sqlconn.CreateCommand
                ' Lists this payment's PAY_TYPE '8' lines in PAY_ITEM order, with AMOUNT built by
                ' the same per-document formula as GenResPS_NO. DISCOUNT_BF_VAT is in the GROUP BY
                ' so it can be subtracted once per line.
                DA.SelectCommand.CommandText = " select PY.PAY_NO, PY.PAY_ITEM, PY.ACTYPE, PY.PS_NO, SUM(I.BAMT)-ISNULL(P.DISCOUNT_BF_VAT,0) AMOUNT, PY.[USER_ID], PY.UPDATE_DATE  " & _
                                                " from PS_PAYMENT PY, PS_PURCHASE P  " & _
                                                "	LEFT JOIN  " & _
                                                " 		(SELECT P.VCODE, V.VNAME, I.ACODE, A.ANAME  " & _
                                                " 			, SUM(ISNULL(I.BAMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                                " 		from PS_PURCHASE P LEFT JOIN   " & _
                                                " 			(SELECT PS_NO, ACODE, [PERCENT], ACTYPE, SUM((BAMT*(100-ISNULL([PERCENT],0))/100)-ISNULL(DISCOUNT,0)) BAMT FROM PS_PURCHASE_ITEM GROUP BY PS_NO, ACODE, [PERCENT], ACTYPE) I ON P.PS_NO = I.PS_NO AND P.ACTYPE = I.ACTYPE  " & _
                                                " 			LEFT JOIN PS_ACCCODE A ON I.ACODE = A.ACODE  " & _
                                                " 			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                                " 		where P.CASH_FLAG is null  " & _
                                                " 		  and P.ACTYPE in ('0','1','3','5')  " & _
                                                " 		  and I.ACODE <> CASE WHEN P.TAX_ONLY_FLAG IS NOT NULL THEN '11640' ELSE '' END  " & _
                                                " 		group by P.VCODE, V.VNAME, I.ACODE, A.ANAME, P.ACTYPE, P.PS_NO  " & _
                                                " 		UNION ALL  " & _
                                                " 		select P.VCODE, V.VNAME, '11640', 'VAT ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                                " 		from PS_PURCHASE P   " & _
                                                " 			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                                " 		where P.CASH_FLAG is null   " & _
                                                " 		  and P.ACTYPE in ('0','1','3','5')  " & _
                                                " 		  and P.VAT_FLAG = '*' and P.REFUND_FLAG = '*'  " & _
                                                " 		 group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO  " & _
                                                " 		UNION ALL   " & _
                                                " 		select P.VCODE, V.VNAME, '51270', 'VAT ไม่ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO  " & _
                                                " 		from PS_PURCHASE P   " & _
                                                " 			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE  " & _
                                                " 		where P.CASH_FLAG is null   " & _
                                                " 		  and P.ACTYPE in ('0','1','3','5')  " & _
                                                " 		  and P.VAT_FLAG = '*' and P.REFUND_FLAG is null  " & _
                                                " 		group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO  " & _
                                                " 		) I ON P.ACTYPE = I.ACTYPE AND P.PS_NO = I.PS_NO  " & _
                                                " where PY.PAY_TYPE = '8'  " & _
                                                "   and PY.PS_NO = P.PS_NO  " & _
                                                "   and PY.PAY_NO = @PAY_NO  " & _
                                                " GROUP BY PY.PAY_NO, PY.PAY_ITEM, PY.ACTYPE, PY.PS_NO, PY.[USER_ID], PY.UPDATE_DATE, P.DISCOUNT_BF_VAT  " & _
                                                " order by PY.PAY_ITEM "

                DA.SelectCommand.Parameters.AddWithValue("@PAY_NO", TbxPAY_NO.Text.Trim)
                ' Clearing first stops rows from an earlier load from staying alongside the new
                ' ones.
                DataTable1.Clear()
                DA.Fill(DataTable1)

                ' Count and total are refreshed from the lines just loaded.
                CalTotal()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If


    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and returns False;
    ''' three of the five checks also move focus to the offending control. True means every check
    ''' passed.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxVCODE.Text = "" Then
            MsgBox("กรุณากรอก ผู้ขาย ก่อนสั่งบันทึก")
            TbxVCODE.Focus()
            Return False
        End If

        If CboBank.Text = "" Then
            MsgBox("กรุณากรอก Bank ที่จ่าย ก่อนสั่งบันทึก")
            CboBank.Focus()
            Return False
        End If

        ' SelectedIndex -1 means no person type has been chosen.
        If Rdo_PERSON_TYPE.SelectedIndex = -1 Then
            MsgBox("กรุณากรอกเลือกประเภทบุคคล")
            Return False
        End If

        ' Select() counts only non-deleted rows, so a table whose rows are all marked deleted
        ' fails here.
        If DataTable1.Select().Length = 0 Then
            MsgBox("กรุณากรอก รายการ ก่อนสั่งบันทึก")
            Return False
        End If

        ' Payment plus withheld tax must equal the line total after both are rounded to two
        ' places: PAY_AMT 850 with TAX_AMT 50 passes against 900 and fails against 900.01.
        ' Math.Round rounds midpoints to even by default, so 0.125 becomes 0.12.
        If Math.Round(Val(TbxPAY_AMT.EditValue.ToString) + Val(TbxTAX_AMT.EditValue.ToString), 2) <> Math.Round(Val(TbxTotalAmount.EditValue.ToString), 2) Then
            MsgBox("จำนวนเงินในบิลไม่ตรงกับที่จ่าย")
            TbxPAY_AMT.Focus()
            Return False
        End If


        Return True

    End Function


End Class
