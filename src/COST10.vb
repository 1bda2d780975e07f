''' <summary>
''' Edits one PS_COST_DAMAGE record, keyed by year, GCODE and employee. Leaving any key field looks
''' the record up once all three keys are filled; a match fills in the amounts and audit fields and
''' enables Cancel. Save checks the keys, runs COST10_SAVE with the logged-in user, then reads the
''' row again. Cancel asks for confirmation, runs COST10_DELETE and blanks the form. All database
''' work uses the one connection field, and each routine opens it and closes it in Finally so the
''' next routine can open it again.
''' </summary>
Public Class COST10
    ''' <summary>
    ''' Shared by LoadDetail, Save and Cancel; opening it while it is still open would throw, which
    ''' is why every use closes it in Finally.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(GetAccSqlConnString)

    Private Sub COST10_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns this screen's main-menu entry back on once the form has closed.
        mainMenu.mnuCOST10.Enabled = True
    End Sub

    Private Sub COST10_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form starts blank with Cancel disabled.
        Call clearData()
    End Sub

    ''' <summary>
    ''' Called on load, after a delete and by Clear; it touches only the screen and never the
    ''' database.
    ''' </summary>
    Private Sub clearData()
        tbxYEAR.Text = ""
        TextEdit1.Text = ""
        tbxGCODE.Text = ""
        TextEdit2.Text = ""
        TextEdit3.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        ' Cancel is enabled only after LoadDetail finds a row.
        btnCANCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' TextEdit1 is the employee, TextEdit2 the amount (AMT) and TextEdit3 the converted amount
    ''' (CVT_AMT) of PS_COST_DAMAGE.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmm.CommandText = " select AMT, CVT_AMT, [USER_ID], UPDATE_DATE from PS_COST_DAMAGE " _
                & " where [YEAR] = @YEAR and GCODE = @GCODE and EMPLOYEE = @EMPLOYEE "
            ' Keys are trimmed here, the same way the key checks trim them.
            cmm.Parameters.AddWithValue("@YEAR", tbxYEAR.Text.Trim)
            cmm.Parameters.AddWithValue("@GCODE", tbxGCODE.Text.Trim)
            cmm.Parameters.AddWithValue("@EMPLOYEE", TextEdit1.Text.Trim)
            ' Only the first matching row is read; closing the connection in Finally also ends
            ' this reader.
            Dim reader As SqlClient.SqlDataReader = cmm.ExecuteReader()
            If reader.Read Then
                ' A NULL column comes back as DBNull, whose ToString is an empty string, so the
                ' box is simply left blank.
                TextEdit2.Text = reader("AMT").ToString
                TextEdit3.Text = reader("CVT_AMT").ToString
                tbxUSER_ID.Text = reader("USER_ID").ToString
                tbxUPDATE_DATE.Text = reader("UPDATE_DATE").ToString
                btnCANCEL.Enabled = True
            Else
                ' A new record: the amounts on screen stay, to be saved as that record.
                tbxUSER_ID.Text = ""
                tbxUPDATE_DATE.Text = ""
                btnCANCEL.Enabled = False
            End If
        Catch ex As Exception
            ' On error the boxes keep whatever they held before.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all three key fields, so the lookup runs whenever the last missing key is
    ''' filled.
    ''' </summary>
    Private Sub tbxKEY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxYEAR.Leave, TextEdit1.Leave, tbxGCODE.Leave
        ' A record is looked up only when the year, employee and GCODE are all filled.
        If tbxYEAR.Text.Trim <> "" And TextEdit1.Text.Trim <> "" And tbxGCODE.Text.Trim <> "" Then
            LoadDetail()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' The keys are checked in the order year, employee, GCODE; the first empty one gets a
        ' message and focus, and nothing is sent.
        If tbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณากรอก [ปี] ก่อนบันทึกข้อมูล")
            tbxYEAR.Focus()
            Exit Sub
        End If
        If TextEdit1.Text.Trim = "" Then
            MsgBox("กรุณากรอก [EMPLOYEE] ก่อนบันทึกข้อมูล")
            TextEdit1.Focus()
            Exit Sub
        End If
        If tbxGCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [GCODE] ก่อนบันทึกข้อมูล")
            tbxGCODE.Focus()
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmm.CommandType = CommandType.StoredProcedure
            cmm.CommandText = "[COST10_SAVE]"
            ' Values go as they are typed, without the trimming used by the lookup, and the
            ' amounts are passed as text.
            cmm.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
            cmm.Parameters.AddWithValue("@p_GCODE", tbxGCODE.Text)
            cmm.Parameters.AddWithValue("@p_EMPLOYEE", TextEdit1.Text)
            cmm.Parameters.AddWithValue("@p_AMT", TextEdit2.Text)
            cmm.Parameters.AddWithValue("@p_CVT_AMT", TextEdit3.Text)
            ' Records the logged-in user as the one who saved the row.
            cmm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            cmm.ExecuteNonQuery()
            msgOK("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection must be closed here before LoadDetail reopens it, and the reload runs
            ' even when the save failed.
            sqlconn.Close()
        End Try
        ' Reloaded so that User ID / Updated at show the stored record.
        LoadDetail()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Only a Yes answer deletes anything.
        If msgQA("ต้องการลบข้อมูลของพนักงาน " & TextEdit1.Text.Trim & " หรือไม่ ?") = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim cmm As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmm.CommandType = CommandType.StoredProcedure
                cmm.CommandText = "[COST10_DELETE]"
                cmm.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
                cmm.Parameters.AddWithValue("@p_GCODE", tbxGCODE.Text)
                cmm.Parameters.AddWithValue("@p_EMPLOYEE", TextEdit1.Text)
                cmm.Parameters.AddWithValue("@p_USER_ID", LoginUser)
                cmm.ExecuteNonQuery()
                msgOK("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Runs after End Try, so the form is cleared even when the delete failed.
            Call clearData()
            tbxYEAR.Focus()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call clearData()
        tbxYEAR.Focus()
    End Sub
End Class
