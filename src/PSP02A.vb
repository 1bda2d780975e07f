' Maintains the links between account codes and item names. It lists PS_ACODE_DESC rows joined to
' PS_ACCCODE in a grid and copies the focused row into the text boxes. It sends the trimmed code,
' the item name and the login user to the PSP02A_SAVE or PSP02A_DELETE stored procedure. All
' methods share one SqlConnection, whose string is set in the Load handler before anything else
' runs. Save and delete are each followed by LoadTable so the grid shows the current database
' rows.
Imports System.Data.SqlClient

Public Class PSP02A
    ''' <summary>
    ''' Each method that calls Open closes the connection again in its Finally block.
    ''' </summary>
    Dim sqlconn As New SqlConnection()

    Private Sub ClearControl()
        TbxACODE.Text = "" 
        TbxANAME.Text = "" 
        TbxPname.Text = ""
        DataSet1.Clear()
    End Sub

    Private Sub LoadTable()
        Try
            Dim da As New SqlDataAdapter

            ' Fill opens and closes a closed connection itself, so this method never calls Open.
            da.SelectCommand = sqlconn.CreateCommand
            ' Style 103 returns UPDATE_DATE as dd/mm/yyyy text, not a date. The join drops
            ' description rows whose code is missing from PS_ACCCODE.
            da.SelectCommand.CommandText = _
            " SELECT AD.ACODE, A.ANAME, AD.PNAME, AD.[USER_ID], CONVERT(VARCHAR(10),AD.UPDATE_DATE,103) UPDATE_DATE   " + _
            "FROM PS_ACODE_DESC AD, PS_ACCCODE A  " + _
            "WHERE AD.ACODE = A.ACODE  " + _
            "ORDER BY AD.ACODE, AD.PNAME "

            ' Clearing first keeps Fill from appending a second copy of rows that are already
            ' loaded.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub 
    ''' <summary>
    ''' Stops at the first empty required box and focuses it. The name box is not checked because
    ''' the code lookup fills it.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxACODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสบัญชี ก่อนสั่งบันทึก")
            TbxACODE.Focus()
            Return False
        End If
        If TbxPname.Text = "" Then
            MsgBox("กรุณากรอก รายการ ก่อนสั่งบันทึก")
            TbxPname.Focus()
            Return False
        End If

        Return True
    End Function


    Private Sub SaveData() 
        Try
            sqlconn.Open()
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandType = CommandType.StoredProcedure
            comm.CommandText = "[PSP02A_SAVE]" 

            ' Trimming matches the trimmed value that the code lookup queried with.
            comm.Parameters.AddWithValue("@P_ACODE", Me.TbxACODE.Text.Trim)
            comm.Parameters.AddWithValue("@P_PNAME", Me.TbxPname.Text.Trim)
            comm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser) 
            comm.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The row to remove is identified by the code and item name in the boxes, which a grid click
    ''' fills.
    ''' </summary>
    Private Sub DeleteData()

        Try
            sqlconn.Open()
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandType = CommandType.StoredProcedure
            comm.CommandText = "[PSP02A_DELETE]"

            comm.Parameters.AddWithValue("@P_ACODE", Me.TbxACODE.Text.Trim)
            comm.Parameters.AddWithValue("@P_PNAME", Me.TbxPname.Text.Trim)
            comm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            comm.ExecuteNonQuery()

            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSP02A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuPSP02A.Enabled = True
    End Sub

    Private Sub PSP02A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())
        ClearControl()
        TbxACODE.InitControl(sqlconn, "ACODE", "ACODE, ANAME", "PS_ACCCODE")
        LoadTable()

    End Sub

    ''' <summary>
    ''' GetDataSourceRowIndex maps the view handle to the table position, because sorting in the
    ''' view makes the two differ. An invalid handle, as with an empty grid, blanks the boxes.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged

        If Not e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then

            Dim CurRow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.FocusedRowHandle))
            TbxACODE.Text = CurRow("ACODE").ToString
            TbxANAME.Text = CurRow("ANAME").ToString
            TbxPname.Text = CurRow("PNAME").ToString
        Else
            TbxACODE.Text = "" 
            TbxANAME.Text = "" 
            TbxPname.Text = ""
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
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl() 
            LoadTable()
        End If
    End Sub

    ''' <summary>
    ''' An empty box skips the query. A match fills the name, while no match blanks the code, warns
    ''' and refocuses, so only known codes stay in the box.
    ''' </summary>
    Private Sub TbxACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACODE.Leave

        If Me.TbxACODE.Text = "" Then Exit Sub

        Try
            sqlconn.Open()
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandText = _
            " select ACODE, ANAME " + _
            " from PS_ACCCODE " + _
            " where ACODE = @ACODE "

            comm.Parameters.AddWithValue("@ACODE", Me.TbxACODE.Text.Trim)
            Dim reader As SqlDataReader = comm.ExecuteReader

            If reader.Read Then
                ' Typing " 1001 " queries with "1001", and the box then takes the stored value.
                Me.TbxACODE.Text = CStr(reader.Item("ACODE"))
                Me.TbxANAME.Text = reader.Item("ANAME").ToString
            Else
                Me.TbxACODE.Text = "" 
                MessageBox.Show("ไม่มีรหัสบัญชีนี้")
                Me.TbxACODE.Focus() 
            End If
            reader.Close()

        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
