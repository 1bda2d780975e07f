' Maintains the price-history row for one product code. A lookup control keyed on PCODE loads the
' stored row into text boxes, and the buttons save, delete or restore that row through stored
' procedures. Every database method opens the single shared sqlconn and closes it in Finally, so
' these calls must run one after another, never while another holds the connection open. Saving
' first asks ISDATAEXIST whether the code already has a row, and that answer becomes the action
' passed to the save procedure.
Imports DevExpress.XtraEditors
Public Class STD11

    ''' <summary>
    ''' Shared by every query method here and by the TbxPCODE lookup control, which receives it in
    ''' STD11_Load.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(Configuration.GetAccSqlConnString)
    ''' <summary>
    ''' Concatenated into the search template as a literal, so the lookup search returns at most 50
    ''' codes per query.
    ''' </summary>
    Dim ROW_IN_PAGE As Integer = 50
    ''' <summary>
    ''' These templates stay empty until STD11_Load builds them and hands them to
    ''' TbxPCODE.InitControlCustom.
    ''' </summary>
    Private SearchQueryTemplate As String = ""
    Private CountItemTemplate As String = ""
    Private GetTopQryTemplate As String = ""
    Private GetUpQryTemplate As String = ""
    Private GetLastQryTemplate As String = ""
    Private GetDownQryTemplate As String = ""
    Private IsExistQryTemplate As String = ""


    ''' <summary>
    ''' Blanks every detail box but leaves TbxPCODE alone, so callers that want a full reset blank
    ''' the code separately, as STD11_Load and the Clear button do.
    ''' </summary>
    Private Sub ClearControl()
        tbxPNAME.Text = ""
        TbxPSIZE.Text = ""
        TbxLAST_REFNO1.Text = ""
        TbxLAST_DATE1.Text = ""
        TbxLAST_PRC1.Text = ""
        TbxLAST_VCODE1.Text = ""
        TbxLAST_REFNO2.Text = ""
        TbxLAST_DATE2.Text = ""
        TbxLAST_PRC2.Text = ""
        TbxLAST_VCODE2.Text = ""
        TbxLAST_REFNO3.Text = ""
        TbxLAST_DATE3.Text = ""
        TbxLAST_PRC3.Text = ""
        TbxLAST_VCODE3.Text = ""
        TbxLAST_REFNO4.Text = ""
        TbxLAST_DATE4.Text = ""
        TbxLAST_PRC4.Text = ""
        TbxLAST_VCODE4.Text = ""
        TbxLAST_REFNO5.Text = ""
        TbxLAST_DATE5.Text = ""
        TbxLAST_PRC5.Text = ""
        TbxLAST_VCODE5.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

    End Sub

    ''' <summary>
    ''' Fills the boxes from the history row whose code matches the trimmed TbxPCODE text. It writes
    ''' nothing when no row matches, so the boxes only end up blank if a caller cleared them first.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns each date into day/month/year text. The LEFT JOIN keeps the history
            ' row even when the product table has no match, and PNAME and PSIZE then come back as
            ' DBNull and show as empty text.
            cmd.CommandText = " SELECT H.[PCODE], P.PNAME, P.PSIZE, H.[LAST_PRC1], convert(varchar(10),H.[LAST_DATE1],103) LAST_DATE1, H.[LAST_VCODE1], H.[LAST_REFNO1] " & _
                            " , H.[LAST_PRC2], convert(varchar(10),H.[LAST_DATE2],103) LAST_DATE2, H.[LAST_VCODE2], H.[LAST_REFNO2], H.[LAST_PRC3], convert(varchar(10),H.[LAST_DATE3],103) LAST_DATE3, H.[LAST_VCODE3], H.[LAST_REFNO3] " & _
                            " , H.[LAST_PRC4], convert(varchar(10),H.[LAST_DATE4],103) LAST_DATE4, H.[LAST_VCODE4], H.[LAST_REFNO4], H.[LAST_PRC5], convert(varchar(10),H.[LAST_DATE5],103) LAST_DATE5, H.[LAST_VCODE5], H.[LAST_REFNO5] " & _
                            " , H.[USER_ID], convert(varchar(10), H.[UPDATE_DATE], 103) UPDATE_DATE " & _
                            " FROM [PS_PRICE_HISTORY] H LEFT JOIN PS_PRODUCT_CODE P ON H.PCODE = P.PCODE " & _
                            " where h.pcode = @pcode "
            cmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim())
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            ' Only the first row is read. The code is matched with equality, so at most one row is
            ' expected.
            If reader.Read Then
                ' Overwrites the typed code with the value as stored in the table.
                TbxPCODE.Text = reader("PCODE").ToString()
                tbxPNAME.Text = reader("PNAME").ToString()
                TbxPSIZE.Text = reader("PSIZE").ToString()
                TbxLAST_REFNO1.Text = reader("LAST_REFNO1").ToString()
                TbxLAST_PRC1.Text = reader("LAST_PRC1").ToString()
                TbxLAST_DATE1.Text = reader("LAST_DATE1").ToString()
                TbxLAST_VCODE1.Text = reader("LAST_VCODE1").ToString()
                TbxLAST_REFNO2.Text = reader("LAST_REFNO2").ToString()
                TbxLAST_PRC2.Text = reader("LAST_PRC2").ToString()
                TbxLAST_DATE2.Text = reader("LAST_DATE2").ToString()
                TbxLAST_VCODE2.Text = reader("LAST_VCODE2").ToString()
                TbxLAST_REFNO3.Text = reader("LAST_REFNO3").ToString()
                TbxLAST_PRC3.Text = reader("LAST_PRC3").ToString()
                TbxLAST_DATE3.Text = reader("LAST_DATE3").ToString()
                TbxLAST_VCODE3.Text = reader("LAST_VCODE3").ToString()
                TbxLAST_REFNO4.Text = reader("LAST_REFNO4").ToString()
                TbxLAST_PRC4.Text = reader("LAST_PRC4").ToString()
                TbxLAST_DATE4.Text = reader("LAST_DATE4").ToString()
                TbxLAST_VCODE4.Text = reader("LAST_VCODE4").ToString()
                TbxLAST_REFNO5.Text = reader("LAST_REFNO5").ToString()
                TbxLAST_PRC5.Text = reader("LAST_PRC5").ToString()
                TbxLAST_DATE5.Text = reader("LAST_DATE5").ToString()
                TbxLAST_VCODE5.Text = reader("LAST_VCODE5").ToString()
                tbxUSER_ID.Text = reader("USER_ID").ToString()
                tbxUPDATE_DATE.Text = reader("UPDATE_DATE").ToString()
            End If
        Catch ex As Exception
            ' Errors are shown and swallowed, so the caller carries on as if the load had
            ' finished.
            MsgBox(ex.Message)
        Finally
            ' Closing here is what lets the next method call Open on the same connection without
            ' an already-open error.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "U" when a history row exists for the code and "A" when none does. If the query
    ''' throws, the message is shown and the initial empty string is returned. The selected columns
    ''' are never read; only the presence of a row matters.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim ret As String = ""
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " SELECT H.[PCODE], P.PNAME, P.PSIZE, H.[LAST_PRC1], convert(varchar(10),H.[LAST_DATE1],103) LAST_DATE1, H.[LAST_VCODE1], H.[LAST_REFNO1] " & _
                            " , H.[LAST_PRC2], convert(varchar(10),H.[LAST_DATE2],103) LAST_DATE2, H.[LAST_VCODE2], H.[LAST_REFNO2], H.[LAST_PRC3], convert(varchar(10),H.[LAST_DATE3],103) LAST_DATE3, H.[LAST_VCODE3], H.[LAST_REFNO3] " & _
                            " , H.[LAST_PRC4], convert(varchar(10),H.[LAST_DATE4],103) LAST_DATE4, H.[LAST_VCODE4], H.[LAST_REFNO4], H.[LAST_PRC5], convert(varchar(10),H.[LAST_DATE5],103) LAST_DATE5, H.[LAST_VCODE5], H.[LAST_REFNO5] " & _
                            " , H.[USER_ID], convert(varchar(10), H.[UPDATE_DATE], 103) UPDATE_DATE " & _
                            " FROM [PS_PRICE_HISTORY] H LEFT JOIN PS_PRODUCT_CODE P ON H.PCODE = P.PCODE " & _
                            " where h.pcode = @pcode "
            cmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim())
            Dim reader As SqlClient.SqlDataReader = cmd.ExecuteReader()
            If reader.Read Then
                ret = "U"
            Else
                ret = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return ret

    End Function

    Private Function ValidateSave() As Boolean
        ' Only an empty code is rejected. The regex mask on the lookup box shapes what else can be
        ' typed.
        If TbxPCODE.Text = "" Then
            MsgBox("กรุณากรอก [PCODE] ก่อนกดปุ่ม Save")
            TbxPCODE.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub SaveData()
        ' Runs before Open because ISDATAEXIST opens and closes this same connection itself.
        Dim ACTION As String = ISDATAEXIST()
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand
            ' Wraps the single procedure call. Commit is reached only if ExecuteNonQuery returns
            ' without an exception.
            Dim trans As SqlClient.SqlTransaction = sqlconn.BeginTransaction
            cmd = sqlconn.CreateCommand
            cmd.Transaction = trans
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD11_PROC001]"
            ' For example, a code already in the history table sends "U"; a new code sends "A".
            cmd.Parameters.AddWithValue("@p_ACTION", ACTION)
            ' Each box is trimmed and tested, and blank text is sent as DBNull instead of an empty
            ' string.
            cmd.Parameters.AddWithValue("@p_pcode", IIf(TbxPCODE.Text.Trim() = "", DBNull.Value, TbxPCODE.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_pname", IIf(tbxPNAME.Text.Trim = "", DBNull.Value, tbxPNAME.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_psize", IIf(TbxPSIZE.Text.Trim = "", DBNull.Value, TbxPSIZE.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_refno1", IIf(TbxLAST_REFNO1.Text.Trim() = "", DBNull.Value, TbxLAST_REFNO1.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_prc1", IIf(TbxLAST_PRC1.Text.Trim() = "", DBNull.Value, TbxLAST_PRC1.Text.Trim()))
            ' IIf evaluates both of its branches, so ThDate2DBDate is called even when the date
            ' box is empty; only the chosen value is sent.
            cmd.Parameters.AddWithValue("@p_last_date1", IIf(TbxLAST_DATE1.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLAST_DATE1.Text.Trim())))
            ' The emptiness test trims the text, but the value sent is the box text as typed,
            ' untrimmed.
            cmd.Parameters.AddWithValue("@p_last_vcode1", IIf(TbxLAST_VCODE1.Text.Trim() = "", DBNull.Value, TbxLAST_VCODE1.Text))
            cmd.Parameters.AddWithValue("@p_last_refno2", IIf(TbxLAST_REFNO2.Text.Trim() = "", DBNull.Value, TbxLAST_REFNO2.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_prc2", IIf(TbxLAST_PRC2.Text.Trim() = "", DBNull.Value, TbxLAST_PRC2.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_date2", IIf(TbxLAST_DATE2.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLAST_DATE2.Text.Trim())))
            cmd.Parameters.AddWithValue("@p_last_vcode2", IIf(TbxLAST_VCODE2.Text.Trim() = "", DBNull.Value, TbxLAST_VCODE2.Text))
            cmd.Parameters.AddWithValue("@p_last_refno3", IIf(TbxLAST_REFNO3.Text.Trim() = "", DBNull.Value, TbxLAST_REFNO3.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_prc3", IIf(TbxLAST_PRC3.Text.Trim() = "", DBNull.Value, TbxLAST_PRC3.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_date3", IIf(TbxLAST_DATE3.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLAST_DATE3.Text.Trim())))
            cmd.Parameters.AddWithValue("@p_last_vcode3", IIf(TbxLAST_VCODE3.Text.Trim() = "", DBNull.Value, TbxLAST_VCODE3.Text))
            cmd.Parameters.AddWithValue("@p_last_refno4", IIf(TbxLAST_REFNO4.Text.Trim() = "", DBNull.Value, TbxLAST_REFNO4.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_prc4", IIf(TbxLAST_PRC4.Text.Trim() = "", DBNull.Value, TbxLAST_PRC4.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_date4", IIf(TbxLAST_DATE4.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLAST_DATE4.Text.Trim())))
            cmd.Parameters.AddWithValue("@p_last_vcode4", IIf(TbxLAST_VCODE4.Text.Trim = "", DBNull.Value, TbxLAST_VCODE4.Text))
            cmd.Parameters.AddWithValue("@p_last_refno5", IIf(TbxLAST_REFNO5.Text.Trim() = "", DBNull.Value, TbxLAST_REFNO5.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_prc5", IIf(TbxLAST_PRC5.Text.Trim() = "", DBNull.Value, TbxLAST_PRC5.Text.Trim()))
            cmd.Parameters.AddWithValue("@p_last_date5", IIf(TbxLAST_DATE5.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLAST_DATE5.Text.Trim())))
            cmd.Parameters.AddWithValue("@p_last_vcode5", IIf(TbxLAST_VCODE5.Text.Trim = "", DBNull.Value, TbxLAST_VCODE5.Text))
            ' The logged-in user goes to the procedure with every save.
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()
            trans.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the delete procedure for the trimmed code with no prompt of its own. The Cancel button
    ''' handler asks for confirmation before calling this.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD11_PROC002]"
            cmd.Parameters.AddWithValue("@p_pcode", TbxPCODE.Text.Trim())
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the restore procedure for the trimmed code. Like DeleteData, it uses no transaction.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD11_PROC003]"
            cmd.Parameters.AddWithValue("@p_pcode", TbxPCODE.Text.Trim())
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub STD11_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the menu entry again when this form closes.
        mainMenu.mnuSTD11.Enabled = True
    End Sub

    Private Sub STD11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Assigns the connection string again before the lookup control is given the connection.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        ' '_@KEY' sits inside a quoted SQL literal, so it is plain template text, not a SqlCommand
        ' parameter.
        SearchQueryTemplate = "SELECT TOP " & ROW_IN_PAGE & " R.PCODE, P.PNAME FROM PS_PRICE_HISTORY R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                            "WHERE R.PCODE LIKE '_@KEY' + '%' ORDER BY R.PCODE "
        CountItemTemplate = "SELECT COUNT(*) ITEM_COUNT FROM PS_PRICE_HISTORY WHERE PCODE LIKE '_@KEY' + '%'"
        ' The first-code, next-code, last-code and previous-code templates all order by PCODE, so
        ' stepping through records follows the string order of the codes.
        GetTopQryTemplate = "SELECT TOP 1 PCODE FROM PS_PRICE_HISTORY " & _
                        " ORDER BY PCODE ASC"
        GetUpQryTemplate = "SELECT TOP 1 PCODE FROM PS_PRICE_HISTORY WHERE PCODE > '_@KEY' ORDER BY PCODE ASC"
        GetLastQryTemplate = "SELECT TOP 1 PCODE FROM PS_PRICE_HISTORY ORDER BY PCODE DESC"
        GetDownQryTemplate = "SELECT TOP 1 PCODE FROM PS_PRICE_HISTORY WHERE PCODE < '_@KEY' ORDER BY PCODE DESC"
        IsExistQryTemplate = "SELECT PCODE FROM PS_PRICE_HISTORY WHERE PCODE = '_@KEY'"
        TbxPCODE.InitControlCustom(sqlconn, "PCODE", "PS_PRICE_HISTORY", SearchQueryTemplate, CountItemTemplate, GetTopQryTemplate, GetUpQryTemplate, GetLastQryTemplate, GetDownQryTemplate, IsExistQryTemplate)
        TbxPCODE.popupTextbox.Properties.Mask.MaskType = Mask.MaskType.RegEx
        ' Accepts codes shaped like 12-34567-89: two digits, five digits and two digits, separated
        ' by hyphens.
        TbxPCODE.popupTextbox.Properties.Mask.EditMask = "\d\d-\d{5}-\d\d"
        ' With placeholders hidden, an unfinished code shows no mask characters in the box.
        TbxPCODE.popupTextbox.Properties.Mask.ShowPlaceHolders = False

        ' Starts with every box blank, including the code.
        ClearControl()
        TbxPCODE.Text = ""

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            ' Saves, then reloads so the boxes show what the query now returns for the same code.
            ' The boxes are not cleared first, so values stay on screen if no row comes back.
            SaveData()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxPCODE.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' The button caption chooses the action: "RE-USE" restores the row, and any other caption
        ' deletes it after the user confirms.
        If btnCANCEL.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ' Clears first, then reloads. If the row is gone the boxes stay blank; if a row
                ' remains for the code, it is shown again.
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub

    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        ' Clearing before the empty-code check means erasing the code also blanks every detail
        ' box.
        ClearControl()
        If TbxPCODE.Text.Trim = "" Then Return
        LoadDetail()
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        ' Repeats the key-change logic when focus leaves the code box, so the details shown always
        ' match the code left in it.
        ClearControl()
        If TbxPCODE.Text.Trim = "" Then Return
        LoadDetail()
    End Sub
End Class
