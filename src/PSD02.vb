' Looks up one purchase record in PS_PURCHASE by account type (ACTYPE) and number (PS_NO), and
' copies its columns into the form's detail controls. Load sets the connection string and builds
' the PS_NO lookup. Changing ACTYPE rebuilds that lookup for the new type and empties the screen.
' Picking or leaving a PS_NO clears the details, then refills them through LoadDetail only when
' both keys are filled in. All database work shares one connection, which LoadDetail opens and
' closes on each call.
Imports System
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Public Class PSD02

    ''' <summary>
    ''' Shared by the lookup control and LoadDetail; it only gets its connection string in
    ''' PSD02_Load, so neither can run before the form loads.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' Resets only the detail controls and leaves ACTYPE and PS_NO alone, so a caller that wants a
    ''' full reset must also clear those two, as btnCLEAR does.
    ''' </summary>
    Private Sub ClearControl()
        TbxPS_DATE.Text = ""
        TbxDUE_DATE.Text = ""
        TbxINV_DATE.Text = ""
        TbxPAY_DATE.Text = ""

        TbxDO_NO.Text = ""
        TbxVCODE.Text = ""
        ChkVAT_FLAG.Checked = False
        TbxVAT_PCT.Text = ""
        ChkSTORE_FLAG.Checked = False
        ChkCASH_FLAG.Checked = False
        TbxPS_CODE.Text = ""
        TbxPS_AMT.Text = ""
        TbxVAT_AMT.Text = ""
        TbxMONTH.Text = ""
        TbxYEAR.Text = ""
        ChkREFUND_FLAG.Checked = False
        ChkREPORT_FLAG.Checked = False
        TbxVAT_REFNO.Text = ""
        TbxREM.Text = ""
        TbxINV_MONTH.Text = ""
        TbxINV_YEAR.Text = ""
        ChkSERVICE_FLAG.Checked = False
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

    End Sub

    Private Sub LoadDetail()
        Try

            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 in CONVERT turns each date into dd/mm/yyyy text, so the date boxes get
            ' display strings rather than date values.
            cmd.CommandText = " select PS_NO, ACTYPE, convert(varchar(10),PS_DATE,103) PS_DATE " & _
                                " 	, convert(varchar(10),DUE_DATE,103) DUE_DATE, convert(varchar(10),INV_DATE,103) INV_DATE " & _
                                " 	, DO_NO, convert(varchar(10),PAY_DATE,103) PAY_DATE, VCODE, VAT_FLAG, VAT_PCT " & _
                                " 	, STORE_FLAG, CASH_FLAG, PS_CODE, PS_AMT, VAT_AMT " & _
                                " 	, [MONTH], [YEAR], REM, VAT_REFNO, [USER_ID], UPDATE_DATE " & _
                                " 	, REFUND_FLAG, REPORT_FLAG, INV_YEAR, INV_MONTH, SERVICE_FLAG, BRANCH_CODE, VAT_NO " & _
                                " from PS_PURCHASE " & _
                                " where ACTYPE = @ACTYPE  " & _
                                "  and PS_NO = @PS_NO "

            ' Both keys are trimmed to match the checks in the KeyChange and Leave handlers, then
            ' bound as parameters.
            cmd.Parameters.AddWithValue("@ACTYPE", TbxACTYPE.Text.Trim)
            cmd.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
            ' Only the first matching row is read; when no row matches, the controls stay as the
            ' caller's ClearControl left them.
            If dr.Read() Then
                TbxPS_NO.Text = dr("PS_NO").ToString
                TbxPS_DATE.Text = dr("PS_DATE").ToString
                TbxDUE_DATE.Text = dr("DUE_DATE").ToString
                TbxINV_DATE.Text = dr("INV_DATE").ToString
                TbxPAY_DATE.Text = dr("PAY_DATE").ToString
                TbxDO_NO.Text = dr("DO_NO").ToString
                TbxVCODE.Text = dr("VCODE").ToString
                ' A flag column counts as set only when it holds "*"; any other value, including
                ' NULL (whose ToString is empty), leaves the box unchecked.
                ChkVAT_FLAG.Checked = IIf(dr("VAT_FLAG").ToString = "*", True, False)
                TbxVAT_PCT.Text = dr("VAT_PCT").ToString
                ChkSTORE_FLAG.Checked = IIf(dr("STORE_FLAG").ToString = "*", True, False)
                ChkCASH_FLAG.Checked = IIf(dr("CASH_FLAG").ToString = "*", True, False)
                TbxPS_CODE.Text = dr("PS_CODE").ToString
                TbxPS_AMT.Text = dr("PS_AMT").ToString
                TbxVAT_AMT.Text = dr("VAT_AMT").ToString
                TbxMONTH.Text = dr("MONTH").ToString
                TbxYEAR.Text = dr("YEAR").ToString
                ChkREFUND_FLAG.Checked = IIf(dr("REFUND_FLAG").ToString = "*", True, False)
                ChkREPORT_FLAG.Checked = IIf(dr("REPORT_FLAG").ToString = "*", True, False)
                TbxVAT_REFNO.Text = dr("VAT_REFNO").ToString
                TbxREM.Text = dr("REM").ToString
                TbxINV_MONTH.Text = dr("INV_MONTH").ToString
                TbxINV_YEAR.Text = dr("INV_YEAR").ToString
                ChkSERVICE_FLAG.Checked = IIf(dr("SERVICE_FLAG").ToString = "*", True, False)
                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
            End If


        Catch ex As Exception
            ' Any failure, such as an unreachable server, is shown to the user rather than thrown.
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally returns the shared connection to closed, so the next LoadDetail
            ' can call Open again.
            sqlconn.Close()
        End Try

    End Sub
    Private Sub InitPS_NO_Search()

        ' With no account type, the lookup falls back to the plain control over all PS_NO values
        ' in the table.
        If (TbxACTYPE.Text.Trim = "") Then
            TbxPS_NO.InitControl(sqlconn, "PS_NO", "PS_PURCHASE")
            Exit Sub
        End If

        ' Single quotes are doubled because ACTYPE is pasted straight into the SQL literals below.
        Dim W_ACTYPE As String = TbxACTYPE.Text.Trim.Replace("'", "''")

        Dim SQL, SQL_CNT, SQL_MIN, SQL_GE_MIN, SQL_MAX, SQL_LE_MAX, SQL_RUN As String
        ' Each query keeps the token _@KEY in its text and filters on the current ACTYPE; together
        ' they give a top-50 prefix list, a count, the lowest and highest numbers, the next number
        ' above and below the token, and an exact match.
        SQL = "SELECT TOP 50 PS_NO FROM PS_PURCHASE WHERE PS_NO LIKE '_@KEY' + '%' and ACTYPE = '" & W_ACTYPE & "' ORDER BY PS_NO"
        SQL_CNT = "SELECT COUNT(*) ITEM_COUNT FROM PS_PURCHASE WHERE PS_NO LIKE '_@KEY' + '%' and ACTYPE = '" & W_ACTYPE & "'"
        SQL_MIN = "SELECT TOP 1 PS_NO FROM PS_PURCHASE WHERE ACTYPE = '" & W_ACTYPE & "' ORDER BY PS_NO ASC"
        SQL_GE_MIN = "SELECT TOP 1 PS_NO FROM PS_PURCHASE WHERE PS_NO > '_@KEY' and ACTYPE = '" & W_ACTYPE & "' ORDER BY PS_NO ASC"
        SQL_MAX = "SELECT TOP 1 PS_NO FROM PS_PURCHASE WHERE ACTYPE = '" & W_ACTYPE & "' ORDER BY PS_NO DESC"
        SQL_LE_MAX = "SELECT TOP 1 PS_NO FROM PS_PURCHASE WHERE PS_NO < '_@KEY' and ACTYPE = '" & W_ACTYPE & "' ORDER BY PS_NO DESC"
        SQL_RUN = "SELECT PS_NO FROM PS_PURCHASE WHERE PS_NO = '_@KEY' and ACTYPE = '" & W_ACTYPE & "'"

        TbxPS_NO.InitControlCustom(sqlconn, "PS_NO", "PS_PURCHASE", _
                   SQL, SQL_CNT, SQL_MIN, SQL_GE_MIN, SQL_MAX, SQL_LE_MAX, SQL_RUN)


    End Sub

    Private Sub PSD02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once the form closes.
        My.Forms.mainMenu.mnuPSD02.Enabled = True
    End Sub

    Private Sub PSD02_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()

        TbxPS_NO.popupTextbox.BackColor = Color.Honeydew
        Call InitPS_NO_Search()

    End Sub

    Private Sub TbxPS_NO_KeyChange(ByVal key As String) Handles TbxPS_NO.KeyChange
        ClearControl()
        ' LoadDetail filters on both keys, so it is skipped when either is blank.
        If TbxPS_NO.Text.Trim = "" Or TbxACTYPE.Text.Trim = "" Then Exit Sub
        Call LoadDetail()
    End Sub

    Private Sub TbxPS_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_NO.Leave
        ClearControl()
        If TbxPS_NO.Text.Trim = "" Or TbxACTYPE.Text.Trim = "" Then Exit Sub
        Call LoadDetail()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxACTYPE.Text = ""
        TbxPS_NO.Text = ""
        TbxACTYPE.Focus()
    End Sub

    Private Sub TbxACTYPE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxACTYPE.EditValueChanged
        ' The lookup is rebuilt before PS_NO is emptied, so the next search uses the new type and
        ' no record from the old type stays on screen.
        InitPS_NO_Search()
        ClearControl()
        TbxPS_NO.Text = ""
    End Sub
End Class
