' Browses PS_WITHDRAW records: the grid lists the records for the year and month typed in, and the
' detail controls show every field of one record. Loading the form, clicking clear, or leaving the
' year or month box clears the details and relists. Listing then loads the first row's details,
' and moving the grid focus loads the focused row's. Both queries share one connection.
' GridView1.Tag holds "FILLING" during the fill so that focus changes load nothing until it ends.
Imports System.Data.SqlClient

Public Class STD06

    ''' <summary>
    ''' Shared by both queries; LoadDetail opens it and closes it in Finally, so it must be closed
    ''' when LoadDetail starts, or Open throws and the error goes to a message box.
    ''' </summary>
    Dim sqlconn as new SqlConnection(CStr(Configuration.GetAccSqlConnString()))
    Private Sub ClearControl()
        TbxRefNo.text = ""
        TbxIssueNo.Text = ""
        TbxIssueDate.Text = ""
        TbxPcode.text = ""
        TbxObjectNo.text = ""
        TbxEmployee.text = ""
        TbxIssueQty.text = ""
        TbxGCode.text = ""
        TbxObjPrc.text = ""
        ChkSecFlag.Checked = False
        ChkSubmakerFlag.Checked = False
        TbxIssueACODE.text = ""
        ' Radio groups go back to their first item rather than to no selection.
        RdoIssueType.SelectedIndex = 0
        TbxMCCode.text = ""
        RdoStfType.SelectedIndex = 0
        TbxJobNo.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub ListWithDraw()
        Try
            Dim cmdSeletTotal as new SqlDataAdapter
            cmdSeletTotal.SelectCommand = sqlconn.CreateCommand
            ' Style 103 turns the date into dd/mm/yyyy text, so 5 March 2024 shows as
            ' "05/03/2024".
            cmdSeletTotal.SelectCommand.CommandText = " select REFNO, PCODE, ISSUE_NO, convert(varchar(10),ISSUE_DATE,103) ISSUE_DATE, RECORD_NUMBER " & _
                                                      " from PS_WITHDRAW where [YEAR] = @YEAR and [MONTH] = @MONTH order by REFNO "
            cmdSeletTotal.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            cmdSeletTotal.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMonth.Text.Trim)
            ' Empties the old list before the refill.
            DataSet1.Clear()
            ' While the tag is set, FocusedRowChanged ignores the focus moves the fill causes;
            ' Finally clears it even if Fill throws.
            GridView1.Tag = "FILLING"
            Try
                cmdSeletTotal.Fill(DataTable1)
            Finally
                GridView1.Tag = Nothing
            End Try
            ' The first row's details are loaded here because focus events were ignored during the
            ' fill; with no rows the detail controls keep whatever the caller left.
            If DataTable1.Rows.Count > 0 Then
                Call LoadDetail(DataTable1.Rows(0).Item("RECORD_NUMBER").ToString)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub LoadDetail(ByVal RecNo As String)
        Try
            sqlconn.Open()
            Dim sqldetaildr as SqlDataReader
            Dim sqlcmd as SqlCommand = sqlconn.CreateCommand
            ' Fetches every detail column of the one record with this number; only the first row
            ' read is used.
            sqlcmd.CommandText = " select REFNO, PCODE, RECORD_NUMBER, ISSUE_NO, convert(varchar(10),ISSUE_DATE,103) ISSUE_DATE, ITEM, OBJECT_NO, EMPLOYEE, GCODE," & _
                                    " ISSUE_QTY, OBJECT_PRC  " & _
                                    "	, SEC_FLAG, SUBMAKER_FLAG, ISSUE_ACODE, ISSUE_TYPE, [MONTH], [YEAR], SUBSEC, P2DIGIT, [USER_ID], UPDATE_DATE, UPDATE_TIME  " & _
                                    "	, MCCODE, SUB_DEP, STF_TYPE, JOB_NO " & _
                                    " from PS_WITHDRAW " & _
                                    " where RECORD_NUMBER = @RECORD_NUMBER "
            sqlcmd.Parameters.AddWithValue("@RECORD_NUMBER", RecNo)
            sqldetaildr = sqlcmd.ExecuteReader
            ' If nothing matches, the controls keep their previous values.
            If sqldetaildr.Read Then
                TbxRefNo.text = sqldetaildr("REFNO").ToString
                TbxIssueNo.Text = sqldetaildr("ISSUE_NO").ToString
                TbxIssueDate.Text = sqldetaildr("ISSUE_DATE").ToString
                TbxPcode.text = sqldetaildr("PCODE").ToString
                TbxObjectNo.text = sqldetaildr("OBJECT_NO").ToString
                TbxEmployee.text = sqldetaildr("EMPLOYEE").ToString
                TbxIssueQty.text = sqldetaildr("ISSUE_QTY").ToString
                TbxGCode.text = sqldetaildr("GCODE").ToString
                TbxObjPrc.text = sqldetaildr("OBJECT_PRC").ToString
                ' A stored "*" means checked; any other value, including NULL (which ToString
                ' makes ""), leaves the box unchecked.
                ChkSecFlag.Checked = IIf(sqldetaildr("SEC_FLAG").ToString = "*", True, False)
                ChkSubmakerFlag.Checked = IIf(sqldetaildr("SUBMAKER_FLAG").ToString = "*", True, False)
                TbxIssueACODE.text = sqldetaildr("ISSUE_ACODE").ToString
                ' The stored code selects the radio item whose value equals it.
                RdoIssueType.EditValue = sqldetaildr("ISSUE_TYPE").ToString
                TbxMCCode.text = sqldetaildr("MCCODE").ToString
                RdoStfType.EditValue = sqldetaildr("STF_TYPE").ToString
                TbxJobNo.Text = sqldetaildr("JOB_NO").ToString
                tbxUSER_ID.Text = sqldetaildr("USER_ID").ToString
                tbxUPDATE_DATE.Text = sqldetaildr("UPDATE_DATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.message)
        Finally
            ' Runs on success and on error, leaving the connection closed for the next call.
            sqlconn.Close()
        End Try

    End Sub
#Region " DevExpress "
    Private Sub STD06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes the menu entry usable again once this form is gone.
        mainMenu.mnuSTD06.Enabled = True
    End Sub

    Private Sub STD06_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call ClearControl()
        ' The month is unpadded, so March gives "3".
        TbxYear.Text = Date.Now.Year.ToString
        TbxMonth.Text = Date.Now.Month.ToString
        Call ListWithDraw()
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        Call ClearControl()
        ' The details are cleared every time, but the list is refreshed only when both boxes hold
        ' text.
        If Not TbxYear.Text.Trim = "" And Not TbxMonth.Text.Trim = "" Then
            Call ListWithDraw()
        End IF
    End Sub

    Private Sub TbxMonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMonth.Leave
        Call ClearControl()
        If Not TbxYear.Text.Trim = "" And Not TbxMonth.Text.Trim = "" Then
            Call ListWithDraw()
        End IF
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Skips loads during a fill and when no row is focused.
        If GridView1.Tag is nothing And Not e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Maps the view's row handle to the table row, so a sorted or filtered grid still
            ' picks the right record.
            Dim DRowView As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(e.FocusedRowHandle))
            If Not DRowView Is Nothing Then
                LoadDetail(DRowView.Item("RECORD_NUMBER").ToString)
            End If
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' Resets to the current year and month, as on load.
        Call ClearControl()
        TbxYear.Text = Date.Now.Year.ToString
        TbxMonth.Text = Date.Now.Month.ToString
        Call ListWithDraw()
    End Sub
#End Region
End Class
