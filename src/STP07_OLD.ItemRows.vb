' Handles the item-entry part of a stock withdrawal form. Leave and KeyChange handlers look up
' employee, department, item and account codes in SQL Server, then fill or clear the matching text
' boxes. Button handlers copy the tbxG* editor values into DataTable1 as grid rows, and
' validateSave and ISDATAEXIST check the header fields before a save. Every lookup opens the
' shared sqlconn itself and closes it in Finally, so the handlers rely on the connection being
' closed whenever one of them starts. The grid click and focus handlers copy the focused GridView1
' row back into the editors, and clearGData resets the editors after each add, update, delete or
' failed item lookup.
Imports System.Data.SqlClient
Partial Public Class STP07_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resolves the typed code against employees and subcontractors together, and runs the same
    ''' lookup as TbxEmpCode_Leave so a code is checked both while typing and when focus moves away.
    ''' </summary>
    Private Sub TbxEmpCode_KeyChange(ByVal key As String) Handles TbxEmpCode.KeyChange
        ' A blank code clears only the name; TbxGCode and TbxGName keep whatever they held before.
        If TbxEmpCode.Text.Trim = "" Then
            TbxEmpName.Text = ""
            Exit Sub
        End If

        ''GET EMPLOYEE NAME ''
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            ' The union lets one code match either a PS_EMPLOYEE or a PS_SUBCONTRACT row.
            ' EMP_EXIST is 'Y' when any PS_EMPLOYEE row with this PCODE has a non-null
            ' CANCEL_FLAG, and SUB_EXIST does the same for PS_SUBCONTRACT. The LEFT JOIN keeps a
            ' person whose GCODE has no department row; GNAME then comes back as DBNull.
            comm.CommandText = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                                " 	, E.GCODE, D.GNAME " & _
                                " FROM" & _
                                " 	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                                " 	UNION " & _
                                " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                " 	UNION  " & _
                                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                " WHERE E.PCODE = @P_EMP_CODE "
            ' The code is trimmed before matching, so " A01 " is looked up as "A01".
            comm.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader
            ' Only the first returned row is used; a code present in both tables can produce two
            ' union rows, and the rest are ignored.
            If dr.Read Then

                ' The employee-cancelled test runs first, so a code cancelled in both tables shows
                ' the employee message rather than the subcontract one.
                If dr("EMP_EXIST").ToString = "Y" Then

                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")

                ElseIf dr("SUB_EXIST").ToString = "Y" Then

                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")

                Else

                    ' A valid code also fills the department boxes from the same row; a null GNAME
                    ' from the LEFT JOIN becomes an empty string through ToString.
                    TbxEmpName.Text = dr("PNAME").ToString
                    TbxGCode.Text = dr("GCODE").ToString
                    TbxGName.Text = dr("GNAME").ToString

                End If

            Else

                ' An unknown code clears the code and the name but leaves TbxGCode and TbxGName as
                ' they were.
                TbxEmpCode.Text = ""
                TbxEmpName.Text = ""
                TbxEmpCode.Focus()
                DateFunction.msgErr("ไม่พบรหัสพนักงานที่ระบุ")

            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup and outcomes as TbxEmpCode_KeyChange, run when the box loses focus; a change to
    ''' one copy of the query or the messages has to be made in both handlers.
    ''' </summary>
    Private Sub TbxEmpCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxEmpCode.Leave
        If TbxEmpCode.Text.Trim = "" Then
            TbxEmpName.Text = ""
            Exit Sub
        End If

        ''GET EMPLOYEE NAME 
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandText = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                                " 	, E.GCODE, D.GNAME " & _
                                " FROM" & _
                                " 	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                                " 	UNION " & _
                                " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                " 	UNION  " & _
                                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                " WHERE E.PCODE = @P_EMP_CODE "
            comm.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader
            If dr.Read Then

                If dr("EMP_EXIST").ToString = "Y" Then

                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")

                ElseIf dr("SUB_EXIST").ToString = "Y" Then

                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")

                Else

                    TbxEmpName.Text = dr("PNAME").ToString
                    TbxGCode.Text = dr("GCODE").ToString
                    TbxGName.Text = dr("GNAME").ToString

                End If
            Else
                TbxEmpCode.Text = ""
                TbxEmpName.Text = ""
                TbxEmpCode.Focus()
                DateFunction.msgErr("ไม่พบรหัสพนักงานที่ระบุ")
            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resolves a department code against PS_DEPARTMENT and PS_SUBCONTRACT together; TbxGCode_Leave
    ''' runs the same logic when the box loses focus.
    ''' </summary>
    Private Sub TbxGCode_KeyChange(ByVal key As String) Handles TbxGCode.KeyChange
        If TbxGCode.Text.Trim = "" Then
            TbxGName.Text = ""
            Exit Sub
        End If

        ''GET DEPARTMENT''
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            ' D_EXIST is 'Y' when a PS_DEPARTMENT row with this GCODE has a non-null CANCEL_FLAG,
            ' and SUB_EXIST is the same test on PS_SUBCONTRACT; the department test is checked
            ' first below.
            comm.CommandText = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                " FROM" & _
                                " 	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                                " 	UNION  " & _
                                " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                                " WHERE D.GCODE = @P_GCODE "
            comm.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader

            ' Only the first matching row is read, as in the employee lookup.
            If dr.Read Then

                If dr("D_EXIST").ToString.Trim = "Y" Then

                    DateFunction.msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                    TbxGName.Text = ""
                    TbxGName.Text = ""
                    TbxGCode.Text = ""
                    TbxGCode.Focus()

                ElseIf dr("SUB_EXIST").ToString.Trim = "Y" Then

                    DateFunction.msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    TbxGName.Text = ""
                    TbxGName.Text = ""
                    TbxGCode.Text = ""
                    TbxGCode.Focus()

                Else

                    ' Trimmed here, unlike the employee lookup, which copies GNAME untrimmed.
                    TbxGName.Text = dr("GNAME").ToString.Trim
                End If

            Else

                ' An unknown department keeps the typed code and clears only the name, whereas a
                ' cancelled code clears both and refocuses the box.
                DateFunction.msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                TbxGName.Text = ""

            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirror of TbxGCode_KeyChange for the Leave event; both copies must be kept the same.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        If TbxGCode.Text.Trim = "" Then
            TbxGName.Text = ""
            Exit Sub
        End If

        ''GET DEPARTMENT ''
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandText = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                " FROM" & _
                                " 	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                                " 	UNION  " & _
                                " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                                " WHERE D.GCODE = @P_GCODE "
            comm.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader

            If dr.Read Then

                If dr("D_EXIST").ToString.Trim = "Y" Then

                    DateFunction.msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                    TbxGName.Text = ""
                    TbxGName.Text = ""
                    TbxGCode.Text = ""
                    TbxGCode.Focus()

                ElseIf dr("SUB_EXIST").ToString.Trim = "Y" Then

                    DateFunction.msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    TbxGName.Text = ""
                    TbxGName.Text = ""
                    TbxGCode.Text = ""
                    TbxGCode.Focus()

                Else

                    TbxGName.Text = dr("GNAME").ToString.Trim

                End If
            Else

                DateFunction.msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                TbxGName.Text = ""

            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks up a stock item by OBJECT_NO and, when it is accepted, fills the item editors. Every
    ''' other outcome ends in clearGData through have_data.
    ''' </summary>
    Private Sub tbxGOBJECT_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxGOBJECT_NO.Leave
        If tbxGOBJECT_NO.Text.Trim = "" Then
            Exit Sub
        End If
        Dim have_data As Boolean = False
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            ' The LEFT JOIN to PS_PRODUCT_CODE keeps items whose PCODE has no product row; ACODE
            ' then reads as an empty string.
            comm.CommandText = " SELECT ST.[OBJECT_NO], ST.[PCODE], ST.[OBJECT_NAME], ST.[OBJECT_SIZE], ST.[CURRENT_PRC], P.[ACODE], ST.GCODE, ST.REMARK, st.serial_no, st.DAMAGE_FLAG,st.LOSS_FLAG " & _
                                " FROM PS_PERSON_STUFF ST LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE " & _
                                " WHERE ST.[OBJECT_NO] = @P_OBJECT_NO  "
            comm.Parameters.AddWithValue("@P_OBJECT_NO", tbxGOBJECT_NO.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader
            If dr.Read Then
                ' Only an item whose GCODE is exactly "1300" after trimming is accepted. Any other
                ' GCODE is rejected, with the message chosen by DAMAGE_FLAG, then LOSS_FLAG, and
                ' otherwise the already-withdrawn message.
                If dr("GCODE").ToString.Trim <> "1300" Then

                    ' The flags are tested for the literal "*"; a null flag reads as an empty
                    ' string and does not match.
                    If dr("DAMAGE_FLAG").ToString.Trim = "*" Then
                        DateFunction.msgErr("รหัสวัสดุนี้ชำรุด")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    ElseIf dr("LOSS_FLAG").ToString.Trim = "*" Then
                        DateFunction.msgErr("รหัสวัสดุนี้สูญหาย")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    Else
                        DateFunction.msgErr("รายการนี้มีผู้เบิกไปแล้ว")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    End If

                Else

                    ' The price editor is filled from CURRENT_PRC, the one value ValidateRow later
                    ' requires besides the item number.
                    tbxGPCODE.Text = dr("PCODE").ToString
                    tbxGOBJECT_NAME.Text = dr("OBJECT_NAME").ToString
                    tbxGOBJECT_SIZE.Text = dr("OBJECT_SIZE").ToString
                    tbxGPRC.Text = dr("CURRENT_PRC").ToString
                    tbxGACODE.Text = dr("ACODE").ToString
                    memRemark.Text = dr("REMARK").ToString
                    TbxSerialNo.Text = dr("serial_no").ToString
                    have_data = True

                End If
            Else
                DateFunction.msgErr("ไม่พบรหัสวัสดุที่ระบุ")
            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after the connection is closed. It covers a rejected item, an unknown item and an
        ' exception alike, and in each case clearGData wipes the whole editor row.
        If have_data = False Then
            clearGData()
        End If
    End Sub

    ''' <summary>
    ''' Accepts an account code only if it exists in PS_ACCCODE; on a miss the box is cleared and
    ''' refocused.
    ''' </summary>
    Private Sub tbxGACODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxGACODE.Leave
        If tbxGACODE.Text.Trim = "" Then
            Exit Sub
        End If

        Dim have_data As Boolean = False
        sqlconn.Open()
        Try
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandText = "SELECT ACODE FROM PS_ACCCODE WHERE ACODE = @P_ACCODE"
            comm.Parameters.AddWithValue("@P_ACCODE", tbxGACODE.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader
            If dr.Read Then

                have_data = True

            Else

                DateFunction.msgErr("ไม่พบรหัสบัญชีที่ระบุ")
                tbxGACODE.Text = ""
                tbxGACODE.Focus()

            End If
            dr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Also clears the box when the query threw, since the Else branch above only handles the
        ' not-found case.
        If have_data = False Then
            tbxGACODE.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Checks only that the item number and price are present; the price text is not tested as a
    ''' number here.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If tbxGOBJECT_NO.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกเลขที่วัสดุ")
            tbxGOBJECT_NO.Focus()
            Return False
        End If

        If tbxGPRC.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกราคา")
            tbxGPRC.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnGAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGAdd.Click
        If ValidateRow() = False Then Exit Sub
        ' Refuses to add once DataTable1 already has a row, so the table holds at most one line,
        ' and this check comes before the duplicate search.
        If (DataTable1.Rows.Count = 1) Then
            MsgBox("Maximum Item is " & 1, MsgBoxStyle.OkOnly)
            Exit Sub
        End If

        ' A duplicate OBJECT_NO is not added; the existing row is loaded into the editors instead,
        ' leaving the name and remark boxes otherwise untouched.
        For i As Integer = 0 To DataTable1.Rows.Count - 1
            Dim obj_no As String = DataTable1.Rows(i).Item("OBJECT_NO").ToString.Trim
            If obj_no = tbxGOBJECT_NO.Text.Trim Then
                MessageBox.Show("เลขที่วัสดุนี้กรอกซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                tbxGItem.Text = DataTable1.Rows(i).Item("ITEM").ToString
                tbxGOBJECT_NO.Text = DataTable1.Rows(i).Item("OBJECT_NO").ToString
                tbxGPCODE.Text = DataTable1.Rows(i).Item("PCODE").ToString
                tbxGOBJECT_NAME.Text = DataTable1.Rows(i).Item("OBJECT_NAME").ToString
                tbxGOBJECT_SIZE.Text = DataTable1.Rows(i).Item("OBJECT_SIZE").ToString
                tbxGPRC.Text = DataTable1.Rows(i).Item("PRC").ToString
                tbxGACODE.Text = DataTable1.Rows(i).Item("ACODE").ToString
                Exit Sub
            End If
        Next

        Try
            Dim drow As DataRow = DataTable1.NewRow
            ' The new line number is one more than the largest ITEM value FindMaxItem reports for
            ' DataTable1.
            drow.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            drow.Item("OBJECT_NO") = tbxGOBJECT_NO.Text
            drow.Item("PCODE") = tbxGPCODE.Text
            drow.Item("OBJECT_NAME") = tbxGOBJECT_NAME.Text
            drow.Item("OBJECT_SIZE") = tbxGOBJECT_SIZE.Text
            drow.Item("PRC") = tbxGPRC.Text
            drow.Item("ACODE") = tbxGACODE.Text
            DataTable1.Rows.Add(drow)
            tbxGOBJECT_NO.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Runs even when Rows.Add threw, so a failed add still clears the editors.
        clearGData()
        tbxGItem.Focus()
    End Sub

    Private Sub BtnGUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click
        If Me.ValidateRow = False Then Exit Sub

        ' GetDataSourceRowIndex converts the grid's view handle into the DataTable1 row index, so
        ' sorting or filtering in GridView1 does not update the wrong row.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            With DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                ' ITEM is taken from the editor too, so an edited item number is written back as
                ' typed.
                .Item("ITEM") = tbxGItem.Text
                .Item("OBJECT_NO") = tbxGOBJECT_NO.Text
                .Item("PCODE") = tbxGPCODE.Text
                .Item("OBJECT_NAME") = tbxGOBJECT_NAME.Text
                .Item("OBJECT_SIZE") = tbxGOBJECT_SIZE.Text
                .Item("PRC") = tbxGPRC.Text
                .Item("ACODE") = tbxGACODE.Text
            End With
        End If

        clearGData()
        tbxGItem.Focus()
    End Sub

    Private Sub btnGDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGDelete.Click
        ' With no focused row the handler exits before RearrangeItem runs.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        Dim flag As Boolean = False
        If DateFunction.msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then
            ' Rows are collected first and removed afterwards; removing inside the first loop
            ' would shift the indexes that later GetDataSourceRowIndex calls return.
            Dim deleteRowList As New ArrayList
            Dim selectedRows() As Integer = GridView1.GetSelectedRows()
            For i As Integer = 0 To selectedRows.Length - 1
                Dim oldrow As DataRow = DataTable1.Rows(GridView1.GetDataSourceRowIndex(selectedRows(i)))
                ' ImportRow copies each removed row into DataTable2 before it leaves DataTable1,
                ' so the deleted lines stay available there.
                DataTable2.ImportRow(oldrow)
                deleteRowList.Add(oldrow)
            Next
            For Each drow As DataRow In deleteRowList
                DataTable1.Rows.Remove(drow)
            Next
            GridView1.RefreshData()
            clearGData()
            tbxGOBJECT_NO.Enabled = True 'ENABLE TEXTBOX
        End If

        ' Renumbers ITEM after any delete; it also runs when the user answers No, which leaves the
        ' rows unchanged apart from renumbering.
        RearrangeItem(DataTable1, "ITEM") 'ITEM REARRAGE
    End Sub

    ''' <summary>
    ''' The IsFocused guard limits this to clicks made while the grid has focus; the Rows.Count test
    ''' avoids reading cells from an empty table.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused = True AndAlso DataTable1.Rows.Count > 0 Then
            tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString()
            tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString()
            tbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString()
            tbxGOBJECT_NAME.Text = GridView1.GetFocusedRowCellValue("OBJECT_NAME").ToString()
            tbxGOBJECT_SIZE.Text = GridView1.GetFocusedRowCellValue("OBJECT_SIZE").ToString()
            tbxGPRC.Text = GridView1.GetFocusedRowCellValue("PRC").ToString()
            tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString()
        End If
    End Sub

    ''' <summary>
    ''' Same copy as GridView1_Click, so keyboard moves through the grid also load the editors;
    ''' focus changes made while the grid is not focused leave the editors alone.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = True AndAlso DataTable1.Rows.Count > 0 Then
            tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString()
            tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString()
            tbxGPCODE.Text = GridView1.GetFocusedRowCellValue("PCODE").ToString()
            tbxGOBJECT_NAME.Text = GridView1.GetFocusedRowCellValue("OBJECT_NAME").ToString()
            tbxGOBJECT_SIZE.Text = GridView1.GetFocusedRowCellValue("OBJECT_SIZE").ToString()
            tbxGPRC.Text = GridView1.GetFocusedRowCellValue("PRC").ToString()
            tbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString()
        End If
    End Sub

    ''============S=A=V=E================================================================================================================================''

    Private Function validateSave() As Boolean
        ' Checks run in this order and stop at the first failure, focusing that field; the
        ' period-lock check runs last, after all fields are present.
        If TbxSDate.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกวันเดือนปี")
            TbxSDate.Focus()
            Return False
        End If

        If TbxEmpCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกผู้เบิก")
            TbxEmpCode.Focus()
            Return False
        End If

        If TbxGCode.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกรหัสหน่วยงาน")
            TbxGCode.Focus()
            Return False
        End If

        If TbxIssueNo.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกอ้างถึงเล่มที่/เลขที่")
            TbxIssueNo.Focus()
            Return False
        End If

        ' The Thai date text is converted with ThDate2DBDate before IsYearMonthLock_Store checks
        ' it; a locked month-year blocks the save.
        If IsYearMonthLock_Store(DateFunction.ThDate2DBDate(TbxSDate.Text.Trim)) Then
            DateFunction.msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxSDate.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when a PS_WITHDRAW row with ISSUE_TYPE '4' already has this year and TbxRefNo,
    ''' and "A" when none does. If an exception is caught, it returns the initial "" instead.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ISDATAEXIST = ""
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = " SELECT DISTINCT W.[YEAR], W.[REFNO] FROM [PS_WITHDRAW] W " & _
                                " WHERE W.[YEAR] = @YEAR AND W.[REFNO]= @REFNO AND W.ISSUE_TYPE = '4' "
            ' The year is the first four characters of the converted date; TbxSDate is passed
            ' untrimmed here, unlike in validateSave.
            sqlComm.Parameters.AddWithValue("@YEAR", DateFunction.ThDate2DBDate(TbxSDate.Text).Substring(0, 4))
            sqlComm.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim sqlDr As SqlDataReader = sqlComm.ExecuteReader
            If sqlDr.Read Then
                ' Returning inside Try still runs the Finally block, so the connection is closed
                ' on both the "U" and "A" paths.
                Return "U"
            Else
                Return "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

End Class
