' Maintains rows of the PS_WHCODE table one warehouse code at a time. Changing or leaving the code
' box clears the form and reads the matching row into it, and whether a row is found switches the
' save button between ADD and UPDATE and the cancel button between DELETE and RE-USE. Saving
' validates the fields, asks the database again whether the code exists to choose an action
' letter, and passes it with every field to a stored procedure; delete and re-use call their own
' procedures. All database work shares one connection field that each method opens and closes in
' Finally, so calls must not overlap.
Imports System.Data.SqlClient
Public Class STD10

#Region "Connection"

    ''' <summary>
    ''' Shared by every method; each opens it on entry and closes it in Finally, so it is closed
    ''' between calls. The load handler assigns the connection string again.
    ''' </summary>
    Private sqlconn As New SqlConnection(CStr(Configuration.GetAccSqlConnString()))

#End Region

#Region "Control"

    ''' <summary>
    ''' Resets every detail field but leaves the code box, so callers wanting a blank code clear it
    ''' themselves, as the load and clear handlers do. Button captions are not touched here.
    ''' </summary>
    Private Sub ClearControl()
        tbxWH_Name.Text = ""
        TbxUser1.Text = ""
        TbxUser2.Text = ""
        TbxUser3.Text = ""
        TbxUser4.Text = ""
        TbxUser5.Text = ""
        TbxUser6.Text = ""
        TbxUser7.Text = ""
        TbxUser8.Text = ""
        ChkCancelled.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    ''' <summary>
    ''' Reads the row whose code equals the trimmed code box and fills the form. A found row puts
    ''' the form in update mode; with no row the fields stay as ClearControl left them, the save
    ''' button shows ADD and the cancel button is hidden. Errors are shown in a message box and the
    ''' connection is closed either way.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            ' Style 103 turns the update date into ten characters of day/month/year text, used
            ' only for display.
            sqlcmd.CommandText = _
            " SELECT [WH_CODE], [WH_NAME], [USER01], [USER02] " & _
            " , [USER03], [USER04], [USER05], [USER06], [USER07], [USER08] " & _
            " , [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE" & _
            ", cancel_flag " & _
            " FROM [PS_WHCODE] " & _
            " WHERE WH_CODE = @WH_CODE "

            sqlcmd.Parameters.AddWithValue("@WH_CODE", TbxWH_CODE.Text.Trim)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxWH_CODE.Text = dr("WH_CODE").ToString
                tbxWH_Name.Text = dr("WH_NAME").ToString
                TbxUser1.Text = dr("USER01").ToString
                TbxUser2.Text = dr("USER02").ToString
                TbxUser3.Text = dr("USER03").ToString
                TbxUser4.Text = dr("USER04").ToString
                TbxUser5.Text = dr("USER05").ToString
                TbxUser6.Text = dr("USER06").ToString
                TbxUser7.Text = dr("USER07").ToString
                TbxUser8.Text = dr("USER08").ToString
                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
                ' Only the exact text "*" counts as cancelled; null or any other value leaves the
                ' box unchecked.
                ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)

                btnSAVE.Text = "UPDATE"

                ' The caption carries the mode into btnCancel_Click, which branches on the text
                ' RE-USE.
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
    ''' Returns "U" when a row with the trimmed code exists and "A" when none does. On an exception
    ''' it shows the message and keeps the empty string set below, which SaveData takes as the
    ''' signal to stop. The cancel flag plays no part in the check.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ISDATAEXIST = ""
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandText = _
            " SELECT [WH_CODE], [WH_NAME], [USER01], [USER02] " & _
            " , [USER03], [USER04], [USER05], [USER06], [USER07], [USER08] " & _
            " , [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE " & _
            " FROM [PS_WHCODE] " & _
            " WHERE WH_CODE = @WH_CODE "

            sqlcmd.Parameters.AddWithValue("@WH_CODE", TbxWH_CODE.Text.Trim)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                ISDATAEXIST = "U"
            Else
                ISDATAEXIST = "A"

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Function

#End Region

