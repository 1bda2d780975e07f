' Handles the item rows of the STP06 issue form. Leaving the product-code box looks up that year's
' stock and fills the row editors. Leaving the quantity box checks the quantity against the
' available figure. The add, update and delete buttons move editor values into and out of
' DataTable1, which backs GridView1, and clicking or refocusing the grid copies the focused row
' back into the editors and switches the buttons to edit mode. Each lookup opens the shared
' sqlconn and closes it in Finally, so sqlconn must be closed when a handler starts.
Imports System.Data.SqlClient

Partial Public Class STP06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the row editors for the typed product code and sets tbxGRQTY to the quantity available
    ''' for this document; tmpvar turns True only when every check passes, and any other outcome
    ''' ends in clearGData.
    ''' </summary>
    Private Sub tbxGPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGPCODE.Leave

        ' Leaving an empty box does nothing, so tabbing past it raises no message.
        If TbxGPCODE.Text.Trim = "" Then
            Exit Sub
        End If

        Dim tmpvar As Boolean
        Dim iPQTY As Decimal = 0
        Dim iRQTY As Decimal = 0

        tmpvar = False

        If TbxGPCODE.Text.Trim <> "" Then

            sqlconn.Open()
            Try

                Dim commd1 As SqlCommand = sqlconn.CreateCommand
                ' Because the WHERE filters on ST.[YEAR], a product with no stock row for that
                ' year returns no row and falls into the not-found branch; PQTY is rounded to two
                ' decimals, with a missing stock quantity read as 0.
                commd1.CommandText = " SELECT P.PCODE, P.PNAME, P.PSIZE, convert(decimal(19,2),ISNULL(ST.STOCK_QTY,0)) PQTY " & _
                                    "  , P.EQUIPMENT_FLAG " & _
                                    "  , ST.AVR_PRC, P.ACODE, P.PUNIT " & _
                                    "  , CASE WHEN EXISTS(SELECT PCODE FROM PS_STOCK_REMAIN WHERE PCODE = P.PCODE AND P.CANCEL_FLAG IS NOT NULL AND ST.[YEAR] = @YEAR) THEN 'Y' ELSE 'N' END ST_NOT_EXIST " & _
                                    "  FROM PS_PRODUCT_CODE P LEFT JOIN PS_STOCK_REMAIN ST ON P.PCODE = ST.PCODE " & _
                                    " " & vbTab & "LEFT JOIN PS_WITHDRAW W ON P.PCODE = W.PCODE AND W.ISSUE_TYPE = '3' AND W.[YEAR] = ST.[YEAR] " & _
                                    " WHERE ST.[YEAR] = @YEAR  " & _
                                    " AND P.PCODE = @PCODE "
                commd1.Parameters.AddWithValue("@PCODE", TbxGPCODE.Text.Trim)
                ' The year is cut from characters 7 to 10 of the date text, so the box must hold a
                ' dd/mm/yyyy-shaped value; a shorter text throws inside the Try and is shown by
                ' the Catch.
                commd1.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))

                Dim reader1 As SqlDataReader
                reader1 = commd1.ExecuteReader()

                If reader1.Read Then

                    ' The checks run in order: an EQUIPMENT_FLAG of '*' is rejected first, then an
                    ' ST_NOT_EXIST of 'Y', and only a row passing both fills the editors.
                    If reader1("EQUIPMENT_FLAG").ToString.Trim = "*" Then
                        DateFunction.msgErr("รหัสนี้เป็นของใช้ส่วนตัว..กรอกไม่ได้")
                        TbxGPCODE.Text = ""
                        TbxGPCODE.Focus()
                    ElseIf reader1("ST_NOT_EXIST").ToString.Trim = "Y" Then
                        DateFunction.msgErr("ไม่มีรหัสนี้ในแฟ้มของใช้ทั่วไป")
                        TbxGPCODE.Text = ""
                        TbxGPCODE.Focus()
                    Else
                        TbxGPCODE.Text = reader1("PCODE").ToString.Trim
                        tbxGPNAME.Text = reader1("PNAME").ToString.Trim
                        tbxGPSIZE.Text = reader1("PSIZE").ToString.Trim
                        tbxGPQTY.Text = reader1("PQTY").ToString.Trim
                        tbxGPRC.Text = reader1("AVR_PRC").ToString.Trim
                        tbxGACODE.Text = reader1("ACODE").ToString.Trim
                        TbxPunit.Text = reader1("PUNIT").ToString.Trim
                        ' The stock quantity is kept as a number so it can be added to the earlier
                        ' issued quantity below.
                        iPQTY = Val(reader1("PQTY").ToString)
                        tmpvar = True
                    End If
                Else
                    DateFunction.msgErr("รหัสสินค้านี้ไม่มี")
                    TbxGPCODE.Text = ""
                    TbxGPCODE.Focus()
                End If

                ' The first reader must be closed before commd2 executes on the same connection,
                ' because a SqlConnection without MARS allows only one open reader.
                reader1.Close()

                If tmpvar = True Then
                    Dim commd2 As SqlCommand = sqlconn.CreateCommand
                    ' Reads the quantity already recorded for this product under the current
                    ' reference number, with the year taken from ACC_YEAR rather than the date
                    ' box; when there is no row, iRQTY stays 0.
                    commd2.CommandText = "SELECT CONVERT(decimal(19,2), (W.ISSUE_QTY)) [RQTY] " & _
                                         " FROM PS_WITHDRAW W " & _
                                         " WHERE W.[YEAR] = @YEAR AND W.[REFNO] = @P_REFNO AND W.[PCODE] = @P_PCODE "
                    commd2.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    commd2.Parameters.AddWithValue("@YEAR", generalModule.ACC_YEAR)
                    commd2.Parameters.AddWithValue("@P_PCODE", TbxGPCODE.Text.Trim)
                    Dim reader2 As SqlDataReader
                    reader2 = commd2.ExecuteReader()

                    If reader2.Read Then
                        iRQTY = Val(reader2("RQTY").ToString)
                    End If
                    reader2.Close()

                End If

            Catch ex As Exception
                DateFunction.msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The available figure is stock plus what this reference already issued, e.g. stock 10
            ' and an earlier issue of 4 give 14; after any failure both parts are 0.
            tbxGRQTY.EditValue = Val(iPQTY + iRQTY)

            If tmpvar = False Then
                Call clearGData()
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Checks the issue quantity and recomputes the remaining stock in tbxGPQTY; a nonzero value is
    ''' handled here, while a zero value is left for ValidateRow to reject.
    ''' </summary>
    Private Sub tbxGQTY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGQTY.Leave

        ' With no product chosen, an empty quantity is quietly set to 0 instead of raising a
        ' message.
        If tbxGQTY.Text.Trim = "" And TbxGPCODE.Text.Trim = "" Then
            tbxGQTY.Text = 0
            Exit Sub
        End If

        If tbxGQTY.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกจำนวนเบิกในช่อง [จำนวนเบิก]")
            tbxGQTY.Text = 0
            tbxGQTY.Focus()
            Exit Sub

        ElseIf tbxGQTY.Text.Trim <> "" And Val(tbxGQTY.EditValue.ToString) <> 0 Then

            ' Rewrites the text from the numeric value, so text such as 5.50 becomes 5.5 before
            ' the comparisons.
            tbxGQTY.Text = (Val(tbxGQTY.EditValue.ToString)).ToString

            ' A negative quantity resets the box to 0 and restores the remaining figure to the
            ' full available amount, without a message.
            If Val(tbxGQTY.Text.Trim) < 0 Then
                tbxGQTY.Text = 0
                tbxGPQTY.Text = tbxGRQTY.Text.Trim
                tbxGQTY.Focus()
                Exit Sub
            ElseIf Val(tbxGQTY.EditValue.ToString) > Val(tbxGRQTY.EditValue.ToString) Then
                DateFunction.msgErr("ไม่สามารถเบิกจำนวนมากกว่ายอดคงเหลือได้")
                tbxGQTY.Text = 0
                tbxGPQTY.Text = tbxGRQTY.Text.Trim
                tbxGQTY.Focus()
                Exit Sub
            Else
                ' Example: 14 available and 5 issued leave 9 in tbxGPQTY.
                tbxGPQTY.EditValue = Val(tbxGRQTY.EditValue.ToString) - Val(tbxGQTY.EditValue.ToString)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Accepts the account code only if PS_ACCCODE holds it; otherwise the box is emptied and
    ''' refocused.
    ''' </summary>
    Private Sub tbxGACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGACODE.Leave
        If tbxGACODE.Text.Trim <> "" Then
            Dim tmpvar As Boolean
            tmpvar = False
            sqlconn.Open()

            Dim commd As SqlCommand
            Dim reader As SqlDataReader
            Try
                commd = sqlconn.CreateCommand
                commd.CommandText = "SELECT ACODE FROM PS_ACCCODE WHERE ACODE = @P_ACCODE"
                commd.Parameters.AddWithValue("@P_ACCODE", tbxGACODE.Text.Trim)
                reader = commd.ExecuteReader
                If reader.Read Then
                    tmpvar = True
                Else
                    DateFunction.msgErr("ไม่พบรหัสบัญชีที่ระบุ")
                    tbxGACODE.Text = ""
                    tbxGACODE.Focus()
                End If
                reader.Close()
            Catch ex As Exception
                DateFunction.msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' This also clears the box when the query threw, since tmpvar is still False then.
            If tmpvar = False Then
                tbxGACODE.Text = ""
            End If

        End If
    End Sub

    ''' <summary>
    ''' Shared by add and update; the quantity test runs only once a code is present, and
    ''' non-numeric text counts as zero because Val returns 0 for it.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If TbxGPCODE.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกรหัสสินค้าแยกประเภท")
            TbxGPCODE.Focus()
            Return False

        ElseIf tbxGQTY.Text.Trim = "" Or Val(tbxGQTY.Text.Trim) = 0 Then
            DateFunction.msgErr("กรอกเป็น 0 ไม่ได้")
            tbxGQTY.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Adds the editor values as a new row, or switches to editing when the product code is already
    ''' in the table.
    ''' </summary>
    Private Sub btnGAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGAdd.Click

        If ValidateRow() = False Then Exit Sub

        ' The row count is capped at MAXITEM before any duplicate check.
        If DataTable1.Rows.Count >= MAXITEM Then
            MsgBox("Maximum Item is " & MAXITEM)
            Exit Sub
        End If

        ' A duplicate code is never added twice: the existing row is loaded into the editors, the
        ' code box is locked and only update and delete are offered.
        For i As Integer = 0 To DataTable1.Rows.Count - 1

            With DataTable1.Rows(i)
                Dim t As String = .Item("PCODE").ToString.Trim

                If t = TbxGPCODE.Text.Trim Then
                    MessageBox.Show("รหัสสินค้าแยกประเภทนี้กรอกซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    ' Setting the focused row from code leaves the grid unfocused, so the grid
                    ' handlers below skip it and this block fills the editors itself.
                    GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                    tbxGItem.Text = .Item("ITEM").ToString
                    TbxGPCODE.Text = .Item("PCODE").ToString
                    tbxGPNAME.Text = .Item("PNAME").ToString
                    tbxGPSIZE.Text = .Item("PSIZE").ToString
                    tbxGQTY.Text = .Item("QTY").ToString
                    tbxGPRC.Text = .Item("PRC").ToString
                    tbxGACODE.Text = .Item("ACODE").ToString
                    tbxGRQTY.Text = .Item("RQTY").ToString
                    tbxGPQTY.Text = .Item("PQTY").ToString
                    TbxPunit.Text = .Item("PUNIT").ToString
                    TbxGPCODE.Enabled = False
                    BtnGUpdate.Visible = True
                    btnGAdd.Visible = False
                    btnGDelete.Visible = True
                    Exit Sub
                End If

            End With

        Next

        Dim dr As DataRow
        Try
            dr = DataTable1.NewRow
            ' The new row's ITEM is one more than what FindMaxItem returns for the column, e.g. 3
            ' gives 4.
            dr.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            dr.Item("PCODE") = TbxGPCODE.Text.Trim
            dr.Item("PNAME") = tbxGPNAME.Text.Trim
            dr.Item("PSIZE") = tbxGPSIZE.Text.Trim
            dr.Item("QTY") = tbxGQTY.Text.Trim
            dr.Item("PRC") = tbxGPRC.Text.Trim
            dr.Item("ACODE") = tbxGACODE.Text.Trim
            dr.Item("RQTY") = tbxGRQTY.Text.Trim
            dr.Item("PQTY") = tbxGPQTY.Text.Trim
            dr.Item("PUNIT") = TbxPunit.Text.Trim
            DataTable1.Rows.Add(dr)
            TbxGPCODE.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The editors are cleared even when adding the row threw, so that entry is discarded.
        clearGData()
        TbxGPCODE.Focus()
    End Sub

    ''' <summary>
    ''' Writes the editors back into the row behind the focused grid row; unlike add, it stores the
    ''' raw Text without Trim and keeps ITEM from tbxGItem.
    ''' </summary>
    Private Sub BtnGUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click

        If ValidateRow() = False Then Exit Sub

        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the view's row handle to the DataTable1 index, which can
            ' differ once the grid is sorted or filtered.
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("ITEM") = tbxGItem.Text
                .Item("PCODE") = TbxGPCODE.Text
                .Item("PNAME") = tbxGPNAME.Text
                .Item("PSIZE") = tbxGPSIZE.Text
                .Item("QTY") = tbxGQTY.Text
                .Item("PRC") = tbxGPRC.Text
                .Item("ACODE") = tbxGACODE.Text
                .Item("RQTY") = tbxGRQTY.Text
                .Item("PQTY") = tbxGPQTY.Text
                .Item("PUNIT") = TbxPunit.Text
            End With

            BtnGUpdate.Visible = False
            btnGAdd.Visible = True
            btnGDelete.Visible = False
            TbxGPCODE.Enabled = True
        End If

        clearGData()
        TbxGPCODE.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the focused row after the user confirms and then returns the buttons to add mode.
    ''' </summary>
    Private Sub btnGDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGDelete.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If DateFunction.msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then
                Dim un As DataRow = Nothing
                ' A row on the grid's new-item row is taken through the view and marked deleted.
                If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                    un = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                    un.Delete()
                Else
                    un = DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                    ' Rows flagged '*' in db_flag are copied into DataTable2 and then removed
                    ' outright, so they do not stay in DataTable1 as Deleted; other rows are only
                    ' marked Deleted.
                    If un("db_flag").ToString = "*" Then
                        DataTable2.ImportRow(un)
                        DataTable1.Rows.Remove(un)
                    Else
                        un.Delete()
                    End If
                End If

                GridView1.RefreshData()
                clearGData()
                TbxGPCODE.Enabled = True

            End If

            ' Renumbering and the button reset also run when the user answers No.
            RearrangeItem(DataTable1, "ITEM")
            BtnGUpdate.Visible = False
            btnGAdd.Visible = True
            btnGDelete.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' The IsFocused guard limits the copy to user interaction with the grid, so setting the
        ' focused row from code does not overwrite the editors.
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                TbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGQTY.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                tbxGPRC.Text = GridView1.GetFocusedRowCellValue("PRC").ToString
                tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString
                tbxGRQTY.Text = GridView1.GetFocusedRowCellValue("RQTY").ToString
                tbxGPQTY.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                TbxPunit.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                TbxGPCODE.Enabled = False
                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                btnGDelete.Visible = True
            Else
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                btnGDelete.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors the Click handler, so moving through rows with the keyboard also loads them and
    ''' turns on edit mode.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                TbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGPSIZE.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGQTY.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                tbxGPRC.Text = GridView1.GetFocusedRowCellValue("PRC").ToString
                tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString
                tbxGRQTY.Text = GridView1.GetFocusedRowCellValue("RQTY").ToString
                tbxGPQTY.Text = GridView1.GetFocusedRowCellValue("PQTY").ToString
                TbxPunit.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                TbxGPCODE.Enabled = False
                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                btnGDelete.Visible = True
            Else
                BtnGUpdate.Visible = False
                btnGAdd.Visible = True
                btnGDelete.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks the header fields in a fixed order and focuses the first one that fails; the
    ''' period-lock check runs only once all four are filled.
    ''' </summary>
    Private Function validateSave() As Boolean

        If TbxSDate.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกวันเดือนปี")
            TbxSDate.Focus()
            Return False
        End If

        If TbxEmpCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกผู้เบิก")
            TbxEmpCode.Focus()
            Return False
        End If

        If TbxMCCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกสถานที่ที่เบิกไปใช้")
            TbxMCCode.Focus()
            Return False
        End If

        If TbxGCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกรหัสหน่วยงาน")
            TbxGCode.Focus()
            Return False
        End If

        ' The date text is converted by ThDate2DBDate before IsYearMonthLock_Store decides whether
        ' that month is closed.
        If generalModule.IsYearMonthLock_Store(DateFunction.ThDate2DBDate(TbxSDate.Text.Trim)) = True Then
            DateFunction.msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxSDate.Focus()
            Return False
        End If

        Return True

    End Function

    '===== Database Transaction =======
    Private Function ISDATAEXIST() As String
        ' The flag stays empty when the query throws, so a caller receives neither "U" nor "A".
        Dim flag As String = ""
        Try
            sqlconn.Open()
            Dim commd1 As SqlCommand = sqlconn.CreateCommand
            commd1.CommandText = " SELECT DISTINCT W.[YEAR], W.[REFNO] FROM [PS_WITHDRAW] W " & _
                                 " WHERE W.[YEAR] = @YEAR AND W.[REFNO]= @REFNO AND W.ISSUE_TYPE = '3' "
            ' Here the year is the first four characters of ThDate2DBDate's result, while
            ' tbxGPCODE_Leave cuts it from the displayed date text.
            commd1.Parameters.AddWithValue("@YEAR", DateFunction.ThDate2DBDate(TbxSDate.Text).Substring(0, 4))
            commd1.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim reader1 As SqlDataReader
            reader1 = commd1.ExecuteReader()

            ' Any type '3' row for this year and reference gives "U"; none gives "A".
            If reader1.Read Then
                flag = "U"
            Else
                flag = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return flag
    End Function

End Class
