' Maintains the ledger account code table in a form: a grid lists every row, and text boxes edit
' one row keyed by the account type code. A shared SqlConn is opened and closed inside each
' database method, so those methods run one at a time and leave the connection closed. Picking a
' grid row or typing a code fills the boxes and sets the buttons. A CANCEL_FLAG of "*" marks a
' cancelled row; it turns the second button into RE-USE instead of DELETE. After each add, update,
' delete or re-use, the form reloads the grid and then the detail.
Imports System.Math
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient

Public Class STD00

    ''' <summary>
    ''' Resets the fields and buttons to the ADD state but leaves TbxACType alone, so callers can
    ''' clear the details and then look the same code up again.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxACName.Text = ""
        Me.ChkCancelled.Checked = False
        Me.tbxUSERID.Text = ""
        Me.tbxUPDATEDATE.Text = ""

        Me.btnSAVE.Text = "ADD"

        Me.btnCANCEL.Visible = False
    End Sub
    ''' <summary>
    ''' Looks up the code typed in TbxACType; if found, it fills the boxes and switches to UPDATE
    ''' mode, otherwise it stays in ADD mode and keeps whatever the boxes hold.
    ''' </summary>
    Private Sub LoadDetail()
        Dim Cmd As SqlCommand
        Dim Reader As SqlDataReader
        Try
            SqlConn.Open()
            Cmd = SqlConn.CreateCommand()
            ' Style 103 turns the date into day/month/year text, so tbxUPDATEDATE shows text
            ' rather than a date value.
            Cmd.CommandText = " SELECT [ACTYPE], [ACNAME], USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG " & _
                                "FROM [PS_ACCCODE_LEDGER] " & _
                                " WHERE [ACTYPE] = @ACTYPE " & _
                                "ORDER BY [ACTYPE] "
            Cmd.Parameters.AddWithValue("@ACTYPE", Me.TbxACType.Text.Trim())
            Reader = Cmd.ExecuteReader()
            ' Only the first matching row is read; the code box is overwritten with the stored
            ' value, trimmed as it was for the query.
            If Reader.Read Then
                Me.TbxACType.Text = Reader.Item("ACTYPE").ToString()
                Me.TbxACName.Text = Reader.Item("ACNAME").ToString()
                Me.tbxUSERID.Text = Reader.Item("USER_ID").ToString()
                Me.tbxUPDATEDATE.Text = Reader.Item("UPDATE_DATE").ToString()
                Me.ChkCancelled.Checked = IIf(Reader.Item("CANCEL_FLAG").ToString() = "*", True, False)

                Me.btnSAVE.Text = "UPDATE"

                If Me.ChkCancelled.Checked Then
                    Me.btnCANCEL.Text = "RE-USE"
                Else
                    Me.btnCANCEL.Text = "DELETE"
                End If
                Me.btnCANCEL.Visible = True
            Else
                Me.btnSAVE.Text = "ADD"
                Me.btnCANCEL.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Refills DataTable1 behind the grid with every ledger row, including cancelled ones; the
    ''' adapter opens and closes SqlConn by itself when it is closed.
    ''' </summary>
    Private Sub LoadTable()
        Dim DA As SqlDataAdapter
        Try
            DA = New SqlDataAdapter

            DA.SelectCommand = SqlConn.CreateCommand
            DA.SelectCommand.CommandText = " SELECT [ACTYPE], [ACNAME], USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG " & _
                                            " FROM [PS_ACCCODE_LEDGER] " & _
                                            " ORDER BY [ACTYPE] ASC"
            ' Clearing first stops Fill from adding a second copy of the rows on each reload.
            DataSet1.Clear()
            DA.Fill(Me.DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the largest number in the column, skipping deleted rows; Val reads "3", "10" and "x"
    ''' as 3, 10 and 0, so the result is 10. It starts at 0, so an empty table or a table of only
    ''' negatives gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim DR As DataRow
        FindMaxItem = 0
        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If FindMaxItem < Val(DR.Item(ItemColName)) Then
                    FindMaxItem = CInt(Val(DR.Item(ItemColName)))
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Numbers rows by their position, not by a count of live rows, so deleted rows leave gaps:
    ''' with rows A, deleted, C, A gets 1 and C gets 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                DT.Rows(I).Item(ItemColName) = I + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Trims the code before checking it but not the name, so a name of only spaces passes here and
    ''' is sent as NULL by SaveData.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If Me.TbxACType.Text.Trim() = "" Then
            MsgBox("กรุณากรอก [รหัสบัญชีแยกประเภท] ก่อนกดปุ่ม Save")
            Me.TbxACType.Focus()
            Return False
        ElseIf Me.TbxACName.Text = "" Then
            MsgBox("กรุณากรอก  [ชื่อบัญชีแยกประเภท] ก่อนกดปุ่ม Save")
            Me.TbxACName.Focus()
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Returns "U" when the code exists, "A" when it does not, and "" if the query throws; SaveData
    ''' treats "" as a reason to stop.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim Cmd As SqlCommand
        Dim Reader As SqlDataReader
        Dim RT As String = ""
        Try
            SqlConn.Open()
            Cmd = SqlConn.CreateCommand()
            Cmd.CommandText = " SELECT [ACTYPE], [ACNAME] " & _
                                " FROM [PS_ACCCODE_LEDGER] " & _
                                " WHERE [ACTYPE] = @ACTYPE "
            Cmd.Parameters.AddWithValue("@ACTYPE", Me.TbxACType.Text.Trim())
            Reader = Cmd.ExecuteReader()
            If Reader.Read Then
                RT = "U"
            Else
                RT = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        Return RT
    End Function
    ''' <summary>
    ''' Sends the add-or-update choice from ISDATAEXIST to a stored procedure, with the login user
    ''' stamped on the row.
    ''' </summary>
    Private Sub SaveData()
        Dim PACTION As String
        Dim Cmd As SqlCommand
        Dim Transaction As SqlTransaction
        PACTION = ISDATAEXIST()
        ' ISDATAEXIST closes SqlConn in its Finally block, so the connection can be opened again
        ' just below.
        If PACTION = "" Then Exit Sub
        Try
            SqlConn.Open()
            Transaction = SqlConn.BeginTransaction()
            Cmd = SqlConn.CreateCommand()
            Cmd.Transaction = Transaction
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[STD00_PROC001]"
            Cmd.Parameters.AddWithValue("@p_ACTION", PACTION)
            Cmd.Parameters.AddWithValue("@p_actype", Me.TbxACType.Text.Trim())
            Cmd.Parameters.AddWithValue("@p_acname", IIf(Me.TbxACName.Text.Trim() = "", DBNull.Value, Me.TbxACName.Text.Trim()))
            Cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            Cmd.ExecuteNonQuery()
            ' Commit is reached only when the procedure call did not throw, so the message below
            ' means the write was committed.
            Transaction.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs without a transaction; which rows change is left to the stored procedure.
    ''' </summary>
    Private Sub DeleteData()
        Dim Cmd As SqlCommand
        Try
            SqlConn.Open()
            Cmd = SqlConn.CreateCommand()
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[STD00_PROC002]"
            Cmd.Parameters.AddWithValue("@p_actype", Me.TbxACType.Text.Trim())
            Cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            Cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub
    Private Sub ReUseData()
        Dim Cmd As SqlCommand
        Try
            SqlConn.Open()
            Cmd = SqlConn.CreateCommand()
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[STD00_PROC003]"
            Cmd.Parameters.AddWithValue("@p_actype", Me.TbxACType.Text.Trim())
            Cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            Cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the focused grid row into the boxes without a database trip. The focus check skips
    ''' clicks that arrive while the grid itself lacks focus.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If Me.GridControl1.IsFocused = False Then Exit Sub
        If DataTable1.Rows.Count <= 0 Then Exit Sub
        With Me.GridView1
            Me.TbxACType.Text = .GetFocusedRowCellValue("ACTYPE").ToString()
            Me.TbxACName.Text = .GetFocusedRowCellValue("ACNAME").ToString()
            Me.tbxUSERID.Text = .GetFocusedRowCellValue("USER_ID").ToString()
            Me.tbxUPDATEDATE.Text = .GetFocusedRowCellValue("UPDATE_DATE").ToString()
            Me.ChkCancelled.Checked = IIf(.GetFocusedRowCellValue("CANCEL_FLAG").ToString() = "*", True, False)

            Me.btnSAVE.Text = "UPDATE"
            If Me.ChkCancelled.Checked Then
                Me.btnCANCEL.Text = "RE-USE"
            Else
                Me.btnCANCEL.Text = "DELETE"
            End If

            Me.btnCANCEL.Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Same copy as the click handler; the focus check also skips focus changes that happen while
    ''' the grid lacks focus, such as those during LoadTable, so they do not overwrite the boxes.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Me.GridControl1.IsFocused = False Then Exit Sub
        ' A refilled or empty grid can report an invalid handle, and reading its cells would fail.
        If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub

        With Me.GridView1
            Me.TbxACType.Text = .GetFocusedRowCellValue("ACTYPE").ToString()
            Me.TbxACName.Text = .GetFocusedRowCellValue("ACNAME").ToString()
            Me.tbxUSERID.Text = .GetFocusedRowCellValue("USER_ID").ToString()
            Me.tbxUPDATEDATE.Text = .GetFocusedRowCellValue("UPDATE_DATE").ToString()
            Me.ChkCancelled.Checked = IIf(.GetFocusedRowCellValue("CANCEL_FLAG").ToString() = "*", True, False)

            Me.btnSAVE.Text = "UPDATE"
            If Me.ChkCancelled.Checked Then
                Me.btnCANCEL.Text = "RE-USE"
            Else
                Me.btnCANCEL.Text = "DELETE"
            End If

            Me.btnCANCEL.Visible = True
        End With
    End Sub

    Private Sub STD00_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuSTD00.Enabled = True
    End Sub

    Private Sub STD00_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before InitControl receives SqlConn and before
        ' LoadTable uses it.
        SqlConn.ConnectionString = Configuration.GetAccSqlConnString()

        Me.TbxACType.InitControl(SqlConn, "ACTYPE", "ACTYPE, ACNAME", "PS_ACCCODE_LEDGER")

        ClearControl()

        LoadTable()
    End Sub
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = True Then
            SaveData()
            ' The grid reloads first and LoadDetail then reads the stored user and date back into
            ' the boxes.
            Me.LoadTable()
            Me.LoadDetail()
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Me.ClearControl()
        ' ClearControl keeps the code, so it is blanked separately here.
        Me.TbxACType.Text = ""
    End Sub
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The mode comes from the button caption, which LoadDetail and the grid handlers set from
        ' the cancel flag.
        If Me.btnCANCEL.Text = "RE-USE" Then
            Me.ReUseData()
            Me.LoadTable()
            Me.LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                Me.DeleteData()
                ' The code box survives ClearControl, so LoadDetail re-reads the same code: a row
                ' still there shows with its new state, and a missing row leaves the form in ADD
                ' mode.
                Me.ClearControl()
                Me.LoadTable()
                Me.LoadDetail()
            End If
        End If

    End Sub

    Private Sub TbxACType_KeyChange(ByVal key As String) Handles TbxACType.KeyChange
        ' Clearing first means a code with no row leaves the boxes empty instead of showing the
        ' previous account.
        Me.ClearControl()
        If Me.TbxACType.Text.Trim() = "" Then Exit Sub
        Me.LoadDetail()
    End Sub

    Private Sub TbxACType_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACType.Leave
        ' Same reset and lookup as KeyChange, run when focus leaves the code box.
        Me.ClearControl()
        If Me.TbxACType.Text.Trim() = "" Then Exit Sub
        Me.LoadDetail()
    End Sub
End Class
