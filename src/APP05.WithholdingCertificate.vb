' Code-behind for a withholding-tax certificate screen, driven by control events. Leaving the
' certificate-number box queries PS_WITHHOLDING_TAX on the shared connection sqlconn and fills the
' amount and description boxes. Editing the tax amount recomputes the net payment. Print runs a
' report keyed by the same number and switches to the second tab. Cancel confirms, then calls
' DeleteData and ClearControl before resetting the PAY_NO and VCODE boxes.
Imports System.Data.SqlClient

Partial Public Class APP05
    Inherits System.Windows.Forms.Form

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The default button is Button2, so pressing Enter cancels; nothing is deleted unless OK
        ' is clicked.
        If MessageBox.Show("ต้องการลบข้อมูลนี้ใช่หรือไม่", "ยืนยันการดำเนินการ", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.OK Then
            DeleteData()
            ClearControl()
            TbxPAY_NO.Text = ""
            TbxVCODE.Text = ""
            TbxVCODE.Focus()
        End If
    End Sub

    Private Sub TbxTAX_AMT_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxTAX_AMT.EditValueChanged
        ' Val returns 0 for empty or non-numeric text, so the net amount is left unchanged until a
        ' non-zero total exists.
        If Val(TbxTotalAmount.EditValue) <> 0 Then
            ' Each operand is rounded to two places, away from zero, before subtracting: total
            ' 1000.005 and tax 30.004 become 1000.01 and 30.00, giving 970.01.
            TbxPAY_AMT.EditValue = System.Math.Round(Decimal.Parse(CStr(Val(TbxTotalAmount.EditValue))), 2, MidpointRounding.AwayFromZero) - System.Math.Round(Decimal.Parse(CStr(Val(TbxTAX_AMT.EditValue))), 2, MidpointRounding.AwayFromZero)
        End If
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        ' The report's only parameter is the certificate number, so printing stops when it is
        ' blank.
        If TbxWH_NO.Text.Trim() = "" Then
            MsgBox("กรุณากรอกเลขที่หักภาษี ณ ที่จ่าย")
            TbxWH_NO.Focus()
            Exit Sub
        End If

        ' The report is initialised and cleared before parameters are added, so a value from an
        ' earlier print does not carry over.
        ReportViewerMini1.InitReport(New APR27B_FORM_Report)
        ReportViewerMini1.ClearReport()
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("WH_NO", TbxWH_NO.Text.Trim())
            ReportViewerMini1.ViewReport()
            ' The tab switch happens only if ViewReport returns without throwing.
            XtraTabControl1.SelectedTabPage = XtraTabPage2
        Catch ex As System.Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Function LoadWHData() As Boolean
        Dim ret As Boolean = False
        Try
            ' sqlconn is shared by the form; the Finally block closes it so the next lookup can
            ' open it again.
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand()
            ' The CASE columns take the name, address and tax ID from the withholding row when the
            ' vendor is flagged '*', otherwise from the vendor table. PS_DATE comes back as text
            ' in style 103 (dd/mm/yyyy).
            cmd.CommandText = " SELECT T.WH_NO, T.VCODE, convert(varchar(10),T.PS_DATE,103) PS_DATE, T.TOTAL_AMT, T.TAX_AMT " & vbCrLf & _
                              " " & vbTab & ", T.TOTAL_AMT_5, T.TAX_AMT_5, T.TOTAL_AMT_1, T.TAX_AMT_1, T.TOTAL_AMT_2, T.TAX_AMT_2, T.TOTAL_AMT_15, T.TAX_AMT_15, T.TOTAL_AMT_10, T.TAX_AMT_10 " & vbCrLf & _
                              " " & vbTab & ", T.[USER_ID], T.UPDATE_DATE, T.[DESC], T.[NAME], T.TAX1_DESC, T.TAX2_DESC, T.TAX3_DESC, T.TAX5_DESC, T.TAX15_DESC, T.TAX10_DESC " & vbCrLf & _
                              " " & vbTab & ", CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VNAME ELSE V.VNAME END VNAME " & vbCrLf & _
                              " " & vbTab & ", CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.VADR1 ELSE V.VADR1 END VADR1 " & vbCrLf & _
                              " " & vbTab & ", CASE WHEN V.TEMP_NAME_FLAG = '*' THEN T.TAX_ID ELSE V.TAX_ID END TAX_ID, T.PERSON_TYPE " & vbCrLf & _
                              " FROM PS_WITHHOLDING_TAX T LEFT JOIN PS_VENDER V ON T.VCODE = V.VCODE " & vbCrLf & _
                              " WHERE WH_NO = @WH_NO  "
            ' The number is passed as a parameter and is not spliced into the SQL text.
            cmd.Parameters.AddWithValue("@WH_NO", TbxWH_NO.Text.Trim())

            Dim dr As SqlDataReader = cmd.ExecuteReader()
            ' Only the first matching row is used; with no row, ret stays False.
            If dr.Read() Then
                TbxWH_NO.Text = dr("WH_NO").ToString()
                TbxPS_DATE.Text = dr("PS_DATE").ToString()
                TbxTOTAL_AMT_1.EditValue = dr("TOTAL_AMT_1").ToString()
                TbxTAX_AMT_1.EditValue = dr("TAX_AMT_1").ToString()
                TbxTOTAL_AMT_2.EditValue = dr("TOTAL_AMT_2").ToString()
                TbxTAX_AMT_2.EditValue = dr("TAX_AMT_2").ToString()
                ' The unsuffixed TOTAL_AMT and TAX_AMT columns fill the boxes with suffix _3.
                TbxTOTAL_AMT_3.EditValue = dr("TOTAL_AMT").ToString()
                TbxTAX_AMT_3.EditValue = dr("TAX_AMT").ToString()
                TbxTOTAL_AMT_5.EditValue = dr("TOTAL_AMT_5").ToString()
                TbxTAX_AMT_5.EditValue = dr("TAX_AMT_5").ToString()
                TbxTOTAL_AMT_10.EditValue = dr("TOTAL_AMT_10").ToString()
                TbxTAX_AMT_10.EditValue = dr("TAX_AMT_10").ToString()
                TbxTOTAL_AMT_15.EditValue = dr("TOTAL_AMT_15").ToString()
                TbxTAX_AMT_15.EditValue = dr("TAX_AMT_15").ToString()
                TbxDesc.Text = dr("DESC").ToString()
                TbxName.Text = dr("NAME").ToString()
                TbxTAX1DESC.Text = dr("TAX1_DESC").ToString()
                TbxTAX2DESC.Text = dr("TAX2_DESC").ToString()
                TbxTAX3DESC.Text = dr("TAX3_DESC").ToString()
                TbxTAX5DESC.Text = dr("TAX5_DESC").ToString()
                TbxTAX10DESC.Text = dr("TAX10_DESC").ToString()
                TbxTAX15DESC.Text = dr("TAX15_DESC").ToString()
                ' The raw column value is assigned here, without ToString.
                Rdo_PERSON_TYPE.EditValue = dr("PERSON_TYPE")

                ret = True
            End If

        Catch ex As Exception
            ' After an error ret is still False, so the Leave handler also shows its not-found
            ' message.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try
        Return ret
    End Function

    Private Sub TbxWH_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWH_NO.Leave
        ' A blank number triggers no lookup and no message.
        If TbxWH_NO.Text.Trim() <> "" Then
            If LoadWHData() = False Then
                MsgBox("ไม่พบหมายเลขนี้")
            End If
        End If
    End Sub

End Class
