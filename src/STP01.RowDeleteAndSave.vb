' Edits, deletes and saves the item rows of a receiving document, which live in DataTable1 and are
' shown through GridView1. A delete moves a selected row into DataTable2 only when its PS_RECEIVE
' record is missing or lacks the "*" COMPLETE_FLAG. Saving first validates the header and rows,
' then uses ISDATAEXIST to choose between add and update. One transaction then generates a new
' reference number when adding, runs STP01_CANCEL for every row in DataTable2 and STP01_SAVE for
' every row in DataTable1. Every database method opens and closes the shared sqlconn itself, so
' none of them may be called while another holds it open.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class STP01
    Inherits System.Windows.Forms.Form

#Region "Grid -subprocedure-events"


    Private Sub GridView1_FocusedColumnChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedColumnChangedEventArgs) Handles GridView1.FocusedColumnChanged

    End Sub


#End Region


#Region "generalControls"
    ''' <summary>
    ''' When the GCODE editor loses focus, a non-blank code is passed to checkGCODE. If that returns
    ''' False, the DataTable1 row with the same ITEM has its GCODE blanked, the grid cell at column
    ''' index 4 is cleared, and focus goes back to that column.
    ''' </summary>
    Private Sub rpTbxGCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rpTbxGCODE.Leave
        If GridView1.SelectedRowsCount > 0 Then
            If GridView1.GetFocusedRowCellValue("GCODE").ToString.Trim <> "" Then
                If Not checkGCODE(GridView1.GetFocusedRowCellValue("GCODE").ToString) Then
                    Dim FoundRows() As System.Data.DataRow
                    Dim strITEM As String = GridView1.GetFocusedRowCellValue("ITEM").ToString
                    Dim findItem As String = "ITEM = '" & strITEM & "'"
                    Dim sortCol As String = ""
                    ' The ITEM value is quoted into a DataTable filter expression. Only the first
                    ' matching row is changed.
                    FoundRows = Me.DataTable1.Select(findItem, sortCol)
                    If FoundRows.Length > 0 Then
                        DateFunction.msgErr("ไม่พบรหัสหน่วยงานที่ระบุหรือรหัสหน่วยงานนี้ได้ถูกยกเลิกไปแล้ว")
                        ' The DataRow and the focused grid cell are both blanked, so the data and
                        ' the display agree before focus is forced back.
                        FoundRows(0)("GCODE") = ""
                        GridView1.SetFocusedRowCellValue(GridView1.Columns(4), "")
                        GridView1.FocusedColumn = GridView1.Columns(4)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' When the PNAME editor is left with a blank name, the matching row loses every descriptive,
    ''' amount and serial value. A row without a name therefore keeps no leftover quantity or price,
    ''' which validateSave would otherwise let through.
    ''' </summary>
    Private Sub rpTbxGPNAME_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles rpTbxGPNAME.Leave
        If GridView1.SelectedRowsCount > 0 Then
            If GridView1.GetFocusedRowCellValue("PNAME").ToString.Trim = "" Then
                Dim FoundRows() As System.Data.DataRow
                Dim strITEM As String = GridView1.GetFocusedRowCellValue("ITEM").ToString
                Dim findItem As String = "ITEM = '" & strITEM & "'"
                Dim sortCol As String = ""
                FoundRows = Me.DataTable1.Select(findItem, sortCol)
                If FoundRows.Length > 0 Then
                    If GridView1.GetFocusedRowCellValue("PNAME").ToString = "" Then
                        FoundRows(0)("PNAME") = ""
                        FoundRows(0)("PSIZE") = ""
                        FoundRows(0)("PUNIT") = ""
                        FoundRows(0)("ORDER") = ""
                        FoundRows(0)("GCODE") = ""
                        ' These fields are set to empty strings, and btnSAVE_Click reads them
                        ' through Val, which turns "" into 0. A blanked row therefore saves with
                        ' zero amount and zero price.
                        FoundRows(0)("PQTY") = ""
                        FoundRows(0)("BAMT") = ""
                        FoundRows(0)("PERCENT") = ""
                        FoundRows(0)("SERIAL") = ""
                    End If
                End If
            End If
        End If

    End Sub

#End Region

