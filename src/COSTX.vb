Imports DevExpress.XtraEditors
Imports System.Data.SqlClient


''' <summary>
''' Temporary cost material codes of a year and month (PS_COST_TEMP). The entry row under the
''' headings takes one code (tbxGCODE under รหัส) with its unit, group code, quantity, price and price
''' per unit (TextEdit8 to TextEdit12); its Save stores it and Delete removes it, and the grid lists
''' the year and month's codes. A new code starts at เริ่มกรอกตั้งแต่รหัส (TextEdit2), which counts
''' up after each new code is saved, in the unit หน่วย (TextEdit1).
''' </summary>
Public Class COSTX
    Dim sqlconn As New SqlConnection

    ''' <summary>
    ''' Runs on every close whatever the reason, so the menu item always comes back enabled.
    ''' </summary>
    Private Sub COSTX_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuCOSTX.Enabled = True
    End Sub

    Private Sub COSTX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        clearData()
        ' As on COST01: the current year and month.
        tbxYEAR.Text = Date.Now.Year.ToString
        UC_CMB_MONTH1.cmbMonth.Text = Date.Now.Month.ToString
        LoadGrid()
    End Sub

    Private Sub clearData()
        tbxYEAR.Text = ""
        TextEdit1.Text = ""
        TextEdit2.Text = ""
        NewEntry()
        GridControl1.DataSource = Nothing
    End Sub

    ''' <summary>
    ''' Readies the entry row for the next new code: the code in TextEdit2, the unit in TextEdit1.
    ''' </summary>
    Private Sub NewEntry()
        tbxGCODE.Text = TextEdit2.Text.Trim
        TextEdit8.Text = TextEdit1.Text.Trim
        TextEdit9.Text = ""
        TextEdit10.Text = ""
        TextEdit11.Text = ""
        TextEdit12.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    ''' <summary>
    ''' The code after this one: its trailing number counts up and keeps its width ("A009" gives
    ''' "A010"); a code that does not end in a number gives "".
    ''' </summary>
    Private Function NextCode(ByVal code As String) As String
        Dim m = System.Text.RegularExpressions.Regex.Match(code, "^(.*?)([0-9]+)$")
        If Not m.Success Then Return ""
        Return m.Groups(1).Value & (CDec(m.Groups(2).Value) + 1).ToString.PadLeft(m.Groups(2).Length, "0"c)
    End Function

    Private Sub LoadGrid()
        If tbxYEAR.Text.Trim = "" Then Exit Sub
        Try
            Dim DA As New SqlDataAdapter("SELECT GCODE, UNIT, GROUP_CODE, QTY, AMT, PRC, USER_ID, UPDATE_DATE FROM PS_COST_TEMP " & _
                                         "WHERE [YEAR] = @YEAR AND [MONTH] = @MONTH ORDER BY GCODE", sqlconn)
            DA.SelectCommand.Parameters.AddWithValue("@YEAR", tbxYEAR.Text.Trim)
            DA.SelectCommand.Parameters.AddWithValue("@MONTH", UC_CMB_MONTH1.cmbMonth.Text)
            Dim dt As New DataTable
            DA.Fill(dt)
            GridControl1.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tbxYEAR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxYEAR.Leave, UC_CMB_MONTH1.Leave
        LoadGrid()
    End Sub

    Private Sub TextEdit2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextEdit2.Leave
        NewEntry()
    End Sub

    ''' <summary>
    ''' A row clicked in the grid comes into the entry row, to be changed or deleted.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        Dim row As DataRow = GridView1.GetFocusedDataRow
        If row Is Nothing Then Exit Sub
        tbxGCODE.Text = row("GCODE").ToString
        TextEdit8.Text = row("UNIT").ToString
        TextEdit9.Text = row("GROUP_CODE").ToString
        TextEdit10.Text = row("QTY").ToString
        TextEdit11.Text = row("AMT").ToString
        TextEdit12.Text = row("PRC").ToString
        tbxUSER_ID.Text = row("USER_ID").ToString
        tbxUPDATE_DATE.Text = row("UPDATE_DATE").ToString
    End Sub

    Private Function ValidateSave() As Boolean
        If tbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณากรอก ปี ก่อน")
            tbxYEAR.Focus()
            Return False
        End If
        If tbxGCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก รหัส ก่อน")
            tbxGCODE.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' The entry row's Save and the form's Save both store the entry row.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click, btnSAVE.Click
        If Not ValidateSave() Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[COSTX_SAVE]"
            sqlcmd.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
            sqlcmd.Parameters.AddWithValue("@p_MONTH", UC_CMB_MONTH1.cmbMonth.Text)
            sqlcmd.Parameters.AddWithValue("@p_GCODE", tbxGCODE.Text)
            sqlcmd.Parameters.AddWithValue("@p_UNIT", TextEdit8.Text)
            sqlcmd.Parameters.AddWithValue("@p_GROUP_CODE", TextEdit9.Text)
            sqlcmd.Parameters.AddWithValue("@p_QTY", TextEdit10.Text)
            sqlcmd.Parameters.AddWithValue("@p_AMT", TextEdit11.Text)
            sqlcmd.Parameters.AddWithValue("@p_PRC", TextEdit12.Text)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            ' A new code saved: the next one is numbered on from it.
            If tbxGCODE.Text.Trim = TextEdit2.Text.Trim Then TextEdit2.Text = NextCode(TextEdit2.Text.Trim)
            NewEntry()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        LoadGrid()
    End Sub

    ''' <summary>
    ''' Deletes after asking: the entry row's code (Delete), or with no code all the year and month's
    ''' codes (Cancel).
    ''' </summary>
    Private Sub DeleteData(ByVal gcode As String, ByVal question As String)
        If MessageBox.Show(question, "ยืนยันการทำงาน", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[COSTX_DELETE]"
            sqlcmd.Parameters.AddWithValue("@p_YEAR", tbxYEAR.Text)
            sqlcmd.Parameters.AddWithValue("@p_MONTH", UC_CMB_MONTH1.cmbMonth.Text)
            sqlcmd.Parameters.AddWithValue("@p_GCODE", gcode)
            sqlcmd.ExecuteNonQuery()
            MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
            NewEntry()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        LoadGrid()
    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton2.Click
        If ValidateSave() Then DeleteData(tbxGCODE.Text.Trim, "ต้องการลบข้อมูลนี้ใช่หรือไม่ ?")
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If tbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณากรอก ปี ก่อน")
            tbxYEAR.Focus()
            Exit Sub
        End If
        DeleteData("", "ต้องการลบข้อมูลทั้งเดือนนี้ใช่หรือไม่ ?")
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub

End Class
