' Loads and checks one purchase request (PS_REQUEST) on this form through a single shared
' connection, sqlconn, which each method opens and closes itself except ISITEMEXIST, which borrows
' the caller's open connection and transaction. LoadDetail reads the header into the controls and
' then the item rows into DataTable1, slotting each received sub-row from PS_REQUEST_ITEM under
' its parent item. getLastestNo shows the highest existing request number for the chosen date and
' warehouse. ValidateSave and ValidateBookPONO gate saving on the accounting month and year and
' required fields. ISDATAEXIST and ISITEMEXIST answer "U" when a row exists and "A" when it does
' not.
Imports System.Data.SqlClient

Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows in TbxLastNo the highest IP_NO that starts with a date prefix plus the warehouse code,
    ''' or blank when none matches. The date text must be dd/MM/yyyy. For "15/03/2024" the year
    ''' becomes 2024+543=2567, so the prefix is "67"+"03"+"15" = "670315". With warehouse code W1
    ''' the LIKE pattern is "670315W1%". TOP 1 with a descending sort returns the largest match.
    ''' Text shorter than ten characters throws in Substring before the Try, so the exception is not
    ''' caught here.
    ''' </summary>
    Private Sub getLastestNo()
        If TbxIP_Date.Text.Trim = "" Then Return
        If LlkWH_Code.EditValue Is Nothing Then Return

        Dim CYear = (Val(TbxIP_Date.Text.Trim.Substring(6, 4).ToString) + 543).ToString
        Dim CMonth = TbxIP_Date.Text.Trim.Substring(3, 2)
        Dim CDay = TbxIP_Date.Text.Trim.Substring(0, 2)
        Dim ID As String = CYear.Substring(2, 2) & CMonth & CDay
        Dim QRY As String = ID + LlkWH_Code.EditValue + "%"

        Dim sql As SqlClient.SqlCommand
        Dim SQLDR As SqlClient.SqlDataReader
        Try
            sqlconn.Open()
            sql = sqlconn.CreateCommand
            sql.CommandText = " SELECT TOP 1 [IP_NO] FROM PS_REQUEST WHERE IP_NO LIKE @IP_NO " & _
                              " ORDER BY [IP_NO] DESC "
            sql.Parameters.AddWithValue("@IP_NO", QRY)
            SQLDR = sql.ExecuteReader

            If SQLDR.Read Then
                TbxLastNo.Text = SQLDR.Item("IP_NO").ToString
            Else
                TbxLastNo.Text = ""
            End If
            SQLDR.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the header controls and DataTable1 for the request number in TbxIP_NO. Save and Cancel
    ''' are enabled only when the header is found. Items are loaded only then. The inner Catch
    ''' reports query errors, and the outer Finally always closes sqlconn.
    ''' </summary>
    Private Sub LoadDetail()
        Dim FOUND As Boolean = False
        Try

            Dim SQL As SqlClient.SqlCommand
            Dim SQLDR As SqlClient.SqlDataReader
            Dim sqlcmd As SqlClient.SqlCommand
            Dim sqlSub As SqlClient.SqlCommand
            Dim ADO As SqlClient.SqlDataAdapter
            Dim SQLDR_item As SqlClient.SqlDataReader

            Try
                Dim DR As DataRow
                sqlconn.Open()
                SQL = sqlconn.CreateCommand
                SQL.CommandText = " SELECT DISTINCT R.[IP_NO], CONVERT(VARCHAR(10),R.[IP_DATE],103) IP_DATE " & _
                                    ",R. [USER_ID], CONVERT(VARCHAR(10),R.[UPDATE_DATE],103) " & _
                                    "UPDATE_DATE  , CONVERT(VARCHAR(10),R.[DEL_DATE],103) DEL_DATE, " & _
                                    "R.[DEP_CODE], S.GNAME SECTION_NAME, R.[REMARK], R.[PO_REQ_NO] " & _
                                    ", R.NO_A, W.WH_NAME, R.VCODE, V.VNAME  " & _
                                    "FROM [PS_REQUEST] R LEFT JOIN PS_WHCODE W ON R.NO_A = W.WH_CODE  " & _
                                    " " & vbTab & "LEFT JOIN PS_DEPARTMENT S ON R.DEP_CODE = S.GCODE " & _
                                    "LEFT JOIN PS_VENDER V ON R.VCODE = V.VCODE  " & _
                                    "WHERE R.IP_NO = @IP_NO "
                ' When several rows share the IP_NO, only the first row read fills the header
                ' controls.
                SQL.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
                SQLDR = SQL.ExecuteReader
                If SQLDR.Read Then
                    TbxIP_NO.Text = SQLDR.Item("IP_NO").ToString
                    TbxIP_Date.Text = SQLDR.Item("IP_DATE").ToString
                    TbxDel_date.Text = SQLDR.Item("DEL_DATE").ToString
                    LlkDep_code.EditValue = SQLDR.Item("DEP_CODE")
                    TbxDep_Name.Text = SQLDR.Item("SECTION_NAME").ToString
                    TbxRemark.Text = SQLDR.Item("REMARK").ToString
                    TbxPO_NO.Text = SQLDR.Item("PO_REQ_NO").ToString
                    LlkWH_Code.EditValue = SQLDR.Item("NO_A")
                    TbxWH_Name.Text = SQLDR.Item("WH_NAME").ToString
                    TbxVCode.Text = SQLDR.Item("VCODE").ToString
                    TbxVABV.Text = SQLDR.Item("VNAME").ToString
                    tbxUSER_ID.Text = SQLDR.Item("USER_ID").ToString
                    tbxUPDATE_DATE.Text = SQLDR.Item("UPDATE_DATE").ToString

                    FOUND = True
                    btnSAVE.Enabled = True
                    btnCANCEL.Enabled = True
                End If
                SQLDR.Close()

                ' Item rows get OLD_ITEM, a copy of ITEM, and db_flag '*'. DataTable1 is cleared
                ' before Fill, so rows from a previous request do not remain.
                If FOUND Then
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.CommandText = " SELECT R.[ITEM], R.[PCODE], R.PNAME, R.PSIZE, P.PUNIT " & _
                                         " " & vbTab & ", R.STOCK_QTY, R.ORDER_QTY, R.LAST_PRC LPRC, " & _
                                         "CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE, R.LAST_VCODE " & _
                                         "LVCODE, R.REM  , R.ORDER_FLAG, R.CANCEL_ORDER_FLAG, R.[ITEM] OLD_ITEM, '*' db_flag, R.ORDER_UNIT, R.ORDER_PACK_QTY " & _
                                         " FROM [PS_REQUEST] R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                                         " WHERE R.IP_NO = @IP_NO " & _
                                         " ORDER BY R.ITEM "
                    sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
                    ADO = New SqlClient.SqlDataAdapter
                    ADO.SelectCommand = sqlcmd
                    DataTable1.Clear()
                    ADO.Fill(DataTable1)

                    sqlSub = sqlconn.CreateCommand
                    ' Sub-rows have no ITEM value in DataTable1, so they come back as separate
                    ' rows. They are limited to those for which dbo.kk_fn_UTIL_IsINT(SUBITEM)
                    ' returns null, and they are ordered by parent ITEM.
                    sqlSub.CommandText = " SELECT R.[ITEM], R.[PCODE], R.PNAME, R.PSIZE, P.PUNIT " & _
                                         " , R.STOCK_QTY, R.ORDER_QTY, R.LAST_PRC LPRC, " & _
                                         "CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE, R.LAST_VCODE " & _
                                         "LVCODE, R.REM  , RI.SUBITEM, RI.RCV_QTY2, RI.VCODE, RI.INV_NO, " & _
                                         "CONVERT(VARCHAR(10), RI.RCV_DATE, 103) RCV_DATE, R.ORDER_FLAG, R.CANCEL_ORDER_FLAG, R.ORDER_UNIT, R.ORDER_PACK_QTY " & _
                                         " FROM PS_REQUEST_ITEM RI LEFT JOIN [PS_REQUEST] R ON R.IP_NO = RI.IP_NO AND R.ITEM = RI.ITEM " & _
                                         " LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE  " & _
                                         " WHERE R.IP_NO = @IP_NO " & _
                                         " AND dbo.kk_fn_UTIL_IsINT(RI.SUBITEM) is null " & _
                                         " ORDER BY R.ITEM  "
                    sqlSub.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
                    SQLDR_item = sqlSub.ExecuteReader

                    ' Each sub-row is inserted directly after its parent's block. If the table
                    ' already holds sub-rows for the item, it goes after the one with the highest
                    ' suffix. Otherwise it goes after the parent row itself.
                    While SQLDR_item.Read
                        Dim nITEM As String = SQLDR_item.Item("ITEM").ToString
                        Dim _origrow() As DataRow = DataTable1.Select("ITEM = '" & nITEM & "'", "")
                        Dim dIdx As Integer = -1
                        Dim dItmSub As String = ""
                        ' Implicit conversion to Double, so a non-numeric ITEM throws here and is
                        ' caught by the inner Catch.
                        Dim dItmBft As Double = nITEM
                        Dim dItmAfs As Double = nITEM + 1
                        Dim sSQL As String = "SUBITEM LIKE '" & nITEM & ".%'"
                        Dim foundRows() As DataRow = DataTable1.Select(sSQL, "")

                        If foundRows.Length > 0 Then
                            Dim vl1 As String = "0"
                            ' Keeps the largest numeric suffix. For 3.01 and 3.02 already present,
                            ' vl1 ends as "02", the suffix text with its padding.
                            For jj As Integer = 0 To foundRows.Length - 1
                                If CInt(vl1) > CInt(foundRows(jj).Item("SUBITEM").ToString.Split(".")(1)) Then
                                    vl1 = vl1
                                Else
                                    vl1 = foundRows(jj).Item("SUBITEM").ToString.Split(".")(1)
                                End If
                            Next
                            Dim nLast As Integer = foundRows.Length - 1
                            Dim vl2 As Integer = CInt(vl1) + 1
                            Dim vl3 As String = vl2.ToString
                            If vl3.Length = 1 Then vl3 = "0" & vl3
                            dItmSub = nITEM & "." & vl3

                            ' Looks up the row whose SUBITEM text is exactly item + "." + vl1.
                            ' Example: item 3 with 3.02 at index 5 gives dIdx = 6, so the new row
                            ' lands right below 3.02.
                            foundRows = DataTable1.Select("SUBITEM = '" & nITEM & "." & vl1 & "'", "")
                            If foundRows.Length > 0 Then
                                dIdx = DataTable1.Rows.IndexOf(foundRows(0)) + 1
                            End If
                        Else
                            ' For the first sub-row of an item, the insertion point is the row
                            ' after the parent ITEM row.
                            dItmSub = nITEM & ".01"
                            foundRows = DataTable1.Select("ITEM = '" & nITEM & "'", "")
                            If foundRows.Length > 0 Then
                                dIdx = DataTable1.Rows.IndexOf(foundRows(0)) + 1
                            End If
                        End If

                        ' ITEM is left DBNull, which marks the row as a sub-row. ValidateSave
                        ' relies on this when it skips the PCODE check for rows without ITEM.
                        ' SUBITEM, VCODE, RCV_QTY2, INV_NO and RCV_DATE are not returned by the
                        ' item query, so DataTable1 must already define these columns.
                        DR = DataTable1.NewRow
                        DR.Item("ITEM") = DBNull.Value
                        DR.Item("SUBITEM") = SQLDR_item.Item("SUBITEM").ToString
                        DR.Item("PCODE") = SQLDR_item.Item("PCODE").ToString
                        DR.Item("PNAME") = SQLDR_item.Item("PNAME").ToString
                        DR.Item("PSIZE") = SQLDR_item.Item("PSIZE").ToString
                        DR.Item("STOCK_QTY") = SQLDR_item.Item("STOCK_QTY").ToString
                        DR.Item("ORDER_UNIT") = SQLDR_item.Item("ORDER_UNIT").ToString
                        DR.Item("ORDER_PACK_QTY") = SQLDR_item.Item("ORDER_PACK_QTY").ToString
                        DR.Item("SUBITEM") = SQLDR_item.Item("SUBITEM").ToString
                        DR.Item("RCV_QTY2") = SQLDR_item.Item("RCV_QTY2").ToString
                        DR.Item("VCODE") = SQLDR_item.Item("VCODE").ToString
                        DR.Item("INV_NO") = SQLDR_item.Item("INV_NO").ToString
                        DR.Item("RCV_DATE") = SQLDR_item.Item("RCV_DATE").ToString
                        DataTable1.Rows.InsertAt(DR, dIdx)
                    End While

                    ' The read-only state of PNAME, PSIZE and STOCK_QTY follows the PNAME of the
                    ' grid's focused row on every pass. These columns are editable when that PNAME
                    ' is blank and locked otherwise.
                    If DataTable1.Rows.Count > 0 Then
                        For i As Integer = 0 To DataTable1.Rows.Count - 1
                            If GridView1.GetFocusedRowCellValue("PNAME").ToString = "" Then
                                GridView1.Columns.Item("PNAME").OptionsColumn.ReadOnly = False
                                GridView1.Columns.Item("PSIZE").OptionsColumn.ReadOnly = False
                                GridView1.Columns.Item("STOCK_QTY").OptionsColumn.ReadOnly = False
                            Else
                                GridView1.Columns.Item("PNAME").OptionsColumn.ReadOnly = True
                                GridView1.Columns.Item("PSIZE").OptionsColumn.ReadOnly = True
                                GridView1.Columns.Item("STOCK_QTY").OptionsColumn.ReadOnly = True
                            End If
                        Next
                    End If
                End If
            Catch ex As Exception
                DateFunction.msgErr(ex.Message)
            End Try
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the IP_NO of a request already using the PO number in TbxPO_NO, or "" when none
    ''' exists or the query fails. It does not exclude the request being edited, so that request's
    ''' own number can come back.
    ''' </summary>
    Function IsExistPONo() As String
        Dim RetStr As String = ""
        Try
            sqlconn.Open()
            Dim SQL As SqlClient.SqlCommand
            Dim SQLDR As SqlClient.SqlDataReader
            SQL = sqlconn.CreateCommand

            SQL.CommandText = "SELECT distinct IP_NO FROM PS_REQUEST WHERE PO_REQ_NO = @PO_NO "
            SQL.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            SQLDR = SQL.ExecuteReader

            If SQLDR.Read Then
                RetStr = SQLDR("IP_NO").ToString
            End If
            SQLDR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return RetStr
    End Function

    ''' <summary>
    ''' Checks run cheapest first: the date against the open accounting period, the required
    ''' lookups, the grid rows, and last the database period-lock check. Each failure shows a
    ''' message and returns False, focusing the offending field where there is one.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' The date text is assumed to be dd/MM/yyyy. The four-digit year is compared as typed,
        ' with no offset such as the one getLastestNo adds. Non-numeric text throws on the
        ' implicit Integer conversion.
        Dim IMN As Integer = TbxIP_Date.Text.Trim.Substring(3, 2)
        Dim IYR As Integer = TbxIP_Date.Text.Trim.Substring(6, 4)
        If IMN <> ACC_MONTH Then
            MessageBox.Show("เดือน ไม่ตรงกับในระบบ")
            TbxIP_Date.Focus()
            Return False
        End If
        If IYR <> ACC_YEAR Then
            MessageBox.Show("ปี ไม่ตรงกับในระบบ")
            TbxIP_Date.Focus()
            Return False
        End If
        If LlkWH_Code.EditValue Is Nothing Then
            MsgBox("กรุณากรอก WH Code ก่อนสั่งบันทึก")
            LlkWH_Code.Focus()
            Return False
        End If
        If LlkDep_code.EditValue Is Nothing Then
            MsgBox("กรุณากรอก [รหัสแผนก] ก่อนสั่งบันทึก")
            LlkDep_code.Focus()
            Return False
        End If

        If DataTable1.Rows.Count > 0 Then
            For i As Integer = 0 To DataTable1.Rows.Count - 1
                ' Rows marked Deleted are skipped, because reading fields from a deleted DataRow
                ' throws.
                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                    ' Only main rows, those with an ITEM, need a product code. Sub-rows inserted
                    ' by LoadDetail have a blank ITEM.
                    If DataTable1.Rows(i).Item("ITEM").ToString <> "" _
                        AndAlso DataTable1.Rows(i).Item("PCODE").ToString = "" Then

                        MsgBox("กรุณากรอก [รหัสสินค้า] ในตารางให้ครบถ้วน")
                        Return False
                    End If

                    ' Any row with a product code, sub-rows included, needs a positive
                    ' ORDER_PACK_QTY. A blank value gives Val = 0 and fails.
                    If DataTable1.Rows(i).Item("PCODE").ToString <> "" _
                        AndAlso Val(DataTable1.Rows(i).Item("ORDER_PACK_QTY").ToString) <= 0 Then

                        MsgBox("กรุณากรอก [จำนวนสั่ง] ในตารางให้ครบถ้วน")
                        Return False
                    End If
                End If

            Next
        End If
        ' The date is converted with ThDate2DBDate before asking whether that month and year are
        ' locked for stock.
        If IsYearMonthLock_Store(ThDate2DBDate(TbxIP_Date.Text.Trim)) Then
            msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxIP_Date.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Runs the same period, warehouse and department checks as ValidateSave, without the grid or
    ''' period-lock checks.
    ''' </summary>
    Private Function ValidateBookPONO() As Boolean
        Dim IMN As Integer = TbxIP_Date.Text.Trim.Substring(3, 2)
        Dim IYR As Integer = TbxIP_Date.Text.Trim.Substring(6, 4)
        If IMN <> ACC_MONTH Then
            MessageBox.Show("เดือน ไม่ตรงกับในระบบ")
            TbxIP_Date.Focus()
            Return False
        End If
        If IYR <> ACC_YEAR Then
            MessageBox.Show("ปี ไม่ตรงกับในระบบ")
            TbxIP_Date.Focus()
            Return False
        End If
        If LlkWH_Code.EditValue Is Nothing Then
            MsgBox("กรุณากรอก WH Code")
            LlkWH_Code.Focus()
            Return False
        End If
        If LlkDep_code.EditValue Is Nothing Then
            MsgBox("กรุณากรอก [รหัสแผนก] ก่อนสั่งบันทึก")
            LlkDep_code.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when a header with this IP_NO exists and "A" when none does. It returns "" if
    ''' the query fails, so callers must treat "" as neither. The reader is left open and is
    ''' released when Finally closes the connection.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim SQL As SqlClient.SqlCommand
        Dim SQLDR As SqlClient.SqlDataReader
        Dim RetStr As String = ""
        Try
            sqlconn.Open()
            SQL = sqlconn.CreateCommand
            SQL.CommandText = " SELECT DISTINCT [IP_NO] FROM PS_REQUEST WHERE IP_NO = @IP_NO "
            SQL.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
            SQLDR = SQL.ExecuteReader
            If SQLDR.Read Then
                'update
                RetStr = "U"
            Else
                'insert
                RetStr = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return RetStr
    End Function

    ''' <summary>
    ''' Runs inside the caller's transaction on the connection passed in, which must already be
    ''' open; that parameter hides the sqlconn field. The command gets TC because SqlClient requires
    ''' a command on a connection with a pending transaction to carry that transaction. The method
    ''' does not open or close the connection.
    ''' </summary>
    Private Function ISITEMEXIST(ByVal ITEM As Integer, ByVal sqlconn As SqlClient.SqlConnection, ByVal TC As SqlClient.SqlTransaction) As String
        Dim RetStr As String = ""
        Try
            Dim SQL As SqlClient.SqlCommand
            Dim SQLDR As SqlClient.SqlDataReader
            SQL = sqlconn.CreateCommand
            SQL.Connection = sqlconn
            SQL.Transaction = TC
            SQL.CommandText = " SELECT [IP_NO], item FROM PS_REQUEST WHERE IP_NO = @IP_NO and item = @ITEM "
            SQL.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
            SQL.Parameters.AddWithValue("@ITEM", ITEM)
            SQLDR = SQL.ExecuteReader
            If SQLDR.Read Then
                'update
                RetStr = "U"
            Else
                'insert
                RetStr = "A"
            End If
            ' Closing the reader frees the still-open connection for the caller's next command in
            ' the same transaction.
            SQLDR.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return RetStr
    End Function
End Class
