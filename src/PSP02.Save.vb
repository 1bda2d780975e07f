' Saves one purchase document from the PSP02 form to SQL Server inside a single transaction.
' SaveData first runs ValidateSave, then writes the header through PSP02_HSAVE, which hands back
' the document number that every detail row uses. Next, each row of DataTable2 goes to
' PSP02_CANCEL with its old item, PO, PO item and quantity. Each live row of DataTable1 then goes
' to PSP02_DSAVE. Only after the commit does the form take the returned number and call
' LoadDetail, so a failed save leaves the screen as the user left it.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.text

Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the form-level sqlconn, opening it here and closing it in Finally. The connection must
    ''' be closed on entry, because Open on an already open SqlConnection throws and the error ends
    ''' up in the Catch message box.
    ''' </summary>
    Private Sub SaveData()
        '**** Check Valid Save Data *****
        If ValidateSave() = False Then
            ' When validation fails, nothing is sent to the database and the form stays unchanged.
            Exit Sub
        End If
        Dim xISData As String
        Dim xActype As String
        Dim xPS_NO As String
        Dim xRefNo As String
        ' Becomes True only after Commit returns, and it gates the refresh at the end.
        Dim AllDataSave As Boolean = False

        Dim msg As String = ""
        xRefNo = ""
        xPS_NO = ""
        xActype = ""
        '**** Check New or Update ****
        xISData = Me.ISDATAEXIST()
        ' With no document number typed, xActype is A. Otherwise it takes the ISDATAEXIST result,
        ' and any result other than A or U leaves it as an empty string.
        If TbxPS_NO.Text.Trim = "" Then
            xActype = "A"
        Else
            If xISData = "A" Then
                xActype = "A"
            ElseIf xISData = "U" Then
                xActype = "U"
            End If
        End If

        Try
            sqlconn.Open()

            Dim sqltr1 As SqlTransaction
            ' Every command below is enlisted in this transaction. If anything throws before
            ' Commit, the Close in Finally discards the pending work, so header and details are
            ' saved together or not at all.
            sqltr1 = sqlconn.BeginTransaction

            Dim cmd1 As SqlCommand
            Dim cmd3 As SqlCommand
            cmd3 = sqlconn.CreateCommand
            cmd3.Connection = sqlconn
            cmd3.Transaction = sqltr1
            cmd3.CommandType = CommandType.StoredProcedure
            ' Writes the header row. The ACTYPE value is the fixed "0" here and in every other
            ' procedure call and delete in this method.
            cmd3.CommandText = "[PSP02_HSAVE]"
            cmd3.Parameters.AddWithValue("@p_ACTYPE", "0")
            cmd3.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim())
            ' Blank text boxes are sent as DBNull instead of empty strings, and the same IIf
            ' pattern repeats for each optional field.
            cmd3.Parameters.AddWithValue("@p_VAT_NO", IIf(TbxVAT_NO.Text.Trim() = "", DBNull.Value, TbxVAT_NO.Text.Trim()))
            ' Dates typed on the form pass through ThDate2DBDate before they reach the database.
            cmd3.Parameters.AddWithValue("@p_PS_DATE", IIf(TbxPS_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPS_DATE.Text.Trim())))
            cmd3.Parameters.AddWithValue("@p_DUE_DATE", IIf(TbxDUE_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDUE_DATE.Text.Trim())))
            cmd3.Parameters.AddWithValue("@p_CREDIT_TERM", IIf(TbxVCREDIT.Text.Trim() = "", DBNull.Value, TbxVCREDIT.Text.Trim()))
            cmd3.Parameters.AddWithValue("@p_BL_DATE", IIf(TbxBLDate.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxBLDate.Text.Trim())))
            cmd3.Parameters.AddWithValue("@p_DO_NO", IIf(TbxDO_NO.Text.Trim() = "", DBNull.Value, TbxDO_NO.Text.Trim()))
            cmd3.Parameters.AddWithValue("@p_VCODE", IIf(TbxVCode.Text.Trim() = "", DBNull.Value, TbxVCode.Text.Trim()))
            ' When temp_name_flag is empty the vendor name comes from TbxVName, otherwise from
            ' TbxVName2.
            cmd3.Parameters.AddWithValue("@p_VNAME", IIf(temp_name_flag = "", TbxVName.Text.Trim(), TbxVName2.Text.Trim()))
            ' Ticked check boxes become "*" and unticked ones DBNull. The procedure receives no
            ' Boolean.
            cmd3.Parameters.AddWithValue("@p_VAT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_VAT_PCT", IIf(TbxVAT_PCT.EditValue Is Nothing, DBNull.Value, TbxVAT_PCT.EditValue))
            cmd3.Parameters.AddWithValue("@p_REFUND_FLAG", IIf(ChkREFUND_FLAG.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_REPORT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_CASH_FLAG", IIf(ChkCASH_FLAG.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_PS_CODE", IIf(TbxPS_CODE.Text.Trim() = "", DBNull.Value, TbxPS_CODE.Text.Trim()))
            ' Val turns text that does not start with a number into 0. The amount is then rounded
            ' to 2 places with halves going away from zero, so 10.005 becomes 10.01 rather than
            ' the banker's 10.00.
            cmd3.Parameters.AddWithValue("@p_PS_AMT", IIf(TbxPS_AMT.EditValue Is Nothing, DBNull.Value, Math.Round(Decimal.Parse(Val(TbxPS_AMT.EditValue)), 2, MidpointRounding.AwayFromZero)))
            cmd3.Parameters.AddWithValue("@p_DISCOUNT_BF_VAT", IIf(TbxDISCOUNT_BF_VAT.EditValue Is Nothing, DBNull.Value, Math.Round(Decimal.Parse(Val(TbxDISCOUNT_BF_VAT.EditValue)), 2, MidpointRounding.AwayFromZero)))
            cmd3.Parameters.AddWithValue("@p_VAT_AMT", IIf(TbxVAT_AMT.EditValue Is Nothing, DBNull.Value, Math.Round(Decimal.Parse(Val(TbxVAT_AMT.EditValue)), 2, MidpointRounding.AwayFromZero)))
            cmd3.Parameters.AddWithValue("@p_SPECIAL_DISCOUNT", IIf(TbxSpecialDiscount.EditValue Is Nothing, DBNull.Value, Math.Round(Decimal.Parse(Val(TbxSpecialDiscount.EditValue)), 2, MidpointRounding.AwayFromZero)))
            cmd3.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
            cmd3.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
            cmd3.Parameters.AddWithValue("@p_REM", IIf(TbxREM.Text.Trim() = "", DBNull.Value, TbxREM.Text.Trim))
            cmd3.Parameters.AddWithValue("@p_VAT_REFNO", IIf(TbxVAT_REFNO.Text.Trim() = "", DBNull.Value, TbxVAT_REFNO.Text.Trim()))
            cmd3.Parameters.AddWithValue("@p_SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_INV_DATE", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim())))
            ' Month and year are cut from the converted date string by position: characters 5–6
            ' for the month and 0–3 for the year. This relies on ThDate2DBDate returning a
            ' year-first yyyy?MM?dd layout.
            cmd3.Parameters.AddWithValue("@p_INV_MONTH", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text).Substring(5, 2)))
            cmd3.Parameters.AddWithValue("@p_INV_YEAR", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text).Substring(0, 4)))
            cmd3.Parameters.AddWithValue("@P_STAMP_NO", IIf(TbxStampNo.Text.Trim() = "", DBNull.Value, TbxStampNo.Text.Trim()))
            cmd3.Parameters.AddWithValue("@p_TAX_ONLY_FLAG", IIf(ChkTaxOnly.Checked, "*", DBNull.Value))
            cmd3.Parameters.AddWithValue("@p_branch_code", Configuration.getBranch)
            cmd3.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' Output parameter that carries back the document number the procedure assigned or
            ' kept, up to 255 characters.
            cmd3.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            cmd3.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output

            cmd3.ExecuteNonQuery()
            ' Taken from the procedure rather than the text box, so a new document with a blank
            ' TbxPS_NO still gets its generated number for the detail rows and the final refresh.
            xPS_NO = cmd3.Parameters("@OUT_REF_NO").Value

            ' With an empty detail grid, the purchase and vendor rows for this document are
            ' removed directly. These deletes use the typed number, so for a new document with a
            ' blank number they match only rows whose PS_NO is empty.
            If DataTable1.Rows.Count = 0 Then
                Dim del As SqlCommand = sqlconn.CreateCommand
                del.Connection = sqlconn
                del.Transaction = sqltr1
                del.CommandText = "Delete PS_PURCHASE where PS_NO = @PSNO AND ACTYPE = @ACTYPE"
                del.Parameters.AddWithValue("@PSNO", TbxPS_NO.Text.Trim())
                del.Parameters.AddWithValue("@ACTYPE", "0")
                del.ExecuteNonQuery()
                Dim del2 As SqlCommand = sqlconn.CreateCommand
                del2.Connection = sqlconn
                del2.Transaction = sqltr1
                del2.CommandText = "Delete PS_PSVENDER where PS_NO = @PSNO AND ACTYPE = @ACTYPE"
                del2.Parameters.AddWithValue("@PSNO", TbxPS_NO.Text.Trim())
                del2.Parameters.AddWithValue("@ACTYPE", "0")
                del2.ExecuteNonQuery()
            End If

            Dim cmd2 As SqlCommand
            cmd2 = sqlconn.CreateCommand
            cmd2.Connection = sqlconn
            cmd2.Transaction = sqltr1
            cmd2.CommandType = CommandType.StoredProcedure
            ' Runs before PSP02_DSAVE so the stored lines are processed using the values recorded
            ' when the document was loaded. Reordering these two loops changes what the detail
            ' procedure finds in the database.
            cmd2.CommandText = "[PSP02_CANCEL]"
            cmd2.Parameters.AddWithValue("@p_ACTYPE", "0")
            cmd2.Parameters.AddWithValue("@p_PS_NO", TbxPS_NO.Text.Trim())
            ' Declared once without values and refilled for each row, so a single command object
            ' serves the whole loop.
            cmd2.Parameters.Add("@P_PO", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@P_PO_ITEM", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@P_QTY", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
            cmd2.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' Every row of DataTable2 is sent, including the typed document number rather than
            ' xPS_NO. An empty table makes no calls.
            For Each row As DataRow In Me.DataTable2.Rows
                cmd2.Parameters("@p_ITEM").Value = row("OLDITEM")
                cmd2.Parameters("@P_PO").Value = row("OLDPO")
                cmd2.Parameters("@P_PO_ITEM").Value = row("OLDPO_ITEM")
                cmd2.Parameters("@P_QTY").Value = row("OLDPQTY")
                cmd2.ExecuteNonQuery()

            Next

            cmd1 = sqlconn.CreateCommand
            cmd1.Connection = sqlconn
            cmd1.Transaction = sqltr1
            cmd1.CommandType = CommandType.StoredProcedure
            ' Writes one detail line per call. Header-level fields are repeated on each call
            ' alongside the row's values.
            cmd1.CommandText = "[PSP02_DSAVE]"
            cmd1.Parameters.AddWithValue("@p_ACTYPE", "0")
            ' Uses the number returned by the header save, so new documents link their lines to
            ' the generated number.
            cmd1.Parameters.AddWithValue("@p_PS_NO", xPS_NO)
            cmd1.Parameters.AddWithValue("@p_PS_DATE", IIf(TbxPS_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPS_DATE.Text.Trim())))
            cmd1.Parameters.AddWithValue("@p_DUE_DATE", IIf(TbxDUE_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDUE_DATE.Text.Trim())))
            cmd1.Parameters.AddWithValue("@p_BL_DATE", IIf(TbxBLDate.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxBLDate.Text.Trim())))
            cmd1.Parameters.AddWithValue("@p_DO_NO", IIf(TbxDO_NO.Text.Trim() = "", DBNull.Value, TbxDO_NO.Text.Trim()))
            cmd1.Parameters.AddWithValue("@p_VCODE", IIf(TbxVCode.Text.Trim() = "", DBNull.Value, TbxVCode.Text.Trim()))
            cmd1.Parameters.AddWithValue("@p_VAT_FLAG", IIf(ChkVAT_FLAG.Checked, "*", DBNull.Value))
            cmd1.Parameters.AddWithValue("@p_VAT_PCT", IIf(TbxVAT_PCT.EditValue Is Nothing, DBNull.Value, TbxVAT_PCT.EditValue))
            cmd1.Parameters.AddWithValue("@p_CASH_FLAG", IIf(ChkCASH_FLAG.Checked, "*", DBNull.Value))
            cmd1.Parameters.AddWithValue("@p_PS_CODE", IIf(TbxPS_CODE.Text.Trim() = "", DBNull.Value, TbxPS_CODE.Text.Trim()))
            cmd1.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
            cmd1.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
            cmd1.Parameters.AddWithValue("@p_INV_DATE", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text.Trim())))
            cmd1.Parameters.AddWithValue("@p_INV_MONTH", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text).Substring(5, 2)))
            cmd1.Parameters.AddWithValue("@p_INV_YEAR", IIf(TbxINV_DATE.Text.Trim() = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINV_DATE.Text).Substring(0, 4)))
            cmd1.Parameters.AddWithValue("@p_branch_code", Configuration.getBranch)

            ' Per-row parameters are created once with fixed types, and the loop only assigns
            ' values. Amounts are declared Decimal and codes VarChar(255).
            cmd1.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_OLDITEM", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_ACODE", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PUNIT", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PQTY", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_OLDPQTY", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_BAMT", SqlDbType.Decimal)
            cmd1.Parameters.Add("@p_PERCENT", SqlDbType.Decimal)
            cmd1.Parameters.Add("@p_PPRC", SqlDbType.Decimal)
            cmd1.Parameters.Add("@p_PO_NO", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_OLD_PO_NO", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_GCODE", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PO_ITEM", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_IP_NO", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_REQ_ITEM", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_OLD_PO_ITEM", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_STORE_FLAG", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_PCODE", SqlDbType.VarChar, 255)
            cmd1.Parameters.Add("@p_DISCOUNT", SqlDbType.Decimal)
            cmd1.Parameters.Add("@p_NOT_AMT_FLAG", SqlDbType.VarChar, 255)
            cmd1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            For Each row As DataRow In Me.DataTable1.Rows
                ' Rows marked Deleted are skipped, because reading their fields would throw
                ' DeletedRowInaccessibleException.
                If row.RowState <> DataRowState.Deleted Then
                    cmd1.Parameters("@p_ITEM").Value = row("ITEM")
                    cmd1.Parameters("@p_OLDITEM").Value = row("OLDITEM")
                    cmd1.Parameters("@p_ACODE").Value = IIf(row("ACODE").ToString = "", DBNull.Value, row("ACODE"))
                    cmd1.Parameters("@p_PNAME").Value = IIf(row("PNAME").ToString = "", DBNull.Value, row("PNAME"))
                    cmd1.Parameters("@p_PSIZE").Value = IIf(row("PSIZE").ToString = "", DBNull.Value, row("PSIZE"))
                    cmd1.Parameters("@p_PUNIT").Value = IIf(row("PUNIT").ToString = "", DBNull.Value, row("PUNIT"))
                    cmd1.Parameters("@p_PQTY").Value = row("PQTY")
                    cmd1.Parameters("@p_OLDPQTY").Value = row("OLDPQTY")
                    ' Base amount is rounded to 2 places away from zero, and non-numeric cell text
                    ' becomes 0 through Val.
                    cmd1.Parameters("@p_BAMT").Value = Math.Round(Decimal.Parse(Val(row("BAMT"))), 2, MidpointRounding.AwayFromZero)
                    ' An empty percentage is sent as 0, not DBNull, unlike the other optional
                    ' cells.
                    cmd1.Parameters("@p_PERCENT").Value = IIf(row("PCT").ToString = "", 0, row("PCT"))
                    ' Unit price keeps 6 decimal places, so 1.2345675 becomes 1.234568.
                    cmd1.Parameters("@p_PPRC").Value = Math.Round(Decimal.Parse(Val(row("PPRC"))), 6, MidpointRounding.AwayFromZero)
                    cmd1.Parameters("@p_PO_NO").Value = IIf(row("PO").ToString = "", DBNull.Value, row("PO"))
                    cmd1.Parameters("@p_OLD_PO_NO").Value = row("OLDPO")
                    cmd1.Parameters("@p_GCODE").Value = IIf(row("GCODE").ToString = "", DBNull.Value, row("GCODE"))
                    cmd1.Parameters("@p_PO_ITEM").Value = row("PO_ITEM")
                    cmd1.Parameters("@p_IP_NO").Value = row("IP_NO")
                    cmd1.Parameters("@p_REQ_ITEM").Value = row("REQ_ITEM")
                    cmd1.Parameters("@p_OLD_PO_ITEM").Value = row("OLDPO_ITEM")
                    ' The store flag is derived, not read: "*" when the row has a product code,
                    ' DBNull when it does not.
                    cmd1.Parameters("@p_STORE_FLAG").Value = IIf(row("PRODUCT_CODE").ToString = "", DBNull.Value, "*")
                    cmd1.Parameters("@p_PCODE").Value = IIf(row("PRODUCT_CODE").ToString = "", DBNull.Value, row("PRODUCT_CODE"))
                    cmd1.Parameters("@p_DISCOUNT").Value = row("DISCOUNT")
                    ' Any non-empty value in the cell is normalised to "*".
                    cmd1.Parameters("@p_NOT_AMT_FLAG").Value = IIf(row("NOT_AMT_FLAG").ToString = "", DBNull.Value, "*")
                    cmd1.ExecuteNonQuery()
                End If
            Next


            ' Makes the header, delete, cancel and detail writes permanent together. AllDataSave
            ' is set only if this line succeeds.
            sqltr1.Commit()
            AllDataSave = True
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' Any SQL or conversion error is shown to the user. AllDataSave stays False, so the
            ' form keeps its entered data and no reload happens.
            MsgBox(ex.Message)

        Finally
            ' Runs on both success and failure. The connection is closed again for the next
            ' caller, and on failure the uncommitted transaction is discarded.
            sqlconn.Close()

        End Try
        If AllDataSave Then
            ' After a successful save, the returned number replaces the typed one before
            ' LoadDetail runs, so the reload reads the document under the number the database
            ' holds.
            TbxPS_NO.Text = xPS_NO
            LoadDetail()
        End If
    End Sub

End Class
