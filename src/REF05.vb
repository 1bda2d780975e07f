' Maintains one row of the PS_MODEL table through a Windows form that can add, update, cancel
' (delete) or restore a model record. Typing or leaving the model key triggers ClearControl and
' then LoadDetail, which fills the fields and sets the button captions that later decide which
' action runs. Saving and cancelling go through stored procedures, and each action reloads the row
' so the form matches the database afterwards. Every database method opens the one shared
' connection and closes it in Finally, so these methods must not be called while another one holds
' it open.
Imports System.Data.SqlClient

Public Class REF05
    ''' <summary>
    ''' Shared by every query on the form and reused for each operation. The connection string is
    ''' assigned on Load before any use.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Dim lookupSQL As String = "SELECT [MODEL], [PROJECT] FULL_NAME FROM PS_MODEL ORDER BY MODEL ASC "

    ''' <summary>
    ''' Supplies the code and name columns for the customer lookup, ordered by code.
    ''' </summary>
    Dim customerSQL As String = "SELECT CCODE, CNAME FROM PS_CUSTOMER ORDER BY CCODE ASC"

    ''' <summary>
    ''' Resets every detail field to blank and puts the buttons in "add" mode. It does not touch the
    ''' model key, so callers can reload by that key right away.
    ''' </summary>
    Private Sub ClearControl()
        tbxPROJECT.Text = ""
        lkupCustCode.EditValue = Nothing
        lkupCustCode.Text = ""

        tbxLOT_CHR.Text = ""
        tbxCAR_NAME.Text = ""
        tbxCODE_GROUP.Text = ""
        tbxRE_ORDER.Text = ""
        tbxMIN_PRO.Text = ""
        tbxMAX_PRO.Text = ""
        tbxSAFETY_ST.Text = ""
        tbxCHG_DATE.Text = ""
        tbxUSERID.Text = ""
        tbxUPDATETIME.Text = ""
        ChkCancelled.Checked = False
        tbxCANCELDATE.Text = ""

        ' The captions are read back as state: btnCANCEL_Click branches on btnCANCEL.Text.
        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False

        lkupCustCode.ClosePopup()
    End Sub
    ''' <summary>
    ''' Looks up the row whose MODEL matches the trimmed key text. A hit fills the fields and
    ''' switches the buttons to update mode; a miss leaves them in add mode.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Style 103 renders the dates as dd/mm/yyyy, and VARCHAR(10) holds exactly that text,
            ' so the date boxes receive strings rather than DateTime values.
            sqlcmd.CommandText = " SELECT [MODEL], [PROJECT], [CCODE], [CAR_NAME], [CODE_GROUP] " & _
                                                        " , [RE_ORDER], [MIN_PRO], [MAX_PRO], [SAFETY_ST], [CHG_DATE], [CANCEL], [LOT_CHR] " & _
                                                        " , CONVERT(VARCHAR(10),CANCEL_DATE,103) [CANCEL_DATE], [USER_ID], CONVERT(VARCHAR(10),UPDATE_DATE,103) [UPDATE_DATE] " & _
                                                        " FROM [PS_MODEL] " & _
                                                        " WHERE [MODEL] = @MODEL "

            ' The key is passed as a parameter, so its text is never spliced into the SQL.
            sqlcmd.Parameters.AddWithValue("@MODEL", tbxModel.Text.Trim)
            Dim sdr As SqlDataReader
            sdr = sqlcmd.ExecuteReader
            ' Only the first matching row is read. If the key matches more than one row, the extra
            ' rows are ignored.
            If sdr.Read Then
                tbxModel.Text = sdr.Item("MODEL").ToString
                tbxPROJECT.Text = sdr.Item("PROJECT").ToString
                lkupCustCode.Text = sdr.Item("CCODE").ToString

                tbxLOT_CHR.Text = sdr.Item("LOT_CHR").ToString
                tbxCAR_NAME.Text = sdr.Item("CAR_NAME").ToString
                tbxCODE_GROUP.Text = sdr.Item("CODE_GROUP").ToString
                tbxRE_ORDER.Text = sdr.Item("RE_ORDER").ToString
                tbxMIN_PRO.Text = sdr.Item("MIN_PRO").ToString
                tbxMAX_PRO.Text = sdr.Item("MAX_PRO").ToString
                tbxSAFETY_ST.Text = sdr.Item("SAFETY_ST").ToString
                tbxCHG_DATE.Text = sdr.Item("CHG_DATE").ToString
                tbxUSERID.Text = sdr.Item("USER_ID").ToString
                tbxUPDATETIME.Text = sdr.Item("UPDATE_DATE").ToString
                ' A CANCEL value of "*" marks the record as cancelled. NULL turns into "" through
                ' ToString, so it leaves the box unchecked.
                ChkCancelled.Checked = IIf(sdr.Item("CANCEL").ToString = "*", True, False)
                tbxCANCELDATE.Text = sdr.Item("CANCEL_DATE").ToString

                ' A cancelled row offers RE-USE and an active row offers DELETE. The Click handler
                ' uses this caption to choose its stored procedure.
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
            End If
            sdr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Checks the three required fields in order and stops at the first empty one, focusing it so
    ''' the user can correct that field first.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If tbxModel.Text = "" Then
            MsgBox("กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล")
            tbxModel.Focus()
            Return False
        End If

        If tbxPROJECT.Text = "" Then
            MsgBox("กรุณากรอก [รหัสโปรเจคต์] ก่อนบันทึกข้อมูล")
            tbxPROJECT.Focus()
            Return False
        End If
        If lkupCustCode.Text = "" Then
            MsgBox("กรุณากรอก [รหัสลูกค้า] ก่อนบันทึกข้อมูล")
            lkupCustCode.Focus()
            Return False
        End If

        Return True

    End Function
    ''' <summary>
    ''' Sends every editable field to one stored procedure that inserts or updates depending on the
    ''' action code. CHG_DATE and the cancel fields are display-only here and are not sent.
    ''' </summary>
    Private Sub SaveData()
        ' The action code is "U" when the key control reports existing data and "A" otherwise.
        Dim saveStatus As String = IIf(tbxModel.IsDataExist, "U", "A")
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF05_PROC001]"

            sqlcmd.Parameters.AddWithValue("@p_ACTION", saveStatus)
            sqlcmd.Parameters.AddWithValue("@P_MODEL", tbxModel.Text.Trim)
            ' A blank or whitespace-only field, for example "  ", trims to "" and is sent as
            ' DBNull, so the column is stored as NULL rather than as an empty string.
            sqlcmd.Parameters.AddWithValue("@P_PROJECT", IIf(tbxPROJECT.Text.Trim = "", DBNull.Value, tbxPROJECT.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_CCODE", IIf(lkupCustCode.Text.Trim = "", DBNull.Value, lkupCustCode.Text.Trim))

            sqlcmd.Parameters.AddWithValue("@P_LOT_CHR", IIf(tbxLOT_CHR.Text.Trim = "", DBNull.Value, tbxLOT_CHR.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_CAR_NAME", IIf(tbxCAR_NAME.Text.Trim = "", DBNull.Value, tbxCAR_NAME.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_CODE_GROUP", IIf(tbxCODE_GROUP.Text.Trim = "", DBNull.Value, tbxCODE_GROUP.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_RE_ORDER", IIf(tbxRE_ORDER.Text.Trim = "", DBNull.Value, tbxRE_ORDER.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_MIN_PRO", IIf(tbxMIN_PRO.Text.Trim = "", DBNull.Value, tbxMIN_PRO.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_MAX_PRO", IIf(tbxMAX_PRO.Text.Trim = "", DBNull.Value, tbxMAX_PRO.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_SAFETY_ST", IIf(tbxSAFETY_ST.Text.Trim = "", DBNull.Value, tbxSAFETY_ST.Text.Trim))

            ' The logged-in user is passed so the procedure can stamp who made the change.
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
    ''' Cancels the current model through its stored procedure. The confirmation prompt lives in
    ''' btnCANCEL_Click, not here.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF05_PROC002]"

            sqlcmd.Parameters.AddWithValue("@P_MODEL", tbxModel.Text.Trim)

            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Restores a cancelled model. It is reached only when the button caption is RE-USE, and it
    ''' runs without any confirmation.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF05_PROC003]"

            sqlcmd.Parameters.AddWithValue("@P_MODEL", tbxModel.Text.Trim)

            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub REF05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu entry back on when this form closes.
        mainMenu.mnuREF05.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set before ClearControl or any other query runs. The key
    ''' control and the customer lookup are then initialised while the connection is open.
    ''' </summary>
    Private Sub REF05_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()

        ClearControl()

        sqlconn.Open()
        tbxModel.InitControl(sqlconn, "MODEL", "PS_MODEL")
        Configuration.fillLookup(sqlconn, customerSQL, lkupCustCode, "CCODE", "CNAME")
        sqlconn.Close()
    End Sub

    ''' <summary>
    ''' Leaving the key box throws away any unsaved edits in the other fields, because the form is
    ''' cleared and then reloaded from the database.
    ''' </summary>
    Private Sub tbxModel_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxModel.Leave
        ClearControl()
        If tbxModel.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Responds to the key control's KeyChange event with the same clear-and-reload sequence as
    ''' Leave, and skips the reload when the key is blank.
    ''' </summary>
    Private Sub tbxModel_KeyChange(ByVal key As String) Handles tbxModel.KeyChange
        ClearControl()
        If tbxModel.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        'Get Validate for Control
        If ValidateSave() = False Then
            Exit Sub
        End If

        'Save Data to Database
        SaveData()
        ' Reloading after the save picks up server-side values such as USER_ID and UPDATE_DATE and
        ' switches the caption from ADD to UPDATE.
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        tbxModel.Text = ""
        tbxModel.Focus()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The branch depends on the caption set by LoadDetail: RE-USE means restore, and anything
        ' else means delete after the user confirms.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            DeleteData()
            ' The key text survives ClearControl, so LoadDetail re-reads the same model. If the
            ' row still exists it now shows as cancelled with RE-USE; if it is gone the form
            ' returns to add mode.
            ClearControl()
            LoadDetail()
        End If

    End Sub

    Private Sub tbxPROJECT_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxPROJECT.Leave


        ' A blank project is allowed here; ValidateSave is what catches it when saving.
        If tbxPROJECT.Text.Trim = "" Then
            Exit Sub
        End If

        Try

            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Only projects with CANCEL_FLAG NULL count as valid, so a cancelled project is
            ' rejected just like an unknown one.
            sqlcmd.CommandText = " SELECT PROJECT FROM PS_PROJECT WHERE PROJECT = @PROJECT AND CANCEL_FLAG IS NULL"

            sqlcmd.Parameters.AddWithValue("@PROJECT", tbxPROJECT.Text.Trim)
            Dim sdr As SqlDataReader
            sdr = sqlcmd.ExecuteReader
            If sdr.Read Then
                ' The value stored in the table replaces the typed text in uppercase. For example,
                ' typing "ab1" and matching a row with "ab1" leaves "AB1" in the box.
                tbxPROJECT.Text = sdr.Item("PROJECT").ToString.ToUpper
            Else
                ' When no active project matches, the box is cleared and refocused so the user
                ' cannot move on with that value.
                MsgBox("ไม่พบรหัสโปรเจคต์นี้!!!")
                tbxPROJECT.Text = ""
                tbxPROJECT.Focus()
            End If
            sdr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub lkupCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lkupCustCode.Leave
        ' Clearing EditValue as well as Text keeps the lookup from holding on to a previously
        ' selected customer.
        If lkupCustCode.Text.Trim = "" Then
            lkupCustCode.EditValue = Nothing
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Only customers whose CANCEL is NULL are accepted. An unknown or cancelled code
            ' clears the box and returns focus to it.
            sqlcmd.CommandText = " SELECT CCODE FROM PS_CUSTOMER WHERE CCODE = @CCODE AND CANCEL IS NULL"

            sqlcmd.Parameters.AddWithValue("@CCODE", lkupCustCode.Text.Trim)
            Dim sdr As SqlDataReader
            sdr = sqlcmd.ExecuteReader
            If sdr.Read Then
                lkupCustCode.Text = sdr.Item("CCODE").ToString.ToUpper
            Else
                MsgBox("ไม่พบรหัสลูกค้านี้!!!")
                lkupCustCode.Text = ""
                lkupCustCode.Focus()
            End If
            sdr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
