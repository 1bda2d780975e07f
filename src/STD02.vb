''' <summary>
''' Maintains the PS_PGROUP table of group codes and names through a form with a grid list, edit
''' fields and Save, Delete/Re-use and Clear buttons. Typing or picking a group code fills the
''' fields from the database and switches Save between ADD and UPDATE mode. Saves, deletes and
''' recoveries run stored procedures on the shared SqlConn, each opening and closing it around its
''' own work. The grid and the detail fields are then reloaded, so the button captions follow the
''' row's current state. A CANCEL_FLAG of "*" marks a cancelled row, which the second button offers
''' to re-use instead of delete.
''' </summary>
Public Class STD02

    ''' <summary>
    ''' Puts the form in ADD mode with empty fields, but leaves TbxPGroup alone, so callers that
    ''' need a blank key clear it themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxPGroupName.Text = ""
        ChkCancelled.Checked = False
        tbxUSERID.Text = ""
        tbxUPDATEDATE.Text = ""

        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False
    End Sub
    Private Sub LoadDetail()

        Try
            SqlConn.Open()
            Dim CmdSql As SqlClient.SqlCommand
            CmdSql = SqlConn.CreateCommand

            ' Style 103 formats the update date as dd/mm/yyyy text, which is shown as is in
            ' tbxUPDATEDATE.
            CmdSql.CommandText = " SELECT [PGROUP], [PGROUP_NAME], [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE, [CANCEL_FLAG] " & _
                                    "FROM [PS_PGROUP]  " & _
                                    "WHERE [PGROUP] = @PGROUP "

            CmdSql.Parameters.AddWithValue("@PGROUP", TbxPGroup.Text.Trim)
            Dim Drd As SqlClient.SqlDataReader
            Drd = CmdSql.ExecuteReader
            If Drd.Read Then
                TbxPGroup.Text = Drd("PGROUP").ToString
                TbxPGroupName.Text = Drd("PGROUP_NAME").ToString
                tbxUSERID.Text = Drd("USER_ID").ToString
                tbxUPDATEDATE.Text = Drd("UPDATE_DATE").ToString
                ' Only "*" counts as cancelled, and the caption chosen below depends on it, so
                ' Delete and Re-use stay mutually exclusive.
                ChkCancelled.Checked = IIf(Drd("CANCEL_FLAG").ToString = "*", True, False)
                btnSAVE.Text = "UPDATE"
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
            ' Runs on success and on error, so the next method that calls Open finds the
            ' connection closed.
            SqlConn.Close()
        End Try
    End Sub
    Private Sub LoadTable()
        Try
            Dim DataAdapter As SqlClient.SqlDataAdapter

            DataAdapter = New SqlClient.SqlDataAdapter
            ' The adapter opens and closes the connection itself when it is closed, so no explicit
            ' Open or Close is needed here.
            DataAdapter.SelectCommand = SqlConn.CreateCommand
            DataAdapter.SelectCommand.CommandText = _
                            " SELECT [PGROUP], [PGROUP_NAME], [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE, [CANCEL_FLAG] " & _
                            "FROM [PS_PGROUP]  " & _
                            "ORDER BY [PGROUP] ASC"

            ' Empties the data set before the fill, so the grid shows the table's current rows
            ' instead of adding them to those already loaded.
            DataSet1.Clear()
            DataAdapter.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the largest numeric value of the column, or 0 for an empty table; for rows 3, "7"
    ''' and a deleted 9 it returns 7, because deleted rows are skipped before their values are read.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim DR As DataRow
        FindMaxItem = 0
        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If FindMaxItem < Val(DR(ItemColName)) Then
                    FindMaxItem = Val(DR(ItemColName))
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Numbers rows by position, so a deleted row still uses up its number: rows A, deleted B, C
    ''' become 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim Rn As Integer
        For Rn = 0 To DT.Rows.Count - 1
            If DT.Rows(Rn).RowState <> DataRowState.Deleted Then
                DT.Rows(Rn)(ItemColName) = Rn + 1
            End If
        Next
    End Sub
    Private Function ValidateSave() As Boolean
        If TbxPGroup.Text.Trim = "" Then
            MsgBox("กรุณากรอก [รหัสหมวด] ก่อนกดปุ่ม Save")
            TbxPGroup.Focus()
            Return False
        End If

        ' Only the code is trimmed here, so a name made of spaces passes and SaveData then sends
        ' it as DBNull.
        If TbxPGroupName.Text = "" Then
            MsgBox("กรุณากรอก  [ชื่อหมวด] ก่อนกดปุ่ม Save")
            TbxPGroupName.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Returns "U" when the code already exists, "A" when it does not, and "" when the lookup
    ''' failed; SaveData passes this on as the procedure's action.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim RT As String = ""
        Try
            SqlConn.Open()
            Dim CmdSql As SqlClient.SqlCommand
            CmdSql = SqlConn.CreateCommand

            CmdSql.CommandText = " SELECT [PGROUP], [PGROUP_NAME] " & _
                                    " FROM [PS_PGROUP]  " & _
                                    "WHERE PGROUP = @PGROUP "

            CmdSql.Parameters.AddWithValue("@PGROUP", TbxPGroup.Text.Trim)
            Dim Drd As SqlClient.SqlDataReader
            Drd = CmdSql.ExecuteReader
            If Drd.Read Then
                RT = "U"
            Else
                RT = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        ISDATAEXIST = RT
    End Function
    Private Sub SaveData()
        Dim RT As String = ISDATAEXIST()
        ' An empty result means the lookup raised an error that was already shown, so nothing is
        ' written.
        If RT = "" Then Exit Sub
        Try
            SqlConn.Open()
            Dim SqlTnsx As SqlClient.SqlTransaction
            Dim CmdSql As SqlClient.SqlCommand

            ' The transaction is committed only after the procedure succeeds; the success message
            ' follows the commit.
            SqlTnsx = SqlConn.BeginTransaction
            CmdSql = SqlConn.CreateCommand
            CmdSql.Transaction = SqlTnsx
            CmdSql.CommandType = CommandType.StoredProcedure
            CmdSql.CommandText = "[STD02_PROC001]"

            CmdSql.Parameters.AddWithValue("@p_ACTION", RT)
            CmdSql.Parameters.AddWithValue("@p_pgroup", TbxPGroup.Text.Trim)
            ' A blank name is sent as DBNull rather than an empty string.
            CmdSql.Parameters.AddWithValue("@p_pgroupName", IIf(TbxPGroupName.Text.Trim = "", DBNull.Value, TbxPGroupName.Text.Trim))
            CmdSql.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            CmdSql.ExecuteNonQuery()
            SqlTnsx.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Runs without a transaction; the caller asks for confirmation first and reloads the form
    ''' afterwards.
    ''' </summary>
    Private Sub DeleteData()
        Try
            SqlConn.Open()
            Dim CmdSql As SqlClient.SqlCommand

            CmdSql = SqlConn.CreateCommand
            CmdSql.CommandType = CommandType.StoredProcedure
            CmdSql.CommandText = "[STD02_PROC002]"

            CmdSql.Parameters.AddWithValue("@p_pgroup", TbxPGroup.Text.Trim)
            CmdSql.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            CmdSql.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reached only when the caption reads RE-USE, that is, when the loaded row carries the "*"
    ''' cancel flag.
    ''' </summary>
    Private Sub ReUseData()

        Try
            SqlConn.Open()
            Dim CmdSql As SqlClient.SqlCommand

            CmdSql = SqlConn.CreateCommand
            CmdSql.CommandType = CommandType.StoredProcedure
            CmdSql.CommandText = "[STD02_PROC003]"
            CmdSql.Parameters.AddWithValue("@p_pgroup", TbxPGroup.Text.Trim)
            CmdSql.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            CmdSql.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try

    End Sub
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click

        ' Reacts only when the grid itself has focus, so focus changes made while another control
        ' is focused leave the edit fields as they are.
        If (GridControl1.IsFocused = True) Then
            If DataTable1.Rows.Count > 0 Then
                TbxPGroup.Text = GridView1.GetFocusedRowCellValue("PGROUP").ToString
                TbxPGroupName.Text = GridView1.GetFocusedRowCellValue("PGROUP_NAME").ToString
                tbxUSERID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
                tbxUPDATEDATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
                ' Uses the same "*" rule as LoadDetail, so picking a row from the grid and typing
                ' its code give the same button captions.
                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True

            End If
        End If
    End Sub
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If (GridControl1.IsFocused = True) Then
            ' Skips the invalid handle that the grid reports when no row is focused, for example
            ' when the list is empty.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                TbxPGroup.Text = GridView1.GetFocusedRowCellValue("PGROUP").ToString
                TbxPGroupName.Text = GridView1.GetFocusedRowCellValue("PGROUP_NAME").ToString
                tbxUSERID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
                tbxUPDATEDATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True

            End If
        End If
    End Sub
#Region "Main Process"

    Private Sub STD02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD02.Enabled = True
    End Sub

    Private Sub STD02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl and LoadTable use SqlConn.
        SqlConn.ConnectionString = Configuration.GetAccSqlConnString
        TbxPGroup.InitControl(SqlConn, "PGROUP", "PGROUP, PGROUP_NAME", "PS_PGROUP")
        ClearControl()
        LoadTable()
    End Sub

    ''' <summary>
    ''' Save, then reload the grid, then reload the detail, so a newly added group switches the form
    ''' to UPDATE with its stored user and date.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = True Then
            SaveData()
            LoadTable()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' Needed because ClearControl does not empty the code field.
        TbxPGroup.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Re-use runs without confirmation, while delete asks first.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadTable()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' ClearControl keeps the code in TbxPGroup, so LoadDetail reads the row again: if
                ' it still exists the button shows RE-USE, otherwise the form stays in ADD mode.
                ClearControl()
                LoadTable()
                LoadDetail()
            End If

        End If
    End Sub

    Private Sub TbxPGroup_KeyChange(ByVal key As String) Handles TbxPGroup.KeyChange
        ' Clearing first keeps values of the previous group from staying on screen when the new
        ' code has no row.
        ClearControl()
        If TbxPGroup.Text.Trim = "" Then
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub TbxPGroup_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPGroup.Leave
        ' Same steps as KeyChange, so leaving the code field also loads the matching row.
        ClearControl()
        If TbxPGroup.Text.Trim = "" Then
        Else
            LoadDetail()
        End If
    End Sub
#End Region

End Class
