' Loads a saved withdrawal slip into the STP06 form and checks the codes typed into its employee,
' location and department boxes against the database. Leaving the date box checks the date against
' ACC_MONTH and ACC_YEAR and resets the form. Leaving the reference box resets the entry fields
' and calls getData, which reads the slip header and then its item lines into DataTable1. Every
' query runs on the shared sqlconn, which each handler opens and closes in its Finally before
' returning. The location lookups and a loaded slip set STF_TYPE and TEMP_GCODE, and the
' department check compares against TEMP_GCODE, so a location must be settled before a department
' is entered.
Imports System.Data.SqlClient

Partial Public Class STP06
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads the slip named by TbxRefNo for the year in TbxSDate in two steps. The header row fills
    ''' the entry boxes and sets b_ok, and only after that are the item lines read into DataTable1.
    ''' Each step opens and closes sqlconn itself, so an error in the first step stops the second
    ''' without leaving the connection open.
    ''' </summary>
    Private Sub getData()

        ' Both values are needed: the reference filters the rows and the date supplies the year.
        ' Without either, nothing is queried and the form is left as it is.
        If TbxSDate.Text.Trim = "" Then Return
        If TbxRefNo.Text.Trim = "" Then Return

        ' Check withdraw data
        Dim blnOK As Boolean = False
        ' Nothing is read unless checkWithDrawData returns True.
        blnOK = checkWithDrawData()

        ' b_ok records whether the header was accepted. The item query runs only when it is True,
        ' so a missing slip or one of the wrong type leaves DataTable1 untouched.
        Dim b_ok As Boolean = False

        If blnOK = True Then

            '------------------------------- Get PS_Withdraw Data -----------------------------
            Try
                sqlconn.Open()

                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' Each lookup is a LEFT JOIN against a union of two tables, so a slip whose
                ' employee, department or location code is in neither table still returns a row,
                ' with empty names. Machines get STF_TYPE '0' and special stores keep their own
                ' STF_TYPE. CONVERT style 103 returns dates as dd/mm/yyyy, the layout the rest of
                ' the form reads.
                sqlcmd.CommandText = " SELECT DISTINCT W.[REFNO], " & _
                                     "CONVERT(VARCHAR(10), W.ISSUE_DATE,103)  ISSUE_DATE  , " & _
                                     "W.[EMPLOYEE], E.PNAME EMP_NAME, W.GCODE, D.GNAME, W.MCCODE, " & _
                                     "M.MCNAME, W.JOB_NO    " & _
                                     ", W.SUBMAKER_FLAG, W.ISSUE_TYPE, M.STF_TYPE, W.USER_ID, " & _
                                     "CONVERT(varchar(10), W.UPDATE_DATE, 103)  UPDATE_DATE, " & _
                                     "CONVERT(varchar(10), W.REALDATE, 103) REALDATE, W.REFNO2    " & _
                                     "FROM PS_WITHDRAW W LEFT JOIN " & _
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
                                     " 	SELECT STF_CODE MCCODE, STF_NAME MCNAME, STF_TYPE FROM PS_SPECIAL_STORE) M ON W.MCCODE = M.MCCODE" & _
                                     "	   WHERE W.[REFNO] = @P_REFNO  " & _
                                     " AND W.[YEAR] = @YEAR "

                sqlcmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                ' The year is characters 7 to 10 of the date text, so the text must be in
                ' dd/mm/yyyy form. Shorter text makes Substring throw, and the Catch shows that as
                ' a message.
                sqlcmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))

                Dim sqlReader As SqlDataReader = sqlcmd.ExecuteReader

                ' Only the first row is used. DISTINCT collapses the header values that repeat on
                ' every item row of the slip. If no row comes back, b_ok stays False and no
                ' message is shown.
                If sqlReader.Read Then
                    ' Only slips of issue type '3' are loaded. Any other type clears the reference
                    ' and returns focus to it so a new number can be typed.
                    If sqlReader("ISSUE_TYPE").ToString.Trim = "3" Then
                        ' This replaces the typed date with the slip's issue date in the same
                        ' dd/mm/yyyy layout, and the item query below takes its year from this new
                        ' text.
                        TbxSDate.Text = sqlReader("ISSUE_DATE").ToString.Trim
                        TbxEmpCode.Text = sqlReader("EMPLOYEE").ToString.Trim
                        TbxEmpName.Text = sqlReader("EMP_NAME").ToString.Trim
                        TbxGCode.Text = sqlReader("GCODE").ToString.Trim
                        TbxGName.Text = sqlReader("GNAME").ToString.Trim
                        TbxMCCode.Text = sqlReader("MCCODE").ToString.Trim
                        TbxMCName.Text = sqlReader("MCNAME").ToString.Trim
                        TbxJobNo.Text = sqlReader("JOB_NO").ToString.Trim
                        ' An asterisk in SUBMAKER_FLAG ticks the box; any other value, including
                        ' NULL, leaves it unticked.
                        ChkSubmakerFlag.Checked = IIf(sqlReader("SUBMAKER_FLAG").ToString.Trim = "*", True, False)
                        tbxUSER_ID.Text = sqlReader("USER_ID").ToString
                        tbxUPDATE_DATE.Text = sqlReader("UPDATE_DATE").ToString
                        ' STF_TYPE and TEMP_GCODE are shared with the location and department
                        ' lookups, so a loaded slip counts as a chosen location and its own
                        ' department passes the department check.
                        STF_TYPE = sqlReader("STF_TYPE").ToString.Trim
                        TEMP_GCODE = sqlReader("GCODE").ToString.Trim
                        TbxRefno2.Text = sqlReader("REFNO2").ToString
                        TbxRealDate.Text = sqlReader("REALDATE").ToString
                        b_ok = True
                    Else
                        msgErr("เลขที่ใบเบิกนี้เป็นคนละประเภทกับการทำงาน")
                        TbxRefNo.Text = ""
                        TbxRefNo.Focus()
                        b_ok = False
                    End If
                End If
                sqlReader.Close()
            Catch ex As Exception
                ' An error before the row is accepted leaves b_ok False, so the item step below is
                ' skipped.
                MsgBox(ex.Message)
            Finally
                ' Closing here on every path lets the item step open the same connection again.
                sqlconn.Close()
            End Try

            If b_ok = True Then
                '------------------------------- Get PS_Withdraw_Transaction Data ------------------------
                Try
                    sqlconn.Open()

                    Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                    ' PQTY is the product's remaining stock for the slip's year, QTY the issued
                    ' quantity and RQTY their sum. For example, 10 in stock and 4 issued gives
                    ' RQTY 14. With no stock row, the LEFT JOIN gives NULL for both PQTY and RQTY.
                    ' Every row gets db_flag '*', and ORDER BY ITEM fixes the row order of
                    ' DataTable1.
                    sqlcmd.CommandText = " SELECT W.ITEM, W.PCODE, P.PNAME, P.PSIZE   " & _
                                         ", CONVERT(decimal(19,2), ST.STOCK_QTY) PQTY, CONVERT(decimal(19,2), W.ISSUE_QTY) QTY, W.OBJECT_PRC PRC, W.ISSUE_ACODE ACODE  " & _
                                         ", convert(decimal(19,2),(ST.STOCK_QTY  + W.ISSUE_QTY)) [RQTY], W.RECORD_NUMBER RECORD_NO, P.PUNIT, '*' db_flag " & _
                                         " FROM PS_WITHDRAW W LEFT JOIN PS_PRODUCT_CODE P ON W.PCODE = P.PCODE  " & _
                                         "	LEFT JOIN PS_STOCK_REMAIN ST ON W.PCODE = ST.PCODE AND W.[YEAR] = ST.[YEAR]  " & _
                                         "WHERE W.[REFNO] = @P_REFNO  " & _
                                         " AND W.[YEAR] = @YEAR   " & _
                                         " ORDER BY W.ITEM  "


                    sqlcmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    ' The year comes from the date text as it stands now, which the header step
                    ' may have replaced with the issue date.
                    sqlcmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))

                    Dim da As New SqlClient.SqlDataAdapter

                    da.SelectCommand = sqlcmd

                    ' Clearing first keeps rows of an earlier slip from mixing with this one; Fill
                    ' then adds one row per item line.
                    DataTable1.Clear()
                    da.Fill(DataTable1)

                    If DataTable1.Rows.Count > 0 Then
                        Dim idx As Integer = 0
                        For Each dr As DataRow In DataTable1.Rows
                            ' Rows whose ITEM is empty, which is what NULL converts to, are
                            ' numbered 1, 2, 3 in table order, while filled items keep their
                            ' values. For example, items NULL, NULL, 5 become 1, 2, 5. SQL Server
                            ' sorts NULLs first in ascending order, so the numbered rows lead the
                            ' table.
                            If dr("ITEM").ToString = "" Then
                                idx = idx + 1
                                dr("ITEM") = idx
                            End If
                        Next

                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the date text and, when it passes, resets the whole form for a new entry and calls
    ''' getLastNo. Every failing path also resets the form and both tables, except a wrong month or
    ''' year. That case only erases the date after its message and leaves the other fields and the
    ''' tables as they were.
    ''' </summary>
    Private Sub TbxSDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSDate.Leave
        ' An empty date clears all entry fields and both tables and enables TbxGPCODE again,
        ' without a message.
        If TbxSDate.Text.Trim = "" Then
            clearParam()
            clearData()
            clearGData()

            DataTable1.Clear()
            DataTable2.Clear()

            TbxGPCODE.Enabled = True
        Else
            If TbxSDate.Text.Trim.Length = 0 Then
                clearParam()
                clearData()
                clearGData()

                DataTable1.Clear()
                DataTable2.Clear()

                TbxGPCODE.Enabled = True
            Else
                ' Exactly ten characters are required, matching dd/mm/yyyy. Only the day, month
                ' and year parts are checked below; the characters in the third and sixth
                ' positions are not.
                If TbxSDate.Text.Trim.Length <> 10 Then
                    clearParam()
                    clearData()
                    clearGData()

                    DataTable1.Clear()
                    DataTable2.Clear()

                    TbxGPCODE.Enabled = True

                    msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")

                Else
                    ' IsNumeric on each fixed-width part rejects letters. And evaluates all three
                    ' Substring calls, which cannot fail here because the length is already known
                    ' to be ten.
                    If IsNumeric(TbxSDate.Text.Trim.Substring(0, 2)) = True And _
                       IsNumeric(TbxSDate.Text.Trim.Substring(3, 2)) = True And _
                       IsNumeric(TbxSDate.Text.Trim.Substring(6, 4)) = True Then

                        Dim MM As Integer = CType(TbxSDate.Text.Trim.Substring(3, 2), Integer)
                        Dim YYYY As Integer = CType(TbxSDate.Text.Trim.Substring(6, 4), Integer)
                        ' The month and year must equal ACC_MONTH and ACC_YEAR, so a date outside
                        ' that period is refused and erased. The month is tested first, so a date
                        ' wrong in both shows only the month message.
                        If MM <> ACC_MONTH Then
                            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
                            TbxSDate.Text = ""
                        Else
                            If YYYY <> ACC_YEAR Then
                                MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
                                TbxSDate.Text = ""
                            Else
                                ' Only a date in the current period reaches here. The form and
                                ' both tables are reset before getLastNo, so it runs on a clean
                                ' form.
                                clearParam()
                                clearData()
                                clearGData()

                                DataTable1.Clear()
                                DataTable2.Clear()

                                TbxGPCODE.Enabled = True

                                getLastNo()
                            End If
                        End If
                    Else
                        ' Non-numeric parts get the same reset and format message as a wrong
                        ' length.
                        clearParam()
                        clearData()
                        clearGData()

                        DataTable1.Clear()
                        DataTable2.Clear()

                        TbxGPCODE.Enabled = True

                        msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")

                    End If
                End If
            End If
        End If
    End Sub

    ' Call getData If User Leave from Refno and Valid Condition
    Private Sub TbxRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave
        ' Each test reads as (text = "") = False, that is, the box holds text. When either box is
        ' empty, the fields and tables are still cleared so no earlier slip stays on screen.
        If Me.TbxRefNo.Text.Trim = "" = False And _
             Me.TbxSDate.Text.Trim = "" = False Then
            Dim S() As String = Me.TbxSDate.Text.Split("/")
            Dim MM, YY As String
            If S.Length > 1 Then
                YY = CStr(S(1)).PadLeft(2, "0")
                MM = CStr(S(0)).PadLeft(2, "0")
                Dim LAST_REFNO As String = YY + CStr(MM).PadLeft(2, "0")
            End If

            ' Unlike the date handler, this path does not call clearParam. Clearing before getData
            ' means a slip that fails to load, or is of another issue type, leaves empty fields
            ' rather than the previous slip's values.
            clearData()

            clearGData()

            DataTable1.Clear()
            DataTable2.Clear()

            TbxGPCODE.Enabled = True

            getData()

            ' getLastNo runs after getData whether or not a slip was loaded, so it sees any date
            ' that getData replaced.
            getLastNo()
        Else
            clearData()

            clearGData()

            DataTable1.Clear()
            DataTable2.Clear()

            TbxGPCODE.Enabled = True
        End If

    End Sub

