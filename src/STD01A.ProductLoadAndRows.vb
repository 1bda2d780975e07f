' Maintains a product header and its numbered detail items on a form. Typing or leaving the
' product code box checks the code's two-character ledger prefix, then getData loads every product
' sharing the first eight characters into mainTable. getData splits the result: the "-00" row
' fills the header controls and the other rows become DataTable1 items. The grid buttons add,
' update and delete items in DataTable1, and deleted rows are copied into DataTable2. The handlers
' share one sqlconn, which each opens before its database helpers run and closes when they finish.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class STD01A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts references to the code across six purchasing, stock and person tables with UNION ALL,
    ''' so a repeated code adds to the total. The result is True only when that count is 0. If the
    ''' reader returns no row, or an exception is reported through msgErr, the result stays False.
    ''' The caller must pass an open connection.
    ''' </summary>
    Private Function checkCanUpdate(ByVal conn As SqlConnection, ByVal PCODE As String) As String
        Dim dr As SqlDataReader
        Dim ret As Boolean = False
        Try
            Dim sqlCanUpdate As SqlCommand = conn.CreateCommand
            sqlCanUpdate.CommandText = " Select count(*) has_data From  (SELECT PCODE FROM PS_PURCHASE_ORDER  " & vbCrLf & _
                           " 		UNION ALL SELECT PCODE FROM PS_REQUEST " & vbCrLf & _
                           " 		UNION ALL SELECT PCODE FROM PS_PURCHASE_ITEM " & vbCrLf & _
                           " 		UNION ALL SELECT PCODE FROM PS_RECEIVE " & vbCrLf & _
                           " 		UNION ALL SELECT PCODE FROM PS_STOCK_REMAIN  " & vbCrLf & _
                           " 		UNION ALL SELECT PCODE FROM PS_PERSON_STUFF) A " & vbCrLf & _
                           " 	Where PCODE = @P_PCODE "
            sqlCanUpdate.Parameters.AddWithValue("@P_PCODE", PCODE)
            ' count(*) always yields one row, so Read normally succeeds even when no table holds
            ' the code.
            dr = sqlCanUpdate.ExecuteReader
            If dr.Read Then
                If CType(Val(dr.Item("has_data")), Double) = 0 Then
                    ret = True
                Else
                    ret = False
                End If
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Returns the highest numeric value in the column among rows not in Deleted state. Non-numeric
    ''' values count as 0 through Val, and an empty table gives 0. For example, NO values 1, 3 and 2
    ''' give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ret As Integer = 0
        For Each dr As DataRow In DT.Rows
            ' Reading a field of a Deleted row throws, so such rows must be skipped.
            If dr.RowState = DataRowState.Deleted Then Continue For
            If ret < Val(dr.Item(ItemColName)) Then
                ret = CInt(Val(dr.Item(ItemColName)))
            End If
        Next
        Return ret
    End Function
    ''' <summary>
    ''' Renumbers by table position, not by the current value. Deleted rows keep their index, so
    ''' they leave gaps: three rows with the middle one deleted get 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For r As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(r).RowState = DataRowState.Deleted Then Continue For
            DT.Rows(r).Item(ItemColName) = r + 1
        Next
    End Sub
    ''' <summary>
    ''' Applies consistency rules to the focused item's DataTable1 row, chosen by the column that
    ''' now has focus. It runs only when exactly one grid row is selected. The row is found by
    ''' PCODE, and only the first match is changed.
    ''' </summary>
    Private Sub checkGridValueChanged()
        If Me.GridView1.RowCount > 0 And Me.GridView1.SelectedRowsCount = 1 Then
            Dim PCODE As String = Me.GridView1.GetFocusedRowCellValue("PCODE").ToString.Trim
            Dim wh As String = "PCODE = '" & PCODE & "'"
            Dim sort As String = ""
            Dim sr As DataRow()
            sr = DataTable1.Select(wh, sort)
            If sr.Length > 0 Then
                Dim col As String = Me.GridView1.FocusedColumn.FieldName
                Select Case col
                    Case "PNAME"
                        ' A blank name blanks the item's other descriptive fields. The flag
                        ' columns get DBNull instead of "", matching the values btnGAdd_Click
                        ' stores for unchecked boxes.
                        If sr(0)("PNAME").ToString = "" Then
                            sr(0)("PNAME_ENG") = ""
                            sr(0)("PSIZE") = ""
                            sr(0)("PSIZE_ENG") = ""
                            sr(0)("PSHELF") = ""
                            sr(0)("PSHELF_ENG") = ""
                            sr(0)("PUNIT") = ""
                            sr(0)("PUNIT_ENG") = ""
                            sr(0)("PRC") = ""
                            sr(0)("CANCELFLAG") = DBNull.Value
                            sr(0)("CANCELDATE") = ""
                            sr(0)("ASSET_CODE") = ""
                            sr(0)("ACODE") = ""
                            sr(0)("EQUIPMENT_FLAG") = DBNull.Value
                        End If
                    Case "CANCELFLAG"
                        ' "*" marks an item as cancelled, and a cancelled item must carry a date.
                        ' Today's date is filled in after the message. The en-US culture keeps the
                        ' year Gregorian in dd/MM/yyyy whatever the machine culture is.
                        If sr(0)("CANCELFLAG").ToString = "*" Then
                            If sr(0)("CANCELDATE").ToString = "" Then
                                msgErr("หากยกเลิกรายการนี้จำเป็นต้องกรอก Cancel Date ด้วย")
                                sr(0)("CANCELDATE") = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                            End If
                        Else
                            ' Removing the flag clears any date, so a date never stays on an item
                            ' that is not cancelled.
                            sr(0)("CANCELDATE") = ""
                        End If
                    Case "CANCELDATE"
                        If sr(0)("CANCELDATE").ToString = "" Then
                            If sr(0)("CANCELFLAG").ToString = "*" Then
                                msgErr("หากยกเลิกรายการนี้จำเป็นต้องกรอก Cancel Date ด้วย")
                                sr(0)("CANCELDATE") = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                            End If
                        Else
                            ' A date typed on an item that is not cancelled is discarded.
                            If sr(0)("CANCELFLAG").ToString <> "*" Then
                                sr(0)("CANCELDATE") = ""
                            End If
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs the same load as TbxPCODE_Leave, so both may fire for one entry. clearData runs before
    ''' the lookup so no old header survives a failed one. A code shorter than two characters makes
    ''' Substring throw, and the catch reports it. An empty box clears the header, the code and the
    ''' grid input fields.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        If TbxPCODE.Text.Trim <> "" Then
            clearData()
            sqlconn.Open()
            Try
                ' The first two characters are the ledger type that getData's join also uses for
                ' the account name.
                If checkACC_CODE_LEDGER(sqlconn, TbxPCODE.Text.Substring(0, 2)) = False Then
                    msgErr("ไม่มีรหัสแยกประเภทนี้ โปรดกรอกใหม่")
                    TbxPCODE.Text = ""
                    TbxPCODE.Focus()
                Else
                    getData(sqlconn, TbxPCODE.Text.Trim)
                End If
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                ' Finally closes the shared connection on every path, so the next handler can call
                ' Open again.
                sqlconn.Close()
            End Try
        Else
            clearData()
            TbxPCODE.Text = ""
            clearGdata()
        End If
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        If TbxPCODE.Text.Trim <> "" Then
            clearData()
            sqlconn.Open()
            Try
                If checkACC_CODE_LEDGER(sqlconn, TbxPCODE.Text.Substring(0, 2)) = False Then
                    msgErr("ไม่มีรหัสแยกประเภทนี้ โปรดกรอกใหม่")
                    TbxPCODE.Text = ""
                    TbxPCODE.Focus()
                Else
                    getData(sqlconn, TbxPCODE.Text.Trim)
                End If
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            clearData()
            TbxPCODE.Text = ""
            clearGdata()
        End If
    End Sub

    ''' <summary>
    ''' Loads the header row and all item rows that begin with the first eight characters of the
    ''' code. Input shorter than eight characters throws in Substring, and the catch reports it.
    ''' DataTable2 is also cleared, so copies of deleted rows from an earlier product are dropped.
    ''' </summary>
    Private Sub getData(ByVal conn As SqlConnection, ByVal PCODE As String)
        mainTable.Clear()
        Try
            Dim sqlGetMaster As SqlCommand = conn.CreateCommand
            Dim sql As String = ""
            ' Both date columns come back as text in style 103 (dd/mm/yyyy), the same format the
            ' grid and header boxes use. The join supplies ACNAME from the ledger whose ACTYPE
            ' matches the first two characters of PCODE.
            sql = "SELECT P.[PCODE], AC.ACNAME, P.[PNAME], P.PNAME_ENG, P.[PSIZE], P.PSIZE_ENG, P.[ACODE], P.[CODE_NOSIZE], P.[ACTYPE], P.[PGROUP], P.[PSHELF], P.PSHELF_ENG, P.[PUNIT], P.PUNIT_ENG, P.[EQUIPMENT_FLAG], P.[SUB_ACODE], P.[GROUP_PCODE], P.[USER_ID], CONVERT(VARCHAR(10), P.[UPDATE_DATE], 103) [UPDATE_DATE], P.[UPDATE_TIME], P.[CANCEL_FLAG], CONVERT(VARCHAR(10), P.[CANCEL_DATE], 103) [CANCEL_DATE], P.[UNIT_TYPE], P.[REFER_PRC], P.ASSET_CODE FROM [PS_PRODUCT_CODE] P LEFT JOIN [PS_ACCCODE_LEDGER] AC ON SUBSTRING(P.[PCODE], 1,2) = AC.ACTYPE WHERE P.[PCODE] LIKE @P_PCODE + '%' "

            sqlGetMaster.CommandText = sql
            sqlGetMaster.Parameters.AddWithValue("@P_PCODE", PCODE.Substring(0, 8))
            Dim sqlAdapter As New SqlDataAdapter
            Dim dr As DataRow
            sqlAdapter.SelectCommand = sqlGetMaster
            sqlAdapter.Fill(mainTable)
            DataTable1.Clear()
            DataTable2.Clear()
            If mainTable.Rows.Count > 0 Then
                For Each dr In mainTable.Rows
                    ' Characters 9 and 10 (zero-based) hold the item suffix, and "00" marks the
                    ' header. For example, "12345678-03" becomes an item with NO 3. A code shorter
                    ' than 11 characters throws here and stops the loop, leaving DataTable1 partly
                    ' filled.
                    If dr.Item("PCODE").ToString.Trim.Substring(9, 2) <> "00" Then
                        Dim drD As DataRow = DataTable1.NewRow
                        drD("PCODE") = dr.Item("PCODE").ToString.Trim
                        drD("PNAME") = dr.Item("PNAME").ToString.Trim
                        drD("PNAME_ENG") = dr.Item("PNAME_ENG").ToString.Trim
                        drD("PSIZE") = dr.Item("PSIZE").ToString.Trim
                        drD("PSIZE_ENG") = dr.Item("PSIZE_ENG").ToString.Trim
                        drD("PSHELF") = dr.Item("PSHELF").ToString.Trim
                        drD("PSHELF_ENG") = dr.Item("PSHELF_ENG").ToString.Trim
                        drD("PUNIT") = dr.Item("PUNIT").ToString.Trim
                        drD("PUNIT_ENG") = dr.Item("PUNIT_ENG").ToString.Trim
                        drD("PRC") = dr.Item("REFER_PRC").ToString.Trim
                        drD("CANCELFLAG") = dr.Item("CANCEL_FLAG").ToString.Trim
                        drD("CANCELDATE") = dr.Item("CANCEL_DATE").ToString.Trim
                        drD("USER_ID") = dr.Item("USER_ID").ToString.Trim
                        drD("NO") = CInt(dr.Item("PCODE").ToString.Trim.Substring(9, 2))
                        drD("ASSET_CODE") = dr.Item("ASSET_CODE").ToString.Trim
                        drD("ACODE") = dr.Item("ACODE").ToString.Trim
                        drD("EQUIPMENT_FLAG") = dr.Item("EQUIPMENT_FLAG").ToString.Trim
                        DataTable1.Rows.Add(drD)
                    End If
                Next
            End If
            ' Resets the box to the header form: eight characters, the separator, then "00".
            ' setHeaderFromMainTable needs this exact key.
            TbxPCODE.Text = TbxPCODE.Text.Substring(0, 8) & "-00"
            setHeaderFromMainTable(conn, TbxPCODE.Text.Trim)
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the header controls only when exactly one mainTable row matches the code. With no
    ''' match, the controls keep what clearData left. A "*" flag value checks the matching box. The
    ''' connection must already be open because checkACODE is called on it.
    ''' </summary>
    Private Sub setHeaderFromMainTable(ByVal conn As SqlConnection, ByVal PCODE As String)
        '--------------------------------------------------------------------------
        '------------------Set Data to header from mainTable ----------------------
        '--------------------------------------------------------------------------
        Dim wh As String = "PCODE = '" & PCODE & "'"
        Dim sort As String = ""
        Dim sr As DataRow()
        sr = mainTable.Select(wh, sort)
        If sr.Length = 1 Then
            CboPNAME.Text = sr(0)("PNAME").ToString.Trim
            CboPNAMEEng.Text = sr(0)("PNAME_ENG").ToString.Trim

            TbxACName.Text = sr(0)("ACNAME").ToString.Trim
            TbxPSHELF.Text = sr(0)("PSHELF").ToString.Trim
            TbxPSHELFEng.Text = sr(0)("PSHELF_ENG").ToString.Trim
            TbxPUNIT.Text = sr(0)("PUNIT").ToString.Trim
            TbxPUNITEng.Text = sr(0)("PUNIT_ENG").ToString.Trim
            TbxREFERPRC.Text = sr(0)("REFER_PRC").ToString.Trim
            tbxUPDATEDATE.Text = sr(0)("UPDATE_DATE").ToString.Trim
            tbxUSERID.Text = sr(0)("USER_ID").ToString.Trim
            ChkEQUIPMENTFLAG.Checked = IIf(sr(0)("EQUIPMENT_FLAG").ToString = "*", True, False)
            TbxACODE.Text = sr(0)("ACODE").ToString.Trim
            TbxAssetCode.Text = sr(0)("ASSET_CODE").ToString.Trim
            If TbxACODE.Text.Trim <> "" Then
                TbxAName.Text = checkACODE(conn, TbxACODE.Text)
            Else
                TbxAName.Text = ""
            End If
            ChkCancelled.Checked = IIf(sr(0)("CANCEL_FLAG").ToString = "*", True, False)
            TbxCancelDate.Text = sr(0)("CANCEL_DATE").ToString.Trim
        End If
    End Sub

    ''' <summary>
    ''' Shows the account name for the typed account code. An empty name from checkACODE counts as
    ''' an unknown code, so an error is shown and focus returns to the box. The connection is opened
    ''' and closed here without a Try.
    ''' </summary>
    Private Sub TbxACODE_KeyChange(ByVal key As String) Handles TbxACODE.KeyChange
        If TbxACODE.Text.Trim <> "" Then
            sqlconn.Open()
            TbxAName.Text = checkACODE(sqlconn, TbxACODE.Text)
            sqlconn.Close()
            If TbxAName.Text = "" Then
                msgErr("ไม่มีรหัสบัญชีนี้")
                TbxACODE.Focus()
            End If
        Else
            TbxAName.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Repeats TbxACODE_KeyChange's lookup when the box loses focus.
    ''' </summary>
    Private Sub TbxACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACODE.Leave
        If TbxACODE.Text.Trim <> "" Then
            sqlconn.Open()
            TbxAName.Text = checkACODE(sqlconn, TbxACODE.Text)
            sqlconn.Close()
            If TbxAName.Text = "" Then
                msgErr("ไม่มีรหัสบัญชีนี้")
                TbxACODE.Focus()
            End If
        Else
            TbxAName.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Checks the item input fields only when a size is entered. A blank size passes with no
    ''' checks. Each failing check shows a message, moves focus to the field and returns False.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If tbxGSize.Text.Trim <> "" Then
            If tbxGShelf.Text.Trim = "" Then
                msgErr("ควรระบุชั้นหรือที่เก็บสินค้าด้วย")
                ' Puts "-" in as a suggested shelf but still returns False, so the user must press
                ' the button again to accept it.
                tbxGShelf.Text = "-"
                tbxGShelf.Focus()
                Return False
            End If
            If tbxGUnit.Text.Trim = "" Then
                msgErr("ต้องกรอกหน่วยนับเป็นตัวเต็มด้วยด้วย เช่น อัน,ชิ้น,ตัว,..")
                tbxGUnit.Text = ""
                tbxGUnit.Focus()
                Return False
            End If

            If chkGCancel.Checked = True Then
                If tbxGCancelDate.Text.Trim = "" Then
                    msgErr("หากยกเลิกรายการนี้จำเป็นต้องกรอก Cancel Date ด้วย")
                    tbxGCancelDate.Focus()
                    Return False
                End If
            Else
                ' An unchecked cancel box clears the date, matching the grid rule that a date
                ' needs the cancelled flag.
                If chkGCancel.Checked = False Then
                    tbxGCancelDate.Text = ""
                End If
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' Appends a new item numbered one above the current highest NO, so gaps left by deletions are
    ''' not reused. The item code is the header's first nine characters plus the two-digit number.
    ''' For example, header "12345678-00" with highest NO 4 gives "12345678-05". A number above 99
    ''' yields three digits, because PadLeft only pads.
    ''' </summary>
    Private Sub btnGAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGAdd.Click
        If ValidateRow() Then
            ' Rows.Count includes every row still attached to DataTable1. Rows removed by
            ' btnGDelete_Click are detached, so they free space.
            If Me.DataTable1.Rows.Count >= MAXITEM Then
                MsgBox("Maximum Item is " & MAXITEM)
                Return
            End If
            Try
                Dim drD As DataRow
                Dim no As Integer = FindMaxItem(DataTable1, "NO")
                no = no + 1
                Dim pcode As String = TbxPCODE.Text.Substring(0, 9) & CStr(no).PadLeft(2, "0"c)
                drD = DataTable1.NewRow
                drD("PCODE") = pcode
                drD("PNAME") = CboGPNAME.Text.Trim
                drD("PNAME_ENG") = CboGPNAMEEng.Text.Trim
                drD("PSIZE") = tbxGSize.Text.Trim
                drD("PSIZE_ENG") = tbxGSizeEng.Text.Trim
                drD("PSHELF") = tbxGShelf.Text.Trim
                drD("PSHELF_ENG") = tbxGShelfEng.Text.Trim
                drD("PUNIT") = tbxGUnit.Text.Trim
                drD("PUNIT_ENG") = tbxGUnitEng.Text.Trim
                drD("PRC") = tbxGPrice.Text.Trim
                drD("CANCELFLAG") = IIf(chkGCancel.Checked = True, "*", DBNull.Value)
                drD("CANCELDATE") = tbxGCancelDate.Text.Trim
                drD("USER_ID") = LoginUser
                drD("NO") = no
                drD("ASSET_CODE") = TbxGAsset_code.Text.Trim
                drD("ACODE") = TbxGACODE.Text.Trim
                drD("EQUIPMENT_FLAG") = IIf(ChkGEQUIPMENTFLAG.Checked, "*", DBNull.Value)
                DataTable1.Rows.Add(drD)
                ' The sort keeps the grid ordered by item number after the append.
                DataTable1.DefaultView.Sort = String.Format("{0} {1}", "NO", "ASC")

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' The input fields are cleared even if adding failed.
            clearGdata()
            tbxGSize.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Writes the input fields back into the focused item. PCODE and NO are left unchanged, so the
    ''' item keeps its number. Afterwards the buttons return to add mode.
    ''' </summary>
    Private Sub BtnGUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click
        If ValidateRow() = True Then
            If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Dim INSrow As Object
                ' GetDataSourceRowIndex maps the grid's handle to the DataTable1 position, which
                ' differs from the handle once the view is sorted.
                INSrow = DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle))
                INSrow("PNAME") = CboGPNAME.Text.Trim
                INSrow("PNAME_ENG") = CboGPNAMEEng.Text.Trim
                INSrow("PSIZE") = tbxGSize.Text.Trim
                INSrow("PSIZE_ENG") = tbxGSizeEng.Text.Trim
                INSrow("PSHELF") = tbxGShelf.Text.Trim
                INSrow("PSHELF_ENG") = tbxGShelfEng.Text.Trim
                INSrow("PUNIT") = tbxGUnit.Text.Trim
                INSrow("PUNIT_ENG") = tbxGUnitEng.Text.Trim
                INSrow("PRC") = tbxGPrice.Text.Trim
                INSrow("CANCELFLAG") = IIf(chkGCancel.Checked = True, "*", DBNull.Value)
                INSrow("CANCELDATE") = tbxGCancelDate.Text.Trim
                INSrow("USER_ID") = LoginUser
                INSrow("ASSET_CODE") = TbxGAsset_code.Text.Trim
                INSrow("ACODE") = TbxGACODE.Text.Trim
                INSrow("EQUIPMENT_FLAG") = IIf(ChkGEQUIPMENTFLAG.Checked, "*", DBNull.Value)

                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                btnGDelete.Visible = False
            End If
            clearGdata()
            tbxGSize.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Removes every selected grid row after confirmation. Each row is first copied into DataTable2
    ''' with ImportRow, so the deleted items stay available there.
    ''' </summary>
    Private Sub btnGDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGDelete.Click
        If (Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle) Then
            If msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then
                Dim drlist As New ArrayList
                Dim selected() As Integer = Me.GridView1.GetSelectedRows()
                For i As Integer = 0 To selected.Length - 1
                    ' All rows are collected before any are removed, because each removal shifts
                    ' the data-source positions that the later selected handles map to.
                    Dim row As DataRow = DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(selected(i)))
                    DataTable2.ImportRow(row)
                    drlist.Add(row)
                Next
                For Each dr As DataRow In drlist
                    DataTable1.Rows.Remove(dr)
                Next
                GridView1.RefreshData()
                clearGdata()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Switching columns reapplies the row rules for the column that now has focus.
    ''' </summary>
    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged
        checkGridValueChanged()
    End Sub
End Class
