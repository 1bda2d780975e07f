' Runs a month-end stock roll-forward for the store and prints the matching report. For the
' entered year and month, listData loads one row per product from PS_STOCK_REMAIN into datatable1.
' Each row carries the product's opening quantity and price for that month, plus that month's
' summed receipts and issues. btnPROCESS_Click then computes a weighted average price and a
' closing quantity per row and writes them as the next month's opening columns. For December it
' instead writes the year-end columns and creates or updates the next year's row. It also records
' the run in PS_STOCK_LOG and marks the year-month in PS_STORE_YEARMONTH_LOCK, all inside one
' transaction. Every method shares the single sqlconn, opening it and closing it in its own
' Finally, so the helpers must run before the transaction opens the connection.
Imports System.Data.SqlClient

Public Class STR29
    ''' <summary>
    ''' Shared by listData, IsStocklogExist and the processing transaction; its connection string is
    ''' assigned in STR29_Load, so no query may run before the form has loaded.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' Filled by listData and read row by row in btnPROCESS_Click; it has no key, so it is cleared
    ''' before each fill.
    ''' </summary>
    Dim datatable1 As New DataTable

    ''' <summary>
    ''' Resets the year and month inputs and drops any rows loaded by an earlier run.
    ''' </summary>
    Private Sub clearData()
        TbxYear.Text = ""
        TbxMonth.Text = ""
        datatable1.Clear()
    End Sub

    ''' <summary>
    ''' Checks only that both fields are non-blank; a non-numeric or out-of-range month passes here
    ''' and is left to the conversions and Select Case in btnPROCESS_Click.
    ''' </summary>
    Private Function checkSave() As Boolean
        If TbxYear.Text.Trim = "" Then
            msgErr("กรุณากรอก [ปีค.ศ.]")
            TbxYear.Focus()
            Return False
        End If
        If TbxMonth.Text.Trim = "" Then
            msgErr("กรุณากรอก [ประจำเดือน]")
            TbxMonth.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Loads the working set for processing, one row per PS_STOCK_REMAIN product of the entered
    ''' year, ordered by PCODE; any error is shown and then rethrown, so the caller can stop before
    ''' writing.
    ''' </summary>
    Private Sub listData()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand
            ' BF_TRANS_QTY/BF_TRANS_PRC pick the column named for @MONTH itself (month 3 reads
            ' MAR_QTY/MAR_PRC; 0 reads EOY_*), with NULL becoming 0. STR29A sums that month's
            ' receipts in group '1300' for products without EQUIPMENT_FLAG, and STR29B sums issues
            ' of ISSUE_TYPE '3'. Because both are LEFT JOINed, a product with no movement gets
            ' NULL in those six columns. STOCK_EXIST is 'Y' when the product already has a row for
            ' @YEAR+1.
            sqlcomm.CommandText = " SELECT ST.PCODE, P.PNAME, P.PSIZE   " & _
                                  ", ISNULL((CASE  " & _
                                  "WHEN @MONTH = 0 THEN ST.EOY_QTY  " & _
                                  "WHEN @MONTH = 1 THEN ST.JAN_QTY  " & _
                                  "WHEN @MONTH = 2 THEN ST.FEB_QTY  " & _
                                  "WHEN @MONTH = 3 THEN ST.MAR_QTY  " & _
                                  "WHEN @MONTH = 4 THEN ST.APR_QTY  " & _
                                  "WHEN @MONTH = 5 THEN ST.MAY_QTY  " & _
                                  "WHEN @MONTH = 6 THEN ST.JUN_QTY  " & _
                                  "WHEN @MONTH = 7 THEN ST.JUL_QTY  " & _
                                  "WHEN @MONTH = 8 THEN ST.AUG_QTY  " & _
                                  "WHEN @MONTH = 9 THEN ST.SEP_QTY  " & _
                                  "WHEN @MONTH = 10 THEN ST.OCT_QTY  " & _
                                  "WHEN @MONTH = 11 THEN ST.NOV_QTY  " & _
                                  "WHEN @MONTH = 12 THEN ST.DEC_QTY END),0) BF_TRANS_QTY   " & _
                                  ", ISNULL((CASE WHEN @MONTH = 0 THEN ST.EOY_PRC  " & _
                                  "WHEN @MONTH = 1 THEN ST.JAN_PRC  " & _
                                  "WHEN @MONTH = 2 THEN ST.FEB_PRC  " & _
                                  "WHEN @MONTH = 3 THEN ST.MAR_PRC  " & _
                                  "WHEN @MONTH = 4 THEN ST.APR_PRC  " & _
                                  "WHEN @MONTH = 5 THEN ST.MAY_PRC  " & _
                                  "WHEN @MONTH = 6 THEN ST.JUN_PRC  " & _
                                  "WHEN @MONTH = 7 THEN ST.JUL_PRC  " & _
                                  "WHEN @MONTH = 8 THEN ST.AUG_PRC  " & _
                                  "WHEN @MONTH = 9 THEN ST.SEP_PRC  " & _
                                  "WHEN @MONTH = 10 THEN ST.OCT_PRC  " & _
                                  "WHEN @MONTH = 11 THEN ST.NOV_PRC   " & _
                                  "WHEN @MONTH = 12 THEN ST.DEC_PRC END),0) BF_TRANS_PRC  " & _
                                  ", STR29A.TRANS_QTY TRANS_QTY_REC, STR29A.TRANS_PRC TRANS_PRC_REC, STR29A.TRAN_AMT TRAN_AMT_REC   " & _
                                  ", STR29B.TRANS_QTY TRANS_QTY_PAY, STR29B.TRANS_PRC TRANS_PRC_PAY, STR29B.TRAN_AMT TRAN_AMT_PAY   " & _
                                  ", ST.STOCK_QTY, ST.AVR_PRC, ST.LAST_PRC, CONVERT(VARCHAR(10),ST.LAST_DATE,103) LAST_DATE  " & _
                                  ", ST.LAST_VCODE, ST.REORDER, ST.ORDER_QTY, ST.STD_PRC  " & _
                                  ", CASE " & _
                                  "WHEN EXISTS(SELECT PCODE, [YEAR] FROM PS_STOCK_REMAIN WHERE [YEAR] = @YEAR+1 AND PCODE = ST.PCODE) THEN 'Y' ELSE 'N' END STOCK_EXIST  " & _
                                  "FROM    " & _
                                  "PS_STOCK_REMAIN ST LEFT JOIN    " & _
                                  "(SELECT R1.PCODE, '1' TRANS_TYPE, SUM(R1.PPRC) TRANS_PRC, SUM(R1.PQTY) TRANS_QTY, SUM(R1.PPRC*R1.PQTY) TRAN_AMT, R1.[YEAR]  " & _
                                  "FROM PS_RECEIVE R1 LEFT JOIN PS_PRODUCT_CODE P1 ON R1.PCODE = P1.PCODE   " & _
                                  "WHERE " & _
                                  "P1.EQUIPMENT_FLAG IS NULL   " & _
                                  "AND R1.[MONTH] = @MONTH    " & _
                                  "AND R1.[YEAR] = @YEAR    " & _
                                  "AND R1.GCODE = '1300'   " & _
                                  "AND     R1.PCODE IS NOT NULL   " & _
                                  "GROUP BY R1.PCODE, R1.[YEAR]) STR29A ON ST.PCODE = STR29A.PCODE AND ST.[YEAR] = STR29A.[YEAR]  " & _
                                  "LEFT JOIN   " & _
                                  "(SELECT W2.PCODE, '2' TRANS_TYPE, SUM(W2.OBJECT_PRC) TRANS_PRC   " & _
                                  ", SUM(W2.ISSUE_QTY) TRANS_QTY, SUM(W2.OBJECT_PRC*W2.ISSUE_QTY) TRAN_AMT, W2.[YEAR]  " & _
                                  "FROM PS_WITHDRAW W2   " & _
                                  "WHERE " & _
                                  "W2.[MONTH] = @MONTH    " & _
                                  "AND W2.[YEAR] = @YEAR    " & _
                                  "AND W2.ISSUE_TYPE = '3'   " & _
                                  "GROUP BY W2.PCODE, W2.[YEAR]) STR29B ON ST.PCODE = STR29B.PCODE AND ST.[YEAR] = STR29B.[YEAR]  " & _
                                  "LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE   " & _
                                  "WHERE ST.[YEAR] = @YEAR ORDER BY ST.PCODE "
            ' Both values are bound as the trimmed text of the inputs, not as numbers.
            sqlcomm.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            ' Fill adds to whatever the table already holds, so clearing first keeps a second run
            ' from doubling the rows.
            datatable1.Clear()

            Dim myDA As New SqlClient.SqlDataAdapter
            myDA.SelectCommand = sqlcomm
            myDA.Fill(datatable1)
        Catch ex As Exception
            MsgBox(ex.Message)
            ' The rethrow reaches btnPROCESS_Click, whose empty Catch exits before any transaction
            ' is opened.
            Throw
        Finally
            ' Closing here matters because the next method opens the same connection object again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reports whether PS_STOCK_LOG already has a row for the entered year and month, which decides
    ''' between updating and inserting the log later; on a database error it shows the message and
    ''' returns False.
    ''' </summary>
    Private Function IsStocklogExist() As Boolean
        Dim rtn As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT UPDATE_YEAR, UPDATE_MONTH FROM PS_STOCK_LOG WHERE UPDATE_YEAR = @UPDATE_YEAR AND UPDATE_MONTH = @UPDATE_MONTH "
            sqlcomm.Parameters.AddWithValue("@UPDATE_YEAR", TbxYear.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@UPDATE_MONTH", TbxMonth.Text.Trim)
            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            ' Any single matching row is enough; the reader is closed before the connection closes
            ' in Finally.
            If dr.Read = True Then
                rtn = True
            Else
                rtn = False
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return rtn
    End Function

    Private Sub STR29_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once the form is gone.
        mainMenu.mnuSTR29.Enabled = True
    End Sub

    Private Sub STR29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set after clearData and before any button can trigger a query;
        ' the report viewer is prepared once here and only parameters are supplied at print time.
        clearData()
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        ReportViewerMini1.InitReport(New STR29_Report)
    End Sub

    ''' <summary>
    ''' Processing is refused when the year-month is already locked. Otherwise the method validates,
    ''' reloads datatable1, reads the log state, then applies every write in one transaction that is
    ''' committed or rolled back as a whole.
    ''' </summary>
    Private Sub btnPROCESS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPROCESS.Click
        ' The key passed is year, dash, month as typed, dash, "01"; a true result ends the handler
        ' with a message that this month-year was already processed.
        If IsYearMonthLock_Store(TbxYear.Text.Trim & "-" & TbxMonth.Text.Trim & "-01") Then
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถประมวลได้อีก")
            Exit Sub
        End If

        ' colname2/colprcname2 name the columns receiving the closing balance.
        ' colnamejan/colprcjan are filled only for December, and are used by the next-year update.
        Dim colname As String = String.Empty
        Dim colprcname As String = String.Empty
        Dim colname2 As String = String.Empty
        Dim colprcname2 As String = String.Empty
        Dim colnamejan As String = String.Empty
        Dim colprcjan As String = String.Empty
        Dim colipname As String = String.Empty
        Dim colipprcname As String = String.Empty
        If Me.checkSave Then
            ' choice is the month after the entered one. Month 3 gives choice 4, so the balance
            ' goes to APR_QTY/APR_PRC. Month 12 gives 13, which selects EOY plus next January.
            ' Only entered months 1 to 12 reach a Case.
            Dim choice As Integer = CInt(Val(TbxMonth.Text.Trim) + 1)
            Dim choiceYear As Integer = CInt(Val(TbxYear.Text.Trim))
            Select Case choice
                Case 2
                    colname = "JAN_QTY" : colprcname = "JAN_PRC"
                    colname2 = "FEB_QTY" : colprcname2 = "FEB_PRC"
                Case 3
                    colname = "FEB_QTY" : colprcname = "FEB_PRC"
                    colname2 = "MAR_QTY" : colprcname2 = "MAR_PRC"
                Case 4
                    colname = "MAR_QTY" : colprcname = "MAR_PRC"
                    colname2 = "APR_QTY" : colprcname2 = "APR_PRC"
                Case 5
                    colname = "APR_QTY" : colprcname = "APR_PRC"
                    colname2 = "MAY_QTY" : colprcname2 = "MAY_PRC"
                Case 6
                    colname = "MAY_QTY" : colprcname = "MAY_PRC"
                    colname2 = "JUN_QTY" : colprcname2 = "JUN_PRC"
                Case 7
                    colname = "JUN_QTY" : colprcname = "JUN_PRC"
                    colname2 = "JUL_QTY" : colprcname2 = "JUL_PRC"
                Case 8
                    colname = "JUL_QTY" : colprcname = "JUL_PRC"
                    colname2 = "AUG_QTY" : colprcname2 = "AUG_PRC"
                Case 9
                    colname = "AUG_QTY" : colprcname = "AUG_PRC"
                    colname2 = "SEP_QTY" : colprcname2 = "SEP_PRC"
                Case 10
                    colname = "SEP_QTY" : colprcname = "SEP_PRC"
                    colname2 = "OCT_QTY" : colprcname2 = "OCT_PRC"
                Case 11
                    colname = "OCT_QTY" : colprcname = "OCT_PRC"
                    colname2 = "NOV_QTY" : colprcname2 = "NOV_PRC"
                Case 12
                    colname = "NOV_QTY" : colprcname = "NOV_PRC"
                    colname2 = "DEC_QTY" : colprcname2 = "DEC_PRC"
                ' December alone sets the January names, because its result also seeds the next
                ' year's row.
                Case 13
                    colname = "DEC_QTY" : colprcname = "DEC_PRC"
                    colname2 = "EOY_QTY" : colprcname2 = "EOY_PRC"
                    colnamejan = "JAN_QTY" : colprcjan = "JAN_PRC"
            End Select

            Select Case CInt(TbxMonth.Text.Trim)
                Case 1
                    colipname = "JAN_QTY" : colipprcname = "JAN_PRC"
                Case 2
                    colipname = "FEB_QTY" : colipprcname = "FEB_PRC"
                Case 3
                    colipname = "MAR_QTY" : colipprcname = "MAR_PRC"
                Case 4
                    colipname = "APR_QTY" : colipprcname = "APR_PRC"
                Case 5
                    colipname = "MAY_QTY" : colipprcname = "MAY_PRC"
                Case 6
                    colipname = "JUN_QTY" : colipprcname = "JUN_PRC"
                Case 7
                    colipname = "JUL_QTY" : colipprcname = "JUL_PRC"
                Case 8
                    colipname = "AUG_QTY" : colipprcname = "AUG_PRC"
                Case 9
                    colipname = "SEP_QTY" : colipprcname = "SEP_PRC"
                Case 10
                    colipname = "OCT_QTY" : colipprcname = "OCT_PRC"
                Case 11
                    colipname = "NOV_QTY" : colipprcname = "NOV_PRC"
                Case 12
                    colipname = "DEC_QTY" : colipprcname = "DEC_PRC"
            End Select

            datatable1.Clear()
            Try
                ' The table is refilled from the database so the loop works on current figures; a
                ' failed load leaves the handler with nothing written.
                listData()
            Catch
                Exit Sub
            End Try

            Dim existRow As Boolean = False
            ' Read before the transaction opens sqlconn, since IsStocklogExist opens and closes
            ' that same connection itself.
            existRow = IsStocklogExist()
            Dim transact As SqlTransaction = Nothing
            Try
                ' All following commands are bound to this transaction, so an error in any row
                ' undoes every row's update, the log and the lock together.
                sqlconn.Open()
                transact = sqlconn.BeginTransaction
                Dim sqlcomm1 As SqlCommand
                sqlcomm1 = sqlconn.CreateCommand
                sqlcomm1.Transaction = transact
                sqlcomm1.Connection = sqlconn
                ' The SET column names come only from the fixed strings chosen by choice above.
                ' The row is matched on PCODE and @YEAR, and [MONTH] is moved forward to choice.
                sqlcomm1.CommandText = " UPDATE PS_STOCK_REMAIN " & _
                                        " SET " & colname2 & " = @BALQTY, " & _
                                        "     " & colprcname2 & " = @AVRPRC, " & _
                                        " [MONTH] = @MOHTH, " & _
                                        " [YEAR] = @YEAR, " & _
                                        " [USER_ID2] = @P_USER_ID, " & _
                                        " [UPDATE_DATE2] = GETDATE() " & _
                                        " WHERE PCODE = @PCODE AND YEAR = @YEAR "
                ' These three are declared once without values and refilled for each product
                ' inside the loop.
                sqlcomm1.Parameters.Add("@BALQTY", SqlDbType.VarChar)
                sqlcomm1.Parameters.Add("@AVRPRC", SqlDbType.VarChar)
                sqlcomm1.Parameters.Add("@PCODE", SqlDbType.VarChar)
                ' At year end (choice 13) this statement is not run; the EOY update and the
                ' next-year insert or update below cover that case.
                sqlcomm1.Parameters.AddWithValue("@MOHTH", IIf(choice.ToString = 13, "1", choice.ToString))
                ' For months 1 to 11, @YEAR stays the entered year, so the WHERE still finds the
                ' current year's row.
                sqlcomm1.Parameters.AddWithValue("@YEAR", IIf(choice.ToString = 13, (choiceYear + 1).ToString, TbxYear.Text.Trim))
                sqlcomm1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                Dim sqlcomInsert As SqlCommand
                sqlcomInsert = sqlconn.CreateCommand
                sqlcomInsert.Transaction = transact
                sqlcomInsert.Connection = sqlconn
                ' Creates the next year's row for a product that has none, copying the master
                ' fields from the current row and putting the December closing figures into
                ' JAN_QTY/JAN_PRC, with [MONTH] fixed at 1.
                sqlcomInsert.CommandText = " INSERT INTO [PS_STOCK_REMAIN](" & _
                                                       "[PCODE], [MONTH], [YEAR], [STOCK_QTY], [AVR_PRC], [LAST_PRC], [LAST_DATE], [LAST_VCODE], [REORDER] " & _
                                            ", [ORDER_QTY], [STD_PRC], [JAN_QTY], [JAN_PRC], USER_ID2, UPDATE_DATE2) " & _
                                             " VALUES(@PCODE, @MONTH, @YEAR, @STOCK_QTY, @AVR_PRC, @LAST_PRC, @LAST_DATE, @LAST_VCODE, @REORDER " & _
                                            ", @ORDER_QTY, @STD_PRC, @JAN_QTY, @JAN_PRC, @USER_ID2, GETDATE()) "
                sqlcomInsert.Parameters.Add("@PCODE", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@STOCK_QTY", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@AVR_PRC", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@LAST_PRC", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@LAST_DATE", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@LAST_VCODE", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@REORDER", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@ORDER_QTY", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@STD_PRC", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@JAN_QTY", SqlDbType.VarChar)
                sqlcomInsert.Parameters.Add("@JAN_PRC", SqlDbType.VarChar)
                sqlcomInsert.Parameters.AddWithValue("@MONTH", "1")
                sqlcomInsert.Parameters.AddWithValue("@YEAR", (choiceYear + 1).ToString)
                sqlcomInsert.Parameters.AddWithValue("@USER_ID2", Configuration.LoginUser)

                Dim sqlcommEoy As SqlCommand
                sqlcommEoy = sqlconn.CreateCommand
                sqlcommEoy.Transaction = transact
                sqlcommEoy.Connection = sqlconn
                ' Stores the December closing figures in the entered year's EOY_QTY/EOY_PRC; @YEAR
                ' here is the entered year, unlike the two next-year commands.
                sqlcommEoy.CommandText = " UPDATE PS_STOCK_REMAIN " & _
                                        " SET EOY_QTY = @EOY_QTY, " & _
                                        "     EOY_PRC = @EOY_PRC, " & _
                                        " [USER_ID2] = @P_USER_ID, " & _
                                        " [UPDATE_DATE2] = GETDATE() " & _
                                        " WHERE PCODE = @PCODE AND YEAR = @YEAR "
                sqlcommEoy.Parameters.Add("@EOY_QTY", SqlDbType.VarChar)
                sqlcommEoy.Parameters.Add("@EOY_PRC", SqlDbType.VarChar)
                sqlcommEoy.Parameters.Add("@PCODE", SqlDbType.VarChar)
                sqlcommEoy.Parameters.AddWithValue("@YEAR", choiceYear.ToString)
                sqlcommEoy.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                Dim sqlcomm1_1 As SqlCommand
                sqlcomm1_1 = sqlconn.CreateCommand
                sqlcomm1_1.Transaction = transact
                sqlcomm1_1.Connection = sqlconn
                ' Used at year end when the next year's row already exists. It overwrites that
                ' row's January columns and master fields with the current year's values, matched
                ' on PCODE and the next year.
                sqlcomm1_1.CommandText = " UPDATE PS_STOCK_REMAIN " & _
                                        " SET " & colnamejan & " = @BALQTY, " & _
                                        "     " & colprcjan & " = @AVRPRC, " & _
                                        "   [AVR_PRC] = @AVR_PRC, " & _
                                        "   [LAST_PRC] = @LAST_PRC, " & _
                                        "   [LAST_DATE] = @LAST_DATE, " & _
                                        "   [LAST_VCODE] = @LAST_VCODE, " & _
                                        "   [REORDER] = @REORDER, " & _
                                        "   [ORDER_QTY] = @ORDER_QTY, " & _
                                        "   [STD_PRC] = @STD_PRC, " & _
                                        " [MONTH] = @MOHTH, " & _
                                        " [YEAR] = @YEAR, " & _
                                        " [USER_ID2] = @P_USER_ID, " & _
                                        " [UPDATE_DATE2] = GETDATE() " & _
                                        " WHERE PCODE = @PCODE AND YEAR = @YEAR "
                sqlcomm1_1.Parameters.Add("@BALQTY", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@AVRPRC", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@PCODE", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@STOCK_QTY", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@AVR_PRC", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@LAST_PRC", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@LAST_DATE", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@LAST_VCODE", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@REORDER", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@ORDER_QTY", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.Add("@STD_PRC", SqlDbType.VarChar)
                sqlcomm1_1.Parameters.AddWithValue("@MOHTH", "1")
                sqlcomm1_1.Parameters.AddWithValue("@YEAR", (choiceYear + 1).ToString)
                sqlcomm1_1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                Dim sqlcommudlog As SqlCommand
                sqlcommudlog = sqlconn.CreateCommand

                Dim sqlcomminslog As SqlCommand
                sqlcomminslog = sqlconn.CreateCommand

                ' With no rows loaded (no stock rows for the year), the balance updates, the log
                ' and the lock are all skipped. The commit and the success message still run.
                If datatable1.Rows.Count > 0 Then
                    ' These accumulators are reassigned for every row before use, so no value
                    ' carries from one product to the next.
                    Dim lastPrcRemain As Decimal = 0.0
                    Dim totQty As Decimal = 0.0
                    Dim totChkAmount As Decimal = 0.0
                    Dim remainQty As Decimal = 0.0
                    For Each dr As DataRow In datatable1.Rows
                        ' A missing receipt or issue arrives as DBNull; its ToString is empty and
                        ' Val of that is 0. Example: opening 10 at 5 and receipts of 20 worth 140
                        ' give totQty 30 and totChkAmount 10*5+140 = 190.
                        totQty = Val(dr("BF_TRANS_QTY").ToString.Trim) + Val(dr("TRANS_QTY_REC").ToString.Trim)
                        totChkAmount = (Val(dr("BF_TRANS_QTY").ToString.Trim) * Val(dr("BF_TRANS_PRC").ToString.Trim)) + Val(dr("TRAN_AMT_REC").ToString.Trim)
                        ' With no stock and no receipts the opening price is kept, which also
                        ' avoids dividing by zero. Otherwise, in the example, 190/30 gives an
                        ' average of about 6.33. Issues do not affect the price.
                        If totQty = 0 Then
                            lastPrcRemain = Val(dr("BF_TRANS_PRC").ToString.Trim)
                        Else
                            lastPrcRemain = totChkAmount / totQty
                        End If

                        ' Closing quantity is opening plus receipts minus issues; in the example
                        ' 10 + 20 - 8 = 22.
                        remainQty = Val(dr("BF_TRANS_QTY").ToString.Trim) + Val(dr("TRANS_QTY_REC").ToString.Trim) - Val(dr("TRANS_QTY_PAY").ToString.Trim)

                        sqlcomm1.Parameters("@BALQTY").Value = remainQty
                        sqlcomm1.Parameters("@AVRPRC").Value = lastPrcRemain
                        sqlcomm1.Parameters("@PCODE").Value = dr("PCODE")
                        ' Only months 1 to 11 write the next month's columns here; December rows
                        ' go through one of the branches below.
                        If choice <> 13 Then sqlcomm1.ExecuteNonQuery()

                        ' A product with no next-year row gets a new row plus its EOY update.
                        If choice.ToString = "13" And dr("STOCK_EXIST").ToString = "N" Then
                            'ต้องรอให้ถึงเดือนสุดท้ายก่อน ถึงจะนำข้อมูลปีถัดไปเติมให้ 1 ทีเดียว 13 เดือน
                            sqlcomInsert.Parameters("@PCODE").Value = dr("PCODE")
                            sqlcomInsert.Parameters("@STOCK_QTY").Value = dr("STOCK_QTY")
                            sqlcomInsert.Parameters("@AVR_PRC").Value = dr("AVR_PRC")
                            sqlcomInsert.Parameters("@LAST_PRC").Value = dr("LAST_PRC")
                            ' LAST_DATE came back from listData as text in SQL Server style 103,
                            ' and ThDate2DBDate is applied before it is stored.
                            sqlcomInsert.Parameters("@LAST_DATE").Value = ThDate2DBDate(dr("LAST_DATE").ToString)
                            sqlcomInsert.Parameters("@LAST_VCODE").Value = dr("LAST_VCODE")
                            sqlcomInsert.Parameters("@REORDER").Value = dr("REORDER")
                            sqlcomInsert.Parameters("@ORDER_QTY").Value = dr("ORDER_QTY")
                            sqlcomInsert.Parameters("@STD_PRC").Value = dr("STD_PRC")
                            sqlcomInsert.Parameters("@JAN_QTY").Value = remainQty
                            sqlcomInsert.Parameters("@JAN_PRC").Value = lastPrcRemain
                            sqlcomInsert.ExecuteNonQuery()

                            sqlcommEoy.Parameters("@EOY_QTY").Value = remainQty
                            sqlcommEoy.Parameters("@EOY_PRC").Value = lastPrcRemain
                            sqlcommEoy.Parameters("@PCODE").Value = dr("PCODE")
                            sqlcommEoy.ExecuteNonQuery()
                        ElseIf choice.ToString = "13" And dr("STOCK_EXIST").ToString = "Y" Then
                            'ในกรณีที่ไม่มีรายการใน ps_receive , ps_withdraw แต่มีในปีถัดไปแล้ว
                            sqlcomm1_1.Parameters("@BALQTY").Value = remainQty
                            sqlcomm1_1.Parameters("@AVRPRC").Value = lastPrcRemain
                            sqlcomm1_1.Parameters("@PCODE").Value = dr("PCODE")
                            sqlcomm1_1.Parameters("@STOCK_QTY").Value = dr("STOCK_QTY")
                            sqlcomm1_1.Parameters("@AVR_PRC").Value = dr("AVR_PRC")
                            sqlcomm1_1.Parameters("@LAST_PRC").Value = dr("LAST_PRC")
                            sqlcomm1_1.Parameters("@LAST_DATE").Value = ThDate2DBDate(dr("LAST_DATE").ToString)
                            sqlcomm1_1.Parameters("@LAST_VCODE").Value = dr("LAST_VCODE")
                            sqlcomm1_1.Parameters("@REORDER").Value = dr("REORDER")
                            sqlcomm1_1.Parameters("@ORDER_QTY").Value = dr("ORDER_QTY")
                            sqlcomm1_1.Parameters("@STD_PRC").Value = dr("STD_PRC")
                            sqlcomm1_1.ExecuteNonQuery()

                            sqlcommEoy.Parameters("@EOY_QTY").Value = remainQty
                            sqlcommEoy.Parameters("@EOY_PRC").Value = lastPrcRemain
                            sqlcommEoy.Parameters("@PCODE").Value = dr("PCODE")
                            sqlcommEoy.ExecuteNonQuery()
                        End If
                    Next

                    ' The log keeps one row per year-month. A rerun refreshes its user and time,
                    ' and a first run inserts it, depending on the existRow value read before the
                    ' transaction.
                    If existRow Then
                        sqlcommudlog.CommandText = " UPDATE PS_STOCK_LOG " & _
                                        " SET [USER_ID] = @P_USER_ID, " & _
                                        "     [UPDATE_DATE] = GETDATE() " & _
                                        " WHERE UPDATE_YEAR = @UPDATE_YEAR " & _
                                        " AND UPDATE_MONTH = @UPDATE_MONTH "
                        sqlcommudlog.Transaction = transact
                        sqlcommudlog.Connection = sqlconn
                        sqlcommudlog.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                        sqlcommudlog.Parameters.AddWithValue("@UPDATE_YEAR", TbxYear.Text.Trim)
                        sqlcommudlog.Parameters.AddWithValue("@UPDATE_MONTH", TbxMonth.Text.Trim)
                        sqlcommudlog.ExecuteNonQuery()
                    Else
                        sqlcomminslog.CommandText = " INSERT INTO PS_STOCK_LOG(UPDATE_YEAR, UPDATE_MONTH, [USER_ID], [UPDATE_DATE]) " & _
                                        " VALUES(@UPDATE_YEAR, @UPDATE_MONTH, @P_USER_ID, GETDATE()) "
                        sqlcomminslog.Transaction = transact
                        sqlcomminslog.Connection = sqlconn
                        sqlcomminslog.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                        sqlcomminslog.Parameters.AddWithValue("@UPDATE_YEAR", TbxYear.Text.Trim)
                        sqlcomminslog.Parameters.AddWithValue("@UPDATE_MONTH", TbxMonth.Text.Trim)
                        sqlcomminslog.ExecuteNonQuery()
                    End If

                    ' Marks the entered year-month with LOCK_FLAG '*', inserting or updating in
                    ' one batch. The INSERT relies on the table's column order, because no column
                    ' list is given.
                    Dim sqlcommyearmonth As SqlCommand
                    sqlcommyearmonth = sqlconn.CreateCommand
                    sqlcommyearmonth.Transaction = transact
                    sqlcommyearmonth.Connection = sqlconn
                    sqlcommyearmonth.CommandText = " if exists(select * from PS_STORE_YEARMONTH_LOCK where [YEAR] = @YEAR and [MONTH] = @MONTH)" & _
                                                   "    BEGIN " & _
                                                   "  UPDATE PS_STORE_YEARMONTH_LOCK " & _
                                                   "  SET LOCK_FLAG = '*', [USER_ID] = @USER_ID, UPDATE_TIME = GETDATE() " & _
                                                   "  WHERE [YEAR] = @YEAR and [MONTH] = @MONTH  " & _
                                                   "  END " & _
                                                   " ELSE  " & _
                                                   "  BEGIN " & _
                                                   "  INSERT INTO PS_STORE_YEARMONTH_LOCK " & _
                                                   "  VALUES (@YEAR, @MONTH, '*', @USER_ID, GETDATE())  " & _
                                                   "  END "
                    sqlcommyearmonth.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
                    sqlcommyearmonth.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
                    sqlcommyearmonth.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                    sqlcommyearmonth.ExecuteNonQuery()
                End If

                ' Committing before the message means the success text appears only after every
                ' write has been saved.
                transact.Commit()
                msgOK("ประมวลผลเรียบร้อย")
            Catch ex As Exception
                ' transact is still Nothing if opening the connection or beginning the transaction
                ' failed, so Rollback is attempted only when a transaction was started.
                If transact IsNot Nothing Then transact.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Shows the report for the entered month and year; it checks only that both fields are filled
    ''' and writes nothing to the database.
    ''' </summary>
    Private Sub btnPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRINT.Click
        If TbxYear.Text.Trim = "" Then
            MsgBox("กรุณากรอกปีค.ศ.")
            TbxYear.Focus()
            Exit Sub
        End If
        If TbxMonth.Text.Trim = "" Then
            MsgBox("กรุณากรอกเดือน")
            TbxMonth.Focus()
            Exit Sub
        End If

        ' Clears the viewer so parameters from an earlier print are not left in place alongside
        ' the new ones.
        ReportViewerMini1.ClearReport()

        Try
            Me.Cursor = Cursors.WaitCursor
            ' Val turns the text into numbers, so input that is not numeric reaches the report as
            ' 0 rather than raising an error here.
            ReportViewerMini1.AddParameterWithValue("MONTH", Val(TbxMonth.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("YEAR", Val(TbxYear.Text.Trim))
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is restored before the message box so the user does not see a wait cursor
            ' over the error; Finally restores it again on success.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
