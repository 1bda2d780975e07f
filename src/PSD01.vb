' Looks up a purchase order by the number typed into TbxPO_NO and shows who last updated it and
' when. Loading sets the connection string and then passes the connection, key column and table to
' the number box. Both the box's key-change and leave events clear the display first and query
' only when the number is not blank.
Imports System.Data.SqlClient

Public Class PSD01


    Private sqlconn As New SqlClient.SqlConnection

    Private Sub ClearControl()
        DataSet1.Clear()

        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub LoadDetail()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Style 103 returns PO_DATE and NEED_DATE as dd/mm/yyyy text rather than date values.
            da.SelectCommand.CommandText = " select PO_NO, ITEM, convert(varchar(10),PO_DATE,103) PO_DATE, PS_CODE, PNAME, PSIZE, PUNIT, PQTY, PPRC, PAMT " & _
                " " & vbTab & ", EMP_CODE, GCODE, VCODE, convert(varchar(10),NEED_DATE,103) NEED_DATE, JOB_NO, MC_NO, ALLOW_FLAG, ORDER_FLAG, RCV_QTY " & _
                " " & vbTab & ", CANCEL_FLAG, [MONTH], [YEAR], REM, [USER_ID], UPDATE_DATE " & _
                " from PS_PURCHASE_ORDER " & _
                " where PO_NO = @PO_NO "

            da.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            DataTable1.Clear()
            da.Fill(DataTable1)

            ' If no order matches, both boxes stay blank because ClearControl already ran.
            If DataTable1.Rows.Count > 0 Then
                tbxUSER_ID.Text = DataTable1.Rows(0).Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = DataTable1.Rows(0).Item("UPDATE_DATE").ToString

            End If

        Catch ex As Exception
            ' The error is shown and swallowed, so the caller carries on as if the load had
            ' finished.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub PSD01_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSD01.Enabled = True
    End Sub

    Private Sub PSD01_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set first so that InitControl receives a usable connection.
        sqlconn.ConnectionString = GetAccSqlConnString()
        TbxPO_NO.InitControl(sqlconn, "PO_NO", "PS_PURCHASE_ORDER")
    End Sub

    Private Sub TbxPO_NO_KeyChange(ByVal key As String) Handles TbxPO_NO.KeyChange
        ClearControl()
        If TbxPO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub TbxPO_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPO_NO.Leave
        ClearControl()
        If TbxPO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxPO_NO.Text = ""
        TbxPO_NO.Focus()
    End Sub
End Class
