' Maintains one PS_VENDER row, keyed by VCODE, through a Windows form. Typing in or leaving the
' code box clears every detail field, and if a code is present LoadDetail fills the fields from
' the row and sets the button captions. Save checks the code, runs PSF02_SAVE and reloads. The
' cancel button either runs PSF02_REUSE, or asks yes/no and runs PSF02_DELETE, then reloads. All
' database methods share the single sqlconn, opening it and closing it in Finally, so they must
' run one after another and never nested; check boxes map to '*' in the table, and an unchecked
' box is stored as NULL.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask

Public Class PSF02

    ''' <summary>
    ''' Shared by every database method. Its connection string is only set in PSF02_Load, so none of
    ''' them can run before the form loads.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection
    
    ''' <summary>
    ''' Resets every detail control but leaves TbxVCODE alone, so the key handlers can drop old
    ''' values before loading the row for the new code. Both radio groups fall back to their first
    ''' item.
    ''' </summary>
    Private Sub ClearControl()
        TbxACODE.Text = ""
        TbxBANK_CODE.Text = ""
        ChkTEMP_NAME_FLAG.Checked = False
        TbxVABV.Text = ""
        TbxGROUP_PCODE.Text = ""
        TbxVNAME.Text = ""
        TbxVNAMEENG.Text = ""
        TbxVADR1.Text = ""
        TbxVADR2.Text = ""
        TbxVZIP.Text = ""
        TbxVPHONE.Text = ""
        TbxVFax.Text = ""
        TbxVPERSON.Text = ""
        TbxVCREDIT.Text = ""
        ChkPAYEE_FLAG.Checked = False
        ChkVAT_FLAG.Checked = False
        TbxVAT_PCT.Text = ""
        ChkCASH_FLAG.Checked = False
        RdoVenderType.SelectedIndex = 0
        RdoINOUT.SelectedIndex = 0
        TbxTAX_ID.Text = ""
        TbxBranchID.Text = ""
        Rdo_PERSON_TYPE.EditValue = Nothing
        chkCANCEL_FLAG.Checked = False
        tbxCANCEL_DATE.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub
    ''' <summary>
    ''' Reads the row whose VCODE matches the trimmed code box. When found, it fills the controls
    ''' and switches the buttons to edit mode; otherwise it shows ADD and hides the cancel button.
    ''' Errors go to a message box, and Finally closes the connection.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            ' SQL Server style 103 turns CANCEL_DATE into day/month/year text, so the box shows it
            ' without a time part.
            cmd.CommandText = " select VCODE, RECORD_NUMBER, VABV, VNAME, VADR1, VADR2, VZIP, VPHONE, VFAX, VPERSON, VCREDIT " & _
                                " 	, VSUM_ALL, VYEAR_TO_DATE, VBALANCE, PAYEE_FLAG, PS_BANK_CODE, VAT_FLAG, VAT_PCT " & _
                                " 	, CASH_FLAG, ACODE, CANCEL_FLAG, convert(varchar(10),CANCEL_DATE,103) CANCEL_DATE   " & _
                                " , GROUP_PCODE, [USER_ID], UPDATE_DATE, UPDATE_TIME, TEMP_NAME_FLAG, VENDER_TYPE, DOMESTIC_IMPORT, VNAME_ENG   " & _
                                " , TAX_ID, BRANCH_ID, PERSON_TYPE " & _
                                " from PS_VENDER " & _
                                " where VCODE = @VCODE "
            cmd.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)
            Dim dr = cmd.ExecuteReader
            If dr.Read Then
                TbxVCODE.Text = dr("VCODE").ToString
                TbxACODE.Text = dr("ACODE").ToString
                TbxBANK_CODE.Text = dr("PS_BANK_CODE").ToString
                ' A flag counts as set only when the column holds exactly '*'. NULL or any other
                ' text leaves the box unchecked, which matches how SaveData writes '*' or NULL.
                ChkTEMP_NAME_FLAG.Checked = IIf(dr("TEMP_NAME_FLAG").ToString = "*", True, False)
                TbxVABV.Text = dr("VABV").ToString
                TbxGROUP_PCODE.Text = dr("GROUP_PCODE").ToString
                TbxVNAME.Text = dr("VNAME").ToString
                TbxVADR1.Text = dr("VADR1").ToString
                TbxVADR2.Text = dr("VADR2").ToString
                TbxVZIP.Text = dr("VZIP").ToString
                TbxVPHONE.Text = dr("VPHONE").ToString
                TbxVFax.Text = dr("VFAX").ToString
                TbxVPERSON.Text = dr("VPERSON").ToString
                TbxVCREDIT.Text = dr("VCREDIT").ToString
                ChkPAYEE_FLAG.Checked = IIf(dr("PAYEE_FLAG").ToString = "*", True, False)
                ChkVAT_FLAG.Checked = IIf(dr("VAT_FLAG").ToString = "*", True, False)
                TbxVAT_PCT.Text = dr("VAT_PCT").ToString
                ChkCASH_FLAG.Checked = IIf(dr("CASH_FLAG").ToString = "*", True, False)
                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
                chkCANCEL_FLAG.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                tbxCANCEL_DATE.Text = dr("CANCEL_DATE").ToString

                ' Maps the code to a radio index: G gives 0, C gives 1, P gives 2, and anything
                ' else, including NULL, falls back to 0.
                RdoVenderType.SelectedIndex = IIf(dr("VENDER_TYPE").ToString = "G", 0, IIf(dr("VENDER_TYPE").ToString = "C", 1, IIf(dr("VENDER_TYPE").ToString = "P", 2, 0)))
                ' Only D selects the first item; any other value, NULL included, selects the
                ' second.
                RdoINOUT.SelectedIndex = IIf(dr("DOMESTIC_IMPORT").ToString = "D", 0, 1)
                TbxVNAMEENG.Text = dr("VNAME_ENG").ToString
                TbxTAX_ID.Text = dr("TAX_ID").ToString
                TbxBranchID.Text = dr("BRANCH_ID").ToString
                ' Assigned as read, so a NULL column reaches the radio group as DBNull rather than
                ' Nothing.
                Rdo_PERSON_TYPE.EditValue = dr("PERSON_TYPE")

                ' A found row always offers UPDATE. The cancel caption follows the cancel flag,
                ' and btnCANCEL_Click reads that caption to choose between re-use and cancel.
                btnSAVE.Text = "UPDATE"
                If chkCANCEL_FLAG.Checked Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "CANCEL"
                End If
                btnCANCEL.Visible = True
            Else
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Only the code is required. The test is on the untrimmed text.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxVCODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสผู้ขาย ก่อนสั่งบันทึก")
            TbxVCODE.Focus()
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            ' One procedure serves both ADD and UPDATE; the button caption is not sent.
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSF02_SAVE]"
            cmd.Parameters.AddWithValue("@P_VCODE", TbxVCODE.Text.Trim)
            ' Text fields pass through generalModule.ParamText, and flags become '*' or DBNull.
            ' The radio groups send their EditValue, and the login user is added last.
            cmd.Parameters.AddWithValue("@p_PS_BANK_CODE", generalModule.ParamText(TbxBANK_CODE.Text))
            cmd.Parameters.AddWithValue("@p_TEMP_NAME_FLAG", IIf(ChkTEMP_NAME_FLAG.Checked, "*", System.DBNull.Value))
            cmd.Parameters.AddWithValue("@p_VABV", generalModule.ParamText(TbxVABV.Text))
            cmd.Parameters.AddWithValue("@p_GROUP_PCODE", generalModule.ParamText(TbxGROUP_PCODE.Text))
            cmd.Parameters.AddWithValue("@p_VNAME", generalModule.ParamText(TbxVNAME.Text))
            cmd.Parameters.AddWithValue("@p_VADR1", generalModule.ParamText(TbxVADR1.Text))
            cmd.Parameters.AddWithValue("@p_VADR2", generalModule.ParamText(TbxVADR2.Text))
            cmd.Parameters.AddWithValue("@p_VZIP", generalModule.ParamText(TbxVZIP.Text))
            cmd.Parameters.AddWithValue("@p_VPHONE", generalModule.ParamText(TbxVPHONE.Text))
            cmd.Parameters.AddWithValue("@p_VFAX", generalModule.ParamText(TbxVFax.Text))
            cmd.Parameters.AddWithValue("@p_VPERSON", generalModule.ParamText(TbxVPERSON.Text))
            cmd.Parameters.AddWithValue("@p_VCREDIT", generalModule.ParamText(TbxVCREDIT.Text))
            cmd.Parameters.AddWithValue("@p_PAYEE_FLAG", IIf(ChkPAYEE_FLAG.Checked, "*", System.DBNull.Value))
            cmd.Parameters.AddWithValue("@p_VAT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", System.DBNull.Value))
            cmd.Parameters.AddWithValue("@p_VAT_PCT", generalModule.ParamText(TbxVAT_PCT.Text))
            cmd.Parameters.AddWithValue("@p_CASH_FLAG", IIf(ChkCASH_FLAG.Checked, "*", System.DBNull.Value))
            cmd.Parameters.AddWithValue("@p_VENDER_TYPE", RdoVenderType.EditValue.ToString)
            cmd.Parameters.AddWithValue("@p_DOMESTIC_IM", RdoINOUT.EditValue.ToString)
            cmd.Parameters.AddWithValue("@p_VNAME_ENG", generalModule.ParamText(TbxVNAMEENG.Text))
            cmd.Parameters.AddWithValue("@p_TAX_ID", generalModule.ParamText(TbxTAX_ID.Text))
            cmd.Parameters.AddWithValue("@p_BRANCH_ID", generalModule.ParamText(TbxBranchID.Text))
            cmd.Parameters.AddWithValue("@p_PERSON_TYPE", Rdo_PERSON_TYPE.EditValue)
            cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sends only the code and the user. Callers reload afterwards, so the form shows whatever
    ''' state the procedure leaves the row in.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSF02_DELETE]"
            cmd.Parameters.AddWithValue("@P_VCODE", TbxVCODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Counterpart of DeleteData, reached only when the cancel button reads RE-USE.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSF02_REUSE]"
            cmd.Parameters.AddWithValue("@P_VCODE", TbxVCODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("เรียกข้อมูลกลับเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Re-enables the main menu entry for this form when it closes, so the form can be opened
    ''' again.
    ''' </summary>
    Private Sub PSF02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        mainMenu.mnuPSF02.Enabled = True
    End Sub

    Private Sub PSF02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl receives the connection.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        TbxVCODE.InitControl(sqlconn, "VCODE", "VCODE, VABV", "PS_VENDER")

        Dim msk = TbxVCODE.popupTextbox.Properties.Mask
        ' Accepts three or four characters: two from ก-ฮ, A-Z or 0-9, then one digit and an
        ' optional second digit. For example, AB1 and AB12 match, while AB1C does not.
        msk.EditMask = "[ก-ฮA-Z0-9][ก-ฮA-Z0-9][0-9][0-9]?"
        msk.MaskType = MaskType.RegEx
        msk.ShowPlaceHolders = False


        ' The form starts with empty fields and default radio choices.
        ClearControl()

    End Sub

    ''' <summary>
    ''' Clears first so no values from the previous code remain. An empty code stops there and
    ''' leaves the buttons as they were last set.
    ''' </summary>
    Private Sub TbxVCODE_KeyChange(ByVal key As String) Handles TbxVCODE.KeyChange
        ClearControl()
        If TbxVCODE.Text.Trim = "" Then
            Exit Sub
        Else
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as KeyChange. Going back to the code box and leaving it again reloads the row and
    ''' discards unsaved edits.
    ''' </summary>
    Private Sub TbxVCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave
        ClearControl()
        If TbxVCODE.Text.Trim = "" Then
            Exit Sub
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Reloads after saving to show the stored values and switch the caption from ADD to
        ' UPDATE.
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' ClearControl leaves the code box alone, so it is emptied here separately.
        TbxVCODE.Text = ""
        TbxVCODE.Focus()


    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The caption set by LoadDetail picks the action. Re-use runs without confirmation; cancel
        ' asks first.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' Clearing before the reload means no old values stay on screen if the row is no
            ' longer found.
            ClearControl()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Focus moves on as soon as the check box gets it, so keyboard navigation passes over it to
    ''' the abbreviation box.
    ''' </summary>
    Private Sub ChkTEMP_NAME_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkTEMP_NAME_FLAG.Enter
        TbxVABV.Focus()
    End Sub

    ''' <summary>
    ''' Sends focus on to the VAT percent box, so tabbing never stops on this check box.
    ''' </summary>
    Private Sub ChkVAT_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkVAT_FLAG.Enter
        TbxVAT_PCT.Focus() 'ยกเลิกการใค้ตัวนี้ให้ไปโฟกัสตัวอื่น 8 ต.ค. 55
    End Sub

    ''' <summary>
    ''' Moves to the VAT check box, whose own Enter handler moves on to the percent box, so tabbing
    ''' skips both check boxes.
    ''' </summary>
    Private Sub ChkPAYEE_FLAG_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkPAYEE_FLAG.Enter
        ChkVAT_FLAG.Focus()
    End Sub

End Class
