''' <summary>
''' Maintains one row of the PS_MATERIAL table, found by its material code. Leaving the code box
''' clears the form and calls LoadDetail, which fills the fields and sets btnSAVE and btnCANCEL to
''' match the stored row. Saving checks the required boxes, runs REF03_PROC001 and reloads.
''' btnCANCEL runs REF03_PROC002 or REF03_PROC003, chosen by its caption, and then reloads. The
''' methods share the one connection and the two button captions, which carry the screen's mode from
''' one load to the next click.
''' </summary>
Public Class REF03
    ''' <summary>
    ''' One connection serves every query on this screen; each method opens and closes it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

#Region "REF03 Form Event"
    Private Sub REF03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the screen makes mnuREF03 on mainMenu clickable again.
        mainMenu.mnuREF03.Enabled = True
    End Sub
    Private Sub REF03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set here, before any leave or click handler can open the
        ' connection.
        sqlconn.ConnectionString = GetAccSqlConnString()
        clearData()
    End Sub
#End Region

#Region "REF03 clear data"
    ''' <summary>
    ''' Empties every box but the material code and puts the buttons back to ADD.
    ''' </summary>
    Private Sub clearData()
        tbxKIND.Text = "" : tbxTYPE.Text = "" : tbxSPEC.Text = "" : tbxTHICKNESS.Text = ""
        chkCANCEL_FLAG.Checked = False : tbxCANCEL_DATE.Text = ""
        tbxUSER_ID.Text = "" : tbxUPDATE_DATE.Text = ""

        btnSAVE.Text = "ADD"
        ' Only the button's enabled state is reset, because btnCANCEL can only be clicked after
        ' LoadDetail has set both its caption and its enabled state again.
        btnCANCEL.Enabled = False
    End Sub
#End Region

#Region "REF03 load, save, cancel"
    Private Sub LoadDetail()
        Try
            ' Each query method opens the connection here and closes it in Finally, so the methods
            ' must run one after another and never nested; the connection is shut even when the
            ' query throws.
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 in CONVERT turns both dates into dd/mm/yyyy text; a NULL date reads back
            ' as an empty string through ToString.
            sqlcmd.CommandText = " SELECT [MAT_CODE], [KIND], [TYPE], [SPEC], [THICKNESS], [CANCEL_FLAG], CONVERT(VARCHAR(10), CANCEL_DATE, 103) [CANCEL_DATE] " & _
                                 " , [USER_ID], CONVERT(VARCHAR(10), UPDATE_DATE, 103) [UPDATE_DATE] FROM [PS_MATERIAL] WHERE [MAT_CODE] = @MAT_CODE "
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", tbxMAT_CODE.Text.Trim)
            Dim sdr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is read. With no match, the fields and buttons keep whatever
            ' state they had before the call.
            If sdr.Read Then
                ' The code box is rewritten with the stored value, so it shows the code as the
                ' database holds it rather than as it was typed.
                tbxMAT_CODE.Text = sdr.Item("MAT_CODE").ToString
                tbxKIND.Text = sdr.Item("KIND").ToString : tbxTYPE.Text = sdr.Item("TYPE").ToString
                tbxSPEC.Text = sdr.Item("SPEC").ToString : tbxTHICKNESS.Text = sdr.Item("THICKNESS").ToString
                ' "*" marks a cancelled material, as REF05 keeps a cancelled model.
                chkCANCEL_FLAG.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", True, False)
                tbxCANCEL_DATE.Text = sdr.Item("CANCEL_DATE").ToString
                tbxUSER_ID.Text = sdr.Item("USER_ID").ToString : tbxUPDATE_DATE.Text = sdr.Item("UPDATE_DATE").ToString

                ' btnCANCEL_Click picks its action by this caption.
                btnSAVE.Text = "UPDATE"
                btnCANCEL.Text = IIf(chkCANCEL_FLAG.Checked, "RE-USE", "DELETE")
                btnCANCEL.Enabled = True
            End If
            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Function ValidateSave() As Boolean
        ' Checks stop at the first blank box, in the order code, kind, type, spec, thickness,
        ' showing that box's message and focusing it. On a single-line If, the colon-joined Return
        ' False runs only when the box is blank, and text of spaces alone counts as blank because
        ' of Trim.
        If tbxMAT_CODE.Text.Trim = "" Then MsgBox("กรุณากรอก [รหัสวัสดุ] ก่อนบันทึกข้อมูล") : tbxMAT_CODE.Focus() : Return False
        If tbxKIND.Text.Trim = "" Then MsgBox("กรุณากรอก [ชนิด] ก่อนบันทึกข้อมูล") : tbxKIND.Focus() : Return False
        If tbxTYPE.Text.Trim = "" Then MsgBox("กรุณากรอก [ประเภท] ก่อนบันทึกข้อมูล") : tbxTYPE.Focus() : Return False
        If tbxSPEC.Text.Trim = "" Then MsgBox("กรุณากรอก [สเปค] ก่อนบันทึกข้อมูล") : tbxSPEC.Focus() : Return False
        If tbxTHICKNESS.Text.Trim = "" Then MsgBox("กรุณากรอก [ความหนา] ก่อนบันทึกข้อมูล") : tbxTHICKNESS.Focus() : Return False
        Return True
    End Function

    Private Sub SaveData()
        ' REF03_PROC001 adds the material or updates it by its code.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF03_PROC001]"
            ' Values are trimmed so stray spaces never reach the stored row, and LoginUser records
            ' who made the change.
            sqlcmd.Parameters.AddWithValue("@P_MAT_CODE", tbxMAT_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_KIND", tbxKIND.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_TYPE", tbxTYPE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_SPEC", tbxSPEC.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_THICKNESS", tbxTHICKNESS.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs REF03_PROC002 (cancels the material) or REF03_PROC003 (takes it back into use).
    ''' </summary>
    Private Sub CancelData(ByVal procName As String, ByVal doneText As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            ' The caller supplies both the procedure name and the success text; either procedure
            ' receives only the code and the user.
            sqlcmd.CommandText = procName
            sqlcmd.Parameters.AddWithValue("@P_MAT_CODE", tbxMAT_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox(doneText)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "REF03 controls"
    Private Sub tbxMAT_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxMAT_CODE.Leave
        ' An unknown code leaves the form blank in ADD mode, ready for a new material.
        clearData()
        ' clearData runs before this check so that emptying the code box also wipes the previous
        ' material's details.
        If tbxMAT_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' A failed check sends nothing and leaves the form's values as typed.
        If ValidateSave() = False Then Exit Sub
        ' SaveData shows its own errors and returns normally, so the reload below runs even after
        ' a failed save.
        SaveData()
        ' Reloading shows the row as stored and sets the buttons to match it.
        LoadDetail()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Only the delete path asks first, as in REF05.
        If btnCANCEL.Text = "RE-USE" Then
            CancelData("[REF03_PROC003]", "Recover Data Completed.")
            ' Reloading updates the check box and switches the caption between RE-USE and DELETE
            ' to match the new state.
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            CancelData("[REF03_PROC002]", "Delete Data Completed.")
            LoadDetail()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        ' clearData leaves the code untouched, so it is emptied here. Leaving the focused box
        ' later runs the Leave handler, which then stops at its blank-code check.
        tbxMAT_CODE.Text = ""
        tbxMAT_CODE.Focus()
    End Sub
#End Region

End Class
