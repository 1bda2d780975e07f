Imports System.Data.SqlClient
Public Class STP03
    ''' <summary>
    ''' One connection serves every method on this form. Each query method opens it and closes it in
    ''' Finally, so those methods must run one after another. The processing click opens it once
    ''' more for its transaction and passes it, with that transaction, to FindMaxItem, which neither
    ''' opens nor closes it.
    ''' </summary>
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' Returns the highest SUBITEM already stored in PS_REQUEST_ITEM for the given IP_NO and ITEM,
    ''' and the caller adds 0.01 to get the next sub-item. The command joins the caller's open
    ''' transaction, so it sees rows inserted earlier in the same run. Two receipts for one request
    ''' item in one run therefore get distinct sub-items.
    ''' </summary>
    Private Function FindMaxItem(ByVal ip_no As String, ByVal item As Integer, ByVal TC As SqlClient.SqlTransaction, ByVal sqlconn As SqlClient.SqlConnection) As Decimal
        FindMaxItem = 0
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            ' A local transaction is pending on this connection, and SqlClient makes ExecuteReader
            ' throw unless the command is enlisted in it.
            cmd.Transaction = TC
            cmd.Connection = sqlconn
            ' TOP 1 with a descending order yields the largest SUBITEM, or no row when the request
            ' item has no sub-items yet.
            cmd.CommandText = "SELECT TOP 1 SUBITEM " & _
                              " FROM PS_REQUEST_ITEM " & _
                              " WHERE IP_NO = @IP_NO AND ITEM = @ITEM " & _
                              " ORDER BY SUBITEM DESC "
            cmd.Parameters.AddWithValue("@IP_NO", ip_no)
            cmd.Parameters.AddWithValue("@ITEM", item)

            Dim dr As SqlDataReader
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' The trimmed text is converted implicitly to the Decimal result, so "3.02" comes
                ' back as 3.02.
                FindMaxItem = dr("SUBITEM").ToString.Trim
            Else
                ' With no sub-item yet, ITEM itself is returned, so the first line written is ITEM
                ' + 0.01, e.g. 5.01 for item 5; if 5.01 already exists the next one is 5.02.
                FindMaxItem = item
            End If
            ' Closing the reader frees the shared connection for the INSERT the caller runs right
            ' after this call.
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Function
    ''' <summary>
    ''' Shows the newest PROCESS_DATE in PS_CALENDAR as dd/mm/yyyy in TbxLastDate, or empty text
    ''' when the calendar has no rows.
    ''' </summary>
    Private Sub getLatestProcessDate()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            Dim dr As SqlDataReader
            sqlcmd = sqlconn.CreateCommand

            ' Sorting on the style 120 text (yyyy-mm-dd) puts dates in calendar order. Sorting on
            ' the displayed style 103 text would order by day first and put 31/01 after 01/12.
            sqlcmd.CommandText = "SELECT TOP 1 CONVERT(VARCHAR(10), PROCESS_DATE, 103) PROCESS_DATE " & _
                                  " FROM PS_CALENDAR " & _
                                  " ORDER BY CONVERT(VARCHAR(10), PROCESS_DATE, 120) DESC "
            dr = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxLastDate.Text = dr("PROCESS_DATE").ToString.Trim
            Else
                TbxLastDate.Text = ""
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the PS_CALENDAR row for processDate, which arrives already converted by
    ''' ThDate2DBDate, and returns its WORK_DATE1 as dd/mm/yyyy. It returns an empty string when no
    ''' row matches or the query fails. Because of the ISNULL wrapper, a null WORK_DATE1 comes back
    ''' as the text NULL, which is non-empty. The click handler treats any non-empty result as a
    ''' date processed before and asks whether to continue.
    ''' </summary>
    Private Function checkProcessDate(ByVal processDate As String) As String
        Dim work1 As String
        Dim work2 As String
        Dim work3 As String
        Dim str_return As String

        str_return = ""
        work1 = ""
        work2 = ""
        work3 = ""
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            Dim dr As SqlDataReader
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "SELECT ISNULL(CONVERT(VARCHAR(10), WORK_DATE1, 103), 'NULL') WORK_DATE1 " & _
                                 ",ISNULL(CONVERT(VARCHAR(10), WORK_DATE2, 103), 'NULL') WORK_DATE2 " & _
                                 ",ISNULL(CONVERT(VARCHAR(10), WORK_DATE3, 103), 'NULL') WORK_DATE3 " & _
                                 " FROM PS_CALENDAR " & _
                                 " WHERE CONVERT(datetime, PROCESS_DATE, 20) = @P_PDATE "

            ' The date goes in as text, and the server converts it for the comparison with the
            ' converted PROCESS_DATE.
            sqlcmd.Parameters.AddWithValue("@P_PDATE", processDate)
            dr = sqlcmd.ExecuteReader
            If dr.Read Then
                work1 = dr("WORK_DATE1").ToString.Trim
                work2 = dr("WORK_DATE2").ToString.Trim
                work3 = dr("WORK_DATE3").ToString.Trim
                str_return = dr("WORK_DATE1").ToString.Trim
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' The connection is closed even on error, so listReceiveData, which the click handler
            ' calls next, can open it again.
            sqlconn.Close()
        End Try
        Return str_return
    End Function

    ''' <summary>
    ''' Validates the rows that listReceiveData loaded into processTable before anything is written.
    ''' An empty table is reported and yields False. A row with an empty PCODE stops the check at
    ''' once with False and a message naming REFNO and ITEM. So does an equipment row
    ''' (EQUIPMENT_FLAG "*") with more than 999 units. Each row that passes sets the result to True.
    ''' </summary>
    Private Function checkReceive() As Boolean
        Dim str_ssets() As String
        Dim str_yyyy As String
        Dim str_mmdd As String

        Dim tmp_year1, tmp_month1, tmp_month2 As String
        Dim tmp_bool1, tmp_bool2 As Boolean
        Dim prcRow As System.Data.DataRow

        ' Expects TbxProcessDate as dd/mm/yyyy. For "05/03/2567" the year part is "2567", and the
        ' split gives day "05" and month "03", so str_mmdd is "0305". Text shorter than ten
        ' characters makes Substring throw here, before any check runs.
        str_yyyy = Me.TbxProcessDate.Text.Trim.Substring(6, 4).PadLeft(4, "0")
        str_ssets = Me.TbxProcessDate.Text.Split("/")
        str_mmdd = str_ssets(1).PadLeft(2, "0") + str_ssets(0).PadLeft(2, "0")
        checkReceive = False
        If processTable.Rows.Count = 0 Then
            msgErr("ไม่มีข้อมูลในแฟ้มสินค้า")
            checkReceive = False
        Else
            ' Rows are checked in table order, and the first failing row ends the function.
            ' listReceiveData selects only GCODE 1300 with a null COMPLETE_FLAG, whose text is
            ' empty, so for rows loaded by it the outer condition below holds on every row.
            For Each prcRow In processTable.Rows
                tmp_year1 = ""
                tmp_month1 = ""
                tmp_month2 = ""
                tmp_bool1 = True
                tmp_bool2 = True
                'ถ้าเป็น วัสดุ(1300) และ ยังไม่จ่าย
                If prcRow("GCODE").ToString.Trim = "1300" And prcRow("COMPLETE_FLAG").ToString.Trim <> "*" Then
                    If prcRow("PCODE").ToString.Trim = "" Then
                        ' The message names the receipt's REFNO and ITEM so the user can find and
                        ' correct the row before running again.
                        msgErr("เลขที่รับ " & prcRow("REFNO").ToString.Trim & " " & _
                                    "ไอเท็มลำดับที่ " & prcRow("ITEM").ToString.Trim & " " & _
                                    "ไม่มีรหัสแยกประเภท รับของแล้วยังไม่มีรหัสแยกประเภท โปรดแก้ไขข้อมูลให้ถูกต้องก่อนทำการรับโอน")
                        checkReceive = False
                        Exit Function
                    ElseIf prcRow("EQUIPMENT_FLAG").ToString.Trim = "*" Then

                        ' The cap matches the three-digit unit index in the object numbers built
                        ' during processing. Units are numbered 0 to R_QTY-1, so 999 units end at
                        ' index 998.
                        If CInt(prcRow("R_QTY").ToString.Trim) > 999 Then
                            msgErr("เลขที่รับ " & prcRow("REFNO").ToString.Trim & " " & _
                                    "ไอเท็มลำดับที่ " & prcRow("ITEM").ToString.Trim & " " & _
                                                            "มีของใช้ส่วนตัวจำนวนเกิน 999 " & _
                                                             "โปรดแก้ไขข้อมูลให้ถูกต้องก่อนทำการรับโอน")
                            checkReceive = False
                            Exit Function
                        End If
                    End If
                End If
                checkReceive = True
            Next
        End If
    End Function

    ''' <summary>
    ''' Refills processTable with the pending receipts for the date in TbxProcessDate. These are
    ''' PS_RECEIVE rows of that year whose REFNO starts with the date's month and day, in group
    ''' 1300, with a null COMPLETE_FLAG. Left joins add the product's EQUIPMENT_FLAG, that year's
    ''' stock quantity and average, and four price-history slots. A receipt with no matching
    ''' product, stock or history row still appears, with those columns DBNull. Errors go to a
    ''' message box, and the table keeps whatever it held at that point.
    ''' </summary>
    Private Sub listReceiveData()
        Dim sqlcmd As SqlClient.SqlCommand
        Dim da As SqlDataAdapter
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' ST_AVR_PRC falls back to the receipt price when the stock row has a zero or null
            ' average but a positive quantity. ST_EXIST and HIS_EXIST are always 'Y' or 'N',
            ' telling whether a stock row or history row exists for the product. The stock check
            ' ignores the year.
            sqlcmd.CommandText = " SELECT  R.[YEAR], " & _
                                        "R.[MONTH], " & _
                                        "R.[REFNO], " & _
                                        "R.[ITEM], " & _
                                        "R.[PCODE], " & _
                                        "R.[PNAME], " & _
                                        "R.[PSIZE], " & _
                                        "R.[PQTY] R_QTY, " & _
                                        "R.[PPRC] R_PPRC, " & _
                                        "  CONVERT(VARCHAR(10) , R.[INVDATE] , 103) INVDATE, " & _
                                        "R.[VCODE], " & _
                                        "R.[GCODE], " & _
                                        "R.COMPLETE_FLAG, " & _
                                        "P.EQUIPMENT_FLAG " & _
                                        "  , ST.STOCK_QTY ST_QTY, R.IP_NO, R.IP_ITEM, R.INVNO, R.SERIAL SERIAL_NO " & _
                                        "  , CASE " & _
                                        "	WHEN (ST.AVR_PRC = 0 OR ST.AVR_PRC IS NULL) AND ST.STOCK_QTY > 0 THEN R.[PPRC] ELSE ST.AVR_PRC END ST_AVR_PRC " & _
                                        "  , CASE " & _
                                        "	WHEN EXISTS(SELECT PCODE FROM PS_STOCK_REMAIN WHERE PCODE = R.PCODE) THEN 'Y' ELSE 'N' END ST_EXIST " & _
                                        "  , CONVERT(VARCHAR(10), H.[LAST_DATE1], 120) [LAST_DATE1], H.[LAST_REFNO1], H.[LAST_VCODE1], H.[LAST_PRC1] " & _
                                        "  , CONVERT(VARCHAR(10), H.[LAST_DATE2], 120) [LAST_DATE2], H.[LAST_REFNO2], H.[LAST_VCODE2], H.[LAST_PRC2] " & _
                                        "  , CONVERT(VARCHAR(10), H.[LAST_DATE3], 120) [LAST_DATE3], H.[LAST_REFNO3], H.[LAST_VCODE3], H.[LAST_PRC3] " & _
                                        "  , CONVERT(VARCHAR(10), H.[LAST_DATE4], 120) [LAST_DATE4], H.[LAST_REFNO4], H.[LAST_VCODE4], H.[LAST_PRC4] " & _
                                        "  , CASE " & _
                                        "	WHEN EXISTS(SELECT PCODE FROM PS_PRICE_HISTORY WHERE PCODE = R.PCODE) THEN 'Y' ELSE 'N' END HIS_EXIST " & _
                                        "  FROM PS_RECEIVE R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                                        "  	LEFT JOIN PS_STOCK_REMAIN ST ON R.PCODE = ST.PCODE AND R.[YEAR] = ST.[YEAR] " & _
                                        " 	LEFT JOIN PS_PRICE_HISTORY H ON R.PCODE = H.PCODE " & _
                                        "  WHERE R.[YEAR] = YEAR(@P_PROCESS_DATE) " & _
                                        "  AND SUBSTRING(R.[REFNO] ,1, 4) = @P_MMDD " & _
                                        "  AND R.[GCODE] = '1300' " & _
                                        " AND R.[COMPLETE_FLAG] IS NULL "

            ' The code reads characters 0-3 of ThDate2DBDate's result as the year, 5-6 as the
            ' month and 8-9 as the day. For the 5th of March, @P_MMDD is "0305", compared with the
            ' first four characters of REFNO.
            sqlcmd.Parameters.AddWithValue("@P_PROCESS_DATE", ThDate2DBDate(Me.TbxProcessDate.Text.Trim).Substring(0, 4))
            sqlcmd.Parameters.AddWithValue("@P_MMDD", ThDate2DBDate(Me.TbxProcessDate.Text.Trim).Substring(5, 2) & ThDate2DBDate(Me.TbxProcessDate.Text.Trim).Substring(8, 2))
            sqlcmd.Parameters.AddWithValue("@YEAR", Me.TbxProcessDate.Text.Trim.Substring(6, 4))
            ' Cleared first so Fill does not append to rows left from an earlier listing.
            processTable.Clear()
            da = New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlcmd
            da.Fill(processTable)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Re-enables this form's entry in the main menu when the form closes.
    ''' </summary>
    Private Sub STP03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP03.Enabled = True
    End Sub

    ''' <summary>
    ''' Called on load, by the Clear button and after a successful processing run.
    ''' </summary>
    Private Sub clearData()
        TbxLastDate.Text = ""
        TbxProcessDate.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        Me.chkTable1.Clear()
        Me.processTable.Clear()
        Me.datatable2.Clear()
    End Sub

    ''' <summary>
    ''' Order matters here: the connection string must be set before getLatestProcessDate opens the
    ''' shared connection.
    ''' </summary>
    Private Sub STP03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
        sqlconn.ConnectionString = GetAccSqlConnString()
        getLatestProcessDate()
    End Sub

    ''' <summary>
    ''' Runs sqlStr in the given transaction and returns True only when the first row's colName, as
    ''' text, equals trueVal. No row gives False. There is no Try here, so errors reach the caller.
    ''' </summary>
    Private Function getResult(ByVal conn As SqlClient.SqlConnection, ByVal transac As SqlClient.SqlTransaction, ByVal sqlStr As String, _
                               ByVal colName As String, ByVal trueVal As String) As Boolean
        Dim cmd As SqlClient.SqlCommand
        Dim dr As SqlDataReader

        getResult = False
        cmd = conn.CreateCommand
        cmd.CommandText = sqlStr
        cmd.Transaction = transac
        dr = cmd.ExecuteReader
        If dr.Read Then
            If dr.Item(colName).ToString = trueVal Then
                getResult = True
            Else
                getResult = False
            End If
        Else
            getResult = False
        End If
        dr.Close()
    End Function
    ''' <summary>
    ''' Runs a statement in the given transaction. Errors are shown through msgErr and not rethrown,
    ''' so they do not trigger a caller's rollback.
    ''' </summary>
    Private Sub execSql(ByVal conn As SqlClient.SqlConnection, ByVal transac As SqlClient.SqlTransaction, ByVal sqlStr As String)
        Try
            Dim cmd As SqlClient.SqlCommand
            cmd = conn.CreateCommand
            cmd.Transaction = transac
            cmd.CommandText = sqlStr
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Runs the whole processing job. It stops on an empty date or when IsYearMonthLock_Store
    ''' returns True for the date, and asks first when the calendar shows the date as processed. It
    ''' then relists and validates the receipts and books every pending one in a single transaction.
    ''' Equipment units go into PS_PERSON_STUFF and other items into the yearly stock with a new
    ''' weighted average. Each receipt is marked complete, its price history is shifted, and a
    ''' sub-item is added to any linked request item. Any exception rolls everything back.
    ''' </summary>
    Private Sub btnPROCESS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPROCESS.Click
        If Me.TbxProcessDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ ที่ต้องการประมวลผล")
            Exit Sub
        End If
        If IsYearMonthLock_Store(ThDate2DBDate(Me.TbxProcessDate.Text.Trim)) Then
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            Me.TbxProcessDate.Focus()
            Exit Sub
        End If
        Dim result As Boolean
        Dim tc As SqlClient.SqlTransaction = Nothing
        If Me.TbxProcessDate.Text.Trim <> "" Then
            Dim tmp_process_date As String
            Dim tmp_chkProcessDate As String
            Dim tmp_chkReceive As Boolean
            tmp_process_date = ThDate2DBDate(Me.TbxProcessDate.Text.Trim)
            tmp_chkProcessDate = ""
            tmp_chkReceive = True
            ' Both calls open and close the shared connection themselves, so they must finish
            ' before the transaction below opens it.
            tmp_chkProcessDate = checkProcessDate(tmp_process_date)
            ' processTable is reloaded from the database here, so rows from an earlier List click
            ' are not reused, and receipts completed since then drop out.
            listReceiveData()
            tmp_chkReceive = checkReceive()
            ' A False result has already shown its message, so the handler only exits. The
            ' confirmation prompt comes only after validation passes.
            If tmp_chkReceive = True Then
                If (tmp_chkProcessDate <> "") Then
                    If msgQA("วันที่ ที่ระบุเคยถูกโอนแล้ว" & "ตั้งแต่วันที่ " & tmp_chkProcessDate & "ต้องการทำงานต่อหรือไม่?") = Windows.Forms.DialogResult.No Then
                        Me.TbxProcessDate.Text = ""
                        Me.TbxProcessDate.Focus()
                        Exit Sub
                    End If
                End If
            ElseIf tmp_chkReceive = False Then
                Exit Sub
            End If
            Dim tmp_new_pcode_str As String
            Dim prcRow As DataRow
            tmp_new_pcode_str = ""
            ' Gathers the codes of non-equipment products that have no stock row in any year and
            ' shows them as information. Each code is prefixed by ", ", so the text starts with a
            ' comma, e.g. ", A01, B02". The message does not stop processing.
            For Each prcRow In processTable.Rows
                If prcRow("EQUIPMENT_FLAG").ToString.Trim <> "*" AndAlso prcRow("PCODE").ToString.Trim <> "" Then
                    ' ST_EXIST comes from the listing query, so it reflects the stock table as it
                    ' was before this run.
                    If prcRow("ST_EXIST") = "N" Then
                        tmp_new_pcode_str &= ", " & prcRow("PCODE").ToString.Trim
                    End If
                End If
            Next
            If tmp_new_pcode_str <> "" Then
                System.Windows.Forms.MessageBox.Show("รหัส " & tmp_new_pcode_str & " เป็นรหัสใหม่", "แจ้งรหัสใหม่ของใช้ทั่วไป", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
        result = False

        Try
            sqlconn.Open()
            ' Every command below is enlisted in tc, so its writes are visible to the others and
            ' all of them commit or roll back as one.
            tc = sqlconn.BeginTransaction
            Dim cmd_stock_qty1, cmd_stock_qty2, cmd_pers_stuff As SqlClient.SqlCommand
            Dim cmd_receive As SqlClient.SqlCommand
            Dim cmd_price_his1, cmd_price_his2 As SqlClient.SqlCommand
            Dim cmd_request_item As SqlClient.SqlCommand

            Dim temp_stock, temp_prc As Decimal
            Dim cmd_stockqty3 As SqlClient.SqlCommand
            Dim cmd_prchis1 As SqlClient.SqlCommand
            '-1
            Dim cmd_upd_Yyyymm As SqlClient.SqlCommand

            cmd_upd_Yyyymm = sqlconn.CreateCommand
            ' The stored procedure runs first, in the same transaction, with the processing date
            ' and user. Its effect therefore commits or rolls back together with the row writes
            ' below.
            cmd_upd_Yyyymm.CommandText = "[STP03_EXEC_1]"
            cmd_upd_Yyyymm.CommandType = CommandType.StoredProcedure
            cmd_upd_Yyyymm.Transaction = tc
            cmd_upd_Yyyymm.Connection = sqlconn

            cmd_upd_Yyyymm.Parameters.AddWithValue("@P_PROCESS_DATE", ThDate2DBDate(Me.TbxProcessDate.Text.Trim))
            cmd_upd_Yyyymm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd_upd_Yyyymm.ExecuteNonQuery()


            '0
            cmd_stockqty3 = sqlconn.CreateCommand
            ' This and the following commands are built once and then run once per row with fresh
            ' parameter values.
            cmd_stockqty3.CommandText = "UPDATE PS_STOCK_REMAIN " & _
                                        " SET [STOCK_QTY] = @P_STOCK_QTY " & _
                                        ", [AVR_PRC] = @P_AVR_PRC " & _
                                        ", [MONTH] = @P_MONTH " & _
                                        ", [LAST_PRC] = @P_LAST_PRC " & _
                                        ", [LAST_DATE] = @P_LAST_DATE " & _
                                        ", [LAST_VCODE] = @P_LAST_VCODE " & _
                                        ", [USER_ID] = @P_USER_ID " & _
                                        ", [UPDATE_DATE] = GETDATE() " & _
                                        " WHERE [PCODE] = @P_PCODE AND YEAR = @P_YEAR "

            cmd_stockqty3.Transaction = tc
            cmd_stockqty3.Connection = sqlconn

            ' The parameters are declared VarChar although numbers and dates are assigned to them
            ' later. The values travel as text and the server converts them to the column types.
            cmd_stockqty3.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_YEAR", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_STOCK_QTY", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_AVR_PRC", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_MONTH", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_LAST_PRC", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_LAST_DATE", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.Add("@P_LAST_VCODE", SqlDbType.VarChar)
            cmd_stockqty3.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            ' These are overwritten only when a stock row is read, and they are used only in that
            ' case.
            temp_stock = 0
            temp_prc = 0
            '1
            cmd_stock_qty1 = sqlconn.CreateCommand
            ' Reads the stock for one product and year inside the transaction, so stock added by
            ' an earlier row of this run for the same product is already counted.
            cmd_stock_qty1.CommandText = " select STOCK_QTY, AVR_PRC from PS_STOCK_REMAIN " & _
                                             "WHERE [PCODE] = @P_PCODE AND YEAR = @P_YEAR "

            cmd_stock_qty1.Transaction = tc
            cmd_stock_qty1.Connection = sqlconn

            cmd_stock_qty1.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_stock_qty1.Parameters.Add("@P_YEAR", SqlDbType.VarChar)
            '2
            cmd_stock_qty2 = sqlconn.CreateCommand
            ' Used when the product has no stock row for that year. The first receipt sets the
            ' stock to its own quantity and both the average and the last price to its own price.
            cmd_stock_qty2.CommandText = " INSERT INTO PS_STOCK_REMAIN" & _
                                         "([PCODE], [YEAR], [STOCK_QTY], [AVR_PRC], [MONTH], [LAST_PRC], [LAST_DATE]," & _
                                         "[LAST_VCODE], [USER_ID], [UPDATE_DATE]) " & _
                                         " VALUES (@P_PCODE, @P_YEAR, @P_STOCK_QTY, @P_AVR_PRC, @P_MONTH," & _
                                         " @P_LAST_PRC, @P_LAST_DATE, @P_LAST_VCODE, @P_USER_ID,GETDATE()) "


            cmd_stock_qty2.Transaction = tc
            cmd_stock_qty2.Connection = sqlconn

            cmd_stock_qty2.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_YEAR", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_STOCK_QTY", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_AVR_PRC", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_MONTH", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_LAST_PRC", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_LAST_DATE", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.Add("@P_LAST_VCODE", SqlDbType.VarChar)
            cmd_stock_qty2.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            cmd_pers_stuff = sqlconn.CreateCommand
            ' One row per received unit of an equipment item, each with its own object number;
            ' SEC_FLAG is always '*'.
            cmd_pers_stuff.CommandText = " INSERT INTO PS_PERSON_STUFF " & _
                                         " ([PCODE], [OBJECT_NO], [OBJECT_NAME], " & _
                                         " [OBJECT_SIZE], [FIRST_PRC], [CURRENT_PRC], " & _
                                         " [OBJECT_DATE], [OBJECT_VCODE], [GCODE], SEC_FLAG, " & _
                                         " [USER_ID], [UPDATE_DATE], SERIAL_NO) " & _
                                         " VALUES(@P_PCODE, @P_OBJECT_NO, @P_OBJECT_NAME, " & _
                                         " @P_OBJECT_SIZE, @P_FIRST_PRC, @P_CURRENT_PRC, " & _
                                         " @P_OBJECT_DATE, @P_OBJECT_VCODE, @P_GCODE , '*', " & _
                                         " @P_USER_ID,GETDATE(), @P_SERIAL_NO)"
            cmd_pers_stuff.Transaction = tc
            cmd_pers_stuff.Connection = sqlconn

            cmd_pers_stuff.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_OBJECT_NO", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_OBJECT_NAME", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_OBJECT_SIZE", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_FIRST_PRC", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_CURRENT_PRC", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_OBJECT_DATE", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_OBJECT_VCODE", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_GCODE", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.Add("@P_SERIAL_NO", SqlDbType.VarChar)
            cmd_pers_stuff.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            '2
            cmd_receive = sqlconn.CreateCommand
            ' Setting COMPLETE_FLAG marks the receipt done. listReceiveData picks only rows where
            ' the flag is null, so a processed receipt is not booked twice.
            cmd_receive.CommandText = "UPDATE PS_RECEIVE SET REMAIN_QTY = 0 " & _
                                      " , COMPLETE_FLAG = '*' " & _
                                      " , COMPLETE_DATE = GETDATE() " & _
                                      " WHERE [REFNO] = @P_REFNO " & _
                                      " AND [YEAR] = @P_YEAR " & _
                                      " AND [ITEM] = @P_ITEM "
            cmd_receive.Transaction = tc
            cmd_receive.Connection = sqlconn
            cmd_receive.Parameters.AddWithValue("@P_PROCESS_DATE", ThDate2DBDate(Me.TbxProcessDate.Text.Trim))
            cmd_receive.Parameters.Add("@P_REFNO", SqlDbType.VarChar)
            cmd_receive.Parameters.Add("@P_YEAR", SqlDbType.VarChar)
            cmd_receive.Parameters.Add("@P_ITEM", SqlDbType.VarChar)

            '5
            cmd_prchis1 = sqlconn.CreateCommand
            ' Existence is checked inside the transaction instead of using HIS_EXIST from the
            ' listing. When one product occurs twice in a run, the first row inserts its history
            ' and the second updates it.
            cmd_prchis1.CommandText = "SELECT PCODE FROM PS_PRICE_HISTORY WHERE PCODE = @P_PCODE"
            cmd_prchis1.Transaction = tc
            cmd_prchis1.Connection = sqlconn
            cmd_prchis1.Parameters.Add("@P_PCODE", SqlDbType.VarChar)

            '8
            cmd_price_his1 = sqlconn.CreateCommand
            ' In a single UPDATE the server reads every right-hand column from the row as it was
            ' before the statement. Each slot therefore takes the previous slot's old value
            ' instead of cascading slot 1 into all of them.
            cmd_price_his1.CommandText = "UPDATE [PS_PRICE_HISTORY] " & _
                                     "SET [LAST_PRC1] = @P_LAST_PRC1, " & _
                                     " [LAST_DATE1] = @P_LAST_DATE1, " & _
                                     " [LAST_VCODE1] = @P_LAST_VCODE1, " & _
                                     " [LAST_REFNO1] = @P_LAST_REFNO1, " & _
                                     " [LAST_PRC2] = [LAST_PRC1], " & _
                                     " [LAST_DATE2] = [LAST_DATE1], " & _
                                     " [LAST_VCODE2] = [LAST_VCODE1], " & _
                                     " [LAST_REFNO2] = [LAST_REFNO1], " & _
                                     " [LAST_PRC3] = [LAST_PRC2], " & _
                                     " [LAST_DATE3] = [LAST_DATE2], " & _
                                     " [LAST_VCODE3] = [LAST_VCODE2], " & _
                                     " [LAST_REFNO3] = [LAST_REFNO2], " & _
                                     " [LAST_PRC4] = [LAST_PRC3], " & _
                                     " [LAST_DATE4] = [LAST_DATE3], " & _
                                     " [LAST_VCODE4] = [LAST_VCODE3], " & _
                                     " [LAST_REFNO4] = [LAST_REFNO3], " & _
                                     " [LAST_PRC5] = [LAST_PRC4], " & _
                                     " [LAST_DATE5] = [LAST_DATE4], " & _
                                     " [LAST_VCODE5] = [LAST_VCODE4], " & _
                                     " [LAST_REFNO5] = [LAST_REFNO4], " & _
                                     " [USER_ID] = @P_USER_ID, " & _
                                     " [UPDATE_DATE] = GETDATE(), " & _
                                     "[UPDATE_TIME] = CONVERT(VARCHAR(5), GETDATE(), 108) " & _
                                     "WHERE [PCODE] = @P_PCODE "
            cmd_price_his1.Transaction = tc
            cmd_price_his1.Connection = sqlconn
            cmd_price_his1.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_PRC1", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_DATE1", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_VCODE1", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_REFNO1", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_PRC2", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_DATE2", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_VCODE2", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_REFNO2", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_PRC3", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_DATE3", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_VCODE3", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_REFNO3", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_PRC4", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_DATE4", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_VCODE4", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_REFNO4", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_PRC5", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_DATE5", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_VCODE5", SqlDbType.VarChar)
            cmd_price_his1.Parameters.Add("@P_LAST_REFNO5", SqlDbType.VarChar)
            cmd_price_his1.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            '7
            cmd_price_his2 = sqlconn.CreateCommand
            ' Inserts a product's first history row. Slot 1 gets this receipt, and slots 2 to 5
            ' get the listed row's joined history columns. These are DBNull when the listing found
            ' no history row, so they are stored as NULL.
            cmd_price_his2.CommandText = "INSERT INTO [PS_PRICE_HISTORY]" & _
                                         "([PCODE], [LAST_PRC1], [LAST_DATE1], [LAST_VCODE1], [LAST_REFNO1], " & _
                                         "[LAST_PRC2], [LAST_DATE2], [LAST_VCODE2], [LAST_REFNO2], " & _
                                         "[LAST_PRC3], [LAST_DATE3], [LAST_VCODE3], [LAST_REFNO3], " & _
                                         "[LAST_PRC4], [LAST_DATE4], [LAST_VCODE4], [LAST_REFNO4], " & _
                                         "[LAST_PRC5], [LAST_DATE5], [LAST_VCODE5], [LAST_REFNO5], " & _
                                         "[USER_ID], [UPDATE_DATE], [UPDATE_TIME])" & _
                                         "VALUES(@P_PCODE,@P_LAST_PRC1,@P_LAST_DATE1,@P_LAST_VCODE1,@P_LAST_REFNO1, " & _
                                         "@P_LAST_PRC2,@P_LAST_DATE2,@P_LAST_VCODE2,@P_LAST_REFNO2, " & _
                                         " @P_LAST_PRC3,@P_LAST_DATE3,@P_LAST_VCODE3,@P_LAST_REFNO3, " & _
                                         " @P_LAST_PRC4,@P_LAST_DATE4,@P_LAST_VCODE4,@P_LAST_REFNO4, " & _
                                         " @P_LAST_PRC5,@P_LAST_DATE5,@P_LAST_VCODE5,@P_LAST_REFNO5, " & _
                                         " @P_USER_ID,GETDATE(),CONVERT(VARCHAR(5), GETDATE(), 108)) "

            cmd_price_his2.Transaction = tc
            cmd_price_his2.Connection = sqlconn
            cmd_price_his2.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_PRC1", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_DATE1", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_VCODE1", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_REFNO1", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_PRC2", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_DATE2", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_VCODE2", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_REFNO2", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_PRC3", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_DATE3", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_VCODE3", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_REFNO3", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_PRC4", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_DATE4", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_VCODE4", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_REFNO4", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_PRC5", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_DATE5", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_VCODE5", SqlDbType.VarChar)
            cmd_price_his2.Parameters.Add("@P_LAST_REFNO5", SqlDbType.VarChar)
            cmd_price_his2.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            '17
            cmd_request_item = sqlconn.CreateCommand
            ' Adds a receipt line under a request item. Its SUBITEM comes from FindMaxItem plus
            ' 0.01.
            cmd_request_item.CommandText = "INSERT INTO PS_REQUEST_ITEM(RCV_QTY2, VCODE, INV_NO, RCV_DATE, " & _
                                           "[IP_NO], [ITEM], [SUBITEM])  " & _
                                           " VALUES(@P_RCV_QTY2, @P_VCODE, @P_INV_NO,@P_RCV_DATE, @P_IP_NO, @P_ITEM, @P_SUBITEM) "

            cmd_request_item.Transaction = tc
            cmd_request_item.Connection = sqlconn
            cmd_request_item.Parameters.Add("@P_RCV_QTY2", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_VCODE", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_INV_NO", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_RCV_DATE", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_IP_NO", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            cmd_request_item.Parameters.Add("@P_SUBITEM", SqlDbType.VarChar)


            ' With an empty table the loop is skipped, and the commit keeps only the stored
            ' procedure's effect.
            If processTable.Rows.Count > 0 Then
                Dim dr As System.Data.DataRow
                For Each dr In processTable.Rows
                    ' Equipment rows with a quantity other than "0" become individual units. Every
                    ' other row goes through the stock branch, including an equipment row whose
                    ' quantity text is "0".
                    If dr("EQUIPMENT_FLAG").ToString = "*" And dr("R_QTY").ToString <> "0" Then
                        ' Units are numbered from 0, so R_QTY 3 gives indexes 000, 001 and 002.
                        ' CInt rounds a fractional quantity to a whole number first.
                        For i As Integer = 0 To CInt(dr("R_QTY")) - 1
                            Dim tmp_serial As String
                            tmp_serial = ""
                            tmp_serial = i.ToString
                            Dim tmp_point1 As String

                            ' The object number is the last two digits of (year + 543), then
                            ' REFNO, "-", ITEM padded to two digits, and the unit index padded to
                            ' three. Example: year 2024 gives 2567, hence "67"; with REFNO
                            ' "0305001", ITEM 2 and unit 7 the result is "670305001-02007".
                            tmp_point1 = (CInt(ThDate2DBDate(Me.TbxProcessDate.Text.Trim).Substring(0, 4)) + 543).ToString.Substring(2, 2)
                            tmp_point1 &= dr("REFNO") & "-" & dr("ITEM").ToString.PadLeft(2, "0") & tmp_serial.PadLeft(3, "0")

                            cmd_pers_stuff.Parameters("@P_PCODE").Value = dr("PCODE")
                            cmd_pers_stuff.Parameters("@P_OBJECT_NO").Value = tmp_point1
                            cmd_pers_stuff.Parameters("@P_OBJECT_NAME").Value = dr("PNAME")
                            cmd_pers_stuff.Parameters("@P_OBJECT_SIZE").Value = dr("PSIZE")
                            ' First and current price both start at the receipt's unit price.
                            cmd_pers_stuff.Parameters("@P_FIRST_PRC").Value = dr("R_PPRC")
                            cmd_pers_stuff.Parameters("@P_CURRENT_PRC").Value = dr("R_PPRC")
                            ' INVDATE was selected as dd/mm/yyyy text, so ThDate2DBDate converts
                            ' it before it is written.
                            cmd_pers_stuff.Parameters("@P_OBJECT_DATE").Value = ThDate2DBDate(dr("INVDATE"))
                            cmd_pers_stuff.Parameters("@P_OBJECT_VCODE").Value = dr("VCODE")
                            cmd_pers_stuff.Parameters("@P_GCODE").Value = dr("GCODE")
                            ' SERIAL_NO is the receipt's SERIAL column, so every unit from one
                            ' receipt row gets the same serial value.
                            cmd_pers_stuff.Parameters("@P_SERIAL_NO").Value = dr("SERIAL_NO")

                            cmd_pers_stuff.ExecuteNonQuery()
                        Next
                    Else
                        Dim tmp_stock_has As Boolean
                        'stock remain
                        tmp_stock_has = False
                        ' The stock lookup is keyed by product and the receipt's own YEAR, so
                        ' stock is kept per product per year.
                        cmd_stock_qty1.Parameters("@P_PCODE").Value = dr("PCODE")
                        cmd_stock_qty1.Parameters("@P_YEAR").Value = dr("YEAR")
                        Dim cd1 As SqlDataReader
                        cd1 = cmd_stock_qty1.ExecuteReader
                        If cd1.Read Then
                            ' Val reads the leading number of the text and gives 0 for empty text,
                            ' so a null STOCK_QTY or AVR_PRC counts as 0.
                            temp_stock = Val(cd1("STOCK_QTY").ToString)
                            temp_prc = Val(cd1("AVR_PRC").ToString)
                            tmp_stock_has = True
                        Else
                            tmp_stock_has = False
                        End If
                        cd1.Close()
                        If tmp_stock_has = True Then
                            'Call upd
                            Dim new_avr_prc As Decimal = 0
                            ' The new average is the quantity-weighted mean of the old stock and
                            ' this receipt. Example: 10 units at 5.00 plus 30 at 7.00 gives (50 +
                            ' 210) / 40 = 6.50, with stock 40. When old stock plus receipt is 0,
                            ' the average is set to 0 instead of dividing by zero.
                            If (temp_stock + dr("R_QTY")) = 0 Then
                                new_avr_prc = 0
                            Else
                                new_avr_prc = ((temp_stock * temp_prc) + (dr("R_QTY") * dr("R_PPRC"))) / (temp_stock + dr("R_QTY"))
                            End If
                            cmd_stockqty3.Parameters("@P_PCODE").Value = dr("PCODE")
                            cmd_stockqty3.Parameters("@P_YEAR").Value = dr("YEAR")
                            cmd_stockqty3.Parameters("@P_STOCK_QTY").Value = temp_stock + dr("R_QTY")
                            cmd_stockqty3.Parameters("@P_AVR_PRC").Value = new_avr_prc
                            ' MONTH comes from the receipt row, so the stock row carries the month
                            ' of the latest receipt booked into it.
                            cmd_stockqty3.Parameters("@P_MONTH").Value = dr("MONTH")
                            cmd_stockqty3.Parameters("@P_LAST_PRC").Value = dr("R_PPRC")
                            cmd_stockqty3.Parameters("@P_LAST_DATE").Value = ThDate2DBDate(dr("INVDATE"))
                            cmd_stockqty3.Parameters("@P_LAST_VCODE").Value = dr("VCODE")
                            cmd_stockqty3.ExecuteNonQuery()
                        Else
                            'ยังไม่มี ให้ ins
                            cmd_stock_qty2.Parameters("@P_PCODE").Value = dr("PCODE")
                            cmd_stock_qty2.Parameters("@P_YEAR").Value = dr("YEAR")
                            cmd_stock_qty2.Parameters("@P_MONTH").Value = dr("MONTH")
                            cmd_stock_qty2.Parameters("@P_STOCK_QTY").Value = dr("R_QTY")
                            cmd_stock_qty2.Parameters("@P_AVR_PRC").Value = dr("R_PPRC")
                            cmd_stock_qty2.Parameters("@P_LAST_PRC").Value = dr("R_PPRC")
                            cmd_stock_qty2.Parameters("@P_LAST_DATE").Value = ThDate2DBDate(dr("INVDATE"))
                            cmd_stock_qty2.Parameters("@P_LAST_VCODE").Value = dr("VCODE")
                            cmd_stock_qty2.ExecuteNonQuery()

                        End If
                    End If
                    'update Receive [COMPLETE_FLAG]

                    cmd_receive.Parameters("@P_REFNO").Value = dr("REFNO")
                    ' Each row is marked complete after its stock or unit writes, whichever branch
                    ' ran.
                    cmd_receive.Parameters("@P_YEAR").Value = dr("YEAR")
                    cmd_receive.Parameters("@P_ITEM").Value = dr("ITEM")
                    cmd_receive.ExecuteNonQuery()

                    '---------------------------------------------------------------------------------------------------
                    'price_history
                    Dim tmp_prchis1 As Boolean
                    tmp_prchis1 = False
                    cmd_prchis1.Parameters("@P_PCODE").Value = dr("PCODE")
                    Dim dr_his1 As SqlDataReader
                    dr_his1 = cmd_prchis1.ExecuteReader
                    If dr_his1.Read Then
                        tmp_prchis1 = True
                    Else
                        tmp_prchis1 = False
                    End If
                    ' Closed before the UPDATE or INSERT below, which run on the same connection.
                    dr_his1.Close()
                    If tmp_prchis1 Then
                        ' The new receipt goes into slot 1, and slots 1 to 4 move down to 2 to 5,
                        ' so the old slot 5 is dropped. The moved values are taken by the UPDATE
                        ' from the row as it stands now within this transaction.
                        cmd_price_his1.Parameters("@P_PCODE").Value = dr("PCODE")
                        cmd_price_his1.Parameters("@P_LAST_PRC1").Value = dr("R_PPRC")
                        cmd_price_his1.Parameters("@P_LAST_DATE1").Value = ThDate2DBDate(dr("INVDATE"))
                        cmd_price_his1.Parameters("@P_LAST_VCODE1").Value = dr("VCODE")
                        cmd_price_his1.Parameters("@P_LAST_REFNO1").Value = dr("REFNO")
                        cmd_price_his1.Parameters("@P_LAST_PRC2").Value = dr("LAST_PRC1")
                        cmd_price_his1.Parameters("@P_LAST_DATE2").Value = dr("LAST_DATE1")
                        cmd_price_his1.Parameters("@P_LAST_VCODE2").Value = dr("LAST_VCODE1")
                        cmd_price_his1.Parameters("@P_LAST_REFNO2").Value = dr("LAST_REFNO1")
                        cmd_price_his1.Parameters("@P_LAST_PRC3").Value = dr("LAST_PRC2")
                        cmd_price_his1.Parameters("@P_LAST_DATE3").Value = dr("LAST_DATE2")
                        cmd_price_his1.Parameters("@P_LAST_VCODE3").Value = dr("LAST_VCODE2")
                        cmd_price_his1.Parameters("@P_LAST_REFNO3").Value = dr("LAST_REFNO2")
                        cmd_price_his1.Parameters("@P_LAST_PRC4").Value = dr("LAST_PRC3")
                        cmd_price_his1.Parameters("@P_LAST_DATE4").Value = dr("LAST_DATE3")
                        cmd_price_his1.Parameters("@P_LAST_VCODE4").Value = dr("LAST_VCODE3")
                        cmd_price_his1.Parameters("@P_LAST_REFNO4").Value = dr("LAST_REFNO3")
                        cmd_price_his1.Parameters("@P_LAST_PRC5").Value = dr("LAST_PRC4")
                        cmd_price_his1.Parameters("@P_LAST_DATE5").Value = dr("LAST_DATE4")
                        cmd_price_his1.Parameters("@P_LAST_VCODE5").Value = dr("LAST_VCODE4")
                        cmd_price_his1.Parameters("@P_LAST_REFNO5").Value = dr("LAST_REFNO4")
                        cmd_price_his1.ExecuteNonQuery()
                    Else
                        cmd_price_his2.Parameters("@P_PCODE").Value = dr("PCODE")
                        cmd_price_his2.Parameters("@P_LAST_PRC1").Value = dr("R_PPRC")
                        cmd_price_his2.Parameters("@P_LAST_DATE1").Value = ThDate2DBDate(dr("INVDATE"))
                        cmd_price_his2.Parameters("@P_LAST_VCODE1").Value = dr("VCODE")
                        cmd_price_his2.Parameters("@P_LAST_REFNO1").Value = dr("REFNO")
                        cmd_price_his2.Parameters("@P_LAST_PRC2").Value = dr("LAST_PRC1")
                        cmd_price_his2.Parameters("@P_LAST_DATE2").Value = dr("LAST_DATE1")
                        cmd_price_his2.Parameters("@P_LAST_VCODE2").Value = dr("LAST_VCODE1")
                        cmd_price_his2.Parameters("@P_LAST_REFNO2").Value = dr("LAST_REFNO1")
                        cmd_price_his2.Parameters("@P_LAST_PRC3").Value = dr("LAST_PRC2")
                        cmd_price_his2.Parameters("@P_LAST_DATE3").Value = dr("LAST_DATE2")
                        cmd_price_his2.Parameters("@P_LAST_VCODE3").Value = dr("LAST_VCODE2")
                        cmd_price_his2.Parameters("@P_LAST_REFNO3").Value = dr("LAST_REFNO2")
                        cmd_price_his2.Parameters("@P_LAST_PRC4").Value = dr("LAST_PRC3")
                        cmd_price_his2.Parameters("@P_LAST_DATE4").Value = dr("LAST_DATE3")
                        cmd_price_his2.Parameters("@P_LAST_VCODE4").Value = dr("LAST_VCODE3")
                        cmd_price_his2.Parameters("@P_LAST_REFNO4").Value = dr("LAST_REFNO3")
                        cmd_price_his2.Parameters("@P_LAST_PRC5").Value = dr("LAST_PRC4")
                        cmd_price_his2.Parameters("@P_LAST_DATE5").Value = dr("LAST_DATE4")
                        cmd_price_his2.Parameters("@P_LAST_VCODE5").Value = dr("LAST_VCODE4")
                        cmd_price_his2.Parameters("@P_LAST_REFNO5").Value = dr("LAST_REFNO4")
                        cmd_price_his2.ExecuteNonQuery()
                    End If

                    '---------------------------------------------------------------------------------------------------
                    If (dr("IP_NO").ToString <> "") And (dr("IP_ITEM").ToString <> "") Then
                        'pc_request_item
                        cmd_request_item.Parameters("@P_RCV_QTY2").Value = dr("R_QTY")
                        ' Only rows linked to a request get this line, meaning rows where both
                        ' IP_NO and IP_ITEM are non-empty; DBNull gives empty text and is skipped.
                        cmd_request_item.Parameters("@P_VCODE").Value = dr("VCODE")
                        cmd_request_item.Parameters("@P_INV_NO").Value = dr("INVNO")
                        ' RCV_DATE on the request line is the invoice date, not the processing
                        ' date.
                        cmd_request_item.Parameters("@P_RCV_DATE").Value = ThDate2DBDate(dr("INVDATE"))
                        cmd_request_item.Parameters("@P_IP_NO").Value = dr("IP_NO")
                        cmd_request_item.Parameters("@P_ITEM").Value = dr("IP_ITEM")
                        cmd_request_item.Parameters("@P_SUBITEM").Value = FindMaxItem(dr("IP_NO").ToString, dr("IP_ITEM"), tc, sqlconn) + 0.01
                        cmd_request_item.ExecuteNonQuery()
                    End If
                Next
            End If
            ' The commit happens only after every row succeeds. A failure on any row goes to
            ' Catch, whose Rollback also undoes the stored procedure and all earlier rows.
            tc.Commit()
            result = True
        Catch ex As Exception
            ' tc stays Nothing when Open or BeginTransaction failed, and then there is nothing to
            ' roll back.
            If tc IsNot Nothing Then tc.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' On success the form is cleared, so the next run needs a fresh date. After a failure the
        ' date and listed rows stay for another attempt.
        If result = True Then
            msgOK("ประมวลผลเรียบร้อย")
            clearData()
            Me.chkTable1.Clear()
            Me.processTable.Clear()
        End If
        ' Runs on success and on failure, so TbxLastDate shows the calendar's newest process date
        ' after every attempt.
        getLatestProcessDate()
    End Sub

    ''' <summary>
    ''' Lists the pending receipts without writing anything. The date is required, and its month
    ''' must equal ACC_MONTH. The two are compared as numbers after CInt on characters 5-6 of the
    ''' converted date, so "03" becomes 3.
    ''' </summary>
    Private Sub BtnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnList.Click
        If Me.TbxProcessDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ ที่ต้องการประมวลผล")
            Exit Sub
        End If
        If Me.TbxProcessDate.Text.Trim <> "" Then
            Dim tmp_process_date As String
            Dim tmp_chkProcessDate As String
            Dim tmp_chkReceive As Boolean
            tmp_process_date = ThDate2DBDate(Me.TbxProcessDate.Text.Trim)
            tmp_chkProcessDate = ""
            tmp_chkReceive = True
            If CInt(tmp_process_date.Substring(5, 2)) <> ACC_MONTH Then
                msgErr("เดือนไม่ตรงกับในระบบ")
                Exit Sub
            End If
            listReceiveData()
            ' An empty result is only reported; the handler ends normally with processTable empty.
            If processTable.Rows.Count = 0 Then
                msgErr("ไม่มีข้อมูลในแฟ้มสินค้า")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Performs the same reset as the one after a successful processing run.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub
End Class
