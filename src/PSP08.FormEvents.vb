' Drives a purchase-entry form: on load it fills the purchase-type combo and the grid's ACODE
' lookup from the database and fixes the date mask to the accounting month and year. Leaving the
' date field or changing RdoACTYPE clears the entry and refreshes the last and new document
' numbers. Picking a supplier or purchase type reads its row and sets the VAT, refund and cash
' flags. Grid edits recompute line amounts, and several handlers end by calling SummaryTotalAmt.
' Each query opens the shared sqlconn and closes it in a Finally block, so no connection stays
' open between events.
Imports System.Data.SqlClient

Partial Public Class PSP08
    Inherits System.Windows.Forms.Form

    Private Sub PSP08_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string is set before either query runs, and the second query reuses the
        ' same connection object after it is closed.
        sqlconn.ConnectionString = GetAccSqlConnString()

        Try
            sqlconn.Open()

            Dim sqlcmm As SqlCommand
            Dim drd As SqlDataReader

            sqlcmm = sqlconn.CreateCommand

            sqlcmm.CommandText = "select PS_CODE, PS_NAME from PS_PSTYPE order by PS_CODE"
            ' Only PS_CODE is added to the combo; PS_NAME is read but not shown.
            drd = sqlcmm.ExecuteReader
            CboPS_CODE.Properties.Items.Clear()
            Do While drd.Read
                CboPS_CODE.Properties.Items.Add(drd("PS_CODE").ToString)
            Loop

        Catch sqlex As Exception
            MsgBox(sqlex.Message)
        Finally
            ' Closing the connection also releases the open reader, so the Fill below starts with
            ' a closed connection; SqlDataAdapter.Fill opens and closes a closed connection by
            ' itself.
            sqlconn.Close()
        End Try

        Try
            Dim sqlDa_acode As New SqlDataAdapter
            sqlDa_acode.SelectCommand = sqlconn.CreateCommand
            sqlDa_acode.SelectCommand.CommandText = " SELECT ACODE, ANAME FROM PS_ACCCODE ORDER BY ACODE "
            Dim dt_acode As New DataTable

            sqlDa_acode.Fill(dt_acode)
            ' A blank row at index 0 lets a grid cell show or pick an empty ACODE.
            Dim dr_acode As DataRow = dt_acode.NewRow()
            dr_acode("ACODE") = ""
            dr_acode("ANAME") = ""
            dt_acode.Rows.InsertAt(dr_acode, 0)

            Me.repAcode.DataSource = dt_acode
            Me.repAcode.DisplayMember = "ACODE"
            Me.repAcode.ValueMember = "ACODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Only the day part is editable; month and year are literal text. For example, ACC_MONTH 3
        ' and ACC_YEAR 2024 give the mask "(day)/03/2024".
        TbxDATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        ' The default is today's day number, capped at the last day of the accounting month, inside
        ' the accounting month and year, not today's full date.
        TbxDATE.Text = Math.Min(DateTime.Now.Day, DateTime.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") & "/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        ' ClearControl runs before SetPSNoMask here, the same order as in the date and RdoACTYPE
        ' handlers.
        ClearControl()
        SetPSNoMask()

    End Sub


    Private Sub PSP08_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        ' When the month is locked, hiding the save and cancel buttons leaves the form usable for
        ' viewing only.
        If IsYearMonthLock(ACC_YEAR, ACC_MONTH) Then
            MsgBox("ข้อมูลในเดือนนี้ถูกล็อคแล้ว ไม่สามารถเปลี่ยนแปลงแก้ไขได้")
            btnSAVE.Visible = False
            btnCANCEL.Visible = False
        End If

    End Sub


    Private Sub TbxDATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDATE.Leave

        ' The entry is cleared before the empty check, so leaving an empty date still clears it
        ' and returns focus to the date.
        ClearControl()

        If TbxDATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก วันที่ ก่อน")
            TbxDATE.Focus()
            Exit Sub
        End If

        SetPSNoMask()
        ' SetPSNoMask runs first so both number fields are filled after the mask changes.
        TbxLAST_NO.Text = GetLastPSNo()
        TbxPS_NO.Text = GetNewPSNo()

    End Sub


    Private Sub RdoACTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoACTYPE.SelectedIndexChanged

        ClearControl()

        SetPSNoMask()
        TbxLAST_NO.Text = GetLastPSNo()
        TbxPS_NO.Text = GetNewPSNo()

    End Sub


    Private Sub TbxVAT_AMT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_AMT.EditValueChanged
        ' Val treats a non-numeric value as 0; for example 100 and 7 give a total of 107. The
        ' PS_AMT handler below does the same sum, so editing either field updates the total.
        TbxTOTAL_AMT.EditValue = Val(TbxPS_AMT.EditValue) + Val(TbxVAT_AMT.EditValue)
    End Sub

    Private Sub TbxPS_AMT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPS_AMT.EditValueChanged
        TbxTOTAL_AMT.EditValue = Val(TbxPS_AMT.EditValue) + Val(TbxVAT_AMT.EditValue)
    End Sub

    Private Sub CboPS_CODE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboPS_CODE.SelectedIndexChanged

        TbxPS_NAME.Text = ""
        ChkPS_FLAG.Checked = False

        ' The name and PS_FLAG are cleared first, so an empty code leaves both blank.
        If CboPS_CODE.Text.Trim = "" Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcmm As SqlCommand
            Dim sdr As SqlDataReader

            sqlcmm = sqlconn.CreateCommand
            sqlcmm.CommandText = "select PS_CODE, PS_NAME, PS_FLAG from PS_PSTYPE where PS_CODE = @PS_CODE"
            sqlcmm.Parameters.AddWithValue("@PS_CODE", CboPS_CODE.Text.Trim)
            sdr = sqlcmm.ExecuteReader
            If sdr.Read = True Then

                TbxPS_NAME.Text = sdr("PS_NAME").ToString

                ' Same rule as in ChkVAT_FLAG_CheckedChanged: with VAT on, every code except "NR"
                ' turns the refund flag on; with VAT off it is always off.
                If ChkVAT_FLAG.Checked = True Then
                    If CboPS_CODE.Text <> "NR" Then
                        ChkREFUND_FLAG.Checked = True
                    Else
                        ChkREFUND_FLAG.Checked = False
                    End If
                Else
                    ChkREFUND_FLAG.Checked = False
                End If

                ' A flag column holding "*" means set; any other value, including null, means
                ' unset.
                ChkPS_FLAG.Checked = IIf(sdr("PS_FLAG").ToString = "*", True, False)

            Else
                MsgBox("ไม่มีประเภทซื้อนี้")
                CboPS_CODE.Focus()
            End If

        Catch sqEx As Exception
            MsgBox(sqEx.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub


    Private Sub TbxVCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave

        ' Supplier fields are reset first so a failed or empty lookup leaves no data from a
        ' previous supplier.
        TbxVNAME.Text = ""
        TbxVCREDIT.Text = ""
        ChkVAT_FLAG.Checked = False
        TbxVAT_PCT.Text = ""
        ChkCASH_FLAG.Checked = False

        If TbxVCODE.Text.Trim = "" Then
            Exit Sub
        End If

        Dim foundRec As Boolean = False

        Try

            sqlconn.Open()
            Dim sqlcmm As SqlCommand
            Dim sdr As SqlDataReader

            sqlcmm = sqlconn.CreateCommand

            sqlcmm.CommandText = " select VCODE, VNAME, VCREDIT, VAT_FLAG, VAT_PCT, CASH_FLAG  " & _
                                    " from PS_VENDER " & _
                                    " where CANCEL_FLAG is null " & _
                                    "   and VCODE = @VCODE "

            sqlcmm.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)

            sdr = sqlcmm.ExecuteReader
            If sdr.Read = True Then

                TbxVNAME.Text = sdr("VNAME").ToString
                TbxVNAME2.Text = sdr("VNAME").ToString

                TbxVCREDIT.Text = sdr("VCREDIT").ToString
                ' Setting ChkVAT_FLAG here fires its CheckedChanged handler, which may reset the
                ' refund flag and VAT percent.
                ChkVAT_FLAG.Checked = IIf(sdr("VAT_FLAG").ToString = "*", True, False)
                TbxVAT_PCT.Text = sdr("VAT_PCT").ToString
                ChkCASH_FLAG.Checked = IIf(sdr("CASH_FLAG").ToString = "*", True, False)

                foundRec = True

            Else
                MsgBox("ไม่มีรหัส SUPPLIER นี้")
                TbxVCODE.Focus()
            End If

        Catch sqEx As Exception
            MsgBox(sqEx.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The due date is computed only after a supplier is found and the connection is closed;
        ' for example VCREDIT "30" passes 30 to GetDueDate.
        If foundRec = True Then
            TbxDUE_DATE.Text = GetDueDate(Val(TbxVCREDIT.Text))
        End If

    End Sub

    Private Sub ChkVAT_FLAG_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkVAT_FLAG.CheckedChanged
        If ChkVAT_FLAG.Checked = True Then
            If CboPS_CODE.Text = "NR" Then
                ChkREFUND_FLAG.Checked = False
            Else
                ChkREFUND_FLAG.Checked = True
            End If
        Else
            ChkREFUND_FLAG.Checked = False
            ' Forcing VAT_PCT to "0.00" fires TbxVAT_PCT_EditValueChanged, which re-runs
            ' SummaryTotalAmt.
            TbxVAT_PCT.Text = "0.00"
        End If
    End Sub

    Private Sub TbxVAT_PCT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVAT_PCT.EditValueChanged
        SummaryTotalAmt()
    End Sub

    Private Sub GridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridView1.KeyDown
        ' Enter in the GCODE column commits the cell, starts a new row with focus on ACODE, and is
        ' marked handled so the grid does not also process the key.
        If e.KeyCode = Keys.Enter And GridView1.FocusedColumn Is GridView1.Columns("GCODE") Then
            Me.GridView1.CloseEditor()
            GridView1.AddNewRow()
            GridView1.FocusedColumn = GridView1.Columns("ACODE")
            e.Handled = True
        End If
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns("PPRC") Then
            Dim dtr_temp As DataRow = Nothing
            ' The new-item row is not yet in DataTable1, so it is read from the view; other rows
            ' are mapped from the view handle to their DataTable1 row index.
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                dtr_temp = GridView1.GetDataRow(e.RowHandle)
            Else
                dtr_temp = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' For example PQTY 10 and PPRC 5 give BAMT 50.
            dtr_temp("BAMT") = Val(dtr_temp("PQTY").ToString) * Val(dtr_temp("PPRC").ToString)
            SummaryTotalAmt()
        End If

        If e.Column Is GridView1.Columns("BAMT") Or e.Column Is GridView1.Columns("PCT") Or e.Column Is GridView1.Columns("PQTY") Or e.Column Is GridView1.Columns("PPRC") Then
            Dim dtr_temp As DataRow = Nothing
            If e.RowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle Then
                dtr_temp = GridView1.GetDataRow(e.RowHandle)
            Else
                dtr_temp = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' FAMT is BAMT less PCT percent, then PPRC is reset to FAMT per unit. Continuing the
            ' example, PCT 10 gives FAMT 45 and PPRC 4.5; a PQTY of 0 sets PPRC to 0 instead of
            ' dividing by zero.
            dtr_temp("FAMT") = Val(dtr_temp("BAMT").ToString) * (100 - Val(dtr_temp("PCT").ToString)) / 100
            dtr_temp("PPRC") = IIf(Val(dtr_temp("PQTY").ToString) <> 0, Val(dtr_temp("FAMT").ToString) / Val(dtr_temp("PQTY").ToString), 0)
            SummaryTotalAmt()
        End If
    End Sub
End Class
