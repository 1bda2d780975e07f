' Maintains PS_SUBCONTRACT records (PCODE, PNAME, GCODE, GNAME and a cancel flag) through a form
' that has a DevExpress grid listing every row and text boxes for one row. A row reaches the boxes
' either from the database, when a code is typed in or the PCODE box loses focus, or from the
' grid, when a row is clicked or focused. Loading a row switches the save button to UPDATE and
' sets the second button to DELETE or RE-USE, depending on the flag. Save, delete and re-use each
' call a stored procedure and then reload the grid and the detail. All of them go through one
' connection field whose connection string is set only in the Load handler, so that handler must
' run before any query.
Imports System.Data.SqlClient

Public Class STD08
    ''' <summary>
    ''' Shared by every query method; each one opens it and closes it in Finally, so these calls
    ''' must not nest, or Open would run on a connection that is already open.
    ''' </summary>
    Dim sqlconn As New SqlConnection()
    ''' <summary>
    ''' Grid query for all rows, ordered by PCODE. Style 103 turns UPDATE_TIME into dd/mm/yyyy text,
    ''' so the grid and the date box hold a string rather than a date.
    ''' </summary>
    Dim sqlStr As String = "SELECT PCODE, PNAME, GCODE, GNAME, CANCEL_FLAG, [USER_ID], CONVERT(VARCHAR(10), UPDATE_TIME, 103) [UPDATE_TIME] FROM PS_SUBCONTRACT ORDER BY PCODE ASC"

    ''' <summary>
    ''' Resets the detail to the ADD state but leaves TbxPCODE alone, because the key handlers call
    ''' this before looking up the code just typed. Callers that want a blank code clear it
    ''' themselves.
    ''' </summary>
    Private Sub clearData()

        tbxPNAME.Text = ""
        tbxGCODE.Text = ""
        tbxGNAME.Text = ""

        ChkCancelled.Checked = False

        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

        btnSAVE.Text = "ADD"
        btnCancel.Visible = False
    End Sub

    ''' <summary>
    ''' Reads the single row whose PCODE equals the trimmed box text. If no row is found, the save
    ''' button stays ADD, so the next save sends a code that is not yet stored.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = " SELECT PCODE, PNAME, GCODE, GNAME, CANCEL_FLAG, [USER_ID], CONVERT(VARCHAR(10), UPDATE_TIME, 103) [UPDATE_TIME] " & _
                                  "FROM PS_SUBCONTRACT " & _
                                  " WHERE [PCODE] = @PCODE " & _
                                  " "

            sqlComm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)

            Dim sqlReader As SqlDataReader = sqlComm.ExecuteReader()

            If sqlReader.Read Then

                ' Replaces the typed text with the code as stored.
                TbxPCODE.Text = sqlReader("PCODE").ToString
                tbxPNAME.Text = sqlReader("PNAME").ToString
                tbxGCODE.Text = sqlReader("GCODE").ToString
                tbxGNAME.Text = sqlReader("GNAME").ToString
                tbxUSER_ID.Text = sqlReader("USER_ID").ToString
                tbxUPDATE_DATE.Text = sqlReader("UPDATE_TIME").ToString

                ' Any value other than "*", including NULL (which ToString turns into ""), counts
                ' as not cancelled.
                ChkCancelled.Checked = IIf(sqlReader("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"

                If ChkCancelled.Checked Then
                    btnCancel.Text = "RE-USE"
                Else
                    btnCancel.Text = "DELETE"
                End If

                btnCancel.Visible = True
            Else
                btnSAVE.Text = "ADD"
                btnCancel.Visible = False
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fill opens and closes the shared connection itself when it finds it closed. Clearing
    ''' DataSet1 first empties its tables, so the refill does not add to rows from earlier loads.
    ''' </summary>
    Private Sub LoadTable()
        Try

            Dim sqlDa As New SqlDataAdapter()
            sqlDa.SelectCommand = sqlconn.CreateCommand
            sqlDa.SelectCommand.CommandText = sqlStr

            DataSet1.Clear()
            sqlDa.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the largest value in the column among rows that are not deleted, starting from 0, so
    ''' an empty table gives 0. Val reads leading digits, so "12A" counts as 12 and "AB" counts as
    ''' 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim DR As DataRow
        Dim out As Integer = 0

        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If out < Val(DR(ItemColName)) Then
                    out = Val(DR(ItemColName))
                End If
            End If
        Next

        Return out
    End Function

    ''' <summary>
    ''' Numbers rows by position from 1. Deleted rows keep their position, so live, deleted, live
    ''' rows become 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For r As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(r).RowState <> DataRowState.Deleted Then
                DT.Rows(r).Item(ItemColName) = r + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Checks PCODE, PNAME, GCODE and GNAME in that order. The first blank one shows a message,
    ''' takes focus and stops the check, so one click gives at most one message.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอก PCODE")
            TbxPCODE.Focus()
            Return False
        End If

        If tbxPNAME.Text.Trim = "" Then
            msgErr("กรุณากรอก PNAME")
            tbxPNAME.Focus()
            Return False
        End If
        If tbxGCODE.Text.Trim = "" Then
            msgErr("กรุณากรอก GCODE")
            tbxGCODE.Focus()
            Return False
        End If
        If tbxGNAME.Text.Trim = "" Then
            msgErr("กรุณากรอก GNAME")
            tbxGNAME.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' The same parameters go to STD08_PROC001 for both ADD and UPDATE, so the procedure decides
    ''' between insert and update. Blank boxes are sent as DBNull, and an unchecked box sends NULL
    ''' rather than "*", which LoadDetail reads back as not cancelled.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction()

            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.Transaction = sqlTran
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD08_PROC001]"
            sqlComm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@PNAME", IIf(tbxPNAME.Text.Trim = "", DBNull.Value, tbxPNAME.Text.Trim))
            sqlComm.Parameters.AddWithValue("@GCODE", IIf(tbxGCODE.Text.Trim = "", DBNull.Value, tbxGCODE.Text.Trim))
            sqlComm.Parameters.AddWithValue("@GNAME", IIf(tbxGNAME.Text.Trim = "", DBNull.Value, tbxGNAME.Text.Trim))
            sqlComm.Parameters.AddWithValue("@CANCEL_FLAG", IIf(ChkCancelled.Checked = False, DBNull.Value, "*"))
            ' Stores the logged-in user as the editor of the row.
            sqlComm.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

            sqlComm.ExecuteNonQuery()

            ' Commit runs only after the procedure returns; an exception skips it and goes
            ' straight to the message box.
            sqlTran.Commit()

            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub DeleteData()
        Try

            sqlconn.Open()

            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD08_PROC002]"
            sqlComm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlComm.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs STD08_PROC003 with the same parameters as delete. The LoadDetail that follows shows
    ''' whether the flag was cleared, which turns the button back to DELETE.
    ''' </summary>
    Private Sub ReUseData()
        Try

            sqlconn.Open()

            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD08_PROC003]"
            sqlComm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlComm.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the boxes without querying, so the values are those from
    ''' the last LoadTable. The Rows.Count test stops cells from being read when the grid is empty.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then

                TbxPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGCODE.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGNAME.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString
                tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
                tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_TIME").ToString

                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"

                If ChkCancelled.Checked Then
                    btnCancel.Text = "RE-USE"
                Else
                    btnCancel.Text = "DELETE"
                End If

                btnCancel.Visible = True


            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as the click handler but runs when focus moves, such as by arrow keys. The
    ''' IsFocused test ignores focus changes caused by code, such as a refill, while the grid is not
    ''' focused.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            ' Field values are only read when a row is focused.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then

                TbxPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString
                tbxPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                tbxGCODE.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGNAME.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString
                tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
                tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_TIME").ToString

                ChkCancelled.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"

                If ChkCancelled.Checked Then
                    btnCancel.Text = "RE-USE"
                Else
                    btnCancel.Text = "DELETE"
                End If

                btnCancel.Visible = True


            End If
        End If
    End Sub

    Private Sub STD08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu's entry for this form so it can be opened again.
        mainMenu.mnuSTD08.Enabled = True
    End Sub

    Private Sub STD08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must come before InitControl receives the connection and before LoadTable runs.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        TbxPCODE.InitControl(sqlconn, "PCODE", "PCODE, PNAME", "PS_SUBCONTRACT")
        clearData()

        TbxPCODE.Text = ""
        LoadTable()

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Nothing is sent if validation fails. After a save, reloading both views turns a newly
        ' added code's ADD into UPDATE.
        If ValidateSave() Then
            SaveData()
            LoadTable()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxPCODE.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' The button text selects the action. RE-USE runs without asking; DELETE asks first.
        If btnCancel.Text = "RE-USE" Then

            ReUseData()
            LoadTable()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' clearData resets the buttons, then LoadDetail re-reads the code still in the
                ' box. If the procedure only flags the row, the buttons come back as UPDATE and
                ' RE-USE.
                clearData()
                LoadTable()
                LoadDetail()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Clears the detail, then skips an empty code. A code longer than five characters is rejected
    ''' before any query; the test counts untrimmed text, so "ABCDE " is six characters and is
    ''' rejected.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        clearData()
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxPCODE.Text.Length > 5 Then
            msgErr("กรุณากรอก PCODE ไม่เกิน 5 ตัวอักษร")
            Exit Sub
        End If

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Uses the same steps as KeyChange, so tabbing away from the box also refreshes the detail.
    ''' </summary>
    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        clearData()
        If TbxPCODE.Text.Trim = "" Then
            Exit Sub
        End If

        If TbxPCODE.Text.Length > 5 Then
            msgErr("กรุณากรอก PCODE ไม่เกิน 5 ตัวอักษร")
            Exit Sub
        End If

        LoadDetail()
    End Sub

End Class