#Region "RelatedtoGridItem"
    Private Sub btnGDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGDelete.Click
        ' The flow needs a focused row. Each selected row is checked against PS_RECEIVE, copied to
        ' DataTable2 when deletable, and only then removed from DataTable1.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim tonext As Boolean = False
            If DateFunction.msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then

                Dim rowsListlists As New ArrayList
                ' GetSelectedRows returns view row handles, not table indexes, so each handle is
                ' mapped through GetDataSourceRowIndex.
                Dim selectedRows() As Integer = GridView1.GetSelectedRows()
                Dim i As Integer
                For i = 0 To selectedRows.Length - 1
                    Dim rowHandle As Integer = selectedRows(i)

                    Dim dr As DataRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(rowHandle))

                    ' Skip wheather data has been used for Stock
                    '-----------------------------------------------------------
                    Try
                        ' Each selected row opens and closes the connection for its own lookup
                        ' query.
                        sqlconn.Open()
                        Dim objcmd As SqlClient.SqlCommand = sqlconn.CreateCommand

                        ' A row already in PS_RECEIVE with COMPLETE_FLAG "*" is blocked from
                        ' deletion. A row with no PS_RECEIVE record, or any other flag, may be
                        ' deleted.
                        objcmd.CommandText = "SELECT COMPLETE_FLAG" _
                                          & " FROM PS_RECEIVE" _
                                          & " WHERE [REFNO] = @P_REFNO " _
                                          & " AND [YEAR] = @P_YEAR " _
                                          & " AND [ITEM] = @P_ITEM "

                        ' The year is taken as the first four characters of ThDate2DBDate's
                        ' result, the same way ISDATAEXIST and the save procedures take it.
                        objcmd.Parameters.AddWithValue("@P_YEAR", DateFunction.ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
                        objcmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                        objcmd.Parameters.AddWithValue("@P_ITEM", dr("ITEM").ToString)

                        Dim ds As SqlDataReader = objcmd.ExecuteReader
                        If ds.Read Then

                            If ds("COMPLETE_FLAG").ToString = "*" Then
                                tonext = False
                                MessageBox.Show("Item ที่ " & dr("ITEM").ToString & "ไม่สามารถลบได้เนื่องจากถูกเบิกไปหมดแล้ว")
                            Else
                                tonext = True
                            End If
                        Else
                            tonext = True
                        End If
                        ds.Close()

                    Catch ex As Exception
                        ' If the lookup throws, the row is kept in the grid.
                        tonext = False
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try
                    '----------------------------------------------------------

                    If tonext Then
                        ' ImportRow copies the row into DataTable2, which is how btnSAVE_Click
                        ' learns which items to cancel. Rows.Remove below takes the row out of
                        ' DataTable1 entirely, so this copy is the only record of the delete.
                        Me.DataTable2.ImportRow(dr)
                        rowsListlists.Add(dr)
                    End If
                Next

                ' Removal is deferred until every selected handle is mapped. Removing rows inside
                ' the first loop would shift the data-source indexes of the handles still to be
                ' processed.
                For Each dr As DataRow In rowsListlists
                    Me.DataTable1.Rows.Remove(dr)
                Next

                GridView1.RefreshData()
                Call clearGData()
                tbxGITEM.Text = ""
            End If
            ' RearrangeItem runs whenever a row was focused, even when the user answered No.
            RearrangeItem(Me.DataTable1, "ITEM")
        End If
        ' setTotalBaht is called on every click, including when no row is focused.
        Call setTotalBaht()
    End Sub

    Private Sub tbxGPERCENT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGPERCENT.Leave
        ' A blank percent becomes "0.00", so the save's Val of PERCENT yields 0 and no discount is
        ' applied.
        If Me.tbxGPERCENT.Text.Trim = "" Then
            Me.tbxGPERCENT.EditValue = "0.00"
        End If
    End Sub

    Private Sub btnGClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call clearGData()
        Me.tbxGITEM.Text = ""
    End Sub

    ''' <summary>
    ''' Typing an item number jumps to its grid row only if exactly one DataTable1 row has that
    ''' ITEM. With zero or several matches, the entry fields are cleared but the typed number is put
    ''' back.
    ''' </summary>
    Private Sub tbxGITEM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGITEM.Leave
        If tbxGITEM.Text.Trim <> "" Then
            Dim FoundRows() As System.Data.DataRow
            Dim strITEM As String = Me.tbxGITEM.Text.Trim
            Dim findItem As String = "ITEM = '" & strITEM & "'"
            Dim sortCol As String = ""
            FoundRows = Me.DataTable1.Select(findItem, sortCol)

            If FoundRows.Length = 1 Then
                Call FindGridRow(GridControl1, GridView1, "ITEM", strITEM)
            Else
                Call clearGData()
                Me.tbxGITEM.Text = strITEM
            End If
        End If

    End Sub

#End Region


#Region "Function"
    ''' <summary>
    ''' Header fields are checked in order: the first blank one gets a message and focus, and the
    ''' check stops there. Each non-deleted row then needs PNAME and GCODE. The month-lock query
    ''' runs last, so it only hits the database once the form input is complete.
    ''' </summary>
    Private Function validateSave() As Boolean
        If TbxCurrentDate.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกวันที่")
            TbxCurrentDate.Focus()
            Return False
        End If
        If TbxInvDate.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกวันที่รับ")
            TbxInvDate.Focus()
            Return False
        End If
        If TbxInvNo.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกเลขที่ใบส่ง")
            TbxInvNo.Focus()
            Return False
        End If
        If TbxVCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกรหัสผู้ขาย")
            TbxVCode.Focus()
            Return False
        End If

        If DataTable1.Rows.Count > 0 Then
            For i As Integer = 0 To DataTable1.Rows.Count - 1
                ' Reading the fields of a Deleted row throws DeletedRowInaccessibleException, so
                ' such rows are skipped.
                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                    If DataTable1.Rows(i)("PNAME").ToString = "" Then
                        MsgBox("กรุณากรอก [รายการ] ในตารางให้ครบถ้วน")
                        Return False
                    End If

                    If DataTable1.Rows(i)("GCODE").ToString = "" Then
                        MsgBox("กรุณากรอก [รหัสผู้สั่ง] ในตารางให้ครบถ้วน")
                        Return False
                    End If
                End If

            Next
        End If


        If IsYearMonthLock_Store(DateFunction.ThDate2DBDate(TbxCurrentDate.Text.Trim)) = True Then
            DateFunction.msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxCurrentDate.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns "U" when a PS_RECEIVE header with this year and REFNO exists and "A" when none does.
    ''' If the query throws, the error is shown and the result stays an empty string.
    ''' </summary>
    Private Function ISDATAEXIST() As String

        Dim rtn_Str As String = ""


        Try
            sqlconn.Open()
            Dim objcmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            objcmd.CommandText = " SELECT R.[YEAR], R.[REFNO]" _
                                 & " FROM [PS_RECEIVE] R " _
                                 & " WHERE R.[YEAR] = @YEAR" _
                                 & " AND R.[REFNO]= @REFNO "


            objcmd.Parameters.AddWithValue("@YEAR", DateFunction.ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
            objcmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)


            Dim ds As SqlDataReader
            ds = objcmd.ExecuteReader
            If ds.Read Then
                rtn_Str = "U" 'Have to Update
            Else
                rtn_Str = "A" 'Have to Add New
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return rtn_Str
    End Function

    ''' <summary>
    ''' The save runs in four steps: validate, decide add or update, run the transaction, then
    ''' reload the form under the reference number the save returned.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If Not validateSave() Then
            Exit Sub
        End If

        Dim ikn, act, getRefno As String
        Dim ise As Boolean = False

        getRefno = ""
        ikn = ""
        act = ""

        ' A blank reference number is always an add, with no database check.
        If TbxRefNo.Text.Trim = "" Then
            act = "A"
        Else
            ' ISDATAEXIST may run twice, once per branch, each time as a separate query. If both
            ' calls return an empty string, act stays empty and the save continues like an update
            ' using TbxRefNo.
            If ISDATAEXIST() = "A" Then
                act = "A"
            ElseIf ISDATAEXIST() = "U" Then
                act = "U"
            End If
        End If

        Dim sqltran As SqlClient.SqlTransaction = Nothing
        ' Sequence generation, cancels and row saves share one transaction, so any exception rolls
        ' all of them back together.
        Try
            sqlconn.Open()
            sqltran = sqlconn.BeginTransaction
            Dim objcmdHeader As SqlClient.SqlCommand
            ''--GenSeqNumber
            If act = "A" Then
                objcmdHeader = sqlconn.CreateCommand
                objcmdHeader.CommandText = "[STP01_GEN_SEQUENCE]"
                objcmdHeader.CommandType = CommandType.StoredProcedure
                objcmdHeader.Transaction = sqltran
                ' The sequence procedure receives the raw TbxCurrentDate text split on "/": part 0
                ' goes to @P_DATE, part 1 to @P_MONTH and part 2 to @P_YEAR. The text is not
                ' converted through ThDate2DBDate first.
                objcmdHeader.Parameters.AddWithValue("@P_DATE", CStr(TbxCurrentDate.Text).Split("/"c)(0))
                objcmdHeader.Parameters.AddWithValue("@P_MONTH", CStr(TbxCurrentDate.Text).Split("/"c)(1))
                objcmdHeader.Parameters.AddWithValue("@P_YEAR", CStr(TbxCurrentDate.Text).Split("/"c)(2))
                objcmdHeader.Parameters.Add("@O_REFNO", SqlDbType.VarChar, 255)
                objcmdHeader.Parameters("@O_REFNO").Direction = ParameterDirection.Output

                objcmdHeader.ExecuteNonQuery()
                ' For an add, ikn holds the generated reference and becomes @P_REFNO for every
                ' saved row.
                ikn = CStr(objcmdHeader.Parameters("@O_REFNO").Value)
            End If
            ''-------------------------------------
            ''          Return Deleted List

            For Each dr As DataRow In DataTable2.Rows
                Dim objcmd4 As SqlClient.SqlCommand

                ' Each deleted item is cancelled with its old order, old order item and old
                ' quantity. A blank value is sent as DBNull.
                objcmd4 = sqlconn.CreateCommand
                objcmd4.CommandText = "[STP01_CANCEL]"
                objcmd4.CommandType = CommandType.StoredProcedure
                objcmd4.Transaction = sqltran

                objcmd4.Parameters.AddWithValue("@P_YEAR", DateFunction.ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
                objcmd4.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                objcmd4.Parameters.AddWithValue("@P_ITEM", dr("ITEM").ToString)
                objcmd4.Parameters.AddWithValue("@P_OLDORDER", IIf(dr("OLD_ORDER").ToString.Trim = "", DBNull.Value, dr("OLD_ORDER").ToString.Trim))
                objcmd4.Parameters.AddWithValue("@P_OLDORDERITEM", IIf(dr("OLD_ORDER_ITEM").ToString.Trim = "", DBNull.Value, dr("OLD_ORDER_ITEM").ToString.Trim))
                objcmd4.Parameters.AddWithValue("@p_OLDPQTY", IIf(dr("OLD_PQTY").ToString.Trim = "", DBNull.Value, dr("OLD_PQTY").ToString.Trim))
                objcmd4.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                objcmd4.ExecuteNonQuery()
            Next


            ''-----------------------

            Dim objcmd As SqlClient.SqlCommand

            ' A single command is built once and reused for every row. The per-row parameters are
            ' declared with a type only and get their values inside the loop.
            objcmd = sqlconn.CreateCommand
            objcmd.Transaction = sqltran
            objcmd.CommandText = "[STP01_SAVE]"
            objcmd.CommandType = CommandType.StoredProcedure

            objcmd.Parameters.AddWithValue("@P_YEAR", DateFunction.ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4))
            objcmd.Parameters.AddWithValue("@P_REFNO", IIf(act = "A", ikn, TbxRefNo.Text.Trim))
            objcmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
            objcmd.Parameters.AddWithValue("@P_INVDATE", DateFunction.ThDate2DBDate(TbxInvDate.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_INVNO", IIf(TbxInvNo.Text.Trim = "", DBNull.Value, TbxInvNo.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_VCODE", IIf(TbxVCode.Text.Trim = "", DBNull.Value, TbxVCode.Text.Trim))
            objcmd.Parameters.Add("@P_PNAME", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_PSIZE", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_PQTY", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_BAMT", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_PERCENT", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_GCODE", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_PUNIT", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_ORDERNO", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_ORDER_ITEM", SqlDbType.VarChar, 255)
            ' The month is read from characters 5–6 of ThDate2DBDate's result, beside the year in
            ' characters 0–3.
            objcmd.Parameters.AddWithValue("@P_MONTH", DateFunction.ThDate2DBDate(TbxCurrentDate.Text).Substring(5, 2))
            ' The cash flag is sent as "*" when checked and DBNull otherwise.
            objcmd.Parameters.AddWithValue("@P_CASH_FLAG", IIf(ChkCashFlag.Checked = False, DBNull.Value, "*"))
            objcmd.Parameters.Add("@P_PAMT", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_PPRC", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_REMAIN_QTY", SqlDbType.VarChar, 255)
            objcmd.Parameters.AddWithValue("@P_STAMP_NO", IIf(TbxStampNo.Text.Trim = "", DBNull.Value, TbxStampNo.Text.Trim))
            objcmd.Parameters.AddWithValue("@P_TRANS_NO", IIf(TbxTransno.Text.Trim = "", DBNull.Value, TbxTransno.Text.Trim))
            objcmd.Parameters.Add("@P_OLDORDER", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@P_OLDORDERITEM", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@p_OLDPQTY", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@p_IP_NO", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@p_OLD_IP_NO", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@p_PCODE", SqlDbType.VarChar, 255)
            objcmd.Parameters.Add("@p_serial", SqlDbType.VarChar, 255)
            objcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            objcmd.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            objcmd.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output

            ' DataTable1 holds only live rows, because deletes removed rows outright, so every row
            ' is saved.
            For Each dr As DataRow In DataTable1.Rows

                objcmd.Parameters("@P_ITEM").Value = dr("ITEM")
                objcmd.Parameters("@P_PNAME").Value = dr("PNAME")
                objcmd.Parameters("@P_PSIZE").Value = dr("PSIZE")
                objcmd.Parameters("@P_PQTY").Value = dr("PQTY")
                objcmd.Parameters("@P_BAMT").Value = dr("BAMT")
                objcmd.Parameters("@P_PERCENT").Value = dr("PERCENT")
                objcmd.Parameters("@P_GCODE").Value = dr("GCODE")
                objcmd.Parameters("@P_PUNIT").Value = dr("PUNIT")
                objcmd.Parameters("@P_ORDERNO").Value = IIf(dr("ORDER").ToString = "", DBNull.Value, dr("ORDER"))
                objcmd.Parameters("@P_ORDER_ITEM").Value = dr("ORDER_ITEM")
                ' PAMT is the amount after the percent discount. For example, BAMT 1000 and
                ' PERCENT 10 give 1000 × (90 / 100) = 900.
                objcmd.Parameters("@P_PAMT").Value = Val(dr("BAMT").ToString) * ((100 - Val(dr("PERCENT").ToString)) / 100)
                ' PPRC is the discounted unit price. For example, BAMT 1000, PQTY 4 and PERCENT 10
                ' give 250 × 0.9 = 225. A zero or blank quantity yields "0". IIf evaluates both
                ' branches, but Double division by zero gives Infinity rather than an error, so
                ' the guard only selects the result.
                objcmd.Parameters("@P_PPRC").Value = IIf(Val(dr("PQTY").ToString) = 0, "0", ((Val(dr("BAMT").ToString) / Val(dr("PQTY").ToString)) * ((100 - Val(dr("PERCENT").ToString)) / 100)).ToString)
                objcmd.Parameters("@P_REMAIN_QTY").Value = dr("REMAIN_QTY")
                objcmd.Parameters("@P_OLDORDER").Value = IIf(dr("OLD_ORDER").ToString = "", DBNull.Value, dr("OLD_ORDER"))
                objcmd.Parameters("@P_OLDORDERITEM").Value = dr("OLD_ORDER_ITEM")
                objcmd.Parameters("@p_OLDPQTY").Value = dr("OLD_PQTY")
                objcmd.Parameters("@p_IP_NO").Value = IIf(dr("IP_NO").ToString = "", DBNull.Value, dr("IP_NO"))
                objcmd.Parameters("@p_OLD_IP_NO").Value = IIf(dr("OLD_IP_NO").ToString = "", DBNull.Value, dr("OLD_IP_NO"))
                objcmd.Parameters("@p_PCODE").Value = IIf(dr("PCODE").ToString = "", DBNull.Value, dr("PCODE"))
                objcmd.Parameters("@p_serial").Value = IIf(dr("SERIAL").ToString = "", DBNull.Value, dr("SERIAL"))
                objcmd.ExecuteNonQuery()

                ' getRefno is overwritten after each row, so it holds the value from the last row.
                ' With no rows in DataTable1 it stays empty.
                getRefno = CStr(objcmd.Parameters("@OUT_REF_NO").Value)

            Next
            sqltran.Commit()
            ise = True

        Catch ex As Exception
            ' Rolling back undoes the generated sequence, the cancels and any rows already saved.
            ' ise stays False, so the form keeps its current contents.
            If sqltran IsNot Nothing Then sqltran.Rollback()
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' After a successful commit the form is cleared and reloaded under the returned reference
        ' number.
        If ise Then
            DateFunction.msgOK("Ref# " & getRefno & " บันทึกข้อมูลเรียบร้อย")
            Call clearData()
            Call clearGData()
            Me.tbxGITEM.Text = ""
            ' DataTable1 is cleared before getData runs, so rows from before the save are not
            ' shown alongside the reloaded data.
            Me.DataTable1.Clear()
            TbxRefNo.Text = getRefno
            getData()
            getLastestNo()
        End If
    End Sub

#End Region

End Class
