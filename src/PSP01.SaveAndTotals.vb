' Saves a purchase order and its item lines to SQL Server, loads request lines into a grid table,
' and recalculates the order totals. All the database methods share the form-level sqlconn and
' each one opens and closes it itself, so none may be called while another holds it open. SaveData
' first asks ISDATAEXIST whether the number already exists, then in one transaction optionally
' generates a new number, deletes the stored rows for that number and re-inserts every live row of
' DataTable1 through one stored procedure call per row. IsExistPONo and LoadPOfrREQDetail fill
' DataTable2 from PS_REQUEST, and SummaryTotalAmt turns DataTable1 and the grid's new-item row
' into the amount, VAT and net fields.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Drawing.Printing

Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Windows.Forms
Imports CrystalDecisions.Shared

Partial Public Class PSP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns "U" when PS_PURCHASE_ORDER already holds the trimmed PO number, "A" when it does
    ''' not, and an empty string when the query throws, after the error message has been shown.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim result As String = ""
        Try
            sqlconn.Open()
            Dim dbCmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            dbCmd.CommandText = " SELECT DISTINCT [PO_NO] FROM PS_PURCHASE_ORDER WHERE PO_NO = @PO_NO "
            dbCmd.Parameters.AddWithValue("@PO_NO", TbxPO_NO.Text.Trim)
            Dim dbRead As SqlClient.SqlDataReader = dbCmd.ExecuteReader()
            If dbRead.Read() Then
                result = "U"
            Else
                result = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return result
    End Function

    '//////////////////////// Save Data
    Private Sub SaveData()
        Dim dbCmdDetail As SqlClient.SqlCommand
        Dim A_E As String = ""
        Dim Result As String

        Dim runno As String = ""
        Dim sqlconnTran As SqlClient.SqlTransaction

        Dim dbCommand As SqlClient.SqlCommand
        ' Must run before sqlconn.Open below, because ISDATAEXIST opens and closes the same
        ' connection itself and would fail on an already open one.
        Result = ISDATAEXIST()

        ' A blank PO number always means add mode, whatever the lookup returned. If the lookup
        ' failed and returned an empty string, A_E stays empty, so no new number is generated and
        ' the typed number is used as it stands.
        If TbxPO_NO.Text.Trim = "" Then
            A_E = "A"
        Else
            If Result = "A" Then
                A_E = "A"
            ElseIf Result = "U" Then
                A_E = "U"
            End If
        End If
        Try
            sqlconn.Open()
            sqlconnTran = sqlconn.BeginTransaction

            ' In add mode the number comes from PSP01_GEN_PO_NO_SEQUENCE inside the same
            ' transaction, from the PO date and "D" for THB or "I" for any other currency. It is
            ' written back into TbxPO_NO so that the delete and every save call below use it.
            If A_E = "A" Then
                Dim dbCmdRunNumber As SqlClient.SqlCommand
                dbCmdRunNumber = sqlconn.CreateCommand()
                dbCmdRunNumber.CommandText = "[PSP01_GEN_PO_NO_SEQUENCE]"
                dbCmdRunNumber.CommandType = CommandType.StoredProcedure
                dbCmdRunNumber.Connection = sqlconn
                dbCmdRunNumber.Transaction = sqlconnTran
                dbCmdRunNumber.Parameters.AddWithValue("@p_PO_DATE", IIf(TbxPO_DATE.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPO_DATE.Text.Trim)))
                dbCmdRunNumber.Parameters.AddWithValue("@p_UNIT_PRICE", IIf(CboUnitPrice.Text = "THB", "D", "I"))
                dbCmdRunNumber.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
                dbCmdRunNumber.Parameters("@out_seq").Direction = ParameterDirection.Output
                dbCmdRunNumber.ExecuteNonQuery()
                runno = dbCmdRunNumber.Parameters("@out_seq").Value
                TbxPO_NO.Text = runno
            End If

            ' Updates work as delete-then-insert: every stored row for this PO number is removed,
            ' so lines deleted from the grid disappear and the remaining ones are written again.
            ' For a newly generated number this normally deletes nothing.
            dbCmdDetail = sqlconn.CreateCommand()
            dbCmdDetail.Connection = sqlconn
            dbCmdDetail.Transaction = sqlconnTran
            dbCmdDetail.CommandText = "Delete PS_PURCHASE_ORDER where PO_NO = @P_PO_NO"
            dbCmdDetail.Parameters.AddWithValue("@P_PO_NO", TbxPO_NO.Text.Trim)
            dbCmdDetail.ExecuteNonQuery()

            ' One command serves all item lines: the header parameters are bound once here, and
            ' only the per-line parameters declared below are overwritten for each row.
            dbCommand = sqlconn.CreateCommand()
            dbCommand.Connection = sqlconn
            dbCommand.Transaction = sqlconnTran

            dbCommand.CommandType = CommandType.StoredProcedure
            dbCommand.CommandText = "[PSP01_SAVE]"
            dbCommand.Parameters.AddWithValue("@p_PO_NO", TbxPO_NO.Text)
            dbCommand.Parameters.AddWithValue("@p_MONTH", generalModule.ACC_MONTH)
            dbCommand.Parameters.AddWithValue("@p_YEAR", generalModule.ACC_YEAR)

            dbCommand.Parameters.AddWithValue("@p_INPUT_DATE", IIf(TbxDATE.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDATE.Text)))
            dbCommand.Parameters.AddWithValue("@p_PO_DATE", IIf(TbxPO_DATE.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxPO_DATE.Text)))
            dbCommand.Parameters.AddWithValue("@p_PS_CODE", IIf(TbxPS_CODE.Text = "", DBNull.Value, TbxPS_CODE.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_EMP_CODE", IIf(TbxEmp_Code.Text = "", DBNull.Value, TbxEmp_Code.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_GCODE", IIf(TbxGCode.Text = "", DBNull.Value, TbxGCode.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_PO_REF_NO", IIf(TbxRefNo.Text = "", DBNull.Value, TbxRefNo.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_NEED_DATE", IIf(TbxNeedDate.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxNeedDate.Text)))
            dbCommand.Parameters.AddWithValue("@p_VCODE", IIf(TbxVCode.Text = "", DBNull.Value, TbxVCode.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_UNIT_PRICE", IIf(CboUnitPrice.Text = "", DBNull.Value, CboUnitPrice.Text))
            dbCommand.Parameters.AddWithValue("@p_PAYMENT_TERM", IIf(TbxPaymentTerm.Text = "", DBNull.Value, TbxPaymentTerm.Text.Trim))
            dbCommand.Parameters.AddWithValue("@p_DELIVERY_PLACE", IIf(TbxDevliPlace.Text = "", DBNull.Value, TbxDevliPlace.Text.Trim))
            ' Val yields 0 for text that is not numeric, so a non-blank but unparsable amount is
            ' saved as 0 rather than null.
            dbCommand.Parameters.AddWithValue("@p_DISCOUNT_BF_VAT", IIf(TbxDISCOUNT_BF_VAT.Text.Trim = "", DBNull.Value, Val(TbxDISCOUNT_BF_VAT.EditValue)))

            dbCommand.Parameters.AddWithValue("@p_VAT_PCT", IIf(TbxVAT_PCT.Text = "", DBNull.Value, Val(TbxVAT_PCT.EditValue)))
            dbCommand.Parameters.AddWithValue("@p_VAT_AMT", IIf(TbxVAT_AMT.Text = "", DBNull.Value, Val(TbxVAT_AMT.EditValue)))
            dbCommand.Parameters.AddWithValue("@p_SPECIAL_DISCOUNT", IIf(TbxSpecialDiscount.Text.Trim = "", DBNull.Value, Val(TbxSpecialDiscount.EditValue)))

            dbCommand.Parameters.AddWithValue("@p_REMARK", IIf(tbxRemark.Text = "", DBNull.Value, tbxRemark.Text))
            ' A blank machine code is saved as "GENERAL" instead of null.
            dbCommand.Parameters.AddWithValue("@p_MCCODE", IIf(TbxMCCode.Text = "", "GENERAL", TbxMCCode.Text))
            ' The EV flag is stored as "*" when checked and as null otherwise.
            dbCommand.Parameters.AddWithValue("@p_EV_FLAG", IIf(chkEV.Checked, "*", DBNull.Value))

            dbCommand.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_PCODE", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_PUNIT", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_PQTY", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_PPRC", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_JOB_NO", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_MC_NO", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_ALLOW_FLAG", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_ORDER_FLAG", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@P_RCV_QTY", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_CANCEL_FLAG", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_REM", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_REQ_ITEM", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_IP_NO", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_AMT", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_DISCOUNT", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_ORDER_UNIT", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_ORDER_PACK_QTY", SqlDbType.Decimal)
            dbCommand.Parameters.Add("@p_PRICE_PER_PACK", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_FLAG", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_BY", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_DATE", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_FLAG2", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_BY2", SqlDbType.VarChar, 255)
            dbCommand.Parameters.Add("@p_APPROVE_DATE2", SqlDbType.VarChar, 255)
            dbCommand.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            ' Item numbers are rearranged by RearrangeItem before any line is sent, so the ITEM
            ' values saved are the ones it leaves in DataTable1.
            Call RearrangeItem(DataTable1, "ITEM")

            For Each rowprod As DataRow In DataTable1.Rows()
                ' Rows marked Deleted are skipped; reading their current values would throw.
                If Not rowprod.RowState = DataRowState.Deleted Then
                    dbCommand.Parameters("@p_ITEM").Value = rowprod("ITEM")
                    dbCommand.Parameters("@p_PCODE").Value = rowprod("PCODE")
                    dbCommand.Parameters("@p_PNAME").Value = rowprod("PNAME")
                    dbCommand.Parameters("@p_PSIZE").Value = rowprod("PSIZE")
                    dbCommand.Parameters("@p_PUNIT").Value = rowprod("PUNIT")
                    dbCommand.Parameters("@p_PQTY").Value = rowprod("PQTY")
                    dbCommand.Parameters("@p_PPRC").Value = rowprod("PPRC")
                    dbCommand.Parameters("@p_JOB_NO").Value = rowprod("JOB_NO")
                    dbCommand.Parameters("@p_MC_NO").Value = rowprod("MC_NO")
                    dbCommand.Parameters("@p_ALLOW_FLAG").Value = rowprod("ALLOW_FLAG")
                    dbCommand.Parameters("@p_ORDER_FLAG").Value = rowprod("ORDER_FLAG")
                    dbCommand.Parameters("@p_RCV_QTY").Value = rowprod("RCV_QTY")
                    dbCommand.Parameters("@p_CANCEL_FLAG").Value = rowprod("CANCEL_FLAG")
                    dbCommand.Parameters("@p_REM").Value = rowprod("REM")
                    dbCommand.Parameters("@p_IP_NO").Value = rowprod("IP_NO")
                    dbCommand.Parameters("@p_REQ_ITEM").Value = rowprod("REQ_ITEM")
                    dbCommand.Parameters("@p_AMT").Value = rowprod("PAMT")
                    dbCommand.Parameters("@p_DISCOUNT").Value = rowprod("DISCOUNT")
                    dbCommand.Parameters("@p_ORDER_UNIT").Value = rowprod("ORDER_UNIT")
                    dbCommand.Parameters("@p_ORDER_PACK_QTY").Value = rowprod("ORDER_PACK_QTY")
                    dbCommand.Parameters("@p_PRICE_PER_PACK").Value = rowprod("PRICE_PER_PACK")
                    dbCommand.Parameters("@p_APPROVE_FLAG").Value = rowprod("APPROVE_FLAG")
                    dbCommand.Parameters("@p_APPROVE_BY").Value = rowprod("APPROVE_BY")
                    ' Approval dates come from the row as Thai-format text and are converted; an
                    ' empty value is saved as null.
                    dbCommand.Parameters("@p_APPROVE_DATE").Value = IIf(rowprod("APPROVE_DATE").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(rowprod("APPROVE_DATE").ToString))
                    dbCommand.Parameters("@p_APPROVE_FLAG2").Value = rowprod("APPROVE_FLAG2")
                    dbCommand.Parameters("@p_APPROVE_BY2").Value = rowprod("APPROVE_BY2")
                    dbCommand.Parameters("@p_APPROVE_DATE2").Value = IIf(rowprod("APPROVE_DATE2").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(rowprod("APPROVE_DATE2").ToString))
                    ' Each live row makes one PSP01_SAVE call carrying the same header values plus
                    ' that row's line values.
                    dbCommand.ExecuteNonQuery()
                End If
            Next
            ' Commit is reached only after every row has been saved; any exception jumps to the
            ' Catch, shows its message and skips the commit, and the Finally still closes the
            ' connection.
            sqlconnTran.Commit()
            ' Confirmation shown only after a successful commit.
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the IP_NO of the first PS_REQUEST row whose PO_REQ_NO matches the trimmed request
    ''' number, or an empty string when nothing matches or the query fails. If several IP_NO values
    ''' match, only the first one read is returned.
    ''' </summary>
    Public Function IsExistPONo() As String
        Dim Result As String = ""
        Try
            sqlconn.Open()
            Dim dbCmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
            dbCmd.CommandText = "SELECT distinct IP_NO FROM PS_REQUEST WHERE PO_REQ_NO = @PO_NO "
            dbCmd.Parameters.AddWithValue("@PO_NO", TbxReqNo.Text.Trim)
            Dim dbRead As SqlClient.SqlDataReader = dbCmd.ExecuteReader()
            If dbRead.Read() Then
                Result = dbRead("IP_NO").ToString
            End If
            dbRead.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function

    ''' <summary>
    ''' Appends one DataTable2 row for each PS_REQUEST line of the given IP_NO, in ITEM order,
    ''' without clearing the rows already there. The price comes from the product's REFER_PRC, and
    ''' PAMT is ORDER_QTY times that price with nulls taken as 0; for example a quantity of 5 at 12
    ''' gives 60. A request line without a matching product still loads, with empty name, size and
    ''' unit.
    ''' </summary>
    Private Sub LoadPOfrREQDetail(ByVal IP_NO As String)
        Try
            sqlconn.Open()
            Dim dbcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            dbcmd.CommandText = " SELECT R.IP_NO, R.[ITEM] REQ_ITEM, R.[PCODE], P.PNAME, P.PSIZE, P.PUNIT, ISNULL(P.REFER_PRC,0) PPRC " & _
                                " 	, R.STOCK_QTY, ISNULL(R.ORDER_QTY,0) ORDER_QTY, R.LAST_PRC LPRC, CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE, R.LAST_VCODE LVCODE, R.REM " & _
                                "   , R.ORDER_UNIT, ISNULL(R.ORDER_PACK_QTY,0) ORDER_PACK_QTY, (ISNULL(R.ORDER_QTY,0) *ISNULL(P.REFER_PRC,0)) PAMT, 0  PRICE_PER_PACK " & _
                                " FROM [PS_REQUEST] R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                                " WHERE R.IP_NO = @IP_NO " & _
                                " ORDER BY R.ITEM "
            dbcmd.Parameters.AddWithValue("@IP_NO", IP_NO)

            Dim dbread As SqlClient.SqlDataReader = dbcmd.ExecuteReader
            Do While dbread.Read
                Dim dr As DataRow = DataTable2.NewRow
                ' Numbering continues from the highest ITEM already in the table, recomputed for
                ' each row; with items 1 and 2 present, two loaded lines become 3 and 4.
                dr("ITEM") = FindMaxItem(DataTable2, "ITEM") + 1
                dr("PCODE") = dbread("PCODE").ToString
                dr("PNAME") = dbread("PNAME").ToString
                dr("PSIZE") = dbread("PSIZE").ToString
                dr("PUNIT") = dbread("PUNIT").ToString
                ' The requested order quantity becomes the PO line quantity.
                dr("PQTY") = Val(dbread("ORDER_QTY").ToString)
                dr("IP_NO") = dbread("IP_NO").ToString
                dr("REQ_ITEM") = dbread("REQ_ITEM").ToString
                dr("PPRC") = Val(dbread("PPRC").ToString)
                dr("ORDER_UNIT") = dbread("ORDER_UNIT").ToString
                dr("ORDER_PACK_QTY") = Val(dbread("ORDER_PACK_QTY").ToString)
                dr("PAMT") = Val(dbread("PAMT").ToString)
                dr("PRICE_PER_PACK") = Val(dbread("PRICE_PER_PACK").ToString)

                DataTable2.Rows.Add(dr)
            Loop
        Catch ex As Exception
            ' Rows added before an error stay in DataTable2.
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Total is the sum of PAMT minus DISCOUNT over the rows of DataTable1 that are not deleted.
    ''' VAT applies only when the percentage is positive and is charged on the total after the
    ''' before-VAT discount. Net is the total, minus the before-VAT discount, plus VAT, minus the
    ''' special discount. For example, a total of 1000, a before-VAT discount of 100, 7% VAT and a
    ''' special discount of 10 give a VAT of 63 and a net of 953.
    ''' </summary>
    Private Sub SummaryTotalAmt()
        Dim total, onet, vatamt As Decimal
        total = 0
        onet = 0
        For Each Row As DataRow In DataTable1.Rows
            If Not Row.RowState = DataRowState.Deleted Then
                total = total + (Val(Row.Item("PAMT").ToString) - Val(Row.Item("DISCOUNT").ToString))
            End If
        Next

        ' The new-item row's values are not yet in DataTable1 and so must be added separately.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Only the new-item row is added, and only once its PAMT is filled, so that rows
            ' already in the table are not counted twice.
            If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                If GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("PAMT").ToString <> "" Then
                    total = total + (Val(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("PAMT").ToString) - Val(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("DISCOUNT").ToString))
                End If
            End If
        End If

        ' Blank or non-numeric fields count as 0 through Val.
        vatamt = IIf(Val(TbxVAT_PCT.EditValue) > 0, (total - Val(TbxDISCOUNT_BF_VAT.EditValue)) * Val(TbxVAT_PCT.EditValue) / 100, 0)
        onet = total - Val(TbxDISCOUNT_BF_VAT.EditValue) + vatamt - Val(TbxSpecialDiscount.EditValue)

        TbxPS_AMT.EditValue = total
        TbxVAT_AMT.EditValue = vatamt
        TbxTOTAL_AMT.EditValue = onet
    End Sub

    Private Sub PSP01_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form once it closes, so that it can be opened
        ' again.
        mainMenu.mnuPSP01.Enabled = True
    End Sub

End Class
