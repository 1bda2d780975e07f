' Maintains PS_DEPARTMENT rows from a Windows form. A code typed or picked in TbxGCODE is looked
' up and its fields are shown. The row is then added, updated, cancelled or restored through
' stored procedures. One form-level connection is shared by every database method, and each opens
' it, runs one command and closes it in Finally, so these calls must not overlap. LoadDetail sets
' the form's mode from whether the row exists, and every save, cancel or restore is followed by
' LoadDetail so the buttons and fields match the stored row.
Imports System.Data.SqlClient
Public Class PSF05
    ''' <summary>
    ''' Its connection string is only set in the Load handler, so no database method can open it
    ''' before the form has loaded.
    ''' </summary>
    Dim sqlconn As New SqlConnection

#Region "declaration FUNCTION"

    ''' <summary>
    ''' Empties every field except the code box, so a lookup that finds nothing leaves the detail
    ''' fields blank; button captions are not reset here.
    ''' </summary>
    Private Sub ClearControl()
        TbxGNAME.Text = ""
        TbxGPOSITION.Text = ""
        TbxGNAME_ENG.Text = ""
        TbxGPOSIT_ENG.Text = ""
        chkCANCEL_FLAG.Checked = False
        tbxCANCEL_DATE.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' CANCEL_DATE is converted with style 103 to dd/mm/yyyy text, while UPDATE_DATE is
            ' shown in whatever form ToString gives the date value.
            sqlcmd.CommandText = " select GCODE, GNAME, GPOSITION, GNAME_ENG, GPOSIT_ENG  " & _
                                 vbTab & ", CANCEL_FLAG, convert(varchar(10),CANCEL_DATE,103) CANCEL_DATE, [USER_ID], UPDATE_DATE  " & _
                                 "from PS_DEPARTMENT  " & _
                                 "where GCODE = @GCODE "

            sqlcmd.Parameters.AddWithValue("@GCODE", TbxGCODE.Text.Trim)

            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            If sdr.Read Then
                TbxGCODE.Text = sdr.Item("GCODE").ToString
                TbxGNAME.Text = sdr.Item("GNAME").ToString
                TbxGPOSITION.Text = sdr.Item("GPOSITION").ToString
                TbxGNAME_ENG.Text = sdr.Item("GNAME_ENG").ToString
                TbxGPOSIT_ENG.Text = sdr.Item("GPOSIT_ENG").ToString
                tbxUSER_ID.Text = sdr.Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = sdr.Item("UPDATE_DATE").ToString
                tbxCANCEL_DATE.Text = sdr.Item("CANCEL_DATE").ToString
                ' Only the exact value "*" counts as cancelled; any other value, including a NULL
                ' that reads as an empty string, leaves the box unchecked.
                chkCANCEL_FLAG.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", True, False)


                Me.btnSAVE.Text = "UPDATE"


                ' This caption is what btnCANCEL_Click tests: RE-USE restores the row, and any
                ' other caption asks before cancelling it.
                If chkCANCEL_FLAG.Checked Then
                    Me.btnCANCEL.Text = "RE-USE"
                Else
                    Me.btnCANCEL.Text = "DELETE"
                End If
                Me.btnCANCEL.Visible = True
            Else
                ' No row matched the code, so the form treats the entry as new and hides the
                ' cancel button.
                Me.btnSAVE.Text = "ADD"
                Me.btnCANCEL.Visible = False

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Checks the three required fields in this order, shows a message and focuses the first empty
    ''' one, and returns False; the English name and position are optional.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxGCODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสหน่วยงาน ก่อนสั่งบันทึก")
            TbxGCODE.Focus()
            Return False
        End If

        If TbxGNAME.Text = "" Then
            MsgBox("กรุณากรอก ชื่อหน่วยงาน ก่อนสั่งบันทึก")
            TbxGNAME.Focus()
            Return False
        End If

        If TbxGPOSITION.Text = "" Then
            MsgBox("กรุณากรอก ตำแหน่ง ก่อนสั่งบันทึก")
            TbxGPOSITION.Focus()
            Return False
        End If


        Return True
    End Function


    Private Sub SaveData()
        Try

            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSF05_SAVE]"


            ' The code is trimmed exactly as in LoadDetail, so the saved row is the one the lookup
            ' found.
            sqlcmd.Parameters.AddWithValue("@p_GCODE", TbxGCODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_GNAME", TbxGNAME.Text)
            sqlcmd.Parameters.AddWithValue("@p_GPOSITION", TbxGPOSITION.Text)
            ' Unlike the Thai fields, the optional English fields pass through ParamText before
            ' binding.
            sqlcmd.Parameters.AddWithValue("@p_GNAME_ENG", ParamText(TbxGNAME_ENG.Text))
            sqlcmd.Parameters.AddWithValue("@p_GPOSIT_ENG", ParamText(TbxGPOSIT_ENG.Text))
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)


            ' The same procedure call serves both ADD and UPDATE; the form passes no mode, so the
            ' button caption does not affect what is sent.
            sqlcmd.ExecuteNonQuery()

            ' Reached only if ExecuteNonQuery did not throw; any failure skips this and shows the
            ' exception text instead.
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
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            ' The current user is sent with the code, so the cancel is recorded against whoever is
            ' logged in.
            sqlcmd.CommandText = "[PSF05_DELETE]"

            sqlcmd.Parameters.AddWithValue("@p_GCODE", TbxGCODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()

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
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            ' Reverses a cancel for the same code and user, again without any confirmation step.
            sqlcmd.CommandText = "[PSF05_REUSE]"

            sqlcmd.Parameters.AddWithValue("@p_GCODE", TbxGCODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
#End Region

    Private Sub PSF05_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's entry on the main menu when the form closes.
        mainMenu.mnuPSF05.Enabled = True
    End Sub

    Private Sub PSF05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must run before InitControl, which receives the same connection object.
        sqlconn.ConnectionString = GetAccSqlConnString()
        TbxGCODE.InitControl(sqlconn, "GCODE", "PS_DEPARTMENT")
        ' The RegEx mask accepts exactly four digits for the code, and placeholders are hidden.
        CType(TbxGCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "[0-9]{4}"
        CType(TbxGCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        CType(TbxGCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.ShowPlaceHolders = False

        ClearControl()
    End Sub

    ''' <summary>
    ''' KeyChange and Leave both clear and reload, so a blank code leaves the fields empty while the
    ''' buttons keep their last captions.
    ''' </summary>
    Private Sub TbxGCODE_KeyChange(ByVal key As String) Handles TbxGCODE.KeyChange
        ClearControl()
        If TbxGCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxGCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCODE.Leave
        ClearControl()
        If TbxGCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            ' Reloading after a save switches the caption from ADD to UPDATE once the row exists.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' ClearControl leaves the code box alone, so it is emptied here before focus returns to
        ' it.
        TbxGCODE.Text = ""
        TbxGCODE.Focus()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        If Me.btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            ' Only the cancel path asks for confirmation; answering No changes nothing.
            If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?" _
                    , "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

                DeleteData()
                ' Clearing first means the fields stay blank if LoadDetail no longer finds the
                ' row.
                ClearControl()
                LoadDetail()

            End If
        End If
    End Sub
End Class