#Region "Save"
    ''' <summary>
    ''' Stops at the first empty required field, shows a prompt and moves focus there. Only the code
    ''' is trimmed, so a name or first user made of spaces passes here and is then sent as null by
    ''' SaveData.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxWH_CODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [WH Code] ก่อนกดปุ่ม Save", MsgBoxStyle.OkOnly)
            TbxWH_CODE.Focus()
            Return False
        End If
        If tbxWH_Name.Text = "" Then
            MsgBox("กรุณากรอก  [WH Name] ก่อนกดปุ่ม Save", MsgBoxStyle.OkOnly)
            tbxWH_Name.Focus()
            Return False
        End If
        If TbxUser1.Text = "" Then
            MsgBox("กรุณากรอก  [User ID 1] ก่อนกดปุ่ม Save", MsgBoxStyle.OkOnly)
            TbxUser1.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ISDATAEXIST opens and closes the connection on its own before this method opens it again, so
    ''' the action letter reflects the table just before the procedure call.
    ''' </summary>
    Private Sub SaveData()
        Dim ACTION As String = ISDATAEXIST()
        If ACTION = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlTrans As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Transaction = sqlTrans

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STD10_PROC001]"

            sqlcmd.Parameters.AddWithValue("@p_ACTION", ACTION)
            ' Blank or all-space fields reach the procedure as DBNull rather than empty strings;
            ' non-blank ones are sent trimmed.
            sqlcmd.Parameters.AddWithValue("@p_whcode", IIf(TbxWH_CODE.Text.Trim = "", DBNull.Value, TbxWH_CODE.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_whname", IIf(tbxWH_Name.Text.Trim = "", DBNull.Value, tbxWH_Name.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user1", IIf(TbxUser1.Text.Trim = "", DBNull.Value, TbxUser1.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user2", IIf(TbxUser2.Text.Trim = "", DBNull.Value, TbxUser2.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user3", IIf(TbxUser3.Text.Trim = "", DBNull.Value, TbxUser3.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user4", IIf(TbxUser4.Text.Trim = "", DBNull.Value, TbxUser4.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user5", IIf(TbxUser5.Text.Trim = "", DBNull.Value, TbxUser5.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user6", IIf(TbxUser6.Text.Trim = "", DBNull.Value, TbxUser6.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user7", IIf(TbxUser7.Text.Trim = "", DBNull.Value, TbxUser7.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_user8", IIf(TbxUser8.Text.Trim = "", DBNull.Value, TbxUser8.Text.Trim))
            ' The user recorded comes from the login; the displayed tbxUSER_ID value is never
            ' sent.
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcmd.ExecuteNonQuery()

            sqlTrans.Commit()
            MsgBox("Save Data Completed.", MsgBoxStyle.OkOnly)

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub

#End Region

#Region "Delete"
    ''' <summary>
    ''' Calls the delete procedure with the trimmed code and the login user, with no transaction;
    ''' the completion message appears only if no exception was raised.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STD10_PROC002]"

            sqlcmd.Parameters.AddWithValue("@p_whcode", TbxWH_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.", MsgBoxStyle.OkOnly)

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub
#End Region

#Region "ReUseData"
    ''' <summary>
    ''' Same pattern as DeleteData with the re-use procedure. Nothing here checks the cancel flag;
    ''' the caller reaches it only when the button reads RE-USE.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[STD10_PROC003]"

            sqlcmd.Parameters.AddWithValue("@p_whcode", TbxWH_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlcmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.", MsgBoxStyle.OkOnly)

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

    End Sub
#End Region

#Region "Tool Action"

    ''' <summary>
    ''' Re-enables this form's entry on the main menu once the form closes.
    ''' </summary>
    Private Sub STD10_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuSTD10.Enabled = True
    End Sub

    Private Sub STD10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())
        ' Hands the code box the shared connection, key column, display columns and table name;
        ' how it uses them is inside that control.
        TbxWH_CODE.InitControl(sqlconn, "WH_CODE", "WH_CODE, WH_NAME", "PS_WHCODE")
        ClearControl()
        TbxWH_CODE.Text = ""

    End Sub

    ''' <summary>
    ''' LoadDetail runs after SaveData even when saving failed, so the form shows what is now in the
    ''' table, and after a successful add the buttons switch to UPDATE and DELETE.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()

        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxWH_CODE.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            ' Delete asks for confirmation, re-use does not. After deleting, the form is cleared
            ' and reloaded: if the row is still in the table LoadDetail shows it again with its
            ' current flag, otherwise the form drops to add mode.
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub

    ''' <summary>
    ''' KeyChange and Leave both clear before reloading, so details from an earlier code never
    ''' linger; an empty code leaves the form blank and the buttons as they were.
    ''' </summary>
    Private Sub TbxWH_CODE_KeyChange(ByVal key As String) Handles TbxWH_CODE.KeyChange
        ClearControl()
        If TbxWH_CODE.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub TbxWH_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWH_CODE.Leave
        ClearControl()
        If TbxWH_CODE.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

#End Region

End Class
