' Shows the stored item lines of one purchase document, picked by account type and PS number. On
' load the form sets the shared connection string and then builds the PS number search. Changing
' the account type rebuilds that search and clears everything. Each key change or leave of the
' number box clears the screen and reloads only when both fields are filled. Closing the form
' re-enables its main menu entry.
Imports System.Data.SqlClient

Public Class PSD03
    ''' <summary>
    ''' One connection object serves every query and the search control; its connection string is
    ''' set only in the Load handler.
    ''' </summary>
    Private sqlconn As New SqlConnection

    ''' <summary>
    ''' Runs before every load, so a skipped or failed load never leaves the previous document's
    ''' rows or header fields on screen.
    ''' </summary>
    Private Sub ClearControl()
        Me.DataSet1.Clear()
        Me.tbxUSER_ID.Text = ""
        Me.tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub LoadDetail()
        Try
            Dim Cmd As New SqlDataAdapter
            Cmd.SelectCommand = sqlconn.CreateCommand
            ' Style 103 turns each date into day/month/year text, and ordering by ITEM fixes which
            ' row counts as the first one below.
            Cmd.SelectCommand.CommandText = " select ACTYPE, PS_NO, ITEM, convert(varchar(10),PS_DATE,103) PS_DATE, convert(varchar(10),DUE_DATE,103) DUE_DATE " & _
            " " & vbTab & ", convert(varchar(10),INV_DATE,103) INV_DATE, convert(varchar(10),PAY_DATE,103) PAY_DATE " & _
            " " & vbTab & ", DO_NO, VCODE, VAT_FLAG, VAT_PCT, STORE_FLAG, CASH_FLAG " & _
            " " & vbTab & ", PS_CODE, ACODE, PCODE, PNAME, PSIZE, PUNIT, PQTY, BAMT " & _
            " " & vbTab & ", [PERCENT], PPRC, PO_NO, GCODE, [MONTH], [YEAR], [USER_ID], UPDATE_DATE " & _
            " " & vbTab & ", SUB_PO, INV_YEAR, INV_MONTH, ACTYPE_PS_NO, BRANCH_CODE " & _
            " from PS_PURCHASE_ITEM " & _
            " where ACTYPE = @ACTYPE  " & _
            "  and PS_NO = @PS_NO " & _
            " order by ITEM "
            ' Both trimmed values go in as parameters, so padding typed around the type or number
            ' does not change the match.
            Cmd.SelectCommand.Parameters.AddWithValue("@ACTYPE", TbxACTYPE.Text.Trim)
            Cmd.SelectCommand.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            Me.DataTable1.Clear()
            Cmd.Fill(Me.DataTable1)
            ' The user and update date come from the row with the lowest ITEM; with no rows the
            ' boxes stay blank from ClearControl.
            If Me.DataTable1.Rows.Count > 0 Then
                Me.tbxUSER_ID.Text = Me.DataTable1.Rows(0)("USER_ID").ToString
                Me.tbxUPDATE_DATE.Text = Me.DataTable1.Rows(0)("UPDATE_DATE").ToString
            End If

        Catch ex As Exception
            ' Any query error is only shown to the user, and the table stays as it was cleared.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub InitPS_NO_Search()
        ' With no account type the search control gets its default setup over every PS_NO in the
        ' table.
        If TbxACTYPE.Text.Trim = "" Then
            TbxPS_NO.InitControl(sqlconn, "PS_NO", "PS_PURCHASE")

        Else
            ' Doubling each quote keeps the type inside the quoted SQL literals below, so A'B
            ' becomes A''B.
            Dim _ACTYPE As String = TbxACTYPE.Text.Trim.Replace("'", "''")

            ' กำหนด Command
            Dim vSQL, vSQL_ROWCOUNT, vSQL_MIN, vSQL_NEXT, vSQL_MAX, vSQL_PREV, vSQL_FIND As String

            ' Every query is limited to the chosen type, and the literal _@KEY marker sits inside
            ' the quotes; no value is bound to it here.
            vSQL = "SELECT TOP 50 PS_NO " & _
                      "FROM PS_PURCHASE " & _
                      "WHERE PS_NO LIKE '_@KEY' + '%' and ACTYPE = '" & _ACTYPE & "' " & _
                      "ORDER BY PS_NO"

            vSQL_ROWCOUNT = "SELECT COUNT(*) ITEM_COUNT " & _
                            "FROM PS_PURCHASE " & _
                            "WHERE PS_NO LIKE '_@KEY' + '%' and ACTYPE = '" & _ACTYPE & "'"

            ' The first and last queries ignore the key and return the lowest and highest PS_NO of
            ' the type.
            vSQL_MIN = "SELECT TOP 1 PS_NO " & _
                       "FROM PS_PURCHASE WHERE ACTYPE = '" & _ACTYPE & "' " & _
                       "ORDER BY PS_NO ASC"

            vSQL_NEXT = "SELECT TOP 1 PS_NO " & _
                        "FROM PS_PURCHASE " & _
                        "WHERE PS_NO > '_@KEY' and ACTYPE = '" & _ACTYPE & "' " & _
                        "ORDER BY PS_NO ASC"

            vSQL_MAX = "SELECT TOP 1 PS_NO " & _
                       "FROM PS_PURCHASE WHERE ACTYPE = '" & _ACTYPE & "' " & _
                       "ORDER BY PS_NO DESC"

            vSQL_PREV = "SELECT TOP 1 PS_NO " & _
                        "FROM PS_PURCHASE " & _
                        "WHERE PS_NO < '_@KEY' and ACTYPE = '" & _ACTYPE & "' " & _
                        "ORDER BY PS_NO DESC"

            vSQL_FIND = "SELECT PS_NO " & _
                        "FROM PS_PURCHASE " & _
                        "WHERE PS_NO = '_@KEY' and ACTYPE = '" & _ACTYPE & "'"

            ' สั่งให้ค้นหาได้เรื่อยๆ
            TbxPS_NO.InitControlCustom(sqlconn, "PS_NO", "PS_PURCHASE", vSQL, vSQL_ROWCOUNT, vSQL_MIN, vSQL_NEXT, vSQL_MAX, vSQL_PREV, vSQL_FIND)
        End If


    End Sub

    Private Sub PSD03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu entry back on when the form closes.
        mainMenu.mnuPSD03.Enabled = True
    End Sub

    Private Sub PSD03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Has to come before InitPS_NO_Search, which passes this connection to the search control.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()

        TbxPS_NO.popupTextbox.BackColor = Color.Honeydew
        InitPS_NO_Search()


    End Sub 'form load

    Private Sub TbxPS_NO_KeyChange(ByVal key As String) Handles TbxPS_NO.KeyChange

        Call ClearControl()
        ' Both fields are needed because the detail query matches on type and number together.
        If TbxPS_NO.Text.Trim = "" Or TbxACTYPE.Text.Trim = "" Then
            Exit Sub
        End If
        Call LoadDetail()

    End Sub

    Private Sub TbxPS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave

        Call ClearControl()
        If TbxPS_NO.Text.Trim = "" Or TbxACTYPE.Text.Trim = "" Then
            Exit Sub
        End If
        Call LoadDetail()

    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Me.ClearControl()
        TbxACTYPE.Text = ""
        TbxPS_NO.Text = ""
        TbxACTYPE.Focus()
    End Sub

    ''' <summary>
    ''' The number is emptied after the rebuild because a number picked under the old type may not
    ''' exist under the new one.
    ''' </summary>
    Private Sub TbxACTYPE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxACTYPE.EditValueChanged
        InitPS_NO_Search()
        Call ClearControl()
        TbxPS_NO.Text = ""
    End Sub
End Class
