' Backs a payment form: deleting a payment with its voucher, master and detail rows; working out
' withholding tax for each rate; loading lookup lists; picking a vendor; editing the grid of
' purchase documents; and the clear and save buttons. Every database step shares the form's
' sqlconn. Each step opens the connection and closes it again in a Finally block, so the
' connection is closed between steps. TbxPAY_DATE is read by fixed character positions (day at 0,
' month at 3, year at 6). APP05_Load sets the connection string before any handler here can open
' sqlconn.
Imports System.Data.SqlClient
Imports System.Math
Imports EVREREX.Class_ReportAPI

Partial Public Class APP05
    Inherits System.Windows.Forms.Form

    Private Sub DeleteData()

        Dim _yy, _offset, _mm As Integer
        ' Takes the year from characters 6 to 9 and the month from characters 3 to 4 of the date
        ' text. CInt throws on shorter or non-numeric text, and that happens before the Try, so
        ' the error is not caught here.
        _yy = CInt(TbxPAY_DATE.Text.Substring(6, 4))
        _mm = CInt(TbxPAY_DATE.Text.Substring(3, 2))
        ' Adds 543 to the year and keeps the last two digits. For example, 2000 becomes 2543,
        ' which gives "43".
        Dim str_accyear = ((_yy + 543).ToString).Substring(2, 2)
        Dim str_accmonth As String = _mm.ToString("00")
        Dim _periodYear As String = str_accyear & "/" & str_accmonth & "/"
        Dim _cmd As SqlCommand
        Dim _trans As SqlTransaction
        ' Branch 1 is the default. A database name other than the two tested below keeps 1.
        Dim _bra_code As Integer = 1

        If Configuration.CFAccountDatabase = "EVREREX" Then
            _bra_code = 1
        ElseIf Configuration.CFAccountDatabase = "EVREREX_EV" Then
            _bra_code = 2
        End If

        ' The voucher, master and detail deletes all run on one transaction. Commit is reached
        ' only after all three ExecuteNonQuery calls return without an exception.
        Try
            sqlconn.Open()
            _trans = sqlconn.BeginTransaction

            'DELETE VOUCHER
            If ChkCurrent_FLAG.Checked = False Then
                ' When the flag is unchecked, the voucher is deleted through APP05_VOUCHER_DELETE.
                ' The checked branch below sends the same seven parameters to the EV procedure
                ' instead.
                Dim _cmdVoucher As SqlCommand
                _cmdVoucher = sqlconn.CreateCommand
                _cmdVoucher.Connection = sqlconn
                _cmdVoucher.Transaction = _trans
                _cmdVoucher.CommandType = CommandType.StoredProcedure
                _cmdVoucher.CommandText = "[APP05_VOUCHER_DELETE]"
                _cmdVoucher.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                ' An empty GL transaction number, after trimming, is sent as DBNull rather than as
                ' an empty string.
                _cmdVoucher.Parameters.AddWithValue("@TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", DBNull.Value, TbxGLTransNo.Text.Trim))
                _cmdVoucher.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", DBNull.Value, TbxGLEVTransNo.Text.Trim))
                _cmdVoucher.Parameters.AddWithValue("@BRANCH_CODE", _bra_code)
                ' Month and year go to the procedure as plain integers from the date text, not as
                ' the two-digit shifted year built above.
                _cmdVoucher.Parameters.AddWithValue("@ACC_MONTH", _mm)
                _cmdVoucher.Parameters.AddWithValue("@ACC_YEAR", _yy)
                _cmdVoucher.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                _cmdVoucher.ExecuteNonQuery()
            Else
                Dim _cmdVoucher_EV As SqlCommand
                _cmdVoucher_EV = sqlconn.CreateCommand
                _cmdVoucher_EV.Connection = sqlconn
                _cmdVoucher_EV.Transaction = _trans
                _cmdVoucher_EV.CommandType = CommandType.StoredProcedure
                _cmdVoucher_EV.CommandText = "[APP05_VOUCHER_MAIN_EV_DELETE]"
                _cmdVoucher_EV.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                _cmdVoucher_EV.Parameters.AddWithValue("@TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", DBNull.Value, TbxGLTransNo.Text.Trim))
                _cmdVoucher_EV.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", DBNull.Value, TbxGLEVTransNo.Text.Trim))
                _cmdVoucher_EV.Parameters.AddWithValue("@BRANCH_CODE", _bra_code)
                _cmdVoucher_EV.Parameters.AddWithValue("@ACC_MONTH", _mm)
                _cmdVoucher_EV.Parameters.AddWithValue("@ACC_YEAR", _yy)
                _cmdVoucher_EV.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                _cmdVoucher_EV.ExecuteNonQuery()
            End If

            'DELETE MASTER
            _cmd = sqlconn.CreateCommand
            ' Deletes the master row, keyed by the trimmed payment number.
            _cmd.Connection = sqlconn
            _cmd.Transaction = _trans
            _cmd.CommandType = CommandType.StoredProcedure
            _cmd.CommandText = "[APP05_DELETE]"
            _cmd.Parameters.AddWithValue("@p_PAY_NO", TbxPAY_NO.Text.Trim)
            _cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            _cmd.ExecuteNonQuery()

            'DELETE DETAIL
            Dim _cmd_D As SqlCommand
            _cmd_D = sqlconn.CreateCommand
            _cmd_D.Connection = sqlconn
            _cmd_D.Transaction = _trans
            _cmd_D.CommandType = CommandType.StoredProcedure
            _cmd_D.CommandText = "[APD05_DELETE]"
            ' Deletes the detail rows, keyed by TbxWH_NO rather than by the payment number.
            _cmd_D.Parameters.AddWithValue("@p_WH_NO", TbxWH_NO.Text.Trim)
            _cmd_D.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            _cmd_D.ExecuteNonQuery()

            _trans.Commit()

            ' The success message appears only after Commit. Any exception skips to the Catch,
            ' which shows ex.Message instead.
            MsgBox("ลบข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return
    End Sub
    Private Sub calTotalWitholding()
        ' Adds up the six rate boxes. Val turns empty or non-numeric values into 0. The total is
        ' written with two decimals, so 10 plus 20 shows as "30.00".
        TbxTAX_AMT.Text = (Val(TbxTAX_AMT_1.EditValue) + Val(TbxTAX_AMT_2.EditValue) + Val(TbxTAX_AMT_3.EditValue) + Val(TbxTAX_AMT_5.EditValue) + Val(TbxTAX_AMT_10.EditValue) + Val(TbxTAX_AMT_15.EditValue)).ToString("0.00")
    End Sub

    Private Sub TbxTOTAL_AMT_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_1.Leave

        If (Val(TbxTOTAL_AMT_1.EditValue) <> 0) Then
            ' Tax is the base times 1 percent, so a base of 1000 gives "10.00".
            TbxTAX_AMT_1.Text = (Val(TbxTOTAL_AMT_1.EditValue) * (1 / 100)).ToString("0.00")
        Else
            ' A zero base assigns the Double 0.0 to Text, which converts to "0" rather than
            ' "0.00".
            TbxTAX_AMT_1.Text = 0.0
        End If
        ' The total is recomputed on every leave, so it reflects the latest value in each rate
        ' box.
        calTotalWitholding()

    End Sub

    Private Sub TbxTOTAL_AMT_2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_2.Leave

        If (Val(TbxTOTAL_AMT_2.EditValue) <> 0) Then
            ' At 2 percent, a base of 1000 gives "20.00".
            TbxTAX_AMT_2.Text = (Val(TbxTOTAL_AMT_2.EditValue) * (2 / 100)).ToString("0.00")
        Else
            TbxTAX_AMT_2.Text = 0.0
        End If
        calTotalWitholding()
    End Sub

    Private Sub TbxTOTAL_AMT_3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_3.Leave

        If (Val(TbxTOTAL_AMT_3.EditValue) <> 0) Then
            ' At 3 percent, a base of 1000 gives "30.00".
            TbxTAX_AMT_3.Text = (Val(TbxTOTAL_AMT_3.EditValue) * (3 / 100)).ToString("0.00")
        Else
            TbxTAX_AMT_3.Text = 0.0
        End If
        calTotalWitholding()

    End Sub

    Private Sub TbxTOTAL_AMT_5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_5.Leave

        If (Val(TbxTOTAL_AMT_5.EditValue) <> 0) Then
            ' At 5 percent, a base of 1000 gives "50.00".
            TbxTAX_AMT_5.Text = (Val(TbxTOTAL_AMT_5.EditValue) * (5 / 100)).ToString("0.00")
        Else
            TbxTAX_AMT_5.Text = 0.0
        End If
        calTotalWitholding()

    End Sub
    Private Sub TbxTOTAL_AMT_15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_15.Leave

        If (Val(TbxTOTAL_AMT_15.EditValue) <> 0) Then
            ' At 15 percent, a base of 1000 gives "150.00".
            TbxTAX_AMT_15.Text = (Val(TbxTOTAL_AMT_15.EditValue) * (15 / 100)).ToString("0.00")
        Else
            TbxTAX_AMT_15.Text = 0.0
        End If
        calTotalWitholding()
    End Sub

    Private Sub TbxTOTAL_AMT_10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_10.Leave

        If (Val(TbxTOTAL_AMT_10.EditValue) <> 0) Then
            ' At 10 percent, a base of 1000 gives "100.00".
            TbxTAX_AMT_10.Text = (Val(TbxTOTAL_AMT_10.EditValue) * (10 / 100)).ToString("0.00")
        Else
            TbxTAX_AMT_10.Text = 0.0
        End If
        calTotalWitholding()
    End Sub

    Private Sub APP05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The main menu entry for this form is re-enabled when the form closes.
        mainMenu.mnuAPP05.Enabled = True
    End Sub

    Private Sub APP05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the connection string before the first Open. Every later handler in this form
        ' relies on it.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()

        ClearControl()
        Dim sqlcmd As SqlCommand
        Dim reader As SqlDataReader
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' Reads the PAY_DATE value from the LOV table. Only the first row read fills both date
            ' boxes. With no row, the boxes keep whatever ClearControl left.
            sqlcmd.CommandText = "select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE'"
            reader = sqlcmd.ExecuteReader
            If reader.Read Then
                TbxPAY_DATE.Text = reader("VALUE").ToString()
                TbxPS_DATE.Text = reader("VALUE").ToString()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'BANK
        Dim sqlcmdBank As SqlCommand
        Dim readerBank As SqlDataReader
        Try
            sqlconn.Open()
            sqlcmdBank = sqlconn.CreateCommand
            sqlcmdBank.CommandText = "select PS_BANK_CODE from PS_BANK order by PS_BANK_CODE"
            readerBank = sqlcmdBank.ExecuteReader
            While readerBank.Read
                ' Bank codes are appended in code order to the combo's item list.
                CboBank.Properties.Items.Add(readerBank("PS_BANK_CODE").ToString())
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandText = " SELECT VCODE, VNAME, VADR1, TEMP_NAME_FLAG, TAX_ID, PERSON_TYPE " & _
                                              " FROM PS_VENDER " & _
                                              " WHERE CANCEL_FLAG IS NULL " & _
                                              " ORDER BY VCODE "
            Dim dt As New DataTable
            ' SqlDataAdapter.Fill opens the closed connection and closes it again, so this block
            ' needs no Open or Finally. Only vendors with a null CANCEL_FLAG are listed.
            sqlda.Fill(dt)
            TbxVCODE.Properties.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'CHK EV
        Dim _bra_code As Integer = 1
        ' The EV label, flag and EV trans number show only for EVREREX_EV. Any other database
        ' name leaves their visibility unchanged.
        If Configuration.CFAccountDatabase = "EVREREX" Then
            ' With the EVREREX database, the two labels, the flag and the EV transaction box are
            ' hidden.
            LabelControl52.Visible = False
            LabelControl54.Visible = False
            ChkCurrent_FLAG.Visible = False
            TbxGLEVTransNo.Visible = False
        ElseIf Configuration.CFAccountDatabase = "EVREREX_EV" Then
            LabelControl52.Visible = True
            LabelControl54.Visible = True
            ChkCurrent_FLAG.Visible = True
            TbxGLEVTransNo.Visible = True
        End If

    End Sub

    Private Sub TbxVCODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCODE.EditValueChanged

        ' Every vendor change first blanks the payment number and clears the form. A cleared
        ' vendor therefore leaves nothing from the previous one.
        TbxPAY_NO.Text = ""
        ClearControl()
        If TbxVCODE.EditValue IsNot Nothing Then
            TbxVABV.Text = TbxVCODE.GetColumnValue("VNAME").ToString
            TbxVADR1.Text = TbxVCODE.GetColumnValue("VADR1").ToString
            TbxTaxID.Text = TbxVCODE.GetColumnValue("TAX_ID").ToString
            Rdo_PERSON_TYPE.EditValue = TbxVCODE.GetColumnValue("PERSON_TYPE").ToString
            ' The payment number is "P" plus two year digits from characters 8 to 9, then month,
            ' then day, then the vendor code. For example, with year digits 24, month 03, day 15
            ' and vendor V01, the result is "P240315V01".
            TbxPAY_NO.Text = "P" & TbxPAY_DATE.Text.Substring(8, 2) & TbxPAY_DATE.Text.Substring(3, 2) & TbxPAY_DATE.Text.Substring(0, 2) & TbxVCODE.Text.Trim
            ' A vendor flagged "*" has its looked-up name and address blanked and unlocked for
            ' manual entry. Any other vendor shows them locked and read-only.
            If TbxVCODE.GetColumnValue("TEMP_NAME_FLAG").ToString = "*" Then
                TbxVABV.Text = ""
                TbxVADR1.Text = ""
                TbxVABV.Enabled = True
                TbxVADR1.Enabled = True
                TbxVABV.Properties.ReadOnly = False
                TbxVADR1.Properties.ReadOnly = False
            Else
                TbxVABV.Enabled = False
                TbxVADR1.Enabled = False
                TbxVABV.Properties.ReadOnly = True
                TbxVADR1.Properties.ReadOnly = True
            End If

            ' The running number is generated from the vendor code and payment number before
            ' LoadData runs.
            GenResPS_NO(TbxVCODE.Text.Trim, TbxPAY_NO.Text.Trim)

            LoadData()
        Else
            ' When the vendor is cleared, name and address are blanked and made read-only, and
            ' nothing is loaded.
            TbxVABV.Text = ""
            TbxVADR1.Text = ""
            TbxVABV.Properties.ReadOnly = True
            TbxVADR1.Properties.ReadOnly = True
        End If

    End Sub

    Private Sub TbxVCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs)

        TbxPAY_NO.Text = ""
        ClearControl()
        ' A blank code returns right after clearing, without touching the database.
        If TbxVCODE.Text.Trim = "" Then
            Exit Sub
        End If

        Dim _cmd As SqlCommand
        Dim _reader As SqlDataReader
        Try
            sqlconn.Open()
            _cmd = sqlconn.CreateCommand
            ' Looks the typed code up among vendors whose CANCEL_FLAG is null. A match also
            ' rebuilds the payment number from the date text.
            _cmd.CommandText = "select VCODE, VABV from PS_VENDER where VCODE = @VCODE and CANCEL_FLAG is null"
            _cmd.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)
            _reader = _cmd.ExecuteReader
            If _reader.Read Then
                TbxVCODE.Text = _reader("VCODE").ToString()
                TbxVABV.Text = _reader("VABV").ToString()
                TbxPAY_NO.Text = "P" & TbxPAY_DATE.Text.Substring(8, 2) & TbxPAY_DATE.Text.Substring(3, 2) & TbxPAY_DATE.Text.Substring(0, 2) & TbxVCODE.Text.Trim
            Else
                ' An unknown code shows a message and refocuses the box. Exit Sub still runs the
                ' Finally, and GenResPS_NO and LoadData are skipped.
                MsgBox("ไม่มีรหัสผู้ขายนี้")
                TbxVCODE.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'GEN RUNNING NUMBER
        GenResPS_NO(TbxVCODE.Text.Trim, TbxPAY_NO.Text.Trim)
        LoadData()

    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted

        ' After a row is deleted, PAY_ITEM numbers are rearranged first, then totals are
        ' recomputed.
        RearrangeItem(DataTable1, "PAY_ITEM")
        CalTotal()

    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow

        ' A new row gets the highest PAY_ITEM plus one, so rows numbered 1, 2 and 3 give the next
        ' row 4.
        e.Row("PAY_ITEM") = FindMaxItem(DataTable1, "PAY_ITEM") + 1

    End Sub

    Private Sub CboBank_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboBank.Leave

        ' The bank name is blanked first, so a blank or unknown code leaves it empty.
        TbxBANK_AC.Text = ""
        If CboBank.Text.Trim = "" Then Exit Sub

        Dim cmd As SqlCommand
        Dim reader As SqlDataReader
        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            cmd.CommandText = "select PS_BANK_CODE, BANK_NAME from PS_BANK where PS_BANK_CODE = @BANK_CODE"
            cmd.Parameters.AddWithValue("@BANK_CODE", CboBank.Text.Trim)
            reader = cmd.ExecuteReader
            If reader.Read Then
                ' A match rewrites the combo text with the stored code and shows the bank name in
                ' TbxBANK_AC.
                CboBank.Text = reader("PS_BANK_CODE").ToString()
                TbxBANK_AC.Text = reader("BANK_NAME").ToString()
            Else
                MsgBox("ไม่มีรหัส BANK นี้")
                CboBank.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged

        ' Totals are recalculated only when the PS_NO column changes.
        If e.Column Is GridView1.Columns.Item("PS_NO") Then
            CalTotal()
        End If

    End Sub

    Private Sub GridView1_RowUpdated(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs) Handles GridView1.RowUpdated

        CalTotal()

    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown

        ' Enter in a non-empty PS_NO cell commits the editor and starts a new row with focus back
        ' on PS_NO. Setting Handled stops the grid's own Enter handling.
        If e.KeyCode = Keys.Enter AndAlso GridView1.FocusedColumn Is GridView1.Columns.Item("PS_NO") AndAlso GridView1.GetFocusedRowCellValue("PS_NO") IsNot Nothing AndAlso GridView1.GetFocusedRowCellValue("PS_NO").ToString <> "" Then
            GridView1.CloseEditor()
            GridView1.AddNewRow()

            GridView1.FocusedColumn = GridView1.Columns.Item("PS_NO")
            e.Handled = True
        Else
            Exit Sub
        End If

    End Sub
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor

        If GridView1.FocusedColumn Is GridView1.Columns.Item("PS_NO") Then
            ' An empty document number is accepted without any lookup.
            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                Dim sqlcmd As SqlCommand
                Dim reader As SqlDataReader
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    ' AMOUNT is the summed inner BAMT minus DISCOUNT_BF_VAT. Inner item lines are
                    ' reduced by PERCENT and DISCOUNT, so BAMT 1000 at 10 percent with discount 50
                    ' gives 850. VAT is added as account 11640 when refundable and as 51270 when
                    ' not. Only documents with a null CASH_FLAG and ACTYPE 0, 1, 3 or 5 count. If
                    ' no inner rows match, the SUM is null, so AMOUNT is null.
                    sqlcmd.CommandText = " select P.PS_NO, P.ACTYPE, SUM(I.BAMT)-ISNULL(P.DISCOUNT_BF_VAT,0)  AMOUNT  " & _
                                         "  from PS_PURCHASE P  " & _
                                         "	LEFT JOIN   " & _
                                         "		(SELECT P.VCODE, V.VNAME, I.ACODE, A.ANAME   " & _
                                         "			, SUM(ISNULL(I.BAMT,0)) BAMT, P.ACTYPE, P.PS_NO   " & _
                                         "		from PS_PURCHASE P LEFT JOIN    " & _
                                         "			(SELECT PS_NO, ACODE, [PERCENT], ACTYPE, SUM((BAMT*(100-ISNULL([PERCENT],0))/100)-ISNULL(DISCOUNT,0)) BAMT FROM PS_PURCHASE_ITEM GROUP BY PS_NO, ACODE, [PERCENT], ACTYPE) I ON P.PS_NO = I.PS_NO AND P.ACTYPE = I.ACTYPE   " & _
                                         "			LEFT JOIN PS_ACCCODE A ON I.ACODE = A.ACODE   " & _
                                         "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE   " & _
                                         "		where P.CASH_FLAG is null   " & _
                                         "		  and P.ACTYPE in ('0','1','3','5')   " & _
                                         "		  and I.ACODE <> CASE WHEN P.TAX_ONLY_FLAG IS NOT NULL THEN '11640' ELSE '' END   " & _
                                         "		group by P.VCODE, V.VNAME, I.ACODE, A.ANAME, P.ACTYPE, P.PS_NO   " & _
                                         "		UNION ALL   " & _
                                         "		select P.VCODE, V.VNAME, '11640', 'VAT ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO   " & _
                                         "		from PS_PURCHASE P    " & _
                                         "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE   " & _
                                         "		where P.CASH_FLAG is null    " & _
                                         "		  and P.ACTYPE in ('0','1','3','5')   " & _
                                         "		  and P.VAT_FLAG = '*' and P.REFUND_FLAG = '*'   " & _
                                         "		 group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO   " & _
                                         "		UNION ALL    " & _
                                         "		select P.VCODE, V.VNAME, '51270', 'VAT ไม่ได้คืน', SUM(ISNULL(P.VAT_AMT,0)) BAMT, P.ACTYPE, P.PS_NO   " & _
                                         "		from PS_PURCHASE P    " & _
                                         "			LEFT JOIN PS_VENDER V ON P.VCODE = V.VCODE   " & _
                                         "		where P.CASH_FLAG is null    " & _
                                         "		  and P.ACTYPE in ('0','1','3','5')   " & _
                                         "		  and P.VAT_FLAG = '*' and P.REFUND_FLAG is null   " & _
                                         "		group by P.VCODE, V.VNAME, P.ACTYPE, P.PS_NO   " & _
                                         "		) I ON P.ACTYPE = I.ACTYPE AND P.PS_NO = I.PS_NO   " & _
                                         "where P.PS_NO = @PS_NO   " & _
                                         "group by P.PS_NO, P.ACTYPE, P.DISCOUNT_BF_VAT "

                    sqlcmd.Parameters.AddWithValue("@PS_NO", e.Value.ToString)
                    reader = sqlcmd.ExecuteReader
                    If reader.Read Then
                        ' A found document writes its ACTYPE and AMOUNT into the focused row
                        ' before the totals are recalculated.
                        GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "ACTYPE", reader("ACTYPE"))
                        GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "AMOUNT", reader("AMOUNT"))
                        e.Valid = True
                        CalTotal()
                    Else
                        ' A number with no matching document is refused; the row keeps its ACTYPE and AMOUNT.
                        ' Finally still closes the connection.
                        e.Valid = False
                        Exit Sub
                    End If
                Catch ex As Exception
                    ' On a query exception, the message is shown and e.Valid is left as it was.
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        Else
            Exit Sub
        End If

    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click

        ' Clears the controls, then blanks the payment number and vendor text and returns focus to
        ' the vendor box.
        ClearControl()
        TbxPAY_NO.Text = ""
        TbxVCODE.Text = ""
        TbxVCODE.Focus()

    End Sub

    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        ' Saves only when ValidateSave returns True, then reloads so the form shows the stored
        ' data.
        If ValidateSave() = True Then
            SaveData()
            LoadData()
        Else
            Exit Sub
        End If

    End Sub

End Class
