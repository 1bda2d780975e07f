Imports Microsoft.VisualBasic.DateAndTime
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient

Partial Public Class STP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Closing the form turns mnuSTP01 on mainMenu back on, so that menu entry is usable again once
    ''' this form is gone.
    ''' </summary>
    Private Sub STP01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP01.Enabled = True
    End Sub

    ''' <summary>
    ''' Order matters here. The connection string must be set before getLastestNo uses sqlconn.
    ''' clearData sets the date mask before the date text is written. The date must be filled in
    ''' before getLastestNo reads it.
    ''' </summary>
    Private Sub STP01_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        Call clearData()
        TbxRefNo.Text = ""
        ' The day is capped at the last day of the accounting month. If today is the 31st and
        ' ACC_MONTH is 4, DaysInMonth gives 30, so the field starts as "30/04/" followed by
        ' ACC_YEAR.
        TbxCurrentDate.Text = (Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") & "/" & _
                                  ACC_MONTH.ToString("00") & "/" & _
                                  ACC_YEAR.ToString("0000"))
        Call clearGData()
        tbxGITEM.Text = ""
        getLastestNo()
    End Sub

    Private Sub clearData()
        ' The mask fixes month and year to ACC_MONTH and ACC_YEAR, so only the day can be typed.
        ' [012][1-9] covers 01–09, 11–19 and 21–29, [123]0 covers 10, 20 and 30, and 31 is listed
        ' on its own. Only 00 is refused.
        TbxCurrentDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxBahtAmt.Text = ""
        TbxEAmt.Text = ""
        TbxInvDate.Text = ""
        TbxInvNo.Text = ""
        TbxLastNo.Text = ""
        TbxStampNo.Text = ""
        TbxTransno.Text = ""
        ChkCashFlag.Checked = False
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        TbxVCode.Text = ""
        TbxVName.Text = ""
        ' The grid buttons go back to add mode: Add is shown, and Update and Delete are hidden.
        BtnGUpdate.Visible = False
        btnGAdd.Visible = True
        btnGDelete.Visible = False
        btnSAVE.Enabled = True
        btnCANCEL.Enabled = True
        ' DataTable2 holds the lines removed by btnGDelete_Click, which btnSAVE_Click sends to
        ' STP01_CANCEL. Clearing it here drops any cancellation that has not been saved yet.
        DataTable2.Clear()
    End Sub

    Private Sub clearGData()
        ' Numeric editors are reset through EditValue = Nothing, and text editors through an empty
        ' Text.
        tbxGPERCENT.EditValue = Nothing
        tbxGPNAME.Text = ""
        tbxGBAMT.EditValue = Nothing
        tbxGGCODE.Text = ""
        tbxGORDER.Text = ""
        tbxGPQTY.EditValue = Nothing
        tbxGPSIZE.Text = ""
        tbxGPUNIT.Text = ""
        tbxGPQTY.Enabled = True
        TbxGBqty.EditValue = Nothing
        TbxGOldOrder.Text = ""
        TbxGOldItem.Text = ""
        TbxGOrderItem.Text = ""
        TbxIPNO.Text = ""
        TbxOrderQty.EditValue = Nothing
        TbxPCODE.Text = ""
        TbxRCVQTY.EditValue = Nothing
        TbxOldPqty.EditValue = Nothing
        tbxPNAME.Text = ""
        tbxPSIZE.Text = ""
        tbxPRC.Text = ""
        TbxUnit.Text = ""
        TbxGSerial.Text = ""
    End Sub

    ''' <summary>
    ''' Only the order and request fields are blanked; the item name, size, unit and price fields
    ''' keep their values.
    ''' </summary>
    Private Sub clearPOData()
        TbxOrderQty.text = ""
        TbxGBqty.Text = ""
        TbxGOldOrder.Text = ""
        TbxGOldItem.Text = ""
        TbxIPNO.Text = ""
        TbxRCVQTY.Text = ""
        TbxOldPqty.Text = ""
    End Sub

    ''' <summary>
    ''' Returns the largest numeric ITEM among live rows, and 0 for an empty table. Val("A") is 0,
    ''' so the tenth line that RearrangeItem labels "A" never raises the maximum.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        FindMaxItem = 0
        For Each DR As DataRow In DT.Rows
            ' Reading a field of a row in Deleted state throws, so deleted rows have to be
            ' skipped.
            If DR.RowState <> DataRowState.Deleted Then
                If FindMaxItem < Val(DR.Item(ItemColName)) Then
                    FindMaxItem = Val(DR.Item(ItemColName))
                End If
            End If
        Next
    End Function

    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim I As Integer
        Dim N As Integer = 0
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                N += 1
                ' The tenth live row gets "A" instead of 10, and later rows continue as 11, 12 and
                ' so on.
                If N = 10 Then
                    DT.Rows(I)(ItemColName) = "A"
                Else
                    DT.Rows(I)(ItemColName) = N
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Shows the highest REFNO already used in ACC_YEAR for the month and day in TbxCurrentDate, or
    ''' an empty field when there is none.
    ''' </summary>
    Private Sub getLastestNo()
        If TbxCurrentDate.Text.Trim = "" Then Exit Sub
        ' Expects dd/MM/yyyy text. "05/04/…" gives "04" & "05" & "%", which is the LIKE pattern
        ' "0405%". Text shorter than five characters makes Substring throw, and that happens
        ' outside the Try.
        Dim CurrentDateMMYY As String = TbxCurrentDate.Text.Trim.Substring(3, 2) & TbxCurrentDate.Text.Trim.Substring(0, 2) & "%"

        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' ORDER BY DESC with TOP 1 picks the highest ref no by string order, not by number.
            SqlComm.CommandText = "SELECT TOP 1 [REFNO]" & _
                                    " FROM PS_RECEIVE WHERE [YEAR] = " & ACC_YEAR & " AND REFNO LIKE @REFNO  ORDER BY [REFNO] DESC"
            SqlComm.Parameters.AddWithValue("@REFNO", CurrentDateMMYY)
            Dim reader As SqlClient.SqlDataReader = SqlComm.ExecuteReader()
            If reader.Read Then
                TbxLastNo.Text = reader.Item("REFNO").ToString
            Else
                TbxLastNo.text = ""
            End If
            reader.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' Every method here shares sqlconn and opens it itself. Closing it in Finally lets the
            ' next Open succeed, because calling Open on an already open connection throws.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' A vendor marked cancelled (CANCEL_FLAG "*") or not found clears both code and name.
    ''' Otherwise only the name is filled in.
    ''' </summary>
    Private Sub checkVender(ByVal vcode As String)
        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            SqlComm.CommandText = "SELECT [VCODE], [VNAME], CANCEL_FLAG FROM PS_VENDER WHERE [VCODE] = @P_VCODE"

            SqlComm.Parameters.AddWithValue("@P_VCODE", vcode)
            Dim reader As SqlClient.SqlDataReader = SqlComm.ExecuteReader()
            If reader.Read Then
                If reader.Item("CANCEL_FLAG").ToString = "*" Then
                    msgErr("รหัสผู้ขายนี้ ยกเลิกแล้ว")
                    TbxVCode.Text = ""
                    TbxVName.Text = ""
                Else
                    TbxVName.Text = reader.Item("VNAME").ToString
                End If
            Else
                msgErr("ไม่มีรหัสผู้ขายนี้")
                TbxVCode.Text = ""
                TbxVName.Text = ""
            End If
            reader.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Focus returns to the code whenever the name ends up empty. This also happens after a
        ' query error, or when the vendor's VNAME is blank.
        If TbxVName.Text = "" Then
            TbxVCode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Returns False only when exactly one row has this ITEM and its PQTY and REMAIN_QTY differ as
    ''' text, so "5" and "5.00" count as different. No match or several matches give True.
    ''' </summary>
    Private Function checkItemQty(ByVal itemNo As String) As Boolean
        Dim DRs() As DataRow
        DRs = DataTable1.Select("ITEM = '" & itemNo & "'", "")

        If DRs.Length = 1 Then
            If DRs(0)("PQTY").ToString <> DRs(0)("REMAIN_QTY").ToString Then
                Return False
            Else
                Return True
            End If
        End If
        Return True
    End Function

    Private Sub setTotalBaht()
        Dim total As Decimal = 0
        Dim EAmt As Decimal = 0

        If DataTable1.Rows.Count > 0 Then
            Dim I As Integer
            For I = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(I).RowState <> DataRowState.Deleted Then
                    total += Val(DataTable1.Rows(I)("BAMT").ToString)
                    ' Net amount after the percentage. BAMT 1000 with PERCENT 7 adds 1000 × 0.93 =
                    ' 930. An empty PERCENT counts as 0.
                    EAmt += (Val(DataTable1.Rows(I)("BAMT").ToString) * ((100 - Val(DataTable1.Rows(I)("PERCENT").ToString)) / 100))
                End If
            Next
        End If

        ' When the grid reports more rows than DataTable1 holds, the focused grid row's amounts
        ' are added on top of the table totals.
        If GridView1.RowCount > DataTable1.rows.count Then
            Dim dr As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
            total += Val(dr("BAMT").ToString)
            EAmt += (Val(dr("BAMT").ToString) * ((100 - Val(dr("PERCENT").ToString)) / 100))
        End If

        TbxBahtAmt.Text = total.ToString("#,##0.00")
        TbxEAmt.Text = EAmt.ToString("#,##0.00")
    End Sub

    Private Sub getReceiveData(ByVal yearNo As String, ByVal refNo As String)
        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' Style 103 turns the dates into dd/mm/yyyy text for the text boxes.
            SqlComm.CommandText = "SELECT R.[YEAR]," & _
                                   " R.[REFNO], CONVERT(VARCHAR(10), R.[INVDATE], 103) [INVDATE], " & _
                                   " R.[INVNO], " & _
                                   " V.[VCODE], V.[VNAME], " & _
                                   " R.[CASH_FLAG], " & _
                                   "  R.[PPRC], R.[PAMT], R.[USER_ID], R.STAMP_NO, R.TRANS_NO, " & _
                                   " CONVERT(VARCHAR(10), R.[UPDATE_DATE], 103) [UPDATE_DATE] " & _
                                   " FROM [PS_RECEIVE] R LEFT JOIN [PS_VENDER] V ON R.[VCODE] = V.[VCODE]" & _
                                   " WHERE R.[YEAR] = @P_YEAR " & _
                                   " AND R.[REFNO] = @P_REF_NO "

            SqlComm.Parameters.AddWithValue("@P_YEAR", yearNo)
            SqlComm.Parameters.AddWithValue("@P_REF_NO", refNo)

            Dim reader As SqlClient.SqlDataReader = SqlComm.ExecuteReader()
            ' When no header row is found, the header fields keep whatever they showed before.
            If reader.Read Then
                TbxInvNo.Text = reader.Item("INVNO").ToString
                TbxInvDate.Text = reader.Item("INVDATE").ToString
                TbxVCode.Text = reader.Item("VCODE").ToString
                TbxVName.Text = reader.Item("VNAME").ToString
                TbxStampNo.Text = reader.Item("STAMP_NO").ToString
                TbxTransno.Text = reader.Item("TRANS_NO").ToString
                ChkCashFlag.Checked = IIf(reader.Item("CASH_FLAG").ToString = "*", True, False)
                tbxUSER_ID.Text = reader.Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = reader.Item("UPDATE_DATE").ToString
            End If
            ' The header reader must be closed before the second command runs on the same
            ' connection.
            reader.Close()

            Dim SqlComm2 As SqlClient.SqlCommand = sqlconn.CreateCommand()
            ' Each line also carries OLD_ copies of ORDER, IP_NO, IP_ITEM and PQTY, which
            ' btnSAVE_Click passes to STP01_SAVE and STP01_CANCEL. ORDER_REMAIN_QTY is ordered
            ' quantity less received quantity, with a missing request counted as 0.
            SqlComm2.CommandText = " SELECT R.[ITEM], R.[PNAME], R.[PSIZE], R.[PUNIT], R.[ORDERNO] [ORDER]," & _
                                   " R.IP_NO, R.IP_ITEM ORDER_ITEM," & _
                                   " R.[GCODE], " & _
                                   " R.[PQTY], R.[BAMT], R.[PERCENT], R.[REMAIN_QTY]," & _
                                   " R.ORDERNO OLD_ORDER, R.IP_NO OLD_IP_NO, R.IP_ITEM OLD_ORDER_ITEM, (ISNULL(Q.ORDER_QTY,0) - ISNULL(Q.RCV_QTY,0)) ORDER_REMAIN_QTY," & _
                                   " R.[PQTY] OLD_PQTY ,ISNULL(Q.ORDER_QTY,0) ORDER_QTY, ISNULL(Q.RCV_QTY,0) RCV_QTY, R.PCODE, R.SERIAL " & _
                                   " , p.pname PPNAME, p.psize PPSIZE, p.refer_prc PREFER_PRC, (p.PUNIT + '=' + p.UNIT_TYPE) PPUNIT " & _
                                   " FROM [PS_RECEIVE] R left join PS_REQUEST Q on R.IP_NO = Q.IP_NO and R.IP_ITEM = Q.ITEM LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                                   " WHERE  R.[YEAR] = @P_YEAR " & _
                                   " AND R.[REFNO] = @P_REF_NO " & _
                                   "ORDER BY R.ITEM "
            SqlComm2.Parameters.AddWithValue("@P_YEAR", yearNo)
            SqlComm2.Parameters.AddWithValue("@P_REF_NO", refNo)

            Dim da2 As SqlDataAdapter = New SqlDataAdapter()
            da2.SelectCommand = SqlComm2
            ' Clearing first keeps the previous receipt's lines from staying in DataTable1
            ' alongside the new ones.
            DataTable1.Clear()
            da2.Fill(DataTable1)
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub getData()
        If TbxRefNo.Text.Trim <> "" And TbxCurrentDate.Text.Trim <> "" Then
            ' The year is the first four characters of ThDate2DBDate's result, the same way
            ' btnSAVE_Click derives @P_YEAR.
            Dim YearNo As String = ThDate2DBDate(TbxCurrentDate.Text).Substring(0, 4)
            getReceiveData(YearNo, TbxRefNo.Text)
            setTotalBaht()
        Else
            ' A missing ref no or date empties both the header fields and the lines.
            clearData()
            DataTable1.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Returns the IP_NO of the request matching tbxGORDER and TbxGOrderItem. If no request
    ''' matches, it shows a message and returns an empty string; it also returns an empty string
    ''' when the query throws.
    ''' </summary>
    Public Function IsExistPONo() As String
        IsExistPONo = ""
        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand()
            SqlComm.CommandText = "SELECT distinct IP_NO FROM PS_REQUEST WHERE PO_REQ_NO = @PO_NO and [ITEM] = @ITEM"

            SqlComm.Parameters.AddWithValue("@PO_NO", tbxGORDER.Text.Trim)
            SqlComm.Parameters.AddWithValue("@ITEM", TbxGOrderItem.Text.Trim)
            Dim reader As SqlClient.SqlDataReader = SqlComm.ExecuteReader()
            If reader.Read Then
                IsExistPONo = reader.Item("IP_NO").ToString
            Else
                MessageBox.Show("ไม่มีหมายเลข P/O นี้", "Error!", _
                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

End Class
