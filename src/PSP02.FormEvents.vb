' Backs a purchase-entry form. On load it points the shared connection `sqlconn` at the accounting
' database, fixes the date mask and default date to the accounting month, and fills the lookup
' boxes and grid drop-downs. Leave and KeyChange handlers reload the record or look up the vendor,
' fill in VAT, cash and credit settings, and work out a due date from the credit term. Request
' lines that already have purchase-order lines are copied into `DataTable1`, and `CALC_PS` totals
' that table into the amount, VAT and total boxes. Each database routine opens `sqlconn` itself
' and closes it in `Finally`, so these routines must not run inside one another while the
' connection is open.
Imports System.Data.SqlClient
Partial Public Class PSP02
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Returns the `IP_NO` of the request whose `PO_REQ_NO` matches the trimmed text box. Only the
  ''' first row read is used. The result is an empty string when nothing matches or the query fails;
  ''' a failure also shows its message.
  ''' </summary>
  Function IsExistPONo() As String
    Dim existing_PONo As String = ""
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
      Dim sqldr As SqlDataReader
      sqlcmd.CommandText = "SELECT distinct IP_NO FROM PS_REQUEST WHERE PO_REQ_NO = @PO_NO "
      sqlcmd.Parameters.AddWithValue("@PO_NO", TbxPONO_from_request.Text.Trim)
      sqldr = sqlcmd.ExecuteReader
      If sqldr.Read Then
        existing_PONo = sqldr.Item("IP_NO").ToString
      End If
      sqldr.Close()
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
    Return existing_PONo
  End Function

  Private Sub LoadPOfrREQDetail(ByVal IP_NO As String)
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
      ' Each request line of the given `IP_NO` is left-joined to its purchase-order lines by
      ' `IP_NO` and request item. A request line with no order line therefore comes back once,
      ' with a null `po_no`.
      sqlcmd.CommandText = " SELECT R.IP_NO, R.[ITEM] REQ_ITEM, R.[PCODE] " & _
                            " 	, R.STOCK_QTY, ISNULL(R.ORDER_QTY,0) ORDER_QTY," & _
                            " R.LAST_PRC LPRC, CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE," & _
                            " R.LAST_VCODE LVCODE, R.REM " & _
                            " 	, o.po_no, o.item po_item, o.gcode, o.PNAME, o.PSIZE, o.punit, isnull(o.PQTY,0) PQTY " & _
                            " FROM [PS_REQUEST] R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                            " 	left join ps_purchase_order o on r.ip_no = o.ip_no and r.item = o.req_item" & _
                            "					 " & _
                            " WHERE R.IP_NO = @IP_NO  " & _
                            "ORDER BY o.po_no, o.item "
      sqlcmd.Parameters.AddWithValue("@IP_NO", IP_NO)
      Dim sqldr As SqlDataReader = sqlcmd.ExecuteReader
      While sqldr.Read
        ' On the first line without a purchase order, a message is shown and loading stops. Rows
        ' already added in earlier passes stay in `DataTable1`, and `Finally` still closes the
        ' connection.
        If sqldr.Item("po_no").ToString = "" Then
          MsgBox("ต้องกรอกใบสั่งซื้อ หน้าจอ PSP01 ก่อน")
          Exit Sub
        End If
        Dim row As DataRow = DataTable1.NewRow
        ' Numbers the new row one above the value `FindMaxItem` returns for the `ITEM` column of
        ' the table as it stands now.
        row.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        row.Item("gcode") = sqldr.Item("gcode").ToString
        row.Item("PNAME") = sqldr.Item("PNAME").ToString
        row.Item("PSIZE") = sqldr.Item("PSIZE").ToString
        row.Item("punit") = sqldr.Item("punit").ToString
        row.Item("IP_NO") = sqldr.Item("IP_NO").ToString
        row.Item("REQ_ITEM") = sqldr.Item("REQ_ITEM").ToString
        row.Item("PO") = sqldr.Item("PO_NO").ToString
        row.Item("PO_ITEM") = sqldr.Item("PO_ITEM").ToString

        ' A purchase-order line is added only once. Any non-deleted row with the same `PO` and
        ' `PO_ITEM` makes this row a duplicate, so loading the same request twice adds nothing
        ' new.
        Dim duplicate_flag As Boolean = False
        For i As Integer = 0 To DataTable1.Rows.Count - 1
          If DataTable1.Rows(i).RowState <> DataRowState.Deleted AndAlso _
             DataTable1.Rows(i).Item("PO").ToString = row.Item("PO").ToString AndAlso _
             DataTable1.Rows(i).Item("PO_ITEM").ToString = row.Item("PO_ITEM").ToString Then
            duplicate_flag = True
          End If
        Next
        If duplicate_flag = False Then
          DataTable1.Rows.Add(row)
        End If
      End While
    Catch ex As Exception
      msgErr(ex.Message)
    Finally
      sqlconn.Close()
    End Try
  End Sub

  Private Sub PSP02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    mainMenu.mnuPSP02.Enabled = True
  End Sub

  Private Sub PSP02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    sqlconn.ConnectionString = GetAccSqlConnString()
    ' The day part accepts 01–09, 11–19, 21–29, 10, 20, 30 or 31 (never 00), while the month and
    ' year are fixed to the accounting period.
    TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")

    ClearControl()

    TbxPONO_from_request.InitControlDistinct(sqlconn, "PO_REQ_NO", "PS_REQUEST")
    ' The default date uses today's day in the accounting month, capped at that month's length.
    ' For example, on the 31st with a 30-day accounting month, day 30 is used.
    TbxPS_DATE.Text = String.Format("{0:00}/{1:00}/{2:0000}", Math.Min(DateTime.Now.Day, DateTime.DaysInMonth(ACC_YEAR, ACC_MONTH)), ACC_MONTH, ACC_YEAR)
    TbxPS_NO.InitControlCustom(sqlconn, "PS_NO", "", SearchQueryTemplatePCODE, CountItemTemplatePCODE, GetTopQryTemplatePCODE, GetUpQryTemplatePCODE, GetLastQryTemplatePCODE, GetDownQryTemplatePCODE, IsExistQryTemplatePCODE)
    TbxPS_NO.popupTextbox.BackColor = Color.PeachPuff
    TbxPS_CODE.InitControl(sqlconn, "PS_CODE", "PS_CODE, PS_NAME", "PS_PSTYPE")
    TbxVCode.InitControl(sqlconn, "VCODE", "VCODE, VNAME", "PS_VENDER")
    TbxPONo.InitControlDistinct(sqlconn, "PO_NO", "PS_PURCHASE_ORDER")

    getLastestNo()

    Try
      Dim sqlad As New SqlDataAdapter
      sqlad.SelectCommand = sqlconn.CreateCommand
      sqlad.SelectCommand.CommandText = " SELECT ACODE, ANAME FROM PS_ACCCODE ORDER BY ACODE "

      Dim dtb As New DataTable
      sqlad.Fill(dtb)

      ' A blank first row lets the user choose no account code in the grid's drop-down.
      Dim dr As DataRow = dtb.NewRow
      dr.Item("ACODE") = ""
      dr.Item("ANAME") = ""
      dtb.Rows.InsertAt(dr, 0)

      repACode.DataSource = dtb
      repACode.DisplayMember = "ACODE"
      repACode.ValueMember = "ACODE"

    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

    Try
      Dim sqlad As New SqlDataAdapter
      sqlad.SelectCommand = sqlconn.CreateCommand
      sqlad.SelectCommand.CommandText = " select PCODE PRODUCT_CODE, PNAME, PSIZE " & _
                                        " from PS_PRODUCT_CODE  where CANCEL_FLAG is null " & _
                                        " order by PNAME "

      Dim dtb As New DataTable
      sqlad.Fill(dtb)

      ' The same blank first row is added to the product list, which holds only products with no
      ' `CANCEL_FLAG`, sorted by name.
      Dim dr As DataRow = dtb.NewRow
      dr.Item("PRODUCT_CODE") = ""
      dr.Item("PNAME") = ""
      dr.Item("PSIZE") = ""
      dtb.Rows.InsertAt(dr, 0)

      repPCODE.DataSource = dtb
      repPCODE.DisplayMember = "PRODUCT_CODE"
      repPCODE.ValueMember = "PRODUCT_CODE"

    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
  End Sub

  Private Sub PSP02_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    ' When the accounting month is locked, a message is shown and the save and cancel buttons are
    ' hidden, so the form can only be viewed.
    If IsYearMonthLock(ACC_YEAR, ACC_MONTH) Then
      MsgBox("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้")
      btnSAVE.Visible = False
      btnCANCEL.Visible = False
    End If
  End Sub

  Private Sub TbxPS_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_DATE.Leave
    ' `getLastestNo` is skipped whenever `IsGLLock_Lockdate` returns True.
    If IsGLLock_Lockdate() Then Exit Sub
    getLastestNo()
  End Sub

  Private Sub TbxPS_NO_KeyChange(ByVal key As String) Handles TbxPS_NO.KeyChange
    ' Both a number and a date are needed to load a record. The form is cleared before loading so
    ' fields from the last record do not remain, and `getLastestNo` runs in both branches.
    If TbxPS_NO.Text <> "" And TbxPS_DATE.Text.Trim <> "" Then
      ClearControl()
      LoadDetail()
      getLastestNo()
    Else
      ClearControl()
      getLastestNo()
    End If
  End Sub

  Private Sub TbxPS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave
    ' Does the same as the `KeyChange` handler, so leaving the box reloads the record as typing a
    ' new key does.
    If TbxPS_NO.Text <> "" And TbxPS_DATE.Text.Trim <> "" Then
      ClearControl()
      LoadDetail()
      getLastestNo()
    Else
      ClearControl()
      getLastestNo()
    End If
  End Sub

  Private Sub TbxVCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCode.Leave
    If TbxVCode.Text <> "" Then
      Try
        sqlconn.Open()
        Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
        Dim sqldr As SqlDataReader
        sqlcmd.CommandText = " SELECT VCODE, VNAME, VCREDIT, TEMP_NAME_FLAG, VAT_FLAG, VAT_PCT, CASH_FLAG, " & _
                             " DOMESTIC_IMPORT, CANCEL_FLAG " & _
                             " FROM PS_VENDER " & _
                             " WHERE VCODE = @VCODE "
        sqlcmd.Parameters.AddWithValue("@VCODE", TbxVCode.Text.Trim)
        sqldr = sqlcmd.ExecuteReader
        If sqldr.Read Then
          ' A vendor whose `CANCEL_FLAG` is "*" only gets a message; none of its fields are
          ' copied. The due-date step below still runs on whatever is in the boxes.
          If sqldr.Item("CANCEL_FLAG").ToString = "*" Then
            msgErr("รหัสผู้ขายนี้ ยกเลิกแล้ว")
          Else
            TbxVName.Text = sqldr.Item("VNAME").ToString
            TbxVCREDIT.Text = sqldr.Item("VCREDIT").ToString
            ' The second name is filled from the vendor only when `TEMP_NAME_FLAG` is blank, so
            ' flagged vendors keep the name the user types.
            If sqldr.Item("TEMP_NAME_FLAG").ToString = "" Then TbxVName2.Text = sqldr.Item("VNAME").ToString
            ' These form-level fields are read later: `DomesticImport` picks the import due-date
            ' rule below.
            DomesticImport = sqldr.Item("DOMESTIC_IMPORT").ToString
            temp_name_flag = sqldr.Item("TEMP_NAME_FLAG").ToString
            ' Setting the check may raise `CheckedChanged`, which sets the VAT percent to 7. The
            ' next line runs after it, so the vendor's own rate is the one that stays.
            ChkVAT_FLAG.Checked = IIf(sqldr.Item("VAT_FLAG").ToString = "*", True, False)
            TbxVAT_PCT.EditValue = Val(sqldr.Item("VAT_PCT").ToString)
            ChkCASH_FLAG.Checked = IIf(sqldr.Item("CASH_FLAG").ToString = "*", True, False)
          End If
        Else
          ' For an unknown code, the code and name are cleared and focus is sent back so the user
          ' must enter another.
          msgErr("ไม่มีรหัส SUPPLIER นี้")
          TbxVCode.Text = ""
          TbxVName.Text = ""
          TbxVCode.Focus()
        End If
        sqldr.Close()

        ' Cash vendors get no due date. Otherwise a date is worked out only when a credit term is
        ' known and the due-date box is still blank.
        If ChkCASH_FLAG.Checked Then
          TbxDUE_DATE.Text = ""
        Else
          If TbxVCREDIT.Text <> "" Then
            If TbxDUE_DATE.Text.Trim = "" Then
              If TbxINV_DATE.Text.Trim <> "" Then
                Dim dueDate As DateTime
                Dim invDate As DateTime = DateTime.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
                ' The form keeps any due date already present; a new one is worked out only when
                ' the box is blank. For the listed terms it goes to the next month, back to
                ' day 1, forward by terms/30 months, then adds 4 days. For example, 30
                ' days from day 15 of month M gives day 1 of M+1, then day 1 of M+2, then day 5 of
                ' M+2.
                If Val(TbxVCREDIT.Text.Trim) = 30 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(1)
                  dueDate = dueDate.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(2)
                  dueDate = dueDate.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(3)
                  dueDate = dueDate.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(4)
                  dueDate = dueDate.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(5)
                  dueDate = dueDate.AddDays(4)
                ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddMonths(10)
                  dueDate = dueDate.AddDays(4)
                Else
                  ' Terms not listed start from day 1 of the month after the invoice and add the
                  ' term in days. For example, 45 days from the 15th of month M gives day 1 of M+1
                  ' plus 45 days.
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  dueDate = dueDate.AddDays(Val(TbxVCREDIT.Text.Trim))
                End If
                TbxDUE_DATE.Text = dueDate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
              End If

              ' For import vendors with a B/L date, this result replaces the invoice-based date
              ' set just above. For a listed term of n×30 days it is the day before day 1 of the
              ' month n+1 after the B/L month, i.e. the last day of month B+n. For example, 30
              ' days from the 10th of month B gives the last day of B+1.
              If DomesticImport = "I" Then
                If TbxBLDate.Text.Trim <> "" Then
                  Dim dueDate As DateTime
                  Dim blDate As DateTime = DateTime.Parse(ThDate2DBDate(TbxBLDate.Text.Trim), New System.Globalization.CultureInfo("en-US"))
                  dueDate = blDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  If Val(TbxVCREDIT.Text.Trim) = 30 Then
                    dueDate = dueDate.AddMonths(1)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                    dueDate = dueDate.AddMonths(2)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                    dueDate = dueDate.AddMonths(3)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                    dueDate = dueDate.AddMonths(4)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                    dueDate = dueDate.AddMonths(5)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                    dueDate = dueDate.AddMonths(10)
                    dueDate = dueDate.AddDays((dueDate.Day - 1) * -1).AddDays(-1)
                  Else
                    ' Unlisted terms add the term in days to day 1 of the month after the B/L
                    ' date.
                    dueDate = dueDate.AddDays(Val(TbxVCREDIT.Text.Trim))
                  End If
                  TbxDUE_DATE.Text = dueDate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                End If
              End If

              'สำหรับผู้ขาย ซ042 กับ อ059 กำหนด duedate
              If TbxVCode.Text.Trim = "ซ042" Or TbxVCode.Text.Trim = "อ059" Then
                If TbxINV_DATE.Text.Trim <> "" Then
                  Dim dueDate As DateTime
                  Dim invDate As DateTime = DateTime.Parse(ThDate2DBDate(TbxINV_DATE.Text.Trim), New System.Globalization.CultureInfo("en-US"))
                  dueDate = invDate.AddMonths(1)
                  dueDate = dueDate.AddDays((dueDate.Day - 1) * -1)
                  If Val(TbxVCREDIT.Text.Trim) = 30 Then
                    dueDate = dueDate.AddMonths(1)
                    dueDate = dueDate.AddDays(19)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 60 Then
                    dueDate = dueDate.AddMonths(2)
                    dueDate = dueDate.AddDays(19)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 90 Then
                    dueDate = dueDate.AddMonths(3)
                    dueDate = dueDate.AddDays(19)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 120 Then
                    dueDate = dueDate.AddMonths(4)
                    dueDate = dueDate.AddDays(19)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 150 Then
                    dueDate = dueDate.AddMonths(5)
                    dueDate = dueDate.AddDays(19)
                  ElseIf Val(TbxVCREDIT.Text.Trim) = 300 Then
                    dueDate = dueDate.AddMonths(10)
                    dueDate = dueDate.AddDays(19)
                  Else
                    dueDate = dueDate.AddDays(Val(TbxVCREDIT.Text.Trim))
                  End If
                  TbxDUE_DATE.Text = dueDate.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
                End If
              End If

            End If
          End If
        End If

      Catch ex As Exception
        msgErr(ex.Message)
      Finally
        sqlconn.Close()
      End Try
    End If
  End Sub

  Private Sub ChkVAT_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkVAT_FLAG.CheckedChanged
    ' Turning VAT on sets 7 percent and asks for a refund unless the purchase code is "NR".
    ' Turning it off zeroes the rate and clears the refund, so the refund handler sees no
    ' conflict. Either way the totals are recalculated.
    If ChkVAT_FLAG.Checked Then
      If TbxPS_CODE.Text = "NR" Then
        ChkREFUND_FLAG.Checked = False
      Else
        ChkREFUND_FLAG.Checked = True
      End If
      TbxVAT_PCT.EditValue = 7.0
    Else
      TbxVAT_PCT.EditValue = 0.0
      ChkREFUND_FLAG.Checked = False
    End If
    CALC_PS()
  End Sub

  Private Sub ChkREFUND_FLAG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkREFUND_FLAG.CheckedChanged
    ' Ticking refund without VAT only shows a warning; the tick is not undone.
    If ChkVAT_FLAG.Checked = False And ChkREFUND_FLAG.Checked Then
      msgErr("ไม่มี VAT ไม่ต้องขอคืน")
    End If
  End Sub

  Private Sub TbxPS_CODE_KeyChange(ByVal key As String) Handles TbxPS_CODE.KeyChange
    ' A blank code is left alone. A code that `check_pscode` rejects is cleared with its name, and
    ' focus returns to the box. The `Leave` handler below repeats this.
    If TbxPS_CODE.Text = "" Then Exit Sub
    If check_pscode() = False Then
      TbxPS_CODE.Text = ""
      TbxPS_NAME.Text = ""
      TbxPS_CODE.Focus()
    End If
  End Sub

  Private Sub TbxPS_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_CODE.Leave
    If TbxPS_CODE.Text = "" Then Exit Sub
    If check_pscode() = False Then
      TbxPS_CODE.Text = ""
      TbxPS_NAME.Text = ""
      TbxPS_CODE.Focus()
    End If
  End Sub

  Private Sub TbxVName2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVName2.Leave
    ' Runs only when the second name was emptied while a vendor is set. It puts back the vendor
    ' name for vendors without `TEMP_NAME_FLAG`, so flagged vendors may leave it blank.
    If TbxVName2.Text = "" And TbxVCode.Text <> "" Then
      Try
        sqlconn.Open()
        Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
        Dim sqldr As SqlDataReader
        sqlcmd.CommandText = " SELECT VCODE, VNAME, VCREDIT, TEMP_NAME_FLAG, VAT_FLAG, VAT_PCT, CASH_FLAG " & _
                             " FROM PS_VENDER " & _
                             " WHERE VCODE = @VCODE "
        sqlcmd.Parameters.AddWithValue("@VCODE", TbxVCode.Text.Trim)
        sqldr = sqlcmd.ExecuteReader
        If sqldr.Read Then

          If sqldr.Item("TEMP_NAME_FLAG").ToString = "" Then TbxVName2.Text = sqldr.Item("VNAME").ToString

        End If
        sqldr.Close()
      Catch ex As Exception
        MsgBox(ex.Message)
      Finally
        sqlconn.Close()
      End Try
    End If
  End Sub

  ''' <summary>
  ''' Each non-deleted row adds `BAMT` less `PCT` percent less `DISCOUNT`, rounded to 2 places half
  ''' away from zero. For example, `BAMT` 1000, `PCT` 10 and `DISCOUNT` 5 give 900 − 5 = 895.
  ''' </summary>
  Private Sub CALC_PS()
    Dim amount As Decimal = 0
    Dim sumAmt As Decimal
    If DataTable1.Rows.Count > 0 Then
      For i As Integer = 0 To DataTable1.Rows.Count - 1
        If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
          sumAmt = Math.Round((Val(DataTable1.Rows(i).Item("BAMT").ToString) * (100 - Val(DataTable1.Rows(i).Item("PCT").ToString))) / 100 - Val(DataTable1.Rows(i).Item("DISCOUNT").ToString), 2, MidpointRounding.AwayFromZero)
          amount = amount + sumAmt
        End If
      Next
    End If

    ' The focused grid row is counted as well while it is still detached, that is, still being
    ' entered and not yet in `DataTable1`.
    If GridView1.GetDataRow(GridView1.FocusedRowHandle) IsNot Nothing AndAlso GridView1.GetDataRow(GridView1.FocusedRowHandle).RowState = DataRowState.Detached Then
      Dim row As DataRow = GridView1.GetDataRow(GridView1.FocusedRowHandle)
      Dim dRowSumAmt As Decimal = Math.Round((Val(row.Item("BAMT").ToString) * (100 - Val(row.Item("PCT").ToString))) / 100 - Val(row.Item("DISCOUNT").ToString), 2, MidpointRounding.AwayFromZero)
      amount += dRowSumAmt
    End If
    TbxPS_AMT.EditValue = Math.Round(Decimal.Parse(Val(amount.ToString)), 2, MidpointRounding.AwayFromZero)
    If ChkVAT_FLAG.Checked Then
      ' VAT is charged on the item amount after the before-VAT discount. For example, 895 with a
      ' discount of 95 at 7% gives 800 × 0.07 = 56.
      TbxVAT_AMT.EditValue = Math.Round((CType(amount, Double) - Val(TbxDISCOUNT_BF_VAT.EditValue)) * (Val(TbxVAT_PCT.EditValue) / 100), 2, MidpointRounding.AwayFromZero)
    Else
      TbxVAT_AMT.EditValue = 0.0
    End If

    ' The total is the amount, less the before-VAT discount, plus VAT, less the special discount.
    ' With the figures above and no special discount: 895 − 95 + 56 = 856.
    TbxTOTAL_AMT.EditValue = Math.Round(Val(TbxPS_AMT.EditValue) - Val(TbxDISCOUNT_BF_VAT.EditValue) + Val(TbxVAT_AMT.EditValue) - Val(TbxSpecialDiscount.EditValue), 2, MidpointRounding.AwayFromZero)
  End Sub

End Class
