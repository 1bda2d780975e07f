' Sets up and runs a form that looks up a borrowing record (ISSUE_TYPE '2' in PS_WITHDRAW) by date
' and reference number. On load it points the shared sqlconn at the accounting database and resets
' every field and both DataTables. Leaving the date box checks the date against ACC_MONTH and
' ACC_YEAR, resets the form and fetches the day's highest reference number. Leaving the reference
' box resets the form, validates the reference, loads its header fields and fills DataTable1 with
' its lines, then refreshes the last number. Each query opens and closes sqlconn itself, so the
' queries run one after another.
Imports System.Data.SqlClient

Partial Public Class STP05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing puts the mainMenu entry for this form back in its enabled state.
    ''' </summary>
    Private Sub STP05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP05.Enabled = True

    End Sub

    Private Sub STP05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any query method runs, because they all open
        ' this one shared connection.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        clearData()
        clearGData()

        ' clearData and clearGData leave the date and reference boxes alone, so those two are
        ' blanked here.
        TbxSDate.Text = ""
        TbxRefNo.Text = ""
    End Sub
    ''' <summary>
    ''' Resets the header fields and puts the grid buttons in add mode. It rebuilds the date mask
    ''' from ACC_MONTH and ACC_YEAR, so it also picks up changes to those values.
    ''' </summary>
    Private Sub clearData()

        ' Only the day can be typed; month and year are fixed. The day pattern accepts 01-09,
        ' 11-19, 21-29, 10, 20, 30 and 31, and rejects 00. With ACC_MONTH 4 and ACC_YEAR 2023 the
        ' mask ends in "/04/2023".
        TbxSDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxLastNo.Text = ""
        tbxOBJECT_NO.Text = ""
        tbxPCODE.Text = ""
        TbxQTY.Text = ""
        TbxOBJECT_NAME.Text = ""
        TbxOBJECT_SIZE.Text = ""
        TbxOBJECT_PRC.Text = ""
        TbxACODE.Text = ""

        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""

        BtnGUpdate.Visible = False

        btnGAdd.Visible = True
        btnGDelete.Visible = False
        ' Both tables are emptied here, so callers that clear them again afterwards only repeat
        ' this.
        DataTable1.Clear()
        DataTable2.Clear()
    End Sub
    ''' <summary>
    ''' Clears only the grid-entry fields, which clearData does not touch.
    ''' </summary>
    Private Sub clearGData()

        tbxGItem.Text = ""
        tbxGOBJECT_NO.Text = ""
        tbxGNo.Text = ""
        tbxGEmpCode.Text = ""
        tbxGEmpName.Text = ""
        tbxGGCode.Text = ""
        tbxGGName.Text = ""
        ChkGSec.Checked = False

    End Sub
    ''' <summary>
    ''' Returns the largest Val of the item column over live rows, or 0 for an empty table, so the
    ''' next item is the result plus 1. Rows 1, 3 and a deleted 5 give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        'หาเลข item ที่มากที่สุด
        Dim MaxItem As Integer = 0
        For Each DR As DataRow In DT.Rows
            ' A deleted row's current values cannot be read and would throw, so deleted rows are
            ' skipped.
            If DR.RowState <> DataRowState.Deleted Then
                If MaxItem < Val(DR(ItemColName)) Then MaxItem = Val(DR(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        'จัดเรียง Item ใหม่
        Dim n As Integer = 0
        ' Deleted rows stay in Rows until changes are accepted, so the loop walks indexes and
        ' tests each row's state.
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                ' Numbers count only live rows, so deleted rows leave no gap: [live, deleted, live]
                ' gives 1 and 2.
                n += 1
                DT.Rows(i).Item(ItemColName) = n
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows the highest reference number already stored for the entered day in TbxLastNo. It needs
    ''' a date with two slashes, as TbxSDate_Leave ensures before calling it.
    ''' </summary>
    Private Sub getLastNo()
        If TbxSDate.Text.Trim = "" Then Exit Sub

        'ตัดตัว เพื่อเอาค่า เดือน และ วัน ของวันที่
        Dim SMONTH As String = TbxSDate.Text.Split("/")(1)
        Dim SDATE As String = TbxSDate.Text.Split("/")(0)

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand
            '------------------------------
            sqlcomm.CommandText = "SELECT TOP 1 REFNO FROM PS_WITHDRAW WHERE [YEAR] = @YEAR AND " & _
                                        "[REFNO] LIKE @REFNO " & _
                                        " AND [ISSUE_TYPE] = '2' " & _
                                        " ORDER BY [REFNO] DESC "
            ' The third part of the split date is the year, and it is passed as a string.
            sqlcomm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Split("/")(2))
            ' The pattern is month then day, each padded to two digits, plus a wildcard. For
            ' 05/04/2023 it is "0405%". The newest reference of that day is the first row of the
            ' descending string order.
            sqlcomm.Parameters.AddWithValue("@REFNO", SMONTH.PadLeft(2, "0") & SDATE.PadLeft(2, "0") & "%")
            Dim dtrReader As SqlDataReader
            dtrReader = sqlcomm.ExecuteReader
            '------------------------------
            If dtrReader.Read Then
                TbxLastNo.Text = dtrReader.Item("REFNO").ToString.Trim
            Else
                ' An empty box means no reference exists yet for that day.
                TbxLastNo.Text = ""
            End If
            dtrReader.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' The connection is closed in Finally, even when Open or the query threw, so the next
            ' query can open it again.
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the first row found for the reference and year has ISSUE_TYPE "2". A
    ''' missing reference, another type, or any exception gives False.
    ''' </summary>
    Private Function checkWithDrawData() As Boolean
        Dim check As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand
            '-----------------------------------------------------------------
            sqlcomm.CommandText = "SELECT DISTINCT [REFNO], [ISSUE_TYPE] FROM PS_WITHDRAW " _
                                    & "WHERE [REFNO] = @P_REFNO " _
                                    & "AND [YEAR] = @YEAR "

            sqlcomm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
            ' Characters 6 to 9 of the ten-character date are the year. A shorter text throws here
            ' and the error is shown through the Catch.
            sqlcomm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
            Dim dtrReader As SqlDataReader
            dtrReader = sqlcomm.ExecuteReader
            '-----------------------------------------------------------------
            If dtrReader.Read Then
                ' Only the first row the reader returns is checked.
                If Not dtrReader.Item("ISSUE_TYPE").ToString = "2" Then  '' '1 คือ เบิก   ''2 คือ ยืม
                    msgErr("เลขที่ใบเบิกนี้ เป็นคนละประเภทกับการทำงาน")
                    check = False
                Else
                    check = True
                End If
            Else
                msgErr("ไม่พบเลขที่ใบเบิกที่ระบุ")
                check = False
            End If
            dtrReader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return check
    End Function
    ''' <summary>
    ''' Runs only when both the date and the reference are filled in. After checkWithDrawData
    ''' passes, a first query fills the header boxes, and only if that succeeds does a second query
    ''' load the lines into DataTable1.
    ''' </summary>
    Private Sub getReceiveData()
        If TbxSDate.Text.Trim = "" Then Exit Sub
        If TbxRefNo.Text.Trim = "" Then Exit Sub

        '--------------------------------------------------------------------------
        Dim check As Boolean = False
        check = checkWithDrawData()
        '-----------------------------------------------------------------
        Dim readCheck As Boolean = False
        If check Then

            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand
                sqlcomm = sqlconn.CreateCommand
                '-----------------------------------------------------------------
                sqlcomm.CommandText = " SELECT TOP 1 W.OBJECT_NO, W.PCODE, R.PQTY, S.[OBJECT_NAME], S.OBJECT_SIZE, S.CURRENT_PRC  " _
                                    & ", W.ISSUE_ACODE, W.ISSUE_TYPE, S.ISSUE_NO, S.EMPLOYEE, E.PNAME EMP_NAME, S.GCODE, D.GNAME, S.SEC_FLAG " _
                                    & " FROM PS_WITHDRAW W LEFT JOIN  " _
                                    & "	PS_RECEIVE R ON R.[YEAR] = CONVERT(INTEGER, SUBSTRING(W.OBJECT_NO, 1, 2)) + 2500 - 543   " _
                                    & "		AND R.[REFNO] = SUBSTRING(W.OBJECT_NO, 3, 7)   " _
                                    & "		AND R.[ITEM] = SUBSTRING(W.OBJECT_NO, 11, 1)  " _
                                    & "	LEFT JOIN PS_PERSON_STUFF S ON W.OBJECT_NO = S.OBJECT_NO  " _
                                    & "	LEFT JOIN  " _
                                    & "	(SELECT PCODE, PNAME FROM PS_EMPLOYEE  " _
                                    & "	UNION  " _
                                    & "	SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON S.EMPLOYEE = E.PCODE  " _
                                    & "	LEFT JOIN  " _
                                    & "	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " _
                                    & "	UNION  " _
                                    & "	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON S.GCODE = D.GCODE " _
                                    & " WHERE W.[REFNO] = @P_REFNO  " _
                                    & " AND W.[YEAR] = @YEAR "
                sqlcomm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                Dim dtrReader As SqlDataReader
                dtrReader = sqlcomm.ExecuteReader
                '-----------------------------------------------------------------
                If dtrReader.Read Then
                    ' The type is checked again on the joined row. A mismatch blanks the reference
                    ' and sends focus back to it, which stops the line query.
                    If dtrReader.Item("ISSUE_TYPE").ToString.Trim = "2" Then  '' '1 คือ เบิก   ''2 คือ ยืม
                        tbxOBJECT_NO.Text = dtrReader.Item("OBJECT_NO").ToString.Trim
                        tbxPCODE.Text = dtrReader.Item("PCODE").ToString.Trim
                        TbxQTY.Text = dtrReader.Item("PQTY").ToString.Trim
                        TbxOBJECT_NAME.Text = dtrReader.Item("OBJECT_NAME").ToString.Trim
                        TbxOBJECT_SIZE.Text = dtrReader.Item("OBJECT_SIZE").ToString.Trim
                        TbxOBJECT_PRC.Text = dtrReader.Item("CURRENT_PRC").ToString.Trim
                        ' If no row is read, readCheck stays False and DataTable1 stays empty.
                        readCheck = True
                    Else
                        msgErr("เลขที่ใบเบิกนี้เป็นคนละประเภทกับการทำงาน")
                        TbxRefNo.Text = ""
                        TbxRefNo.Focus()
                        readCheck = False
                    End If

                End If

                dtrReader.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        '-------------------------------------------------------------------------
        If readCheck Then
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand
                sqlcomm = sqlconn.CreateCommand
                '-----------------------------------------------------------------
                sqlcomm.CommandText = " SELECT W.RECORD_NUMBER RECORD_NO, W.ITEM, S.OBJECT_NO, S.ISSUE_NO, S.EMPLOYEE, E.PNAME EMP_NAME, S.GCODE, D.GNAME, S.SEC_FLAG " _
                                    & " FROM PS_WITHDRAW W LEFT JOIN  " _
                                    & "	PS_RECEIVE R ON R.[YEAR] = CONVERT(INTEGER, SUBSTRING(W.OBJECT_NO, 1, 2)) + 2500 - 543   " _
                                    & "		AND R.[REFNO] = SUBSTRING(W.OBJECT_NO, 3, 7)   " _
                                    & "		AND R.[ITEM] = SUBSTRING(W.OBJECT_NO, 11, 1)  " _
                                    & "	LEFT JOIN PS_PERSON_STUFF S ON W.OBJECT_NO = S.OBJECT_NO  " _
                                    & "	LEFT JOIN  " _
                                    & "	(SELECT PCODE, PNAME FROM PS_EMPLOYEE  " _
                                    & "	UNION  " _
                                    & "	SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON S.EMPLOYEE = E.PCODE  " _
                                    & "	LEFT JOIN  " _
                                    & "	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " _
                                    & "	UNION  " _
                                    & "	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON S.GCODE = D.GCODE " _
                                    & " WHERE W.ISSUE_TYPE = '2' " _
                                    & " AND W.[REFNO] = @P_REFNO  " _
                                    & " AND W.[YEAR] = @YEAR "
                sqlcomm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                Dim sqlAdapter As New SqlDataAdapter
                sqlAdapter.SelectCommand = sqlcomm
                ' Clearing before Fill keeps rows from an earlier reference from piling up.
                DataTable1.Clear()
                sqlAdapter.Fill(DataTable1)
                '----------------------------------------------------------------------------------------
                '230405 
                Dim Num As Integer = 0

                If DataTable1.Rows.Count > 0 Then

                    ' Rows with a null ITEM are numbered on from the largest existing ITEM in the
                    ' order read, so ITEMs [1, null, null] become [1, 2, 3]. Fill leaves rows
                    ' Unchanged, and these assignments mark them Modified.
                    For Each RowB As DataRow In DataTable1.Rows
                        ' Rows with an empty ITEM are left out here, so the largest number comes
                        ' only from filled-in ITEM values.
                        If RowB("ITEM").ToString <> "" AndAlso Num < Val(RowB("ITEM").ToString) Then Num = Val(RowB("ITEM").ToString)
                    Next
                    For Each RowA As DataRow In DataTable1.Rows

                        If RowA("ITEM").ToString = "" Then
                            Num = Num + 1
                            RowA("ITEM") = Num
                        End If

                    Next
                End If
                '------------------------------------------------------------------------------------------
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub
    ''' <summary>
    ''' The empty-text, length and numeric checks each reset the form and stop. The month or year
    ''' check blanks only the date and stops without resetting the other fields.
    ''' </summary>
    Private Sub TbxSDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSDate.Leave
        If TbxSDate.Text.Trim = "" Then
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            Exit Sub
        End If
        If TbxSDate.Text.Trim.Length = 0 Then
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            Exit Sub
        ElseIf TbxSDate.Text.Trim.Length <> 10 Then
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        ElseIf Not (IsNumeric(TbxSDate.Text.Trim.Substring(0, 2)) _
           And IsNumeric(TbxSDate.Text.Trim.Substring(3, 2)) _
           And IsNumeric(TbxSDate.Text.Trim.Substring(6, 4))) Then
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        Else
            ' The substrings are converted to Integer implicitly. That is safe here because the
            ' branch above has already checked that they are numeric.
            Dim SMONTH As Integer = TbxSDate.Text.Trim.Substring(3, 2)
            Dim SYEAR As Integer = TbxSDate.Text.Trim.Substring(6, 4)
            If SMONTH <> ACC_MONTH Then
                MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
                TbxSDate.Text = ""
                Exit Sub
            End If
            If SYEAR <> ACC_YEAR Then
                MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
                TbxSDate.Text = ""
                Exit Sub
            End If
        End If

        'Get ข้อมูลมารับผิดชอบ
        clearData()
        clearGData()
        DataTable1.Clear()
        DataTable2.Clear()
        tbxGOBJECT_NO.Enabled = True
        ' The last number is looked up only after a date has passed every check and the form has
        ' been reset.
        getLastNo()
        '---------------------------------------------------------------------------------------------------------------
    End Sub

    Private Sub TbxRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave

        ' Both boxes must hold text before any lookup. Otherwise the form is only reset.
        If TbxRefNo.Text.Trim <> "" And TbxSDate.Text.Trim <> "" Then
            Dim SMONTH As String = TbxSDate.Text.Split("/")(1)
            Dim SDATE As String = TbxSDate.Text.Split("/")(0)
            Dim REFNO As String = SMONTH.PadLeft(2, "0") & SDATE.PadLeft(2, "0")
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            ' getReceiveData runs before getLastNo, and each opens and closes sqlconn in turn, so
            ' the two never hold the connection at once.
            getReceiveData()
            getLastNo()
        Else
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
        End If

    End Sub

End Class
