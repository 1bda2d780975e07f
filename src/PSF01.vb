' Maintains records of the PS_PSTYPE table, keyed by the code typed into TbxPS_CODE. When the code
' changes or the box loses focus, the form is cleared and LoadDetail reads the matching row.
' LoadDetail also sets the mode: ADD when no row exists, UPDATE plus DELETE or RE-USE when one
' does. The buttons then call stored procedures to save, delete or re-use, and reload the record
' afterwards. All database access shares one connection, which each method opens and closes
' itself.
Imports System.Data.SqlClient
Public Class PSF01

    ''' <summary>
    ''' Shared by every database method, which opens it and always closes it in Finally. Its
    ''' connection string is only assigned in PSF01_Load, so no query can run before the form loads.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    Private Sub ClearControl()
        TbxPS_NAME.Text = ""
        ChkPS_FLAG.Checked = False
        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

    End Sub

    ''' <summary>
    ''' Fetches the row whose PS_CODE equals the trimmed code and fills the controls. The button
    ''' captions set here are read later by btnCANCEL_Click.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandText = " select PS_CODE, PS_NAME, PS_FLAG, CANCEL_FLAG, [USER_ID], UPDATE_DATE, UPDATE_TIME " & _
                                  " from PS_PSTYPE" & _
                                  " where PS_CODE = @PS_CODE "
            sqlcomm.Parameters.AddWithValue("@PS_CODE", TbxPS_CODE.Text.Trim)

            Dim dr As SqlDataReader

            dr = sqlcomm.ExecuteReader
            If dr.Read = True Then
                TbxPS_CODE.Text = dr("PS_CODE").ToString
                TbxPS_NAME.Text = dr("PS_NAME").ToString
                ' Only the literal "*" counts as set; NULL or any other value leaves the box
                ' unchecked.
                ChkPS_FLAG.Checked = IIf(dr("PS_FLAG").ToString = "*", True, False)
                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
                btnSAVE.Text = "UPDATE"

                ' A cancelled row offers RE-USE, an active one offers DELETE. btnCANCEL_Click
                ' branches on this exact caption.
                If ChkCancelled.Checked = True Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            Else
                ' No matching row means a new record, so the cancel button is hidden and cannot
                ' act on a missing code.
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
    ''' Tests the untrimmed text, so a value of only spaces passes here. SaveData trims it
    ''' afterwards.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPS_CODE.Text = "" Then
            MsgBox("กรุณากรอก PS-CODE ก่อนสั่งบันทึก")
            TbxPS_CODE.Focus()
            Return False
        End If

        If TbxPS_NAME.Text = "" Then
            MsgBox("กรุณากรอก PS-NAME ก่อนสั่งบันทึก")
            TbxPS_NAME.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand

            ' The same procedure serves both ADD and UPDATE; the button caption does not change
            ' what is sent.
            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[PSF01_SAVE]"

            sqlcomm.Parameters.AddWithValue("@P_PS_CODE", TbxPS_CODE.Text.Trim)
            ' A blank name goes as DBNull, and an unchecked flag goes as DBNull rather than an
            ' empty string. This mirrors the "*" test in LoadDetail.
            sqlcomm.Parameters.AddWithValue("@P_PS_NAME", IIf(TbxPS_NAME.Text.Trim = "", DBNull.Value, TbxPS_NAME.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PS_FLAG", IIf(ChkPS_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            sqlcomm.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs PSF01_DELETE for the trimmed code. The caller asks the user to confirm first.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[PSF01_DELETE]"

            sqlcomm.Parameters.AddWithValue("@P_PS_CODE", TbxPS_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcomm.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandType = Data.CommandType.StoredProcedure
            sqlcomm.CommandText = "[PSF01_REUSE]"
            sqlcomm.Parameters.AddWithValue("@P_PS_CODE", TbxPS_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcomm.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSF01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes.
        mainMenu.mnuPSF01.Enabled = True
    End Sub

    Private Sub PSF01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come before InitControl, which receives this same connection object.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        TbxPS_CODE.InitControl(sqlconn, "PS_CODE", "PS_CODE, PS_NAME", "PS_PSTYPE")

        ClearControl()
    End Sub

    ''' <summary>
    ''' Whatever the key, the controls are cleared first, so a blank code leaves the form empty with
    ''' no query.
    ''' </summary>
    Private Sub TbxPS_CODE_KeyChange(ByVal key As String) Handles TbxPS_CODE.KeyChange
        ClearControl()

        If TbxPS_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Repeats the KeyChange logic, so leaving the box reloads the record even without a key
    ''' change.
    ''' </summary>
    Private Sub TbxPS_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_CODE.Leave
        ClearControl()

        If TbxPS_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = False Then Exit Sub

        SaveData()
        ' Reloading after the save switches the form to UPDATE and shows the stored user and
        ' update date.
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()

        ' ClearControl leaves the code box alone, so it is emptied here separately.
        TbxPS_CODE.Text = ""
        TbxPS_CODE.Focus()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' The controls are cleared and then reloaded, so the form shows whatever state the
                ' delete procedure left for this code.
                ClearControl()
                LoadDetail()
            End If
        End If

    End Sub

End Class
