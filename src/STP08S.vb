' A Windows Forms screen that looks up a personal item in PS_PERSON_STUFF by its object number and
' then either records the item's return to the store (rdoType index 0) or cancels an earlier
' return (index 1). Leaving TbxOBJECT_NO runs getData, which picks the SQL for the current mode,
' checks the row against the mode's rules, fills the fields and enables btnSAVE only when the
' action is allowed. btnSAVE_Click sends the form values to STP08S_PROC001 or STP08S_PROC002
' inside one transaction. The SQL lookups and the save share the single connection in sqlconn, and
' each opens it and closes it again in a Finally block.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class STP08S

    ''' <summary>
    ''' One connection shared by every handler on the form; it stays closed between operations, so
    ''' each method must Open it and Close it in a Finally block, or the next Open fails because the
    ''' connection is still open.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' Turns the mnuSTP08S item on mainMenu back on when this form closes.
    ''' </summary>
    Private Sub STP08S_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP08S.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the connection string from Configuration before any query can run, then blanks the
    ''' fields and selects mode 0.
    ''' </summary>
    Private Sub STP08S_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString)
        Call clearData()
        Me.TbxSDate.Text = ""
        Me.TbxOBJECT_NO.Text = ""
        Me.TbxRETURN_DATE.Text = ""
        ' Changing the selection can raise rdoType_SelectedIndexChanged, but TbxOBJECT_NO was just
        ' emptied, so that handler does no lookup here.
        Me.rdoType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Resets the detail fields and disables Save, so the user must run a successful lookup before
    ''' saving. TbxSDate, TbxOBJECT_NO and TbxRETURN_DATE are left alone, so the working date and
    ''' the object number survive a reset.
    ''' </summary>
    Private Sub clearData()
        Me.TbxISSUE_DATE.Text = ""
        Me.TbxISSUE_NO.Text = ""
        Me.TbxEMP_CODE.Text = ""
        Me.TbxEMP_NAME.Text = ""
        Me.TbxGCODE.Text = ""
        Me.TbxGNAME.Text = ""
        Me.chkSEC_FLAG.Checked = False
        Me.TbxPCODE.Text = ""
        Me.TbxOBJECT_NAME.Text = ""
        Me.TbxOBJECT_SIZE.Text = ""
        Me.TbxCURRENT_PRC.Text = ""
        Me.TbxRemark.Text = ""
        Me.TbxSerialNo.Text = ""
        Me.ChkDAMAGE_FLAG.Checked = False
        Me.ChkLOSS_FLAG.Checked = False
        Me.tbxUPDATE_DATE.Text = ""
        Me.tbxUSER_ID.Text = ""
        Me.btnSAVE.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up the object number in TbxOBJECT_NO using the query for the current rdoType mode,
    ''' then applies that mode's rules to decide whether Save is allowed. If rdoType is neither 0
    ''' nor 1, sqlStr stays empty and the command fails, which the Catch reports.
    ''' </summary>
    Private Sub getData()
        Dim sqlStr As String = ""
        If Me.rdoType.SelectedIndex = 0 Then
            ' Return mode reads the item's own issue fields. CONVERT style 103 gives dates as
            ' dd/mm/yyyy text. RETURN_DATE_CHK is 'Y' only when a return date exists and RETURN_BY
            ' does not differ from EMPLOYEE. If RETURN_BY is NULL, the <> test is unknown rather
            ' than true, so the inner CASE falls through to 'Y'. Each *_CHK column turns a NULL
            ' flag into 'N' and any other value into 'Y'.
            sqlStr = " SELECT ST.OBJECT_NO, CONVERT(VARCHAR(10),ST.RETURN_DATE,103) RETURN_DATE, CONVERT(VARCHAR(10),ST.ISSUE_DATE,103) ISSUE_DATE  " _
            & " , ST.ISSUE_NO, ST.EMPLOYEE, E.PNAME EMP_NAME, ST.GCODE, D.GNAME  " _
            & " , ST.SEC_FLAG, ST.PCODE, ST.[OBJECT_NAME], ST.[OBJECT_SIZE], ST.[CURRENT_PRC]  " _
            & " , ST.DAMAGE_FLAG, ST.LOSS_FLAG  " _
            & " , CASE WHEN ST.DAMAGE_FLAG IS NULL THEN 'N' ELSE 'Y' END DAMAGE_CHK  " _
            & " , CASE WHEN ST.LOSS_FLAG IS NULL THEN 'N' ELSE 'Y' END LOSS_CHK  " _
            & " , CASE WHEN ST.RETURN_DATE IS NULL THEN 'N' ELSE   " _
            & "     CASE WHEN ST.RETURN_BY  <> ST.EMPLOYEE THEN 'N' ELSE 'Y' END  " _
            & "     END RETURN_DATE_CHK, ST.REMARK, ST.SERIAL_NO  " _
            & ", ST.RETURN_BY  " _
            & " FROM PS_PERSON_STUFF ST LEFT JOIN " _
            & "    (SELECT PCODE, PNAME FROM PS_EMPLOYEE " _
            & "           UNION " _
            & "           SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON ST.EMPLOYEE = E.PCODE " _
            & "           LEFT JOIN " _
            & "           (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
            & "           UNION " _
            & "           SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON ST.GCODE = D.GCODE  " _
            & " WHERE ST.[OBJECT_NO] = @P_OBJECT_NO  "
        ElseIf Me.rdoType.SelectedIndex = 1 Then
            ' Cancel mode takes the issue fields from the PS_WITHDRAW row with the largest REFNO
            ' among ISSUE_TYPE '4' rows for this object. With no such row, the LEFT JOIN leaves
            ' those columns NULL and the text boxes show them as empty. RETURN_DATE is shown only
            ' when the return was made by the same person as EMPLOYEE; otherwise it is NULL.
            sqlStr = " SELECT ST.OBJECT_NO " _
            & " , CASE WHEN ST.RETURN_DATE IS NULL THEN NULL ELSE  " _
            & "     CASE WHEN ST.RETURN_BY  <> ST.EMPLOYEE THEN NULL ELSE CONVERT(VARCHAR(10),ST.RETURN_DATE,103) END  " _
            & "     END RETURN_DATE " _
            & " , CONVERT(VARCHAR(10),W.ISSUE_DATE,103) ISSUE_DATE  " _
            & " , W.REFNO, W.ISSUE_NO, W.EMPLOYEE, E.PNAME EMP_NAME, W.GCODE, D.GNAME  " _
            & " , ST.SEC_FLAG, ST.PCODE, ST.[OBJECT_NAME], ST.[OBJECT_SIZE], ST.[CURRENT_PRC]  " _
            & " , ST.DAMAGE_FLAG, ST.LOSS_FLAG  " _
            & " , CASE WHEN ST.DAMAGE_FLAG IS NULL THEN 'N' ELSE 'Y' END DAMAGE_CHK  " _
            & " , CASE WHEN ST.LOSS_FLAG IS NULL THEN 'N' ELSE 'Y' END LOSS_CHK  " _
            & " , CASE WHEN ST.RETURN_DATE IS NULL THEN 'N' ELSE  " _
            & "     CASE WHEN ST.RETURN_BY  <> ST.EMPLOYEE THEN 'N' ELSE 'Y' END  " _
            & "     END RETURN_DATE_CHK, ST.REMARK, ST.SERIAL_NO  " _
            & " FROM PS_PERSON_STUFF ST LEFT JOIN PS_WITHDRAW W ON ST.OBJECT_NO = W.OBJECT_NO   " _
            & "     AND W.REFNO =(select max(REFNO) from PS_WITHDRAW WHERE ISSUE_TYPE = '4' AND OBJECT_NO = @P_OBJECT_NO)  " _
            & " LEFT JOIN  " _
            & "     (SELECT PCODE, PNAME FROM PS_EMPLOYEE " _
            & "           UNION " _
            & "           SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON W.EMPLOYEE = E.PCODE " _
            & "           LEFT JOIN " _
            & "           (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
            & "           UNION " _
            & "           SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON W.GCODE = D.GCODE  " _
            & " WHERE ST.[OBJECT_NO] = @P_OBJECT_NO  "
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = sqlStr
            ' The object number is trimmed and passed as a parameter; the cancel query uses the
            ' same parameter twice, in the subquery and in the WHERE.
            cmd.Parameters.AddWithValue("@P_OBJECT_NO", Me.TbxOBJECT_NO.Text.Trim)
            Dim rd As SqlDataReader
            rd = cmd.ExecuteReader
            ' Only the first row is read. The UNIONs remove identical code/name pairs, but a code
            ' listed with different names in two tables would give extra rows, and those are
            ' ignored.
            If rd.Read Then
                If Me.rdoType.SelectedIndex = 0 Then
                    ' The return-mode checks run in order and the first match wins. GCODE 1300
                    ' with RETURN_DATE_CHK 'N' is refused. For any other GCODE, a row already
                    ' marked returned, damaged or lost is refused. Example: GCODE 1300 with
                    ' RETURN_DATE_CHK 'Y' matches none of these branches and reaches the Else,
                    ' which fills the form.
                    If rd("GCODE").ToString.Trim = "1300" And rd("RETURN_DATE_CHK").ToString.Trim = "N" Then
                        DateFunction.msgErr("ของใช้ส่วนตัวนี้ ยังอยู่ใน STORE คืนไม่ได้")
                        Me.btnSAVE.Enabled = False
                    ElseIf rd("GCODE").ToString.Trim <> "1300" And rd("RETURN_DATE_CHK").ToString.Trim = "Y" Then
                        DateFunction.msgErr("เลขที่นี้ได้คืนของเรียบร้อยแล้ว")
                        Me.btnSAVE.Enabled = False
                    ElseIf rd("GCODE").ToString.Trim <> "1300" And rd("DAMAGE_CHK").ToString.Trim = "Y" Then
                        DateFunction.msgErr("เลขที่นี้ได้คืนของเรียบร้อยแล้ว")
                        Me.btnSAVE.Enabled = False
                    ElseIf rd("GCODE").ToString.Trim <> "1300" And rd("LOSS_CHK").ToString.Trim = "Y" Then
                        DateFunction.msgErr("เลขที่นี้ได้คืนของเรียบร้อยแล้ว")
                        Me.btnSAVE.Enabled = False
                    Else
                        ' This value is overwritten by TbxSDate after the Try block in mode 0, so
                        ' the return date typed earlier takes precedence over the stored one.
                        Me.TbxRETURN_DATE.Text = rd("RETURN_DATE").ToString
                        Me.TbxISSUE_DATE.Text = rd("ISSUE_DATE").ToString
                        Me.TbxISSUE_NO.Text = rd("ISSUE_NO").ToString
                        Me.TbxEMP_CODE.Text = rd("EMPLOYEE").ToString
                        Me.TbxEMP_NAME.Text = rd("EMP_NAME").ToString
                        Me.TbxGCODE.Text = rd("GCODE").ToString
                        Me.TbxGNAME.Text = rd("GNAME").ToString
                        ' A flag column counts as set only when its trimmed text is "*"; NULL
                        ' becomes "" through ToString and leaves the box unchecked.
                        Me.chkSEC_FLAG.Checked = IIf(rd("SEC_FLAG").ToString.Trim = "*", True, False)
                        Me.TbxPCODE.Text = rd("PCODE").ToString
                        Me.TbxOBJECT_NAME.Text = rd("OBJECT_NAME").ToString
                        Me.TbxOBJECT_SIZE.Text = rd("OBJECT_SIZE").ToString
                        Me.TbxCURRENT_PRC.Text = rd("CURRENT_PRC").ToString
                        Me.ChkDAMAGE_FLAG.Checked = IIf(rd("DAMAGE_FLAG").ToString.Trim = "*", True, False)
                        Me.ChkLOSS_FLAG.Checked = IIf(rd("LOSS_FLAG").ToString.Trim = "*", True, False)
                        Me.TbxRemark.Text = rd("REMARK").ToString
                        Me.TbxSerialNo.Text = rd("SERIAL_NO").ToString
                        ' Save becomes usable only on this path or the matching cancel-mode path,
                        ' and the button caption is set to match the mode.
                        Me.btnSAVE.Enabled = True
                        Me.btnSAVE.Text = "คืนวัสดุ"
                    End If
                ElseIf Me.rdoType.SelectedIndex = 1 Then
                    ' Cancelling is allowed only for a recorded return made by the issued employee
                    ' (RETURN_DATE_CHK 'Y'); any other row shows an error and keeps Save disabled.
                    If rd("RETURN_DATE_CHK").ToString.Trim = "Y" Then
                        Me.TbxRETURN_DATE.Text = rd("RETURN_DATE").ToString
                        Me.TbxISSUE_DATE.Text = rd("ISSUE_DATE").ToString
                        Me.TbxISSUE_NO.Text = rd("ISSUE_NO").ToString
                        Me.TbxEMP_CODE.Text = rd("EMPLOYEE").ToString
                        Me.TbxEMP_NAME.Text = rd("EMP_NAME").ToString
                        Me.TbxGCODE.Text = rd("GCODE").ToString
                        Me.TbxGNAME.Text = rd("GNAME").ToString
                        Me.chkSEC_FLAG.Checked = IIf(rd("SEC_FLAG").ToString.Trim = "*", True, False)
                        Me.TbxPCODE.Text = rd("PCODE").ToString
                        Me.TbxOBJECT_NAME.Text = rd("OBJECT_NAME").ToString
                        Me.TbxOBJECT_SIZE.Text = rd("OBJECT_SIZE").ToString
                        Me.TbxCURRENT_PRC.Text = rd("CURRENT_PRC").ToString
                        Me.ChkDAMAGE_FLAG.Checked = IIf(rd("DAMAGE_FLAG").ToString.Trim = "*", True, False)
                        Me.ChkLOSS_FLAG.Checked = IIf(rd("LOSS_FLAG").ToString.Trim = "*", True, False)
                        Me.TbxRemark.Text = rd("REMARK").ToString
                        Me.TbxSerialNo.Text = rd("SERIAL_NO").ToString
                        Me.btnSAVE.Enabled = True
                        Me.btnSAVE.Text = "ยกเลิกการคืนวัสดุ"
                    Else
                        DateFunction.msgErr("ของใช้ส่วนตัวนี้ยังไม่ได้คืนเข้า STORE ไม่สามารถยกเลิกการคืนได้")
                        Me.btnSAVE.Enabled = False
                    End If
                End If
            Else
                ' No row means the object number does not exist in PS_PERSON_STUFF.
                DateFunction.msgErr("ไม่มีเลขที่วัสดุนี้ ")
                Me.btnSAVE.Enabled = False
            End If
            ' The reader is closed only on success; on an exception the Finally still closes the
            ' connection, which also releases the reader.
            rd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' This runs even when the lookup failed or raised an error, so in return mode
        ' TbxRETURN_DATE always ends up holding the trimmed TbxSDate text.
        If Me.rdoType.SelectedIndex = 0 Then
            Me.TbxRETURN_DATE.Text = Me.TbxSDate.Text.Trim
        End If
    End Sub

    ''' <summary>
    ''' Checks the working date typed in TbxSDate. It must be 10 characters with numeric day, month
    ''' and year parts, and its month and year must equal ACC_MONTH and ACC_YEAR. Only then is it
    ''' copied into TbxRETURN_DATE.
    ''' </summary>
    Private Sub TbxSDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSDate.Leave
        If Me.TbxSDate.Text.Trim = "" Then
            Call clearData()
            Exit Sub
        End If
        If Me.TbxSDate.Text.Trim.Length = 0 Then
            Call clearData()
            Exit Sub
        End If
        ' The length check comes before the Substring calls, because Substring(6, 4) on text
        ' shorter than 10 characters would throw.
        If Me.TbxSDate.Text.Trim.Length <> 10 Then
            Call clearData()
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        End If
        ' Characters 0-1, 3-4 and 6-9 must each be numeric; the separators at positions 2 and 5
        ' are not checked. IsNumeric also accepts text such as " 1", so the later CInt calls
        ' depend on this check.
        If Not (IsNumeric(Me.TbxSDate.Text.Trim.Substring(0, 2)) And IsNumeric(Me.TbxSDate.Text.Trim.Substring(3, 2)) And IsNumeric(Me.TbxSDate.Text.Trim.Substring(6, 4))) Then
            Call clearData()
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        End If
        Dim inM As Integer = CInt(Me.TbxSDate.Text.Trim.Substring(3, 2))
        Dim inY As Integer = CInt(Me.TbxSDate.Text.Trim.Substring(6, 4))
        ' A month or year mismatch empties TbxSDate but, unlike the format errors, does not call
        ' clearData, so a loaded item stays on screen.
        If (inM <> ACC_MONTH) Then
            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
            Me.TbxSDate.Text = ""
            Exit Sub
        End If
        If (inY <> ACC_YEAR) Then
            MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
            Me.TbxSDate.Text = ""
            Exit Sub
        End If
        ' The date is copied before clearData runs, and clearData does not touch TbxRETURN_DATE,
        ' so the copy survives while the item details are wiped.
        Me.TbxRETURN_DATE.Text = Me.TbxSDate.Text
        Call clearData()

    End Sub

    ''' <summary>
    ''' Each time focus leaves the object number, the earlier item is wiped before getData runs, so
    ''' fields from one item are never mixed with another.
    ''' </summary>
    Private Sub tbxOBJECT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOBJECT_NO.Leave
        If Me.TbxOBJECT_NO.Text.Trim = "" Then
            Call clearData()
        Else
            Call clearData()
            Call getData()
        End If

    End Sub

    ''' <summary>
    ''' Checks the employee code against the union of PS_EMPLOYEE and PS_SUBCONTRACT. It refuses
    ''' codes that have a non-NULL CANCEL_FLAG and otherwise fills the name and group fields. The
    ''' connection is opened before the Try, so a failure to open is not caught by this handler.
    ''' </summary>
    Private Sub TbxEmp_Code_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEMP_CODE.Leave
        If Me.TbxEMP_CODE.Text.Trim <> "" Then
            sqlconn.Open()
            Dim strSQLString As String = ""
            Try
                ' EMP_EXIST and SUB_EXIST are 'Y' when the code has a non-NULL CANCEL_FLAG in that
                ' table. The group name is LEFT JOINed, so an unknown GCODE still returns the
                ' person with an empty GNAME.
                strSQLString = " SELECT E.PNAME, E.CANCEL_FLAG " _
                & " , CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " _
                & " , CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " _
                & " , E.GCODE, D.GNAME " _
                & " FROM " _
                & "	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " _
                & " 	UNION " _
                & " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " _
                & " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " _
                & " 	UNION  " _
                & " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " _
                & " WHERE E.PCODE = @P_EMP_CODE "
                Dim cmd As SqlCommand
                cmd = sqlconn.CreateCommand
                cmd.CommandText = strSQLString
                cmd.Parameters.AddWithValue("@P_EMP_CODE", Me.TbxEMP_CODE.Text.Trim)
                Dim rdd As SqlDataReader
                rdd = cmd.ExecuteReader
                If rdd.Read Then
                    ' The employee table is checked first. A code cancelled in both tables
                    ' therefore shows the employee message.
                    If rdd("EMP_EXIST").ToString = "Y" Then
                        Me.TbxEMP_CODE.Text = ""
                        Me.TbxEMP_NAME.Text = ""
                        Me.TbxEMP_CODE.Focus()
                        MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                    ElseIf rdd("SUB_EXIST").ToString = "Y" Then
                        Me.TbxEMP_CODE.Text = ""
                        Me.TbxEMP_NAME.Text = ""
                        Me.TbxEMP_CODE.Focus()
                        MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    Else
                        ' GCODE and GNAME come from the person's own record and replace whatever
                        ' group the item lookup had loaded.
                        Me.TbxEMP_NAME.Text = rdd("PNAME").ToString
                        Me.TbxGCODE.Text = rdd("GCODE").ToString
                        Me.TbxGNAME.Text = rdd("GNAME").ToString
                    End If
                Else
                    ' An unknown code empties both employee boxes and moves focus back to the code
                    ' box so it can be typed again.
                    Me.TbxEMP_CODE.Text = ""
                    Me.TbxEMP_NAME.Text = ""
                    Me.TbxEMP_CODE.Focus()
                    DateFunction.msgErr("ไม่พบรหัสพนักงานที่ระบุ")
                End If
                rdd.Close()
            Catch ex As Exception
                DateFunction.msgErr(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        Else
            Me.TbxEMP_NAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checks the group code against PS_DEPARTMENT and PS_SUBCONTRACT. It refuses a group with a
    ''' non-NULL CANCEL_FLAG in either table and otherwise shows the group name. An unknown code
    ''' clears only the name, and the code box keeps what was typed.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCODE.Leave
        If Me.TbxGCODE.Text.Trim <> "" Then
            sqlconn.Open()
            Dim strSQLString As String = ""
            Try
                ' D_EXIST and SUB_EXIST are 'Y' when the group code has a non-NULL CANCEL_FLAG in
                ' that table, so either table can block a code.
                strSQLString = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " _
                & " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " _
                & " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " _
                & " FROM " _
                & "	 (SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " _
                & " 	UNION  " _
                & " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " _
                & " WHERE D.GCODE = @P_GCODE "
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = strSQLString
                cmd.Parameters.AddWithValue("@P_GCODE", Me.TbxGCODE.Text.Trim)
                Dim rdd As SqlDataReader = cmd.ExecuteReader

                If rdd.Read Then
                    If rdd("D_EXIST").ToString.Trim = "Y" Then
                        DateFunction.msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                        Me.TbxGNAME.Text = ""
                        Me.TbxGCODE.Text = ""
                        Me.TbxGCODE.Focus()
                    ElseIf rdd("SUB_EXIST").ToString.Trim = "Y" Then
                        DateFunction.msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                        Me.TbxGNAME.Text = ""
                        Me.TbxGCODE.Text = ""

                        Me.TbxGCODE.Focus()
                    Else
                        Me.TbxGNAME.Text = rdd("GNAME").ToString.Trim
                    End If
                Else
                    DateFunction.msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                    Me.TbxGNAME.Text = ""
                End If
                rdd.Close()
            Catch ex As Exception
                DateFunction.msgErr(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        Else
            Me.TbxGNAME.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Saves the current mode's action in one transaction. A return date is required, and it may
    ''' not be earlier than the issue date. Return mode calls STP08S_PROC001 and cancel mode calls
    ''' STP08S_PROC002.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' An empty return date ends the click without any message.
        If Me.TbxRETURN_DATE.Text.Trim = "" Then
            Exit Sub
        End If

        ' The date order is compared only when both dates are present; in cancel mode the issue
        ' date may be empty when no PS_WITHDRAW row matched, and then the check is skipped.
        If Me.TbxRETURN_DATE.Text <> "" And Me.TbxISSUE_DATE.Text <> "" Then
            Dim dtISSUE_DATE, dtRETURN_DATE As DateTime
            ' Both texts go through DateFunction.ThDate2DBDate and are parsed with en-US culture,
            ' so the comparison uses real dates rather than dd/mm/yyyy strings. Text that cannot
            ' be parsed throws here, before the Try.
            dtRETURN_DATE = DateTime.Parse(DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text), New CultureInfo("en-US"))
            dtISSUE_DATE = DateTime.Parse(DateFunction.ThDate2DBDate(Me.TbxISSUE_DATE.Text), New CultureInfo("en-US"))
            If dtRETURN_DATE < dtISSUE_DATE Then
                MessageBox.Show("วันที่เบิก ห้ามน้อยกว่า วันที่คืน", "Error!!!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.TbxRETURN_DATE.Focus()
                Exit Sub
            End If
        End If

        ' isOK is set only after Commit, so the success message appears only when the whole
        ' transaction succeeded.
        Dim isOK As Boolean = False
        Dim trans As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            ' Every command below must have this transaction set, because SqlClient rejects a
            ' command without it on a connection with an open transaction.
            trans = sqlconn.BeginTransaction
            ' In return mode all three branches call STP08S_PROC001. A damaged or lost item passes
            ' its issue number and uses the return date as @P_ISSUE_DATE. A plain return passes
            ' NULL for both. The two check boxes can never both be ticked, because their
            ' CheckedChanged handlers clear each other.
            If Me.rdoType.SelectedIndex = 0 Then
                If Me.ChkDAMAGE_FLAG.Checked Then
                    Dim cmdInsert As SqlCommand = sqlconn.CreateCommand
                    cmdInsert.Transaction = trans
                    cmdInsert.Connection = sqlconn
                    cmdInsert.CommandType = CommandType.StoredProcedure
                    cmdInsert.CommandText = "[STP08S_PROC001]"
                    cmdInsert.Parameters.AddWithValue("@P_OBJECT_NO", Me.TbxOBJECT_NO.Text.Trim)
                    ' IIf evaluates both of its arms and returns Object, so AddWithValue sees
                    ' either DBNull or the trimmed string. An empty box is sent as NULL.
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_NO", IIf(Me.TbxISSUE_NO.Text = "", System.DBNull.Value, Me.TbxISSUE_NO.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_EMPLOYEE", IIf(Me.TbxEMP_CODE.Text = "", System.DBNull.Value, Me.TbxEMP_CODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_GCODE", IIf(Me.TbxGCODE.Text = "", System.DBNull.Value, Me.TbxGCODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_DAMAGE_FLAG", IIf(Me.ChkDAMAGE_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_LOSS_FLAG", IIf(Me.ChkLOSS_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_RETURN_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_remark", IIf(Me.TbxRemark.Text = "", System.DBNull.Value, Me.TbxRemark.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_serial_no", IIf(Me.TbxSerialNo.Text = "", System.DBNull.Value, Me.TbxSerialNo.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    cmdInsert.ExecuteNonQuery()
                ElseIf Me.ChkLOSS_FLAG.Checked Then
                    Dim cmdInsert As SqlCommand = sqlconn.CreateCommand
                    cmdInsert.Transaction = trans
                    cmdInsert.Connection = sqlconn
                    cmdInsert.CommandType = CommandType.StoredProcedure
                    cmdInsert.CommandText = "[STP08S_PROC001]"
                    cmdInsert.Parameters.AddWithValue("@P_OBJECT_NO", Me.TbxOBJECT_NO.Text.Trim)
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_NO", IIf(Me.TbxISSUE_NO.Text = "", System.DBNull.Value, Me.TbxISSUE_NO.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_EMPLOYEE", IIf(Me.TbxEMP_CODE.Text = "", System.DBNull.Value, Me.TbxEMP_CODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_GCODE", IIf(Me.TbxGCODE.Text = "", System.DBNull.Value, Me.TbxGCODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_DAMAGE_FLAG", IIf(Me.ChkDAMAGE_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_LOSS_FLAG", IIf(Me.ChkLOSS_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_RETURN_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_remark", IIf(Me.TbxRemark.Text = "", System.DBNull.Value, Me.TbxRemark.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_serial_no", IIf(Me.TbxSerialNo.Text = "", System.DBNull.Value, Me.TbxSerialNo.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    cmdInsert.ExecuteNonQuery()
                Else
                    Dim cmdInsert As SqlCommand = sqlconn.CreateCommand
                    cmdInsert.Transaction = trans
                    cmdInsert.Connection = sqlconn
                    cmdInsert.CommandType = CommandType.StoredProcedure
                    cmdInsert.CommandText = "[STP08S_PROC001]"
                    cmdInsert.Parameters.AddWithValue("@P_OBJECT_NO", Me.TbxOBJECT_NO.Text.Trim)
                    ' In a plain return, the issue number and issue date are sent as NULL whatever
                    ' the form shows.
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_NO", System.DBNull.Value)
                    cmdInsert.Parameters.AddWithValue("@P_ISSUE_DATE", System.DBNull.Value)
                    cmdInsert.Parameters.AddWithValue("@P_EMPLOYEE", IIf(Me.TbxEMP_CODE.Text = "", System.DBNull.Value, Me.TbxEMP_CODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_GCODE", IIf(Me.TbxGCODE.Text = "", System.DBNull.Value, Me.TbxGCODE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_DAMAGE_FLAG", IIf(Me.ChkDAMAGE_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_LOSS_FLAG", IIf(Me.ChkLOSS_FLAG.Checked = True, "*", System.DBNull.Value))
                    cmdInsert.Parameters.AddWithValue("@P_RETURN_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_remark", IIf(Me.TbxRemark.Text = "", System.DBNull.Value, Me.TbxRemark.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_serial_no", IIf(Me.TbxSerialNo.Text = "", System.DBNull.Value, Me.TbxSerialNo.Text.Trim))
                    cmdInsert.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    cmdInsert.ExecuteNonQuery()
                End If
            ElseIf Me.rdoType.SelectedIndex = 1 Then
                ' Cancel mode sends the group, the price and the flag shown on the form to
                ' STP08S_PROC002, with NULL for the damage, loss and return date parameters. The
                ' return date is still needed above to get past the empty-date check.
                Dim cmdInsert As SqlCommand = sqlconn.CreateCommand
                cmdInsert.Transaction = trans
                cmdInsert.Connection = sqlconn
                cmdInsert.CommandType = CommandType.StoredProcedure
                cmdInsert.CommandText = "[STP08S_PROC002]"
                cmdInsert.Parameters.AddWithValue("@P_OBJECT_NO", Me.TbxOBJECT_NO.Text.Trim)
                cmdInsert.Parameters.AddWithValue("@P_ISSUE_NO", IIf(Me.TbxISSUE_NO.Text = "", System.DBNull.Value, Me.TbxISSUE_NO.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_ISSUE_DATE", DateFunction.ThDate2DBDate(Me.TbxRETURN_DATE.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_EMPLOYEE", IIf(Me.TbxEMP_CODE.Text = "", System.DBNull.Value, Me.TbxEMP_CODE.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_GCODE", IIf(Me.TbxGCODE.Text = "", System.DBNull.Value, Me.TbxGCODE.Text.Trim))
                ' The check box is turned back into the "*" or NULL form that getData reads from
                ' the flag columns.
                cmdInsert.Parameters.AddWithValue("@P_SEC_FLAG", IIf(Me.chkSEC_FLAG.Checked = True, "*", System.DBNull.Value))
                cmdInsert.Parameters.AddWithValue("@P_CURRENT_PRC", IIf(Me.TbxCURRENT_PRC.Text = "", System.DBNull.Value, Me.TbxCURRENT_PRC.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_DAMAGE_FLAG", System.DBNull.Value)
                cmdInsert.Parameters.AddWithValue("@P_LOSS_FLAG", System.DBNull.Value)
                cmdInsert.Parameters.AddWithValue("@P_RETURN_DATE", System.DBNull.Value)
                cmdInsert.Parameters.AddWithValue("@P_remark", IIf(Me.TbxRemark.Text = "", System.DBNull.Value, Me.TbxRemark.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_serial_no", IIf(Me.TbxSerialNo.Text = "", System.DBNull.Value, Me.TbxSerialNo.Text.Trim))
                cmdInsert.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                cmdInsert.ExecuteNonQuery()
            End If
            ' Commit happens only after the single procedure call returns without error; any
            ' exception skips it and goes to the rollback.
            trans.Commit()
            isOK = True
        Catch ex As Exception
            ' trans is still Nothing if Open or BeginTransaction failed, so a rollback is
            ' attempted only when a transaction was actually started.
            If trans IsNot Nothing Then trans.Rollback()
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If isOK Then
            DateFunction.msgOK("บันทึกข้อมูลเรียบร้อย")
        End If

    End Sub

    ''' <summary>
    ''' Resets the item fields and the object number but keeps TbxSDate and TbxRETURN_DATE, so the
    ''' working date carries over to the next item.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call clearData()
        Me.TbxOBJECT_NO.Text = ""

    End Sub

    ''' <summary>
    ''' Switching mode re-runs the lookup for the same object number under the new mode's query and
    ''' rules. clearData is not called first: the success paths overwrite every field, and the
    ''' refusal paths only disable Save.
    ''' </summary>
    Private Sub rdoType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoType.SelectedIndexChanged
        If Me.TbxOBJECT_NO.Text.Trim <> "" Then
            Call getData()
        End If
    End Sub

    ''' <summary>
    ''' Keeps damage and loss mutually exclusive. Unticking the other box raises its own
    ''' CheckedChanged, but that handler acts only when Checked is True, so the two handlers do not
    ''' loop.
    ''' </summary>
    Private Sub ChkDAMAGE_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkDAMAGE_FLAG.CheckedChanged
        If Me.ChkDAMAGE_FLAG.Checked = True Then
            Me.ChkLOSS_FLAG.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Focus entering the damage box is sent straight on to the loss box.
    ''' </summary>
    Private Sub ChkDAMAGE_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDAMAGE_FLAG.Enter
        Me.ChkLOSS_FLAG.Focus()
    End Sub

    ''' <summary>
    ''' Mirrors the damage handler, so the last box ticked wins and the other one is cleared.
    ''' </summary>
    Private Sub ChkLOSS_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLOSS_FLAG.CheckedChanged
        If Me.ChkLOSS_FLAG.Checked = True Then
            Me.ChkDAMAGE_FLAG.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Focus entering the loss box moves on to Save, so focus never rests on either flag box.
    ''' </summary>
    Private Sub ChkLOSS_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkLOSS_FLAG.Enter
        Me.btnSAVE.Focus()
    End Sub

    ''' <summary>
    ''' Focus entering the SEC flag box is passed on to TbxPCODE, so the box is skipped during data
    ''' entry and only getData sets it.
    ''' </summary>
    Private Sub chkSEC_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSEC_FLAG.Enter
        Me.TbxPCODE.Focus()
    End Sub
End Class