#Region "TbxEmpCode"
    ''' <summary>
    ''' Looks up the typed code among employees and subcontractors and fills the name and department
    ''' on success. TbxEmpCode_Leave runs the same query and branches, so a key change followed by
    ''' leaving the box queries twice. The department boxes are filled here, but TEMP_GCODE is not
    ''' changed.
    ''' </summary>
    Private Sub TbxEmpCode_KeyChange(ByVal key As String) Handles TbxEmpCode.KeyChange
        If TbxEmpCode.Text.Trim = "" = False Then

            ' Open sits outside the Try, so an exception from Open is not handled by this method's
            ' Catch or Finally.
            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The union of employees and subcontractors is searched by PCODE. Each EXISTS
                ' column is 'Y' when that table has a row for this code with any non-NULL
                ' CANCEL_FLAG, so even an empty flag counts as cancelled. UNION drops only
                ' identical rows, so a code in both tables with different names returns two rows
                ' in no fixed order.
                sqlcmd.CommandText = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                                     " 	, E.GCODE, D.GNAME " & _
                                     " FROM " & _
                                     "	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                                     " 	UNION " & _
                                     " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                                     " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                     " 	UNION  " & _
                                     " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                     " WHERE E.PCODE = @P_EMP_CODE "

                sqlcmd.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)

                Dim sqlreader As SqlDataReader
                sqlreader = sqlcmd.ExecuteReader

                ' Only the first row is read. The employee cancellation is tested before the
                ' subcontract one, so a code cancelled in both tables shows the employee message.
                ' Both flags are worked out from the code, so cancellation in either table rejects
                ' it whichever row comes first.
                If sqlreader.Read Then
                    If sqlreader("EMP_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                    Else
                        If sqlreader("SUB_EXIST").ToString = "Y" Then
                            TbxEmpCode.Text = ""
                            TbxEmpName.Text = ""
                            TbxEmpCode.Focus()
                            MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                        Else
                            TbxEmpName.Text = sqlreader("PNAME").ToString
                            TbxGCode.Text = sqlreader("GCODE").ToString
                            TbxGName.Text = sqlreader("GNAME").ToString
                        End If
                    End If
                Else
                    ' An unknown code clears the code and name and returns focus to the code box
                    ' before the message.
                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()

                    msgErr("ไม่พบรหัสพนักงานที่ระบุ")
                End If
                sqlreader.Close()

            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            ' An empty code clears only the name; department values filled by an earlier lookup
            ' are kept.
            TbxEmpName.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Repeats the TbxEmpCode_KeyChange lookup with an identical query and branches when focus
    ''' leaves the box, so a change to one must be made in both.
    ''' </summary>
    Private Sub TbxEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEmpCode.Leave
        If TbxEmpCode.Text.Trim = "" = False Then

            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandText = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                                     " 	, E.GCODE, D.GNAME " & _
                                     " FROM " & _
                                     "	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                                     " 	UNION " & _
                                     " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                                     " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                     " 	UNION  " & _
                                     " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                     " WHERE E.PCODE = @P_EMP_CODE "

                sqlcmd.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)

                Dim sqlreader As SqlDataReader
                sqlreader = sqlcmd.ExecuteReader

                If sqlreader.Read Then
                    If sqlreader("EMP_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                    Else
                        If sqlreader("SUB_EXIST").ToString = "Y" Then
                            TbxEmpCode.Text = ""
                            TbxEmpName.Text = ""
                            TbxEmpCode.Focus()
                            MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                        Else
                            TbxEmpName.Text = sqlreader("PNAME").ToString
                            TbxGCode.Text = sqlreader("GCODE").ToString
                            TbxGName.Text = sqlreader("GNAME").ToString
                        End If
                    End If
                Else
                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()

                    msgErr("ไม่พบรหัสพนักงานที่ระบุ")
                End If
                sqlreader.Close()

            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            TbxEmpName.Text = ""
        End If

    End Sub


#End Region


#Region "TbxMCCode"
    ''' <summary>
    ''' Looks up the typed location among machines and special stores. On success it sets STF_TYPE
    ''' and TEMP_GCODE and overwrites the department boxes with the location's department, the value
    ''' the department check later compares against.
    ''' </summary>
    Private Sub TbxMCCode_KeyChange(ByVal key As String) Handles TbxMCCode.KeyChange
        If TbxMCCode.Text.Trim = "" = False Then

            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' Machines are given STF_TYPE '0', while special stores keep their own STF_TYPE
                ' and use STF_GCODE as their department. Both unions here are UNION ALL, so a code
                ' that is both a machine and a special store, or a department in both
                ' PS_DEPARTMENT and PS_SUBCONTRACT, returns more than one row, and only the first
                ' is read.
                sqlcmd.CommandText = " SELECT E.MCNAME, E.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT MCCODE FROM PS_MACHINE WHERE MCCODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END MC_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT STF_CODE FROM PS_SPECIAL_STORE WHERE STF_CODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END STF_EXIST " & _
                                     " 	, E.GCODE, D.GNAME, E.STF_TYPE " & _
                                     " FROM " & _
                                     "	(SELECT M.MCCODE,M.[MCNAME], M.CANCEL_FLAG, M.GCODE, '0' STF_TYPE FROM PS_MACHINE M " & _
                                     " 	UNION ALL " & _
                                     " 	SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME, S.CANCEL_FLAG, S.STF_GCODE GCODE, S.STF_TYPE FROM PS_SPECIAL_STORE S) E LEFT JOIN " & _
                                     " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                     " 	UNION ALL " & _
                                     " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                     " WHERE E.MCCODE = @P_MC_CODE "

                sqlcmd.Parameters.AddWithValue("@P_MC_CODE", TbxMCCode.Text.Trim)

                Dim sqlReader As SqlDataReader = sqlcmd.ExecuteReader

                If sqlReader.Read Then
                    ' Machine cancellation is tested first, then special-store cancellation, and
                    ' any non-NULL CANCEL_FLAG counts. The EXISTS tests use the code itself, so a
                    ' cancelled entry in either table rejects the code whichever row is read.
                    If sqlReader("MC_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสเครื่องจักรนี้ถูกยกเลิกแล้ว")
                    Else
                        If sqlReader("STF_EXIST").ToString.Trim = "Y" Then
                            TbxMCCode.Text = ""
                            TbxMCName.Text = ""
                            TbxMCCode.Focus()
                            msgErr("รหัสพิเศษนี้ถูกยกเลิกแล้ว")
                        Else
                            TbxMCName.Text = sqlReader("MCNAME").ToString.Trim
                            ' STF_TYPE and TEMP_GCODE change only when a code is accepted. A
                            ' rejected or unknown code leaves the values of the previous location
                            ' in place.
                            STF_TYPE = sqlReader("STF_TYPE").ToString.Trim

                            TEMP_GCODE = sqlReader("GCODE").ToString.Trim
                            TbxGCode.Text = sqlReader("GCODE").ToString.Trim
                            ' A department missing from both tables comes back as DBNull, which
                            ' ToString turns into an empty string, so the name box is blanked.
                            TbxGName.Text = sqlReader("GNAME").ToString.Trim

                        End If
                    End If

                Else
                    ' A code found in neither table clears the code and name and returns focus
                    ' before the message.
                    TbxMCCode.Text = ""
                    TbxMCName.Text = ""
                    TbxMCCode.Focus()
                    msgErr("กรอกสถานที่เบิกไปใช้ ไม่ถูก")
                End If
                sqlReader.Close()


            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            ' An empty code clears only the name; STF_TYPE and TEMP_GCODE keep the last accepted
            ' location.
            TbxMCName.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Repeats the TbxMCCode_KeyChange lookup with an identical query and branches when focus
    ''' leaves the box, so both must change together.
    ''' </summary>
    Private Sub TbxMCCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMCCode.Leave
        If TbxMCCode.Text.Trim = "" = False Then

            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandText = " SELECT E.MCNAME, E.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT MCCODE FROM PS_MACHINE WHERE MCCODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END MC_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT STF_CODE FROM PS_SPECIAL_STORE WHERE STF_CODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END STF_EXIST " & _
                                     " 	, E.GCODE, D.GNAME, E.STF_TYPE " & _
                                     " FROM " & _
                                     "	(SELECT M.MCCODE,M.[MCNAME], M.CANCEL_FLAG, M.GCODE, '0' STF_TYPE FROM PS_MACHINE M " & _
                                     " 	UNION ALL " & _
                                     " 	SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME, S.CANCEL_FLAG, S.STF_GCODE GCODE, S.STF_TYPE FROM PS_SPECIAL_STORE S) E LEFT JOIN " & _
                                     " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                     " 	UNION ALL " & _
                                     " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                     " WHERE E.MCCODE = @P_MC_CODE "

                sqlcmd.Parameters.AddWithValue("@P_MC_CODE", TbxMCCode.Text.Trim)

                Dim sqlReader As SqlDataReader = sqlcmd.ExecuteReader

                If sqlReader.Read Then
                    If sqlReader("MC_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสเครื่องจักรนี้ถูกยกเลิกแล้ว")
                    Else
                        If sqlReader("STF_EXIST").ToString.Trim = "Y" Then
                            TbxMCCode.Text = ""
                            TbxMCName.Text = ""
                            TbxMCCode.Focus()
                            msgErr("รหัสพิเศษนี้ถูกยกเลิกแล้ว")
                        Else
                            TbxMCName.Text = sqlReader("MCNAME").ToString.Trim
                            STF_TYPE = sqlReader("STF_TYPE").ToString.Trim

                            TEMP_GCODE = sqlReader("GCODE").ToString.Trim
                            TbxGCode.Text = sqlReader("GCODE").ToString.Trim
                            TbxGName.Text = sqlReader("GNAME").ToString.Trim

                        End If
                    End If

                Else
                    TbxMCCode.Text = ""
                    TbxMCName.Text = ""
                    TbxMCCode.Focus()
                    msgErr("กรอกสถานที่เบิกไปใช้ ไม่ถูก")
                End If
                sqlReader.Close()


            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            TbxMCName.Text = ""
        End If

    End Sub

#End Region

#Region "TbxGCode"
    ''' <summary>
    ''' Checks the typed department against PS_DEPARTMENT and PS_SUBCONTRACT. It accepts the
    ''' department only when it equals TEMP_GCODE and is not cancelled in either table. The match
    ''' test comes first, so a cancelled department that also differs from the location shows the
    ''' mismatch message.
    ''' </summary>
    Private Sub TbxGCode_KeyChange(ByVal key As String) Handles TbxGCode.KeyChange
        If TbxGCode.Text.Trim = "" = False Then
            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' UNION keeps rows that differ in name or CANCEL_FLAG, so a code in both tables
                ' can return two rows and only the first is read. D_EXIST and SUB_EXIST are worked
                ' out from the code, so cancellation in either table is still caught.
                sqlcmd.CommandText = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                     " FROM " & _
                                     "	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                                     " 	UNION  " & _
                                     " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                                     " WHERE D.GCODE = @P_GCODE "

                sqlcmd.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)

                Dim sqlreader As SqlDataReader
                sqlreader = sqlcmd.ExecuteReader

                If sqlreader.Read Then
                    ' TEMP_GCODE is set by the machine or special-location lookups and by a loaded
                    ' slip, so a department is accepted only when it equals the department of the
                    ' last location found. Until one of these sets it, TEMP_GCODE is Nothing, which
                    ' VB compares as an empty string, so every department that is found is
                    ' rejected here.
                    If sqlreader("GCODE").ToString.Trim <> TEMP_GCODE Then
                        ' Every rejection clears both boxes and returns focus to the code, so the
                        ' user must enter it again.
                        msgErr("กรอกรหัสหน่วยงานไม่ตรงกับสถานที่ที่เบิกไปใช้")
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    Else
                        If sqlreader("D_EXIST").ToString.Trim = "Y" Then
                            msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                            TbxGName.Text = ""
                            TbxGName.Text = ""
                            TbxGCode.Text = ""
                            TbxGCode.Focus()
                        Else
                            If sqlreader("SUB_EXIST").ToString.Trim = "Y" Then
                                msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                                TbxGName.Text = ""
                                TbxGName.Text = ""
                                TbxGCode.Text = ""
                                TbxGCode.Focus()
                            Else
                                TbxGName.Text = sqlreader("GNAME").ToString.Trim
                            End If
                        End If
                    End If

                Else
                    ' An unknown code shows a message and clears the name but keeps the typed code
                    ' and does not move focus, unlike the rejections above.
                    msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                    TbxGName.Text = ""
                End If
                sqlreader.Close()

            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            ' An empty code clears only the name.
            TbxGName.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Repeats the TbxGCode_KeyChange check when focus leaves the box, with the same TEMP_GCODE
    ''' rule and the same order of tests, so both must change together.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        If TbxGCode.Text.Trim = "" = False Then
            sqlconn.Open()

            Try
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandText = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                                     " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                                     " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                     " FROM " & _
                                     "	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                                     " 	UNION  " & _
                                     " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                                     " WHERE D.GCODE = @P_GCODE "

                sqlcmd.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)

                Dim sqlreader As SqlDataReader
                sqlreader = sqlcmd.ExecuteReader

                If sqlreader.Read Then
                    If sqlreader("GCODE").ToString.Trim <> TEMP_GCODE Then
                        msgErr("กรอกรหัสหน่วยงานไม่ตรงกับสถานที่ที่เบิกไปใช้")
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    Else
                        If sqlreader("D_EXIST").ToString.Trim = "Y" Then
                            msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                            TbxGName.Text = ""
                            TbxGName.Text = ""
                            TbxGCode.Text = ""
                            TbxGCode.Focus()
                        Else
                            If sqlreader("SUB_EXIST").ToString.Trim = "Y" Then
                                msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                                TbxGName.Text = ""
                                TbxGName.Text = ""
                                TbxGCode.Text = ""
                                TbxGCode.Focus()
                            Else
                                TbxGName.Text = sqlreader("GNAME").ToString.Trim
                            End If
                        End If
                    End If

                Else
                    ' As in the key-change handler, an unknown code clears only the name and
                    ' leaves the typed code in place.
                    msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                    TbxGName.Text = ""
                End If
                sqlreader.Close()

            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        Else
            TbxGName.Text = ""
        End If

    End Sub


#End Region


End Class
