' A Windows form that loads the stored pay date from CS_LOV_MASTER into a text box and, when the
' process button is clicked, runs a chain of stored procedures for that date. The shared
' connection field is opened and then closed inside each Try block, so each block holds it only
' while it runs. Processing first checks PS_PURCHASE for ACTYPE '8' rows on the date and asks for
' confirmation if any exist. It then runs APP03_PROCESS, APP03_VOUCHER_DELETE and one or two APP05
' voucher procedures in a single transaction. ChkCurrent_FLAG chooses which APP05 procedures run,
' and CFAccountDatabase sets both that checkbox's visibility and the branch code passed on.
' Closing the form turns the mnuAPP03 item on mainMenu back on.
Imports System.Data.SqlClient
Imports System.Math
Public Class APP03

    ''' <summary>
    ''' One connection is shared by the load handler and every processing block. Each block opens it
    ''' and its Finally closes it, so blocks must run one after another, because opening a
    ''' connection that is already open throws.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString())
    
    Private Sub APP03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        ' Turns this form's menu entry back on when the form closes, whether or not processing ran
        ' or succeeded.
        mainMenu.mnuAPP03.Enabled = True

    End Sub

    Private Sub APP03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ibrn As Integer
        Try
            sqlconn.Open()

            Dim comm As SqlCommand
            comm = sqlconn.CreateCommand
            comm.CommandText = "select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE'"
            Dim dReader As SqlDataReader = comm.ExecuteReader
            ' Only the first row's VALUE is used. If no PAY_DATE row exists, TbxPAY_DATE keeps its
            ' designer text, and if the query fails the error message is shown and the text also
            ' stays unchanged.
            If dReader.Read Then
                TbxPAY_DATE.Text = dReader("VALUE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection here also ends the open data reader, which is never closed on
            ' its own.
            sqlconn.Close()
        End Try

        ibrn = 1
        ' Any database name other than these two leaves the label and checkbox at their designer
        ' visibility.
        If CFAccountDatabase = "EVREREX" Then
            'ไม่เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีรวมบาท/เหรียญ
            LabelControl52.Visible = False
            ' The hidden checkbox stays unchecked, so under EVREREX processing always takes the
            ' APP05_VOUCHER_DATA path.
            ChkCurrent_FLAG.Visible = False
        ElseIf CFAccountDatabase = "EVREREX_EV" Then
            'เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีแยกบาท/เหรียญ
            LabelControl52.Visible = True
            ChkCurrent_FLAG.Visible = True
        End If

    End Sub

    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcess.Click
        ' worrk becomes True only when the date already has ACTYPE '8' purchases, and it decides
        ' which branch below runs.
        Dim worrk As Boolean = False
        Dim ibrn As Integer

        ' Branch code 1 is used for EVREREX and 2 for EVREREX_EV. Any other database name falls
        ' back to 1.
        ibrn = 1
        If CFAccountDatabase = "EVREREX" Then
            ibrn = 1
        ElseIf CFAccountDatabase = "EVREREX_EV" Then
            ibrn = 2
        End If

        Try
            sqlconn.Open()

            Dim comm As SqlCommand
            comm = sqlconn.CreateCommand
            ' CASE WHEN EXISTS always returns exactly one row holding 'Y' or 'N', so Read succeeds
            ' whenever the query runs. For example, two ACTYPE '8' rows for the date give 'Y', and
            ' none give 'N'.
            comm.CommandText = "select CASE WHEN EXISTS(select PS_NO from PS_PURCHASE where " & _
                               "ACTYPE = '8' and PAY_DATE = @PAY_DATE) THEN 'Y' ELSE 'N' " & _
                               "END PROCESSED"
            ' The date is rebuilt from the trimmed text box for every command in this handler, so
            ' all commands from one click use the same text.
            comm.Parameters.AddWithValue("@PAY_DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
            Dim dReader As SqlDataReader = comm.ExecuteReader
            If dReader.Read Then
                If dReader("PROCESSED").ToString = "Y" Then
                    worrk = True
                End If
            End If

        Catch ex As Exception
            ' If the check fails, the message is shown and worrk stays False, so execution goes on
            ' into the branch below that processes without asking.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Already processed: the user must answer OK to go on, and Cancel leaves the handler
        ' before anything is written.
        If worrk = True Then
            If MessageBox.Show("วันที่จ่ายนี้มีการประมวลผลวางบิลไปแล้ว ต้องการประมวลผลใหม่ใช่หรือไม่?", _
                               "ยืนยันการทำงาน", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.OK Then
                Try
                    sqlconn.Open()
                    Dim sqltran As SqlTransaction
                    ' Every procedure in this branch runs inside this one transaction and is
                    ' committed together at the end.
                    sqltran = sqlconn.BeginTransaction()

                    Dim comm As SqlCommand
                    comm = sqlconn.CreateCommand
                    ' SqlClient requires each command on a connection with a pending local
                    ' transaction to carry that transaction, or ExecuteNonQuery throws. This is
                    ' why every command below sets Transaction.
                    comm.Transaction = sqltran
                    comm.CommandType = CommandType.StoredProcedure
                    comm.CommandText = "[APP03_PROCESS]"
                    comm.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    ' The value is '*' when the checkbox is ticked and a database NULL otherwise.
                    ' IIf returns Object, so AddWithValue infers the parameter type from whichever
                    ' value is chosen.
                    comm.Parameters.AddWithValue("@PVS_FLAG", IIf(ChkPVS_FLAG.Checked = True, "*", DBNull.Value))
                    comm.Parameters.AddWithValue("@USER_ID", LoginUser)
                    comm.ExecuteNonQuery()

                    ' Unchecked path: the delete runs for the date and branch, then
                    ' APP05_VOUCHER_DATA. The checked path runs the same delete, then
                    ' APP05_VOUCHER_MAIN followed by APP05_VOUCHER_EV.
                    If ChkCurrent_FLAG.Checked = False Then
                        '--ไม่เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีรวมบาท/เหรียญ
                        '-- คำสั่ง Delete
                        Dim comm1 As SqlCommand
                        comm1 = sqlconn.CreateCommand
                        comm1.Connection = sqlconn
                        comm1.Transaction = sqltran
                        comm1.CommandType = CommandType.StoredProcedure
                        comm1.CommandText = "[APP03_VOUCHER_DELETE]"
                        comm1.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                        ' ibrn is an Integer, so this parameter is sent as an int with the value 1
                        ' or 2 set above.
                        comm1.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                        comm1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        comm1.ExecuteNonQuery()

                        Dim comm11 As SqlCommand
                        comm11 = sqlconn.CreateCommand
                        comm11.Connection = sqlconn
                        comm11.Transaction = sqltran
                        comm11.CommandType = CommandType.StoredProcedure
                        comm11.CommandText = "[APP05_VOUCHER_DATA]"
                        comm11.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                        ' Both range bounds are passed as empty strings in every APP05 call in
                        ' this handler.
                        comm11.Parameters.AddWithValue("@VCODE_FROM", "")
                        comm11.Parameters.AddWithValue("@VCODE_TO", "")
                        comm11.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                        comm11.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        comm11.ExecuteNonQuery()

                    Else
                        '--เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีแยกบาท/เหรียญ
                        '-- ลบ
                        Dim comm1 As SqlCommand
                        comm1 = sqlconn.CreateCommand
                        comm1.Connection = sqlconn
                        comm1.Transaction = sqltran
                        comm1.CommandType = CommandType.StoredProcedure
                        comm1.CommandText = "[APP03_VOUCHER_DELETE]"
                        comm1.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                        comm1.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                        comm1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        comm1.ExecuteNonQuery()

                        '---รายการปกติ---
                        Dim comm11 As SqlCommand
                        comm11 = sqlconn.CreateCommand
                        comm11.Connection = sqlconn
                        comm11.Transaction = sqltran
                        comm11.CommandType = CommandType.StoredProcedure
                        comm11.CommandText = "[APP05_VOUCHER_MAIN]"
                        comm11.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                        comm11.Parameters.AddWithValue("@VCODE_FROM", "")
                        comm11.Parameters.AddWithValue("@VCODE_TO", "")
                        comm11.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                        comm11.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        comm11.ExecuteNonQuery()

                        '---เตรียมยอดเดินสะพัด(บางส่วน)---
                        Dim comm12 As SqlCommand
                        comm12 = sqlconn.CreateCommand
                        comm12.Connection = sqlconn
                        comm12.Transaction = sqltran
                        comm12.CommandType = CommandType.StoredProcedure
                        ' This runs after APP05_VOUCHER_MAIN on the same connection and
                        ' transaction, so it sees that procedure's uncommitted changes.
                        comm12.CommandText = "[APP05_VOUCHER_EV]"
                        comm12.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                        comm12.Parameters.AddWithValue("@VCODE_FROM", "")
                        comm12.Parameters.AddWithValue("@VCODE_TO", "")
                        comm12.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                        comm12.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                        comm12.ExecuteNonQuery()

                    End If
                    ' Commit is reached only if every ExecuteNonQuery above succeeded, and the
                    ' success message is shown only after it.
                    sqltran.Commit()
                    MsgBox("ประมวลผลเรียบร้อยแล้ว")
                Catch ex As Exception
                    ' On any failure Commit is skipped and no Rollback is called. Closing the
                    ' connection in Finally rolls the pending transaction back, so none of the
                    ' steps in this branch persist.
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                ' Nothing has been written at this point, because the only query run so far was
                ' the read-only check.
                Exit Sub
            End If
        Else
            ' Not yet processed: this branch runs without asking, with the same steps and order as
            ' the confirmed branch. The two branches are identical, so a change to one must be
            ' copied to the other.
            Try
                sqlconn.Open()
                Dim sqltran As SqlTransaction
                sqltran = sqlconn.BeginTransaction()

                Dim comm As SqlCommand
                comm = sqlconn.CreateCommand
                comm.Transaction = sqltran
                comm.CommandType = CommandType.StoredProcedure
                comm.CommandText = "[APP03_PROCESS]"
                comm.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                comm.Parameters.AddWithValue("@PVS_FLAG", IIf(ChkPVS_FLAG.Checked = True, "*", DBNull.Value))
                comm.Parameters.AddWithValue("@USER_ID", LoginUser)
                comm.ExecuteNonQuery()

                ' ChkCurrent_FLAG chooses between the same two procedure sequences as in the
                ' confirmed branch.
                If ChkCurrent_FLAG.Checked = False Then
                    '--ไม่เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีรวมบาท/เหรียญ--
                    '-- คำสั่ง Delete
                    Dim comm1 As SqlCommand
                    comm1 = sqlconn.CreateCommand
                    comm1.Connection = sqlconn
                    comm1.Transaction = sqltran
                    comm1.CommandType = CommandType.StoredProcedure
                    comm1.CommandText = "[APP03_VOUCHER_DELETE]"
                    comm1.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    comm1.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                    comm1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm1.ExecuteNonQuery()

                    Dim comm11 As SqlCommand
                    comm11 = sqlconn.CreateCommand
                    comm11.Connection = sqlconn
                    comm11.Transaction = sqltran
                    comm11.CommandType = CommandType.StoredProcedure
                    comm11.CommandText = "[APP05_VOUCHER_DATA]"
                    comm11.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    comm11.Parameters.AddWithValue("@VCODE_FROM", "")
                    comm11.Parameters.AddWithValue("@VCODE_TO", "")
                    comm11.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                    comm11.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm11.ExecuteNonQuery()

                Else
                    '--เตรียมวางบิลยอดเดินสะพัด (บางส่วน) กรณีแยกบาท/เหรียญ
                    '-- คำสั่ง Delete
                    Dim comm1 As SqlCommand
                    comm1 = sqlconn.CreateCommand
                    comm1.Connection = sqlconn
                    comm1.Transaction = sqltran
                    comm1.CommandType = CommandType.StoredProcedure
                    comm1.CommandText = "[APP03_VOUCHER_DELETE]"
                    comm1.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    comm1.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                    comm1.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm1.ExecuteNonQuery()

                    '---รายการปกติ---
                    Dim comm11 As SqlCommand
                    comm11 = sqlconn.CreateCommand
                    comm11.Connection = sqlconn
                    comm11.Transaction = sqltran
                    comm11.CommandType = CommandType.StoredProcedure
                    comm11.CommandText = "[APP05_VOUCHER_MAIN]"
                    comm11.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    comm11.Parameters.AddWithValue("@VCODE_FROM", "")
                    comm11.Parameters.AddWithValue("@VCODE_TO", "")
                    comm11.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                    comm11.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm11.ExecuteNonQuery()

                    '---เตรียมยอดเดินสะพัด(บางส่วน)---
                    Dim comm12 As SqlCommand
                    comm12 = sqlconn.CreateCommand
                    comm12.Connection = sqlconn
                    comm12.Transaction = sqltran
                    comm12.CommandType = CommandType.StoredProcedure
                    comm12.CommandText = "[APP05_VOUCHER_EV]"
                    comm12.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
                    comm12.Parameters.AddWithValue("@VCODE_FROM", "")
                    comm12.Parameters.AddWithValue("@VCODE_TO", "")
                    comm12.Parameters.AddWithValue("@BRANCH_CODE", ibrn)
                    comm12.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm12.ExecuteNonQuery()

                End If
                ' As above, this commit is the single point where the delete and all regeneration
                ' steps become permanent together.
                sqltran.Commit()
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
            Catch ex As Exception
                ' A failure here is handled the same way: the message is shown and the uncommitted
                ' transaction is dropped when the connection closes.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If


    End Sub
End Class
