' Maintains the PS_ACCCODE rows (ACODE, ANAME, PERCENT_DEPRE) through one form. The grid lists
' every row through LoadTable, and entering a code in TbxACODE looks up a single row through
' LoadDetail. Saving and deleting call the PSF03_SAVE and PSF03_DELETE stored procedures, and each
' is followed by LoadTable so the grid shows the result. All database work shares the one sqlconn
' field, whose connection string is set in the Load handler, so that handler must run before any
' query. Each method that opens sqlconn closes it in Finally, so the connection is closed between
' calls.
Option Explicit On

Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI

Public Class PSF03
    ''' <summary>
    ''' Shared by every query on the form and kept closed between calls, so each method can open it
    ''' again.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub ClearControl()
        TbxANAME.Text = ""
        TbxPERCENT_DEPRE.Text = ""
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT [ACODE], [ANAME], PERCENT_DEPRE FROM [PS_ACCCODE] " & _
            " WHERE [ACODE] = @ACODE ORDER BY [ACODE] "
            sqlcmd.Parameters.AddWithValue("@ACODE", TbxACODE.Text.Trim)
            Dim myReader As SqlDataReader
            myReader = sqlcmd.ExecuteReader
            ' A match switches the save button to UPDATE and shows the cancel button. No match
            ' means a new code, so the button reads ADD and cancel is hidden. Callers run
            ' ClearControl first, so the name and percent fields stay blank when nothing is found.
            If myReader.Read = True Then
                TbxACODE.Text = myReader("ACODE").ToString
                TbxANAME.Text = myReader("ANAME").ToString
                TbxPERCENT_DEPRE.Text = myReader("PERCENT_DEPRE").ToString
                btnSAVE.Text = "UPDATE"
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

    Private Sub LoadTable()
        Try
            Dim objCommand As New SqlDataAdapter
            objCommand.SelectCommand = sqlconn.CreateCommand
            objCommand.SelectCommand.CommandText = "select ACODE, ANAME, PERCENT_DEPRE from PS_ACCCODE" & _
            " order by ACODE"
            ' Clearing first keeps rows from being added twice. Fill opens the closed sqlconn
            ' itself and closes it again, which is why this method has no Open or Close.
            DataTable1.Clear()
            objCommand.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Function ValidateSave() As Boolean
        ' The checks stop at the first empty field, focus it and return False, so a click shows at
        ' most one message.
        If TbxACODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสบัญชี ก่อนสั่งบันทึก")
            TbxACODE.Focus()
            Return False
        End If
        If TbxANAME.Text = "" Then
            MsgBox("กรุณากรอก ชื่อบัญชี ก่อนสั่งบันทึก")
            TbxANAME.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSF03_SAVE]"
            sqlcmd.Parameters.AddWithValue("@P_ACODE", TbxACODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_ANAME", ParamText(TbxANAME.Text))
            sqlcmd.Parameters.AddWithValue("@P_PERCENT_DEPRE", ParamText(TbxPERCENT_DEPRE.Text))
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[PSF03_DELETE]"
            sqlcmd.Parameters.AddWithValue("@P_ACODE", TbxACODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSF03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables mnuPSF03 on the main menu once the form closes.
        My.Forms.mainMenu.mnuPSF03.Enabled = True
    End Sub

    Private Sub PSF03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Must come before InitControl and LoadTable, which both use sqlconn.
        sqlconn.ConnectionString = CStr(GetAccSqlConnString())
        ClearControl()
        DataSet1.Clear()
        TbxACODE.InitControl(sqlconn, "ACODE", "ACODE, ANAME", "PS_ACCCODE")
        LoadTable()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' An invalid handle, as when the grid is empty, blanks all three fields.
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim dr As DataRow
            ' Row handles follow the grid's sorting and filtering, so GetDataSourceRowIndex maps
            ' back to the DataTable1 index. For example, with the grid sorted descending on ACODE,
            ' handle 0 maps to the last row, because the table is loaded in ascending order.
            dr = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.FocusedRowHandle))
            TbxACODE.Text = dr("ACODE").ToString
            TbxANAME.Text = dr("ANAME").ToString
            TbxPERCENT_DEPRE.Text = dr("PERCENT_DEPRE").ToString
        Else
            TbxACODE.Text = ""
            TbxANAME.Text = ""
            TbxPERCENT_DEPRE.Text = ""
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            ' SaveData catches and shows its own errors, so the grid is reloaded whether or not
            ' the save succeeded.
            SaveData()
            LoadTable()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        DataSet1.Clear()
        TbxACODE.Text = ""
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Deletion runs only after a Yes answer. Afterwards the fields are cleared and the grid is
        ' reloaded, even if the delete reported an error.
        If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) _
            = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()
            LoadTable()
        End If
    End Sub

    Private Sub TbxACODE_KeyChange(ByVal key As String) Handles TbxACODE.KeyChange
        ClearControl()
        ' A blank code skips the lookup, which leaves the fields empty after ClearControl.
        If TbxACODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACODE.Leave
        ' Runs the same lookup as TbxACODE_KeyChange when focus leaves the code box.
        ClearControl()
        If TbxACODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
End Class
