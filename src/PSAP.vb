''' <summary>
''' Form that lists purchase orders for an accounting year and month, shows the focused order as a
''' report, and records first approval, second approval or cancellation. Data comes in through
''' LoadPOList, which refills DataTable1 from the PSAP_LIST stored procedure whenever the form loads
''' or a filter changes. A change of focused row runs ShowReport, which fills the approval fields,
''' picks which action buttons are visible and renders the report. Each action handler updates
''' PS_PURCHASE_ORDER on the shared sqlconn, then reloads the list and refocuses the same PO_NO.
''' PSAP_Load must set the connection string before the first query.
''' </summary>
Public Class PSAP
    ''' <summary>
    ''' Shared by every query here, and its connection string is set only in PSAP_Load. The update
    ''' handlers open and close it themselves, while SqlDataAdapter.Fill opens a closed connection
    ''' and closes it again.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    ''' <summary>
    ''' Hides all three action buttons, so none can be used until ShowReport decides from a focused
    ''' row.
    ''' </summary>
    Private Sub ClearControl()
        DataSet1.Clear()
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        TbxApproveBy2.Text = ""
        TbxApproveTime2.Text = ""
        BtnApprove.Visible = False
        BtnApprove2.Visible = False
        BtnCancel.Visible = False
    End Sub

    ''' <summary>
    ''' Searches from row handle 0 for the first row whose ColumnName value equals SearchText,
    ''' focuses that row and returns its handle. If an exception is thrown before LocateByValue
    ''' returns, the result stays 0.
    ''' </summary>
    Private Function FindGridRow(ByVal GridCtr As DevExpress.XtraGrid.GridControl, ByVal GridViewCtr As DevExpress.XtraGrid.Views.Grid.GridView _
      , ByVal ColumnName As String, ByVal SearchText As String) As Integer

        Dim CV As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        FindGridRow = 0
        Try
            Dim col As DevExpress.XtraGrid.Columns.GridColumn = CV.Columns(ColumnName)
            FindGridRow = CV.LocateByValue(0, col, SearchText)
            GridViewCtr.FocusedRowHandle = FindGridRow
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Function

    Private Sub LoadPOList()
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText = "[PSAP_LIST]"
            ' Filters the list by the logged-in user, the trimmed year text and the month combo
            ' text.
            da.SelectCommand.Parameters.AddWithValue("@APPROVE_ID", LoginUser)
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@MONTH", CboMonth.Text)
            ' Checked passes "*", the same flag value the approve handlers write, and unchecked
            ' passes a database NULL.
            da.SelectCommand.Parameters.AddWithValue("@NOT_APPROVE_ONLY", IIf(ChkNotApproveOnly.Checked, "*", DBNull.Value))

            ' The grid Tag reads "FILLING" only while Fill runs and is reset to Nothing
            ' afterwards.
            GridControl1.Tag = "FILLING"
            ' Clearing first stops rows from the previous filter from piling up in DataTable1.
            DataSet1.Clear()
            da.Fill(Me.DataTable1)
            GridControl1.Tag = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Reads every value from the focused row, so it must only run when a valid row is focused.
    ''' </summary>
    Private Sub ShowReport()
        Dim PO_NO As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString
        Dim PURCHASE_AMOUNT As Decimal = Val(GridView1.GetFocusedRowCellValue("PURCHASE_AMOUNT").ToString)
        Dim UNIT_PRICE As String = GridView1.GetFocusedRowCellValue("UNIT_PRICE").ToString
        Dim STATUS As String = GridView1.GetFocusedRowCellValue("STATUS").ToString

        TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
        TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_DATE").ToString
        TbxApproveBy2.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME2").ToString
        TbxApproveTime2.Text = GridView1.GetFocusedRowCellValue("APPROVE_DATE2").ToString

        ' A flag of "*" means first approval is done, so Approve is hidden and Cancel is shown.
        ' Approve2 is shown only when STATUS is "2". For example, flag "*" with STATUS "3" shows
        ' only Cancel, and a flag other than "*" shows only Approve.
        If GridView1.GetFocusedRowCellValue("APPROVE_FLAG").ToString = "*" Then
            BtnApprove.Visible = False
            BtnApprove2.Visible = IIf(STATUS = "2", True, False)
            BtnCancel.Visible = True
        Else
            BtnApprove.Visible = True
            BtnApprove2.Visible = False
            BtnCancel.Visible = False
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ' A UNIT_PRICE value of "THB" selects POD_ENG_Report, and any other value, including
            ' empty, selects PO_ENG_Report. Both reports get only PO_NO as a parameter.
            If UNIT_PRICE = "THB" Then
                ReportViewerMini1.InitReport(New POD_ENG_Report)
            Else
                ReportViewerMini1.InitReport(New PO_ENG_Report)
            End If
            ReportViewerMini1.AddParameterWithValue("PO_NO", PO_NO)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Turns the main menu entry back on and releases the report viewer.
    ''' </summary>
    Private Sub PSAP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSAP.Enabled = True
        ReportViewerMini1.Dispose()
    End Sub

    Private Sub PSAP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetAccSqlConnString()
        ReportViewerMini1.CrystalReportViewer1.ShowExportButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowPrintButton = False
        ReportViewerMini1.CrystalReportViewer1.ShowGroupTreeButton = False
        ClearControl()
        ' Formats the year to four digits, so 5 becomes "0005".
        TbxYear.Text = ACC_YEAR.ToString("0000")
        CboMonth.EditValue = ACC_MONTH.ToString
        ' Runs only after the connection string is assigned above.
        LoadPOList()
    End Sub


    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        LoadPOList()
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Skips when no row is focused, so ShowReport never reads cells of a missing row.
        If e.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        ShowReport()
    End Sub

    Private Sub BtnApprove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApprove.Click
        Dim PO_NO As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString
        ' An empty PO_NO ends the handler without touching the database.
        If PO_NO = "" Then Exit Sub

        If MsgBox("ARE YOU SURE ?", vbOKCancel) <> vbOK Then Exit Sub
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Marks first approval and stamps the user with the server time from getdate().
            Cmd.CommandText = "UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG = '*', APPROVE_BY = @USER_ID, APPROVE_DATE = getdate() where PO_NO = @PO_NO"
            Cmd.Parameters.AddWithValue("@PO_NO", PO_NO)
            Cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the connection even after a failed update, and the reload below still runs
            ' either way.
            sqlconn.Close()
        End Try
        ' Reloading and then refocusing by PO_NO lets the approver name and date come from the
        ' refreshed row.
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", PO_NO)
        TbxApproveBy.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME").ToString
        TbxApproveTime.Text = GridView1.GetFocusedRowCellValue("APPROVE_DATE").ToString
        ' Buttons are set here directly, so after a first approval Approve2 stays hidden whatever
        ' STATUS holds.
        BtnApprove.Visible = False
        BtnApprove2.Visible = False
        BtnCancel.Visible = True
    End Sub

    Private Sub BtnApprove2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnApprove2.Click
        Dim PO_NO As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString
        If PO_NO = "" Then Exit Sub

        If MsgBox("ARE YOU SURE ?", vbOKCancel) <> vbOK Then Exit Sub
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Writes only the second-level columns and leaves the first approval unchanged.
            Cmd.CommandText = "UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG2 = '*', APPROVE_BY2 = @USER_ID, APPROVE_DATE2 = getdate() where PO_NO = @PO_NO"
            Cmd.Parameters.AddWithValue("@PO_NO", PO_NO)
            Cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", PO_NO)
        TbxApproveBy2.Text = GridView1.GetFocusedRowCellValue("APPROVE_NAME2").ToString
        TbxApproveTime2.Text = GridView1.GetFocusedRowCellValue("APPROVE_DATE2").ToString
        BtnApprove.Visible = False
        BtnApprove2.Visible = False
        BtnCancel.Visible = True
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim PO_NO As String = GridView1.GetFocusedRowCellValue("PO_NO").ToString
        ' Unlike the approve handlers, this asks for no confirmation.
        If PO_NO = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Clears both approval levels in one statement, so the order goes back to unapproved
            ' and only Approve is offered.
            Cmd.CommandText = "UPDATE PS_PURCHASE_ORDER SET APPROVE_FLAG = NULL, APPROVE_BY = NULL, APPROVE_DATE = NULL, APPROVE_FLAG2 = NULL, APPROVE_BY2 = NULL, APPROVE_DATE2 = NULL where PO_NO = @PO_NO"
            Cmd.Parameters.AddWithValue("@PO_NO", PO_NO)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        LoadPOList()
        FindGridRow(GridControl1, GridView1, "PO_NO", PO_NO)
        TbxApproveBy.Text = ""
        TbxApproveTime.Text = ""
        TbxApproveBy2.Text = ""
        TbxApproveTime2.Text = ""
        BtnApprove.Visible = True
        BtnApprove2.Visible = False
        BtnCancel.Visible = False
    End Sub

    Private Sub CbxNotApproveOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkNotApproveOnly.CheckedChanged
        ' Checking or unchecking the filter reloads the list at once.
        LoadPOList()
    End Sub

    Private Sub CboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboMonth.SelectedIndexChanged
        LoadPOList()
    End Sub

    Private Sub TbxYear_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyDown
        ' The year reloads only on Enter, so no query runs while the year is half typed.
        If e.KeyCode = Keys.Enter Then
            LoadPOList()
        End If
    End Sub

End Class
