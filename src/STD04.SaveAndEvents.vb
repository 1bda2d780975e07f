Imports System.Data.SqlClient
Partial Public Class STD04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set to True only after the stored procedure has run and the transaction has committed.
    ''' BtnSave_Click reads it right after SaveData to decide whether to reload the detail.
    ''' </summary>
    Private blnSaveDataCompleted As Boolean = False

    'save data to table
    Private Sub SaveData()
        ' When TbxPCode.IsDataExist is True, the action code "U" is sent to STD04_PROC001.
        ' Otherwise "A" is sent.
        Dim strAction As String = IIf(TbxPCode.IsDataExist, "U", "A")
        ' Reset before each attempt, so an exception anywhere below leaves it False.
        blnSaveDataCompleted = False
        Try
            ' SqlConn is shared with DeleteData and TbxLastVcode_Leave, and each closes it in
            ' Finally. Opening a SqlConnection that is already open throws.
            SqlConn.Open()
            'create transection
            Dim MyTrans As SqlTransaction = SqlConn.BeginTransaction
            'crate SQL command
            Dim MyComm As SqlCommand = SqlConn.CreateCommand
            ' A command on a connection with a pending local transaction must carry that
            ' transaction, or SqlClient refuses to execute it.
            MyComm.Transaction = MyTrans
            MyComm.CommandType = CommandType.StoredProcedure
            MyComm.CommandText = "[STD04_PROC001]"
            MyComm.Parameters.AddWithValue("@p_ACTION", strAction)
            MyComm.Parameters.AddWithValue("@p_pcode", TbxPCode.Text.Trim)
            ' Blank month and year are sent as DBNull. Non-blank values are passed as typed,
            ' without Trim, unlike the other fields.
            MyComm.Parameters.AddWithValue("@p_month", IIf(TbxMonth.Text.Trim = "", DBNull.Value, TbxMonth.Text))
            MyComm.Parameters.AddWithValue("@p_year", IIf(TbxYear.Text.Trim = "", DBNull.Value, TbxYear.Text))
            MyComm.Parameters.AddWithValue("@p_stockQty", IIf(TbxStockQTY.Text.Trim = "", DBNull.Value, TbxStockQTY.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_avrprc", IIf(TbxAVRPrc.Text.Trim = "", DBNull.Value, TbxAVRPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_lastprc", IIf(TbxLastPrc.Text.Trim = "", DBNull.Value, TbxLastPrc.Text.Trim))
            ' VB's IIf evaluates both branches, so ThDate2DBDate is still called on
            ' TbxLastDate.Text even when it is blank. Only the chosen value is sent.
            MyComm.Parameters.AddWithValue("@p_lastdate", IIf(TbxLastDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxLastDate.Text)))
            MyComm.Parameters.AddWithValue("@p_lastvcode", IIf(TbxLastVcode.Text.Trim = "", DBNull.Value, TbxLastVcode.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_reorder", IIf(TbxReorder.Text.Trim = "", DBNull.Value, TbxReorder.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_orderqty", IIf(TbxOrderQTY.Text.Trim = "", DBNull.Value, TbxOrderQTY.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_stdprc", IIf(TbxSTDPrc.Text.Trim = "", DBNull.Value, TbxSTDPrc.Text.Trim))
            ' Each month, January to December, and the end-of-year pair send a quantity and a
            ' price. Blank boxes become DBNull, and others go as trimmed text for the procedure's
            ' parameter types to convert.
            MyComm.Parameters.AddWithValue("@p_janqty", IIf(tbxJanQTY.Text.Trim = "", DBNull.Value, tbxJanQTY.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_janprc", IIf(tbxJanPrc.Text.Trim = "", DBNull.Value, tbxJanPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_febqty", IIf(TbxFebQty.Text.Trim = "", DBNull.Value, TbxFebQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_febprc", IIf(TbxFebPrc.Text.Trim = "", DBNull.Value, TbxFebPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_marqty", IIf(tbxMarQty.Text.Trim = "", DBNull.Value, tbxMarQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_marprc", IIf(tbxMarPrc.Text.Trim = "", DBNull.Value, tbxMarPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_aprqty", IIf(TbxAprQty.Text.Trim = "", DBNull.Value, TbxAprQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_aprprc", IIf(TbxAprPrc.Text.Trim = "", DBNull.Value, TbxAprPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_mayqty", IIf(tbxMayQty.Text.Trim = "", DBNull.Value, tbxMayQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_mayprc", IIf(tbxMayPrc.Text.Trim = "", DBNull.Value, tbxMayPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_junqty", IIf(TbxJunQty.Text.Trim = "", DBNull.Value, TbxJunQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_junprc", IIf(TbxJunPrc.Text.Trim = "", DBNull.Value, TbxJunPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_julqty", IIf(tbxJulQty.Text.Trim = "", DBNull.Value, tbxJulQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_julprc", IIf(tbxJulPrc.Text.Trim = "", DBNull.Value, tbxJulPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_augqty", IIf(TbxAugQty.Text.Trim = "", DBNull.Value, TbxAugQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_augprc", IIf(TbxAugPrc.Text.Trim = "", DBNull.Value, TbxAugPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_sepqty", IIf(tbxSepQty.Text.Trim = "", DBNull.Value, tbxSepQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_sepprc", IIf(tbxSepPrc.Text.Trim = "", DBNull.Value, tbxSepPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_octqty", IIf(TbxOctQty.Text.Trim = "", DBNull.Value, TbxOctQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_octprc", IIf(TbxOctPrc.Text.Trim = "", DBNull.Value, TbxOctPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_novqty", IIf(tbxNovQty.Text.Trim = "", DBNull.Value, tbxNovQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_novprc", IIf(tbxNovPrc.Text.Trim = "", DBNull.Value, tbxNovPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_decqty", IIf(TbxDecQty.Text.Trim = "", DBNull.Value, TbxDecQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_decprc", IIf(TbxDecPrc.Text.Trim = "", DBNull.Value, TbxDecPrc.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_eoyqty", IIf(TbxEoyQty.Text.Trim = "", DBNull.Value, TbxEoyQty.Text.Trim))
            MyComm.Parameters.AddWithValue("@p_eoyprc", IIf(TbxEoyPrc.Text.Trim = "", DBNull.Value, TbxEoyPrc.Text.Trim))
            ' The logged-in user from Configuration.LoginUser is passed with every save.
            MyComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' If this throws, Commit is skipped and the Catch only shows the message. Closing the
            ' connection in Finally then rolls back the pending transaction.
            MyComm.ExecuteNonQuery()
            MyTrans.Commit()
            blnSaveDataCompleted = True
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and failure alike, so the next handler can open SqlConn again.
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs STD04_PROC002 for the product code and year without a transaction. Errors are only
    ''' shown in a message box, so btnCANCEL_Click carries on either way.
    ''' </summary>
    Private Sub DeleteData()
        Try
            SqlConn.Open()
            'crate SQL command
            Dim MyComm As SqlCommand = SqlConn.CreateCommand
            MyComm.CommandType = CommandType.StoredProcedure
            MyComm.CommandText = "[STD04_PROC002]"
            MyComm.Parameters.AddWithValue("@PCODE", TbxPCode.Text.Trim)
            ' The year is sent as typed, or as DBNull when blank, the same way SaveData sends it.
            MyComm.Parameters.AddWithValue("@p_year", IIf(TbxYear.Text.Trim = "", DBNull.Value, TbxYear.Text))
            MyComm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            MyComm.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the mainMenu.mnuSTD04 menu item when this form closes.
    ''' </summary>
    Private Sub STD04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD04.Enabled = True
    End Sub

    Private Sub STD04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControlCustom receives SqlConn below.
        SqlConn.ConnectionString = Configuration.GetAccSqlConnString
        'TemplateQuery
        SearchQueryTemplate = "SELECT DISTINCT TOP " & ROW_IN_PAGE & " R.PCODE, P.PNAME FROM PS_STOCK_REMAIN R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE WHERE R.PCODE LIKE '_@KEY' + '%' ORDER BY R.PCODE "
        CountItemTemplate = "SELECT COUNT(*) ITEM_COUNT FROM PS_STOCK_REMAIN WHERE PCODE LIKE '_@KEY' + '%'"
        ' Top and last give the lowest and highest PCODE. Up and down give the nearest code
        ' strictly above or below the key.
        GetTopQryTemplate = "SELECT TOP 1 PCODE FROM PS_STOCK_REMAIN  ORDER BY PCODE ASC"
        GetUpQryTemplate = "SELECT TOP 1 PCODE FROM PS_STOCK_REMAIN WHERE PCODE > '_@KEY' ORDER BY PCODE ASC"
        GetLastQryTemplate = "SELECT TOP 1 PCODE FROM PS_STOCK_REMAIN ORDER BY PCODE DESC"
        GetDownQryTemplate = "SELECT TOP 1 PCODE FROM PS_STOCK_REMAIN WHERE PCODE < '_@KEY' ORDER BY PCODE DESC"
        IsExistQryTemplate = "SELECT PCODE FROM PS_STOCK_REMAIN WHERE PCODE = '_@KEY'"

        'assign Default Value
        TbxYear.Text = ACC_YEAR
        ' TbxPCode receives the shared connection, the key column, the table and all seven
        ' templates. It uses them for its own searching and stepping through codes.
        TbxPCode.InitControlCustom(SqlConn, "PCODE", _
            "PS_STOCK_REMAIN", SearchQueryTemplate, _
            CountItemTemplate, GetTopQryTemplate, _
            GetUpQryTemplate, GetLastQryTemplate, GetDownQryTemplate, _
            IsExistQryTemplate)
        ' The form opens with ACC_YEAR filled in and the detail controls cleared.
        ClearControl()
    End Sub

    ''' <summary>
    ''' A key change clears the detail first, so a blank code leaves the form empty. Otherwise the
    ''' detail is reloaded for the new code.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCode.KeyChange
        ClearControl()
        If TbxPCode.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' This is the same clear-then-load sequence as the key-change handler, run when focus leaves
    ''' the code box.
    ''' </summary>
    Private Sub Tbxpcode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCode.Leave
        ClearControl()
        If TbxPCode.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Leaving the year box reloads the detail for the current code. If no code is entered, it only
    ''' clears.
    ''' </summary>
    Private Sub TbxYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        ClearControl()
        If TbxPCode.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Nothing is saved unless ValidateSave returns True. The detail is reloaded only after a
    ''' committed save, so a failed save keeps the typed values for correction.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = True Then
            SaveData()
            If blnSaveDataCompleted Then LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Clears the detail, puts back the default ACC_YEAR and empties the code. Because the code is
    ''' emptied in code here, the Leave handlers are not triggered and no reload runs.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxYear.Text = ACC_YEAR
        TbxPCode.Text = ""
    End Sub

    ''' <summary>
    ''' Although it handles btnCANCEL, this deletes the record for the code and year after a Yes
    ''' answer. ClearControl and LoadDetail then run whether or not the delete succeeded.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        Dim strMsg As String = "Do You Want to Delete this Data ?"
        Dim result As DialogResult = MessageBox.Show(strMsg, "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
        If result = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ClearControl()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Checks the vendor code against PS_VENDER rows whose CANCEL_FLAG is NULL.
    ''' </summary>
    Private Sub TbxLastVcode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLastVcode.Leave
        If TbxLastVcode.Text.Trim = "" Then
            ' Text made only of spaces is replaced with an empty string, and no lookup runs.
            TbxLastVcode.Text = ""
            Exit Sub
        End If
        Try
            SqlConn.Open()
            Dim myComm As SqlCommand = SqlConn.CreateCommand
            myComm.CommandText = "select VCODE from PS_VENDER where CANCEL_FLAG is NULL and VCODE = @VCODE"
            myComm.Parameters.AddWithValue("@VCODE", TbxLastVcode.Text.Trim)
            Dim dr As SqlDataReader = myComm.ExecuteReader
            If dr.Read = True Then
                ' On a match, the typed text is replaced by the stored VCODE.
                TbxLastVcode.Text = dr.Item("VCODE").ToString
            Else
                MsgBox("This [VCODE] not Found.")
                ' On a miss, focus returns to the box. Exit Sub inside Try still runs Finally, so
                ' the connection is closed.
                TbxLastVcode.Focus()
                Exit Sub
            End If
            dr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

End Class
