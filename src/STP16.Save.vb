' Saves the STP16 form to SQL Server in a single transaction. It first decides whether the
' document is being added or updated. When adding, it generates new IP and PO numbers from
' sequence procedures. It then deletes the items listed in DataTable2 and writes the header plus
' each detail row of DataTable1 through STP16_SAVE. Every command uses the form's sqlconn and the
' same transaction, so the work is committed only after the last row succeeds; on an exception the
' message is shown and Finally closes the connection.
Imports System.Data.SqlClient
Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    Private Sub SaveData()
        Dim new_makerPV As String = ""
        Dim new_makerPO As String = ""
        Dim RowPV As DataRow
        Dim RowPO As DataRow
        Dim action As String = ""
        ' ISDATAEXIST is called before any connection is opened here, and its result is only used
        ' when the IP number box is filled.
        Dim actiontmp As String = ISDATAEXIST()

        ' แยกขั้นตอนการทำงาน ต่อไปนี้จะทำให้ง่ายขึ้น แยก SP ให้ชัดเจน

        If TbxIP_NO.Text.Trim = "" Then
            action = "A"
        ElseIf actiontmp = "A" Then
            action = "A"
        ElseIf actiontmp = "U" Then
            action = "U"
        End If

        ' Open and BeginTransaction sit inside Try, so a failure here is shown by the message box
        ' and Finally closes the connection.
        Dim sqltransaction As SqlTransaction

        Try
            sqlconn.Open()
            sqltransaction = sqlconn.BeginTransaction

            'บันทึกทั้ง 2 กรณี
            Dim cmdPV As SqlCommand
            Dim cmdPO As SqlCommand

            ' Only the add path generates numbers. Both sequence calls run inside the transaction,
            ' so they are part of the same commit as the rows saved below.
            If action = "A" Then
                cmdPV = sqlconn.CreateCommand
                cmdPV.CommandText = "[STP16_GEN_IP_NO_SEQUENCE]"
                cmdPV.CommandType = CommandType.StoredProcedure
                cmdPV.Connection = sqlconn
                cmdPV.Transaction = sqltransaction

                cmdPV.Parameters.AddWithValue("@p_WH_code", IIf(Me.LlkWH_Code.EditValue Is Nothing, DBNull.Value, Me.LlkWH_Code.EditValue))
                cmdPV.Parameters.AddWithValue("@p_IP_DATE", IIf(Me.TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxIP_Date.Text.Trim)))
                ' Output parameters of type VarChar need an explicit size, otherwise SqlClient
                ' rejects them. 255 is the room allowed for the generated number.
                cmdPV.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
                cmdPV.Parameters("@out_seq").Direction = ParameterDirection.Output

                cmdPV.ExecuteNonQuery()
                ' The generated number is written back to the text box so the form shows the new
                ' IP number after saving.
                new_makerPV = cmdPV.Parameters("@out_seq").Value
                TbxIP_NO.Text = new_makerPV


                ' The PO number sequence is keyed by department code and date, while the IP
                ' sequence above is keyed by warehouse code and date.
                cmdPO = sqlconn.CreateCommand
                cmdPO.CommandText = "[STP16_GEN_PO_NO_SEQUENCE]"
                cmdPO.CommandType = CommandType.StoredProcedure
                cmdPO.Connection = sqlconn
                cmdPO.Transaction = sqltransaction

                cmdPO.Parameters.AddWithValue("@p_dep_code", IIf(Me.LlkDep_code.EditValue Is Nothing, DBNull.Value, Me.LlkDep_code.EditValue))
                cmdPO.Parameters.AddWithValue("@p_IP_DATE", IIf(Me.TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxIP_Date.Text.Trim)))
                cmdPO.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
                cmdPO.Parameters("@out_seq").Direction = ParameterDirection.Output

                cmdPO.ExecuteNonQuery()
                new_makerPO = cmdPO.Parameters("@out_seq").Value
                TbxPO_NO.Text = new_makerPO
            End If

            Dim cmdDelete As SqlCommand = sqlconn.CreateCommand
            cmdDelete.Connection = sqlconn
            cmdDelete.Transaction = sqltransaction
            cmdDelete.CommandType = CommandType.StoredProcedure
            cmdDelete.CommandText = "[STP16_DELETE]"
            ' On add this uses the freshly generated number rather than the text box. Both hold
            ' the same value at this point because the box was just overwritten.
            cmdDelete.Parameters.AddWithValue("@p_IP_NO", IIf(action = "A", new_makerPV, TbxIP_NO.Text.Trim))
            cmdDelete.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)

            cmdDelete.Parameters.AddWithValue("@P_USER_ID", (Configuration.LoginUser))

            ' Each row of DataTable2 gives one STP16_DELETE call. The same command is reused, and
            ' only @p_ITEM changes per row, taking the row's OLD_ITEM value.
            For Each RowPO In DataTable2.Rows
                cmdDelete.Parameters("@p_ITEM").Value = RowPO("OLD_ITEM")
                cmdDelete.ExecuteNonQuery()
            Next


            ' One STP16_SAVE command carries both the header fields and one detail row per call.
            ' The header parameters are set once, and the item parameters are refilled for each
            ' row below.
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = sqltransaction
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STP16_SAVE]"
            cmd.Parameters.AddWithValue("@p_ACTION", action)
            cmd.Parameters.AddWithValue("@p_IP_NO", IIf(action = "A", new_makerPV, TbxIP_NO.Text.Trim))
            cmd.Parameters.AddWithValue("@p_PO_NO", IIf(action = "A", new_makerPO, IIf(Me.TbxPO_NO.Text.Trim = "", DBNull.Value, Me.TbxPO_NO.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_IP_DATE", IIf(Me.TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxIP_Date.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_DEL_DATE", IIf(Me.TbxDel_date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxDel_date.Text.Trim)))
            cmd.Parameters.AddWithValue("@p_WH_code", IIf(Me.LlkWH_Code.EditValue Is Nothing, DBNull.Value, Me.LlkWH_Code.EditValue))
            cmd.Parameters.AddWithValue("@p_dep_code", IIf(Me.LlkDep_code.EditValue Is Nothing, DBNull.Value, Me.LlkDep_code.EditValue))
            cmd.Parameters.AddWithValue("@p_remark", IIf(Me.TbxRemark.Text.Trim = "", DBNull.Value, Me.TbxRemark.Text.Trim))
            cmd.Parameters.AddWithValue("@p_vcode", IIf(Me.TbxVCode.Text.Trim = "", DBNull.Value, Me.TbxVCode.Text.Trim))


            ' ACC_MONTH and ACC_YEAR are form-level values sent unchanged with every row.
            cmd.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
            cmd.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)

            cmd.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_old_ITEM", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_PCODE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_STOCK_QTY", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_ORDER_QTY", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_ORDER_PACK_QTY", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_ORDER_UNIT", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_LAST_PRC", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_LAST_DATE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_LAST_VCODE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_REM", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_RCV_QTY2", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_INV_NO", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_RCV_DATE", SqlDbType.VarChar, 255)

            cmd.Parameters.Add("@p_ORDER_FLAG", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@p_CANCEL_ORDER_FLAG", SqlDbType.VarChar, 255)
            cmd.Parameters.AddWithValue("@P_USER_ID", (Configuration.LoginUser))

            For Each RowPV In DataTable1.Rows
                ' Deleted rows are skipped because reading their fields would throw. Their removal
                ' is handled by the DataTable2 loop above.
                If RowPV.RowState <> DataRowState.Deleted Then
                    ' Only rows whose SUBITEM is empty are saved; rows with a SUBITEM value are
                    ' not sent.
                    If RowPV("SUBITEM").ToString = "" Then
                        ' A row with no OLD_ITEM is a new item, so it gets "A". Otherwise
                        ' ISITEMEXIST decides the code, and it is given the open connection and
                        ' transaction because SqlClient requires commands on a connection with a
                        ' pending transaction to join it.
                        cmd.Parameters("@p_ACTION").Value = IIf(RowPV("OLD_ITEM").ToString = "", "A", ISITEMEXIST(CInt(Val(RowPV("OLD_ITEM").ToString)), sqlconn, sqltransaction))
                        cmd.Parameters("@p_ITEM").Value = RowPV("ITEM")
                        cmd.Parameters("@p_old_ITEM").Value = RowPV("OLD_ITEM")
                        cmd.Parameters("@p_PCODE").Value = RowPV("PCODE")
                        cmd.Parameters("@p_PNAME").Value = RowPV("PNAME")
                        cmd.Parameters("@p_PSIZE").Value = RowPV("PSIZE")
                        cmd.Parameters("@p_STOCK_QTY").Value = RowPV("STOCK_QTY")
                        cmd.Parameters("@p_ORDER_QTY").Value = RowPV("ORDER_QTY")
                        cmd.Parameters("@p_ORDER_PACK_QTY").Value = RowPV("ORDER_PACK_QTY")
                        cmd.Parameters("@p_ORDER_UNIT").Value = RowPV("ORDER_UNIT")
                        cmd.Parameters("@p_LAST_PRC").Value = RowPV("LPRC")
                        ' The last date is sent only when RCV_DATE is filled. For example,
                        ' RCV_DATE empty with LDATE "01/02/2560" gives DBNull, while both filled
                        ' gives the converted LDATE.
                        cmd.Parameters("@p_LAST_DATE").Value = IIf(RowPV("RCV_DATE").ToString = "", DBNull.Value, IIf(RowPV("LDATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(RowPV("LDATE").ToString)))
                        cmd.Parameters("@p_LAST_VCODE").Value = RowPV("LVCODE")
                        cmd.Parameters("@p_REM").Value = RowPV("REM")
                        cmd.Parameters("@p_RCV_QTY2").Value = RowPV("RCV_QTY2")
                        cmd.Parameters("@p_INV_NO").Value = RowPV("INV_NO")
                        cmd.Parameters("@p_RCV_DATE").Value = IIf(RowPV("RCV_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(RowPV("RCV_DATE").ToString))
                        ' Any non-empty flag value, such as "Y" or "1", is stored as "*", and an
                        ' empty value is stored as NULL.
                        cmd.Parameters("@p_ORDER_FLAG").Value = IIf(RowPV("ORDER_FLAG").ToString = "", DBNull.Value, "*")
                        cmd.Parameters("@p_CANCEL_ORDER_FLAG").Value = IIf(RowPV("CANCEL_ORDER_FLAG").ToString = "", DBNull.Value, "*")

                        cmd.ExecuteNonQuery()
                    End If
                End If
            Next

            ' The commit comes only after every delete and save call has run, so the sequence
            ' numbers, deletions and rows all become visible together.
            sqltransaction.Commit()
            Dim myMessageEN As String = "Save_Completed", myMessageTH As String = "บันทึกข้อมูลเรียบร้อยแล้ว"
            MsgBox(myMessageTH)

        Catch ex As Exception
            ' Errors from opening the connection, generating numbers or saving any row all land
            ' here and are shown as the exception message.
            MsgBox(ex.Message)
        Finally
            ' Finally closes the shared connection on both success and failure, so the next
            ' SaveData call can open it again.
            sqlconn.Close()
        End Try

    End Sub

End Class
