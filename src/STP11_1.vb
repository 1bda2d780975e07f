' Lets the user load stock-check rows for a product-code range and year, then save them back
' through a stored procedure. The search and save handlers share the sqlconn field: each opens it,
' uses it and closes it again. getPList fills DataTable1, and the save handler sends each of its
' rows in a single transaction. After a successful save, the handler reloads the rows with
' getPList. The year typed into TbxYearBF must match TbxYear, or the leave handler disables
' saving.
Imports System.Data.SqlClient
Public Class STP11_1

    ''' <summary>
    ''' One connection is shared by every handler; getPList expects it to be open already and never
    ''' opens or closes it itself.
    ''' </summary>
    Private sqlconn As New SqlConnection

    ''' <summary>
    ''' Turns the form's menu item on again when the form closes.
    ''' </summary>
    Private Sub STP11_1_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP11_1.Enabled = True
    End Sub

    Private Sub STP11_1_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        clearData()
        tbxBPCODE.InitControl(sqlconn, "PCODE", "PCODE, PNAME, PSIZE", "PS_PRODUCT_CODE")
        tbxEPCODE.InitControl(sqlconn, "PCODE", "PCODE, PNAME, PSIZE", "PS_PRODUCT_CODE")

        ' Sets only the connection string here; the connection is opened later, inside the button
        ' handlers.
        sqlconn.ConnectionString = GetAccSqlConnString()

        ' Both year boxes start equal, so the TbxYearBF leave check keeps the save button enabled
        ' by default.
        TbxYear.Text = ACC_YEAR.ToString
        TbxYearBF.Text = ACC_YEAR.ToString

    End Sub

    Private Sub clearData()
        DataTable1.Clear()
    End Sub

    ''' <summary>
    ''' Fills DataTable1 for codes from BPCODE to EPCODE inclusive, compared as strings, within one
    ''' YEAR; errors are shown rather than thrown, so callers still reach their own cleanup.
    ''' </summary>
    Private Sub getPList(conn As SqlConnection, BPCODE As String, EPCODE As String, YEAR As Integer)
        Try
            Dim cmd As SqlCommand = conn.CreateCommand

            ' The history join matches only rows whose ST_DATE equals the entered date. With no
            ' such row, OLD_ST_QTY and ST_QTY both fall back to STOCK_QTY, e.g. 40 and 40, or 0
            ' when STOCK_QTY is null. The PPRC column falls back to 0 when AVR_PRC is null.
            cmd.CommandText = " SELECT S.PCODE, P.PNAME, P.PSIZE, ISNULL(S.AVR_PRC,0) PPRC " & _
                              "     , CASE WHEN H.OLD_QTY IS NULL THEN ISNULL(S.STOCK_QTY,0) ELSE ISNULL(H.OLD_QTY,0) END OLD_ST_QTY  " & _
                              "	, CASE WHEN H.ST_QTY IS NULL THEN ISNULL(S.STOCK_QTY,0) ELSE ISNULL(H.ST_QTY,0) END ST_QTY, S.[YEAR] " & _
                              "       FROM PS_STOCK_REMAIN S LEFT JOIN PS_PRODUCT_CODE P ON S.PCODE = P.PCODE " & _
                              "  	LEFT JOIN PS_STOCK_HISTORY H ON S.PCODE = H.PCODE AND S.[YEAR] = H.[YEAR] AND H.ST_DATE = CONVERT(DATETIME, @ST_DATE, 20) " & _
                              "     WHERE S.PCODE >= @BPCODE " & _
                              "      AND S.PCODE <= @EPCODE AND S.[YEAR] = @YEAR " & _
                              "  ORDER BY S.PCODE ASC "

            cmd.Parameters.AddWithValue("@BPCODE", BPCODE)
            cmd.Parameters.AddWithValue("@EPCODE", EPCODE)
            cmd.Parameters.AddWithValue("@YEAR", YEAR)
            cmd.Parameters.AddWithValue("@ST_DATE", ThDate2DBDate(TbxSDate.Text.Trim))

            Dim da As SqlDataAdapter = New SqlDataAdapter
            da.SelectCommand = cmd
            ' Clears the table first, so a failed fill leaves it empty rather than showing rows
            ' from the previous search.
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, so only one message is shown per click.
    ''' </summary>
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        If tbxBPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทเริ่มต้น")
            tbxBPCODE.Focus()
            Exit Sub
        ElseIf tbxEPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทสิ้นสุด")
            tbxEPCODE.Focus()
            Exit Sub
        ElseIf TbxYear.Text.Trim = "" Then
            msgErr("กรุณาปีค.ศ.")
            TbxYear.Focus()
            Exit Sub
        ElseIf TbxSDate.Text.Trim = "" Then
            msgErr("กรุณาระบุวันที่ check stock")
            Exit Sub
        ElseIf Val(TbxSDate.Text.Trim.Substring(TbxSDate.Text.Trim.LastIndexOf("/") + 1)) <> Val(TbxYear.Text) Then
            msgErr("[ช่องปีค.ศ.] และ [ปีของช่อง วันที่ check stock] ไม่ตรงกัน")
            Exit Sub
        ElseIf TbxMonthBF.Text.Trim = "" Then
            msgErr("กรุณากรอกปรับยอดยกมาเดือน")
            Exit Sub
        ElseIf TbxYearBF.Text.Trim = "" Then
            msgErr("กรุณากรอกปรับยอดยกมาปีค.ศ.")
            Exit Sub
        End If

        If tbxBPCODE.Text.Trim <> "" And tbxEPCODE.Text.Trim <> "" And TbxYear.Text.Trim <> "" Then
            clearData()
            ' The Finally block closes the connection even when getPList fails, so the next click
            ' starts from a closed connection.
            If sqlconn.State = ConnectionState.Closed Then sqlconn.Open()
            Try
                getPList(sqlconn, tbxBPCODE.Text.Trim, tbxEPCODE.Text.Trim, CType(TbxYear.Text.Trim, Integer))
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                If sqlconn.State = ConnectionState.Open Then sqlconn.Close()
            End Try

        Else
            clearData()
        End If
    End Sub

    Private Sub btnSAVE_Click(sender As System.Object, e As System.EventArgs) Handles btnSAVE.Click
        'ตรวจสอบความถูกต้องของข้อมูล
        If tbxBPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทเริ่มต้น")
            Exit Sub
        ElseIf tbxEPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทสิ้นสุด")
            Exit Sub
        ElseIf TbxYear.Text.Trim = "" Then
            msgErr("กรุณากรอกปีค.ศ.")
            Exit Sub
        ElseIf TbxSDate.Text.Trim = "" Then
            msgErr("กรุณาระบุวันที่ check stock")
            Exit Sub
        ElseIf Val(TbxSDate.Text.Trim.Substring(TbxSDate.Text.Trim.LastIndexOf("/") + 1)) <> Val(TbxYear.Text) Then
            msgErr("[ช่องปีค.ศ.] และ [ปีของช่อง วันที่ check stock] ไม่ตรงกัน")
            Exit Sub
        ElseIf TbxMonthBF.Text.Trim = "" Then
            msgErr("กรุณาระบุ ปรับยอดยกมาเดือน")
            Exit Sub
        ElseIf TbxYearBF.Text.Trim = "" Then
            msgErr("กรุณาระบุ ปรับยอดยกมาปีค.ศ.")
            Exit Sub
        ElseIf DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีรายการที่สามารถบันทึกข้อมูลได้ในตาราง")
            Exit Sub
        End If


        Dim retb As Boolean = False
        Dim tran As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            ' Every row's procedure call enlists in this one transaction, so either all rows are
            ' written or none are.
            tran = sqlconn.BeginTransaction
            For Each dr As DataRow In DataTable1.Rows
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = "[STP11_1_PROC001]"
                cmd.CommandType = CommandType.StoredProcedure

                cmd.Transaction = tran

                ' Row values are sent as trimmed strings, leaving any type conversion to the
                ' stored procedure.
                cmd.Parameters.AddWithValue("@P_PCODE", dr("PCODE").ToString.Trim)
                cmd.Parameters.AddWithValue("@P_OLD_ST_QTY", dr("OLD_ST_QTY").ToString.Trim)
                cmd.Parameters.AddWithValue("@P_ST_QTY", dr("ST_QTY").ToString.Trim)
                cmd.Parameters.AddWithValue("@P_YEAR", dr("YEAR").ToString.Trim)
                cmd.Parameters.AddWithValue("@P_PPRC", dr("PPRC").ToString.Trim)
                cmd.Parameters.AddWithValue("@P_SDATE", ThDate2DBDate(TbxSDate.Text.Trim))
                cmd.Parameters.AddWithValue("@P_MONTHBF", IIf(TbxMonthBF.Text.Trim = "", "N", TbxMonthBF.Text.Trim))
                cmd.Parameters.AddWithValue("@P_YEARBF", IIf(TbxYearBF.Text.Trim = "", "N", TbxYearBF.Text.Trim))
                cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                cmd.ExecuteNonQuery()
            Next

            ' Commit happens only after the loop has called the procedure for every row without an
            ' exception.
            tran.Commit()
            retb = True

        Catch ex As Exception
            ' tran is still Nothing if opening the connection failed, so there is nothing to roll
            ' back in that case.
            If tran IsNot Nothing Then tran.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Reloads the same range after a successful save so the grid shows the values as now
        ' stored.
        If retb = True Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
            DataTable1.Clear()

            'แสดงข้อมูล
            If sqlconn.State = ConnectionState.Closed Then sqlconn.Open()
            getPList(sqlconn, tbxBPCODE.Text.Trim, tbxEPCODE.Text.Trim, CType(TbxYear.Text.Trim, Integer))
            If sqlconn.State = ConnectionState.Open Then sqlconn.Close()

        End If
    End Sub

    ''' <summary>
    ''' Resets the range, year and date fields and empties the grid; the carry-forward month and
    ''' year boxes keep their values.
    ''' </summary>
    Private Sub btnCLEAR_Click(sender As System.Object, e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        tbxBPCODE.Text = ""
        tbxEPCODE.Text = ""
        TbxYear.Text = ""
        TbxSDate.Text = ""
    End Sub

    ''' <summary>
    ''' Example: a year of 2024 with 2023 in TbxYearBF disables saving until the two values match
    ''' again.
    ''' </summary>
    Private Sub TbxYearBF_Leave(sender As Object, e As System.EventArgs) Handles TbxYearBF.Leave
        If Val(TbxYear.Text.Trim) <> Val(TbxYearBF.Text.Trim) Then
            MsgBox("กรอกปีที่ต้องการปรับยอด ไม่ตรงกับช่อง ปีค.ศ.")
            btnSAVE.Enabled = False
        Else
            btnSAVE.Enabled = True
        End If
    End Sub
End Class
