' A Windows form maintains machine-group rows in PS_MC_GROUP: a grid lists every group, and text
' boxes edit one group, which buttons add, update, delete or re-use through stored procedures.
' Every data method shares one SqlConnection, whose connection string is set on Load. Button
' captions hold the form's mode: btnSAVE shows "ADD" or "UPDATE", and btnCANCEL shows "DELETE" or
' "RE-USE" depending on the "*" cancel flag; btnCANCEL_Click branches on that caption. After each
' write, LoadTable refreshes the grid and LoadDetail re-reads the record whose code is in
' tbxMCGROUP.
Imports System.Data.SqlClient
Public Class REF22

    ''' <summary>
    ''' Shared by every data method; each one opens it and closes it in Finally, so one call must
    ''' finish before the next opens it.
    ''' </summary>
    Private sqlconn As New SqlConnection()
    ''' <summary>
    ''' CONVERT style 103 turns UPDATE_DATE into dd/mm/yyyy text, so the grid and tbxUPDATE_DATE
    ''' receive a string rather than a date.
    ''' </summary>
    Dim sqlStr As String = "SELECT MCGROUP, MCGROUP_NAME, USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG FROM PS_MC_GROUP ORDER BY MCGROUP ASC"

    ''' <summary>
    ''' Resets every field except tbxMCGROUP, so tbxMCGROUP_Leave can keep the code just typed;
    ''' BtnClear_Click blanks the code itself. The form returns to ADD mode with the cancel button
    ''' hidden.
    ''' </summary>
    Private Sub clearData()
        tbxMCGROUP_NAME.Text = ""
        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False
    End Sub

    ''' <summary>
    ''' Looks up the code in tbxMCGROUP. When no row matches, only the buttons switch to ADD mode
    ''' and the fields keep their current text, so callers clear them first when needed.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlCom As SqlCommand = sqlconn.CreateCommand
            sqlCom.CommandText = " SELECT MCGROUP, MCGROUP_NAME, USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG " & _
                                  "FROM PS_MC_GROUP " & _
                                  " WHERE [MCGROUP] = @MCGROUP " & _
                                  " "
            sqlCom.Parameters.AddWithValue("@MCGROUP", tbxMCGROUP.Text.Trim)
            Dim reader As SqlDataReader = sqlCom.ExecuteReader
            If reader.Read Then
                tbxMCGROUP.Text = reader("MCGROUP").ToString
                tbxMCGROUP_NAME.Text = reader("MCGROUP_NAME").ToString
                tbxUSER_ID.Text = reader("USER_ID").ToString
                tbxUPDATE_DATE.Text = reader("UPDATE_DATE").ToString
                ' Only a "*" counts as cancelled; an empty or NULL flag becomes "" through
                ' ToString, so the row reads as active.
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"
                ' btnCANCEL_Click reads this caption to choose between restoring and deleting.
                If ChkCancelled.Checked = True Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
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
    ''' The connection is closed at this point, so Fill opens it and closes it again by itself.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim sDA As New SqlDataAdapter()
            sDA.SelectCommand = sqlconn.CreateCommand()
            sDA.SelectCommand.CommandText = sqlStr
            DataSet1.Clear()

            sDA.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
    ''' <summary>
    ''' Returns the largest Val of the column over non-deleted rows, with a floor of 0. For example,
    ''' values "3", "10" and "x" give 3, 10 and 0, so the result is 10; an empty table gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxNum As Integer = 0
        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted AndAlso MaxNum < Val(DR.Item(ItemColName)) Then
                MaxNum = Val(DR.Item(ItemColName))
            End If
        Next

        Return MaxNum
    End Function
    ''' <summary>
    ''' Numbers rows by their position. A deleted row is skipped but still uses up its number, so
    ''' rows 0, 1 (deleted) and 2 become 1, unchanged and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim ItemNum As Integer
        For ItemNum = 0 To DT.Rows.Count - 1 Step 1
            If DT.Rows(ItemNum).RowState <> DataRowState.Deleted Then
                DT.Rows(ItemNum).Item(ItemColName) = ItemNum + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Checks the code first and then the name; only the first empty field shows a message, and the
    ''' save stops there.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If tbxMCGROUP.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกรหัสกลุ่มเครื่องจักร")
            Return False
        End If

        If tbxMCGROUP_NAME.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกคำอธิบายกลุ่มเครื่องจักร")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' One procedure serves both ADD and UPDATE, because the caption is not passed to it. The
    ''' caller is recorded from EVREREX.Configuration.LoginUser.
    ''' </summary>
    Private Sub SaveData()
        Try
            Dim sqlCom As SqlCommand
            sqlconn.Open()
            Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction
            sqlCom = sqlconn.CreateCommand
            sqlCom.Transaction = sqlTrans

            sqlCom.CommandType = CommandType.StoredProcedure
            sqlCom.CommandText = "[REF22_PROC001]"

            sqlCom.Parameters.AddWithValue("@P_MCGROUP", tbxMCGROUP.Text.Trim)
            sqlCom.Parameters.AddWithValue("@P_MCGROUP_NAME", IIf(tbxMCGROUP_NAME.Text.Trim = "", DBNull.Value, tbxMCGROUP_NAME.Text.Trim))
            sqlCom.Parameters.AddWithValue("@p_USER_ID", EVREREX.Configuration.LoginUser)

            sqlCom.ExecuteNonQuery()
            ' Commit is reached only when ExecuteNonQuery succeeds; otherwise control goes
            ' straight to Catch and the message box.
            sqlTrans.Commit()


            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Runs REF22_PROC002 for the trimmed code and login user, outside any transaction.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlCom As SqlCommand = sqlconn.CreateCommand
            sqlCom.CommandType = CommandType.StoredProcedure
            sqlCom.CommandText = "[REF22_PROC002]"

            sqlCom.Parameters.AddWithValue("@P_MCGROUP", tbxMCGROUP.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_USER_ID", EVREREX.Configuration.LoginUser)

            sqlCom.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Runs REF22_PROC003 for the trimmed code and login user; btnCANCEL_Click calls it when the
    ''' caption reads "RE-USE".
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim sqlCom As SqlCommand = sqlconn.CreateCommand
            sqlCom.CommandType = CommandType.StoredProcedure
            sqlCom.CommandText = "[REF22_PROC003]"

            sqlCom.Parameters.AddWithValue("@P_MCGROUP", tbxMCGROUP.Text.Trim)
            sqlCom.Parameters.AddWithValue("@p_USER_ID", EVREREX.Configuration.LoginUser)

            sqlCom.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Copies the focused grid row into the fields, the same way LoadDetail fills them, but only
    ''' while the grid has focus and DataTable1 has rows.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused AndAlso DataTable1.Rows.Count > 0 Then
            tbxMCGROUP.Text = GridView1.GetFocusedRowCellValue("MCGROUP").ToString
            tbxMCGROUP_NAME.Text = GridView1.GetFocusedRowCellValue("MCGROUP_NAME").ToString
            tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
            ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

            btnSAVE.Text = "UPDATE"
            If ChkCancelled.Checked = True Then
                btnCANCEL.Text = "RE-USE"
            Else
                btnCANCEL.Text = "DELETE"
            End If
            btnCANCEL.Visible = True
        End If

    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' The focus guard keeps row changes caused by a LoadTable reload from overwriting the
        ' fields while the user is editing elsewhere. InvalidRowHandle means no row is focused.
        If GridControl1.IsFocused AndAlso e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            tbxMCGROUP.Text = GridView1.GetFocusedRowCellValue("MCGROUP").ToString
            tbxMCGROUP_NAME.Text = GridView1.GetFocusedRowCellValue("MCGROUP_NAME").ToString
            tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
            ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

            btnSAVE.Text = "UPDATE"
            If ChkCancelled.Checked = True Then
                btnCANCEL.Text = "RE-USE"
            Else
                btnCANCEL.Text = "DELETE"
            End If
            btnCANCEL.Visible = True
        End If
    End Sub

    Private Sub REF22_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry on mainMenu.
        mainMenu.mnuREF22.Enabled = True
    End Sub

    Private Sub REF22_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before LoadTable or any other data method runs.
        sqlconn.ConnectionString = EVREREX.Configuration.GetAccSqlConnString
        clearData()
        clearData()
        LoadTable()
    End Sub

    ''' <summary>
    ''' After saving, the form reloads the grid and then re-reads the record. This switches the form
    ''' to UPDATE mode and shows the user and date stored on the server. The reload also runs when
    ''' SaveData has already shown an error.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            LoadTable()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        tbxMCGROUP.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If btnCANCEL.Text = "RE-USE" Then
            ' Re-use runs without a confirmation; only deletion asks the user first.
            ReUseData()
            LoadTable()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' clearData leaves the code in tbxMCGROUP, so LoadDetail re-reads that record
                ' afterwards and sets the buttons from its new state.
                clearData()
                LoadTable()
                LoadDetail()
            End If
        End If
    End Sub

    Private Sub tbxMCGROUP_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxMCGROUP.Leave
        ' Clearing first removes the previous record's values, so an unknown code leaves blank
        ' fields in ADD mode.
        clearData()
        If tbxMCGROUP.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()

    End Sub

End Class
