Imports System.Data.SqlClient
''' <summary>
''' Employee reference: one PS_EMPLOYEE row per employee code (PCODE), with the columns the other
''' screens read (name, department code and name, position, cancel flag). Save adds the code when
''' the search box does not find it and updates it when it does; Delete removes the row.
''' </summary>
Public Class PED01
    ''' <summary>
    ''' One connection is shared by every query on the form, including both search boxes set up in
    ''' PED01_Load. Each method opens it and closes it in Finally, so these methods must not run
    ''' while it is already open, since opening an open SqlConnection throws.
    ''' </summary>
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' This is the grid's query: every employee, sorted by code, without the audit columns that
    ''' only LoadDetail reads. LoadTable runs it after load, save and delete.
    ''' </summary>
    Dim sqlStr As String = "SELECT [PCODE], [PNAME], [ENG_NAME], [GCODE], [GNAME], [GPOSITION], [CANCEL_FLAG] FROM [PS_EMPLOYEE] ORDER BY [PCODE] "

    ''' <summary>
    ''' TbxPCODE is not cleared here, so callers blank the code themselves.
    ''' </summary>
    Private Sub clearData()
        tbxPNAME.Text = ""
        tbxENG_NAME.Text = ""
        TbxGCODE.Text = ""
        tbxGNAME.Text = ""
        tbxGPOSITION.Text = ""
        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        btnCANCEL.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up the trimmed code in TbxPCODE. Callers run clearData first, so a miss leaves every
    ''' field blank and btnCANCEL hidden, while a hit fills them all.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand()
            ' Style 103 formats UPDATE_DATE as dd/mm/yyyy text, so the box shows a day-first date
            ' and not the raw datetime.
            objcmd.CommandText = "SELECT [PCODE], [PNAME], [ENG_NAME], [GCODE], [GNAME], [GPOSITION], [CANCEL_FLAG], [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) [UPDATE_DATE] FROM [PS_EMPLOYEE] WHERE [PCODE] = @PCODE "
            objcmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            Dim ObjRd As SqlDataReader = objcmd.ExecuteReader
            ' No row: the fields stay blank and the typed code is a new employee.
            If ObjRd.Read Then
                ' The code box is rewritten with the stored value, so the typed text is replaced
                ' by the row's own code.
                TbxPCODE.Text = ObjRd("PCODE").ToString
                tbxPNAME.Text = ObjRd("PNAME").ToString
                tbxENG_NAME.Text = ObjRd("ENG_NAME").ToString
                TbxGCODE.Text = ObjRd("GCODE").ToString
                tbxGNAME.Text = ObjRd("GNAME").ToString
                tbxGPOSITION.Text = ObjRd("GPOSITION").ToString
                ' Only "*" checks the box; NULL or any other value leaves it unchecked. This
                ' matches SaveData, which writes "*" or NULL.
                ChkCancelled.Checked = (ObjRd("CANCEL_FLAG").ToString = "*")
                tbxUSER_ID.Text = ObjRd("USER_ID").ToString
                tbxUPDATE_DATE.Text = ObjRd("UPDATE_DATE").ToString
                ' The delete button appears only once a stored row has been found, and clearData
                ' hides it again.
                btnCANCEL.Visible = True
            End If
            ObjRd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Never opens the connection itself: SqlDataAdapter.Fill opens a closed connection and closes
    ''' it again when done.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = sqlStr
            ' Clearing first makes the refill replace the grid's rows instead of adding to them.
            DataSet1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the department's name; an unknown code is refused and emptied.
    ''' </summary>
    Private Sub LoadDepartment()
        ' The name is blanked before any lookup. An empty, unknown or failed code therefore never
        ' keeps an old name, and ValidateSave reads that blank name as an unresolved code.
        tbxGNAME.Text = ""
        If TbxGCODE.Text.Trim = "" Then Exit Sub
        Dim found As Boolean = False
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand()
            objcmd.CommandText = "SELECT [GCODE], [GNAME] FROM [PS_DEPARTMENT] WHERE [GCODE] = @GCODE "
            objcmd.Parameters.AddWithValue("@GCODE", TbxGCODE.Text.Trim)
            Dim ObjRd As SqlDataReader = objcmd.ExecuteReader
            If ObjRd.Read Then
                found = True
                TbxGCODE.Text = ObjRd("GCODE").ToString
                tbxGNAME.Text = ObjRd("GNAME").ToString
            End If
            ObjRd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
            ' On a query error this returns without the not-found message and leaves the code in
            ' place. Because the name stays blank, ValidateSave still blocks the save.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        ' An unknown code is emptied, so the user is sent back to type a valid one or leave it
        ' blank.
        If Not found Then
            msgErr("ไม่มีรหัสหน่วยงานนี้")
            TbxGCODE.Text = ""
            TbxGCODE.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Checks in order and stops at the first failure: the code, then the name, then a department
    ''' code whose name did not resolve. A blank department code is allowed.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอก รหัสพนักงาน")
            TbxPCODE.Focus()
            Return False
        ElseIf tbxPNAME.Text.Trim = "" Then
            msgErr("กรุณากรอก ชื่อ-สกุล")
            tbxPNAME.Focus()
            Return False
        ElseIf TbxGCODE.Text.Trim <> "" AndAlso tbxGNAME.Text.Trim = "" Then
            msgErr("ไม่มีรหัสหน่วยงานนี้")
            TbxGCODE.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        ' Read before the connection opens, this result alone picks UPDATE or INSERT.
        Dim exist As Boolean = TbxPCODE.IsDataExist
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand
            If exist Then
                objcmd.CommandText = "UPDATE [PS_EMPLOYEE] SET [PNAME] = @PNAME, [ENG_NAME] = @ENG_NAME, [GCODE] = @GCODE, [GNAME] = @GNAME, " & _
                                     "[GPOSITION] = @GPOSITION, [CANCEL_FLAG] = @CANCEL_FLAG, [USER_ID] = @USER_ID, [UPDATE_DATE] = GETDATE() " & _
                                     "WHERE [PCODE] = @PCODE "
            Else
                objcmd.CommandText = "INSERT INTO [PS_EMPLOYEE] ([PCODE], [PNAME], [ENG_NAME], [GCODE], [GNAME], [GPOSITION], [CANCEL_FLAG], [USER_ID], [UPDATE_DATE]) " & _
                                     "VALUES (@PCODE, @PNAME, @ENG_NAME, @GCODE, @GNAME, @GPOSITION, @CANCEL_FLAG, @USER_ID, GETDATE()) "
            End If
            ' ValidateSave has already ensured both values are non-blank, so they are sent as
            ' trimmed text and not through ParamText.
            objcmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            objcmd.Parameters.AddWithValue("@PNAME", tbxPNAME.Text.Trim)
            ' Blank text is stored as NULL, and the cancel flag as "*" or NULL.
            objcmd.Parameters.AddWithValue("@ENG_NAME", ParamText(tbxENG_NAME.Text))
            objcmd.Parameters.AddWithValue("@GCODE", ParamText(TbxGCODE.Text))
            objcmd.Parameters.AddWithValue("@GNAME", ParamText(tbxGNAME.Text))
            objcmd.Parameters.AddWithValue("@GPOSITION", ParamText(tbxGPOSITION.Text))
            objcmd.Parameters.AddWithValue("@CANCEL_FLAG", IIf(ChkCancelled.Checked, "*", DBNull.Value))
            ' USER_ID records the logged-in user, and the server's GETDATE sets UPDATE_DATE on
            ' both insert and update.
            objcmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()
            ' This message is shown only when ExecuteNonQuery does not throw.
            msgOK("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Removes the row for the trimmed code. It is called only after the Yes answer in
    ''' btnCANCEL_Click.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand
            objcmd.CommandText = "DELETE FROM [PS_EMPLOYEE] WHERE [PCODE] = @PCODE "
            objcmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            objcmd.ExecuteNonQuery()
            msgOK("ลบข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PED01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the mnuPED01 menu item when the form closes.
        My.Forms.mainMenu.mnuPED01.Enabled = True
    End Sub

    Private Sub PED01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl hands this connection to the search
        ' boxes.
        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())
        TbxPCODE.InitControl(sqlconn, "PCODE", "PCODE, PNAME", "PS_EMPLOYEE")
        TbxGCODE.InitControl(sqlconn, "GCODE", "GCODE, GNAME", "PS_DEPARTMENT")
        ' clearData leaves the code box alone, so the code is blanked separately here.
        Call clearData()
        TbxPCODE.Text = ""
        LoadTable()
    End Sub

    ''' <summary>
    ''' Typing a key and leaving the box follow the same path: clear, then load only when a code is
    ''' present, so a blank code just empties the form.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        Call clearData()
        If TbxPCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        Call clearData()
        If TbxPCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Both typing and leaving the department box re-resolve the name, so the name always follows
    ''' the current code.
    ''' </summary>
    Private Sub TbxGCODE_KeyChange(ByVal key As String) Handles TbxGCODE.KeyChange
        LoadDepartment()
    End Sub

    Private Sub TbxGCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCODE.Leave
        LoadDepartment()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Only a row the user picks in the grid loads; LoadTable's refill leaves the fields alone.
        If GridControl1.IsFocused AndAlso e.FocusedRowHandle >= 0 Then
            Call clearData()
            ' The grid's code is copied into the search box, and LoadDetail reads it from there.
            TbxPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString()
            LoadDetail()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = False Then Exit Sub
        SaveData()
        ' After saving, the grid is refreshed and the code is reloaded. The audit fields and
        ' delete button then show what is stored, even when the save failed.
        LoadTable()
        Call clearData()
        LoadDetail()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If TbxPCODE.Text.Trim = "" Then Exit Sub
        ' The code stays in the box until after DeleteData, because DeleteData reads it.
        If msgQA("ต้องการลบข้อมูลพนักงาน " & TbxPCODE.Text.Trim & " หรือไม่ ?") = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            LoadTable()
            Call clearData()
            TbxPCODE.Text = ""
            TbxPCODE.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Empties the form and code and returns focus, without touching the database or the grid.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call clearData()
        TbxPCODE.Text = ""
        TbxPCODE.Focus()
    End Sub
End Class
