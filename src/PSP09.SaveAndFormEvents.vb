' Saves one purchase document from this form to the accounting database in a single transaction,
' and wires the form and control events that fill in and recompute its fields. SaveData reads the
' post-type radio index to choose its steps. It can run a delete procedure for the old document,
' then a header procedure, then a detail procedure once per live grid row, all on the shared
' sqlconn and one transaction. Load fills the purchase-type combo and pins the date masks to
' ACC_MONTH and ACC_YEAR, then calls ClearControl, SetPSNoMask and SetPostType, which also run
' whenever the date or account type changes. Lookup handlers open and close sqlconn around each
' query, and amount edits end in SummaryTotalAmt.
Imports System.Data.SqlClient

Partial Public Class PSP09
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Index 0 runs only the delete step, index 1 runs only the header and detail steps, and index
    ''' 2 runs the delete step first and then the insert steps. If any step throws, Commit is
    ''' skipped and the catch only shows the message. Closing the connection in Finally then rolls
    ''' back the uncommitted transaction, so nothing from a failed save is kept.
    ''' </summary>
    Private Sub SaveData()
        Dim sqlTran As SqlTransaction
        Dim cmd As SqlCommand
        Dim reader As SqlDataReader


        Try
            ' sqlconn is a form-level connection shared by every handler here, and each of them
            ' closes it in Finally. It must therefore be closed when SaveData starts; otherwise
            ' Open throws and the save goes straight to the message box.
            sqlconn.Open()
            sqlTran = sqlconn.BeginTransaction


            If RdoPOST_TYPE.SelectedIndex = 0 Or RdoPOST_TYPE.SelectedIndex = 2 Then
                'ลบข้อมูลเก่าออกจากระบบ
                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqlTran
                cmd.CommandType = CommandType.StoredProcedure
                ' The procedure gets both the number being updated (TbxR_PS_NO) and the number to
                ' delete (TbxPS_NO_Del). If it returns a row, that row's NEW_VAT_NO is shown in
                ' TbxR_VAT_NO.
                cmd.CommandText = "[PSP09_DEL_OLDPS]"
                cmd.Parameters.AddWithValue("@p_BRANCH_CODE", Configuration.getBranch)
                cmd.Parameters.AddWithValue("@p_ACTYPE", Me.RdoACTYPE.EditValue())
                cmd.Parameters.AddWithValue("@p_PS_NO_UPDATE", Me.TbxR_PS_NO.Text)
                cmd.Parameters.AddWithValue("@p_PS_NO_DEL", Me.TbxPS_NO_Del.Text)
                cmd.Parameters.AddWithValue("@p_PS_DATE", DateFunction.ThDate2DBDate(Me.TbxDATE.Text))
                cmd.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
                cmd.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
                cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' By default a SqlConnection allows only one open reader, so each reader is closed
                ' before the next command runs on the same connection.
                reader = cmd.ExecuteReader
                If reader.Read Then
                    Me.TbxR_VAT_NO.Text = reader.Item("NEW_VAT_NO").ToString
                End If
                reader.Close()
            End If


            If RdoPOST_TYPE.SelectedIndex = 1 Or RdoPOST_TYPE.SelectedIndex = 2 Then

                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqlTran
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[PSP09_HEADER]"
                cmd.Parameters.AddWithValue("@p_BRANCH_CODE", Configuration.getBranch)
                cmd.Parameters.AddWithValue("@p_DATE", DateFunction.ThDate2DBDate(Me.TbxDATE.Text))
                cmd.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
                cmd.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
                cmd.Parameters.AddWithValue("@p_ACTYPE", Me.RdoACTYPE.EditValue())
                cmd.Parameters.AddWithValue("@p_PS_NO", Me.TbxPS_NO.Text)
                ' Optional fields go through ParamText, while branch, account type, document
                ' number and document date are passed as they stand.
                cmd.Parameters.AddWithValue("@p_DO_NO", ParamText(Me.TbxDO_NO.Text))
                cmd.Parameters.AddWithValue("@p_VAT_REFNO", ParamText(Me.TbxVAT_REFNO.Text))
                ' The Thai-format date text is converted by ThDate2DBDate first, and the result
                ' then goes through ParamText like the other optional fields.
                cmd.Parameters.AddWithValue("@p_INV_DATE", ParamText(DateFunction.ThDate2DBDate(Me.TbxINV_DATE.Text)))
                cmd.Parameters.AddWithValue("@p_VCODE", ParamText(Me.TbxVCODE.Text))
                cmd.Parameters.AddWithValue("@p_VNAME2", ParamText(Me.TbxVNAME2.Text))
                cmd.Parameters.AddWithValue("@p_DUE_DATE", ParamText(DateFunction.ThDate2DBDate(Me.TbxDUE_DATE.Text)))

                ' Each checkbox is stored as "*" when checked and NULL otherwise. The vendor and
                ' purchase-type lookups below read the same "*" convention back.
                cmd.Parameters.AddWithValue("@p_VAT_FLAG", IIf(Me.ChkVAT_FLAG.Checked, "*", DBNull.Value))
                cmd.Parameters.AddWithValue("@p_VAT_PCT", ParamText(Me.TbxVAT_PCT.Text))
                cmd.Parameters.AddWithValue("@p_REFUND_FLAG", IIf(Me.ChkREFUND_FLAG.Checked, "*", DBNull.Value))
                cmd.Parameters.AddWithValue("@p_VAT_NO", ParamText(Me.TbxVAT_NO.Text))
                cmd.Parameters.AddWithValue("@p_CASH_FLAG", IIf(Me.ChkCASH_FLAG.Checked, "*", DBNull.Value))
                cmd.Parameters.AddWithValue("@p_PS_CODE", ParamText(Me.CboPS_CODE.Text))
                cmd.Parameters.AddWithValue("@p_SERVICE_FLAG", IIf(Me.ChkSERVICE_FLAG.Checked, "*", DBNull.Value))
                cmd.Parameters.AddWithValue("@p_REM", ParamText(Me.TbxREM.Text))
                cmd.Parameters.AddWithValue("@p_PS_AMT", ParamText(Me.TbxPS_AMT.EditValue))
                cmd.Parameters.AddWithValue("@p_VAT_AMT", ParamText(Me.TbxVAT_AMT.EditValue))
                cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' When the header procedure returns NEW_VAT_NO, it overwrites TbxVAT_NO, so the
                ' screen shows the number the database assigned.
                reader = cmd.ExecuteReader
                If reader.Read Then
                    Me.TbxVAT_NO.Text = reader.Item("NEW_VAT_NO").ToString
                End If
                reader.Close()

                'Insert Detail
                Dim icmd As SqlCommand
                ' The detail command repeats the header values and joins the same transaction.
                ' Those fixed parameters are set once, outside the row loop.
                icmd = sqlconn.CreateCommand
                icmd.Connection = sqlconn
                icmd.Transaction = sqlTran
                icmd.CommandType = CommandType.StoredProcedure
                icmd.CommandText = "[PSP09_DETAIL]"
                icmd.Parameters.AddWithValue("@p_BRANCH_CODE", Configuration.getBranch)
                icmd.Parameters.AddWithValue("@p_ACTYPE", Me.RdoACTYPE.EditValue())
                icmd.Parameters.AddWithValue("@p_PS_NO", Me.TbxPS_NO.Text)
                icmd.Parameters.AddWithValue("@p_PS_DATE", DateFunction.ThDate2DBDate(Me.TbxDATE.Text))

                icmd.Parameters.AddWithValue("@p_DUE_DATE", ParamText(DateFunction.ThDate2DBDate(Me.TbxDUE_DATE.Text)))
                icmd.Parameters.AddWithValue("@p_DO_NO", ParamText(Me.TbxDO_NO.Text))
                icmd.Parameters.AddWithValue("@p_VCODE", ParamText(Me.TbxVCODE.Text))
                icmd.Parameters.AddWithValue("@p_VAT_FLAG", IIf(Me.ChkVAT_FLAG.Checked, "*", DBNull.Value))
                icmd.Parameters.AddWithValue("@p_VAT_PCT", ParamText(Me.TbxVAT_PCT.Text))
                icmd.Parameters.AddWithValue("@p_CASH_FLAG", IIf(Me.ChkCASH_FLAG.Checked, "*", DBNull.Value))
                icmd.Parameters.AddWithValue("@p_PS_CODE", ParamText(Me.CboPS_CODE.Text))

                icmd.Parameters.AddWithValue("@p_MONTH", ACC_MONTH)
                icmd.Parameters.AddWithValue("@p_YEAR", ACC_YEAR)
                icmd.Parameters.AddWithValue("@p_INV_DATE", ParamText(DateFunction.ThDate2DBDate(Me.TbxINV_DATE.Text)))
                icmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                ' The per-row parameters are declared once as VarChar(255), and only their Value
                ' changes per row. Quantities and amounts such as PQTY and BAMT are therefore sent
                ' as text.
                icmd.Parameters.Add("@p_ITEM", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_ACODE", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PNAME", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PSIZE", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PUNIT", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PQTY", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_BAMT", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PERCENT", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PPRC", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_PO_NO", SqlDbType.VarChar, 255)
                icmd.Parameters.Add("@p_GCODE", SqlDbType.VarChar, 255)

                Dim rowDT As DataRow
                For Each rowDT In Me.DataTable1.Rows
                    ' Rows deleted in the grid stay in DataTable1 with state Deleted, and reading
                    ' their fields would throw. Skipping them sends only the live lines.
                    If rowDT.RowState <> DataRowState.Deleted Then
                        icmd.Parameters("@p_ITEM").Value = rowDT("ITEM")
                        icmd.Parameters("@p_ACODE").Value = rowDT("ACODE")
                        icmd.Parameters("@p_PNAME").Value = rowDT("PNAME")
                        icmd.Parameters("@p_PSIZE").Value = rowDT("PSIZE")
                        icmd.Parameters("@p_PUNIT").Value = rowDT("PUNIT")
                        icmd.Parameters("@p_PQTY").Value = rowDT("PQTY")
                        icmd.Parameters("@p_BAMT").Value = rowDT("BAMT")
                        ' The grid's PCT column feeds @p_PERCENT. FAMT, which the grid computes,
                        ' is not sent.
                        icmd.Parameters("@p_PERCENT").Value = rowDT("PCT")
                        icmd.Parameters("@p_PPRC").Value = rowDT("PPRC")
                        icmd.Parameters("@p_PO_NO").Value = rowDT("PO_NO")
                        icmd.Parameters("@p_GCODE").Value = rowDT("GCODE")
                        icmd.ExecuteNonQuery()
                    End If
                Next rowDT
            End If
            ' Commit is reached only after every detail row has executed. Save is then disabled so
            ' the same entry cannot be posted twice from this form.
            sqlTran.Commit()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Me.btnSAVE.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub PSP09_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The menu item is re-enabled here when the form closes.
        mainMenu.mnuPSP09.Enabled = True
    End Sub

    Private Sub PSP09_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string has to be set before any handler opens sqlconn, so it is assigned
        ' first on Load.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        Dim sqlcmd As SqlCommand
        Dim reader As SqlDataReader
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select PS_CODE, PS_NAME from PS_PSTYPE order by PS_CODE"
            reader = sqlcmd.ExecuteReader
            Me.CboPS_CODE.Properties.Items.Clear()
            Do While reader.Read
                Me.CboPS_CODE.Properties.Items.Add(reader.Item("PS_CODE").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Month and year are fixed text in the mask, so the user types only the day. The day
        ' pattern accepts 01–29, 10, 20, 30 and 31 but not 00; for example, ACC_MONTH 3 fixes the
        ' middle part as /03/.
        Me.TbxDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        Me.TbxINV_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        ' The day is today's day clamped to the accounting month's length. Today being the 31st
        ' with a 30-day ACC_MONTH gives "30".
        Me.TbxDATE.Text = Math.Min(Date.Now.Day, Date.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") & "/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")

        ' This same reset sequence runs again when the date field loses focus or the account type
        ' changes.
        ClearControl()
        SetPSNoMask()
        SetPostType()
    End Sub

    Private Sub PSP09_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' For a locked month the save button is hidden rather than disabled, so SaveData cannot be
        ' reached from it.
        If IsYearMonthLock(ACC_YEAR, ACC_MONTH) Then
            MsgBox("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้")
            Me.btnSAVE.Visible = False
        End If
    End Sub


#Region "Action"

    Private Sub TbxDATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDATE.Leave
        ClearControl()
        SetPSNoMask()
        SetPostType()
    End Sub
    Private Sub RdoACTYPE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoACTYPE.SelectedIndexChanged
        ClearControl()
        SetPSNoMask()
        SetPostType()
    End Sub

#End Region

#Region "Common control action"
    ''' <summary>
    ''' One handler serves both VAT amount boxes; either change recomputes the totals.
    ''' </summary>
    Private Sub TbxVAT_AMT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_AMT.EditValueChanged, TbxVAT_AMT_Del.EditValueChanged
        SummaryTotalAmt()
    End Sub
    ''' <summary>
    ''' The lookup always reads CboPS_CODE, whichever of the two combos raised the event. Name and
    ''' flag are cleared first, so an unknown code leaves them empty.
    ''' </summary>
    Private Sub CboPS_CODE_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboPS_CODE.SelectedIndexChanged, CboPS_CODE_Del.SelectedIndexChanged
        Me.TbxPS_NAME.Text = ""
        Me.ChkPS_FLAG.Checked = False
        If Me.CboPS_CODE.Text.Trim <> "" Then
            Dim sqlcmd As SqlCommand
            Dim reader As SqlDataReader
            Try
                sqlconn.Open()
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.CommandText = "select PS_CODE, PS_NAME, PS_FLAG from PS_PSTYPE where PS_CODE = @PS_CODE"
                sqlcmd.Parameters.AddWithValue("@PS_CODE", Me.CboPS_CODE.Text.Trim)
                reader = sqlcmd.ExecuteReader
                If reader.Read Then
                    Me.TbxPS_NAME.Text = reader.Item("PS_NAME").ToString
                    ' The refund flag is set only when VAT applies and the code is not "NR".
                    ' ChkVAT_FLAG_CheckedChanged applies the same rule, so the result does not
                    ' depend on whether vendor or code is chosen first.
                    If Me.ChkVAT_FLAG.Checked Then
                        If Me.CboPS_CODE.Text <> "NR" Then
                            Me.ChkREFUND_FLAG.Checked = True
                        Else
                            Me.ChkREFUND_FLAG.Checked = False
                        End If
                    Else
                        Me.ChkREFUND_FLAG.Checked = False
                    End If
                    Me.ChkPS_FLAG.Checked = IIf(reader.Item("PS_FLAG").ToString = "*", True, False)
                Else
                    MsgBox("ไม่มีประเภทซื้อนี้")
                    Me.CboPS_CODE.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub
    Private Sub TbxVCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave, TbxVCODE_Del.Leave
        ' Vendor fields are cleared before the lookup, so a blank or unknown code leaves them
        ' empty. Unchecking ChkVAT_FLAG also fires its CheckedChanged, which resets the refund
        ' flag and the PO mask.
        Me.TbxVNAME.Text = ""
        Me.TbxVCREDIT.Text = ""
        Me.ChkVAT_FLAG.Checked = False
        Me.TbxVAT_PCT.Text = ""
        Me.ChkCASH_FLAG.Checked = False
        If Me.TbxVCODE.Text.Trim = "" Then
            Return
        End If

        Dim vcreditFlag As Boolean = False
        Dim sqlcmd As SqlCommand
        Dim reader As SqlDataReader
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' Vendors with a CANCEL_FLAG are excluded, so they are reported as not found.
            sqlcmd.CommandText = " select VCODE, VNAME, VCREDIT, VAT_FLAG, VAT_PCT, CASH_FLAG " & _
                            "  from PS_VENDER " & _
                            " where CANCEL_FLAG is null " & _
                            "   and VCODE = @VCODE "
            sqlcmd.Parameters.AddWithValue("@VCODE", Me.TbxVCODE.Text.Trim)
            reader = sqlcmd.ExecuteReader
            If reader.Read Then
                Me.TbxVNAME.Text = reader.Item("VNAME").ToString
                Me.TbxVCREDIT.Text = reader.Item("VCREDIT").ToString
                Me.ChkVAT_FLAG.Checked = IIf(reader.Item("VAT_FLAG").ToString = "*", True, False)
                Me.TbxVAT_PCT.Text = reader.Item("VAT_PCT").ToString
                Me.ChkCASH_FLAG.Checked = IIf(reader.Item("CASH_FLAG").ToString = "*", True, False)
                vcreditFlag = True
            Else
                MsgBox("ไม่มีรหัส SUPPLIER นี้")
                Me.TbxVCODE.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The due date is computed only after a vendor was found and the connection is closed. Val
        ' turns empty or non-numeric credit into 0, and "30" calls GetDueDate(30).
        If vcreditFlag Then
            Me.TbxDUE_DATE.Text = GetDueDate(CInt(Val(Me.TbxVCREDIT.Text)))
        End If
    End Sub
    Private Sub ChkVAT_FLAG_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkVAT_FLAG.CheckedChanged, ChkVAT_FLAG_Del.CheckedChanged
        If Me.ChkVAT_FLAG.Checked Then
            If Me.CboPS_CODE.Text = "NR" Then
                Me.ChkREFUND_FLAG.Checked = False
            Else
                Me.ChkREFUND_FLAG.Checked = True
            End If
            ' The PO item mask follows the VAT flag: nine digits, dash and one digit with VAT, the
            ' other pattern without.
            Me.ResPO_ITEM.Mask.EditMask = "\d{9}-\d"
        Else
            Me.ChkREFUND_FLAG.Checked = False
            Me.ResPO_ITEM.Mask.EditMask = "LORROZA\d\d-\d{5}-\d"
        End If
    End Sub
    Private Sub TbxVAT_PCT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_PCT.EditValueChanged, TbxVAT_PCT_Del.EditValueChanged
        SummaryTotalAmt()
    End Sub
#End Region

#Region "Grid"

    ''' <summary>
    ''' Only edits to base amount, percent or quantity trigger the recompute. The FAMT and PPRC
    ''' values written back are not among those columns.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is Me.GridView1.Columns("BAMT") Or _
           e.Column Is Me.GridView1.Columns("PCT") Or _
           e.Column Is Me.GridView1.Columns("PQTY") Then
            Dim rowDT As DataRow = Nothing
            ' The row is taken from the view by its handle: the new-item row has no DataTable1
            ' index yet, handles follow the grid's sort order, not the table's, and the table still
            ' holds deleted rows.
            rowDT = Me.GridView1.GetDataRow(e.RowHandle)
            ' FAMT is the base amount less the percent. BAMT 1000 with PCT 5 gives 1000 × 95 / 100
            ' = 950, and PQTY 10 then gives PPRC 95. A zero or empty quantity sets PPRC to 0
            ' instead of dividing.
            rowDT("FAMT") = Val(rowDT("BAMT").ToString) * (100 - Val(rowDT("PCT").ToString)) / 100
            rowDT("PPRC") = IIf(Val(rowDT("PQTY").ToString) <> 0, Val(rowDT("FAMT").ToString) / Val(rowDT("PQTY").ToString), 0)
            SummaryTotalAmt()
        End If
    End Sub
#End Region

End Class
