Imports System.Data.SqlClient
Partial Public Class STD17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    '''     clear ค่าบน Control
    ''' </summary>
    Private Sub ClearControl()
        ' Blanks every detail field but not TbxPCODE, so the key stays in place while old values
        ' are removed before a reload; btnCLEAR_Click clears the key itself.
        TbxPNAME.Text = ""
        TbxPSIZE.Text = ""
        TbxMONTH.Text = ""
        TbxSTOCK_QTY.Text = ""
        TbxAVR_PRC.Text = ""
        TbxLAST_PRC.Text = ""
        TbxLAST_DATE.Text = ""
        TbxLAST_VCODE.Text = ""
        TbxREORDER.Text = ""
        TbxORDER_QTY.Text = ""
        TbxSTD_PRC.Text = ""
        TbxJAN_QTY.Text = ""
        TbxJAN_PRC.Text = ""
        TbxFEB_QTY.Text = ""
        TbxFEB_PRC.Text = ""
        TbxMAR_QTY.Text = ""
        TbxMAR_PRC.Text = ""
        TbxAPR_QTY.Text = ""
        TbxAPR_PRC.Text = ""
        TbxMAY_QTY.Text = ""
        TbxMAY_PRC.Text = ""
        TbxJUN_QTY.Text = ""
        TbxJUN_PRC.Text = ""
        TbxJUL_QTY.Text = ""
        TbxJUL_PRC.Text = ""
        TbxAUG_QTY.Text = ""
        TbxAUG_PRC.Text = ""
        TbxSEP_QTY.Text = ""
        TbxSEP_PRC.Text = ""
        TbxOCT_QTY.Text = ""
        TbxOCT_PRC.Text = ""
        TbxNOV_QTY.Text = ""
        TbxNOV_PRC.Text = ""
        TbxDEC_QTY.Text = ""
        TbxDEC_PRC.Text = ""
        TbxEOY_QTY.Text = ""
        TbxEOY_PRC.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    ''' <summary>
    '''     load ข้อมูลลง Control
    ''' </summary>
    Private Sub LoadDetail()
        ' Looks up the single ledger row whose PCODE equals the trimmed key and copies its columns
        ' into the text boxes; callers run ClearControl first, so a lookup that finds nothing
        ' leaves the fields empty.
        Dim sqlcomm As SqlCommand
        Dim sqlread As SqlDataReader
        Try
            ' Uses the form-wide connection, which the Finally block closes again whether the
            ' query succeeds, finds nothing or throws.
            sqlconn.Open()
            sqlcomm = sqlconn.CreateCommand
            ' The WHERE clause joins ledger and product tables as an inner join, so a ledger PCODE
            ' with no matching PS_PRODUCT_CODE row returns nothing and is reported as not found,
            ' unlike the LEFT JOIN search template set in STD17_Load.
            sqlcomm.CommandText = " select PL.PCODE, PL.[MONTH], PL.STOCK_QTY, PL.AVR_PRC, PL.LAST_PRC, PL.LAST_DATE, PL.LAST_VCODE, PL.REORDER, PL.ORDER_QTY, PL.STD_PRC  " & vbTab & _
                ", PL.JAN_QTY, PL.JAN_PRC, PL.FEB_QTY, PL.FEB_PRC, PL.MAR_QTY, PL.MAR_PRC, PL.APR_QTY, PL.APR_PRC, PL.MAY_QTY, PL.MAY_PRC, PL.JUN_QTY, PL.JUN_PRC  " & vbTab & _
                ", PL.JUL_QTY, PL.JUL_PRC, PL.AUG_QTY, PL.AUG_PRC, PL.SEP_QTY, PL.SEP_PRC, PL.OCT_QTY, PL.OCT_PRC, PL.NOV_QTY, PL.NOV_PRC, PL.DEC_QTY, PL.DEC_PRC  " & vbTab & _
                ", PL.EOY_QTY, PL.EOY_PRC, PL.[USER_ID], PL.UPDATE_DATE, PL.UPDATE_TIME, PL.USER_ID2, PL.UPDATE_DATE2, PL.UPDATE_TIME2  " & vbTab & _
                ", PC.PNAME, PC.PSIZE  " & _
                "from PS_PERSON_STUFF_LEDGER PL, PS_PRODUCT_CODE PC  " & _
                "where PL.PCODE = PC.PCODE  " & "  AND PL.PCODE = @PCODE "
            ' The key is bound as a parameter rather than concatenated, so quotes typed into the
            ' box cannot change the statement.
            sqlcomm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            sqlread = sqlcomm.ExecuteReader
            ' Only the first row is read; PCODE is compared for equality, so duplicates past the
            ' first would be ignored.
            If sqlread.Read Then
                ' Rewrites the key box with the stored value, so surrounding spaces the user typed
                ' are replaced by the database form of the code.
                TbxPCODE.Text = sqlread!PCODE.ToString
                TbxPNAME.Text = sqlread!PNAME.ToString
                TbxPSIZE.Text = sqlread!PSIZE.ToString
                TbxMONTH.Text = sqlread!MONTH.ToString
                TbxSTOCK_QTY.Text = sqlread!STOCK_QTY.ToString
                TbxAVR_PRC.Text = sqlread!AVR_PRC.ToString
                TbxLAST_PRC.Text = sqlread!LAST_PRC.ToString
                TbxLAST_DATE.Text = sqlread!LAST_DATE.ToString
                TbxLAST_VCODE.Text = sqlread!LAST_VCODE.ToString
                TbxREORDER.Text = sqlread!REORDER.ToString
                TbxORDER_QTY.Text = sqlread!ORDER_QTY.ToString
                TbxSTD_PRC.Text = sqlread!STD_PRC.ToString
                TbxJAN_QTY.Text = sqlread!JAN_QTY.ToString
                TbxJAN_PRC.Text = sqlread!JAN_PRC.ToString
                TbxFEB_QTY.Text = sqlread!FEB_QTY.ToString
                TbxFEB_PRC.Text = sqlread!FEB_PRC.ToString
                TbxMAR_QTY.Text = sqlread!MAR_QTY.ToString
                TbxMAR_PRC.Text = sqlread!MAR_PRC.ToString
                TbxAPR_QTY.Text = sqlread!APR_QTY.ToString
                TbxAPR_PRC.Text = sqlread!APR_PRC.ToString
                TbxMAY_QTY.Text = sqlread!MAY_QTY.ToString
                TbxMAY_PRC.Text = sqlread!MAY_PRC.ToString
                TbxJUN_QTY.Text = sqlread!JUN_QTY.ToString
                TbxJUN_PRC.Text = sqlread!JUN_PRC.ToString
                TbxJUL_QTY.Text = sqlread!JUL_QTY.ToString
                TbxJUL_PRC.Text = sqlread!JUL_PRC.ToString
                TbxAUG_QTY.Text = sqlread!AUG_QTY.ToString
                TbxAUG_PRC.Text = sqlread!AUG_PRC.ToString
                TbxSEP_QTY.Text = sqlread!SEP_QTY.ToString
                TbxSEP_PRC.Text = sqlread!SEP_PRC.ToString
                TbxOCT_QTY.Text = sqlread!OCT_QTY.ToString
                TbxOCT_PRC.Text = sqlread!OCT_PRC.ToString
                TbxNOV_QTY.Text = sqlread!NOV_QTY.ToString
                TbxNOV_PRC.Text = sqlread!NOV_PRC.ToString
                TbxDEC_QTY.Text = sqlread!DEC_QTY.ToString
                TbxDEC_PRC.Text = sqlread!DEC_PRC.ToString
                TbxEOY_QTY.Text = sqlread!EOY_QTY.ToString
                TbxEOY_PRC.Text = sqlread!EOY_PRC.ToString
                tbxUSER_ID.Text = sqlread!USER_ID.ToString
                tbxUPDATE_DATE.Text = sqlread!UPDATE_DATE.ToString
            Else
                ' No row found: the message is shown and focus returns to the key box so another
                ' code can be entered.
                MsgBox("ไม่พบ รหัสแยกประเภทนี้")
                TbxPCODE.Focus()
            End If
            sqlread.Close()
        Catch ex As Exception
            ' Any database or conversion error is shown as its message text instead of propagating
            ' out of the event handler.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub STD17_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Sets the main menu's STD17 item enabled when this form closes.
        mainMenu.mnuSTD17.Enabled = True
    End Sub

    Private Sub STD17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()

        ' Each template carries the token '_@KEY' inside its quotes and is passed to
        ' TbxPCODE.InitControlCustom; ROW_IN_PAGE is fixed into TOP here, at load time. Search and
        ' count are prefix matches, e.g. key A1 gives LIKE 'A1' + '%', matching A1, A10 and A1X.
        SearchQueryTemplate = "SELECT TOP " & ROW_IN_PAGE & " R.PCODE, P.PNAME FROM PS_PERSON_STUFF_LEDGER R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE WHERE R.PCODE LIKE '_@KEY' + '%' ORDER BY R.PCODE "
        CountItemTemplate = "SELECT COUNT(*) ITEM_COUNT FROM PS_PERSON_STUFF_LEDGER WHERE PCODE LIKE '_@KEY' + '%'"
        GetTopQryTemplate = "SELECT TOP 1 PCODE FROM PS_PERSON_STUFF_LEDGER  ORDER BY PCODE ASC"
        ' Up finds the next PCODE strictly greater than the key and Down the next strictly smaller
        ' one; Top and Last take the smallest and largest PCODE in the ledger table.
        GetUpQryTemplate = "SELECT TOP 1 PCODE FROM PS_PERSON_STUFF_LEDGER WHERE PCODE > '_@KEY' ORDER BY PCODE ASC"
        GetLastQryTemplate = "SELECT TOP 1 PCODE FROM PS_PERSON_STUFF_LEDGER ORDER BY PCODE DESC"
        GetDownQryTemplate = "SELECT TOP 1 PCODE FROM PS_PERSON_STUFF_LEDGER WHERE PCODE < '_@KEY' ORDER BY PCODE DESC"
        ' The existence check uses exact equality on PCODE, not the prefix match used by search
        ' and count.
        IsExistQryTemplate = "SELECT PCODE FROM PS_PERSON_STUFF_LEDGER WHERE PCODE = '_@KEY'"

        ' Connection, key column, table name and the seven templates are handed to the key box,
        ' all built against PS_PERSON_STUFF_LEDGER.
        TbxPCODE.InitControlCustom(sqlconn, "PCODE", "PS_PERSON_STUFF_LEDGER" _
                                , SearchQueryTemplate, CountItemTemplate, GetTopQryTemplate _
                                , GetUpQryTemplate, GetLastQryTemplate, GetDownQryTemplate, IsExistQryTemplate)
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' Clears the key as well, which ClearControl leaves untouched, then puts the cursor back
        ' for a new entry.
        TbxPCODE.Text = ""
        TbxPCODE.Focus()
    End Sub

#Region "Textbox Leave"
    ''' <summary>
    ''' Both KeyChange and Leave follow the same sequence: clear the fields, then query only when
    ''' the trimmed key is non-blank, so a blank or all-space key never reaches the database and
    ''' just leaves the form empty.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        ClearControl()
        If TbxPCODE.Text.Trim() <> "" Then
            Call LoadDetail()
        End If
    End Sub

    Private Sub TbxPCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        ClearControl()
        If TbxPCODE.Text.Trim() <> "" Then
            Call LoadDetail()
        End If
    End Sub
#End Region

End Class
