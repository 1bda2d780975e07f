' Wires the PSP01 form's load, show, text-box and grid events to database lookups and to helpers
' such as ClearControl, LoadDetail, SaveData and SummaryTotalAmt. Load gives the shared sqlconn
' its connection string, prepares the lookup boxes and the product list for the grid's PCODE
' editor, and proposes a posting date; Shown then hides the save, cancel and close buttons when
' the accounting month is locked. The employee, department, product and vendor handlers each open
' sqlconn, read one reader and close it in Finally, so the connection must be closed whenever one
' of them starts. Grid edits on DataTable1 refill product details, recompute PAMT and SHORTAGE_QTY
' and re-total, while the DataTable events keep the ITEM numbering.
Imports System.data.SqlClient
Partial Public Class PSP01
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs before the form is first shown; sqlconn must get its connection string here, before any
    ''' lookup box or query below uses it.
    ''' </summary>
    Private Sub PSP01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
        ClearControl()
        ' The day comes from today, capped at the last day of the accounting month, while the month
        ' and year come from the accounting period. For example, day 7 in accounting month 3 gives
        ' "07/03/" followed by the four-digit year.
        TbxDATE.Text = Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + "/" + ACC_MONTH.ToString("00") + "/" + ACC_YEAR.ToString("0000")

        ' The distinct variant gets the connection, one column and a table; the boxes below also
        ' get a list of columns between the key column and the table.
        TbxPO_NO.InitControlDistinct(sqlconn, "PO_NO", "PS_PURCHASE_ORDER")
        TbxPO_NO.popupTextbox.BackColor = Color.PeachPuff
        TbxReqNo.InitControlDistinct(sqlconn, "IP_NO", "PS_REQUEST")
        TbxPS_CODE.InitControl(sqlconn, "PS_CODE", "PS_CODE, PS_NAME", "PS_PSTYPE")

        TbxVCode.InitControl(sqlconn, "VCODE", "VCODE, VNAME", "PS_VENDER")

        TbxEmp_Code.InitControl(sqlconn, "PCODE", "PCODE, PNAME", "PS_EMPLOYEE")

        TbxGCode.InitControl(sqlconn, "GCODE", "GCODE, GNAME", "PS_DEPARTMENT")

        TbxMCCode.InitControl(sqlconn, "MC_CODE", "MC_CODE, [MC_NAME]", "CS_MACHINE_CODE")

        ' Any failure in the product query is only shown as a message and the form still opens,
        ' leaving ResPCODE without a data source.
        Try
            'ดึงข้อมูลสินค้ามาแสดงใน Repositoryitemlookupedit1
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' The LEFT JOIN yields one row per stock or person-stuff row; DISTINCT folds these back
            ' to one row per product. @YEAR filters only the PS_STOCK_REMAIN branch.
            da.SelectCommand.CommandText = " SELECT DISTINCT P.PCODE, P.PNAME, P.PSIZE " & _
            " FROM PS_PRODUCT_CODE P LEFT JOIN " & _
            " 	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO " & _
            " 	FROM PS_STOCK_REMAIN " & _
            " WHERE [YEAR] = @YEAR " & _
            " 	UNION ALL " & _
            " 	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO " & _
            " 	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
            " ORDER BY P.PCODE "

            ' Binding @YEAR to ACC_YEAR drops stock rows of other years from the join, while the
            ' LEFT JOIN still lists products that have no stock row.
            da.SelectCommand.Parameters.AddWithValue("@YEAR", ACC_YEAR)
            Dim dt As New DataTable
            da.Fill(dt)
            Dim row As DataRow
            ' The list starts with an extra empty row at index 0, with PCODE, PNAME and PSIZE set
            ' to empty strings rather than left null.
            row = dt.NewRow()
            row("PCODE") = ""
            row("PNAME") = ""
            row("PSIZE") = ""
            dt.Rows.InsertAt(row, 0)
            ' The lookup both shows and stores PCODE, so a grid cell holds the product code
            ' itself.
            ResPCODE.DataSource = dt
            ResPCODE.DisplayMember = "PCODE"
            ResPCODE.ValueMember = "PCODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs after Load, once the form is visible, so the message appears over it. A locked month
    ''' hides btnSAVE, btnCANCEL and BtnClosePO but leaves every field editable.
    ''' </summary>
    Private Sub PSP01_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If IsYearMonthLock(ACC_YEAR, ACC_MONTH) = True Then
            MsgBox("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้", MsgBoxStyle.OkOnly)
            btnSAVE.Visible = False
            btnCANCEL.Visible = False
            BtnClosePO.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Checks a dd/MM/yyyy entry in steps: length 10, digits at positions 0-1, 3-4 and 6-9, month
    ''' and year equal to the accounting period, then a day that exists in that month. The
    ''' characters at positions 2 and 5 are never checked, so a dash in place of a slash passes.
    ''' </summary>
    Private Sub TbxDATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDATE.Leave
        If TbxDATE.Text.Trim = "" Then
            ClearControl()
            Exit Sub
        End If

        If TbxDATE.Text.Trim.Length = 0 Then
            ClearControl()
            Exit Sub
        End If
        ' A wrong length or non-numeric part clears the whole form, while a wrong month or year
        ' below only empties this box.
        If TbxDATE.Text.Trim.Length <> 10 Then
            ClearControl()
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxDATE.Focus()
            Exit Sub
        End If
        ' And evaluates all three IsNumeric calls; none of the Substring calls can go out of range
        ' because the length is already known to be 10.
        If Not (IsNumeric(TbxDATE.Text.Trim.Substring(0, 2)) And IsNumeric(TbxDATE.Text.Trim.Substring(3, 2)) And IsNumeric(TbxDATE.Text.Trim.Substring(6, 4))) Then
            ClearControl()
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxDATE.Focus()
            Exit Sub
        End If

        ' Only the month and year are compared with the accounting period. The day has to exist
        ' in that month.
        Dim xDay As Integer = CInt(TbxDATE.Text.Trim.Substring(0, 2))
        Dim xMonth As Integer = CInt(TbxDATE.Text.Trim.Substring(3, 2))
        Dim xYear As Integer = CInt(TbxDATE.Text.Trim.Substring(6, 4))
        If xMonth <> ACC_MONTH Then
            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
            TbxDATE.Text = ""
            TbxDATE.Focus()
            Exit Sub
        End If
        If xYear <> ACC_YEAR Then
            MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
            TbxDATE.Text = ""
            TbxDATE.Focus()
            Exit Sub
        End If
        ' A bad day keeps the typed text so it can be corrected. For example, day 30 in month 2
        ' fails because DaysInMonth gives 28 or 29.
        If xDay < 1 Or xDay > Date.DaysInMonth(xYear, xMonth) Then
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxDATE.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Applies the TbxDATE checks to TbxPO_DATE, so the order date must also fall in the accounting
    ''' month and year. An empty order date is accepted, and a format error only warns and refocuses
    ''' without clearing the form.
    ''' </summary>
    Private Sub TbxPO_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPO_DATE.Leave
        If TbxDATE.Text.Trim = "" Then
            ClearControl()
            Exit Sub
        End If
        If TbxPO_DATE.Text.Trim.Length = 0 Then
            Exit Sub
        End If
        If TbxPO_DATE.Text.Trim.Length <> 10 Then
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxPO_DATE.Focus()
            Exit Sub
        End If
        If Not (IsNumeric(TbxPO_DATE.Text.Trim.Substring(0, 2)) And IsNumeric(TbxPO_DATE.Text.Trim.Substring(3, 2)) And IsNumeric(TbxPO_DATE.Text.Trim.Substring(6, 4))) Then
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxPO_DATE.Focus()
            Exit Sub
        End If

        Dim xDay As Integer = CInt(TbxPO_DATE.Text.Trim.Substring(0, 2))
        Dim xMonth As Integer = CInt(TbxPO_DATE.Text.Trim.Substring(3, 2))
        Dim xYear As Integer = CInt(TbxPO_DATE.Text.Trim.Substring(6, 4))
        If xMonth <> ACC_MONTH Then
            MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
            TbxPO_DATE.Text = ""
            TbxPO_DATE.Focus()
            Exit Sub
        End If
        If xYear <> ACC_YEAR Then
            MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
            TbxPO_DATE.Text = ""
            TbxPO_DATE.Focus()
            Exit Sub
        End If
        If xDay < 1 Or xDay > Date.DaysInMonth(xYear, xMonth) Then
            msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
            TbxPO_DATE.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Looks up the typed code in PS_EMPLOYEE and shows its name. A code with '*' in CANCEL_FLAG
    ''' still fills the name but warns and returns focus; an unknown code warns and leaves the
    ''' previous name in TbxEMP_NAME.
    ''' </summary>
    Private Sub TbxEMP_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEmp_Code.Leave
        If TbxEmp_Code.Text.Trim() <> "" Then
            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                SqlCmd.CommandText = "select PCODE, PNAME, CANCEL_FLAG from PS_EMPLOYEE where PCODE = @PCODE"
                SqlCmd.Parameters.AddWithValue("@PCODE", TbxEmp_Code.Text.Trim())
                Dim dr As SqlDataReader = SqlCmd.ExecuteReader()
                If dr.Read() Then
                    TbxEMP_NAME.Text = dr("PNAME").ToString()
                    If dr("CANCEL_FLAG").ToString() = "*" Then
                        MsgBox("พนักงานนี้ได้ออกแล้ว", MsgBoxStyle.OkOnly)
                        TbxEmp_Code.Focus()
                        ' Exit Try passes through Finally, so the connection is still closed.
                        Exit Try
                    End If
                Else
                    MsgBox("ไม่มีรหัสพนักงานนี้", MsgBoxStyle.OkOnly)
                    TbxEmp_Code.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else : TbxEmp_Code.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Runs the same lookup and messages as TbxEMP_CODE_Leave when the lookup box raises KeyChange;
    ''' the key argument is ignored and the box text is read instead.
    ''' </summary>
    Private Sub TbxEmp_Code_KeyChange(ByVal key As String) Handles TbxEmp_Code.KeyChange
        If TbxEmp_Code.Text.Trim() <> "" Then
            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                SqlCmd.CommandText = "select PCODE, PNAME, CANCEL_FLAG from PS_EMPLOYEE where PCODE = @PCODE"
                SqlCmd.Parameters.AddWithValue("@PCODE", TbxEmp_Code.Text.Trim())
                Dim dr As SqlDataReader = SqlCmd.ExecuteReader()
                If dr.Read() Then
                    TbxEMP_NAME.Text = dr("PNAME").ToString()
                    If dr("CANCEL_FLAG").ToString() = "*" Then
                        MsgBox("พนักงานนี้ได้ออกแล้ว", MsgBoxStyle.OkOnly)
                        TbxEmp_Code.Focus()
                        Exit Try
                    End If
                Else
                    MsgBox("ไม่มีรหัสพนักงานนี้", MsgBoxStyle.OkOnly)
                    TbxEmp_Code.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else : TbxEmp_Code.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Looks up GCODE in PS_DEPARTMENT and fills TbxGNAME. A department with '*' in CANCEL_FLAG is
    ''' still shown but warned about, and an unknown code keeps the old name.
    ''' </summary>
    Private Sub TbxGCode_KeyChange(ByVal key As String) Handles TbxGCode.KeyChange
        If TbxGCode.Text.Trim() <> "" Then
            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                SqlCmd.CommandText = "select GCODE, GNAME, CANCEL_FLAG from PS_DEPARTMENT where GCODE = @GCODE"
                SqlCmd.Parameters.AddWithValue("@GCODE", TbxGCode.Text.Trim())
                Dim dr As SqlDataReader = SqlCmd.ExecuteReader()
                If dr.Read() Then
                    TbxGNAME.Text = dr("GNAME").ToString()
                    If dr("CANCEL_FLAG").ToString() = "*" Then
                        MsgBox("หน่วยงานนี้ได้ยกเลิกแล้ว", MsgBoxStyle.OkOnly)
                        TbxGCode.Focus()
                        Exit Try
                    End If
                Else
                    MsgBox("ไม่มีรหัสหน่วยงานนี้", MsgBoxStyle.OkOnly)
                    TbxGCode.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else : TbxGCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Leave counterpart of TbxGCode_KeyChange with the same query and messages; a blank code is
    ''' reset to an empty string.
    ''' </summary>
    Private Sub TbxGCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        If TbxGCode.Text.Trim() <> "" Then
            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                SqlCmd.CommandText = "select GCODE, GNAME, CANCEL_FLAG from PS_DEPARTMENT where GCODE = @GCODE"
                SqlCmd.Parameters.AddWithValue("@GCODE", TbxGCode.Text.Trim())
                Dim dr As SqlDataReader = SqlCmd.ExecuteReader()
                If dr.Read() Then
                    TbxGNAME.Text = dr("GNAME").ToString()
                    If dr("CANCEL_FLAG").ToString() = "*" Then
                        MsgBox("หน่วยงานนี้ได้ยกเลิกแล้ว", MsgBoxStyle.OkOnly)
                        TbxGCode.Focus()
                        Exit Try
                    End If
                Else
                    MsgBox("ไม่มีรหัสหน่วยงานนี้", MsgBoxStyle.OkOnly)
                    TbxGCode.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else : TbxGCode.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' A change of order number clears the form and reloads it through LoadDetail. The Leave
    ''' handler below does the same, so leaving the box reloads even when the number did not change.
    ''' </summary>
    Private Sub TbxPO_NO_KeyChange(ByVal key As String) Handles TbxPO_NO.KeyChange
        ClearControl()
        LoadDetail()
    End Sub

    Private Sub TbxPO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPO_NO.Leave
        ClearControl()
        LoadDetail()
    End Sub

    ''' <summary>
    ''' After a delete, DataTable1 and its ITEM column go to RearrangeItem, then the total is
    ''' recomputed.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        RearrangeItem(DataTable1, "ITEM")

        SummaryTotalAmt()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' A new row gets one more than FindMaxItem returns for ITEM; if that is 5, the row gets 6.
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' SaveData runs only when ValidateSave returns True, and LoadDetail then reloads the order
        ' from the database.
        If ValidateSave() = True Then
            SaveData()
            LoadDetail()
        End If

    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxPO_NO.Text = ""
        TbxPO_NO.Focus()
        loadRefData()
    End Sub

    ''' <summary>
    ''' Handles edits by column: a product code refills name, size and unit; quantity or price
    ''' recomputes PAMT and SHORTAGE_QTY; pack quantity or pack price recomputes PAMT from packs;
    ''' amount or discount only re-totals. loadRefData runs first on every change.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        loadRefData()
        If e.Column Is GridView1.Columns.Item("PCODE") Then
            If GridView1.Columns.Item("PCODE").ToString <> "" Then
                Dim newrow As DataRow = Nothing
                ' Every handle, the new-item row's too, is read through the view, since the data
                ' source index does not count deleted rows.
                newrow = GridView1.GetDataRow(e.RowHandle)

                Try
                    sqlconn.Open()
                    Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                    ' TOP 1 with ORDER BY OBJECT_NO DESC takes the row with the highest OBJECT_NO.
                    ' Stock rows carry a NULL OBJECT_NO, which SQL Server sorts last in descending
                    ' order, so a PS_PERSON_STUFF row is chosen whenever one exists.
                    SqlCmd.CommandText = " SELECT TOP 1 P.PCODE, P.PNAME, P.PSIZE, P.PUNIT, isnull(PS.STOCK_QTY,0) STOCK_QTY, isnull(PS.LPRC,0) LPRC, PS.LDATE, PS.LVCODE, PS.OBJECT_NO " & _
                    " FROM PS_PRODUCT_CODE P LEFT JOIN " & _
                    " 	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO " & _
                    " 	FROM PS_STOCK_REMAIN " & _
                    " 	UNION ALL " & _
                    " 	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO " & _
                    " 	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
                    " WHERE P.PCODE = @PCODE " & _
                    " ORDER BY PS.OBJECT_NO DESC "

                    SqlCmd.Parameters.AddWithValue("@PCODE", newrow.Item("PCODE").ToString())
                    Dim dr As SqlDataReader = SqlCmd.ExecuteReader()

                    ' A code missing from PS_PRODUCT_CODE returns no row, so the grid row keeps
                    ' its previous name, size and unit.
                    If dr.Read() Then
                        newrow("PCODE") = dr("PCODE").ToString
                        newrow("PNAME") = dr("PNAME").ToString
                        newrow("PSIZE") = dr("PSIZE").ToString
                        newrow("PUNIT") = dr("PUNIT").ToString
                    End If
                    dr.Close()
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            End If
        End If


        If e.Column Is GridView1.Columns.Item("PQTY") Or e.Column Is GridView1.Columns.Item("PPRC") Then
            If GridView1.Columns.Item("PQTY").ToString <> "" And GridView1.Columns.Item("PPRC").ToString <> "" Then
                Dim rPQTY As DataRow = Nothing


                rPQTY = GridView1.GetDataRow(e.RowHandle)

                ' Val gives 0 for empty or DBNull text, so a blank price yields PAMT 0. For
                ' example, PQTY 4 and PPRC 12.5 give PAMT 50.
                rPQTY("PAMT") = Val(rPQTY("PQTY").ToString) * Val(rPQTY("PPRC").ToString)

                ' Shortage is ordered minus received: PQTY 10 with RCV_QTY 3 gives 7, and the
                ' value turns negative when more was received than ordered.
                rPQTY("SHORTAGE_QTY") = (Val(rPQTY("PQTY").ToString) - Val(rPQTY("RCV_QTY").ToString))
            End If
            SummaryTotalAmt()
        End If

        If e.Column Is GridView1.Columns.Item("ORDER_PACK_QTY") Or e.Column Is GridView1.Columns.Item("PRICE_PER_PACK") Then
            If GridView1.Columns.Item("ORDER_PACK_QTY").ToString <> "" And GridView1.Columns.Item("PRICE_PER_PACK").ToString <> "" Then


                Dim rPACK_QTY As DataRow = Nothing

                rPACK_QTY = GridView1.GetDataRow(e.RowHandle)

                ' Pack pricing overwrites PAMT with packs times price per pack, for example 3
                ' packs at 120 give 360. Whichever pair was edited last decides PAMT.
                rPACK_QTY("PAMT") = Val(rPACK_QTY("ORDER_PACK_QTY").ToString) * Val(rPACK_QTY("PRICE_PER_PACK").ToString)
            End If
            SummaryTotalAmt()
        End If
        If e.Column Is GridView1.Columns.Item("PAMT") Or e.Column Is GridView1.Columns.Item("DISCOUNT") Then
            ' An amount or discount typed directly is kept as entered and only the total is
            ' recomputed.
            SummaryTotalAmt()
        End If
    End Sub

    ''' <summary>
    ''' Checks a vendor code typed into the VCODE column before the cell accepts it. An empty value
    ''' passes, a known code fills VABV, and an unknown one clears VABV and rejects the edit with a
    ''' message.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn Is GridView1.Columns.Item("VCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            Try
                sqlconn.Open()
                Dim SqlCmd As SqlCommand = sqlconn.CreateCommand()
                SqlCmd.CommandText = "select VCODE, VABV from PS_VENDER where VCODE = @VCODE"
                SqlCmd.Parameters.AddWithValue("@VCODE", e.Value.ToString())
                Dim dr As SqlDataReader = SqlCmd.ExecuteReader()

                If dr.Read() Then
                    ' The cell gets the code as read from PS_VENDER rather than as typed.
                    e.Value = dr("VCODE").ToString
                    GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "VABV", dr("VABV"))
                    e.Valid = True
                Else
                    GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "VABV", DBNull.Value)
                    e.ErrorText = "ไม่มีรหัสผู้ขายนี้"
                    e.Valid = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                ' A database error also marks the edit invalid, so the value is not accepted until
                ' a lookup succeeds or the cell is emptied.
                e.Valid = False
            Finally
                sqlconn.Close()
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Shared by both grids' navigators, but the Remove branch tests only GridControl1's button and
    ''' GridView1's focused row.
    ''' </summary>
    Private Sub GridControl1_EmbeddedNavigator_ButtonClick(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.NavigatorButtonClickEventArgs) Handles GridControl1.EmbeddedNavigator.ButtonClick, GridControl2.EmbeddedNavigator.ButtonClick
        loadRefData()
        If e.Button Is GridControl1.EmbeddedNavigator.Buttons.Remove Then
            If Not GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Dim newrow As DataRow = Nothing
                If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                    newrow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                Else
                    If GridView1.FocusedRowHandle > -1 Then
                        Dim row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
                        ' A row with any received quantity cannot be removed: e.Handled = True
                        ' stops the navigator's own delete and the method returns before
                        ' re-totalling.
                        If Val(row("RCV_QTY").ToString) > 0 Then
                            MsgBox("ยกเลิกรายการนี้ไม่ได้..รับของมาแล้ว", MsgBoxStyle.OkOnly)
                            e.Handled = True
                            Exit Sub
                        End If
                        ' For a row whose db_flag is '*', every pending change in DataTable1 is
                        ' accepted before the navigator deletes the row, so all remaining rows are
                        ' Unchanged at that point.
                        If row("db_flag").ToString() = "*" Then
                            DataTable1.AcceptChanges()
                        End If
                    End If
                End If
            End If
        End If
        ' Every navigator click that gets this far ends by recomputing the total.
        SummaryTotalAmt()
    End Sub

    ''' <summary>
    ''' An empty request number does nothing. Otherwise DataTable2 is emptied and refilled by
    ''' LoadPOfrREQDetail with the trimmed number, then the box is cleared for the next search.
    ''' </summary>
    Private Sub BtnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxReqNo.Text = "" Then Exit Sub
        DataTable2.Clear()
        LoadPOfrREQDetail(TbxReqNo.Text.Trim)

        TbxReqNo.Text = ""
        loadRefData()
    End Sub
End Class
