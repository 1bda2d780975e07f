' Lets the user pick a day in the current accounting month and list that day's purchase items
' marked for the store, each joined to any matching PS_RECEIVE row, and then sends them into the
' store through the PSP05_PROCESS stored procedure. The date in TbxProcessDate drives the whole
' form: its yyMMdd form becomes a LIKE prefix on PS_NO for LoadData and checkOldData, and its
' month and year go to the procedure. BtnList fills DataTable1 through LoadData. btnPROCESS then
' checks the date and the listed rows, asks for confirmation when receive rows already exist, may
' delete untouched receive rows, and calls the procedure once per listed row inside one
' transaction. All database work shares the sqlconn field, which each method opens and closes
' itself.
Imports System.Data.SqlClient
Public Class PSP05

    ''' <summary>
    ''' Shared by LoadData, checkOldData and btnPROCESS_Click, and each opens it in its Try and
    ''' closes it in Finally. These calls must run one after another and never nested, because
    ''' opening a SqlConnection that is already open throws.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' Returns the largest value of ItemColName over the rows that are not deleted, read through
    ''' Val, so text such as "7" counts as 7. Because the running maximum starts at 0, an empty
    ''' table, or one holding only zero or negative values, returns 0. Example: values 3, 7, 5 give
    ''' 7.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        ' Process redcord in DataTable DT field ItemColName find Max value
        ' Try to begin Value 0
        Dim MaxRunNo As Integer = 0
        For Each DR As DataRow In DT.Rows
            ' Deleted rows are skipped because reading the current values of a deleted DataRow
            ' throws DeletedRowInaccessibleException.
            If DR.RowState <> DataRowState.Deleted Then
                If MaxRunNo < Val(DR(ItemColName)) Then
                    MaxRunNo = Val(DR(ItemColName))
                End If
            End If
        Next
        Return MaxRunNo
    End Function
    ''' <summary>
    ''' Renumbers ItemColName as 1, 2, 3… in table order over the rows that are not deleted, so the
    ''' numbers stay contiguous. Example: in three rows where the second is deleted, the first keeps
    ''' 1 and the third becomes 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)

        Dim ItemNo As Integer = 1
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                DT.Rows(I)(ItemColName) = ItemNo
                ItemNo = ItemNo + 1
            End If
        Next
    End Sub

    Private Sub PSP05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSP05.Enabled = True
    End Sub

    Private Sub STP03_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxProcessDate.Text = ""
        ' The day part accepts 01–09, 11–19, 21–29, 10, 20, 30 or 31, and it never accepts 00.
        ' Month and year are fixed text taken from the accounting period, so with ACC_MONTH 3 and
        ' ACC_YEAR 2024 only dd/03/2024 can be typed.
        TbxProcessDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        ' Set once here, and every later Open uses it.
        sqlconn.ConnectionString = GetAccSqlConnString()
    End Sub

    ''' <summary>
    ''' Checks the typed date when focus leaves the box. A failed check blanks the text, so BtnList
    ''' and btnPROCESS later stop at their own empty-date check.
    ''' </summary>
    Private Sub TbxProcessDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessDate.Leave

        ' A blank date also empties DataTable1, so rows listed for an earlier date are not left in
        ' place to be processed.
        If TbxProcessDate.Text.Trim = "" Then
            TbxProcessDate.Text = ""
            DataTable1.Clear()
            Return
        End If

        If TbxProcessDate.Text.Trim.Length = 0 Then
            TbxProcessDate.Text = ""
            DataTable1.Clear()
            Exit Sub
        End If
        ' A dd/MM/yyyy date is exactly 10 characters long. The substrings below depend on that
        ' layout: day at 0, month at 3, year at 6.
        If TbxProcessDate.Text.Trim.Length <> 10 Then
            TbxProcessDate.Text = ""
            DataTable1.Clear()
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxProcessDate.Focus()
            Exit Sub
        End If

        If IsNumeric(TbxProcessDate.Text.Trim.Substring(0, 2)) = False Or IsNumeric(TbxProcessDate.Text.Trim.Substring(3, 2)) = False Or IsNumeric(TbxProcessDate.Text.Trim.Substring(6, 4)) = False Then
            TbxProcessDate.Text = ""
            DataTable1.Clear()
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxProcessDate.Focus()
            Exit Sub
        End If

        Dim CheckMonth As Integer
        Dim CheckYear As Integer
        ' These implicit string-to-Integer conversions work because the check above showed that
        ' both parts are numeric.
        CheckMonth = TbxProcessDate.Text.Trim.Substring(3, 2)
        CheckYear = TbxProcessDate.Text.Trim.Substring(6, 4)
        ' Applies the mask's month and year rule to the text itself, comparing it with the
        ' accounting period in ACC_MONTH and ACC_YEAR.
        If CheckMonth <> ACC_MONTH Then
            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
            TbxProcessDate.Text = ""
            TbxProcessDate.Focus()
            Exit Sub
        End If
        If CheckYear <> ACC_YEAR Then
            MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
            TbxProcessDate.Text = ""
            TbxProcessDate.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Fills DataTable1 with the store-flagged purchase items for the chosen day, plus the fields
    ''' of any matching receive row. An empty date returns without touching the table.
    ''' </summary>
    Private Sub LoadData()
        If TbxProcessDate.Text.Trim = "" Then
            Exit Sub
        End If
        ' Builds a yyMMdd prefix from the date. Example: 15/03/2024 gives "24" & "03" & "15" & "%"
        ' = "240315%", so every PS_NO starting with that day's digits matches.
        Dim ps_no As String = TbxProcessDate.Text.Trim.Substring(8, 2) & TbxProcessDate.Text.Trim.Substring(3, 2) & TbxProcessDate.Text.Trim.Substring(0, 2) & "%"
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' Dates come back as dd/mm/yyyy text (style 103), the same layout the form uses.
            ' btnPROCESS later passes them through ThDate2DBDate.
            sqlcomm.CommandText = " SELECT P.ACTYPE, P.PS_NO, P.ITEM, CONVERT(VARCHAR(10),P.INV_DATE, 103) INV_DATE, P.DO_NO, P.VCODE, P.PNAME, P.PSIZE, P.PQTY, P.BAMT, P.[PERCENT], P.PPRC"
            sqlcomm.CommandText = sqlcomm.CommandText & "    , P.GCODE, P.PUNIT, P.PCODE, P.ACODE, P.CASH_FLAG, P.PO_NO, CONVERT(VARCHAR(10), P.DUE_DATE,103) DUE_DATE "
            ' ISEXIST is 'Y' when any PS_RECEIVE row has the joined REFNO. When the left join
            ' found no row, R.REFNO is NULL, the equality is never true, and the result is 'N'.
            sqlcomm.CommandText = sqlcomm.CommandText & " , CASE WHEN EXISTS(SELECT REFNO FROM PS_RECEIVE WHERE REFNO = R.REFNO) THEN 'Y' ELSE 'N' END ISEXIST "
            ' ISEQUALQTY is 'Y' when the joined receive row still has its whole quantity
            ' remaining. With no joined row the comparison is NULL, so the result is 'N'.
            sqlcomm.CommandText = sqlcomm.CommandText & " , CASE WHEN R.PQTY = R.REMAIN_QTY THEN 'Y' ELSE 'N' END ISEQUALQTY "
            sqlcomm.CommandText = sqlcomm.CommandText & " , R.REFNO R_REFNO, R.ITEM R_ITEM, R.[YEAR] R_YEAR, R.INVNO R_INVNO, CONVERT(VARCHAR(10), R.INVDATE, 103) R_INVDATE, R.VCODE R_VCODE "
            sqlcomm.CommandText = sqlcomm.CommandText & " , R.PNAME R_PNAME, R.PSIZE R_PSIZE, R.PQTY R_PQTY, R.REMAIN_QTY R_REMAIN_QTY, R.BAMT R_BAMT "
            sqlcomm.CommandText = sqlcomm.CommandText & " FROM PS_PURCHASE_ITEM P LEFT JOIN PS_RECEIVE R  "
            ' SQL SUBSTRING is 1-based, so this takes characters 3–9 of PS_NO, the part after the
            ' yy prefix. btnPROCESS sends the same characters as @P_REF_NO using Substring(2, 7).
            sqlcomm.CommandText = sqlcomm.CommandText & " 	ON SUBSTRING(P.PS_NO,3,7) = R.REFNO  "
            ' Receive items are single characters. Purchase items 1–9 compare as their digit, and
            ' item 10 compares as 'A'.
            sqlcomm.CommandText = sqlcomm.CommandText & " 	AND CASE WHEN P.ITEM = 10 THEN 'A' ELSE CONVERT(VARCHAR(1),P.ITEM) END = R.ITEM "
            sqlcomm.CommandText = sqlcomm.CommandText & " 	AND P.[YEAR] = R.[YEAR] "
            ' Only rows marked '*' for the store that already have an invoice date are listed.
            sqlcomm.CommandText = sqlcomm.CommandText & " WHERE P.STORE_FLAG = '*'  "
            sqlcomm.CommandText = sqlcomm.CommandText & "  AND P.INV_DATE IS NOT NULL  "
            ' The prefix is bound as a parameter rather than pasted into the SQL text.
            sqlcomm.CommandText = sqlcomm.CommandText & "  AND P.PS_NO LIKE @P_PS_NO"
            sqlcomm.CommandText = sqlcomm.CommandText & " ORDER BY P.PS_NO, P.ITEM "

            sqlcomm.Parameters.AddWithValue("@P_PS_NO", ps_no)


            Dim SDA As New SqlClient.SqlDataAdapter
            SDA.SelectCommand = sqlcomm
            ' Cleared before Fill, so the results replace the earlier list instead of merging with
            ' it.
            DataTable1.Clear()
            SDA.Fill(DataTable1)
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' This check runs after the Try, so it also shows its message when the query has failed.
        If DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีข้อมูลที่จะโอน สำหรับวันที่นี้")
            TbxProcessDate.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Returns True when the first listed purchase item for the chosen day, in PS_NO then ITEM
    ''' order, already has a joined PS_RECEIVE row. btnPROCESS uses this to choose between its
    ''' delete-then-process path and its plain process path.
    ''' </summary>
    Private Function checkOldData() As Boolean
        Dim isCheckPS_NO As Boolean = False
        Dim llastRefNo As String = ""

        If TbxProcessDate.Text.Trim <> "" Then

            Dim lbranch As String = getBranch()
            Dim ps_no As String = TbxProcessDate.Text.Trim.Substring(8, 2) & TbxProcessDate.Text.Trim.Substring(3, 2) & TbxProcessDate.Text.Trim.Substring(0, 2) & "%"

            Try
                sqlconn.Open()
                Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand

                ' Uses the same join and filter as LoadData, but TOP 1 with ORDER BY means only
                ' that first purchase item is looked at.
                sqlcomm.CommandText = " SELECT top 1 r.refno " &
                " FROM PS_PURCHASE_ITEM P LEFT JOIN PS_RECEIVE R  " &
                " 	ON SUBSTRING(P.PS_NO,3,7) = R.REFNO  " &
                " 	AND CASE WHEN P.ITEM = 10 THEN 'A' ELSE CONVERT(VARCHAR(1),P.ITEM) END = R.ITEM " &
                " 	AND P.[YEAR] = R.[YEAR] " &
                " WHERE P.STORE_FLAG = '*'  " &
                "  AND P.INV_DATE IS NOT NULL  " &
                "  AND P.PS_NO LIKE @P_PS_NO  " &
                " ORDER BY P.PS_NO, P.ITEM "

                sqlcomm.Parameters.AddWithValue("@P_PS_NO", ps_no)

                Dim sdr As SqlDataReader = sqlcomm.ExecuteReader
                If sdr.Read Then
                    ' When the first item has no receive row, the left join gives NULL, and NULL
                    ' becomes "" here, so the result is False.
                    llastRefNo = sdr("REFNO").ToString
                End If
                sdr.Close()

            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If

        ' An empty date or a failed query also leaves llastRefNo empty, and the function then
        ' returns False.
        If llastRefNo.ToString = "" Then
            isCheckPS_NO = False
        Else
            isCheckPS_NO = True
        End If

        Return isCheckPS_NO

    End Function

    ''' <summary>
    ''' Runs after each row deletion in DataTable1 and renumbers the grid_item column through
    ''' RearrangeItem.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' Re-arrange data in view Grid1 each time a row has been delete
        RearrangeItem(DataTable1, "grid_item")
    End Sub

    Private Sub BtnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnList.Click

        If TbxProcessDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ ที่ต้องการประมวลผล")
            Exit Sub
        End If

        LoadData()

    End Sub
    ''' <summary>
    ''' Checks the date, the period lock, and whether the listed rows belong to the typed date. It
    ''' then writes every listed row through PSP05_PROCESS in one transaction, first removing
    ''' untouched receive rows when checkOldData finds earlier receive data.
    ''' </summary>
    Private Sub btnPROCESS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPROCESS.Click
        If TbxProcessDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ ที่ต้องการประมวลผล")
            Exit Sub
        End If

        ' A store month-year that is already locked cannot be processed again.
        If IsYearMonthLock_Store(ThDate2DBDate(TbxProcessDate.Text.Trim)) Then
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถประมวลผลได้")
            TbxProcessDate.Focus()
            Exit Sub
        End If

        If DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีข้อมูลที่จะโอน สำหรับวันที่นี้")
            TbxProcessDate.Focus()
            Exit Sub
        End If

        ' DataTable1 can still hold rows listed for another date if the date was changed without
        ' pressing BtnList again. Comparing the first row's PS_NO with the current yyMMdd prefix
        ' stops those rows from being processed under the wrong date.
        Dim listedRows() As DataRow = DataTable1.Select()
        If listedRows.Length > 0 AndAlso Not listedRows(0).Item("PS_NO").ToString.StartsWith(TbxProcessDate.Text.Trim.Substring(8, 2) & TbxProcessDate.Text.Trim.Substring(3, 2) & TbxProcessDate.Text.Trim.Substring(0, 2)) Then
            msgErr("ไม่มีข้อมูลที่จะโอน สำหรับวันที่นี้")
            TbxProcessDate.Focus()
            Exit Sub
        End If

        ' On this path existing receive rows are first deleted, after the user confirms; the else
        ' path only calls the procedure.
        If checkOldData() = True Then
            Dim ans As DialogResult = MessageBox.Show("ข้อมูลนี้ได้เคยมีการโอนข้อมูลแล้ว ต้องการโอนข้อมูลเข้า Store หรือไม่", "Question", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If ans = System.Windows.Forms.DialogResult.Yes Then
                ' After the Leave checks these equal ACC_MONTH and ACC_YEAR. saleyear also selects
                ' which receive rows the delete removes.
                Dim salemonth As Integer = CInt(TbxProcessDate.Text.Trim.Substring(3, 2))
                Dim saleyear As Integer = CInt(TbxProcessDate.Text.Trim.Substring(6, 4))

                Dim isOK As Boolean = False ' Do not have unsuccessful records
                Dim sqlTRAN As SqlClient.SqlTransaction = Nothing
                Try
                    sqlconn.Open()
                    ' A single transaction covers the deletes and every procedure call, so all of
                    ' them commit together or all are undone.
                    sqlTRAN = sqlconn.BeginTransaction
                    Dim sqlcommDELETE As SqlClient.SqlCommand = sqlconn.CreateCommand
                    ' Removes every item of that receive reference for the year, not only one
                    ' item.
                    sqlcommDELETE.CommandText = " delete from ps_receive where refno = @refno and year = @year "
                    sqlcommDELETE.Transaction = sqlTRAN
                    sqlcommDELETE.Connection = sqlconn

                    ' The reference is filled in per row below. The year stays the same for the
                    ' whole batch.
                    sqlcommDELETE.Parameters.Add("@refno", SqlDbType.VarChar, 255)
                    sqlcommDELETE.Parameters.AddWithValue("@year", saleyear)



                    ' For each listed row, decide whether its receive reference is still
                    ' untouched. Only then are its receive rows removed before they are written
                    ' again.
                    For i = 0 To DataTable1.Rows.Count - 1
                        If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then

                            Dim allDeleted As Boolean = False

                            Dim refno As String = DataTable1.Rows(i).Item("R_REFNO").ToString
                            ' Looks at every listed row with the same R_REFNO. The flag becomes
                            ' True when an existing receive row has its full quantity remaining,
                            ' and it drops to False at the first existing one that does not. Rows
                            ' with ISEXIST 'N' leave the flag as it is. Example: items 1 and 2 of
                            ' one reference, both with PQTY = REMAIN_QTY, give True; if item 2 had
                            ' stock used, the result is False and nothing is deleted.
                            For j As Integer = 0 To DataTable1.Rows.Count - 1
                                If DataTable1.Rows(j).RowState <> DataRowState.Deleted Then
                                    If refno = DataTable1.Rows(j).Item("R_REFNO").ToString Then
                                        If DataTable1.Rows(j).Item("ISEXIST").ToString = "Y" Then
                                            If DataTable1.Rows(j).Item("ISEQUALQTY").ToString = "Y" Then
                                                allDeleted = True
                                            Else
                                                allDeleted = False
                                                Exit For
                                            End If
                                        End If
                                    End If
                                End If
                            Next
                            ' Limiting the delete to the row whose ITEM is 1 sends a single delete
                            ' per reference, instead of one per item.
                            If DataTable1.Rows(i).Item("ISEXIST").ToString = "Y" And allDeleted = True And Val(DataTable1.Rows(i).Item("ITEM").ToString) = 1 Then
                                sqlcommDELETE.Parameters("@refno").Value = DataTable1.Rows(i).Item("R_REFNO").ToString
                                sqlcommDELETE.ExecuteNonQuery()
                            End If
                        End If
                    Next

                    ' One command is built for the whole batch, and its parameter values are
                    ' overwritten for each row before each ExecuteNonQuery.
                    Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
                    sqlcomm.CommandText = "[PSP05_PROCESS]"
                    sqlcomm.CommandType = CommandType.StoredProcedure
                    sqlcomm.Transaction = sqlTRAN
                    sqlcomm.Connection = sqlconn
                    ' Declared as VarChar, so numbers and dates from the row are sent as text. A
                    ' DBNull value read from the row is passed through as SQL NULL.
                    sqlcomm.Parameters.Add("@P_REF_NO", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_INV_DATE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_DO_NO", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_VCODE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PNAME", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PSIZE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PQTY", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_BAMT", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PERCENT", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PPRC", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_GCODE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PUNIT", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PCODE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_ACODE", SqlDbType.VarChar, 255)
                    ' Month, year and user stay the same for every row in the batch.
                    sqlcomm.Parameters.AddWithValue("@P_MONTH", salemonth)
                    sqlcomm.Parameters.AddWithValue("@P_YEAR", saleyear)
                    sqlcomm.Parameters.Add("@P_CASH_FLAG", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PO_NO", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PAMT", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_DUE_DATE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_ACTYPE", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PS_NO", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.Add("@P_PS_ITEM", SqlDbType.VarChar, 255)
                    sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    For i = 0 To DataTable1.Rows.Count - 1
                        If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then

                            ' Get ITEM
                            Dim ITEM As String
                            ITEM = ""
                            ITEM = DataTable1.Rows(i).Item("ITEM").ToString

                            ' And Keep to DB
                            sqlcomm.Parameters("@P_REF_NO").Value = DataTable1.Rows(i).Item("PS_NO").ToString.Substring(2, 7)
                            ' The item goes out as its plain number text, for example "10", not
                            ' the 'A' used in the join.
                            sqlcomm.Parameters("@P_ITEM").Value = ITEM

                            ' An empty invoice date is sent as NULL; any other value is converted
                            ' by ThDate2DBDate.
                            sqlcomm.Parameters("@P_INV_DATE").Value = IIf(DataTable1.Rows(i).Item("INV_DATE").ToString = "", DBNull.Value, ThDate2DBDate(DataTable1.Rows(i).Item("INV_DATE").ToString))
                            sqlcomm.Parameters("@P_DO_NO").Value = DataTable1.Rows(i).Item("DO_NO")
                            sqlcomm.Parameters("@P_VCODE").Value = DataTable1.Rows(i).Item("VCODE")
                            sqlcomm.Parameters("@P_PNAME").Value = DataTable1.Rows(i).Item("PNAME")
                            sqlcomm.Parameters("@P_PSIZE").Value = DataTable1.Rows(i).Item("PSIZE")
                            sqlcomm.Parameters("@P_PQTY").Value = DataTable1.Rows(i).Item("PQTY")
                            sqlcomm.Parameters("@P_BAMT").Value = DataTable1.Rows(i).Item("BAMT")
                            sqlcomm.Parameters("@P_PERCENT").Value = DataTable1.Rows(i).Item("PERCENT")
                            sqlcomm.Parameters("@P_PPRC").Value = DataTable1.Rows(i).Item("PPRC")
                            sqlcomm.Parameters("@P_GCODE").Value = DataTable1.Rows(i).Item("GCODE")
                            sqlcomm.Parameters("@P_PUNIT").Value = DataTable1.Rows(i).Item("PUNIT")
                            sqlcomm.Parameters("@P_PCODE").Value = DataTable1.Rows(i).Item("PCODE")
                            sqlcomm.Parameters("@P_ACODE").Value = DataTable1.Rows(i).Item("ACODE")
                            sqlcomm.Parameters("@P_CASH_FLAG").Value = DataTable1.Rows(i).Item("CASH_FLAG")
                            sqlcomm.Parameters("@P_PO_NO").Value = DataTable1.Rows(i).Item("PO_NO")
                            ' The line amount is price times quantity. Example: PPRC 12.5 and PQTY
                            ' 4 give 50. Non-numeric text reads as 0 through Val.
                            sqlcomm.Parameters("@P_PAMT").Value = Val(DataTable1.Rows(i).Item("PPRC").ToString) * Val(DataTable1.Rows(i).Item("PQTY").ToString)

                            sqlcomm.Parameters("@P_DUE_DATE").Value = IIf(DataTable1.Rows(i).Item("DUE_DATE").ToString = "", DBNull.Value, ThDate2DBDate(DataTable1.Rows(i).Item("DUE_DATE").ToString))
                            sqlcomm.Parameters("@P_ACTYPE").Value = DataTable1.Rows(i).Item("ACTYPE")
                            sqlcomm.Parameters("@P_PS_NO").Value = DataTable1.Rows(i).Item("PS_NO")
                            ' Carries the same ITEM value as @P_ITEM.
                            sqlcomm.Parameters("@P_PS_ITEM").Value = DataTable1.Rows(i).Item("ITEM")

                            sqlcomm.ExecuteNonQuery()
                        End If
                    Next

                    ' Committed only after every row has been written.
                    sqlTRAN.Commit()
                    isOK = True
                Catch ex As Exception
                    ' Rolling back also undoes the receive deletes made above.
                    If sqlTRAN IsNot Nothing Then sqlTRAN.Rollback()
                    msgErr(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                If isOK = True Then
                    msgOK("บันทึกข้อมูลเรียบร้อย")
                    ' Emptying the list after success means the rows must be listed again before
                    ' another run.
                    DataTable1.Clear()
                End If
            End If
        Else
            ' No receive row exists for the first listed item, so the rows are written without the
            ' delete step.
            Dim salemonth As Integer = CInt(TbxProcessDate.Text.Trim.Substring(3, 2))
            Dim saleyear As Integer = CInt(TbxProcessDate.Text.Trim.Substring(6, 4))

            Dim isOK As Boolean = False ' Do not have unsuccessful records
            Dim sqlTRAN As SqlClient.SqlTransaction = Nothing
            Try
                sqlconn.Open()
                sqlTRAN = sqlconn.BeginTransaction
                Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "[PSP05_PROCESS]"
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.Transaction = sqlTRAN
                sqlcomm.Connection = sqlconn
                sqlcomm.Parameters.Add("@P_REF_NO", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_INV_DATE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_DO_NO", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_VCODE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PNAME", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PSIZE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PQTY", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_BAMT", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PERCENT", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PPRC", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_GCODE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PUNIT", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PCODE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_ACODE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.AddWithValue("@P_MONTH", salemonth)
                sqlcomm.Parameters.AddWithValue("@P_YEAR", saleyear)
                sqlcomm.Parameters.Add("@P_CASH_FLAG", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PO_NO", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PAMT", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_DUE_DATE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_ACTYPE", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PS_NO", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.Add("@P_PS_ITEM", SqlDbType.VarChar, 255)
                sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                ' Same row-by-row call as in the confirmed branch: skip deleted rows and send the
                ' remaining ones in table order.
                For i = 0 To DataTable1.Rows.Count - 1
                    If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then

                        ' Get ITEM
                        Dim ITEM As String
                        ITEM = ""
                        ITEM = DataTable1.Rows(i).Item("ITEM").ToString

                        ' And Keep to DB
                        sqlcomm.Parameters("@P_REF_NO").Value = DataTable1.Rows(i).Item("PS_NO").ToString.Substring(2, 7)
                        sqlcomm.Parameters("@P_ITEM").Value = ITEM

                        sqlcomm.Parameters("@P_INV_DATE").Value = IIf(DataTable1.Rows(i).Item("INV_DATE").ToString = "", DBNull.Value, ThDate2DBDate(DataTable1.Rows(i).Item("INV_DATE").ToString))
                        sqlcomm.Parameters("@P_DO_NO").Value = DataTable1.Rows(i).Item("DO_NO")
                        sqlcomm.Parameters("@P_VCODE").Value = DataTable1.Rows(i).Item("VCODE")
                        sqlcomm.Parameters("@P_PNAME").Value = DataTable1.Rows(i).Item("PNAME")
                        sqlcomm.Parameters("@P_PSIZE").Value = DataTable1.Rows(i).Item("PSIZE")
                        sqlcomm.Parameters("@P_PQTY").Value = DataTable1.Rows(i).Item("PQTY")
                        sqlcomm.Parameters("@P_BAMT").Value = DataTable1.Rows(i).Item("BAMT")
                        sqlcomm.Parameters("@P_PERCENT").Value = DataTable1.Rows(i).Item("PERCENT")
                        sqlcomm.Parameters("@P_PPRC").Value = DataTable1.Rows(i).Item("PPRC")
                        sqlcomm.Parameters("@P_GCODE").Value = DataTable1.Rows(i).Item("GCODE")
                        sqlcomm.Parameters("@P_PUNIT").Value = DataTable1.Rows(i).Item("PUNIT")
                        sqlcomm.Parameters("@P_PCODE").Value = DataTable1.Rows(i).Item("PCODE")
                        sqlcomm.Parameters("@P_ACODE").Value = DataTable1.Rows(i).Item("ACODE")
                        sqlcomm.Parameters("@P_CASH_FLAG").Value = DataTable1.Rows(i).Item("CASH_FLAG")
                        sqlcomm.Parameters("@P_PO_NO").Value = DataTable1.Rows(i).Item("PO_NO")
                        ' Price times quantity, computed the same way as in the confirmed branch.
                        sqlcomm.Parameters("@P_PAMT").Value = Val(DataTable1.Rows(i).Item("PPRC").ToString) * Val(DataTable1.Rows(i).Item("PQTY").ToString)

                        sqlcomm.Parameters("@P_DUE_DATE").Value = IIf(DataTable1.Rows(i).Item("DUE_DATE").ToString = "", DBNull.Value, ThDate2DBDate(DataTable1.Rows(i).Item("DUE_DATE").ToString))
                        sqlcomm.Parameters("@P_ACTYPE").Value = DataTable1.Rows(i).Item("ACTYPE")
                        sqlcomm.Parameters("@P_PS_NO").Value = DataTable1.Rows(i).Item("PS_NO")
                        sqlcomm.Parameters("@P_PS_ITEM").Value = DataTable1.Rows(i).Item("ITEM")

                        sqlcomm.ExecuteNonQuery()
                    End If
                Next

                ' Committed only after every row has been written; a failure rolls back all of
                ' them.
                sqlTRAN.Commit()
                isOK = True
            Catch ex As Exception
                If sqlTRAN IsNot Nothing Then sqlTRAN.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If isOK = True Then
                msgOK("บันทึกข้อมูลเรียบร้อย")
                ' Emptying the list forces a new listing before the date can be processed again.
                DataTable1.Clear()
            End If
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        TbxProcessDate.Text = ""
        ' Resets the date box and its mask the same way the form does on load, then empties the
        ' listed rows.
        TbxProcessDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        DataTable1.Clear()
    End Sub
End Class
