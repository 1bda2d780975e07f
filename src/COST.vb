Imports DevExpress.XtraEditors
Public Class COST
    ''' <summary>
    ''' One connection is shared by every method here. Each method opens it inside Try and closes it
    ''' in Finally, so calls must not overlap: opening a connection that is already open throws.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(GetAccSqlConnString)

    Private Sub COST_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets the main menu's COST entry open this screen again after closing.
        My.Forms.mainMenu.mnuCOST.Enabled = True
    End Sub

    Private Sub COST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The screen starts with every box empty and Cancel disabled.
        Call clearData()
    End Sub

    ''' <summary>
    ''' Empties the five key boxes, the six value boxes and the two audit boxes. The database is
    ''' left untouched.
    ''' </summary>
    Private Sub clearData()
        tbxMONTH.Text = ""
        tbxYEAR.Text = ""
        tbxGCODE.Text = ""
        tbxPCODE.Text = ""
        tbxISSUE_TYPE.Text = ""
        tbxQTY.Text = ""
        tbxPRC.Text = ""
        tbxAMT.Text = ""
        tbxCVT_AMT.Text = ""
        tbxGROUP_PCODE.Text = ""
        tbxGROUP_DEP.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        ' Cancel is enabled only after LoadDetail finds a row.
        btnCANCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' Fetches the row matching the five keys on screen and copies its values into the boxes. The
    ''' keys are bound as trimmed text parameters.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmm.CommandText = " select QTY, PRC, AMT, CVT_AMT, GROUP_PCODE, GROUP_DEP, [USER_ID], UPDATE_DATE from PS_COST " _
                & " where [YEAR] = @YEAR and [MONTH] = @MONTH and GCODE = @GCODE and PCODE = @PCODE and ISSUE_TYPE = @ISSUE_TYPE "
            cmm.Parameters.AddWithValue("@YEAR", tbxYEAR.Text.Trim)
            cmm.Parameters.AddWithValue("@MONTH", tbxMONTH.Text.Trim)
            cmm.Parameters.AddWithValue("@GCODE", tbxGCODE.Text.Trim)
            cmm.Parameters.AddWithValue("@PCODE", tbxPCODE.Text.Trim)
            cmm.Parameters.AddWithValue("@ISSUE_TYPE", tbxISSUE_TYPE.Text.Trim)
            Dim reader As SqlClient.SqlDataReader = cmm.ExecuteReader()
            ' Only the first matching row is read. A NULL column's ToString gives an empty string,
            ' so the box is blanked rather than failing.
            If reader.Read Then
                tbxQTY.Text = reader("QTY").ToString
                tbxPRC.Text = reader("PRC").ToString
                tbxAMT.Text = reader("AMT").ToString
                tbxCVT_AMT.Text = reader("CVT_AMT").ToString
                tbxGROUP_PCODE.Text = reader("GROUP_PCODE").ToString
                tbxGROUP_DEP.Text = reader("GROUP_DEP").ToString
                tbxUSER_ID.Text = reader("USER_ID").ToString
                tbxUPDATE_DATE.Text = reader("UPDATE_DATE").ToString
                ' Cancel deletes by the keys on screen, so it is offered only once a stored row
                ' has been shown.
                btnCANCEL.Enabled = True
            Else
                ' A new row: the values on screen stay, to be saved as that row.
                tbxUSER_ID.Text = ""
                tbxUPDATE_DATE.Text = ""
                btnCANCEL.Enabled = False
            End If
        Catch ex As Exception
            ' On a database error the boxes keep whatever they held before the lookup.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub tbxKEY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxMONTH.Leave, tbxYEAR.Leave, tbxGCODE.Leave, tbxPCODE.Leave, tbxISSUE_TYPE.Leave
        ' A row is looked up only when all five keys are filled.
        If tbxMONTH.Text.Trim <> "" And tbxYEAR.Text.Trim <> "" And tbxGCODE.Text.Trim <> "" And tbxPCODE.Text.Trim <> "" And tbxISSUE_TYPE.Text.Trim <> "" Then
            LoadDetail()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' The keys are checked in the order month, year, GCODE, PCODE, ISSUE_TYPE. The first empty
        ' one gets a message naming it and the focus, and nothing is sent to the database.
        If tbxMONTH.Text.Trim = "" Then
            MsgBox("กรุณากรอก [เดือน] ก่อนบันทึกข้อมูล")
            tbxMONTH.Focus()
            Exit Sub
        End If
        If tbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณากรอก [ปี] ก่อนบันทึกข้อมูล")
            tbxYEAR.Focus()
            Exit Sub
        End If
        If tbxGCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [GCODE] ก่อนบันทึกข้อมูล")
            tbxGCODE.Focus()
            Exit Sub
        End If
        If tbxPCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [PCODE] ก่อนบันทึกข้อมูล")
            tbxPCODE.Focus()
            Exit Sub
        End If
        If tbxISSUE_TYPE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [ISSUE-TYPE] ก่อนบันทึกข้อมูล")
            tbxISSUE_TYPE.Focus()
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' COST_SAVE receives every field as the text typed, untrimmed, including quantity,
            ' price and amounts. Any conversion or rejection of bad numbers is left to the
            ' procedure, and its error text is shown by the Catch below.
            cmm.CommandType = CommandType.StoredProcedure
            cmm.CommandText = "[COST_SAVE]"
            cmm.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
            cmm.Parameters.AddWithValue("@p_MONTH", tbxMONTH.Text)
            cmm.Parameters.AddWithValue("@p_GCODE", tbxGCODE.Text)
            cmm.Parameters.AddWithValue("@p_PCODE", tbxPCODE.Text)
            cmm.Parameters.AddWithValue("@p_ISSUE_TYPE", tbxISSUE_TYPE.Text)
            cmm.Parameters.AddWithValue("@p_QTY", tbxQTY.Text)
            cmm.Parameters.AddWithValue("@p_PRC", tbxPRC.Text)
            cmm.Parameters.AddWithValue("@p_AMT", tbxAMT.Text)
            cmm.Parameters.AddWithValue("@p_CVT_AMT", tbxCVT_AMT.Text)
            cmm.Parameters.AddWithValue("@p_GROUP_PCODE", tbxGROUP_PCODE.Text)
            cmm.Parameters.AddWithValue("@p_GROUP_DEP", tbxGROUP_DEP.Text)
            ' The stored user comes from LoginUser, not from the USER_ID box, which only displays
            ' what LoadDetail read.
            cmm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmm.ExecuteNonQuery()
            msgOK("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection must be closed here, before the reload below, because LoadDetail
            ' opens it again. The reload runs whether or not the save succeeded.
            sqlconn.Close()
        End Try
        ' Reloaded so that User ID / Updated at show the stored row.
        LoadDetail()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Nothing is deleted unless the user answers Yes to the confirmation.
        If msgQA("ต้องการลบข้อมูลนี้ใช่หรือไม่ ?") = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmm.CommandType = CommandType.StoredProcedure
                cmm.CommandText = "[COST_DELETE]"
                ' The same five keys identify the row, taken as typed. The current user is also
                ' passed to COST_DELETE.
                cmm.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
                cmm.Parameters.AddWithValue("@p_MONTH", tbxMONTH.Text)
                cmm.Parameters.AddWithValue("@p_GCODE", tbxGCODE.Text)
                cmm.Parameters.AddWithValue("@p_PCODE", tbxPCODE.Text)
                cmm.Parameters.AddWithValue("@p_ISSUE_TYPE", tbxISSUE_TYPE.Text)
                cmm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                cmm.ExecuteNonQuery()
                msgOK("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' The boxes are cleared even when the delete failed, because this runs after the Try
            ' block. The cleared boxes also disable Cancel again.
            Call clearData()
            tbxMONTH.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Resets the screen for a new key without deleting or saving anything.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call clearData()
        tbxMONTH.Focus()
    End Sub
End Class
