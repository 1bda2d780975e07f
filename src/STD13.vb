' Maintains rows of the PS_WASTE_PGROUP table on a form: a grid lists every row, and text boxes
' show one row picked by its group code. Every method shares the one sqlconn field, opening it on
' entry and closing it in Finally, so no two database calls here may overlap. Typing or leaving
' the code box, or picking a grid row, fills the text boxes and sets the button captions. Those
' captions then decide which stored procedure a button runs: STD13_PROC001 for save, 002 for
' delete and 003 for re-use. After each action the grid and detail are reloaded from the database.
Imports System.Data.SqlClient
Public Class STD13
    Dim sqlconn As New SqlConnection(Configuration.GetAccSqlConnString)

    ''' <summary>
    ''' Leaves TbxGROUP_PCODE untouched so the code the user typed survives; the Clear button
    ''' empties it separately.
    ''' </summary>
    Private Sub ClearControl()
        TbxGROUP_PNAME.Text = ""
        TbxGROUP_DEP.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        btnSAVE.Text = "ADD"
        btnCANCEL.Visible = False
    End Sub

    ''' <summary>
    ''' Reads the row whose code matches the trimmed code box. A match turns Save into UPDATE and
    ''' shows the cancel button; no match returns the form to ADD mode.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand

            ' Style 103 makes UPDATE_DATE a day/month/year string, so the text box shows exactly
            ' what the grid shows.
            sqlComm.CommandText = " SELECT [GROUP_PCODE], [GROUP_PNAME], [USER_ID]  , convert(varchar(10), [UPDATE_DATE], 103) UPDATE_DATE, [GROUP_DEP], CANCEL_FLAG   FROM [PS_WASTE_PGROUP]  where GROUP_PCODE = @GROUP_PCODE "

            sqlComm.Parameters.AddWithValue("@GROUP_PCODE", TbxGROUP_PCODE.Text.Trim)
            Dim myReader As SqlDataReader = sqlComm.ExecuteReader
            If myReader.Read() Then
                TbxGROUP_PNAME.Text = myReader("GROUP_PNAME").ToString
                TbxGROUP_DEP.Text = myReader("GROUP_DEP").ToString
                tbxUSER_ID.Text = myReader("USER_ID").ToString
                tbxUPDATE_DATE.Text = myReader("UPDATE_DATE").ToString
                btnSAVE.Text = "UPDATE"
                ' A CANCEL_FLAG of "*" marks a cancelled row, so the button offers RE-USE instead
                ' of DELETE.
                If myReader("CANCEL_FLAG").ToString = "*" Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            Else
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
            End If

        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' The adapter opens and closes sqlconn by itself when it finds it closed, so no explicit Open
    ''' is needed here.
    ''' </summary>
    Private Sub LoadTable()
        Try

            Dim sqlAdpt As New SqlDataAdapter
            sqlAdpt.SelectCommand = sqlconn.CreateCommand
            sqlAdpt.SelectCommand.CommandText = " SELECT [GROUP_PCODE], [GROUP_PNAME], [USER_ID]  , convert(varchar(10), [UPDATE_DATE], 103) UPDATE_DATE, [GROUP_DEP], CANCEL_FLAG  " & _
                                                "FROM [PS_WASTE_PGROUP]  ORDER BY GROUP_PCODE "

            ' Clearing first keeps Fill from adding rows on top of those already loaded.
            DataSet1.Clear()
            sqlAdpt.Fill(DataTable1)

        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the largest Val of the column over rows that are not deleted, or 0 for an empty
    ''' table. Values "3", "7" and "x" give 7, because Val("x") is 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each datarow As DataRow In DT.Rows
            If (datarow.RowState = DataRowState.Deleted) Then

            ElseIf (MaxItem < Val(datarow.Item(ItemColName))) Then
                MaxItem = Val(datarow.Item(ItemColName))

            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Numbers rows by position as i + 1. Deleted rows keep their index, so with row 1 deleted,
    ''' rows 0 and 2 become 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = i + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' The code is trimmed before the check but the name is not, so a name of only spaces passes
    ''' here; SaveData then sends it as DBNull.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxGROUP_PCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [รหัสกลุ่ม] ก่อนกดปุ่ม Save")
            TbxGROUP_PCODE.Focus()
            Return False
        End If
        If TbxGROUP_PNAME.Text = "" Then
            MsgBox("กรุณากรอก  [ชื่อกลุ่มวัสดุ] ก่อนกดปุ่ม Save")
            TbxGROUP_PNAME.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when the code already exists, "A" when it does not, and "" when the query
    ''' throws, which SaveData treats as a signal to stop.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim ISEXIST As String = ""
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand

            sqlComm.CommandText = " SELECT [GROUP_PCODE], [GROUP_PNAME], [USER_ID]  , convert(varchar(10), [UPDATE_DATE], 103) UPDATE_DATE, [GROUP_DEP], CANCEL_FLAG   FROM [PS_WASTE_PGROUP]  where GROUP_PCODE = @GROUP_PCODE "
            sqlComm.Parameters.AddWithValue("@GROUP_PCODE", TbxGROUP_PCODE.Text.Trim)

            Dim myReader As SqlDataReader = sqlComm.ExecuteReader
            If myReader.Read() Then
                ISEXIST = "U"
            Else
                ISEXIST = "A"
            End If
        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        Finally
            sqlconn.Close()
        End Try

        Return ISEXIST
    End Function

    ''' <summary>
    ''' ISDATAEXIST opens and closes sqlconn on its own, and it must finish before this method opens
    ''' the connection again.
    ''' </summary>
    Private Sub SaveData()

        Dim ACTION As String
        ACTION = ISDATAEXIST()
        If ACTION = "" Then Exit Sub

        Try
            sqlconn.Open()
            Dim trans As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand

            ' SqlClient rejects a command on a connection with a pending transaction unless the
            ' command is enlisted in it.
            sqlComm.Transaction = trans
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD13_PROC001]"

            sqlComm.Parameters.AddWithValue("@p_ACTION", ACTION)
            sqlComm.Parameters.AddWithValue("@p_grouppcode", TbxGROUP_PCODE.Text.Trim)
            ' Blank name or department text is sent as DBNull rather than as an empty string.
            sqlComm.Parameters.AddWithValue("@p_grouppname", IIf(TbxGROUP_PNAME.Text.Trim = "", DBNull.Value, TbxGROUP_PNAME.Text.Trim))
            sqlComm.Parameters.AddWithValue("@p_groupdep", IIf(TbxGROUP_DEP.Text.Trim = "", DBNull.Value, TbxGROUP_DEP.Text.Trim))
            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlComm.ExecuteNonQuery()

            ' If ExecuteNonQuery throws, this commit is skipped and the Catch shows the message.
            trans.Commit()
            MsgBox("Save Data Completed.", 0 + 0)

        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike SaveData, this runs without a transaction; the procedure gets only the code and the
    ''' login user.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand

            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD13_PROC002]"

            sqlComm.Parameters.AddWithValue("@p_grouppcode", TbxGROUP_PCODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlComm.ExecuteNonQuery()

            MsgBox("Delete Data Completed.", 0 + 0)

        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim sqlComm As SqlCommand
            sqlComm = sqlconn.CreateCommand

            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.CommandText = "[STD13_PROC003]"

            sqlComm.Parameters.AddWithValue("@p_grouppcode", TbxGROUP_PCODE.Text.Trim)
            sqlComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            sqlComm.ExecuteNonQuery()

            MsgBox("Recover Data Completed.", 0 + 0)

        Catch Ex As Exception
            MsgBox(Ex.Message, 0 + 0)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Acts only while the grid has focus, and stops when the table has no rows, so there is no
    ''' focused row to read.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count <= 0 Then
                Exit Sub
            End If
            TbxGROUP_PCODE.Text = GridView1.GetFocusedRowCellValue("GROUP_PCODE").ToString
            TbxGROUP_PNAME.Text = GridView1.GetFocusedRowCellValue("GROUP_PNAME").ToString
            TbxGROUP_DEP.Text = GridView1.GetFocusedRowCellValue("GROUP_DEP").ToString
            tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
            tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
            btnSAVE.Text = "UPDATE"
            If GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*" Then
                btnCANCEL.Text = "RE-USE"
            Else
                btnCANCEL.Text = "DELETE"
            End If
            btnCANCEL.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The focus check keeps row changes caused by reloading the grid from overwriting the text
    ''' boxes. The handle check skips moments when no valid row is focused.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                TbxGROUP_PCODE.Text = GridView1.GetFocusedRowCellValue("GROUP_PCODE").ToString
                TbxGROUP_PNAME.Text = GridView1.GetFocusedRowCellValue("GROUP_PNAME").ToString
                TbxGROUP_DEP.Text = GridView1.GetFocusedRowCellValue("GROUP_DEP").ToString
                tbxUSER_ID.Text = GridView1.GetFocusedRowCellValue("USER_ID").ToString
                tbxUPDATE_DATE.Text = GridView1.GetFocusedRowCellValue("UPDATE_DATE").ToString
                btnSAVE.Text = "UPDATE"
                If GridView1.GetFocusedRowCellValue("CANCEL_FLAG").ToString = "*" Then
                    btnCANCEL.Text = "RE-USE"
                Else
                    btnCANCEL.Text = "DELETE"
                End If
                btnCANCEL.Visible = True
            End If
        End If
    End Sub

    Private Sub STD13_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main-menu entry for this form again once the form closes.
        mainMenu.mnuSTD13.Enabled = True
    End Sub

    Private Sub STD13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sets the connection string again before any database use; the field initializer already
        ' set it once.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        ' Hands the shared connection and the table's code and name columns to the code box, whose
        ' KeyChange event drives the handler below.
        TbxGROUP_PCODE.InitControl(sqlconn, "GROUP_PCODE", "GROUP_PCODE, GROUP_PNAME", "PS_WASTE_PGROUP")
        ClearControl()
        LoadTable()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' The reloads after saving refresh the grid and re-read the saved row, which updates the
        ' user, the date and the button captions.
        If ValidateSave() Then
            SaveData()
            LoadTable()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxGROUP_PCODE.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The caption set by LoadDetail or a grid handler decides the action here, so those
        ' captions must stay in step with CANCEL_FLAG.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadTable()
            LoadDetail()
        Else
            If (MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes) Then
                DeleteData()
                ' ClearControl keeps the code box, so LoadDetail reads the same code again and
                ' sets the buttons from whatever the database now holds.
                ClearControl()
                LoadTable()
                LoadDetail()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clearing first means an unknown or blank code never leaves an older row's details showing.
    ''' </summary>
    Private Sub TbxACType_KeyChange(ByVal key As String) Handles TbxGROUP_PCODE.KeyChange
        ClearControl()
        If TbxGROUP_PCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Same as KeyChange, so leaving the box with a code typed by hand also loads its detail.
    ''' </summary>
    Private Sub TbxACType_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGROUP_PCODE.Leave
        ClearControl()
        If TbxGROUP_PCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

End Class
