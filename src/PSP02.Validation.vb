' Validates a purchase entry form before saving and tells whether its document number is already
' stored. ValidateSave runs its checks in a fixed order and stops at the first failure with a
' message, usually moving focus to the field at fault. It checks the header fields first, then
' walks the detail rows in DataTable1, looking up purchase orders and the purchase type through
' the shared sqlconn, and finally rejects repeated PO/item pairs. ISDATAEXIST looks up the number
' in PS_PURCHASE. Both methods open and close sqlconn themselves, so it must be closed when either
' is called.
Imports System.Data.SqlClient

Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every check passes. Header checks come before any row lookup, so a
    ''' blank header field is reported without touching the database.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        Dim cmd As SqlCommand
        Dim dr As SqlDataReader
        Dim ACC_YEAR_ As Integer = ACC_YEAR
        'เช็คว่า เป็น เดือน ที่ ล็อคแล้ว หรือไม่
        If IsYearMonthLock(ACC_YEAR_.ToString(), ACC_MONTH.ToString()) = True Then
            MsgBox("การทำงานในเดือน-ปี นี้ถูกล็อคแล้ว ไม่สามารถบันทึกข้อมูลได้")
            Return False
        End If

        ' Required fields are compared with "" without trimming, so a value made only of spaces
        ' passes these checks.
        If TbxDO_NO.Text = "" Then
            MsgBox("กรุณากรอก DO, Invoice")
            TbxDO_NO.Focus()
            Return False
        End If

        If TbxVAT_REFNO.Text = "" Then
            MsgBox("กรุณากรอก Invoice Tax ก่อนสั่งบันทึก")
            TbxVAT_REFNO.Focus()
            Return False
        End If

        If TbxINV_DATE.Text = "" Then
            MsgBox("กรุณากรอก Invoice Date")
            TbxINV_DATE.Focus()
            Return False
        End If

        'เช็คว่ากรอก ผู้ขาย หรือยัง
        If TbxVCode.Text = "" Then
            MsgBox("กรุณากรอก ผู้ขาย ก่อนสั่งบันทึก")
            TbxVCode.Focus()
            Return False
        End If

        'เช็คว่ากรอก ประเภทซื้อ หรือยัง
        If TbxPS_CODE.Text = "" Then
            MsgBox("กรุณากรอก ประเภทซื้อ ก่อนสั่งบันทึก")
            TbxPS_CODE.Focus()
            Return False
        End If

        'เช็คว่า ใส่ชื่อร้าน หรือยัง
        If TbxVName2.Text = "" Then
            MsgBox("ต้องกรอกชื่อร้านค้าด้วย")
            TbxVName2.Focus()
            Return False
        End If

        'เช็คว่า เดือน ตรงกับระบบ หรือไม่
        If CDbl(TbxPS_DATE.Text.Trim.Substring(3, 2)) <> ACC_MONTH Then
            ' Reached when the month in TbxPS_DATE, taken from characters 4 and 5 of the trimmed
            ' text (Substring(3, 2)), differs from ACC_MONTH. CDbl turns "03" into 3, so a leading
            ' zero still matches a month of 3.
            MessageBox.Show("เดือน ของระบบไม่ตรงกับวันที่กรอก")
            TbxPS_DATE.Focus()
            Return False
        End If

        'เช็คว่า ปี ตรงกับระบบ หรือไม่
        If CDbl(TbxPS_DATE.Text.Trim.Substring(6, 4)) <> ACC_YEAR Then
            ' The year is taken from characters 7 to 10 (Substring(6, 4)) and compared as a number
            ' with ACC_YEAR.
            MessageBox.Show("ปี ของระบบไม่ตรงกับวันที่กรอก")
            TbxPS_DATE.Focus()
            Return False
        End If

        'เช็คว่าเดือน ตรงกับระบบ หรือไม่
        If CDbl(TbxINV_DATE.Text.Trim.Substring(3, 2)) <> ACC_MONTH Then
            ' The same character positions are applied to the invoice date, so both the document
            ' date and the invoice date must fall in the accounting month and year.
            MessageBox.Show("เดือน ของระบบไม่ตรงกับ [วันที่ใน Inv]")
            TbxINV_DATE.Focus()
            Return False
        End If

        'เช็คว่า ปี ตรงกับระบบ หรือไม่
        If CDbl(TbxINV_DATE.Text.Trim.Substring(6, 4)) <> ACC_YEAR Then
            MessageBox.Show("ปี ของระบบไม่ตรงกับ [วันที่ใน Inv]")
            TbxINV_DATE.Focus()
            Return False
        End If

        'เช็คว่าเปนเงินสด หรือ Due Date
        If ChkCASH_FLAG.Checked = False And TbxDUE_DATE.Text.Trim = "" Then
            ' A due date is required only when the cash box is unchecked, so a cash purchase may
            ' leave it blank.
            MsgBox("กรุณากรอก Due Date หากไม่ใช่เงินสด")
            TbxDUE_DATE.Focus()
            Return False
        End If

        ' On False this method only moves focus and shows no message of its own.
        If check_pscode() = False Then
            TbxPS_CODE.Focus()
            Return False
        End If

        'เช็คว่า Domestic หรือ Import แล้วกรอก B/L ยัง
        If DomesticImport = "I" And TbxBLDate.Text.Trim = "" Then
            ' The BL date is required only when DomesticImport is "I".
            MsgBox("กรุณากรอก BL Date")
            TbxBLDate.Focus()
            Return False
        End If

        'check DT_Detail
        If DataTable1.Rows.Count > 0 Then
            ' Deleted rows are skipped because reading field values from a deleted DataRow throws.
            For i As Integer = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                    'เช็คว่ากรอก รหัสบัญชี หรือยัง
                    If CStr(DataTable1.Rows(i).Item("ACODE").ToString()) = "" Then
                        MsgBox("กรุณากรอก [รหัสบัญชี] ในตารางให้ครบถ้วน")
                        Return False
                    End If

                    'เช็คว่ากรอก ของหน่วย หรือยัง
                    If CStr(DataTable1.Rows(i).Item("ACODE").ToString()) <> "" And CStr(DataTable1.Rows(i).Item("GCODE").ToString()) = "" Then
                        MsgBox("กรุณากรอก [ของหน่วย] ในตารางให้ครบถ้วน")
                        Return False
                    End If

                    'เช็ค เลข p/o, item
                    If CStr(DataTable1.Rows(i).Item("PO").ToString()) <> "" And CStr(DataTable1.Rows(i).Item("PO_ITEM").ToString()) <> "" Then

                        'select check p/o
                        Try
                            ' This lookup runs only when a row has both PO and PO_ITEM, so a row
                            ' with just one of them skips the order checks.
                            sqlconn.Open()
                            cmd = sqlconn.CreateCommand

                            cmd.CommandText = " SELECT P.PO_NO, isnull(P.RCV_QTY,0) RCV_QTY, P.VCODE, P.PS_CODE, P.GCODE, P.PNAME, P.PSIZE, P.PUNIT, isnull(P.PQTY,0) " & _
                                              " FROM PS_PURCHASE_ORDER P " & _
                                              " WHERE P.PO_NO = @PO_NO " & _
                                              " AND P.ITEM = @ITEM "

                            cmd.Parameters.AddWithValue("@PO_NO", CStr(DataTable1.Rows(i).Item("PO").ToString()))
                            cmd.Parameters.AddWithValue("@ITEM", CStr(DataTable1.Rows(i).Item("PO_ITEM").ToString()))
                            dr = cmd.ExecuteReader

                            If dr.Read = True Then
                                ' The order's vendor must equal the header vendor. Its purchase
                                ' type must also match, unless the header PS_CODE is "NR", in
                                ' which case any type is accepted. An order and item that are not
                                ' found reject the save.
                                If dr.Item("VCODE").ToString() <> TbxVCode.Text.Trim Then
                                    MsgBox("สั่งซื้อร้านไม่ตรงกัน")
                                    Return False
                                End If

                                If TbxPS_CODE.Text.Trim <> "NR" Then
                                    If dr.Item("PS_CODE").ToString() <> TbxPS_CODE.Text.Trim Then
                                        MsgBox("ประเภทซื้อไม่ตรงกัน")
                                        Return False
                                    End If
                                End If
                            Else
                                MsgBox("ไม่มีใบสั่งซื้อนี้")
                                Return False
                            End If

                            dr.Close()

                        Catch ex As Exception
                            MsgBox(ex.Message)
                            Return False
                        Finally
                            ' Finally closes sqlconn on every path, including the early returns
                            ' inside Try, so the next Open in the loop does not find it already
                            ' open.
                            sqlconn.Close()

                        End Try

                        'เช็คว่าเบิกเกินหรือไม่
                        If IsQTYOK(CStr(DataTable1.Rows(i).Item("PO").ToString()), CInt(DataTable1.Rows(i).Item("PO_ITEM").ToString()), CStr(DataTable1.Rows(i).Item("OLDITEM").ToString()), CDec(DataTable1.Rows(i).Item("PQTY").ToString())) = False Then
                            ' IsQTYOK gets the PO number, the item as an Integer, OLDITEM and the
                            ' quantity as a Decimal. A False result is reported to the user as a
                            ' wrong quantity.
                            MsgBox("กรุณากรอก [จำนวน] ตารางให้ถูกต้อง")
                            Return False
                        End If

                    End If

                    '-----PO----check ปร.ซื้อ-------

                    If CStr(DataTable1.Rows(i).Item("ACODE").ToString()) <> "" AndAlso CStr(TbxPS_CODE.Text) <> "" Then
                        Try
                            sqlconn.Open()
                            cmd = sqlconn.CreateCommand

                            ' The query runs once for every row that has an account code, even
                            ' though PS_CODE is the same for all rows. When the type's PS_FLAG is
                            ' "*", a row with both PO and PO_ITEM blank is rejected. If the type
                            ' is not found, the row passes this check.
                            cmd.CommandText = " SELECT PS_FLAG FROM PS_PSTYPE WHERE PS_CODE = @PS_CODE "

                            cmd.Parameters.AddWithValue("@PS_CODE", TbxPS_CODE.Text.Trim)
                            dr = cmd.ExecuteReader

                            If dr.Read = True Then
                                If dr.Item("PS_FLAG").ToString() = "*" And CStr(DataTable1.Rows(i).Item("PO").ToString()) = "" And CStr(DataTable1.Rows(i).Item("PO_ITEM").ToString()) = "" Then
                                    msgErr("ต้องกรอกเลขที่สั่งซื้อด้วย")
                                    Return False
                                End If
                            End If

                            dr.Close()

                        Catch ex As Exception
                            MsgBox(ex.Message)
                            Return False
                        Finally
                            sqlconn.Close()

                        End Try
                    End If
                End If
            Next
        End If

        If DataTable1.Rows.Count > 0 Then
            ' Every pair of live rows is compared, and a pair sharing both PO and PO_ITEM rejects
            ' the save. For example, rows 0 and 2 with the same order and item fail at i = 0, k =
            ' 2. A row with a blank PO is never treated as a duplicate.
            For i As Integer = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then
                    For k As Integer = 0 To DataTable1.Rows.Count - 1
                        If DataTable1.Rows(k).RowState <> DataRowState.Deleted Then
                            If i = k Then
                            ElseIf CStr(DataTable1.Rows(i).Item("PO").ToString()) <> "" Then
                                If CStr(DataTable1.Rows(i).Item("PO").ToString()) = CStr(DataTable1.Rows(k).Item("PO").ToString()) And CStr(DataTable1.Rows(i).Item("PO_ITEM").ToString()) = CStr(DataTable1.Rows(k).Item("PO_ITEM").ToString()) Then
                                    MsgBox("กรอกเลขที่ P/O ซ้ำ")
                                    Return False
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If

        ' Reached only when all header checks pass and no row failed.
        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when PS_PURCHASE holds a row with ACTYPE "0" and the entered PS_NO, and "A" when
    ''' it does not. On an exception it shows the message and keeps the initial "", so the caller
    ''' receives neither code.
    ''' </summary>
    Private Function ISDATAEXIST() As String

        ISDATAEXIST = ""
        Dim cmd As SqlCommand
        Dim dr As SqlDataReader

        Try
            sqlconn.Open()
            cmd = sqlconn.CreateCommand

            cmd.CommandText = " SELECT [PS_NO] " & _
                              " FROM PS_PURCHASE " & _
                              " WHERE [ACTYPE] = @ACTYPE " & _
                              " AND PS_NO = @PS_NO "

            ' Fixing ACTYPE to "0" means rows with another ACTYPE and the same number do not count
            ' as existing.
            cmd.Parameters.AddWithValue("@ACTYPE", "0")
            cmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            dr = cmd.ExecuteReader

            If dr.Read = True Then
                ISDATAEXIST = "U"
            Else
                ISDATAEXIST = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
    End Function

End Class
