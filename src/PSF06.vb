' Maintains product group codes in PS_GR_PRODUCT_CODE. It loads all rows into DataTable1 for the
' grid, copies the focused or typed row into the edit controls, and sends save, cancel and re-use
' requests to stored procedures. The shared sqlconn gets its connection string on Load, and each
' write method opens it and closes it in Finally. LoadDetail sets the button captions, and
' btnCANCEL_Click reads the caption back to choose its action. After each write, the table is
' reloaded so the grid matches the database.
Imports System.Data.SqlClient

Public Class PSF06
    ''' <summary>
    ''' This one connection is shared. LoadTable leaves it closed because SqlDataAdapter.Fill opens
    ''' a closed connection and closes it again afterwards.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection

    Private Sub ClearControl()
        TbxGROUP_PCODE.Text = ""
        TbxGROUP_PNAME.Text = ""
        DataSet1.Clear()

        tbxCANCEL_DATE.Text = ""
        chkCANCEL_FLAG.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub LoadTable()
        Try
            Dim SqlAdapter As New SqlDataAdapter
            SqlAdapter.SelectCommand = sqlconn.CreateCommand
            ' Style 103 turns CANCEL_DATE into dd/mm/yyyy text, so it reaches DataTable1 and the
            ' textbox as a string.
            SqlAdapter.SelectCommand.CommandText = " select GROUP_PCODE, GROUP_PNAME, CANCEL_FLAG, convert(varchar(10),CANCEL_DATE,103) CANCEL_DATE, [USER_ID], UPDATE_DATE  from PS_GR_PRODUCT_CODE " & _
                " order by GROUP_PCODE "
            ' Clearing first makes a reload replace the earlier rows instead of adding to them.
            DataTable1.Clear()
            SqlAdapter.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub LoadDetail(ByVal row As DataRow)
        If Not row Is Nothing Then
            TbxGROUP_PCODE.Text = row("GROUP_PCODE").ToString
            TbxGROUP_PNAME.Text = row("GROUP_PNAME").ToString
            tbxCANCEL_DATE.Text = row("CANCEL_DATE").ToString
            ' Only the text "*" counts as cancelled. Any other value, including DBNull (which
            ' gives an empty string), leaves the box unchecked.
            chkCANCEL_FLAG.Checked = IIf(row("CANCEL_FLAG").ToString = "*", True, False)
            tbxUSER_ID.Text = row("USER_ID").ToString
            tbxUPDATE_DATE.Text = row("UPDATE_DATE").ToString

            ' btnCANCEL_Click compares these captions exactly, so the strings here and there must
            ' stay identical.
            btnSAVE.Text = "UPDATE"
            If chkCANCEL_FLAG.Checked = True Then
                btnCANCEL.Text = "RE-USE"
            Else
                btnCANCEL.Text = "CANCEL"
            End If
            btnCANCEL.Visible = True
        Else
            ' The group code is left as typed, so an unknown code becomes a new record to add.
            TbxGROUP_PNAME.Text = ""

            tbxCANCEL_DATE.Text = ""
            chkCANCEL_FLAG.Checked = False
            tbxUSER_ID.Text = ""
            tbxUPDATE_DATE.Text = ""

            btnSAVE.Text = "ADD"
            btnCANCEL.Visible = False
        End If
    End Sub

    Private Function ValidateSave() As Boolean
        ' Only an exactly empty box is rejected. Spaces pass here, and SaveData trims them to an
        ' empty code.
        If TbxGROUP_PCODE.Text = "" Then
            MsgBox("กรุณากรอก กลุ่มสินค้า ก่อนสั่งบันทึก")
            TbxGROUP_PCODE.Focus()
            Return False
        End If
        If TbxGROUP_PNAME.Text = "" Then
            MsgBox("กรุณากรอก ชื่อกลุ่มสินค้า ก่อนสั่งบันทึก")
            TbxGROUP_PNAME.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            ' The same procedure runs for both ADD and UPDATE. The caption on btnSAVE does not
            ' change which call is made.
            cmd.CommandText = "[PSF06_SAVE]"
            ' The code is trimmed, matching the trimmed lookup in TbxGROUP_PCODE_Leave.
            cmd.Parameters.AddWithValue("@P_GROUP_PCODE", TbxGROUP_PCODE.Text.Trim)
            cmd.Parameters.AddWithValue("@P_GROUP_PNAME", ParamText(TbxGROUP_PNAME.Text))
            cmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Close runs on both success and failure, so the next Open does not meet an already
            ' open connection.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSF06_DELETE]"
            cmd.Parameters.AddWithValue("@P_GROUP_PCODE", TbxGROUP_PCODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSF06_REUSE]"
            cmd.Parameters.AddWithValue("@P_GROUP_PCODE", TbxGROUP_PCODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            cmd.ExecuteNonQuery()
            MsgBox("เรียกข้อมูลกลับเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSF06_FormClosed(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry so the form can be opened again.
        mainMenu.mnuPSF06.Enabled = True
    End Sub

    Private Sub PSF06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before LoadTable uses the connection.
        sqlconn.ConnectionString = GetAccSqlConnString()
        ClearControl()
        LoadTable()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' InvalidRowHandle is the grid's invalid row handle, raised when no row has focus, so there is no
        ' row to show.
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the grid's visual handle, which can differ after sorting,
            ' to the row's index in DataTable1.
            Dim row As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.FocusedRowHandle))
            LoadDetail(row)
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            LoadTable()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        LoadTable()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The caption set by LoadDetail picks the action. RE-USE runs without confirmation, while
        ' cancel asks first.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadTable()
        ElseIf MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", _
                                      "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, _
                                      MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' After a cancel the form is cleared, but after a re-use the fields are kept.
            ClearControl()
            LoadTable()
        End If
    End Sub

    Private Sub TbxGROUP_PCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGROUP_PCODE.Leave
        Dim row As DataRow
        ' Find searches DataTable1's primary key. If no row matches, row is Nothing, and
        ' LoadDetail then switches the form to ADD mode while keeping the typed code.
        row = DataTable1.Rows.Find(TbxGROUP_PCODE.Text.Trim)
        GridView1.FocusedRowHandle = GridView1.GetRowHandle(DataTable1.Rows.IndexOf(row))
        LoadDetail(row)
    End Sub
End Class
