' Handles the grid and button events of the STP16 form, which edits a document keyed by IP_NO
' whose item lines live in DataTable1 and are shown in GridView1. Vendor and product codes the
' user types are looked up in PS_VENDER and PS_PRODUCT_CODE through the shared sqlconn. Each
' handler here opens sqlconn and closes it again in its own Finally. Entering a PCODE fills the
' row's name, size, unit, stock and last-price fields and locks those columns, while an empty
' PCODE unlocks them for typing by hand. ITEM numbers come from FindMaxItem and RearrangeItem,
' rows removed before receipt are copied into DataTable2, and the buttons drive save, PO booking,
' clear, cancel and print through other methods of the class.
Imports COMMON.AppUtil
Imports COMMON.Constant
Imports COMMON.CommonFunctions
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports System.Drawing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports COMMON

Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the typed vendor code in PS_VENDER. On a match it rewrites the code as stored and
    ''' shows the vendor name in TbxVABV. With no match it empties both boxes and shows an error. An
    ''' empty code skips the lookup and leaves TbxVABV as it was.
    ''' </summary>
    Private Sub TbxVCode_KeyChange(ByVal key As System.String) Handles TbxVCode.KeyChange
        If TbxVCode.Text <> "" Then
            Try
                sqlconn.Open()
                Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand

                selectCommand.CommandText = "select VCODE, VNAME from PS_VENDER where VCODE = @VCODE"
                selectCommand.Parameters.AddWithValue("@VCODE", TbxVCode.Text)

                Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()

                If reader.Read() Then
                    TbxVCode.Text = reader.Item("VCODE").ToString()
                    TbxVABV.Text = reader.Item("VNAME").ToString()

                Else

                    TbxVABV.Text = ""
                    TbxVCode.Text = ""
                    MessageBox.Show("ไม่มีรหัสผู้ขายนี้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Return still runs the Finally block, so sqlconn is closed on this path too.
                    Return
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup as TbxVCode_KeyChange when focus leaves the box, so the code is checked
    ''' once more as the user moves on.
    ''' </summary>
    Private Sub TbxVCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCode.Leave
        If TbxVCode.Text <> "" Then
            Try
                sqlconn.Open()
                Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand

                selectCommand.CommandText = "select VCODE, VNAME from PS_VENDER where VCODE = @VCODE"
                selectCommand.Parameters.AddWithValue("@VCODE", TbxVCode.Text)

                Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()

                If reader.Read() Then
                    TbxVCode.Text = reader.Item("VCODE").ToString()
                    TbxVABV.Text = reader.Item("VNAME").ToString()

                Else

                    TbxVABV.Text = ""
                    TbxVCode.Text = ""
                    MessageBox.Show("ไม่มีรหัสผู้ขายนี้", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' The new row's ITEM is one above FindMaxItem's result for DataTable1; for example, a highest
    ''' ITEM of 2 gives 3. PNAME, PSIZE and STOCK_QTY are reopened because a fresh row has no PCODE
    ''' yet and may be typed in by hand.
    ''' </summary>
    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        '@@ Running Number
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM", "SUBITEM") + 1

        '@@ อนุญาตให้บันทัดใหม่แก้ไขได้
        Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = False
        Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = False
        Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Calls RearrangeItem with the same ITEM and SUBITEM columns that DataTable1_TableNewRow
    ''' passes to FindMaxItem, so deletes and new rows number from the same columns.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        '@@ Running Number
        RearrangeItem(DataTable1, "ITEM", "SUBITEM")
    End Sub

    ''' <summary>
    ''' Runs on every navigator button, not just Remove, and rebuilds the PCODE lookup list each
    ''' time. The LEFT JOIN onto the UNION gives one row per stock or PS_PERSON_STUFF match, and
    ''' DISTINCT folds these back to one row per PCODE.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.ButtonClick

        ' The lookup list is rebuilt before the Remove check below, so it is refreshed even when
        ' the removal is then refused.
        Try
            Dim da As New SqlClient.SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " SELECT DISTINCT P.PCODE, P.PNAME, P.PSIZE " & _
                                    " FROM PS_PRODUCT_CODE P LEFT JOIN  " & _
                                    "	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO  " & _
                                    "	FROM PS_STOCK_REMAIN WHERE [YEAR] = @YEAR   " & _
                                    "	UNION ALL  " & _
                                    "	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO  " & _
                                    "	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
                                    " ORDER BY P.PCODE "


            da.SelectCommand.Parameters.AddWithValue("@YEAR", ACC_YEAR)

            Dim dt_pcode As New DataTable
            da.Fill(dt_pcode)

            Dim newrow As DataRow
            '@@ เพิ่มแถวว่าง row แรก
            newrow = dt_pcode.NewRow()
            ' The blank first row gives the editor an empty choice. Picking it clears PCODE, which
            ' GridView1_CellValueChanged reads as a wish to type the product by hand.
            newrow("PCODE") = ""
            newrow("PNAME") = ""
            newrow("PSIZE") = ""
            dt_pcode.Rows.InsertAt(newrow, 0)


            ' ResPCODE shows and stores PCODE alike, so the cell value is the code itself.
            ResPCODE.DataSource = dt_pcode
            ResPCODE.DisplayMember = "PCODE"
            ResPCODE.ValueMember = "PCODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        '@@ CHECK CONDITION BEFORE REMOVE DATA IN GRID
        If e.Button Is Me.GridControl1.EmbeddedNavigator.Buttons.Remove Then
            ' Only a data row with a handle of 0 or more is checked. The new-item row and group
            ' rows have negative handles and pass straight through.
            If Me.GridView1.FocusedRowHandle > -1 Then
                Dim SelectedRow As System.Data.DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)

                '@@ CHECK STP01 CONDITION 
                Dim chk_STP01 As Boolean = False
                ' chk_STP01 becomes True only when PS_RECEIVE has no row for this IP_NO and the
                ' row's OLD_ITEM. If the query throws, it stays False and the removal is refused
                ' below.
                Try
                    sqlconn.Open()
                    Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand
                    selectCommand.CommandText = "Select IP_NO, ITEM From PS_RECEIVE  WHERE IP_NO = @p_IP_NO AND ITEM = @p_ITEM "
                    selectCommand.Parameters.AddWithValue("@p_IP_NO", TbxIP_NO.Text.Trim)
                    selectCommand.Parameters.AddWithValue("@p_ITEM", SelectedRow.Item("OLD_ITEM").ToString)
                    Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()
                    If reader.Read() Then
                        chk_STP01 = False
                    Else
                        chk_STP01 = True
                    End If
                    reader.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try


                '@@ ไม่ให้ ลบ item จากภาพบน PO
                If SelectedRow.Item("SUBITEM").ToString <> "" Then
                    MessageBox.Show("ไม่สามารถลบ item นี้ได้ เนื่องจากเป็นข้อมูลจากการรับสินค้า", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Handled = True
                    Exit Sub
                End If

                If chk_STP01 = False Then
                    MessageBox.Show("ไม่สามารถลบ item นี้ได้ เนื่องจากมีการกรอกรับสินค้าที่หน้าจอ STP01 เรียบร้อยแล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    e.Handled = True
                    Exit Sub
                End If

                ' The row is copied into DataTable2 before the navigator removes it from the grid.
                ' AcceptChanges then marks the copy Unchanged inside DataTable2.
                If SelectedRow.Item("db_flag").ToString = "*" Then '@@ นำรายการที่ไม่ได้บันทึกรับสินค้าใน STP01 ไปลง Table2
                    Me.DataTable2.ImportRow(SelectedRow)
                    DataTable2.AcceptChanges()
                End If
            End If
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        '@@ กรอกรหัส PCODE แล้วข้อมูลต้องขึ้นเอง
        If e.Column Is Me.GridView1.Columns("PCODE") Then
            If Me.GridView1.Columns("PCODE").ToString <> "" Then
                Dim DrSelectedRow As System.Data.DataRow = Nothing
                ' The row is read from the view by its handle: the new-item row is not in
                ' DataTable1 yet, and row handles follow the grid's sort and filter, not the table
                ' order.
                DrSelectedRow = GridView1.GetDataRow(e.RowHandle)

                Try
                    sqlconn.Open()
                    Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand

                    ' TOP 1 with OBJECT_NO DESC picks the PS_PERSON_STUFF row with the highest
                    ' OBJECT_NO when one exists. The stock row's OBJECT_NO is NULL, which SQL
                    ' Server sorts last when descending, so that row is used only when there is no
                    ' person-stuff row. ISNULL turns a product with neither into stock 0 and price
                    ' 0.
                    selectCommand.CommandText = " SELECT TOP 1 P.PCODE, P.PNAME, P.PSIZE, P.PUNIT, isnull(PS.STOCK_QTY,0) STOCK_QTY, isnull(PS.LPRC,0) LPRC, PS.LDATE, PS.LVCODE, PS.OBJECT_NO " & _
                                        " FROM PS_PRODUCT_CODE P LEFT JOIN  " & _
                                        "	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO  " & _
                                        "	FROM PS_STOCK_REMAIN where [YEAR] = @YEAR  " & _
                                        "	UNION ALL  " & _
                                        "	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO  " & _
                                        "	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
                                        " WHERE P.PCODE = @PCODE " & _
                                        " ORDER BY PS.OBJECT_NO DESC "

                    selectCommand.Parameters.AddWithValue("@PCODE", DrSelectedRow.Item("PCODE").ToString)
                    selectCommand.Parameters.AddWithValue("@YEAR", ACC_YEAR)

                    Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()

                    ' ORDER_UNIT starts out equal to PUNIT. When nothing matches, the row keeps
                    ' what the user typed.
                    If reader.Read() Then
                        DrSelectedRow.Item("PCODE") = reader.Item("PCODE").ToString()
                        DrSelectedRow.Item("PNAME") = reader.Item("PNAME").ToString()
                        DrSelectedRow.Item("PSIZE") = reader.Item("PSIZE").ToString()
                        DrSelectedRow.Item("PUNIT") = reader.Item("PUNIT").ToString()
                        DrSelectedRow.Item("ORDER_UNIT") = reader.Item("PUNIT").ToString()
                        DrSelectedRow.Item("STOCK_QTY") = reader.Item("STOCK_QTY").ToString()
                        DrSelectedRow.Item("LPRC") = reader.Item("LPRC").ToString()
                        DrSelectedRow.Item("LDATE") = reader.Item("LDATE").ToString()
                        DrSelectedRow.Item("LVCODE") = reader.Item("LVCODE").ToString()
                    End If

                    reader.Close()

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                '@@ กรอกรหัส PCODE แล้วชื่อ size UNIT อนุญาตแก้ไขได้ ถ้าผู้ใช้ ลบ PCODE ออกทั้งหมด แสดงว่าต้องการกรอกชื่อใหม่
                If DrSelectedRow.Item("PCODE").ToString = "" Then
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = False
                Else
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = True
                End If

            End If
        End If

        '@@ กรอกจำนวน แล้ว ORDER_Qty ต้องขึ้นเอง
        If e.Column Is Me.GridView1.Columns("ORDER_PACK_QTY") Then
            If Me.GridView1.Columns("ORDER_PACK_QTY").ToString <> "" Then
                Dim DrSelectedRow As System.Data.DataRow = Nothing
                DrSelectedRow = GridView1.GetDataRow(e.RowHandle)

                ' Val reads the leading number of the text, so "12" gives ORDER_QTY 12 and text
                ' that is not a number gives 0.
                DrSelectedRow.Item("ORDER_QTY") = Val(DrSelectedRow.Item("ORDER_PACK_QTY").ToString)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the column locks from the focused row's PCODE, the same way
    ''' GridView1_CellValueChanged does. The locks belong to columns, so they must follow whichever
    ''' row the user clicks into.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim DrSelectedRow As System.Data.DataRow = Nothing
            '@@ เช็คให้มั่นใจว่า โดน click at add new row
            DrSelectedRow = GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
            If DrSelectedRow Is Nothing Then Exit Sub

            ' The values of a deleted DataRow cannot be read, so its state is tested before PCODE
            ' is.
            If DrSelectedRow.RowState <> DataRowState.Deleted Then
                '@@ กรอกรหัส PCODE แล้วชื่อ size UNIT อนุญาตแก้ไขได้ ถ้าผู้ใช้ ลบ PCODE ออกทั้งหมด แสดงว่าต้องการกรอกชื่อใหม่
                If (Me.GridView1.GetFocusedRowCellValue("PCODE")).ToString = "" Then
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = False
                Else
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same lock logic as GridView1_Click whenever focus moves, whether by keyboard or
    ''' from code. The columns then match the new row without a click.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' InvalidRowHandle means no row has focus, for example in an empty grid.
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then

            Dim DrSelectedRow As System.Data.DataRow = Nothing
            '@@ เช็คให้มั่นใจว่า โดน click at add new row
            DrSelectedRow = GridView1.GetDataRow(Me.GridView1.FocusedRowHandle)
            If DrSelectedRow Is Nothing Then Exit Sub

            If DrSelectedRow.RowState <> DataRowState.Deleted Then
                '@@ กรอกรหัส PCODE แล้วชื่อ size UNIT อนุญาตแก้ไขได้ ถ้าผู้ใช้ ลบ PCODE ออกทั้งหมด แสดงว่าต้องการกรอกชื่อใหม่
                If (Me.GridView1.GetFocusedRowCellValue("PCODE")).ToString = "" Then
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = False
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = False
                Else
                    Me.GridView1.Columns("PNAME").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PSIZE").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("PUNIT").OptionsColumn.ReadOnly = True
                    Me.GridView1.Columns("STOCK_QTY").OptionsColumn.ReadOnly = True
                End If
            End If
        End If
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown

        ' Enter in CANCEL_ORDER_FLAG starts the next line. CloseEditor goes first so the edited
        ' value is posted before AddNewRow moves focus. e.Handled keeps the grid from acting on
        ' the Enter key itself.
        If e.KeyCode = Keys.Return And Me.GridView1.FocusedColumn Is Me.GridView1.Columns("CANCEL_ORDER_FLAG") Then

            Me.GridView1.CloseEditor()
            Me.GridView1.AddNewRow()
            Me.GridView1.FocusedColumn = Me.GridView1.Columns("PCODE")

            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the editor value before it reaches the cell. An empty PCODE is accepted so the
    ''' product can be typed by hand. Any other value must exist in PS_PRODUCT_CODE and is replaced
    ''' with the code as stored. GridView1_CellValueChanged then fills the rest of the row.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If Me.GridView1.FocusedColumn Is Me.GridView1.Columns("PCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            Try

                sqlconn.Open()
                Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand

                ' Only PCODE from the first row is read here, so the stock and price columns do
                ' not change the outcome.
                selectCommand.CommandText = " SELECT TOP 1 P.PCODE, P.PNAME, P.PSIZE, isnull(PS.STOCK_QTY,0) STOCK_QTY, isnull(PS.LPRC,0) LPRC, PS.LDATE, PS.LVCODE, PS.OBJECT_NO " & _
                                            " FROM PS_PRODUCT_CODE P LEFT JOIN  " & _
                                            "	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO  " & _
                                            "	FROM PS_STOCK_REMAIN  " & _
                                            "	UNION ALL  " & _
                                            "	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO  " & _
                                            "	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
                                            " WHERE P.PCODE = @PCODE " & _
                                            " ORDER BY PS.OBJECT_NO DESC "
                selectCommand.Parameters.AddWithValue("@PCODE", e.Value.ToString)

                Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()

                ' e.Value is rewritten so the cell gets PCODE exactly as PS_PRODUCT_CODE holds it.
                If reader.Read() Then
                    e.Value = reader.Item("PCODE").ToString()
                    e.Valid = True
                Else
                    e.ErrorText = "ไม่มีรหัสสินค้านี้"
                    e.Valid = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


        End If
        ' An empty quantity is allowed. Otherwise Val must give more than zero, so "0", "-1" and
        ' text that is not a number are refused, while "2.5" passes.
        If Me.GridView1.FocusedColumn Is Me.GridView1.Columns("ORDER_PACK_QTY") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            If Val(e.Value.ToString) <= 0 Then
                e.ErrorText = "กรอกจำนวนน้อยเกินไป"
                e.Valid = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Saving needs TbxIP_Date. ValidateSave decides whether SaveData runs, and LoadDetail is
    ''' called after it.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        '@@ เก็บข้อมูลใส่ array
        If TbxIP_Date.Text <> "" Then
            If ValidateSave() = True Then
                SaveData()
                LoadDetail()
            End If
        Else
            MessageBox.Show("กรุณาระบุวันที่ขอซื้อ", "Warning!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub


    ''' <summary>
    ''' Follows the same pattern as btnSAVE_Click: a date is required, ValidateBookPONO decides
    ''' whether BOOKPONO runs, and LoadDetail follows.
    ''' </summary>
    Private Sub BtnBookPONO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnBookPONO.Click
        '@@ ตบเลข PO_NO
        If TbxIP_Date.Text <> "" Then
            If ValidateBookPONO() Then
                BOOKPONO()
                LoadDetail()
            End If
        Else
            MessageBox.Show("กรุณากรอกวันที่ขอซื้อ", "Information!", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        '@@ ล้างข้อมูลใพนจอให้เท่ากับเริ่มต้น
        ClearControl()
        ' IP_NO and PO_NO are blanked here as well as whatever ClearControl resets.
        Me.TbxIP_NO.Text = ""
        Me.TbxPO_NO.Text = ""
        getWHName() '@@ Set Focus
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        '@ VALID ข้อมูลต้อง ไม่อยู่ใน ปี/เดือน ที่ประมวณผลแล้ว
        If IsYearMonthLock_Store(DateFunction.ThDate2DBDate(Me.TbxIP_Date.Text.Trim)) Then
            DateFunction.msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            Me.TbxIP_Date.Focus()
            Exit Sub
        End If

        '@@ หน้าจอที่ยังไม่เคยบันทึกข้อมูล แล้วกดยกเลิก
        Dim cntRow As String = ""
        Dim IS_PO_FLAG As Boolean
        Dim msg, result As String
        msg = ""
        result = ""

        '@ CHECK RECORD IN TABLE & GET RESULT FOR PERFROM SEE @@ FUNCTION ISDATAEXIST() 
        result = ISDATAEXIST()

        ' chk_STP02 becomes True only when PS_PURCHASE_ORDER has no row for this IP_NO. A failed
        ' query leaves it False, which blocks the delete.
        Dim chk_STP02 As Boolean = False
        Try
            sqlconn.Open()
            Dim selectCommand As SqlClient.SqlCommand = sqlconn.CreateCommand
            selectCommand.CommandText = "Select IP_NO From PS_PURCHASE_ORDER  WHERE IP_NO = @p_IP_NO"
            selectCommand.Parameters.AddWithValue("@p_IP_NO", Me.TbxIP_NO.Text.Trim)
            Dim reader As SqlClient.SqlDataReader = selectCommand.ExecuteReader()
            If reader.Read() Then
                chk_STP02 = False
            Else
                chk_STP02 = True
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        '@ ข้อมูลที่ save เข้าตาราง  CASE :: DELETE DATA Then MesageBox -----------------------
        If result = "U" Then

            If chk_STP02 = True Then
                If MessageBox.Show("ต้องการยกเลิกข้อมูล  " & Me.TbxPO_NO.Text.Trim & " หรือไม่?", "Warning!", _
                                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then

                    ' The delete runs inside a transaction on sqlconn, and the command must carry
                    ' that transaction because SqlClient rejects commands on a connection with a
                    ' pending one. If ExecuteNonQuery throws, Commit is skipped and closing the
                    ' connection rolls the transaction back.
                    Try
                        sqlconn.Open()
                        Dim trans As SqlClient.SqlTransaction = Me.sqlconn.BeginTransaction
                        Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                        cmd.CommandText = " DELETE FROM PS_REQUEST " & _
                                          " WHERE IP_NO = @p_IP_NO "

                        cmd.Connection = sqlconn
                        cmd.Transaction = trans

                        cmd.Parameters.AddWithValue("@p_IP_NO", Me.TbxIP_NO.Text.Trim)

                        cmd.ExecuteNonQuery()
                        trans.Commit()
                        MsgBox("ลบข้อมูลเรียบร้อยแล้ว")

                    Catch ex As Exception
                        MsgBox(ex.Message)
                    Finally
                        sqlconn.Close()
                    End Try

                    ' Runs after the Try block once Yes is chosen, and resets the form.
                    ClearControl()
                    getWHName()
                End If
            Else
                MessageBox.Show("ไม่สามารถยกเลิก P/O นี้ได้ เนื่องจากมีการกรอกรับข้อมูลที่หน้าจอ STP01 เรียบร้อยแล้ว", "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If


    End Sub

        ''' <summary>
        ''' Printing needs an IP_NO. The report viewer is cleared, given IP_NO as its only
        ''' parameter, and rendered, and the form then shows XtraTabPage2.
        ''' </summary>
        Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

            If TbxIP_NO.Text = "" Then
                MsgBox("กรุณากรอก [เลขที่ขอซื้อ] ")
                TbxIP_NO.Focus()
                Exit Sub
            End If

            ReportViewerMini1.ClearReport()  '@@ A

            Try
                Me.Cursor = Cursors.WaitCursor

                ReportViewerMini1.AddParameterWithValue("IP_NO", TbxIP_NO.Text.Trim)

                ReportViewerMini1.ViewReport()  '@@ ต้องมาเป็นอันดับสุดท้าย- B

            Catch ex As Exception
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            Finally
                ' Finally restores the cursor on every path, including after the Catch has already
                ' done so.
                Me.Cursor = Cursors.Default
            End Try

            ' The tab switch follows the Try block, so it happens whether or not the report
            ' rendered.
            Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage2

        End Sub


End Class
