' Loads a purchase document's header and item lines from SQL Server into the form's controls, and
' checks the form before a save. LoadHeaderG1 fills the delete-panel controls and LoadHeaderG2
' fills the main controls, using the same joined query. LoadDetailG3 fills DataTable1 with the
' item lines, and IsDeleted checks for a linked debit/credit record. The header loaders and
' IsDeleted open and close the shared sqlconn themselves, so it must be closed when they are
' called, because Open throws on an open connection. Both validators stop at the first failing
' rule, show a message, focus the field and return False.
Imports System.io
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Partial Public Class PSP09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when a row is read. A missing document, a failed join or any exception
    ''' leaves it False, and an exception is also shown in a message box. The connection is closed
    ''' in Finally on every path.
    ''' </summary>
    Private Function LoadHeaderG1() As Boolean
        LoadHeaderG1 = False
        Dim VATFlag As String = ""

        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            ' The four tables are inner-joined, so a document with no matching PS_PSTYPE,
            ' PS_VENDER or PS_PSVENDER row returns nothing and the function returns False.
            ' VAT_FLAG, VAT_PCT and CASH_FLAG are selected twice, from V and from P. A lookup by
            ' name returns the vendor's, so the document's own are read below by position.
            ' TOTAL_AMT is PS_AMT plus VAT_AMT, for example 1000 + 70 = 1070, and it is NULL if
            ' either part is NULL.
            SqlComm.CommandText = " select P.PS_NO, P.ACTYPE, convert(varchar(10),P.PS_DATE,103) PS_DATE " & _
                " 	, P.DO_NO, P.VAT_REFNO, convert(varchar(10),P.INV_DATE,103) INV_DATE " & _
                " 	, P.VCODE, V.VNAME, V.VCREDIT, V.VAT_FLAG, V.VAT_PCT, V.CASH_FLAG " & _
                " 	, convert(varchar(10),P.DUE_DATE,103) DUE_DATE " & _
                " 	, P.VAT_FLAG, P.VAT_PCT, P.REFUND_FLAG, P.CASH_FLAG, P.VAT_NO " & _
                " 	, P.PS_CODE, T.PS_NAME, T.PS_FLAG, P.SERVICE_FLAG, P.REM, P.PS_AMT, P.VAT_AMT, P.PS_AMT+P.VAT_AMT TOTAL_AMT " & _
                " 	, P.[USER_ID], P.UPDATE_TIME " & _
                " 	, PV.VNAME VNAME2 " & _
                " from PS_PURCHASE P, PS_PSTYPE T, PS_VENDER V, PS_PSVENDER PV " & _
                " where P.PS_CODE = T.PS_CODE " & _
                "   and P.VCODE = V.VCODE " & _
                "   and P.ACTYPE = PV.ACTYPE and P.PS_NO = PV.PS_NO " & _
                "   and P.PS_NO = @PS_NO " & _
                "   and P.ACTYPE = @ACTYPE "
            ' The number is trimmed before lookup, and the document type comes from the radio
            ' group's EditValue.
            SqlComm.Parameters.AddWithValue("@PS_NO", TbxPS_NO_Del.Text.Trim)
            SqlComm.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)

            Dim sdr As SqlDataReader
            sdr = SqlComm.ExecuteReader
            If sdr.Read Then
                ' Writes back the stored number, so the box shows the trimmed value from the
                ' database.
                TbxPS_NO_Del.Text = sdr("PS_NO").ToString.Trim

                TbxDO_NO_Del.Text = sdr("DO_NO").ToString.Trim
                TbxVAT_REFNO_Del.Text = sdr("VAT_REFNO").ToString.Trim
                TbxINV_DATE_Del.Text = sdr("INV_DATE").ToString

                TbxVCODE_Del.Text = sdr("VCODE").ToString.Trim
                TbxVNAME_Del.Text = sdr("VNAME").ToString
                TbxVCREDIT_Del.Text = sdr("VCREDIT").ToString

                TbxDUE_DATE_Del.Text = sdr("DUE_DATE").ToString

                ' Zero-based positions 13, 14 and 16 are P.VAT_FLAG, P.VAT_PCT and P.CASH_FLAG, so
                ' adding or reordering columns before them in the select breaks these reads. Only
                ' "*" checks a box. Any other value, or NULL (which reads as ""), unchecks it.
                ChkVAT_FLAG_Del.Checked = IIf(sdr(13).ToString = "*", True, False)
                TbxVAT_PCT_Del.Text = sdr(14).ToString
                ChkREFUND_FLAG_Del.Checked = IIf(sdr("REFUND_FLAG").ToString = "*", True, False)
                TbxVAT_NO_Del.Text = sdr("VAT_NO").ToString
                ChkCASH_FLAG_Del.Checked = IIf(sdr(16).ToString = "*", True, False)

                CboPS_CODE_Del.Text = sdr("PS_CODE").ToString
                TbxPS_NAME_Del.Text = sdr("PS_NAME").ToString
                ChkSERVICE_FLAG_Del.Checked = IIf(sdr("SERVICE_FLAG").ToString = "*", True, False)
                TbxREM_Del.Text = sdr("REM").ToString

                ' The raw values go to EditValue unconverted, so a NULL amount reaches the editor
                ' as DBNull.
                TbxPS_AMT_Del.EditValue = sdr("PS_AMT")
                TbxVAT_AMT_Del.EditValue = sdr("VAT_AMT")
                TbxTOTAL_AMT_Del.EditValue = sdr("TOTAL_AMT")

                LoadHeaderG1 = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Runs the same query as LoadHeaderG1 for the given number, but fills the main controls and
    ''' leaves the document number box untouched. PS_CODE is kept in PSC and set on the combo only
    ''' after Finally has closed the connection, and only on success.
    ''' </summary>
    Private Function LoadHeaderG2(ByVal PSNo As String) As Boolean
        LoadHeaderG2 = False
        Dim PSC As String = ""

        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            SqlComm.CommandText = " select P.PS_NO, P.ACTYPE, convert(varchar(10),P.PS_DATE,103) PS_DATE " & _
                " 	, P.DO_NO, P.VAT_REFNO, convert(varchar(10),P.INV_DATE,103) INV_DATE " & _
                " 	, P.VCODE, V.VNAME, V.VCREDIT, V.VAT_FLAG, V.VAT_PCT, V.CASH_FLAG " & _
                " 	, convert(varchar(10),P.DUE_DATE,103) DUE_DATE " & _
                " 	, P.VAT_FLAG, P.VAT_PCT, P.REFUND_FLAG, P.CASH_FLAG, P.VAT_NO " & _
                " 	, P.PS_CODE, T.PS_NAME, T.PS_FLAG, P.SERVICE_FLAG, P.REM, P.PS_AMT, P.VAT_AMT, P.PS_AMT+P.VAT_AMT TOTAL_AMT " & _
                " 	, P.[USER_ID], P.UPDATE_TIME " & _
                " 	, PV.VNAME VNAME2 " & _
                " from PS_PURCHASE P, PS_PSTYPE T, PS_VENDER V, PS_PSVENDER PV " & _
                " where P.PS_CODE = T.PS_CODE " & _
                "   and P.VCODE = V.VCODE " & _
                "   and P.ACTYPE = PV.ACTYPE and P.PS_NO = PV.PS_NO " & _
                "   and P.PS_NO = @PS_NO " & _
                "   and P.ACTYPE = @ACTYPE "
            SqlComm.Parameters.AddWithValue("@PS_NO", PSNo)
            SqlComm.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)

            Dim sdr As SqlDataReader
            sdr = SqlComm.ExecuteReader
            If sdr.Read Then

                TbxDO_NO.Text = sdr("DO_NO").ToString.Trim
                TbxVAT_REFNO.Text = sdr("VAT_REFNO").ToString.Trim
                TbxINV_DATE.Text = sdr("INV_DATE").ToString

                TbxVCODE.Text = sdr("VCODE").ToString.Trim
                TbxVNAME.Text = sdr("VNAME").ToString
                TbxVNAME2.Text = sdr("VNAME2").ToString
                TbxVCREDIT.Text = sdr("VCREDIT").ToString

                TbxDUE_DATE.Text = sdr("DUE_DATE").ToString

                ChkVAT_FLAG.Checked = IIf(sdr(13).ToString = "*", True, False)
                TbxVAT_PCT.Text = sdr(14).ToString
                ChkREFUND_FLAG.Checked = IIf(sdr("REFUND_FLAG").ToString = "*", True, False)
                TbxVAT_NO.Text = sdr("VAT_NO").ToString
                ChkCASH_FLAG.Checked = IIf(sdr(16).ToString = "*", True, False)

                PSC = sdr("PS_CODE").ToString
                TbxPS_NAME.Text = sdr("PS_NAME").ToString
                ChkSERVICE_FLAG.Checked = IIf(sdr("SERVICE_FLAG").ToString = "*", True, False)
                TbxREM.Text = sdr("REM").ToString

                ' TbxREM was just reset from the database, so loading again does not stack the
                ' note. Index 0, 1 or 2 appends a fixed Thai note plus the trimmed DO_NO, and any
                ' other index appends nothing.
                If RdoACTYPE.SelectedIndex = 0 Then
                    TbxREM.Text += " ปรับปรุงโดยเพิ่ม INV." & sdr("DO_NO").ToString.Trim
                ElseIf RdoACTYPE.SelectedIndex = 1 Then
                    TbxREM.Text += " ปรับปรุงโดยเพิ่มใบลดหนี้" & sdr("DO_NO").ToString.Trim
                ElseIf RdoACTYPE.SelectedIndex = 2 Then
                    TbxREM.Text += " ปรับปรุงโดยเพิ่มใบเพิ่มหนี้." & sdr("DO_NO").ToString.Trim
                End If

                TbxPS_AMT.EditValue = sdr("PS_AMT")
                TbxVAT_AMT.EditValue = sdr("VAT_AMT")
                TbxTOTAL_AMT.EditValue = sdr("TOTAL_AMT")

                LoadHeaderG2 = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If LoadHeaderG2 Then
            CboPS_CODE.Text = PSC
        End If
    End Function

    ''' <summary>
    ''' Replaces DataTable1's contents with the document's item lines in ITEM order. Fill opens and
    ''' closes the connection itself when it is closed. Errors are shown and leave the table empty,
    ''' because it was cleared first.
    ''' </summary>
    Private Sub LoadDetailG3(ByVal PSNo As String)
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            ' The *= operators are old-style left outer joins, so every item row is kept and the O
            ' columns are NULL when no order line matches. With VAT_FLAG "*" the order number is
            ' PO_NO characters 1–8 and the order item is character 10; otherwise they are
            ' characters 1–11 and 13. FAMT is BAMT less PERCENT, e.g. 500 at 10 gives 450.
            ' Dividing by PQTY 3 gives a unit price of 150, and NULLIF turns a zero quantity into
            ' NULL instead of a divide error. OLD_RECORD is "*" on every loaded row.
            da.SelectCommand.CommandText = " select I.PS_NO, I.ACTYPE, I.ITEM, I.ACODE, I.PNAME, I.PSIZE, I.PQTY, I.PUNIT, I.BAMT " & _
                " 	, I.[PERCENT] PCT, I.PO_NO, I.GCODE, I.PPRC " & _
                " 	, O.GCODE OGCODE, O.PNAME ONAME, O.PSIZE OSIZE, O.PUNIT OUNIT, O.PQTY OQTY, O.RCV_QTY, '*' OLD_RECORD    " & _
                ", I.BAMT * (100 - I.[PERCENT]) / 100 FAMT, I.BAMT * (100 - I.[PERCENT]) / 100 / NULLIF(I.PQTY, 0) PPRC    " & _
                ", I.VAT_FLAG " & _
                " from PS_PURCHASE_ITEM I, PS_PURCHASE_ORDER O " & _
                " where I.PS_NO = @PS_NO " & _
                "   and I.ACTYPE = @ACTYPE " & _
                "   and CASE WHEN I.VAT_FLAG = '*' THEN SUBSTRING(I.PO_NO,1,8) ELSE SUBSTRING(I.PO_NO,1,11) END *= O.PO_NO " & _
                "   and CASE WHEN I.VAT_FLAG = '*' THEN SUBSTRING(I.PO_NO,10,1) ELSE SUBSTRING(I.PO_NO,13,1) END *= O.ITEM " & _
                " order by I.ITEM "
            da.SelectCommand.Parameters.AddWithValue("@PS_NO", PSNo)
            da.SelectCommand.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)

            DataTable1.Clear()
            da.Fill(DataTable1)

            If DataTable1.Rows.Count > 0 Then
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when PS_DEBIT_CREDIT has an ACTYPE '5' row whose REF_TYPE and REF_NO match the
    ''' current document type and this number. A query error is shown and returns False.
    ''' </summary>
    Private Function IsDeleted(ByVal PSNo As String) As Boolean
        IsDeleted = False
        Try
            sqlconn.Open()
            Dim SqlComm As SqlCommand = sqlconn.CreateCommand
            SqlComm.CommandText = "select PS_NO from PS_DEBIT_CREDIT where ACTYPE = '5' and REF_TYPE = @AC_TYPE and REF_NO = @PS_NO"
            SqlComm.Parameters.AddWithValue("@AC_TYPE", RdoACTYPE.EditValue.ToString)
            SqlComm.Parameters.AddWithValue("@PS_NO", PSNo)
            Dim sdr As SqlDataReader
            sdr = SqlComm.ExecuteReader
            If sdr.Read Then
                IsDeleted = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Checks three fields in order and reports only the first empty one. The test is against "",
    ''' so a box holding only spaces passes.
    ''' </summary>
    Private Function ValidateSaveG1() As Boolean
        ValidateSaveG1 = False
        If TbxDATE.Text = "" Then
            MsgBox("กรุณากรอก วันที่กรอก ก่อนสั่งบันทึก")
            TbxDATE.Focus()
        ElseIf TbxR_PS_NO.Text = "" Then
            MsgBox("กรุณากรอก เลขที่ปรับปรุงบัญชี ก่อนสั่งบันทึก")
            TbxR_PS_NO.Focus()
        ElseIf TbxPS_NO_Del.Text = "" Then
            MsgBox("กรุณากรอก เลขที่กรอกที่ต้องการลบ ก่อนสั่งบันทึก")
            TbxPS_NO_Del.Focus()
        Else
            ValidateSaveG1 = True
        End If
    End Function

    ''' <summary>
    ''' Checks the date, document number, remark and vendor name in that order. Then it applies the
    ''' purchase-order and VAT rules, and returns True only when every check passes.
    ''' </summary>
    Private Function ValidateSaveG2G3() As Boolean
        ValidateSaveG2G3 = False
        If TbxDATE.Text = "" Then
            MsgBox("กรุณากรอก วันที่กรอก ก่อนสั่งบันทึก")
            TbxDATE.Focus()
            Exit Function
        End If
        If TbxPS_NO.Text = "" Then
            MsgBox("กรุณากรอก เลขที่กรอก ก่อนสั่งบันทึก")
            TbxPS_NO.Focus()
            Exit Function
        End If
        If TbxREM.Text = "" Then
            MsgBox("กรุณากรอก อธิบายรายการ ก่อนสั่งบันทึก")
            TbxREM.Focus()
            Exit Function
        End If
        If TbxVNAME2.Text = "" Then
            MsgBox("กรุณากรอก ชื่อบริษัท/ร้านค้า ก่อนสั่งบันทึก")
            TbxVNAME2.Focus()
            Exit Function
        End If

        ' Applies only while ChkPS_FLAG is checked. A NULL PO_NO reads as "" and fails too. The
        ' grid focus moves to the first failing row's PO_NO cell.
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            If DataTable1.Rows(i).Item("PO_NO").ToString = "" And ChkPS_FLAG.Checked = True Then
                MsgBox("ต้องกรอกเลขที่สั่งซื้อด้วย")
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                GridView1.FocusedColumn = GridView1.Columns("PO_NO")
                Exit Function
            End If
        Next

        ' Service plus cash always needs a non-zero VAT amount. Service without cash needs a
        ' non-zero amount when the VAT box is checked and zero when it is not, and non-service
        ' documents skip the VAT check. Val reads leading digits, so "70.00" gives 70, while text
        ' with no leading number gives 0 and counts as no VAT.
        If ChkSERVICE_FLAG.Checked = True And ChkCASH_FLAG.Checked = True Then
            If Val(TbxVAT_AMT.EditValue.ToString) = 0 Then
                MsgBox("ต้องกรอก VAT ด้วย")
                TbxVAT_AMT.Focus()
                Exit Function
            End If
        ElseIf ChkSERVICE_FLAG.Checked = True And ChkCASH_FLAG.Checked = False Then
            If ChkVAT_FLAG.Checked = True And Val(TbxVAT_AMT.EditValue.ToString) = 0 Then
                MsgBox("ต้องกรอก VAT ด้วย")
                TbxVAT_AMT.Focus()
                Exit Function
            ElseIf ChkVAT_FLAG.Checked = False And Val(TbxVAT_AMT.EditValue.ToString) <> 0 Then
                MsgBox("ไม่ต้องกรอก VAT")
                TbxVAT_AMT.Focus()
                Exit Function
            End If
        End If

        ValidateSaveG2G3 = True
    End Function

End Class
