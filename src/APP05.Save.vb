' Saves a payment document in one SQL Server transaction: a header row, one item row per live grid
' row, an optional withholding-tax record, and then regenerated accounting vouchers, optionally
' posted to the general ledger. Every stored procedure runs on the shared sqlconn under the same
' SqlTransaction, so nothing is committed unless every call succeeds. The payment date text
' supplies the accounting day, month and year. The chosen accounting database supplies a branch
' code. The later voucher calls reuse both. The current flag picks one of two voucher paths, and
' the GL flag decides whether that path also posts to the ledger.
Imports System.Data.SqlClient

Partial Public Class APP05
    Inherits System.Windows.Forms.Form

#Region "SaveData"
    ''' <summary>
    ''' Reads every value straight from the form controls and DataTable1, so the inputs must be
    ''' filled before it runs. sqlconn must be closed on entry, because Open throws on a connection
    ''' that is already open. Success shows a confirmation message. Any exception shows its message
    ''' instead and leaves the transaction uncommitted.
    ''' </summary>
    Private Sub SaveData()
        Dim A As Integer
        Dim D As String
        Dim M As String
        Dim AC_DAY As Integer
        Dim AC_MONTH As Integer
        Dim AC_YEAR As Integer
        Dim AC_YM As String

        Try


            sqlconn.Open()

            ' Every command below is enlisted in this transaction. A command on sqlconn that ran
            ' without it would throw while the transaction is pending, so any new command must set
            ' Transaction as well.
            Dim trans As SqlTransaction = sqlconn.BeginTransaction

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = trans
            cmd.CommandType = CommandType.StoredProcedure
            ' The header goes first, and the item, withholding and voucher procedures that follow,
            ' all keyed by the same payment number, run after it inside the transaction.
            cmd.CommandText = "[APP05_SAVE_HEADER]"
            cmd.Parameters.AddWithValue("@p_PAY_NO", TbxPAY_NO.Text.Trim)
            cmd.Parameters.AddWithValue("@p_PS_DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
            cmd.Parameters.AddWithValue("@p_DO_NO", CboBank.Text.Trim)
            cmd.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text.Trim)
            ' ToString on EditValue throws if the editor holds no value, which ends the save in
            ' the Catch below before anything is committed.
            cmd.Parameters.AddWithValue("@p_PS_AMT", TbxPAY_AMT.EditValue.ToString)
            cmd.Parameters.AddWithValue("@p_VAT_AMT", TbxTAX_AMT.EditValue.ToString)
            ' A checked box sends an asterisk and an unchecked one sends SQL NULL; the voucher
            ' calls below reuse the same encoding for the current flag.
            cmd.Parameters.AddWithValue("@p_CURRENT_FLAG", IIf(ChkCurrent_FLAG.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@p_GL_FLAG", IIf(ChkGLFlag.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()


            Dim cmd4 As SqlCommand = sqlconn.CreateCommand
            cmd4.Connection = sqlconn
            cmd4.Transaction = trans
            cmd4.CommandType = CommandType.StoredProcedure
            cmd4.CommandText = "[APP05_SAVE_ITEM]"
            cmd4.Parameters.AddWithValue("@p_PAY_NO", TbxPAY_NO.Text.Trim)
            cmd4.Parameters.AddWithValue("@p_PAY_DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
            cmd4.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text.Trim)
            ' The three per-item parameters are declared once without values and refilled for each
            ' row, so one command object serves the whole loop.
            cmd4.Parameters.Add("@p_PAY_ITEM", SqlDbType.VarChar, 255)
            cmd4.Parameters.Add("@p_ACTYPE", SqlDbType.VarChar, 255)
            cmd4.Parameters.Add("@p_PS_NO", SqlDbType.VarChar, 255)
            cmd4.Parameters.AddWithValue("@P_USER_ID", LoginUser)


            For Each dr As DataRow In DataTable1.Rows
                ' Rows marked deleted in the grid are skipped, because reading fields of a deleted
                ' DataRow throws; added, modified and unchanged rows are all sent.
                If dr.RowState <> DataRowState.Deleted Then
                    cmd4.Parameters.Item("@p_PAY_ITEM").Value = dr.Item("PAY_ITEM")
                    cmd4.Parameters.Item("@p_ACTYPE").Value = dr.Item("ACTYPE")
                    cmd4.Parameters.Item("@p_PS_NO").Value = dr.Item("PS_NO")
                    cmd4.ExecuteNonQuery()
                End If

            Next dr



            ' The payment date text is sliced by fixed positions as day/month/year, and the slices
            ' convert to Integer implicitly. For example, 15/03/2024 gives day 15, month 3 and
            ' year 2024. Text shorter than ten characters makes Substring throw after the header
            ' and items have already run, and they are then rolled back with everything else.
            AC_YEAR = TbxPAY_DATE.Text.Substring(6, 4)
            AC_MONTH = TbxPAY_DATE.Text.Substring(3, 2)
            AC_DAY = TbxPAY_DATE.Text.Substring(0, 2)
            ' Adds 543 to get the Buddhist-era year and keeps its last two digits: 2024 becomes
            ' 2567, giving "67", which goes to the withholding procedure as @YM.
            AC_YM = (AC_YEAR + 543).ToString.Substring(2, 2)
            D = (AC_MONTH.ToString("00"))
            M = AC_YM & "/" & D & "/"

            ' The branch code defaults to 1 and becomes 2 only for the second named accounting
            ' database. It is sent to the withholding procedure and to every voucher procedure.
            A = 1
            If CFAccountDatabase = "EVREREX" Then
                A = 1
            ElseIf CFAccountDatabase = "EVREREX_EV" Then
                A = 2
            End If

            ' The withholding record is written only when at least one of the six tax boxes is
            ' nonzero. When all six are zero, nothing is sent and TbxWH_NO keeps its current text.
            If TbxTAX_AMT_1.EditValue <> 0 Or TbxTAX_AMT_2.EditValue <> 0 Or TbxTAX_AMT_3.EditValue <> 0 Or TbxTAX_AMT_5.EditValue <> 0 _
                Or TbxTAX_AMT_10.EditValue <> 0 Or TbxTAX_AMT_15.EditValue <> 0 Then

                Dim cmd2 As SqlCommand = sqlconn.CreateCommand
                cmd2.CommandType = CommandType.StoredProcedure
                cmd2.Connection = sqlconn
                cmd2.Transaction = trans
                cmd2.CommandText = "[APD05_SAVE]"
                ' The withholding number is both input and output: the current box value goes in,
                ' and whatever the procedure leaves in the parameter is read back after the call.
                cmd2.Parameters.Add("@p_WH_NO", SqlDbType.VarChar, 10)
                cmd2.Parameters("@p_WH_NO").Direction = ParameterDirection.InputOutput
                cmd2.Parameters("@p_WH_NO").Value = ParamText(TbxWH_NO.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_PAY_NO", TbxPAY_NO.Text.Trim)
                cmd2.Parameters.AddWithValue("@YM", AC_YM)
                cmd2.Parameters.AddWithValue("@BRANCH", A)
                cmd2.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text.Trim)
                cmd2.Parameters.AddWithValue("@p_PS_DATE", ThDate2DBDate(TbxPS_DATE.Text.Trim))
                ' Val turns each edit value into a Double by reading the digits at the start of
                ' its text, and gives 0 when no digits lead it.
                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT", Val(TbxTOTAL_AMT_3.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT", Val(TbxTAX_AMT_3.EditValue))

                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT_5", Val(TbxTOTAL_AMT_5.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT_5", Val(TbxTAX_AMT_5.EditValue))

                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT_1", Val(TbxTOTAL_AMT_1.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT_1", Val(TbxTAX_AMT_1.EditValue))

                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT_2", Val(TbxTOTAL_AMT_2.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT_2", Val(TbxTAX_AMT_2.EditValue))

                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT_10", Val(TbxTOTAL_AMT_10.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT_10", Val(TbxTAX_AMT_10.EditValue))

                cmd2.Parameters.AddWithValue("@p_TOTAL_AMT_15", Val(TbxTOTAL_AMT_15.EditValue))
                cmd2.Parameters.AddWithValue("@p_TAX_AMT_15", Val(TbxTAX_AMT_15.EditValue))
                ' Blank text fields are sent as SQL NULL rather than as empty strings.
                cmd2.Parameters.AddWithValue("@P_DESC", IIf(TbxDesc.Text.Trim = "", DBNull.Value, TbxDesc.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_NAME", IIf(TbxName.Text.Trim = "", DBNull.Value, TbxName.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_VNAME", IIf(TbxVABV.Text.Trim = "", DBNull.Value, TbxVABV.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_VADR1", IIf(TbxVADR1.Text.Trim = "", DBNull.Value, TbxVADR1.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAXID", IIf(TbxTaxID.Text.Trim = "", DBNull.Value, TbxTaxID.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX1DESC", IIf(TbxTAX1DESC.Text.Trim = "", DBNull.Value, TbxTAX1DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX2DESC", IIf(TbxTAX2DESC.Text.Trim = "", DBNull.Value, TbxTAX2DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX3DESC", IIf(TbxTAX3DESC.Text.Trim = "", DBNull.Value, TbxTAX3DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX5DESC", IIf(TbxTAX5DESC.Text.Trim = "", DBNull.Value, TbxTAX5DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX10DESC", IIf(TbxTAX10DESC.Text.Trim = "", DBNull.Value, TbxTAX10DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@P_TAX15DESC", IIf(TbxTAX15DESC.Text.Trim = "", DBNull.Value, TbxTAX15DESC.Text.Trim))
                cmd2.Parameters.AddWithValue("@p_PERSON_TYPE", Rdo_PERSON_TYPE.EditValue)
                cmd2.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd2.ExecuteNonQuery()


                ' Writing the output back puts the number the procedure returned on the form, so a
                ' later save sends it as input again.
                TbxWH_NO.Text = cmd2.Parameters.Item("@p_WH_NO").Value
            End If


            ' When the current flag is unchecked, the existing vouchers for this payment are
            ' deleted first, then rebuilt by the voucher-data procedure, then optionally posted to
            ' GL. All three calls use the same branch and accounting period.
            If ChkCurrent_FLAG.Checked = False Then

                Dim cmd8 As SqlCommand = sqlconn.CreateCommand
                cmd8.Connection = sqlconn
                cmd8.Transaction = trans
                cmd8.CommandType = CommandType.StoredProcedure
                cmd8.CommandText = "[APP05_VOUCHER_DELETE]"
                cmd8.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                ' A blank GL transaction number is sent as NULL here.
                cmd8.Parameters.AddWithValue("@TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", DBNull.Value, TbxGLTransNo.Text.Trim))
                cmd8.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", DBNull.Value, TbxGLEVTransNo.Text.Trim))
                cmd8.Parameters.AddWithValue("@BRANCH_CODE", A)
                cmd8.Parameters.AddWithValue("@ACC_MONTH", AC_MONTH)
                cmd8.Parameters.AddWithValue("@ACC_YEAR", AC_YEAR)
                cmd8.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd8.ExecuteNonQuery()


                Dim cmd5 As SqlCommand = sqlconn.CreateCommand
                cmd5.Connection = sqlconn
                cmd5.Transaction = trans
                cmd5.CommandType = CommandType.StoredProcedure
                cmd5.CommandText = "[APP05_VOUCHER_DATA]"
                ' The vendor range is one vendor wide, because the same code is sent as both the
                ' lower and the upper bound.
                cmd5.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                cmd5.Parameters.AddWithValue("@VCODE_FROM", TbxVCODE.Text.Trim)
                cmd5.Parameters.AddWithValue("@VCODE_TO", TbxVCODE.Text.Trim)
                cmd5.Parameters.AddWithValue("@BRANCH_CODE", A)
                cmd5.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd5.ExecuteNonQuery()

                ' In this path, GL posting is a single call that carries both transaction numbers
                ' and the bank.
                If ChkGLFlag.Checked = True Then

                    Dim cmd6 As SqlCommand = sqlconn.CreateCommand
                    cmd6.Connection = sqlconn
                    cmd6.Transaction = trans
                    cmd6.CommandType = CommandType.StoredProcedure
                    cmd6.CommandText = "[APP05_VOUCHER_DATA_TO_GL]"
                    cmd6.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                    cmd6.Parameters.AddWithValue("@MAIN_TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", DBNull.Value, TbxGLTransNo.Text.Trim))
                    cmd6.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", DBNull.Value, TbxGLEVTransNo.Text.Trim))
                    cmd6.Parameters.AddWithValue("@ACC_MONTH", AC_MONTH)
                    cmd6.Parameters.AddWithValue("@ACC_YEAR", AC_YEAR)
                    cmd6.Parameters.AddWithValue("@ACC_DAY", AC_DAY)
                    cmd6.Parameters.AddWithValue("@BRANCH_CODE", A)
                    cmd6.Parameters.AddWithValue("@BANK", CboBank.Text.Trim)
                    cmd6.Parameters.AddWithValue("@USER_ID", LoginUser)
                    cmd6.ExecuteNonQuery()
                End If
            Else

                ' When the current flag is checked, one call deletes the main and EV vouchers
                ' together. Separate main and EV procedures then rebuild them, and GL posting, if
                ' asked for, also runs as two calls: EV first, then main.
                Dim cmd18 As SqlCommand = sqlconn.CreateCommand
                cmd18.Connection = sqlconn
                cmd18.Transaction = trans
                cmd18.CommandType = CommandType.StoredProcedure
                cmd18.CommandText = "[APP05_VOUCHER_MAIN_EV_DELETE]"
                cmd18.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                cmd18.Parameters.AddWithValue("@TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", DBNull.Value, TbxGLTransNo.Text.Trim))
                cmd18.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", DBNull.Value, TbxGLEVTransNo.Text.Trim))
                cmd18.Parameters.AddWithValue("@BRANCH_CODE", A)
                cmd18.Parameters.AddWithValue("@ACC_MONTH", AC_MONTH)
                cmd18.Parameters.AddWithValue("@ACC_YEAR", AC_YEAR)
                cmd18.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd18.ExecuteNonQuery()


                Dim cmd17 As SqlCommand = sqlconn.CreateCommand
                cmd17.Connection = sqlconn
                cmd17.Transaction = trans
                cmd17.CommandType = CommandType.StoredProcedure
                cmd17.CommandText = "[APP05_VOUCHER_MAIN]"
                cmd17.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                cmd17.Parameters.AddWithValue("@VCODE_FROM", TbxVCODE.Text.Trim)
                cmd17.Parameters.AddWithValue("@VCODE_TO", TbxVCODE.Text.Trim)
                cmd17.Parameters.AddWithValue("@BRANCH_CODE", A)
                ' Inside this branch the current flag is always checked, so this argument is
                ' always the asterisk; the same holds for the EV call below.
                cmd17.Parameters.AddWithValue("@p_CURRENT_FLAG", IIf(ChkCurrent_FLAG.Checked, "*", DBNull.Value))
                cmd17.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd17.ExecuteNonQuery()

                Dim cmd3 As SqlCommand = sqlconn.CreateCommand
                cmd3.Connection = sqlconn
                cmd3.Transaction = trans
                cmd3.CommandType = CommandType.StoredProcedure
                cmd3.CommandText = "[APP05_VOUCHER_EV]"
                cmd3.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                cmd3.Parameters.AddWithValue("@VCODE_FROM", TbxVCODE.Text.Trim)
                cmd3.Parameters.AddWithValue("@VCODE_TO", TbxVCODE.Text.Trim)
                cmd3.Parameters.AddWithValue("@BRANCH_CODE", A)
                cmd3.Parameters.AddWithValue("@p_CURRENT_FLAG", IIf(ChkCurrent_FLAG.Checked, "*", DBNull.Value))
                cmd3.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                cmd3.ExecuteNonQuery()

                If ChkGLFlag.Checked = True Then

                    Dim cmd10 As SqlCommand = sqlconn.CreateCommand
                    cmd10.Connection = sqlconn
                    cmd10.Transaction = trans
                    cmd10.CommandType = CommandType.StoredProcedure
                    cmd10.CommandText = "[APP05_VOUCHER_EV_TO_GL]"
                    cmd10.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                    ' Unlike the delete call above, a blank transaction number is passed here as
                    ' an empty string, not NULL, so the procedure receives '' when the box is
                    ' empty; the main posting call does the same.
                    cmd10.Parameters.AddWithValue("@EV_TRANS_NO", IIf(TbxGLEVTransNo.Text.Trim = "", "", TbxGLEVTransNo.Text.Trim))
                    cmd10.Parameters.AddWithValue("@ACC_MONTH", AC_MONTH)
                    cmd10.Parameters.AddWithValue("@ACC_YEAR", AC_YEAR)
                    cmd10.Parameters.AddWithValue("@ACC_DAY", AC_DAY)
                    cmd10.Parameters.AddWithValue("@BRANCH_CODE", A)
                    cmd10.Parameters.AddWithValue("@USER_ID", LoginUser)
                    cmd10.ExecuteNonQuery()


                    Dim cmd14 As SqlCommand = sqlconn.CreateCommand
                    cmd14.Connection = sqlconn
                    cmd14.Transaction = trans
                    cmd14.CommandType = CommandType.StoredProcedure
                    cmd14.CommandText = "[APP05_VOUCHER_MAIN_TO_GL]"
                    cmd14.Parameters.AddWithValue("@PS_NO", TbxPAY_NO.Text.Trim)
                    cmd14.Parameters.AddWithValue("@MAIN_TRANS_NO", IIf(TbxGLTransNo.Text.Trim = "", "", TbxGLTransNo.Text.Trim))
                    cmd14.Parameters.AddWithValue("@ACC_MONTH", AC_MONTH)
                    cmd14.Parameters.AddWithValue("@ACC_YEAR", AC_YEAR)
                    cmd14.Parameters.AddWithValue("@ACC_DAY", AC_DAY)
                    cmd14.Parameters.AddWithValue("@BRANCH_CODE", A)
                    cmd14.Parameters.AddWithValue("@BANK", CboBank.Text.Trim)
                    cmd14.Parameters.AddWithValue("@USER_ID", LoginUser)
                    cmd14.ExecuteNonQuery()

                End If
            End If

            ' Commit is reached only when every call above has succeeded, and only then is the
            ' confirmation message shown.
            trans.Commit()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            ' Any failure lands here: a database error, an empty edit value or a malformed date.
            ' Only the message is shown, and the uncommitted transaction ends when the connection
            ' closes.
            MsgBox(ex.Message)
        Finally
            ' Closing in every case frees the connection for the next save, and it rolls back a
            ' transaction that was begun but never committed.
            sqlconn.Close()
        End Try

    End Sub
#End Region

End Class
