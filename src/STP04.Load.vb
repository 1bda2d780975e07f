' Runs the withdrawal-entry form for one accounting month and year, all on one shared
' SqlConnection that each query method opens and closes itself. On load it configures three lookup
' text boxes, resets the header and line fields, sets a default date, and shows the highest
' existing reference number for that day. getReceiveData only fills the header fields and
' DataTable1 after checkWithDrawData confirms the reference exists with ISSUE_TYPE '1'. Leaving
' the date box validates the date against generalModule.ACC_MONTH and ACC_YEAR, clears the form,
' and refreshes the last number.
Imports System.Data.SqlClient
Partial Public Class STP04
    Inherits System.Windows.Forms.Form

    Private Sub STP04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the mnuSTP04 item on mainMenu back on when this form closes.
        mainMenu.mnuSTP04.Enabled = True
    End Sub

    Private Sub STP04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ----------Connection-----------------------------------------------------------------------
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        '----------Textbox Search-------------------------------------------------------------------
        TbxEmpCode.InitControlCustom(sqlconn, "PCODE", "", SearchQueryTemplateEMPCODE, CountItemTemplateEMPCODE, GetTopQryTemplateEMPCODE, GetUpQryTemplateEMPCODE, GetLastQryTemplateEMPCODE, GetDownQryTemplateEMPCODE, IsExistQryTemplateEMPCODE)
        TbxMCCode.InitControlCustom(sqlconn, "MCCODE", "", SearchQueryTemplateMCCODE, CountItemTemplateMCCODE, GetTopQryTemplateMCCODE, GetUpQryTemplateMCCODE, GetLastQryTemplateMCCODE, GetDownQryTemplateMCCODE, IsExistQryTemplateMCCODE)
        TbxGCode.InitControlCustom(sqlconn, "GCODE", "", SearchQueryTemplateGCODE, CountItemTemplateGCODE, GetTopQryTemplateGCODE, GetUpQryTemplateGCODE, GetLastQryTemplateGCODE, GetDownQryTemplateGCODE, IsExistQryTemplateGCODE)

        ' clearData runs before the date is set because it rebuilds the date mask for the current
        ' accounting month and year.
        clearData()    'clear ข้อมูลตัวแปร
        clearGData()   'clear ข้อมูล ใน Textbox

        'กำหนดค่าเริ่มต้น 
        TbxSDate.Text = Math.Min(DateTime.Now.Day, DateTime.DaysInMonth(generalModule.ACC_YEAR, generalModule.ACC_MONTH)).ToString("00") & "/" & generalModule.ACC_MONTH.ToString("00") & "/" & generalModule.ACC_YEAR.ToString("0000")
        TbxRefNo.Text = ""
        'หา เลขที่รับ Running สุดท้าย
        getLastNo()
    End Sub
    ''' <summary>
    ''' Resets the header fields, the button states, TEMP_GCODE, STF_TYPE and both data tables,
    ''' leaving the form ready for a new entry.
    ''' </summary>
    Private Sub clearData()
        ' The day part accepts 01–09, 11–19, 21–29, 10, 20, 30 and 31, so 00 and 32 and above are
        ' rejected. The month and year are fixed to the accounting period.
        TbxSDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & generalModule.ACC_MONTH.ToString("00") & "/" & generalModule.ACC_YEAR.ToString("0000")
        TbxEmpCode.Text = ""
        TbxEmpName.Text = ""
        TbxMCCode.Text = ""
        TbxMCName.Text = ""
        TbxJobNo.Text = ""
        TbxGCode.Text = ""
        TbxGName.Text = ""
        ChkSubmakerFlag.Checked = False
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        BtnGUpdate.Visible = False
        btnGAdd.Visible = True
        BtnGDelete.Visible = False
        TEMP_GCODE = ""
        STF_TYPE = ""
        DataTable1.Clear()
        DataTable2.Clear()
    End Sub
    Private Sub clearGData()
        tbxGITEM.Text = ""
        tbxGOBJECT_NO.Text = ""
        tbxGPCODE.Text = ""
        tbxGPNAME.Text = ""
        tbxGPSIZE.Text = ""
        tbxGREMAIN.Text = ""
        tbxGQTY.Text = ""
        tbxGACODE.Text = ""
        tbxGRQTY.Text = ""
        TbxPPRC.Text = ""
    End Sub
    ''' <summary>
    ''' Returns the largest numeric value in the given column, or 0 when the table has no live rows.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        'หา ItemMax ของ Datatable ที่ส่ง 
        Dim ItemMax As Integer = 0
        Dim R As DataRow
        For Each R In DT.Rows
            ' Reading a column of a deleted row throws, so deleted rows must be skipped. For
            ' example, items 1, 2 and 3 with row 3 deleted give 2.
            If R.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' Val reads leading digits and gives 0 for blank or non-numeric text, so such rows
            ' never raise the maximum.
            If ItemMax < Val(R.Item(ItemColName)) Then
                ItemMax = Val(R.Item(ItemColName))
            End If
        Next
        Return ItemMax
    End Function
    ''' <summary>
    ''' Renumbers the live rows as 1, 2, 3 and so on in table order. Writing the number marks each
    ''' live row as Modified.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim R As Integer
        Dim N As Integer = 0
        ' Rows still holds deleted rows until AcceptChanges. They are skipped and not counted, so
        ' if the second of three rows is deleted, the others become 1 and 2.
        For R = 0 To DT.Rows.Count - 1

            If DT.Rows(R).RowState = DataRowState.Deleted Then
                Continue For
            End If

            'reset item index in datatable
            N += 1
            DT.Rows(R).Item(ItemColName) = N
        Next
    End Sub
    Private Sub getLastNo()
        'หา เลขที่ใบเบิกสุดท้าย TbxRefNo.Text = Day.Month.H.run_no
        If TbxSDate.Text.Trim = "" Then
            Exit Sub
        End If
        ' Both splits assume dd/MM/yyyy, which the length and numeric checks in TbxSDate_Leave
        ' enforce before this is called from there.
        Dim SMonth As String = TbxSDate.Text.Split("/")(1)
        Dim SDay As String = TbxSDate.Text.Split("/")(0)
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Descending order on a string column returns the lexically highest REFNO with the
            ' month-day prefix for that year and ISSUE_TYPE '1'.
            cmd.CommandText = "SELECT TOP 1 REFNO FROM PS_WITHDRAW WHERE [YEAR] = @YEAR AND [REFNO] LIKE @P_REFNO " & " AND [ISSUE_TYPE] = '1' " & " ORDER BY [REFNO] DESC "
            cmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
            ' The prefix is month then day. For "05/03/2024" the pattern is "0305%" and @YEAR is
            ' "2024".
            cmd.Parameters.AddWithValue("@P_REFNO", SMonth.PadLeft(2, "0") & SDay.PadLeft(2, "0") & "%")
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                TbxLastNo.Text = dr("REFNO").ToString.Trim
            Else
                ' When no reference exists yet for that day, the field is cleared instead of
                ' keeping the previous day's value.
                TbxLastNo.Text = ""
            End If
            dr.Close()
        Catch exp As Exception
            DateFunction.msgErr(exp.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the reference in TbxRefNo exists for the year and its ISSUE_TYPE is
    ''' '1'. A missing reference, a different type or any exception leaves the result False.
    ''' </summary>
    Private Function checkWithDrawData() As Boolean
        checkWithDrawData = False
        If TbxSDate.Text.Trim = "" Then Exit Function

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "SELECT DISTINCT [REFNO], [ISSUE_TYPE] FROM PS_WITHDRAW WHERE [REFNO] = @P_REFNO AND [YEAR] = @YEAR "
            cmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
            cmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' Only the first row is read, so if a reference carries several issue types, the
            ' result depends on which one the server returns first.
            If dr.Read Then
                If dr("ISSUE_TYPE").ToString <> "1" Then
                    DateFunction.msgErr("เลขที่ใบเบิกนี้ เป็นคนละประเภทกับการทำงาน")
                    checkWithDrawData = False
                Else
                    checkWithDrawData = True
                End If
            Else
                DateFunction.msgErr("ไม่พบเลขที่ใบเบิกที่ระบุ")
                checkWithDrawData = False
            End If
            dr.Close()
        Catch exp As Exception
            MsgBox(exp.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Loads the header fields and then the line items for the reference in TbxRefNo. Nothing is
    ''' loaded unless both the date and the reference are filled in and checkWithDrawData passes.
    ''' </summary>
    Private Sub getReceiveData()
        'หาข้อมูลการเบิก
        If TbxSDate.Text.Trim = "" Then Exit Sub
        If TbxRefNo.Text.Trim = "" Then Exit Sub

        Dim ch As Boolean = False
        ch = checkWithDrawData()
        Dim isHeadDate As Boolean = False

        If ch = True Then
            '---------------------- หา SubContrac
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                ' Each LEFT JOIN looks up the name in two tables merged with UNION, so a code can
                ' match an employee or subcontract entry, a department or subcontract entry, or a
                ' machine or special store. Machines always report STF_TYPE '0'. Style 103 formats
                ' UPDATE_DATE as dd/mm/yyyy.
                cmd.CommandText = " SELECT DISTINCT W.[REFNO] " & _
                    "   , W.[EMPLOYEE]" & _
                    ", E.PNAME EMP_NAME" & _
                    ", W.GCODE, D.GNAME" & _
                    ", W.MCCODE, M.MCNAME" & _
                    ", W.JOB_NO " & _
                    "   , W.SUBMAKER_FLAG" & _
                    ", W.ISSUE_TYPE, M.STF_TYPE" & _
                    ", W.USER_ID, CONVERT(varchar(10), W.UPDATE_DATE, 103)  UPDATE_DATE " & _
                    " FROM PS_WITHDRAW W LEFT JOIN " & _
                    " 	(SELECT PCODE, PNAME FROM PS_EMPLOYEE " & _
                    " 	UNION " & _
                    " 	SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON W.EMPLOYEE = E.PCODE " & _
                    " 	LEFT JOIN " & _
                    " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                    " 	UNION " & _
                    " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON W.GCODE = D.GCODE " & _
                    " 	LEFT JOIN " & _
                    " 	(SELECT MCCODE, MCNAME, '0' STF_TYPE FROM PS_MACHINE " & _
                    " 	UNION " & _
                    " 	SELECT STF_CODE MCCODE, STF_NAME MCNAME, STF_TYPE FROM PS_SPECIAL_STORE) M ON W.MCCODE = M.MCCODE	" & _
                    "   WHERE W.[REFNO] = @P_REFNO  " & _
                    " AND W.[YEAR] = @YEAR "

                cmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                cmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                Dim dr As SqlDataReader = cmd.ExecuteReader

                ' If no header row comes back, isHeadDate stays False, the line query is skipped
                ' and the header fields are left as they were.
                If dr.Read Then
                    If dr("ISSUE_TYPE").ToString.Trim = "1" Then
                        TbxEmpCode.Text = dr("EMPLOYEE").ToString.Trim
                        TbxEmpName.Text = dr("EMP_NAME").ToString.Trim
                        TbxGCode.Text = dr("GCODE").ToString.Trim
                        TbxGName.Text = dr("GNAME").ToString.Trim
                        TbxMCCode.Text = dr("MCCODE").ToString.Trim
                        TbxMCName.Text = dr("MCNAME").ToString.Trim
                        TbxJobNo.Text = dr("JOB_NO").ToString.Trim
                        ' Only the value "*" checks the box. Any other value, including blank or
                        ' NULL, leaves it unchecked.
                        ChkSubmakerFlag.Checked = IIf(dr("SUBMAKER_FLAG").ToString.Trim = "*", True, False)
                        tbxUSER_ID.Text = dr("USER_ID").ToString
                        tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
                        STF_TYPE = dr("STF_TYPE").ToString.Trim
                        isHeadDate = True
                    Else
                        DateFunction.msgErr("เลขที่ใบเบิกนี้เป็นคนละประเภทกับการทำงาน")
                        TbxRefNo.Text = ""
                        TbxRefNo.Focus()
                        isHeadDate = False
                    End If
                End If
                dr.Close()
            Catch exp As Exception
                MsgBox(exp.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The line query runs on a separate open of the connection, only after the header was
            ' accepted.
            If isHeadDate = True Then
                Try
                    sqlconn.Open()
                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    ' Each line's OBJECT_NO is split into the receive record's year, REFNO and
                    ' ITEM, and the split depends on dbo.IS_CHAR. The two-digit year part plus
                    ' 2500 minus 543 gives the YEAR, so "67" maps to 2024. RQTY adds this line's
                    ' issued quantity back to the remaining stock.
                    cmd.CommandText = " SELECT W.RECORD_NUMBER RECORD_NO, W.ITEM,W.OBJECT_NO, W.PCODE, R.PNAME, R.PSIZE, R.REMAIN_QTY " & _
                     " , CONVERT(decimal(19,2), W.ISSUE_QTY) ISSUE_QTY, W.ISSUE_ACODE " & _
                     " , (R.REMAIN_QTY + W.ISSUE_QTY) [RQTY], isnull(W.OBJECT_PRC,0) PPRC " & _
                     " FROM PS_WITHDRAW W LEFT JOIN PS_RECEIVE R ON " & _
                     "  	R.[YEAR] = CONVERT(INT,(CASE WHEN dbo.IS_CHAR(W.OBJECT_NO) = '0' THEN SUBSTRING(W.OBJECT_NO, 1,2) ELSE SUBSTRING(W.OBJECT_NO, 2,2) END))+2500-543 " & _
                     " 	AND R.[REFNO] = (CASE WHEN dbo.IS_CHAR(W.[OBJECT_NO]) = '1' THEN SUBSTRING(W.[OBJECT_NO], 1,1) END)+(CASE WHEN dbo.IS_CHAR(W.OBJECT_NO) = '0' THEN SUBSTRING(W.OBJECT_NO, 3,7) ELSE SUBSTRING(W.OBJECT_NO, 4,7) END) " & _
                     " 	AND R.[ITEM] = (CASE WHEN dbo.IS_CHAR(W.OBJECT_NO) = '0' THEN (CASE WHEN SUBSTRING(W.OBJECT_NO, 11,1) = '0' THEN SUBSTRING(W.OBJECT_NO, 12,1) ELSE SUBSTRING(W.OBJECT_NO, 11,2) END) ELSE SUBSTRING(W.OBJECT_NO, 12,1) END) " & _
                     " WHERE W.[REFNO] = @P_REFNO " & _
                     " AND W.[YEAR] = @YEAR " & _
                     " ORDER BY W.OBJECT_NO " & _
                     " "
                    cmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    cmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))

                    Dim da As New SqlDataAdapter
                    da.SelectCommand = cmd
                    Dim R As DataRow
                    ' Clearing first stops Fill from merging these rows with lines left from an
                    ' earlier reference.
                    DataTable1.Clear()
                    da.Fill(DataTable1)
                    If DataTable1.Rows.Count > 0 Then
                        Dim ItemCounter As Integer = 0
                        For Each R In DataTable1.Rows
                            ' Only rows with a blank ITEM are numbered, counting from 1 in
                            ' OBJECT_NO order, regardless of the ITEM values on the other rows.
                            If R("ITEM").ToString = "" Then
                                ItemCounter += 1
                                R("ITEM") = ItemCounter
                            End If
                        Next
                    End If

                Catch exp As Exception
                    MsgBox(exp.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If

    End Sub

    Private Sub TbxSDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSDate.Leave
        If TbxSDate.Text.Trim = "" Then
            clearData()    'clear ข้อมูลตัวแปร
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            Exit Sub
        End If
        ' Anything that is not exactly 10 characters, or has non-numeric day, month or year parts,
        ' is rejected here. This keeps the Substring calls below and in the query methods in
        ' range.
        If TbxSDate.Text.Trim.Length = 0 Then
            clearData()    'clear ข้อมูลตัวแปร
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            Exit Sub
        ElseIf TbxSDate.Text.Trim.Length <> 10 Then
            clearData()    'clear ข้อมูลตัวแปร
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        ElseIf Not (IsNumeric(TbxSDate.Text.Trim.Substring(0, 2)) And IsNumeric(TbxSDate.Text.Trim.Substring(3, 2)) And IsNumeric(TbxSDate.Text.Trim.Substring(6, 4))) Then
            clearData()    'clear ข้อมูลตัวแปร
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        End If


        Dim Month, Year As Integer
        ' The numeric text is converted implicitly to Integer. The earlier IsNumeric check keeps
        ' this conversion from failing.
        Month = TbxSDate.Text.Trim.Substring(3, 2)
        Year = TbxSDate.Text.Trim.Substring(6, 4)
        If Month <> generalModule.ACC_MONTH Then
            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
            ' On a period mismatch only the date is blanked. The other fields and tables are left
            ' untouched until the next leave of the date box clears them.
            TbxSDate.Text = ""
            Exit Sub
        End If
        If Year <> generalModule.ACC_YEAR Then
            MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
            TbxSDate.Text = ""
            Exit Sub
        End If
        'clear ข้อมูลตัวแปร
        clearData()
        clearGData()
        DataTable1.Clear()
        DataTable2.Clear()
        tbxGOBJECT_NO.Enabled = True

        ' The last reference number is recomputed for the newly accepted day.
        getLastNo()
    End Sub
End Class
