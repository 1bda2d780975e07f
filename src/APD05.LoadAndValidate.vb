' Loads one withholding-tax record into the form, resets the form for a new entry, and checks the
' form before a save. ClearControl zeroes every amount, empties every text and fixes the date mask
' to the accounting month and year. LoadData fills the same controls from the database using the
' number in TbxWH_NO, and ValidateSave reads them back. The shared sqlconn is opened and closed
' inside LoadData, so it has to be closed when that call starts.
Imports System.Data.SqlClient

Partial Public Class APD05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Re-enables the vendor lookup, which undoes the lock LoadData applies when a payment number
    ''' exists, and clears the report preview.
    ''' </summary>
    Private Sub ClearControl()
        LueVCODE.EditValue = Nothing : LueVCODE.Enabled = True
        TbxVNAME.Text = "" : TbxVADR1.Text = ""
        ' The first group accepts days 01–09, 11–19 and 21–29, the second 10, 20 and 30, and 31 is
        ' allowed on its own, while month and year are literal text; with ACC_MONTH 4 the month
        ' part is always 04, so only dates in the current accounting period can be typed.
        TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxTOTAL_AMT.EditValue = 0.0 : TbxTAX_AMT.EditValue = 0.0
        TbxTOTAL_AMT_5.EditValue = 0.0 : TbxTAX_AMT_5.EditValue = 0.0
        TbxTOTAL_AMT_1.EditValue = 0.0 : TbxTAX_AMT_1.EditValue = 0.0
        TbxTOTAL_AMT_2.EditValue = 0.0 : TbxTAX_AMT_2.EditValue = 0.0
        TbxTOTAL_AMT_10.EditValue = 0.0 : TbxTAX_AMT_10.EditValue = 0.0
        TbxTOTAL_AMT_15.EditValue = 0.0 : TbxTAX_AMT_15.EditValue = 0.0

        TbxName.Text = "" : TbxDesc.Text = "" : TbxTaxID.Text = "" : TbxPayNo.Text = ""
        TbxTAX1DESC.Text = "" : TbxTAX2DESC.Text = "" : TbxTAX3DESC.Text = ""
        TbxTAX5DESC.Text = "" : TbxTAX10DESC.Text = "" : TbxTAX15DESC.Text = ""

        ' The branch box is set only for these two database names; for any other name it keeps its
        ' current text.
        If CFAccountDatabase = "EVREREX" Then
            CboBRANCH.Text = "EVREREX"
        ElseIf CFAccountDatabase = "EVREREX_EV" Then
            CboBRANCH.Text = "EVREREX_EV"
        End If

        TbxVNAME.Enabled = False 'ซ่อนไว้ก่อน
        TbxVNAME.Enabled = False
        TbxVNAME.Properties.ReadOnly = True
        TbxVADR1.Properties.ReadOnly = True

        ReportViewerMini1.ClearReport()

    End Sub

    ''' <summary>
    ''' Returns True only when a row matches the trimmed TbxWH_NO; no row, or an exception shown in
    ''' a message box, returns False and leaves the controls unchanged.
    ''' </summary>
    Private Function LoadData() As Boolean
        Dim bRet As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT T.WH_NO, T.VCODE, convert(varchar(10),T.PS_DATE,103) PS_DATE, T.TOTAL_AMT, T.TAX_AMT " & vbNewLine
            sqlcmd.CommandText += " 	, T.TOTAL_AMT_5, T.TAX_AMT_5, T.TOTAL_AMT_1, T.TAX_AMT_1, T.TOTAL_AMT_2, T.TAX_AMT_2, T.TOTAL_AMT_15, T.TAX_AMT_15, T.TOTAL_AMT_10, T.TAX_AMT_10 " & vbNewLine
            sqlcmd.CommandText += " 	, T.[USER_ID], T.UPDATE_DATE, T.[DESC], T.[NAME], T.TAX1_DESC, T.TAX2_DESC, T.TAX3_DESC, T.TAX5_DESC, T.TAX15_DESC, T.TAX10_DESC " & vbNewLine
            ' When the vendor's TEMP_NAME_FLAG is '*', name, address and tax id come from the
            ' withholding row itself; otherwise, including when the LEFT JOIN finds no vendor, the
            ' vendor columns are used, and their NULLs become empty text through ToString.
            sqlcmd.CommandText += " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VNAME ELSE V.VNAME END VNAME " & vbNewLine
            sqlcmd.CommandText += " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VADR1 ELSE V.VADR1 END VADR1 " & vbNewLine
            sqlcmd.CommandText += " 	, CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.TAX_ID ELSE V.TAX_ID END TAX_ID, T.PERSON_TYPE, T.PAY_NO " & vbNewLine
            sqlcmd.CommandText += " FROM PS_WITHHOLDING_TAX T LEFT JOIN PS_VENDER V ON T.VCODE = V.VCODE " & vbNewLine
            sqlcmd.CommandText += " WHERE WH_NO = @WH_NO  "

            sqlcmd.Parameters.AddWithValue("@WH_NO", TbxWH_NO.Text.Trim)

            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader

            If sdr.Read Then
                TbxWH_NO.Text = sdr("WH_NO").ToString
                LueVCODE.EditValue = sdr("VCODE").ToString
                TbxVNAME.Text = sdr("VNAME").ToString
                TbxVADR1.Text = sdr("VADR1").ToString
                TbxTaxID.Text = sdr("TAX_ID").ToString

                TbxPS_DATE.Text = sdr("PS_DATE").ToString

                TbxTOTAL_AMT.EditValue = sdr("TOTAL_AMT").ToString
                TbxTAX_AMT.EditValue = sdr("TAX_AMT").ToString

                TbxTOTAL_AMT_5.EditValue = sdr("TOTAL_AMT_5").ToString
                TbxTAX_AMT_5.EditValue = sdr("TAX_AMT_5").ToString

                TbxTOTAL_AMT_1.EditValue = sdr("TOTAL_AMT_1").ToString
                TbxTAX_AMT_1.EditValue = sdr("TAX_AMT_1").ToString

                TbxTOTAL_AMT_2.EditValue = sdr("TOTAL_AMT_2").ToString
                TbxTAX_AMT_2.EditValue = sdr("TAX_AMT_2").ToString

                TbxTOTAL_AMT_10.EditValue = sdr("TOTAL_AMT_10").ToString
                TbxTAX_AMT_10.EditValue = sdr("TAX_AMT_10").ToString

                TbxTOTAL_AMT_15.EditValue = sdr("TOTAL_AMT_15").ToString
                TbxTAX_AMT_15.EditValue = sdr("TAX_AMT_15").ToString

                TbxDesc.Text = sdr("DESC").ToString
                TbxName.Text = sdr("NAME").ToString
                TbxTAX1DESC.Text = sdr("TAX1_DESC").ToString
                TbxTAX2DESC.Text = sdr("TAX2_DESC").ToString
                TbxTAX3DESC.Text = sdr("TAX3_DESC").ToString
                TbxTAX5DESC.Text = sdr("TAX5_DESC").ToString
                TbxTAX10DESC.Text = sdr("TAX10_DESC").ToString
                TbxTAX15DESC.Text = sdr("TAX15_DESC").ToString
                Rdo_PERSON_TYPE.EditValue = sdr("PERSON_TYPE")
                TbxPayNo.Text = sdr("PAY_NO").ToString

                bRet = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Runs whether or not a row was read: a non-empty payment number locks the vendor lookup,
        ' and an empty one enables it again.
        If TbxPayNo.Text.Trim <> "" Then
            LueVCODE.Enabled = False
        Else
            LueVCODE.Enabled = True
        End If
        Return bRet
    End Function

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, which shows a message, moves
    ''' focus where a control is named and returns False; True means every check passed.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If LueVCODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก [รหัสผู้ขาย] ก่อนบันทึกข้อมูล")
            LueVCODE.Focus()
            Return False
        End If

        If TbxPS_DATE.Text = "" Then
            MsgBox("กรุณากรอก [วันที่หักภาษี ณ ที่จ่าย] ก่อนบันทึกข้อมูล")
            TbxPS_DATE.Focus()
            Return False
        Else
            ' Relies on the dd/MM/yyyy mask from ClearControl, where characters 3–4 hold the month
            ' and 6–9 the year, so text 15/04/yyyy gives month 4.
            Dim tMonth As Integer = CInt(TbxPS_DATE.Text.Trim.Substring(3, 2))
            Dim tYear As Integer = CInt(TbxPS_DATE.Text.Trim.Substring(6, 4))
            If IsYearMonthLock(tYear, tMonth) Then 'กรณีที่เป็นการแก้ไขข้อมูล และ เดือน-ปี นี้ถูกล็อคแล้ว จะไม่ยอมให้บันทึกข้อมูลย้อนหลัง
                MsgBox("การทำงานในเดือน-ปี นี้ถูกล็อคแล้ว ไม่สามารถบันทึกข้อมูลได้")
                Return False
            End If
        End If

        ' Val turns the edit value into a number, so an amount of 1500 at this rate requires its
        ' description, while 0 or non-numeric text skips the check.
        If Val(TbxTOTAL_AMT_1.EditValue) <> 0 And TbxTAX1DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 1%] ก่อนบันทึกข้อมูล")
            TbxTAX1DESC.Focus()
            Return False
        End If

        If Val(TbxTOTAL_AMT_2.EditValue) <> 0 And TbxTAX2DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 2%] ก่อนบันทึกข้อมูล")
            TbxTAX2DESC.Focus()
            Return False
        End If

        ' The 3% description is tied to TOTAL_AMT, the amount field without a rate suffix.
        If Val(TbxTOTAL_AMT.EditValue) <> 0 And TbxTAX3DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 3%] ก่อนบันทึกข้อมูล")
            TbxTAX3DESC.Focus()
            Return False
        End If

        If Val(TbxTOTAL_AMT_5.EditValue) <> 0 And TbxTAX5DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 5%] ก่อนบันทึกข้อมูล")
            TbxTAX5DESC.Focus()
            Return False
        End If

        If Val(TbxTOTAL_AMT_10.EditValue) <> 0 And TbxTAX10DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 10%] ก่อนบันทึกข้อมูล")
            TbxTAX10DESC.Focus()
            Return False
        End If

        If Val(TbxTOTAL_AMT_15.EditValue) <> 0 And TbxTAX15DESC.Text = "" Then
            MsgBox("กรุณากรอก [หักภาษี ณ ที่จ่าย 15%] ก่อนบันทึกข้อมูล")
            TbxTAX15DESC.Focus()
            Return False
        End If

        Return True
    End Function

End Class
