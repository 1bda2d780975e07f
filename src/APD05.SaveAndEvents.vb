' Lets a user enter, save, cancel and print one record keyed by the number in TbxWH_NO, holding a
' vendor, a date and amounts taxed at 1, 2, 3, 5, 10 and 15 percent. Leaving TbxWH_NO clears the
' form and calls LoadData to fill it, and leaving each amount field fills its matching tax field.
' btnSAVE_Click runs ValidateSave, sends every field to the APD05_SAVE stored procedure through
' SaveData and then reloads. btnCANCEL_Click sends the number to APD05_DELETE, and BtnPrint_Click
' shows a report for that number on the second tab. SaveData and DeleteData both open the shared
' sqlconn and close it in Finally, so it must be closed when either is called.
Partial Public Class APD05
    Inherits System.Windows.Forms.Form

    Private Sub SaveData()
        Try
            Dim BRANCH As String
            Dim YYYY As String
            Dim MM As String
            Dim p_year As Integer
            Dim p_month As Integer
            Dim YM As String

            ' OTHER
            p_year = CInt(TbxPS_DATE.Text.Substring(6, 4))    ' ถ้าเป็น ค.ศ. จะได้ใช้กรองค้นหาใน DB ได้ถูกต้อง
            p_month = CInt(TbxPS_DATE.Text.Substring(3, 2))

            ' The Gregorian year is shifted by 543 and cut to its last two digits, e.g. 2024
            ' becomes 2567 and then "67"; this two-digit value is what goes to @YM.
            YYYY = (p_year + 543).ToString.Substring(2, 2)
            MM = p_month.ToString("00")
            YM = YYYY & "/" & MM & "/"

            ' Any other database name leaves BRANCH empty, and that empty string is passed on as
            ' is.
            BRANCH = ""
            If CFAccountDatabase = "EVREREX" Then
                BRANCH = "1"
            ElseIf CFAccountDatabase = "EVREREX_EV" Then
                BRANCH = "2"
            End If

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[APD05_SAVE]"

            ' This is InputOutput: the procedure receives the typed number and may write a number
            ' back, which is read after ExecuteNonQuery.
            cmd.Parameters.Add("@p_WH_NO", SqlDbType.VarChar, 10)
            cmd.Parameters("@p_WH_NO").Direction = ParameterDirection.InputOutput
            cmd.Parameters("@p_WH_NO").Value = ParamText(TbxWH_NO.Text.Trim)

            ' Blank text fields are sent as DBNull rather than an empty string, so the procedure
            ' sees NULL for them.
            cmd.Parameters.AddWithValue("@p_PAY_NO", IIf(TbxPayNo.Text.Trim = "", DBNull.Value, TbxPayNo.Text.Trim))
            cmd.Parameters.AddWithValue("@YM", YYYY)
            cmd.Parameters.AddWithValue("@BRANCH", BRANCH)

            cmd.Parameters.AddWithValue("@p_VCODE", LueVCODE.EditValue)
            cmd.Parameters.AddWithValue("@p_PS_DATE", ThDate2DBDate(TbxPS_DATE.Text.Trim))
            ' Val returns 0 for an empty or non-numeric edit value, so an unfilled amount is saved
            ' as zero.
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT", Val(TbxTOTAL_AMT.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT", Val(TbxTAX_AMT.EditValue))
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT_5", Val(TbxTOTAL_AMT_5.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT_5", Val(TbxTAX_AMT_5.EditValue))
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT_1", Val(TbxTOTAL_AMT_1.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT_1", Val(TbxTAX_AMT_1.EditValue))
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT_2", Val(TbxTOTAL_AMT_2.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT_2", Val(TbxTAX_AMT_2.EditValue))
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT_10", Val(TbxTOTAL_AMT_10.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT_10", Val(TbxTAX_AMT_10.EditValue))
            cmd.Parameters.AddWithValue("@p_TOTAL_AMT_15", Val(TbxTOTAL_AMT_15.EditValue))
            cmd.Parameters.AddWithValue("@p_TAX_AMT_15", Val(TbxTAX_AMT_15.EditValue))
            cmd.Parameters.AddWithValue("@P_DESC", IIf(TbxDesc.Text.Trim = "", DBNull.Value, TbxDesc.Text.Trim))
            cmd.Parameters.AddWithValue("@P_NAME", IIf(TbxName.Text.Trim = "", DBNull.Value, TbxName.Text.Trim))
            cmd.Parameters.AddWithValue("@P_VNAME", IIf(TbxVNAME.Text.Trim = "", DBNull.Value, TbxVNAME.Text.Trim))
            cmd.Parameters.AddWithValue("@P_VADR1", IIf(TbxVADR1.Text.Trim = "", DBNull.Value, TbxVADR1.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAXID", IIf(TbxTaxID.Text.Trim = "", DBNull.Value, TbxTaxID.Text.Trim))

            cmd.Parameters.AddWithValue("@P_TAX1DESC", IIf(TbxTAX1DESC.Text.Trim = "", DBNull.Value, TbxTAX1DESC.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAX2DESC", IIf(TbxTAX2DESC.Text.Trim = "", DBNull.Value, TbxTAX2DESC.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAX3DESC", IIf(TbxTAX3DESC.Text.Trim = "", DBNull.Value, TbxTAX3DESC.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAX5DESC", IIf(TbxTAX5DESC.Text.Trim = "", DBNull.Value, TbxTAX5DESC.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAX10DESC", IIf(TbxTAX10DESC.Text.Trim = "", DBNull.Value, TbxTAX10DESC.Text.Trim))
            cmd.Parameters.AddWithValue("@P_TAX15DESC", IIf(TbxTAX15DESC.Text.Trim = "", DBNull.Value, TbxTAX15DESC.Text.Trim))

            cmd.Parameters.AddWithValue("@p_PERSON_TYPE", Rdo_PERSON_TYPE.EditValue)
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()

            ' The number written back by the procedure replaces the form's number, so the LoadData
            ' that follows in btnSAVE_Click loads by that number.
            TbxWH_NO.Text = cmd.Parameters("@p_WH_NO").Value
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[APD05_DELETE]"

            ' Only the trimmed number and the user are sent; the success message appears whenever
            ' the call does not throw, whatever rows it touched.
            cmd.Parameters.AddWithValue("@p_WH_NO", TbxWH_NO.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmd.ExecuteNonQuery()


            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub APD05_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's entry on mainMenu once the form closes.
        mainMenu.mnuAPD05.Enabled = True

    End Sub

    Private Sub APD05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The mask fixes month and year to ACC_MONTH and ACC_YEAR and leaves only the day free,
        ' e.g. month 3 and year 2024 give "([012][1-9]|[123]0|31)/03/2024", so only dates in that
        ' accounting month can be typed.
        TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")

        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Only vendors with CANCEL_FLAG NULL are offered; the lookup's columns VNAME, VADR1,
            ' TEMP_NAME_FLAG and TAX_ID are read back in LueVCODE_EditValueChanged.
            da.SelectCommand.CommandText = " SELECT VCODE, VNAME, VADR1, TEMP_NAME_FLAG, TAX_ID " & _
                                            " FROM PS_VENDER " & _
                                            " WHERE CANCEL_FLAG IS NULL " & _
                                            " ORDER BY VCODE "
            Dim dt As New DataTable
            da.Fill(dt)
            LueVCODE.Properties.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs even when the vendor query fails, so the form still starts cleared.
        ClearControl()

    End Sub

    Private Sub LueVCODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueVCODE.EditValueChanged
        ' Copies name, address and tax id from the selected vendor row.
        If LueVCODE.EditValue Is Nothing = False Then
            TbxVNAME.Text = LueVCODE.GetColumnValue("VNAME").ToString
            TbxVADR1.Text = LueVCODE.GetColumnValue("VADR1").ToString
            TbxTaxID.Text = LueVCODE.GetColumnValue("TAX_ID").ToString
            ' A vendor flagged "*" has its name and address blanked and made editable for the user
            ' to type; any other vendor keeps the stored values locked.
            If LueVCODE.GetColumnValue("TEMP_NAME_FLAG").ToString = "*" Then
                TbxVNAME.Text = ""
                TbxVADR1.Text = ""

                TbxVNAME.Enabled = True
                TbxVADR1.Enabled = True
                TbxVNAME.Properties.ReadOnly = False
                TbxVADR1.Properties.ReadOnly = False

            Else
                TbxVNAME.Enabled = False
                TbxVADR1.Enabled = False
                TbxVNAME.Properties.ReadOnly = True
                TbxVADR1.Properties.ReadOnly = True
            End If

        Else
            ' With no vendor the name and address are cleared and made read-only, but the tax id
            ' text and the Enabled state are left as they were.
            TbxVNAME.Text = ""
            TbxVADR1.Text = ""

            TbxVNAME.Properties.ReadOnly = True
            TbxVADR1.Properties.ReadOnly = True

        End If


    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxWH_NO.Text = ""
        TbxWH_NO.Focus()
    End Sub

    Private Sub TbxWH_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWH_NO.Leave
        ' The form is cleared before the lookup, so a number that is not found leaves every other
        ' field empty.
        ClearControl()
        If TbxWH_NO.Text.Trim = "" Then
        Else
            ' LoadData returns False when no record matches; focus then goes back to the number
            ' field.
            Dim ret = LoadData()
            If ret = False Then
                MsgBox("ไม่พบหมายเลขนี้")
                TbxWH_NO.Focus()

            End If
        End If


    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = True Then
            SaveData()
            ' Reloads whether or not SaveData succeeded, since SaveData reports errors itself and
            ' returns nothing.
            LoadData()

        End If

    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click

        If TbxWH_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอกเลขที่หักภาษี ณ ที่จ่าย")
            TbxWH_NO.Focus()
            Exit Sub
        End If

        ' The report is rebuilt on each click and filtered only by the WH_NO parameter.
        ReportViewerMini1.InitReport(New APR27B_FORM_Report)
        ReportViewerMini1.ClearReport()
        Try

            Cursor = Cursors.WaitCursor

            ReportViewerMini1.AddParameterWithValue("WH_NO", TbxWH_NO.Text.Trim)

            ReportViewerMini1.ViewReport()
            XtraTabControl1.SelectedTabPage = XtraTabPage2
        Catch ex As Exception
            ' Finally also resets the cursor, so the reset here runs before the message box is
            ' shown.
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try


    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' After the delete, the number is blanked before LoadData, so the reload runs with an
            ' empty number.
            DeleteData()
            ClearControl()
            TbxWH_NO.Text = ""
            LoadData()

        Else

        End If

    End Sub

    Private Sub TbxPS_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_DATE.Leave

        If TbxPS_DATE.Text = "" Then

        Else
            Dim p_month As Integer
            Dim p_year As Integer
            p_month = CInt(TbxPS_DATE.Text.Trim.Substring(3, 2))
            p_year = CInt(TbxPS_DATE.Text.Trim.Substring(6, 4))
            ' Only warns; the date stays as typed and saving is not blocked here.
            If IsYearMonthLock(p_year, p_month) Then
                MsgBox("การทำงานในเดือน-ปี นี้ถูกล็อคแล้ว ไม่สามารถบันทึกข้อมูลได้")
            End If
        End If


    End Sub

    Private Sub TbxTOTAL_AMT_1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_1.Leave
        ' Each amount Leave handler writes amount times its rate, rounded by the two-decimal
        ' format, e.g. 2500 at 1 percent gives "25.00"; zero or non-numeric input writes 0
        ' instead.
        If Val(TbxTOTAL_AMT_1.EditValue) <> 0 Then
            TbxTAX_AMT_1.Text = (Val(TbxTOTAL_AMT_1.EditValue) * 0.01).ToString("0.00")
        Else
            TbxTAX_AMT_1.Text = 0.0
        End If
    End Sub

    Private Sub TbxTOTAL_AMT_2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_2.Leave
        If Val(TbxTOTAL_AMT_2.EditValue) <> 0 Then
            TbxTAX_AMT_2.Text = (Val(TbxTOTAL_AMT_2.EditValue) * 0.02).ToString("0.00")
        Else
            TbxTAX_AMT_2.Text = 0.0
        End If
    End Sub

    ''' <summary>
    ''' The field without a numeric suffix uses 3 percent, e.g. 1000 gives "30.00".
    ''' </summary>
    Private Sub TbxTOTAL_AMT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT.Leave
        If Val(TbxTOTAL_AMT.EditValue) <> 0 Then
            TbxTAX_AMT.Text = (Val(TbxTOTAL_AMT.EditValue) * 0.03).ToString("0.00")
        Else
            TbxTAX_AMT.Text = 0.0
        End If
    End Sub

    Private Sub TbxTOTAL_AMT_5_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_5.Leave
        If Val(TbxTOTAL_AMT_5.EditValue) <> 0 Then
            TbxTAX_AMT_5.Text = (Val(TbxTOTAL_AMT_5.EditValue) * 0.05).ToString("0.00")
        Else
            TbxTAX_AMT_5.Text = 0.0
        End If
    End Sub

    Private Sub TbxTOTAL_AMT_15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_15.Leave
        If Val(TbxTOTAL_AMT_15.EditValue) <> 0 Then
            TbxTAX_AMT_15.Text = (Val(TbxTOTAL_AMT_15.EditValue) * 0.15).ToString("0.00")
        Else
            TbxTAX_AMT_15.Text = 0.0
        End If
    End Sub

    Private Sub TbxTOTAL_AMT_10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTOTAL_AMT_10.Leave
        ' 10 percent here, e.g. 450 gives "45.00".
        If Val(TbxTOTAL_AMT_10.EditValue) <> 0 Then
            TbxTAX_AMT_10.Text = (Val(TbxTOTAL_AMT_10.EditValue) * 0.1).ToString("0.00")
        Else
            TbxTAX_AMT_10.Text = 0.0
        End If
    End Sub

End Class
