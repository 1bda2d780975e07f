' Maintains one record of the PS_TEMP_STUFF table, keyed by PCODE, on a Windows form. Typing in
' the PCODE box or leaving it clears the fields and calls LoadDetail, which fills them from the
' row and sets the captions of the save and cancel buttons. Those captions then decide what the
' buttons do. Saving first asks ISDATAEXIST whether the row exists, then calls one stored
' procedure with an add or update action code; delete and re-use each call their own procedure.
' Every database method opens and then closes the single shared connection field, so these calls
' must run one after another and never nested.
Imports System.Data.SqlClient

Public Class STD07

    ''' <summary>
    ''' One connection is shared by all methods and by the PCODE lookup control. Each method opens
    ''' it and closes it in Finally, so calling another database method while it is open would fail
    ''' on Open.
    ''' </summary>
    Private sqlconn As New SqlConnection(Configuration.GetAccSqlConnString)

    ''' <summary>
    ''' Empties every detail field but leaves TbxPCODE and ChkCancelled alone; callers clear PCODE
    ''' themselves when they need to.
    ''' </summary>
    Private Sub ClearControl()
        TbxObjectNo.Text = ""
        TbxObjectName.Text = ""
        TbxObjectSize.Text = ""
        TbxFirstPRC.Text = ""
        TbxCurrentPRC.Text = ""
        ChkDamageFlag.Checked = False
        TbxObjectDate.Text = ""
        TbxObjectVCode.Text = ""
        TbxIssueNo.Text = ""
        TbxIssueDate.Text = ""
        TbxEmployee.Text = ""
        TbxGCODE.Text = ""
        ChkSecFlag.Checked = False
        ChkLossFlag.Checked = False
        TbxReturnDate.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    ''' <summary>
    ''' Reads the row whose PCODE equals the trimmed box text and sets the form's add or update
    ''' mode. CONVERT style 103 returns each date column as dd/mm/yyyy text.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim _sqlcomm As SqlCommand = sqlconn.CreateCommand
            _sqlcomm.CommandText = " SELECT [PCODE], [OBJECT_NO], [OBJECT_NAME], [OBJECT_SIZE], [FIRST_PRC]  " & _
                                   ", [CURRENT_PRC], [DAMAGE_FLAG], CONVERT(VARCHAR(10), [OBJECT_DATE], 103) OBJECT_DATE, [OBJECT_VCODE], [ISSUE_NO]  " & _
                                   ", CONVERT(VARCHAR(10), [ISSUE_DATE], 103) ISSUE_DATE, [EMPLOYEE], [GCODE], [SEC_FLAG], [LOSS_FLAG], [SUBSEC]  " & _
                                   ", CONVERT(VARCHAR(10), [RETURN_DATE], 103) RETURN_DATE, [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE, CANCEL_FLAG " & _
                                   " FROM [PS_TEMP_STUFF] " & _
                                   " WHERE PCODE = @PCODE "
            _sqlcomm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            Dim _dr As SqlDataReader = _sqlcomm.ExecuteReader
            ' Only the first row is read. A flag column counts as checked only when it holds "*",
            ' so NULL or any other value leaves the box unchecked.
            If _dr.Read = True Then
                TbxPCODE.Text = _dr("PCODE").ToString
                TbxObjectNo.Text = _dr("OBJECT_NO").ToString
                TbxObjectName.Text = _dr("OBJECT_NAME").ToString
                TbxObjectSize.Text = _dr("OBJECT_SIZE").ToString
                TbxFirstPRC.Text = _dr("FIRST_PRC").ToString
                TbxCurrentPRC.Text = _dr("CURRENT_PRC").ToString
                ChkDamageFlag.Checked = IIf(_dr("DAMAGE_FLAG").ToString = "*", True, False)
                TbxObjectDate.Text = _dr("OBJECT_DATE").ToString
                TbxObjectVCode.Text = _dr("OBJECT_VCODE").ToString
                TbxIssueNo.Text = _dr("ISSUE_NO").ToString
                TbxIssueDate.Text = _dr("ISSUE_DATE").ToString
                TbxEmployee.Text = _dr("EMPLOYEE").ToString
                TbxGCODE.Text = _dr("GCODE").ToString
                ChkSecFlag.Checked = IIf(_dr("SEC_FLAG").ToString = "*", True, False)
                ChkLossFlag.Checked = IIf(_dr("LOSS_FLAG").ToString = "*", True, False)
                TbxReturnDate.Text = _dr("RETURN_DATE").ToString
                tbxUSER_ID.Text = _dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = _dr("UPDATE_DATE").ToString
                ChkCancelled.Checked = IIf(_dr("CANCEL_FLAG").ToString = "*", True, False)

                ' These captions act as state: btnCancel_Click compares the text with "RE-USE" to
                ' choose between restoring and deleting, so renaming them changes behaviour.
                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            Else
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
                ChkCancelled.Checked = False
            End If
        Catch ex As Exception
            ' Errors are shown and then swallowed, and the fields keep whatever was set before the
            ' failure.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "U" when a row with this PCODE exists and "A" when none does. It returns "" when the
    ''' query throws, because _ret starts empty and the Catch leaves it that way.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim _ret As String = ""
        Try
            sqlconn.Open()

            Dim _sqlcomm As SqlCommand = sqlconn.CreateCommand
            _sqlcomm.CommandText = " SELECT [PCODE], [OBJECT_NO], [OBJECT_NAME], [OBJECT_SIZE], [FIRST_PRC]  " & _
                                   ", [CURRENT_PRC], [DAMAGE_FLAG], CONVERT(VARCHAR(10), [OBJECT_DATE], 103) OBJECT_DATE, [OBJECT_VCODE], [ISSUE_NO]  " & _
                                   ", CONVERT(VARCHAR(10), [ISSUE_DATE], 103) ISSUE_DATE, [EMPLOYEE], [GCODE], [SEC_FLAG], [LOSS_FLAG], [SUBSEC]  " & _
                                   ", CONVERT(VARCHAR(10), [RETURN_DATE], 103) RETURN_DATE, [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE " & _
                                   " FROM [PS_TEMP_STUFF] " & _
                                   " WHERE PCODE = @PCODE "
            _sqlcomm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            Dim _dr As SqlDataReader = _sqlcomm.ExecuteReader
            If _dr.Read = True Then
                _ret = "U"
            Else
                _ret = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return _ret
    End Function

    ''' <summary>
    ''' Checks, in this order, that PCODE, object number and object name are not empty. It focuses
    ''' the first empty box, shows a message and stops there.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPCODE.Text = "" Then
            MsgBox("กรุณากรอก [PCODE] ก่อนกดปุ่ม Save")
            TbxPCODE.Focus()
            Return False
        ElseIf TbxObjectNo.Text = "" Then
            MsgBox("กรุณากรอก  [Object No] ก่อนกดปุ่ม Save")
            TbxObjectNo.Focus()
            Return False
        ElseIf TbxObjectName.Text = "" Then
            MsgBox("กรุณากรอก  [Object Name] ก่อนกดปุ่ม Save")
            TbxObjectName.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        ' ISDATAEXIST must run before this method opens the connection, because it opens and
        ' closes the same shared connection itself.
        Dim _Action As String = ISDATAEXIST()
        ' An empty result means the existence check failed, so nothing is written.
        If _Action = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim _sqlTrans As SqlTransaction
            _sqlTrans = sqlconn.BeginTransaction

            Dim _sqlComm As SqlCommand = sqlconn.CreateCommand
            _sqlComm.Transaction = _sqlTrans
            _sqlComm.CommandType = CommandType.StoredProcedure
            _sqlComm.CommandText = "[STD07_PROC001]"

            ' Example: a PCODE already in the table gives "U", and a new one gives "A".
            _sqlComm.Parameters.AddWithValue("@p_ACTION", _Action)
            ' An empty or blank text box is sent as DBNull rather than as an empty string.
            _sqlComm.Parameters.AddWithValue("@p_pcode", IIf(TbxPCODE.Text.Trim = "", DBNull.Value, TbxPCODE.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_object_no", IIf(TbxObjectNo.Text.Trim = "", DBNull.Value, TbxObjectNo.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_object_name", IIf(TbxObjectName.Text.Trim = "", DBNull.Value, TbxObjectName.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_object_size", IIf(TbxObjectSize.Text.Trim = "", DBNull.Value, TbxObjectSize.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_first_prc", IIf(TbxFirstPRC.Text.Trim = "", DBNull.Value, TbxFirstPRC.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_current_prc", IIf(TbxCurrentPRC.Text.Trim = "", DBNull.Value, TbxCurrentPRC.Text.Trim))
            ' A checkbox is stored as "*" when checked and as NULL otherwise, the same convention
            ' LoadDetail reads back.
            _sqlComm.Parameters.AddWithValue("@p_damage_flag", IIf(ChkDamageFlag.Checked = True, "*", DBNull.Value))
            ' Date boxes are converted with DateFunction.ThDate2DBDate before they are sent.
            _sqlComm.Parameters.AddWithValue("@p_object_date", IIf(TbxObjectDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxObjectDate.Text)))
            _sqlComm.Parameters.AddWithValue("@p_object_vcode", IIf(TbxObjectVCode.Text.Trim = "", DBNull.Value, TbxObjectVCode.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_issue_no", IIf(TbxIssueNo.Text.Trim = "", DBNull.Value, TbxIssueNo.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_issue_date", IIf(TbxIssueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxIssueDate.Text)))
            _sqlComm.Parameters.AddWithValue("@p_employee", IIf(TbxEmployee.Text.Trim = "", DBNull.Value, TbxEmployee.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_gcode", IIf(TbxGCODE.Text.Trim = "", DBNull.Value, TbxGCODE.Text.Trim))
            _sqlComm.Parameters.AddWithValue("@p_sec_flag", IIf(ChkSecFlag.Checked = True, "*", DBNull.Value))
            _sqlComm.Parameters.AddWithValue("@p_loss_flag", IIf(ChkLossFlag.Checked = True, "*", DBNull.Value))
            _sqlComm.Parameters.AddWithValue("@p_return_date", IIf(TbxReturnDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxReturnDate.Text)))
            ' The logged-in user is recorded with each write.
            _sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            _sqlComm.ExecuteNonQuery()
            ' The procedure call is the only command in the transaction.
            _sqlTrans.Commit()

            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the trimmed PCODE and the user to the delete procedure, outside any transaction.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim _sqlComm As SqlCommand = sqlconn.CreateCommand
            _sqlComm.CommandType = CommandType.StoredProcedure
            _sqlComm.CommandText = "[STD07_PROC002]"

            _sqlComm.Parameters.AddWithValue("@p_pcode", TbxPCODE.Text.Trim)
            _sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            _sqlComm.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Restores a cancelled record through its own procedure. The LoadDetail call that follows
    ''' rereads the cancel flag and resets the button captions.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim _sqlComm As SqlCommand = sqlconn.CreateCommand
            _sqlComm.CommandType = CommandType.StoredProcedure
            _sqlComm.CommandText = "[STD07_PROC003]"

            _sqlComm.Parameters.AddWithValue("@p_pcode", TbxPCODE.Text.Trim)
            _sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            _sqlComm.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub STD07_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the STD07 entry on the main menu when this form closes.
        My.Forms.mainMenu.mnuSTD07.Enabled = True
    End Sub

    Private Sub STD07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigns the connection string again before the lookup control receives the connection.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        ' Hands the shared connection to the PCODE lookup, together with the key column, the
        ' columns to show and the table to search.
        TbxPCODE.InitControl(sqlconn, "PCODE", "PCODE, OBJECT_NAME", "ps_temp_stuff")

        With TbxPCODE.popupTextbox.Properties
            .Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
            ' Restricts PCODE input to digits laid out as "12-34567-89": two digits, five digits,
            ' then two digits, separated by hyphens.
            .Mask.EditMask = "\d\d-\d{5}-\d\d"
            .Mask.ShowPlaceHolders = False
        End With

        'Initial Value
        ClearControl()
        TbxPCODE.Text = ""

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' After saving, LoadDetail rereads the row so that the fields and button captions reflect
        ' what was stored.
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If


    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxPCODE.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The caption set by LoadDetail selects the action. Restoring needs no confirmation, while
        ' deleting does.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' LoadDetail does not clear the fields when no row is found, so they are cleared first
            ' to avoid showing stale values.
            ClearControl()
            LoadDetail()
        End If

    End Sub

    ''' <summary>
    ''' Fired by the lookup control when the key changes. The old details are cleared first, so an
    ''' empty or unknown PCODE leaves blank fields.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        ClearControl()
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()

    End Sub

    ''' <summary>
    ''' Does the same reload when focus leaves the box, so a PCODE typed by hand is also looked up.
    ''' </summary>
    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        ClearControl()
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Entering the damage checkbox moves focus straight on to the object date, so keyboard tabbing
    ''' passes over the checkbox.
    ''' </summary>
    Private Sub ChkDamageFlag_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkDamageFlag.Enter
        TbxObjectDate.Focus()
    End Sub

    Private Sub ChkSecFlag_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkSecFlag.Enter
        ' Together with ChkLossFlag_Enter, this moves focus on to the return date box.
        ChkLossFlag.Focus()
    End Sub

    Private Sub ChkLossFlag_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkLossFlag.Enter
        TbxReturnDate.Focus()
    End Sub
End Class
