' Books request and P/O numbers and saves a purchase request, and keeps the form's header fields
' checked against the database. On load it sets the connection string, fills the warehouse,
' department and product lookups, and picks a default warehouse. Leaving the date, warehouse or
' department field validates it and then calls getLastestNo. Typing or leaving an IP or P/O number
' clears the header and reloads it through LoadDetail. BOOKPONO creates both numbers and saves the
' header plus each grid row of DataTable1 in one transaction. Every method shares the single
' sqlconn, opening it and closing it in its own Finally, so a method that calls Open must never
' run while another one holds the connection open.
Imports System.Data.SqlClient
Partial Public Class STP16
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only when both number boxes are empty. It generates an IP number and then a P/O number,
    ''' and calls STP16_SAVE once per live grid row, or once with an empty item when the grid has no
    ''' rows. All of this runs inside one transaction on sqlconn, so the numbers and rows are stored
    ''' together or not at all.
    ''' </summary>
    Private Sub BOOKPONO()
        Dim v_ip_no As String = ""
        Dim v_po_no As String = ""
        Dim v_action As String = ""

        ' Booking is refused once either number exists. The IP box is trimmed before the test but
        ' the P/O box is not, so a P/O box holding only spaces counts as filled.
        If TbxIP_NO.Text.Trim = "" And TbxPO_NO.Text = "" Then

            v_action = "A"

            Try
                sqlconn.Open()
                ' Every command below is enlisted in this transaction. SqlClient rejects a command
                ' on a connection with a pending transaction unless its Transaction property is
                ' set.
                Dim objTrn As SqlTransaction = sqlconn.BeginTransaction

                If v_action = "A" Then


                    Dim cmdIP As SqlCommand = sqlconn.CreateCommand
                    cmdIP.CommandText = "[STP16_GEN_IP_NO_SEQUENCE]"
                    cmdIP.CommandType = CommandType.StoredProcedure
                    cmdIP.Connection = sqlconn
                    cmdIP.Transaction = objTrn
                    ' A warehouse or date left blank is sent as DBNull rather than Nothing, so the
                    ' procedure receives SQL NULL.
                    cmdIP.Parameters.AddWithValue("@p_WH_code", IIf(LlkWH_Code.EditValue Is Nothing, DBNull.Value, LlkWH_Code.EditValue))
                    cmdIP.Parameters.AddWithValue("@p_IP_DATE", IIf(TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxIP_Date.Text.Trim)))
                    cmdIP.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
                    cmdIP.Parameters("@out_seq").Direction = ParameterDirection.Output
                    cmdIP.ExecuteNonQuery()


                    v_ip_no = cmdIP.Parameters("@out_seq").Value
                    ' The IP number appears on screen before the P/O step has run. The Catch block
                    ' blanks it again if anything later fails.
                    TbxIP_NO.Text = v_ip_no

                    Dim cmdPO As SqlCommand = sqlconn.CreateCommand
                    cmdPO.CommandText = "[STP16_GEN_PO_NO_SEQUENCE]"
                    cmdPO.CommandType = CommandType.StoredProcedure
                    cmdPO.Connection = sqlconn
                    cmdPO.Transaction = objTrn
                    ' The P/O sequence is keyed by department and IP date, while the IP sequence
                    ' above is keyed by warehouse and IP date.
                    cmdPO.Parameters.AddWithValue("@p_dep_code", IIf(LlkDep_code.EditValue Is Nothing, DBNull.Value, LlkDep_code.EditValue))
                    cmdPO.Parameters.AddWithValue("@p_IP_DATE", IIf(TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxIP_Date.Text.Trim)))
                    cmdPO.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
                    cmdPO.Parameters("@out_seq").Direction = ParameterDirection.Output
                    cmdPO.ExecuteNonQuery()


                    v_po_no = cmdPO.Parameters("@out_seq").Value
                    TbxPO_NO.Text = v_po_no

                    'END GEN SEQ NO 
                Else

                    Dim cmd As SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " DELETE FROM PS_REQUEST  WHERE IP_NO = @p_IP_NO "
                    cmd.Connection = sqlconn
                    cmd.Transaction = objTrn
                    cmd.Parameters.AddWithValue("@p_IP_NO", TbxIP_NO.Text.Trim)
                    cmd.ExecuteNonQuery()

                End If


                ' One command object is reused for every row. The header parameters are set once,
                ' and the per-item parameters are declared here and overwritten before each
                ' ExecuteNonQuery.
                Dim commandSAVE As SqlCommand = sqlconn.CreateCommand
                commandSAVE.Connection = sqlconn
                commandSAVE.Transaction = objTrn
                commandSAVE.CommandType = CommandType.StoredProcedure


                commandSAVE.CommandText = "[STP16_SAVE]"

                commandSAVE.Parameters.AddWithValue("@p_ACTION", v_action)
                commandSAVE.Parameters.AddWithValue("@p_IP_NO", v_ip_no)
                commandSAVE.Parameters.AddWithValue("@p_PO_NO", v_po_no)
                commandSAVE.Parameters.AddWithValue("@p_IP_DATE", IIf(TbxIP_Date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxIP_Date.Text.Trim)))
                commandSAVE.Parameters.AddWithValue("@p_DEL_DATE", IIf(TbxDel_date.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDel_date.Text.Trim)))
                commandSAVE.Parameters.AddWithValue("@p_WH_code", IIf(LlkWH_Code.EditValue Is Nothing, DBNull.Value, LlkWH_Code.EditValue))

                commandSAVE.Parameters.AddWithValue("@p_dep_code", IIf(LlkDep_code.EditValue Is Nothing, DBNull.Value, LlkDep_code.EditValue))
                commandSAVE.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))

                commandSAVE.Parameters.AddWithValue("@p_MONTH", EVREREX.ACC_MONTH)
                commandSAVE.Parameters.AddWithValue("@p_YEAR", EVREREX.ACC_YEAR)

                commandSAVE.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_OLD_ITEM", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_PCODE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_STOCK_QTY", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_ORDER_QTY", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_ORDER_PACK_QTY", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_ORDER_UNIT", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_LAST_PRC", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_LAST_DATE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_LAST_VCODE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_REM", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_RCV_QTY2", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_VCODE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_INV_NO", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_RCV_DATE", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_ORDER_FLAG", SqlDbType.VarChar, 255)
                commandSAVE.Parameters.Add("@p_CANCEL_ORDER_FLAG", SqlDbType.VarChar, 255)

                commandSAVE.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                ' With an empty grid the header is still saved, as item "1" with every item field
                ' NULL.
                If DataTable1.Rows.Count = 0 Then
                    commandSAVE.Parameters("@p_ITEM").Value = "1"
                    commandSAVE.Parameters("@p_OLD_ITEM").Value = "1"
                    commandSAVE.Parameters("@p_PCODE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_PNAME").Value = DBNull.Value
                    commandSAVE.Parameters("@p_PSIZE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_STOCK_QTY").Value = DBNull.Value
                    commandSAVE.Parameters("@p_ORDER_QTY").Value = DBNull.Value
                    commandSAVE.Parameters("@p_ORDER_PACK_QTY").Value = DBNull.Value
                    commandSAVE.Parameters("@p_ORDER_UNIT").Value = DBNull.Value
                    commandSAVE.Parameters("@p_LAST_PRC").Value = DBNull.Value
                    commandSAVE.Parameters("@p_LAST_DATE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_LAST_VCODE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_REM").Value = DBNull.Value
                    commandSAVE.Parameters("@p_RCV_QTY2").Value = DBNull.Value
                    commandSAVE.Parameters("@p_VCODE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_INV_NO").Value = DBNull.Value
                    commandSAVE.Parameters("@p_RCV_DATE").Value = DBNull.Value
                    commandSAVE.Parameters("@p_ORDER_FLAG").Value = DBNull.Value
                    commandSAVE.Parameters("@p_CANCEL_ORDER_FLAG").Value = DBNull.Value

                    commandSAVE.ExecuteNonQuery()
                Else

                    For Each dr As DataRow In DataTable1.Rows
                        ' Deleted rows are skipped. Reading the current values of a Deleted
                        ' DataRow throws, and such rows are not sent to the procedure.
                        If dr.RowState = DataRowState.Deleted Then


                        Else
                            commandSAVE.Parameters("@p_ITEM").Value = dr("ITEM")
                            commandSAVE.Parameters("@p_OLD_ITEM").Value = dr("OLD_ITEM")
                            commandSAVE.Parameters("@p_PCODE").Value = dr("PCODE")
                            commandSAVE.Parameters("@p_PNAME").Value = dr("PNAME")
                            commandSAVE.Parameters("@p_PSIZE").Value = dr("PSIZE")
                            commandSAVE.Parameters("@p_STOCK_QTY").Value = dr("STOCK_QTY")
                            commandSAVE.Parameters("@p_ORDER_QTY").Value = dr("ORDER_QTY")
                            commandSAVE.Parameters("@p_ORDER_PACK_QTY").Value = dr("ORDER_PACK_QTY")
                            commandSAVE.Parameters("@p_ORDER_UNIT").Value = dr("ORDER_UNIT")
                            commandSAVE.Parameters("@p_LAST_PRC").Value = dr("LPRC")
                            ' A DBNull date turns into "" through ToString, so both a missing date
                            ' and an empty one are sent as NULL. Any other text goes through
                            ' ThDate2DBDate.
                            commandSAVE.Parameters("@p_LAST_DATE").Value = IIf(dr("LDATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(dr("LDATE").ToString))
                            commandSAVE.Parameters("@p_LAST_VCODE").Value = dr("LVCODE")

                            commandSAVE.Parameters("@p_REM").Value = dr("REM")
                            commandSAVE.Parameters("@p_RCV_QTY2").Value = dr("RCV_QTY2")
                            commandSAVE.Parameters("@p_VCODE").Value = dr("VCODE")
                            commandSAVE.Parameters("@p_INV_NO").Value = dr("INV_NO")
                            commandSAVE.Parameters("@p_RCV_DATE").Value = IIf(dr("RCV_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(dr("RCV_DATE").ToString))
                            ' Any non-empty flag value is normalised to "*" and an empty one
                            ' becomes NULL. For example, "X" is sent as "*".
                            commandSAVE.Parameters("@p_ORDER_FLAG").Value = IIf(dr("ORDER_FLAG").ToString = "", DBNull.Value, "*")
                            commandSAVE.Parameters("@p_CANCEL_ORDER_FLAG").Value = IIf(dr("CANCEL_ORDER_FLAG").ToString = "", DBNull.Value, "*")

                            commandSAVE.ExecuteNonQuery()

                        End If



                    Next

                End If

                ' The commit comes only after every row is saved. If any call throws, Commit is
                ' skipped, and closing the connection in Finally rolls the pending transaction
                ' back.
                objTrn.Commit()

                MsgBox("จองเลข P/O เรียบร้อยแล้ว")


            Catch ex As Exception
                ' Both boxes are cleared because the generated numbers were rolled back. Clearing
                ' them also lets the user press book again, since the guard above requires empty
                ' boxes.
                TbxIP_NO.Text = ""
                TbxPO_NO.Text = ""
                MsgBox(ex.Message)
            Finally
                ' Close runs on success and on failure, leaving sqlconn closed for the next
                ' handler that opens it.
                sqlconn.Close()
            End Try
        Else
            ' Shown when the form already holds an IP or P/O number, so no new numbers are
            ' generated.
            MsgBox("ไม่สามารถจองเลข P/O ได้ เนื่องจาก มีหมายเลข P/O เรียบร้อยแล้ว")
        End If


    End Sub

    Private Sub STP16_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form switches the main menu entry for this screen back on.
        mainMenu.mnuSTP16.Enabled = True
    End Sub

    Private Sub STP16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any of the lookup queries below run.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        TbxIP_NO.InitControlDistinct(sqlconn, "IP_NO", "PS_REQUEST")
        TbxPO_NO.InitControlDistinct(sqlconn, "PO_REQ_NO", "PS_REQUEST")
        TbxIP_NO.popupTextbox.BackColor = Color.PeachPuff


        TbxVCode.InitControl(sqlconn, "VCODE", "VCODE, VNAME", "PS_VENDER")

        Try
            Dim adap As New SqlDataAdapter
            adap.SelectCommand = sqlconn.CreateCommand
            adap.SelectCommand.CommandText = "select wh_code, wh_name from ps_whcode ORDER BY wh_code "
            Dim dt As New DataTable
            ' Fill opens and closes sqlconn by itself when it is closed. The connection is
            ' therefore closed again when getWHName opens it further down.
            adap.Fill(dt)

            LlkWH_Code.Properties.DataSource = dt
            LlkWH_Code.Properties.DisplayMember = "wh_code"
            LlkWH_Code.Properties.ValueMember = "wh_code"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The default warehouse depends on which account database is configured. For any other
        ' database, EditValue keeps its current value, and getWHName returns early if it is
        ' Nothing.
        If Configuration.CFAccountDatabase = "EVREREX" Then
            LlkWH_Code.EditValue = "S"
        ElseIf Configuration.CFAccountDatabase = "EVREREX_EV" Then
            LlkWH_Code.EditValue = "E"
        End If

        Try
            Dim adap As New SqlDataAdapter
            adap.SelectCommand = sqlconn.CreateCommand
            adap.SelectCommand.CommandText = "select GCODE, GNAME from PS_DEPARTMENT ORDER BY GCODE "
            Dim dt As New DataTable
            adap.Fill(dt)

            LlkDep_code.Properties.DataSource = dt
            LlkDep_code.Properties.DisplayMember = "GCODE"
            LlkDep_code.Properties.ValueMember = "GCODE"
    
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim adap As New SqlDataAdapter
            adap.SelectCommand = sqlconn.CreateCommand
            ' Each product is left-joined to its stock row for the accounting year and to any
            ' person-stuff rows. DISTINCT keeps one row per product, however many rows match.
            adap.SelectCommand.CommandText = " SELECT DISTINCT P.PCODE, P.PNAME, P.PSIZE " & _
            " FROM PS_PRODUCT_CODE P LEFT JOIN " & _
            " 	(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO " & _
            " 	FROM PS_STOCK_REMAIN WHERE [YEAR] = @YEAR  " & _
            " 	UNION ALL " & _
            " 	SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO " & _
            " 	FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE " & _
            " ORDER BY P.PCODE "
            ' Stock figures are read only for the accounting year held in ACC_YEAR.
            adap.SelectCommand.Parameters.AddWithValue("@YEAR", ACC_YEAR)

            Dim dt As New DataTable
            adap.Fill(dt)

            ' A blank row is inserted at index 0 so that the product lookup offers an empty choice
            ' ahead of the real codes.
            Dim dr As DataRow = dt.NewRow
            dr("PCODE") = ""
            dr("PNAME") = ""
            dr("PSIZE") = ""
            dt.Rows.InsertAt(dr, 0)

            ResPCODE.DataSource = dt
            ResPCODE.DisplayMember = "PCODE"
            ResPCODE.ValueMember = "PCODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' clear 
        ClearControl()

        ' Runs after the default warehouse is set, so the warehouse name box shows that default on
        ' first display.
        getWHName()

        ReportViewerMini1.InitReport(New STR37_Report)
    End Sub


    ''' <summary>
    ''' Checks the date typed as a 10-character dd?mm?yyyy string. Only positions 0–1, 3–4 and 6–9
    ''' are tested as numbers, and the separators are not checked. The month and year must match
    ''' ACC_MONTH and ACC_YEAR before getLastestNo is called.
    ''' </summary>
    Private Sub TbxIP_Date_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxIP_Date.Leave
        If TbxIP_Date.Text.Trim = "" Then
            ClearControl()
        ElseIf TbxIP_Date.Text.Trim.Length = 0 Then
            ClearControl()
        ElseIf TbxIP_Date.Text.Trim.Length <> 10 Then
            ClearControl()
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")

            TbxIP_Date.Focus()
        ElseIf Not (IsNumeric(TbxIP_Date.Text.Trim.Substring(0, 2)) And IsNumeric(TbxIP_Date.Text.Trim.Substring(3, 2)) And IsNumeric(TbxIP_Date.Text.Trim.Substring(6, 4))) Then
            ClearControl()
            DateFunction.msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")

            TbxIP_Date.Focus()
        Else
            ' check เดือน ปี 
            Dim _month As Integer = CInt(TbxIP_Date.Text.Trim.Substring(3, 2))
            ' For example, "15/03/2024" gives a month of 3 and a year of 2024. Both must equal the
            ' current accounting period, or the field is cleared and focus returns to it.
            Dim _year As Integer = CInt(TbxIP_Date.Text.Trim.Substring(6, 4))
            If _month <> ACC_MONTH Then
                MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
                TbxIP_Date.Text = ""
                TbxIP_Date.Focus()
            ElseIf _year <> ACC_YEAR Then
                MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
                TbxIP_Date.Text = ""
                TbxIP_Date.Focus()
            Else
                ' call get last no
                getLastestNo()

            End If

        End If
    End Sub
    ''' <summary>
    ''' Looks up the selected warehouse. If found, its name is shown. If the code is unknown, the
    ''' lookup is cleared and focus returns to it. The reader is closed before Finally closes the
    ''' connection.
    ''' </summary>
    Private Sub getWHName()
      
        If LlkWH_Code.EditValue Is Nothing Then Return

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select [WH_CODE], [WH_NAME], [USER01], [USER02], [USER03], [USER04], [USER05], [USER06], [USER07], [USER08] " & _
          " , [USER_ID], convert(varchar(10), [UPDATE_DATE], 103) UPDATE_DATE " & _
          " from PS_WHCODE " & _
          " where wh_code = @wh_code "
            cmd.Parameters.AddWithValue("@wh_code", LlkWH_Code.EditValue)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                TbxWH_Name.Text = dr("WH_NAME").ToString
            Else
                LlkWH_Code.EditValue = Nothing
                MessageBox.Show("ไม่มีรหัส WARE HOUSE นี้")
                LlkWH_Code.Focus()
            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The name is validated first, because getWHName may reset the warehouse to Nothing before
    ''' getLastestNo runs.
    ''' </summary>
    Private Sub LlkWH_Code_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LlkWH_Code.Leave
        getWHName()

        getLastestNo()
    End Sub
    ''' <summary>
    ''' Same pattern as getWHName for departments. On a match, the code is also written back from
    ''' the database row, and the department name is shown.
    ''' </summary>
    Private Sub LlkDep_code_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LlkDep_code.Leave

        If LlkDep_code.EditValue Is Nothing Then Return

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select gcode, gname " & _
            " from ps_department " & _
            " where gcode = @gcode "
            cmd.Parameters.AddWithValue("@gcode", LlkDep_code.EditValue)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                LlkDep_code.EditValue = dr("gcode")
                TbxDep_Name.Text = dr("gname").ToString
            Else
                LlkDep_code.EditValue = Nothing
                MessageBox.Show("ไม่มีรหัส [แผนก] นี้")
                LlkDep_code.Focus()
            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The same reset runs on key change, key down and leave. With an IP number present, the header
    ''' is blanked before LoadDetail so loading starts from empty fields. An empty box only clears
    ''' the form and refreshes the latest number.
    ''' </summary>
    Private Sub TbxIP_NO_KeyChange(ByVal key As String) Handles TbxIP_NO.KeyChange
        If TbxIP_NO.Text <> "" Then
            ClearControl()
            TbxIP_Date.Text = ""
            LlkWH_Code.EditValue = Nothing
            TbxWH_Name.Text = ""
            TbxPO_NO.Text = ""
            LoadDetail()
            getLastestNo()
        Else
            ClearControl()
            getLastestNo()
        End If
    End Sub

    ''' <summary>
    ''' Runs on every key press in the box, so the header is cleared and LoadDetail is called again
    ''' each time a key goes down while text is present.
    ''' </summary>
    Private Sub TbxIP_NO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxIP_NO.KeyDown
        If TbxIP_NO.Text <> "" Then
            ClearControl()
            TbxIP_Date.Text = ""
            LlkWH_Code.EditValue = Nothing
            TbxWH_Name.Text = ""
            TbxPO_NO.Text = ""
            LoadDetail()
            getLastestNo()
        Else
            ClearControl()
            getLastestNo()
        End If

    End Sub

    ''' <summary>
    ''' Leaving the box repeats the same reload, so the header reflects whatever IP number is left
    ''' in the box.
    ''' </summary>
    Private Sub TbxIP_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxIP_NO.Leave
        If TbxIP_NO.Text <> "" Then
            ClearControl()
            TbxIP_Date.Text = ""
            LlkWH_Code.EditValue = Nothing
            TbxWH_Name.Text = ""
            TbxPO_NO.Text = ""
            LoadDetail()
            getLastestNo()
        Else
            ClearControl()
            getLastestNo()
        End If
    End Sub

    ''' <summary>
    ''' A P/O number is resolved to an IP number through IsExistPONo. The P/O box is blanked either
    ''' way. On a match, the IP box is filled and the header reloaded through LoadDetail. Otherwise
    ''' the form is simply cleared.
    ''' </summary>
    Private Sub TbxPO_NO_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPO_NO.KeyDown
        If TbxPO_NO.Text = "" Then Return
        

        Dim v_ip_NO As String = ""
        v_ip_NO = IsExistPONo()
        TbxPO_NO.Text = ""
        If v_ip_NO <> "" Then
            TbxIP_NO.Text = v_ip_NO

            ClearControl()
            TbxIP_Date.Text = ""
            LlkWH_Code.EditValue = Nothing
            TbxWH_Name.Text = ""
            LoadDetail()
            getLastestNo()
        Else
            ClearControl()
            getLastestNo()
        End If
    End Sub

    ''' <summary>
    ''' Same lookup as the key-down handler, run when focus leaves the P/O box. An empty box does
    ''' nothing, so tabbing through it does not clear the form.
    ''' </summary>
    Private Sub TbxPO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPO_NO.Leave
        If TbxPO_NO.Text = "" Then Return
        

        Dim v_ip_NO As String = ""
        v_ip_NO = IsExistPONo()
        TbxPO_NO.Text = ""
        If v_ip_NO <> "" Then
            TbxIP_NO.Text = v_ip_NO

            ClearControl()
            TbxIP_Date.Text = ""
            LlkWH_Code.EditValue = Nothing
            TbxWH_Name.Text = ""
            LoadDetail()
            getLastestNo()
        Else
            ClearControl()
            getLastestNo()
        End If
    End Sub

End Class
