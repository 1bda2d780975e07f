' Maintains special-store records in PS_SPECIAL_STORE through a form that pairs a grid listing
' with an edit panel. All database work goes through the one shared connection sqlconn: each
' routine opens it and closes it in Finally, so routines run one after another and one must not
' start while another holds it open. Records reach the grid through LoadTable and the edit panel
' through LoadDetail or the grid row events; edits go back through three stored procedures for
' save, delete and re-use, each followed by LoadTable and LoadDetail so both views match the
' database again. The captions of btnSAVE (ADD/UPDATE) and btnCANCEL (DELETE/RE-USE) act as the
' form's mode, set by the loaders and read by btnCANCEL_Click.
Imports System.Data.SqlClient
Public Class STF01


    ''' <summary>
    ''' Shared by every database routine here; its connection string is only set in STF01_Load, so
    ''' no routine can run before the form has loaded.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    Dim sqlStr As String = " SELECT S.STF_CODE, S.STF_NAME, S.STF_TYPE, S.STF_GCODE, D.GNAME STF_GNAME, S.USER_ID, CONVERT(VARCHAR(10), S.UPDATE_DATE, 103) UPDATE_DATE, S.CANCEL_FLAG " & _
                                "  FROM PS_SPECIAL_STORE S, " & _
                                "       (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                "       UNION ALL " & _
                                "       SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D " & _
                                " WHERE S.STF_GCODE = D.GCODE " & _
                                " ORDER BY STF_CODE ASC "

    Dim sqlStr2 As String = "SELECT STF_TYPE, TYPE_NAME FROM PS_SPECIAL_STORE_TYPE ORDER BY STF_TYPE ASC"

    ' 4. Set All Control to default status.
    Private Sub clearData()
        tbxSTF_NAME.Text = ""
        tbxSTF_TYPE.EditValue = Nothing
        tbxSTF_GCODE.Text = ""
        TbxSTF_GName.Text = ""

        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False
    End Sub

    ' 5. Load Data To Fillter by key.
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcom As SqlCommand = sqlconn.CreateCommand

            ' The store is joined to departments and subcontracts combined, so a store whose
            ' STF_GCODE is in neither table returns no row and is shown as new; style 103 makes
            ' UPDATE_DATE text in dd/mm/yyyy form.
            sqlcom.CommandText = " SELECT S.STF_CODE, S.STF_NAME, S.STF_TYPE, S.STF_GCODE, D.GNAME STF_GNAME, S.USER_ID, CONVERT(VARCHAR(10), S.UPDATE_DATE, 103) UPDATE_DATE, S.CANCEL_FLAG " & _
                                    "  FROM PS_SPECIAL_STORE S, " & _
                                    "       (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                    "       UNION ALL " & _
                                    "       SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D " & _
                                    " WHERE S.STF_GCODE = D.GCODE " & _
                                    " AND S.[STF_CODE] = @STF_CODE "

            sqlcom.Parameters.AddWithValue("@STF_CODE", TbxSTF_CODE.Text.Trim())
            Dim sqlRead As SqlDataReader = sqlcom.ExecuteReader()

            ' Only the first matching row is read, and finding one switches the form to UPDATE
            ' mode with btnCANCEL shown.
            If sqlRead.Read Then 'Data Matched!
                TbxSTF_CODE.Text = sqlRead("STF_CODE").ToString()
                tbxSTF_NAME.Text = sqlRead("STF_NAME").ToString()
                tbxSTF_TYPE.EditValue = sqlRead("STF_TYPE")
                tbxSTF_GCODE.Text = sqlRead("STF_GCODE").ToString()
                TbxSTF_GName.Text = sqlRead("STF_GNAME").ToString()

                tbxUSER_ID.Text = sqlRead("USER_ID").ToString()
                tbxUPDATE_DATE.Text = sqlRead("UPDATE_DATE").ToString()
                ' A CANCEL_FLAG of "*" marks a cancelled store; any other value, including NULL,
                ' whose ToString is "", counts as active.
                ChkCancelled.Checked = IIf(sqlRead("CANCEL_FLAG").ToString() = "*", True, False)
                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            Else ' No Data
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
            End If
            sqlRead.Close()
        Catch ex As Exception
            ' On failure the message is shown and the controls keep whatever had been set before
            ' the error.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' 6. Load Data To Grid Control.
    Private Sub LoadTable()
        Try
            Dim oda As New SqlDataAdapter
            oda.SelectCommand = sqlconn.CreateCommand

            ' The test (type = @stf_type or @stf_type = '') makes an empty type mean no filter:
            ' with no type chosen every store is listed, with type A only type A stores are.
            oda.SelectCommand.CommandText = " SELECT S.STF_CODE, S.STF_NAME, S.STF_TYPE, S.STF_GCODE, D.GNAME STF_GNAME, S.USER_ID, CONVERT(VARCHAR(10), S.UPDATE_DATE, 103) UPDATE_DATE, S.CANCEL_FLAG " & _
                          "  FROM PS_SPECIAL_STORE S, " & _
                          "       (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                          "       UNION ALL " & _
                          "       SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D " & _
                          " WHERE S.STF_GCODE = D.GCODE and (s.stf_type = @stf_type or @stf_type = '') " & _
                          " ORDER BY STF_CODE ASC "


            ' A type box with no value is sent as "" so the query's empty-string branch returns
            ' all rows.
            oda.SelectCommand.Parameters.AddWithValue("@stf_type", IIf(tbxSTF_TYPE.EditValue Is Nothing, "", tbxSTF_TYPE.EditValue))

            ' The dataset is cleared before Fill so refreshed rows replace the old ones rather
            ' than being appended; Fill opens and closes the closed connection itself, which is
            ' why no Open or Close appears here.
            DataSet1.Clear()
            oda.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the largest numeric value of the column over rows not marked Deleted, or 0 for an
    ''' empty table; Val reads only a leading number, so "12A" counts as 12 and "X" as 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim rw As DataRow
        Dim maxN As Integer = 0
        For Each rw In DT.Rows
            If rw.RowState <> DataRowState.Deleted Then
                If maxN < Val(rw(ItemColName)) Then maxN = Val(rw(ItemColName))
            End If
        Next
        Return maxN
    End Function

    ''' <summary>
    ''' Numbers follow each row's position in the table, so a Deleted row still uses up a number:
    ''' live, deleted, live rows receive 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim n As Integer
        For n = 0 To DT.Rows.Count - 1
            If DT.Rows(n).RowState <> DataRowState.Deleted Then
                DT.Rows(n).Item(ItemColName) = n + 1
            End If
        Next
    End Sub

    ' 8. Validate empty key Field.
    Private Function ValidateSave() As Boolean
        ' Checks run in order code, name, type, group code and stop at the first empty one,
        ' focusing that control so the user lands on the field to fill.
        If TbxSTF_CODE.Text.Trim() = "" Then
            msgErr("กรุณากรอกรหัสทะเบียน")
            TbxSTF_CODE.Focus()
            Return False
        End If

        If tbxSTF_NAME.Text.Trim() = "" Then
            msgErr("กรุณากรอกชื่อทะเบียน")
            tbxSTF_NAME.Focus()
            Return False
        End If

        If tbxSTF_TYPE.EditValue Is Nothing Then
            msgErr("กรุณากรอกประเภททะเบียน")
            tbxSTF_TYPE.Focus()
            Return False
        End If

        If tbxSTF_GCODE.Text.Trim() = "" Then
            msgErr("กรุณากรอกหน่วยงาน")
            tbxSTF_GCODE.Focus()
            Return False
        End If

        Return True
    End Function

    ' 9. Execute Save, Update Data.
    Private Sub SaveData()
        ' One stored procedure serves both ADD and UPDATE, since BtnSave_Click calls this whatever
        ' the caption; the transaction is committed only after ExecuteNonQuery returns without
        ' error.
        Try
            sqlconn.Open()
            Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
            sqlcmd.Transaction = sqlTrans
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF01_PROC001]"

            sqlcmd.Parameters.AddWithValue("@P_STF_CODE", TbxSTF_CODE.Text.Trim())
            ' Empty text is sent as DBNull for name and group code, and a missing type likewise.
            sqlcmd.Parameters.AddWithValue("@P_STF_NAME", IIf(tbxSTF_NAME.Text.Trim() = "", DBNull.Value, tbxSTF_NAME.Text.Trim()))
            sqlcmd.Parameters.AddWithValue("@P_STF_TYPE", IIf(tbxSTF_TYPE.EditValue Is Nothing, DBNull.Value, tbxSTF_TYPE.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_STF_GCODE", IIf(tbxSTF_GCODE.Text.Trim() = "", DBNull.Value, tbxSTF_GCODE.Text.Trim()))
            ' LoginUser is passed so the procedure can record who made the change, which
            ' LoadDetail later shows as USER_ID.
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            sqlTrans.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' 10. Delete Data.
    Private Sub DeleteData()
        ' Sends only the code and user; what happens to the row is decided by the procedure, and
        ' the form learns the outcome through the LoadTable and LoadDetail calls that follow.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF01_PROC002]"

            sqlcmd.Parameters.AddWithValue("@P_STF_CODE", TbxSTF_CODE.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' 11. ReUse Data.
    Private Sub ReUseData()
        ' Same shape as DeleteData but calls the re-use procedure, reached when btnCANCEL reads
        ' RE-USE.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF01_PROC003]"

            sqlcmd.Parameters.AddWithValue("@P_STF_CODE", TbxSTF_CODE.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Reacts only while the grid itself has focus, so clicks arriving when focus is elsewhere
        ' do not overwrite the panel.
        If Not GridControl1.IsFocused Then Exit Sub

        If DataTable1.Rows.Count > 0 Then
            TbxSTF_CODE.Text = GridView1.GetFocusedRowCellValue("STF_CODE").ToString
            tbxSTF_NAME.Text = GridView1.GetFocusedRowCellValue("STF_NAME").ToString
            ' The type is set from ToString, so the lookup receives the type code as text,
            ' matching the STF_TYPE value member.
            tbxSTF_TYPE.EditValue = GridView1.GetFocusedRowCellValue("STF_TYPE").ToString
            tbxSTF_GCODE.Text = GridView1.GetFocusedRowCellValue("STF_GCODE").ToString
            TbxSTF_GName.Text = GridView1.GetFocusedRowCellValue("STF_GNAME").ToString

            tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
            ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)
            btnSAVE.Text = "UPDATE"
            If ChkCancelled.Checked Then
                btnCANCEL.Text = "RE-USE"
            Else
                btnCANCEL.Text = "DELETE"
            End If
            btnCANCEL.Visible = True
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Focus changes made while the grid lacks focus, such as during a refill, are ignored, as
        ' is the invalid handle given when no row is focused, so the panel only follows rows the
        ' user moves to.
        If Not GridControl1.IsFocused OrElse e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub

        TbxSTF_CODE.Text = GridView1.GetFocusedRowCellValue("STF_CODE").ToString
        tbxSTF_NAME.Text = GridView1.GetFocusedRowCellValue("STF_NAME").ToString
        tbxSTF_TYPE.EditValue = GridView1.GetFocusedRowCellValue("STF_TYPE").ToString
        tbxSTF_GCODE.Text = GridView1.GetFocusedRowCellValue("STF_GCODE").ToString
        TbxSTF_GName.Text = GridView1.GetFocusedRowCellValue("STF_GNAME").ToString

        tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
        tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
        ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)
        btnSAVE.Text = "UPDATE"
        If ChkCancelled.Checked Then
            btnCANCEL.Text = "RE-USE"
        Else
            btnCANCEL.Text = "DELETE"
        End If
        btnCANCEL.Visible = True
    End Sub

    Private Sub STF01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the mnuSTF01 item of mainMenu once this form closes.
        mainMenu.mnuSTF01.Enabled = True
    End Sub

    Private Sub STF01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must come first, since every later step here opens sqlconn.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()

        ' Hands the code box the shared connection along with the key column, column list and
        ' table it works with.
        TbxSTF_CODE.InitControl(sqlconn, "STF_CODE", "STF_CODE, STF_NAME", "PS_SPECIAL_STORE")

        clearData()
        TbxSTF_CODE.Text = ""
        ' Runs while the type box is still empty after clearData, so the first grid shows every
        ' store.
        LoadTable()

        'load data to tbxSTF_TYPE
        Try
            Dim odaType As New SqlDataAdapter
            odaType.SelectCommand = sqlconn.CreateCommand
            odaType.SelectCommand.CommandText = "SELECT STF_TYPE, TYPE_NAME FROM PS_SPECIAL_STORE_TYPE ORDER BY STF_TYPE ASC"

            Dim ds As New DataTable
            odaType.Fill(ds)

            tbxSTF_TYPE.Properties.DataSource = ds
            tbxSTF_TYPE.Properties.DisplayMember = "STF_TYPE"
            ' Display and value are both STF_TYPE, so EditValue holds the type code that LoadTable
            ' filters on and SaveData sends.
            tbxSTF_TYPE.Properties.ValueMember = "STF_TYPE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            ' After saving, the grid is refreshed and the record reloaded so a newly added code
            ' switches the form to UPDATE mode.
            SaveData()
            LoadTable()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxSTF_CODE.Text = ""
        LoadTable()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The caption chooses the action: RE-USE runs at once, anything else is treated as delete
        ' and needs a Yes.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadTable()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' TbxSTF_CODE is kept by clearData, so LoadDetail reloads the same code and shows
                ' whatever state the procedure left.
                clearData()
                LoadTable()
                LoadDetail()
            End If

        End If
    End Sub

    Private Sub TbxSTF_CODE_KeyChange(ByVal key As String) Handles TbxSTF_CODE.KeyChange
        ' Stale values from the previous code are cleared before any check, so an empty or too
        ' long code leaves an empty panel.
        clearData()
        If TbxSTF_CODE.Text.Trim() = "" Then Exit Sub

        ' The length test uses the untrimmed text; an 11-character code shows the limit message
        ' and regains focus instead of loading.
        If TbxSTF_CODE.Text.Length > 10 Then
            MessageBox.Show("กรอกได้ไม่เกิน 10 ตัวอักษร")
            TbxSTF_CODE.Focus()
        Else
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as TbxSTF_CODE_KeyChange, run again when focus leaves the code box.
    ''' </summary>
    Private Sub TbxSTF_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSTF_CODE.Leave
        clearData()
        If TbxSTF_CODE.Text.Trim() = "" Then Exit Sub

        If TbxSTF_CODE.Text.Length > 10 Then
            MessageBox.Show("กรอกได้ไม่เกิน 10 ตัวอักษร")
            TbxSTF_CODE.Focus()
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub tbxSTF_GCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxSTF_GCODE.Leave
        ' Starts False and becomes True only when an uncancelled match is found in either table.
        Dim check As Boolean

        If tbxSTF_GCODE.Text = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcom2 As SqlCommand = sqlconn.CreateCommand
            sqlcom2.CommandText = "SELECT [GCODE], [GNAME], CANCEL_FLAG FROM PS_DEPARTMENT WHERE [GCODE] = @GCODE"
            sqlcom2.Parameters.AddWithValue("@GCODE", tbxSTF_GCODE.Text.Trim())
            Dim sqlRead2 As SqlDataReader = sqlcom2.ExecuteReader()

            If (sqlRead2.Read()) Then
                ' A match is accepted only with an empty CANCEL_FLAG; a cancelled department shows
                ' its message but leaves check False, so the subcontract table is still searched.
                If sqlRead2("CANCEL_FLAG").ToString() = "" Then
                    tbxSTF_GCODE.Text = sqlRead2("GCODE").ToString()
                    TbxSTF_GName.Text = sqlRead2("GNAME").ToString()
                    check = True
                Else
                    MessageBox.Show("รหัสหน่วยงานนี้ ยกเลิกแล้ว")
                End If
            Else
                check = False
            End If
            sqlRead2.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        ' The subcontract lookup runs only when departments gave no accepted match.
        If check <> True Then
            Try
                sqlconn.Open()

                Dim sqlcom2 As SqlCommand = sqlconn.CreateCommand
                sqlcom2.CommandText = "SELECT [GCODE], [GNAME], CANCEL_FLAG FROM PS_SUBCONTRACT WHERE [GCODE] = @GCODE"
                sqlcom2.Parameters.AddWithValue("@GCODE", tbxSTF_GCODE.Text.Trim())
                Dim sqlRead2 As SqlDataReader = sqlcom2.ExecuteReader()

                If (sqlRead2.Read()) Then
                    If sqlRead2("CANCEL_FLAG").ToString() = "" Then
                        tbxSTF_GCODE.Text = sqlRead2("GCODE").ToString()
                        TbxSTF_GName.Text = sqlRead2("GNAME").ToString()
                        check = True
                    Else
                        MessageBox.Show("รหัสหน่วยงานนี้ ยกเลิกแล้ว")
                    End If
                Else
                    check = False
                End If
                sqlRead2.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If


        ' Reached with no accepted match: a department found cancelled and absent from
        ' subcontracts shows both the cancelled and the invalid message, then both group fields
        ' are emptied.
        If check <> True Then
            MessageBox.Show("กรอกรหัสหน่วยงาน ไม่ถูกต้อง")
            tbxSTF_GCODE.Text = ""
            TbxSTF_GName.Text = ""
        End If
    End Sub
End Class
