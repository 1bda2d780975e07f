' Computes each product's stock balance for a chosen month and year from receipts and withdrawals,
' shows it as a report, and can carry those balances forward into the next month's column of
' PS_STOCK_REMAIN. The search handler fills DataTable1 with one balance row per product, then has
' ReportViewerMini1 render STR20_Report with the same filter values. The save handler writes
' exactly the rows DataTable1 holds at that moment, so a search must come before a save. The
' single sqlconn field is shared by the search, the name lookup and the save. The save button is
' enabled only while a month and a four-character year are filled in and the period lock check
' returns False.
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors

Public Class STP10

    ''' <summary>
    ''' The connection string is set in the Load handler. Each method opens the connection itself,
    ''' or lets the data adapter open it, and closes it again.
    ''' </summary>
    Dim sqlconn As New SqlConnection

#Region "Procedures"

    ''' <summary>
    ''' Because DataTable1 is also emptied here, a save run after clearing finds no rows and updates
    ''' nothing.
    ''' </summary>
    Private Sub ClearControl()
        TbxBPcode.Text = ""
        TbxEPcode.Text = ""
        TbxMonth.Text = ""
        TbxYear.Text = ""
        ReportViewerMini1.ClearReport()

        Call DataTable1.Clear()

    End Sub

#End Region

    ''' <summary>
    ''' The connection string must be set before any handler uses sqlconn. The viewer is bound once
    ''' to STR20_Report, and later searches only supply new parameters.
    ''' </summary>
    Private Sub STP10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()

        ReportViewerMini1.InitReport(New STR20_Report)

        ClearControl()
    End Sub

    Private Sub STP10_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' The main-menu entry for this form is switched back on when the form closes.
        mainMenu.mnuSTP10.Enabled = True
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Month and year are required, while both product-code bounds are optional.
        If TbxMonth.Text = "" Then

            MsgBox("กรุณากรอก [เดือน]")
            TbxMonth.Focus()
            Return
        End If
        If TbxYear.Text = "" Then

            MsgBox("กรุณากรอก [ปีค.ศ.]")
            TbxYear.Focus()
            Return

        End If
        Try
            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            cmd.CommandText = ""

            ' BAL is the brought-forward quantity plus all receipts minus all withdrawals of the
            ' month. For example, brought forward 50, receipts 20 and 10, and withdrawals 15 give
            ' 50 + 30 - 15 = 65.
            cmd.CommandText += " SELECT A.PCODE, A.BF_TRANS_QTY + SUM(TRANS_QTY_REC) - SUM(TRANS_QTY_PAY) BAL "
            cmd.CommandText += " , A.[YEAR] , A.[MONTH] " '20/11/2557 เพิ่มชื่อฟิลด์ MONTH A.MONTH
            cmd.CommandText += " FROM  "
            cmd.CommandText += "  ( "
            cmd.CommandText += "  	SELECT P.PCODE, P.PNAME, P.PSIZE "
            ' The brought-forward quantity for month N is read from month N's column of the
            ' stock-remain row with the same product and year, so JAN_QTY holds January's opening
            ' stock. With no such row, ISNULL makes it 0.
            cmd.CommandText += "  	, ISNULL((CASE  WHEN @month = 1 THEN JAN_QTY  "
            cmd.CommandText += "  		WHEN @month = 2 THEN FEB_QTY  "
            cmd.CommandText += "  		WHEN @month = 3 THEN MAR_QTY  "
            cmd.CommandText += "  		WHEN @month = 4 THEN APR_QTY  "
            cmd.CommandText += "  		WHEN @month = 5 THEN MAY_QTY  "
            cmd.CommandText += "  		WHEN @month = 6 THEN JUN_QTY  "
            cmd.CommandText += "  		WHEN @month = 7 THEN JUL_QTY  "
            cmd.CommandText += "  		WHEN @month = 8 THEN AUG_QTY  "
            cmd.CommandText += "  		WHEN @month = 9 THEN SEP_QTY  "
            cmd.CommandText += "  		WHEN @month = 10 THEN OCT_QTY  "
            cmd.CommandText += "  		WHEN @month = 11 THEN NOV_QTY  "
            cmd.CommandText += "  		WHEN @month = 12 THEN DEC_QTY END),0) BF_TRANS_QTY "
            cmd.CommandText += "  	, ISNULL((CASE WHEN @month = 1 THEN JAN_PRC  "
            cmd.CommandText += "  		WHEN @month = 2 THEN FEB_PRC  "
            cmd.CommandText += "  		WHEN @month = 3 THEN MAR_PRC  "
            cmd.CommandText += "  		WHEN @month = 4 THEN APR_PRC  "
            cmd.CommandText += "  		WHEN @month = 5 THEN MAY_PRC  "
            cmd.CommandText += "  		WHEN @month = 6 THEN JUN_PRC  "
            cmd.CommandText += "  		WHEN @month = 7 THEN JUL_PRC  "
            cmd.CommandText += "  		WHEN @month = 8 THEN AUG_PRC  "
            cmd.CommandText += "  		WHEN @month = 9 THEN SEP_PRC  "
            cmd.CommandText += "  		WHEN @month = 10 THEN OCT_PRC  "
            cmd.CommandText += "  		WHEN @month = 11 THEN NOV_PRC  "
            cmd.CommandText += "  		WHEN @month = 12 THEN DEC_PRC END),0) BF_TRANS_PRC "
            cmd.CommandText += "  	, CONVERT(VARCHAR(10), TMP01.TRANS_DATE,103) TRANS_DATE, TMP01.TRANS_NO, TMP01.TRANS_CODE "
            cmd.CommandText += "  	, (CASE WHEN TMP01.TRANS_TYPE = '1' THEN V.VABV ELSE E.TRANS_NAME END) TRANS_NAME "
            cmd.CommandText += "  	, TMP01.TRANS_PRC "
            ' Each transaction puts its quantity into exactly one of these two columns by its
            ' type, and the other gets 0, so the outer SUMs keep receipts and withdrawals apart.
            cmd.CommandText += "  	, (CASE WHEN TMP01.TRANS_TYPE = '1' THEN TMP01.TRANS_QTY ELSE 0 END) TRANS_QTY_REC "
            cmd.CommandText += "  	, (CASE WHEN TMP01.TRANS_TYPE = '2' THEN TMP01.TRANS_QTY ELSE 0 END) TRANS_QTY_PAY "
            cmd.CommandText += "  	, TMP01.[YEAR] , TMP01.[MONTH]  "
            cmd.CommandText += "  	  "
            cmd.CommandText += "  	FROM  "
            cmd.CommandText += "  		( "
            ' Receipts are typed '1' and withdrawals '2'. UNION merges rows that are identical in
            ' every selected column.
            cmd.CommandText += "  		SELECT 	R1.PCODE, R1.INVDATE TRANS_DATE, R1.REFNO TRANS_NO "
            cmd.CommandText += "  			, R1.VCODE TRANS_CODE, NULL EMPLOYEE, '1' TRANS_TYPE, R1.PPRC TRANS_PRC "
            cmd.CommandText += "  			, R1.PQTY TRANS_QTY , R1.[YEAR] , R1.[MONTH]  "
            cmd.CommandText += "  		FROM PS_RECEIVE R1 "
            cmd.CommandText += "  		WHERE 	R1.[MONTH] = @month "
            cmd.CommandText += "  		AND	R1.[YEAR] = @year "
            ' A bound of '0' leaves that side of the product-code range open. The comparisons are
            ' made on the code as text.
            cmd.CommandText += "  		AND	(R1.PCODE >= @bpcode OR @bpcode = '0') "
            cmd.CommandText += "  		AND	(R1.PCODE <= @epcode OR @epcode = '0') "
            cmd.CommandText += "  		UNION "
            cmd.CommandText += "  		SELECT 	W2.PCODE, W2.ISSUE_DATE TRANS_DATE, W2.REFNO TRANS_NO "
            cmd.CommandText += "  			, W2.GCODE TRANS_CODE, W2.EMPLOYEE EMPLOYEE, '2' TRANS_TYPE, W2.OBJECT_PRC TRANS_PRC "
            cmd.CommandText += "  			, W2.ISSUE_QTY TRANS_QTY, W2.[YEAR] , W2.[MONTH]  "
            cmd.CommandText += "  		FROM PS_WITHDRAW W2 "
            cmd.CommandText += "  		WHERE 	W2.[MONTH] = @month "
            cmd.CommandText += "  		AND	W2.[YEAR] = @year "
            cmd.CommandText += "  		AND	(W2.PCODE >= @bpcode OR @bpcode = '0') "
            cmd.CommandText += "  		AND	(W2.PCODE <= @epcode OR @epcode = '0') "
            cmd.CommandText += "  		) TMP01 "
            ' P.PCODE is NULL for a transaction whose code is not in PS_PRODUCT_CODE, and the
            ' outer WHERE then drops that transaction.
            cmd.CommandText += "  		LEFT JOIN PS_PRODUCT_CODE P ON TMP01.PCODE = P.PCODE "
            cmd.CommandText += "  		LEFT JOIN PS_STOCK_REMAIN ST ON TMP01.PCODE = ST.PCODE AND TMP01.[YEAR] = ST.[YEAR]  "
            cmd.CommandText += "  		LEFT JOIN PS_VENDER V ON TMP01.TRANS_CODE = V.VCODE "
            cmd.CommandText += "  		LEFT JOIN "
            cmd.CommandText += "  		(SELECT E1.PCODE, E1.PNAME TRANS_NAME FROM PS_EMPLOYEE E1 "
            cmd.CommandText += "  		UNION "
            cmd.CommandText += "  		SELECT SUB1.PCODE, SUB1.GNAME TRANS_NAME  FROM PS_SUBCONTRACT SUB1) E ON TMP01.EMPLOYEE = E.PCODE "
            cmd.CommandText += "  ) A "
            cmd.CommandText += "  WHERE A.PCODE IS NOT NULL "
            cmd.CommandText += "  AND A.[MONTH] = @month  AND A.[YEAR] = @year "

            ' BF_TRANS_QTY, YEAR and MONTH are fixed for a product within this filter, so grouping
            ' still yields one row per product. Products with no transaction in the month produce
            ' no row at all.
            cmd.CommandText += "  GROUP BY A.PCODE, A.BF_TRANS_QTY, A.[YEAR], A.[MONTH] " '20/11/2557  A.[MONTH]
            cmd.CommandText += "  ORDER BY A.PCODE "


            ' Blank range boxes become the '0' sentinel. For example, an empty start and an end of
            ' P100 select every code up to P100.
            cmd.Parameters.AddWithValue("@BPCODE", IIf(TbxBPcode.Text = "", "0", TbxBPcode.Text.Trim))
            cmd.Parameters.AddWithValue("@EPCODE", IIf(TbxEPcode.Text = "", "0", TbxEPcode.Text.Trim))
            cmd.Parameters.AddWithValue("@month", TbxMonth.Text.Trim)
            cmd.Parameters.AddWithValue("@year", TbxYear.Text.Trim)

            Dim adapter As SqlDataAdapter = New SqlDataAdapter()
            adapter.SelectCommand = cmd

            DataTable1.Clear()
            ' Fill opens and closes the connection on its own. On an error, the table stays
            ' cleared and the message is shown, but the report step below still runs.
            adapter.Fill(DataTable1)

        Catch ex As Exception
            msgErr(ex.Message)
        End Try

        ReportViewerMini1.ClearReport()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' The report receives the same filter values as the query, including the '0' sentinel
            ' for open bounds.
            ReportViewerMini1.AddParameterWithValue("BPCODE", IIf(TbxBPcode.Text = "", "0", TbxBPcode.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("EPCODE", IIf(TbxEPcode.Text = "", "0", TbxEPcode.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("MONTH", TbxMonth.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYear.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ReportViewerMini1.ClearReport()
    End Sub

    ''' <summary>
    ''' Looks up a code in the union of employees and subcontractors and puts the first matching
    ''' name into the given box. An unknown code clears the box and shows a message.
    ''' </summary>
    Private Sub FINDPNAME(ByVal EMPCODE As String, ByVal inputTextBox As TextEdit)
        Try

            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            Dim dr As SqlDataReader

            cmd.CommandText = ""
            cmd.CommandText += " SELECT E.PCODE, E.PNAME"
            cmd.CommandText += " FROM  "
            cmd.CommandText += " 	(SELECT PCODE, PNAME, GNAME FROM PS_EMPLOYEE "
            cmd.CommandText += " 	 UNION "
            cmd.CommandText += " 	 SELECT PCODE, PNAME, GNAME FROM PS_SUBCONTRACT) E "
            cmd.CommandText += " WHERE E.PCODE = @PCODE "

            cmd.Parameters.AddWithValue("@PCODE", EMPCODE)

            dr = cmd.ExecuteReader

            If dr.Read Then
                inputTextBox.Text = dr("PNAME").ToString
            Else
                inputTextBox.Text = ""
                MsgBox("ไม่พบรหัสพนักงานที่ระบุ")
            End If
            dr.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub TbxMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMonth.Leave
        ' Only the exact texts 1 to 12 set the Thai month name. Any other text, including " 1"
        ' with a space, leaves the previous name in place.
        If TbxMonth.Text <> "" Then
            Select Case TbxMonth.Text
                Case "1"
                    TbxMonthName.Text = "มกราคม"
                Case "2"
                    TbxMonthName.Text = "กุมภาพันธ์"
                Case "3"
                    TbxMonthName.Text = "มีนาคม"
                Case "4"
                    TbxMonthName.Text = "เมษายน"
                Case "5"
                    TbxMonthName.Text = "พฤษภาคม"
                Case "6"
                    TbxMonthName.Text = "มิถุนายน"
                Case "7"
                    TbxMonthName.Text = "กรกฎาคม"
                Case "8"
                    TbxMonthName.Text = "สิงหาคม"
                Case "9"
                    TbxMonthName.Text = "กันยายน"
                Case "10"
                    TbxMonthName.Text = "ตุลาคม"
                Case "11"
                    TbxMonthName.Text = "พฤศจิกายน"
                Case "12"
                    TbxMonthName.Text = "ธันวาคม"
                Case Else

            End Select
        End If

    End Sub

    ''' <summary>
    ''' Writes each searched product's balance as the opening quantity of the following month, so
    ''' that month's search picks it up as its brought-forward quantity.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If TbxMonth.Text = "" Then

            MsgBox("กรุณากรอก [เดือน]")
            TbxMonth.Focus()
            Return
        End If
        If TbxYear.Text = "" Then

            MsgBox("กรุณากรอก [ปีค.ศ.]")
            TbxYear.Focus()
            Return

        End If
        '----- ตรวจสอบการเปิด/ปิดงวดบัญชี -----
        If IsYearMonthLock_Store(TbxYear.Text.Trim & "-" & TbxMonth.Text.Trim & "-01") = True Then
            ' The save is refused here even if the button was enabled, because the button state is
            ' refreshed only when month or year is edited.
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            Exit Sub
        End If

        '----------------------------------------------------------------------------------
        '----- Variable ที่เอาไว้บันทึกค่า Field ของ MONTH ที่ต้องการ Update ยอดคงเหลือ -----
        Dim fldMonth As String = ""
        ' Month N's closing balance goes into month N+1's column. For example, 3 becomes 4 and
        ' selects APR_QTY, and 12 becomes 13 and selects JAN_QTY of the next year.
        Dim WF_MONTH As Double = Val(TbxMonth.Text.Trim) + 1
        If WF_MONTH = 2 Then
            fldMonth = "FEB_QTY"
        ElseIf WF_MONTH = 3 Then
            fldMonth = "MAR_QTY"
        ElseIf WF_MONTH = 4 Then
            fldMonth = "APR_QTY"
        ElseIf WF_MONTH = 5 Then
            fldMonth = "MAY_QTY"
        ElseIf WF_MONTH = 6 Then
            fldMonth = "JUN_QTY"
        ElseIf WF_MONTH = 7 Then
            fldMonth = "JUL_QTY"
        ElseIf WF_MONTH = 8 Then
            fldMonth = "AUG_QTY"
        ElseIf WF_MONTH = 9 Then
            fldMonth = "SEP_QTY"
        ElseIf WF_MONTH = 10 Then
            fldMonth = "OCT_QTY"
        ElseIf WF_MONTH = 11 Then
            fldMonth = "NOV_QTY"
        ElseIf WF_MONTH = 12 Then
            fldMonth = "DEC_QTY"
        ElseIf WF_MONTH = 13 Then
            fldMonth = "JAN_QTY"
        End If
        '----------------------------------------------------------------------------------
        Dim Complete As Boolean = False
        ' Opens inside the Try. Finally closes the connection after either commit or rollback.
        Dim transA As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            transA = sqlconn.BeginTransaction()
            Dim cmd As SqlCommand = sqlconn.CreateCommand()

            cmd.Transaction = transA
            cmd.Connection = sqlconn

            ' The column name is concatenated because SQL parameters cannot name columns. fldMonth
            ' only ever takes one of the fixed names listed above.
            cmd.CommandText = "UPDATE PS_STOCK_REMAIN SET " & fldMonth & " = @P_BAL " & _
                                " , [USER_ID] = @P_USER_ID " & _
                                " WHERE PCODE = @P_PCODE AND YEAR = @YEAR "

            ' The parameters are created once and only their values change per row, so the
            ' statement runs once per product inside the single transaction.
            cmd.Parameters.Add("@P_PCODE", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@P_BAL", SqlDbType.VarChar, 255)
            cmd.Parameters.Add("@YEAR", SqlDbType.VarChar, 255)
            ' The same login user is stamped on every updated row.
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            ' The rows come from the last search, while the target column and year come from the
            ' current text boxes. Those boxes must therefore still hold the searched period.
            For Each r As DataRow In DataTable1.Rows

                cmd.Parameters("@P_PCODE").Value = r("PCODE")
                cmd.Parameters("@P_BAL").Value = r("BAL")

                ' For month 12, the target year is the row's year plus one, so year Y updates
                ' JAN_QTY of year Y+1. For any other month, the row's own year is used.
                cmd.Parameters("@YEAR").Value = IIf((Val(TbxMonth.Text.Trim) + 1).ToString = 13, _
                                    (Val(r("YEAR").ToString) + 1).ToString, r("YEAR"))


                ' An update that matches no PS_STOCK_REMAIN row changes nothing and raises no
                ' error, so missing rows are not created here.
                cmd.ExecuteNonQuery()

            Next

            transA.Commit()

            Complete = True

        Catch ex As Exception
            ' Rollback undoes every row already updated, so the carry-forward is all or nothing.
            ' transA is Nothing only when Open or BeginTransaction failed.
            If transA IsNot Nothing Then transA.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The success message appears only after the commit, once the connection has been closed.
        If Complete = True Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
        End If

    End Sub

    ''' <summary>
    ''' Save is enabled only when both fields are filled, the year has four characters and the
    ''' period is not locked. The lock check runs only when the first three conditions hold.
    ''' </summary>
    Private Sub TbxMonth_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMonth.EditValueChanged

        If TbxMonth.Text.Trim <> "" And TbxYear.Text.Trim <> "" And TbxYear.Text.Trim.Length = 4 Then
            If IsYearMonthLock_Store(TbxYear.Text.Trim & "-" & TbxMonth.Text.Trim & "-01") = True Then
                btnSAVE.Enabled = False
            Else
                btnSAVE.Enabled = True
            End If
        Else
            btnSAVE.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Applies the same rule as the month handler, so editing either box refreshes the save button.
    ''' </summary>
    Private Sub TbxYear_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.EditValueChanged
        If TbxMonth.Text.Trim <> "" And TbxYear.Text.Trim <> "" And TbxYear.Text.Trim.Length = 4 Then
            If IsYearMonthLock_Store(TbxYear.Text.Trim & "-" & TbxMonth.Text.Trim & "-01") = True Then
                btnSAVE.Enabled = False
            Else
                btnSAVE.Enabled = True
            End If
        Else
            btnSAVE.Enabled = False
        End If
    End Sub
End Class
