' Handles the print, search, edit and return-status buttons of the STP07 form against SQL Server
' through the shared sqlconn connection. Each handler opens sqlconn, runs its command and closes
' it in Finally, so the next handler can reopen it. The print handlers copy the form fields and a
' grid-backed table into a report and preview it, and the history button fills two report viewers.
' The return buttons first check the focused GridView2 item with IsReturnChangeability, then call
' ChangeReturnStatus to update the stuff and tracking rows, then refresh through LoadHistory.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource

Imports System.Drawing.Printing
Imports System.Data.SqlClient
Partial Public Class STP07
    Inherits System.Windows.Forms.Form

#Region "Report"
    ''' <summary>
    ''' Builds the withdraw report: a header from the database, the current date and time, the
    ''' employee and group fields, and every row of DataTable3 as detail lines, then opens a
    ''' preview.
    ''' </summary>
    Private Sub BtnPrintWithdraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintWithdraw.Click
        Try
            Dim ReportReturn As New STP07_WITHDRAW()

            Try
                ' The header lookup has its own Try, so a database error only shows a message and
                ' the report is still filled and previewed with the designer's header text.
                sqlconn.Open()
                Dim sqlCommand As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlCommand.CommandText = "SELECT EP_NAME_ENG FROM PS_MASTER WHERE USE_FLAG IS NOT NULL"
                Dim SQLReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader
                ' Only the first PS_MASTER row with a non-null USE_FLAG is read; if there is none,
                ' LblHeader keeps its design-time text.
                If SQLReader.Read Then
                    ReportReturn.LblHeader.Text = SQLReader("EP_NAME_ENG").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ReportReturn.LblDate.Text = THDateNow()
            ReportReturn.LblTime.Text = DateTime.Now.ToString("HH:mm:ss")

            ReportReturn.LblPcode.Text = Me.TbxEmpCode.Text.Trim ' แก้ไข เปลี่ยน Report ใหม่
            ReportReturn.LblPName.Text = Me.TbxEmpName.Text.Trim
            ReportReturn.LblGCODE.Text = Me.TbxGCode.Text.Trim
            ReportReturn.LblGNAME.Text = Me.TbxGName.Text.Trim

            ' ImportRow copies each row into the report's own table and leaves DataTable3
            ' unchanged, so the report shows whatever that table held at the moment of the click.
            For Each dr As DataRow In DataTable3.Rows
                ReportReturn.DataTable1.ImportRow(dr)
            Next

            ReportReturn.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try


    End Sub
    'BtnPrintReturn
    Private Sub BtnPrintReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintReturn.Click
        ' Follows the same steps as the withdraw print, but fills the return report.
        Try
            Dim ReportReturn As New STP07_RETURN()
            Try
                sqlconn.Open()
                Dim sqlCommand As SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlCommand.CommandText = "SELECT EP_NAME_ENG FROM PS_MASTER WHERE USE_FLAG IS NOT NULL"
                Dim SQLReader As SqlClient.SqlDataReader = sqlCommand.ExecuteReader
                If SQLReader.Read Then
                    ReportReturn.LblHeader.Text = SQLReader("EP_NAME_ENG").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


            ReportReturn.LblDate.Text = THDateNow()
            ReportReturn.LblTime.Text = DateTime.Now.ToString("HH:mm:ss")

            ReportReturn.LblPcode.Text = Me.TbxEmpCode.Text.Trim ' แก้ไข เปลี่ยน Report ใหม่
            ReportReturn.LblPName.Text = Me.TbxEmpName.Text.Trim ' แก้ไข เปลี่ยน Report ใหม่
            ReportReturn.LblGCODE.Text = Me.TbxGCode.Text.Trim ' แก้ไข เปลี่ยน Report ใหม่
            ReportReturn.LblGNAME.Text = Me.TbxGName.Text.Trim ' แก้ไข เปลี่ยน Report ใหม่

            ' The detail lines come from DataTable4 here, not from DataTable3.
            For Each dr As DataRow In DataTable4.Rows
                ReportReturn.DataTable1.ImportRow(dr)
            Next

            ReportReturn.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

#End Region

#Region "Clear Action"
    'btnSearch
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' A blank code skips the search, and DataTable5 keeps its previous results.
        If TbxPcode.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The search is limited to GCODE '1300'. The LEFT JOIN keeps items that have no
                ' PS_PRODUCT_CODE match, and for those ACODE comes back null.
                sql.CommandText = " SELECT ST.[OBJECT_NO], ST.[PCODE], ST.[OBJECT_NAME], ST.[OBJECT_SIZE], " + _
                                   "ST.[CURRENT_PRC], P.[ACODE], ST.GCODE, ST.REMARK " + _
                                   " FROM PS_PERSON_STUFF ST LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE " + _
                                   " WHERE ST.[PCODE] = @PCODE and ST.GCODE = '1300' "

                sql.Parameters.AddWithValue("@PCODE", TbxPcode.Text.Trim)
                Dim adapter As New SqlClient.SqlDataAdapter
                adapter.SelectCommand = sql
                ' The table is cleared first so that Fill replaces the earlier result instead of
                ' appending to it.
                DataTable5.Clear()
                adapter.Fill(DataTable5)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Empties the code box and the result table together, so the grid no longer shows rows for a
    ''' code that is gone.
    ''' </summary>
    Private Sub btnClearPcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPcode.Click
        TbxPcode.Text = ""
        DataTable5.Clear()
    End Sub

    'Report 
    Private Sub BtnPrintHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintHistory.Click
        ' Both the employee code and the date are required. Focus moves to the first empty one,
        ' and neither viewer is cleared.
        If TbxEmpCode.Text = "" Then
            MsgBox("กรุณากรอก [รหัสพนักงาน]")
            TbxEmpCode.Focus()
            Exit Sub
        End If
        If TbxDate.Text = "" Then
            MsgBox("กรุณากรอก [วันที่]")
            TbxDate.Focus()
            Exit Sub
        End If

        ' Both viewers are cleared before either loads, so a failure cannot leave an earlier
        ' employee's report on screen.
        ReportViewerMini1.ClearReport()
        ReportViewerMini2.ClearReport()
        Try
            Me.Cursor = Cursors.WaitCursor
            ' Each report loads in its own Try, so a failure in the first still lets the second
            ' load. The cursor is reset in both Catch and Finally.
            Dim rep1 As New STR09A_Report
            ReportViewerMini1.InitReport(rep1)
            ReportViewerMini1.AddParameterWithValue("END_DATE", ThDate2DBDate(TbxDate.Text))
            ReportViewerMini1.AddParameterWithValue("EMPLOYEE", TbxEmpCode.Text)
            ReportViewerMini1.ForcePaperSize("Letter Half")
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try

        Try
            Me.Cursor = Cursors.WaitCursor
            Dim rep2 As New STR11A_Report
            ReportViewerMini2.InitReport(rep2)
            ' BDATE and EDATE get the same converted date, so the second report covers that single
            ' day.
            ReportViewerMini2.AddParameterWithValue("BDATE", ThDate2DBDate(TbxDate.Text))
            ReportViewerMini2.AddParameterWithValue("EDATE", ThDate2DBDate(TbxDate.Text))
            ReportViewerMini2.AddParameterWithValue("EMPLOYEE", TbxEmpCode.Text)
            ReportViewerMini2.ForcePaperSize("Letter Half")
            ReportViewerMini2.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' Switches to the tab that holds the viewers, even if one of the reports failed.
        XtraTabControl1.SelectedTabPage = XtraTabPage4
    End Sub

#End Region

    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        ' Runs only when both the reference and the object number are filled; otherwise the click
        ' does nothing and shows no message.
        If Not GTbxREFNO.Text.Trim = "" And Not GTbxOBJECT_NO.Text.Trim = "" Then
            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                ' The three UPDATEs run as one batch. PS_WITHDRAW is matched on REFNO, YEAR, PCODE
                ' and OBJECT_NO, and PS_WITHDRAW_TRACKING on REFNO, YEAR and OBJECT_NO, so only
                ' this item's rows of that year get the new issue number and price.
                sql.CommandText = " update PS_PERSON_STUFF " + _
                                  " set CURRENT_PRC = @P_CURRENT_PRC " + _
                                  "   , ISSUE_NO = @P_ISSUE_NO " + _
                                  "   , SERIAL_NO = @P_SERIAL_NO " + _
                                  "   , REMARK = @P_REMARK " + _
                                  "   , [USER_ID] = @P_USER_ID " + _
                                  "   , [UPDATE_DATE] = GETDATE() " + _
                                  " where [OBJECT_NO] = @P_OBJECT_NO " + _
                                  " update PS_WITHDRAW " + _
                                  " set ISSUE_NO = @P_ISSUE_NO " + _
                                  "   , OBJECT_PRC = @P_CURRENT_PRC " + _
                                  "   , REALDATE = @P_REALDATE " + _
                                  "   , [USER_ID] = @P_USER_ID " + _
                                  "   , [UPDATE_DATE] = GETDATE() " + _
                                  " where REFNO = @P_REFNO and PCODE = @P_PCODE and OBJECT_NO = @P_OBJECT_NO and [YEAR] = @P_YEAR " + _
                                  " update PS_WITHDRAW_TRACKING " + _
                                  " set ISSUE_NO = @P_ISSUE_NO " + _
                                  "   , CURRENT_PRC = @P_CURRENT_PRC " + _
                                  "   , [USER_ID] = @P_USER_ID " + _
                                  "   , [UPDATE_TIME] = GETDATE() " + _
                                  " where REFNO = @P_REFNO and OBJECT_NO = @P_OBJECT_NO and [YEAR] = @P_YEAR "

                sql.Parameters.AddWithValue("@P_REFNO", GTbxREFNO.Text.Trim)
                ' YEAR is read from the focused GridView1 row, not from a text box, so the focused
                ' row must be the one loaded into the edit fields.
                sql.Parameters.AddWithValue("@P_YEAR", GridView1.GetFocusedRowCellValue("YEAR").ToString)
                sql.Parameters.AddWithValue("@P_OBJECT_NO", GTbxOBJECT_NO.Text.Trim)
                sql.Parameters.AddWithValue("@P_PCODE", GTbxPCODE.Text.Trim)
                ' This one value sets CURRENT_PRC on the stuff and tracking tables and OBJECT_PRC
                ' on the withdraw table.
                sql.Parameters.AddWithValue("@P_CURRENT_PRC", GTbxPRC.EditValue.ToString)
                sql.Parameters.AddWithValue("@P_ISSUE_NO", GTbxISSUE_NO.Text.Trim)
                sql.Parameters.AddWithValue("@P_SERIAL_NO", GTbxSERIAL_NO.Text.Trim)
                sql.Parameters.AddWithValue("@P_REMARK", GTbxREMARK.Text.Trim)
                ' REALDATE is converted with ThDate2DBDate and is written only to PS_WITHDRAW.
                sql.Parameters.AddWithValue("@P_REALDATE", ThDate2DBDate(GTbxREALDATE.Text.Trim))
                ' All three tables record the login user, and each takes its update time from the
                ' server's GETDATE.
                sql.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                ' The whole batch runs in one call, and any error jumps to Catch before the grid
                ' or the editor fields are touched.
                sql.ExecuteNonQuery()

                'Post to DataGrid
                GridView1.SetFocusedRowCellValue(GridView1.Columns("CURRENT_PRC"), GTbxPRC.EditValue)
                ' The focused grid row is updated in place from the same editor values, so it
                ' matches the database without a reload.
                GridView1.SetFocusedRowCellValue(GridView1.Columns("ISSUE_NO"), GTbxISSUE_NO.Text.Trim)
                GridView1.SetFocusedRowCellValue(GridView1.Columns("SERIAL_NO"), GTbxSERIAL_NO.Text.Trim)
                GridView1.SetFocusedRowCellValue(GridView1.Columns("REMARK"), GTbxREMARK.Text.Trim)
                GridView1.SetFocusedRowCellValue(GridView1.Columns("REALDATE"), GTbxREALDATE.Text.Trim)

                MsgBox("แก้ไขรายการยืมเรียบร้อยแล้ว")
                ' Clearing GTbxOBJECT_NO afterwards means a second click does nothing until
                ' another item is loaded into the editors.
                ClearTable()
                GTbxOBJECT_NO.Text = ""
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

#Region "Return"
    ''' <summary>
    ''' Returns True only when the focused GridView2 item exists in PS_PERSON_STUFF with GCODE
    ''' '1300' and an empty EMPLOYEE. With no focused row or no matching record it returns False
    ''' silently. A query error shows a message and also returns False.
    ''' </summary>
    Private Function IsReturnChangeability() As Boolean
        Dim RetrunAction As Boolean = False
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim CheckObjectNo As String = GridView2.GetFocusedRowCellValue("OBJECT_NO").ToString
            Dim CheckRefNo As String = GridView2.GetFocusedRowCellValue("REFNO").ToString

            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                sql.CommandText = " select OBJECT_NO, DAMAGE_FLAG, LOSS_FLAG, GCODE, EMPLOYEE " + _
                                  "  from PS_PERSON_STUFF " + _
                                  "  where OBJECT_NO = @OBJECT_NO "

                sql.Parameters.AddWithValue("@OBJECT_NO", CheckObjectNo)
                Dim dr As SqlClient.SqlDataReader = sql.ExecuteReader
                If dr.Read Then
                    ' Each "x = y = False" compares first and then tests that result against
                    ' False, so the line reads as GCODE <> "1300" Or EMPLOYEE <> "". For example,
                    ' GCODE "1300" with EMPLOYEE "" allows the change, while EMPLOYEE "E01" blocks
                    ' it.
                    If dr("GCODE").ToString = "1300" = False Or dr("EMPLOYEE").ToString = "" = False Then
                        MsgBox("วัสดุนี้ถูกคนอื่นยืมไปแล้ว ไม่สามารถแก้ไขสถานะการคืนได้")
                    Else
                        RetrunAction = True
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        Return RetrunAction
    End Function

    ''' <summary>
    ''' Runs two UPDATEs in one batch. It writes both flags to PS_PERSON_STUFF, matched on OBJECT_NO
    ''' alone, and sets the status of the tracking row matched on employee, reference, year and
    ''' object.
    ''' </summary>
    Private Sub ChangeReturnStatus(ByVal RefNo As String, ByVal ObjectNo As String, ByVal Year As String, ByVal DamageFlag As String, ByVal LossFlag As String)
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The CASE tests the damage flag before the loss flag, so '*' in both gives DAMAGE and
            ' both blank gives RETURN.
            sql.CommandText = " UPDATE PS_PERSON_STUFF " + _
                              " SET DAMAGE_FLAG = @DAMAGE_FLAG " + _
                              "   , LOSS_FLAG = @LOSS_FLAG " + _
                              "   , [USER_ID] = @USER_ID " + _
                              "   , UPDATE_DATE = GETDATE() " + _
                              " WHERE OBJECT_NO = @OBJECT_NO " + _
                              " UPDATE PS_WITHDRAW_TRACKING " + _
                              " SET STATUS = CASE WHEN @DAMAGE_FLAG = '*' THEN 'DAMAGE' " + _
                              "                   WHEN @LOSS_FLAG = '*' THEN 'LOSS' " + _
                              "                   ELSE 'RETURN' END " + _
                              "   , [USER_ID] = @USER_ID " + _
                              "   , [UPDATE_TIME] = GETDATE() " + _
                              " WHERE EMP_CODE = @EMPLOYEE and REFNO = @REFNO AND [YEAR] = @YEAR AND OBJECT_NO = @OBJECT_NO "

            sql.Parameters.AddWithValue("@REFNO", RefNo)
            sql.Parameters.AddWithValue("@OBJECT_NO", ObjectNo)

            sql.Parameters.AddWithValue("@DAMAGE_FLAG", ParamText(DamageFlag))
            sql.Parameters.AddWithValue("@LOSS_FLAG", ParamText(LossFlag))
            ' EMP_CODE comes from TbxEmpCode, not from the grid row. If that code differs from the
            ' loan's, no tracking row changes, while the stuff flags are still written.
            sql.Parameters.AddWithValue("@EMPLOYEE", TbxEmpCode.Text.Trim)
            sql.Parameters.AddWithValue("@YEAR", Year)
            sql.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)

            sql.ExecuteNonQuery()

            ' The success message appears once the batch runs without an exception, however many
            ' rows it matched.
            MsgBox("แก้ไขสถานะการคืนเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Both flags are passed blank, so the tracking status becomes RETURN. IsReturnChangeability
    ''' closes sqlconn before ChangeReturnStatus opens it again.
    ''' </summary>
    Private Sub BtnReturnNormal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturnNormal.Click
        If IsReturnChangeability() Then
            Dim ObjectNo As String = GridView2.GetFocusedRowCellValue("OBJECT_NO").ToString
            Dim RefNo As String = GridView2.GetFocusedRowCellValue("REFNO").ToString
            Dim Year As String = GridView2.GetFocusedRowCellValue("YEAR").ToString

            ' LoadHistory runs even when the update failed, because ChangeReturnStatus shows its
            ' own error and returns normally.
            ChangeReturnStatus(RefNo, ObjectNo, Year, "", "")

            LoadHistory()
        End If
    End Sub

    Private Sub BtnReturnDamage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturnDamage.Click
        If IsReturnChangeability() Then
            Dim ObjectNo As String = GridView2.GetFocusedRowCellValue("OBJECT_NO").ToString
            Dim RefNo As String = GridView2.GetFocusedRowCellValue("REFNO").ToString
            Dim Year As String = GridView2.GetFocusedRowCellValue("YEAR").ToString

            ' The damage flag is set to '*', so the tracking status becomes DAMAGE.
            ChangeReturnStatus(RefNo, ObjectNo, Year, "*", "")

            LoadHistory()
        End If
    End Sub

    Private Sub BtnReturnLoss_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReturnLoss.Click
        If IsReturnChangeability() Then
            Dim ObjectNo As String = GridView2.GetFocusedRowCellValue("OBJECT_NO").ToString
            Dim RefNo As String = GridView2.GetFocusedRowCellValue("REFNO").ToString
            Dim Year As String = GridView2.GetFocusedRowCellValue("YEAR").ToString

            ' The loss flag is set to '*' with the damage flag blank, so the tracking status
            ' becomes LOSS.
            ChangeReturnStatus(RefNo, ObjectNo, Year, "", "*")

            LoadHistory()
        End If
    End Sub
#End Region
End Class
