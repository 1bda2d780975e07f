Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Partial Public Class STD16
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties every detail box except TbxPCODE, so callers run it before a lookup and stale values
    ''' from the previous code never stay on screen when the next lookup finds nothing or raises an
    ''' error.
    ''' </summary>
    Private Sub ClearControl()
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

#Region "Load Detail"
    ''' <summary>
    ''' Looks up the trimmed code in TbxPCODE and fills the detail boxes from the first matching
    ''' row. It uses the form's shared sqlconn, opening it here and closing it in Finally. The
    ''' connection must therefore be closed on entry, or Open throws and the error is only shown in
    ''' a message box.
    ''' </summary>
    Private Sub LoadDetail()
        Dim reader As SqlDataReader
        Dim queryString As String

        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The comma join with the PL.PCODE = PC.PCODE condition acts as an inner join. A
            ' ledger row whose code has no PS_PRODUCT_CODE row returns nothing and leads to the
            ' not-found message, even though the LEFT JOIN search query in STD16_Load still lists
            ' that code.
            queryString = " select PL.PCODE, PL.[MONTH], PL.STOCK_QTY, PL.AVR_PRC, PL.LAST_PRC" & _
            ", PL.LAST_DATE, PL.LAST_VCODE, PL.REORDER, PL.ORDER_QTY, PL.STD_PRC " & _
            " " & vbTab & ", PL.JAN_QTY, PL.JAN_PRC, PL.FEB_QTY, PL.FEB_PRC, PL.MAR_QTY, PL.MAR_PRC" & _
            ", PL.APR_QTY, PL.APR_PRC, PL.MAY_QTY, PL.MAY_PRC, PL.JUN_QTY, PL.JUN_PRC " & _
            " " & vbTab & ", PL.JUL_QTY, PL.JUL_PRC, PL.AUG_QTY, PL.AUG_PRC, PL.SEP_QTY, PL.SEP_PRC" & _
            ", PL.OCT_QTY, PL.OCT_PRC, PL.NOV_QTY, PL.NOV_PRC, PL.DEC_QTY, PL.DEC_PRC " & _
            " " & vbTab & ", PL.EOY_QTY, PL.EOY_PRC, PL.[USER_ID], PL.UPDATE_DATE, PL.UPDATE_TIME" & _
            ", PL.USER_ID2, PL.UPDATE_DATE2, PL.UPDATE_TIME2 " & _
            " " & vbTab & ", PC.PNAME, PC.PSIZE " & _
            " from PS_SPECIAL_ORDER_LEDGER PL, PS_PRODUCT_CODE PC " & _
            " where PL.PCODE = PC.PCODE " & _
            "   AND PL.PCODE = @PCODE "

            cmd.CommandText = queryString

            ' The value goes in as a parameter, not by string concatenation, and is trimmed first,
            ' so a typed " A01 " looks up "A01".
            cmd.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)

            reader = cmd.ExecuteReader()

            ' Only the first row is read. Any further rows with the same PCODE are ignored. A NULL
            ' column becomes DBNull, whose ToString is an empty string, so NULL fields show as
            ' blank boxes.
            If reader.Read() Then
                ' Writes back the code as stored in the table, which can differ from what was
                ' typed, for example in trailing spaces.
                TbxPCODE.Text = reader.Item("PCODE").ToString
                TbxPNAME.Text = reader.Item("PNAME").ToString
                TbxPSIZE.Text = reader.Item("PSIZE").ToString

                TbxMONTH.Text = reader.Item("MONTH").ToString
                TbxSTOCK_QTY.Text = reader.Item("STOCK_QTY").ToString
                TbxAVR_PRC.Text = reader.Item("AVR_PRC").ToString
                TbxLAST_PRC.Text = reader.Item("LAST_PRC").ToString
                TbxLAST_DATE.Text = reader.Item("LAST_DATE").ToString
                TbxLAST_VCODE.Text = reader.Item("LAST_VCODE").ToString
                TbxREORDER.Text = reader.Item("REORDER").ToString
                TbxORDER_QTY.Text = reader.Item("ORDER_QTY").ToString
                TbxSTD_PRC.Text = reader.Item("STD_PRC").ToString

                TbxJAN_QTY.Text = reader.Item("JAN_QTY").ToString
                TbxJAN_PRC.Text = reader.Item("JAN_PRC").ToString
                TbxFEB_QTY.Text = reader.Item("FEB_QTY").ToString
                TbxFEB_PRC.Text = reader.Item("FEB_PRC").ToString
                TbxMAR_QTY.Text = reader.Item("MAR_QTY").ToString
                TbxMAR_PRC.Text = reader.Item("MAR_PRC").ToString
                TbxAPR_QTY.Text = reader.Item("APR_QTY").ToString
                TbxAPR_PRC.Text = reader.Item("APR_PRC").ToString
                TbxMAY_QTY.Text = reader.Item("MAY_QTY").ToString
                TbxMAY_PRC.Text = reader.Item("MAY_PRC").ToString
                TbxJUN_QTY.Text = reader.Item("JUN_QTY").ToString
                TbxJUN_PRC.Text = reader.Item("JUN_PRC").ToString
                TbxJUL_QTY.Text = reader.Item("JUL_QTY").ToString
                TbxJUL_PRC.Text = reader.Item("JUL_PRC").ToString
                TbxAUG_QTY.Text = reader.Item("AUG_QTY").ToString
                TbxAUG_PRC.Text = reader.Item("AUG_PRC").ToString
                TbxSEP_QTY.Text = reader.Item("SEP_QTY").ToString
                TbxSEP_PRC.Text = reader.Item("SEP_PRC").ToString
                TbxOCT_QTY.Text = reader.Item("OCT_QTY").ToString
                TbxOCT_PRC.Text = reader.Item("OCT_PRC").ToString
                TbxNOV_QTY.Text = reader.Item("NOV_QTY").ToString
                TbxNOV_PRC.Text = reader.Item("NOV_PRC").ToString
                TbxDEC_QTY.Text = reader.Item("DEC_QTY").ToString
                TbxDEC_PRC.Text = reader.Item("DEC_PRC").ToString
                TbxEOY_QTY.Text = reader.Item("EOY_QTY").ToString
                TbxEOY_PRC.Text = reader.Item("EOY_PRC").ToString

                tbxUSER_ID.Text = reader.Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = reader.Item("UPDATE_DATE").ToString

            Else
                ' Shows a not-found message and returns focus to the code box. The detail boxes
                ' stay empty because every caller cleared them first.
                MsgBox("ไม่พบ รหัสแยกประเภทนี้")
                TbxPCODE.Focus()
            End If

            ' The reader is closed on the normal path before Finally closes the connection.
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs whether the lookup found a row, found none or threw, so the next call can open
            ' the connection again.
            sqlconn.Close()

        End Try
    End Sub
#End Region

    Private Sub STD16_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the mnuSTD16 entry on the main menu form each time this form closes.
        My.Forms.mainMenu.mnuSTD16.Enabled = True
    End Sub

    Private Sub STD16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ClearControl()

        ' Each template marks the key's place with '_@KEY', and all of them are handed to
        ' TbxPCODE.InitControlCustom below. The search query returns at most ROW_IN_PAGE codes
        ' that start with the key, ordered by PCODE. The count query applies the same prefix
        ' filter.
        SearchQueryTemplate = "SELECT TOP " & ROW_IN_PAGE & " R.PCODE, P.PNAME " & _
            "FROM PS_SPECIAL_ORDER_LEDGER R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
            "WHERE R.PCODE LIKE '_@KEY' + '%' ORDER BY R.PCODE "
        CountItemTemplate = "SELECT COUNT(*) ITEM_COUNT " & _
            "FROM PS_SPECIAL_ORDER_LEDGER " & _
            "WHERE PCODE LIKE '_@KEY' + '%'"
        ' The top and last templates give the smallest and largest code in the ledger.
        GetTopQryTemplate = "SELECT TOP 1 PCODE " & _
                        "FROM PS_SPECIAL_ORDER_LEDGER " & _
                        " ORDER BY PCODE ASC"
        ' Up finds the next code above the key and Down the next code below it. With codes A01,
        ' A05 and B02 and key A05, Up gives B02 and Down gives A01.
        GetUpQryTemplate = "SELECT TOP 1 PCODE " & _
            "FROM PS_SPECIAL_ORDER_LEDGER " & _
            "WHERE PCODE > '_@KEY' ORDER BY PCODE ASC"
        GetLastQryTemplate = "SELECT TOP 1 PCODE " & _
            "FROM PS_SPECIAL_ORDER_LEDGER " & _
            "ORDER BY PCODE DESC"
        GetDownQryTemplate = "SELECT TOP 1 PCODE " & _
            "FROM PS_SPECIAL_ORDER_LEDGER " & _
            "WHERE PCODE < '_@KEY' ORDER BY PCODE DESC"
        ' Exact-match test for whether a code exists in the ledger.
        IsExistQryTemplate = "SELECT PCODE FROM PS_SPECIAL_ORDER_LEDGER WHERE PCODE = '_@KEY'"

        TbxPCODE.InitControlCustom(sqlconn, "PCODE", "PS_SPECIAL_ORDER_LEDGER", SearchQueryTemplate, CountItemTemplate, GetTopQryTemplate, GetUpQryTemplate, GetLastQryTemplate, GetDownQryTemplate, IsExistQryTemplate)

    End Sub

    ''' <summary>
    ''' Unlike the lookup paths, this also blanks the code box itself and puts the cursor back in
    ''' it.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxPCODE.Text = ""
        TbxPCODE.Focus()
    End Sub

    ''' <summary>
    ''' Clears first, then loads only for a non-blank code, so erasing the code leaves every field
    ''' empty.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange
        ClearControl()

        If TbxPCODE.Text.Trim <> "" Then
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Repeats the KeyChange logic. Leaving the box after a key change therefore reloads the same
    ''' record a second time.
    ''' </summary>
    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        ClearControl()

        If TbxPCODE.Text.Trim <> "" Then
            LoadDetail()
        End If
    End Sub

End Class
