' Maintains the PS_SPECIAL_STORE_TYPE table through a grid of all rows and a detail panel keyed by
' the code in TbxType. LoadTable fills DataTable1 for the grid. Picking a grid row, or entering or
' leaving a code, fills the detail boxes. The save and cancel buttons run stored procedures and
' then reload both grid and detail. One SqlConnection is shared and is opened and closed around
' each call. The captions of btnSAVE and btnCANCEL act as mode flags, and btnCANCEL_Click picks
' its action from the caption.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Public Class STF02
    Inherits System.Windows.Forms.Form
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' Grid query; style 103 formats UPDATE_DATE as dd/mm/yyyy text, and rows are sorted by code.
    ''' </summary>
    Private sqlStr As String = "SELECT STF_TYPE, TYPE_NAME, USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG FROM PS_SPECIAL_STORE_TYPE ORDER BY STF_TYPE ASC"

#Region "Clear Data"
    ''' <summary>
    ''' Puts the detail panel into ADD mode but keeps TbxType, so the key handlers can clear the
    ''' other boxes and then look up the code still typed there.
    ''' </summary>
    Private Sub clearData()
        tbxTYPE_NAME.Text = ""
        ChkCancelled.Checked = False
        tbxUSERID.Text = ""
        tbxUPDATEDATE.Text = ""

        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False
    End Sub
#End Region

#Region "LOAD Detail"
    ''' <summary>
    ''' Looks up the trimmed code. A match fills the boxes and switches to update mode, with the
    ''' cancel caption set by the row's flag. No match switches to ADD mode. The shared connection
    ''' is opened here and closed in Finally, so it must be closed on entry.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT STF_TYPE, TYPE_NAME, USER_ID, CONVERT(VARCHAR(10), UPDATE_DATE, 103) UPDATE_DATE, CANCEL_FLAG FROM PS_SPECIAL_STORE_TYPE " & _
                                    " WHERE [STF_TYPE] = @STF_TYPE  "
            sqlcmd.Parameters.AddWithValue("@STF_TYPE", TbxType.Text.Trim)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader
            If dr.Read = True Then
                ' Writes back the stored code, replacing the text the user typed with the
                ' database's form of it.
                TbxType.Text = dr("STF_TYPE").ToString
                tbxTYPE_NAME.Text = dr("TYPE_NAME").ToString
                tbxUSERID.Text = dr("USER_ID").ToString
                tbxUPDATEDATE.Text = dr("UPDATE_DATE").ToString
                ' Only the value "*" counts as cancelled; any other value, including NULL (which
                ' ToString turns into ""), shows the row as active.
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            Else
                ' Only the captions are reset here; whatever is already in the boxes stays as it
                ' was.
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "Load Table"
    ''' <summary>
    ''' SqlDataAdapter.Fill opens the closed connection itself and closes it again, so no Open call
    ''' is needed here.
    ''' </summary>
    Private Sub LoadTable()
        Try
            Dim SqlDa As New SqlDataAdapter
            SqlDa.SelectCommand = sqlconn.CreateCommand
            SqlDa.SelectCommand.CommandText = sqlStr
            ' Clearing the whole data set first stops a refill from adding rows on top of those
            ' already loaded.
            DataSet1.Clear()
            SqlDa.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Find Max Item"
    ''' <summary>
    ''' Returns the largest numeric value in the column among rows not marked deleted, or 0 for an
    ''' empty table. Val reads the leading number, so "12A" counts as 12.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Ret As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If Ret < Val(DR.Item(ItemColName)) Then Ret = Val(DR.Item(ItemColName))
            End If
        Next
        Return Ret
    End Function
#End Region

#Region "Rearrange Item"
    ''' <summary>
    ''' Renumbers the column as position plus one. A deleted row is skipped but still uses up a
    ''' position, so if rows 0 to 2 have row 0 deleted, the others get 2 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = i + 1
            End If
        Next
    End Sub
#End Region

#Region "Validate Save"
    ''' <summary>
    ''' Checks run in order and stop at the first empty box, which gets focus, so one click shows at
    ''' most one message.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxType.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสประเภท")
            TbxType.Focus()
            Return False
        End If

        If tbxTYPE_NAME.Text.Trim = "" Then
            msgErr("กรุณากรอกชื่อประเภทด้วย")
            tbxTYPE_NAME.Focus()
            Return False
        End If

        Return True
    End Function
#End Region

#Region "Save Data"
    ''' <summary>
    ''' Both adding and updating go through this one procedure call, keyed by the code. The commit
    ''' runs only after the call succeeds; any error is shown as a message.
    ''' </summary>
    Private Sub SaveData()
        Dim tr As SqlTransaction
        Try
            sqlconn.Open()
            tr = sqlconn.BeginTransaction
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Transaction = tr

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF02_PROC001]"

            sqlcmd.Parameters.AddWithValue("@P_STF_TYPE", TbxType.Text.Trim)
            ' A blank name is sent as DBNull.
            sqlcmd.Parameters.AddWithValue("@P_TYPE_NAME", IIf(tbxTYPE_NAME.Text.Trim = "", DBNull.Value, tbxTYPE_NAME.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            tr.Commit()
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "Delete Data"
    ''' <summary>
    ''' Sends the code and user to the delete procedure; no transaction is opened here.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF02_PROC002]"
            sqlcmd.Parameters.AddWithValue("@P_STF_TYPE", TbxType.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "ReUse Data"
    ''' <summary>
    ''' Takes the same two parameters as DeleteData but calls the re-use procedure.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STF02_PROC003]"
            sqlcmd.Parameters.AddWithValue("@P_STF_TYPE", TbxType.Text.Trim)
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

#Region "grid1 Event"
    ''' <summary>
    ''' Catches clicks on the row that is already focused, which FocusedRowChanged does not report.
    ''' It fills the panel the same way that handler does.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused AndAlso DataTable1.Rows.Count > 0 Then
            Me.TbxType.Text = GridView1.GetFocusedRowCellValue("STF_TYPE").ToString
            Me.tbxTYPE_NAME.Text = GridView1.GetFocusedRowCellValue("TYPE_NAME").ToString
            Me.tbxUSERID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            Me.tbxUPDATEDATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString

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

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' The focus test skips focus changes made by code, such as a reload, so only user moves
        ' fill the panel.
        If GridControl1.IsFocused Then
            ' No row is focused, for example when the grid is empty.
            If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub

            Me.TbxType.Text = GridView1.GetFocusedRowCellValue("STF_TYPE").ToString
            Me.tbxTYPE_NAME.Text = GridView1.GetFocusedRowCellValue("TYPE_NAME").ToString
            Me.tbxUSERID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            Me.tbxUPDATEDATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString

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
#End Region

    Private Sub STF02_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main-menu entry again so the form can be reopened.
        My.Forms.mainMenu.mnuSTF02.Enabled = True
    End Sub

    Private Sub STF02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before sqlconn is handed to InitControl and used by
        ' LoadTable.
        sqlconn.ConnectionString = GetAccSqlConnString()

        TbxType.InitControl(sqlconn, "STF_TYPE", "STF_TYPE, TYPE_NAME", "PS_SPECIAL_STORE_TYPE")

        clearData()
        LoadTable()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            LoadTable()
            ' Reading the saved row back sets the captions from the database's state instead of
            ' from the form.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxType.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Re-use needs no confirmation; only delete asks first.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadTable()
            LoadDetail()
            Exit Sub
        End If
        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", _
                MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            clearData()
            LoadTable()
            ' LoadDetail reads the code still in TbxType, so the captions match whatever row
            ' remains after the delete.
            LoadDetail()
        End If
    End Sub

    Private Sub TbxType_KeyChange(ByVal key As String) Handles TbxType.KeyChange
        ' Clears first so that an unknown or empty code leaves the panel blank and in ADD mode.
        clearData()
        If TbxType.Text.Trim = "" Then
            Exit Sub
        Else
            LoadDetail()
        End If
    End Sub

    Private Sub TbxType_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxType.Leave
        ' Runs the same lookup as KeyChange, so leaving the box also refreshes the panel.
        clearData()
        If TbxType.Text.Trim = "" Then
            Exit Sub
        Else
            LoadDetail()
        End If
    End Sub

End Class
