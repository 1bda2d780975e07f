' Handles the item-row part of the STP05 withdrawal form. Leaving the main material number looks
' up its receive record and expands it into numbered sub-item rows in DataTable1. Leaving the
' requester and department codes looks up names and rejects cancelled codes. The add, update and
' delete buttons edit DataTable1 through GridView1, and deleted rows are copied into DataTable2
' first. validateSave and ISDATAEXIST run checks before saving. Each lookup opens the shared
' sqlconn just before its Try and closes it in Finally, so the connection must be closed when a
' handler starts.
Imports EVREREX.DateFunction
Imports System.Drawing.Printing
Imports EVREREX.genDB
Imports DevExpress.XtraGrid
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraEditors
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class STP05
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves the main material number. A blank entry is ignored. Otherwise the
    ''' number must match a receive record that has a product code, is not yet withdrawn and whose
    ''' product is flagged as general equipment. On success the record's fields are copied into the
    ''' header text boxes and the record is expanded into DataTable1 rows.
    ''' </summary>
    Private Sub tbxOBJECT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxOBJECT_NO.Leave
        If tbxOBJECT_NO.Text.Trim = "" Then
            Exit Sub
        End If


        ' found becomes True only on the success branch, and the clearing step after the Try
        ' depends on it.
        Dim found As Boolean = False
        Dim LAST_YEAR As Integer = 0
        Dim LAST_REFNO As Integer = 0
        Dim OBJECT_NO As String
        Dim OBJECT_ITEM As String
        sqlconn.Open()
        Try

            Dim sqlcomm As System.Data.SqlClient.SqlCommand
            Dim dr As System.Data.SqlClient.SqlDataReader
            sqlcomm = sqlconn.CreateCommand
            ' The text is split by position. Characters 1-2 are a two-digit Buddhist-era year,
            ' characters 3-9 are the REFNO, character 10 is skipped and character 11 is the ITEM.
            ' For example, a year part of "66" gives 66 + 2500 - 543 = 2023, and that value is
            ' compared with R.[YEAR].
            sqlcomm.CommandText = " SELECT R.PCODE, R.COMPLETE_FLAG, P.EQUIPMENT_FLAG, R.GCODE, " & _
                                  "  R.PQTY, R.PNAME [OBJECT_NAME], R.PSIZE [OBJECT_SIZE], R.PPRC [CURRENT_PRC] " & _
                                  " FROM PS_RECEIVE R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE  " & _
                                  " WHERE R.[YEAR] = CONVERT(INTEGER, SUBSTRING(@P_OBJECT_NO, 1, 2)) + 2500 - 543 " & _
                                  " AND R.[REFNO] = SUBSTRING(@P_OBJECT_NO, 3, 7) " & _
                                  " AND R.[ITEM] = SUBSTRING(@P_OBJECT_NO, 11, 1)  "

            ' The trimmed text is sent as a parameter, and SQL does the slicing, so a short entry
            ' yields shorter substrings rather than an error here.
            sqlcomm.Parameters.AddWithValue("@P_OBJECT_NO", tbxOBJECT_NO.Text.Trim)

            dr = sqlcomm.ExecuteReader

            ' Only the first matching row is read. The three checks run in order, so a missing
            ' product code is reported before the withdrawn flag, and the withdrawn flag before
            ' the equipment flag.
            If dr.Read = True Then
                If dr("PCODE").ToString.Trim = "" Then
                    Call msgErr("รายการนี้ยังไม่ได้กรอกรหัสแยกประเภท")
                    tbxOBJECT_NO.Text = ""
                    tbxOBJECT_NO.Focus()
                ElseIf dr("COMPLETE_FLAG").ToString.Trim = "*" Then
                    Call msgErr("รายการนี้ได้ถูกเบิกไปแล้ว")
                    tbxOBJECT_NO.Text = ""
                    tbxOBJECT_NO.Focus()

                ElseIf dr("EQUIPMENT_FLAG").ToString.Trim = "" Then
                    Call msgErr("เลขที่วัสดุนี้ไม่ใช่ของใช้ทั่วไป")
                    tbxOBJECT_NO.Text = ""
                    tbxOBJECT_NO.Focus()

                Else
                    tbxPCODE.Text = dr("PCODE").ToString.Trim
                    TbxQTY.Text = dr("PQTY").ToString.Trim
                    TbxOBJECT_NAME.Text = dr("OBJECT_NAME").ToString.Trim
                    TbxOBJECT_SIZE.Text = dr("OBJECT_SIZE").ToString.Trim
                    TbxOBJECT_PRC.Text = dr("CURRENT_PRC").ToString.Trim
                    found = True
                End If
            Else
                Call msgErr("ไม่พบรหัสวัสดุที่ระบุ")
                tbxOBJECT_NO.Text = ""
                tbxOBJECT_NO.Focus()
            End If
            ' The reader is closed before the expansion loop, though that loop does not query the
            ' database.
            dr.Close()
            If found Then
                Dim ITEM As Integer = 1
                ' Adds one row per unit of PQTY not already in DataTable1, numbered from 1 in ITEM. Units 0-9 get their
                ' digit as the suffix, 10 gets "A" and 11 gets "B". From 12 up the suffix is the
                ' decimal text, such as "12". PQTY 3 gives ITEM 1, 2, 3 with suffixes "0", "1",
                ' "2". A PQTY of 0 adds nothing. A non-integer PQTY makes CInt throw, and the
                ' Catch reports it. Rows are appended after any rows already in DataTable1.
                For qty As Integer = 0 To CInt(TbxQTY.Text) - 1
                    ' Each suffix is appended to the full material number as typed, so it follows
                    ' character 11 of the code.
                    OBJECT_ITEM = ""
                    Select Case qty
                        Case 10
                            OBJECT_ITEM = "A"
                        Case 11
                            OBJECT_ITEM = "B"
                        Case Else
                            OBJECT_ITEM = qty.ToString
                    End Select
                    OBJECT_NO = tbxOBJECT_NO.Text
                    OBJECT_NO = OBJECT_NO + OBJECT_ITEM

                    ' Skipping numbers already present lets the same material number be entered
                    ' again without duplicating its sub-items.
                    If Not HasObjectNo(OBJECT_NO) Then
                        Dim val_row As System.Data.DataRow
                        val_row = Me.DataTable1.NewRow

                        ' ITEM counts only the rows this call adds. It is not the unit index. With
                        ' PQTY 3 and the "…1" row already present, the new rows get ITEM 1 and 2.
                        val_row.Item("ITEM") = ITEM
                        val_row.Item("OBJECT_NO") = OBJECT_NO
                        DataTable1.Rows.Add(val_row)
                        tbxOBJECT_NO.Enabled = True
                        ITEM += 1
                    End If
                Next
            End If
        Catch ex As Exception
            Call msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' This clears the entry when the record was rejected or missing. It also covers an
        ' exception thrown before found was set. An exception inside the expansion loop leaves the
        ' entry in place, because found is already True.
        If found = False Then
            tbxOBJECT_NO.Text = ""
            tbxOBJECT_NO.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Returns True when a row in DataTable1 that is not marked Deleted has an OBJECT_NO equal to
    ''' objectNo. Both sides are trimmed before comparing, so trailing spaces do not create a second
    ''' row.
    ''' </summary>
    Private Function HasObjectNo(ByVal objectNo As String) As Boolean
        For Each row As System.Data.DataRow In Me.DataTable1.Rows
            If row.RowState <> System.Data.DataRowState.Deleted AndAlso row.Item("OBJECT_NO").ToString.Trim = objectNo.Trim Then
                Return True
            End If
        Next
        Return False
    End Function

    ''' <summary>
    ''' Accepts only the five account codes listed below after trimming. Any other non-blank value
    ''' raises an error and clears the box. Blank is left alone so the user can move on.
    ''' </summary>
    Private Sub tbxACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACODE.Leave
        If TbxACODE.Text.Trim = "" Then
            Return
        End If

        Dim found As Boolean = False

        Select Case TbxACODE.Text.Trim
            Case "12310"
                found = True
            Case "12410"
                found = True
            Case "12610"
                found = True
            Case "41430"
                found = True
            Case "51040"
                found = True
            Case Else
                found = False
        End Select
        If found = False Then
            Call msgErr("รหัสบัญชีนี้ไม่สามารถใช้ได้")
            TbxACODE.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Looks up a requester code in both employee and subcontractor tables. It rejects cancelled
    ''' codes, and otherwise fills the requester name and the department code and name.
    ''' </summary>
    Private Sub TbxGEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGEmpCode.Leave
        If tbxGEmpCode.Text.Trim = "" Then
            tbxGEmpName.Text = ""
            Exit Sub
        End If


        sqlconn.Open()
        Try

            Dim sqlcomm As System.Data.SqlClient.SqlCommand
            Dim dr As System.Data.SqlClient.SqlDataReader
            sqlcomm = sqlconn.CreateCommand
            ' The UNION merges employees and subcontractors into one source keyed by PCODE.
            ' EMP_EXIST and SUB_EXIST are 'Y' when any row with that PCODE has a non-null
            ' CANCEL_FLAG in that table. The department name comes from departments or
            ' subcontractors by GCODE.
            sqlcomm.CommandText = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                                    " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                    " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                                    " 	, E.GCODE, D.GNAME " & _
                                    " FROM " & _
                                    "	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                                    " 	UNION " & _
                                    " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                                    " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                    " 	UNION  " & _
                                    " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                                    " WHERE E.PCODE = @P_EMP_CODE "

            sqlcomm.Parameters.AddWithValue("@P_EMP_CODE", tbxGEmpCode.Text.Trim)
            dr = sqlcomm.ExecuteReader
            ' Only the first returned row is used. The employee cancel check runs before the
            ' subcontractor check, so a code cancelled in both tables gets the employee message.
            If dr.Read = True Then
                If dr("EMP_EXIST").ToString = "Y" Then
                    tbxGEmpCode.Text = ""
                    tbxGEmpName.Text = ""
                    tbxGEmpCode.Focus()
                    MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                ElseIf dr("SUB_EXIST").ToString = "Y" Then
                    tbxGEmpCode.Text = ""
                    tbxGEmpName.Text = ""
                    tbxGEmpCode.Focus()
                    MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                Else
                    tbxGEmpName.Text = dr("PNAME").ToString
                    ' A valid requester also overwrites the department fields. The department code
                    ' box's own Leave check does not run on this assignment.
                    tbxGGCode.Text = dr("GCODE").ToString
                    tbxGGName.Text = dr("GNAME").ToString
                End If
            Else
                tbxGEmpCode.Text = ""
                tbxGEmpName.Text = ""
                tbxGEmpCode.Focus()
                Call msgErr("ไม่พบรหัสพนักงานที่ระบุ")
            End If
            dr.Close()
        Catch ex As Exception
            Call msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Validates a department code against departments and subcontractors together. A code that is
    ''' cancelled in either table, or not found, clears both department boxes and returns focus. A
    ''' valid code fills the name.
    ''' </summary>
    Private Sub TbxGGCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGGCode.Leave
        If tbxGGCode.Text.Trim = "" Then
            tbxGGName.Text = ""
            Exit Sub
        End If


        sqlconn.Open()
        Try

            Dim sqlcomm As System.Data.SqlClient.SqlCommand
            Dim dr As System.Data.SqlClient.SqlDataReader
            sqlcomm = sqlconn.CreateCommand
            ' D_EXIST and SUB_EXIST are computed per table, as in the requester lookup, so a
            ' cancellation in either table is caught even when the unioned row comes from the
            ' other.
            sqlcomm.CommandText = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                                    " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                                    " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                                    " FROM " & _
                                    "	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                                    " 	UNION  " & _
                                    " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                                    " WHERE D.GCODE = @P_GCODE "
            sqlcomm.Parameters.AddWithValue("@P_GCODE", tbxGGCode.Text.Trim)
            dr = sqlcomm.ExecuteReader
            If dr.Read = True Then
                If dr("D_EXIST").ToString.Trim = "Y" Then
                    Call msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                    tbxGGName.Text = ""
                    tbxGGName.Text = ""
                    tbxGGCode.Text = ""
                    tbxGGCode.Focus()
                ElseIf dr("SUB_EXIST").ToString.Trim = "Y" Then
                    Call msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    tbxGGName.Text = ""
                    tbxGGName.Text = ""
                    tbxGGCode.Text = ""
                    tbxGGCode.Focus()
                Else
                    tbxGGName.Text = dr("GNAME").ToString.Trim
                End If
            Else
                Call msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                tbxGGName.Text = ""
                tbxGGCode.Text = ""
                tbxGGCode.Focus()
            End If
            dr.Close()
        Catch ex As Exception
            Call msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Checks the four row editors in screen order and stops at the first blank one, focusing it.
    ''' Both add and update call it before touching DataTable1.
    ''' </summary>
    Private Function ValidateRow() As Boolean

        If tbxGOBJECT_NO.Text.Trim = "" Then
            msgErr("กรุณากรอกเลขที่วัสดุ")
            tbxGOBJECT_NO.Focus()
            Return False
        End If
        If tbxGNo.Text.Trim = "" Then
            msgErr("กรุณาเลขที่/เล่มที่")
            tbxGNo.Focus()
            Return False
        End If
        If tbxGEmpCode.Text.Trim = "" Then
            msgErr("กรุณากรอกผู้เบิก")
            tbxGEmpCode.Focus()
            Return False
        End If

        If tbxGGCode.Text.Trim = "" Then
            msgErr("กรุณากรอกหน่วยงาน")
            tbxGGCode.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Adds the editor values as a new row. If the material number is already in the table, the
    ''' existing row is loaded into the editors instead, and the form switches to update mode.
    ''' </summary>
    Private Sub btnGAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGAdd.Click
        If Not ValidateRow() Then
            Exit Sub
        End If

        ' The add is refused once the table holds MAXITEM rows, so it never exceeds 99 rows.
        If DataTable1.Rows.Count >= MAXITEM Then
            MsgBox("Maximum Item is " & MAXITEM)
            Exit Sub
        End If

        ' The comparison trims both values, so entries that differ only by surrounding spaces
        ' count as duplicates.
        For i = 0 To Me.DataTable1.Rows.Count - 1

            Dim pk_object_no As String = Me.DataTable1.Rows(i).Item("OBJECT_NO").ToString.Trim
            If pk_object_no = tbxGOBJECT_NO.Text.Trim Then
                MessageBox.Show("เลขที่วัสดุนี้กรอกซ้ำ", "คำเตือน", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' GetRowHandle maps the data-table index i to the grid's row handle, so the right
                ' row gets focus even when the grid is sorted.
                GridView1.FocusedRowHandle = GridView1.GetRowHandle(i)
                tbxGItem.Text = Me.DataTable1.Rows(i).Item("ITEM").ToString
                tbxGOBJECT_NO.Text = Me.DataTable1.Rows(i).Item("OBJECT_NO").ToString
                tbxGNo.Text = Me.DataTable1.Rows(i).Item("GNO").ToString
                tbxGEmpCode.Text = Me.DataTable1.Rows(i).Item("EMP_CODE").ToString
                tbxGEmpName.Text = Me.DataTable1.Rows(i).Item("EMP_NAME").ToString
                tbxGGCode.Text = Me.DataTable1.Rows(i).Item("GCODE").ToString
                tbxGGName.Text = Me.DataTable1.Rows(i).Item("GNAME").ToString
                ' GSEC holds "*" when ticked and DBNull otherwise, so any other text reads as
                ' unchecked.
                ChkGSec.Checked = IIf(Me.DataTable1.Rows(i).Item("GSEC").ToString = "*", True, False)
                ' Locking the material number and showing Update and Delete in place of Add keeps
                ' the key from being changed while an existing row is edited.
                tbxGOBJECT_NO.Enabled = False
                BtnGUpdate.Visible = True
                btnGAdd.Visible = False
                btnGDelete.Visible = True
                Exit Sub
            End If
        Next

        Try
            Dim val_row As System.Data.DataRow
            val_row = Me.DataTable1.NewRow

            ' The new ITEM is one more than the value FindMaxItem returns for the ITEM column. It
            ' does not depend on the row count.
            val_row.Item("ITEM") = FindMaxItem(Me.DataTable1, "ITEM") + 1
            val_row.Item("OBJECT_NO") = tbxGOBJECT_NO.Text
            val_row.Item("GNO") = tbxGNo.Text
            val_row.Item("EMP_CODE") = tbxGEmpCode.Text
            val_row.Item("EMP_NAME") = tbxGEmpName.Text
            ' GCODE and GNAME take the editors' EditValue here, while the update path writes their
            ' Text.
            val_row.Item("GCODE") = tbxGGCode.EditValue
            val_row.Item("GNAME") = tbxGGName.EditValue
            val_row.Item("GSEC") = IIf(ChkGSec.Checked = True, "*", DBNull.Value)

            DataTable1.Rows.Add(val_row)
            tbxGOBJECT_NO.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' The editors are cleared even when the add failed inside the Try.
        Call clearGData()
        tbxGItem.Focus()
    End Sub


    ''' <summary>
    ''' Writes the editors back into the focused row. Nothing happens to the table if no row is
    ''' focused, but the editors are still cleared.
    ''' </summary>
    Private Sub BtnGUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGUpdate.Click
        If Not ValidateRow() Then
            Exit Sub
        End If

        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then

            ' GetDataSourceRowIndex turns the grid handle into the DataTable1 index, so the write
            ' reaches the right row when the grid is sorted or filtered.
            With Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))
                .Item("ITEM") = tbxGItem.Text
                .Item("OBJECT_NO") = tbxGOBJECT_NO.Text
                .Item("GNO") = tbxGNo.Text
                .Item("EMP_CODE") = tbxGEmpCode.Text
                .Item("EMP_NAME") = tbxGEmpName.Text
                .Item("GCODE") = tbxGGCode.Text
                .Item("GNAME") = tbxGGName.Text
                .Item("GSEC") = IIf(ChkGSec.Checked = True, "*", DBNull.Value)

            End With
            BtnGUpdate.Visible = False
        End If
        Call clearGData()
        tbxGItem.Focus()
    End Sub
    ''' <summary>
    ''' Deletes every selected grid row after the user confirms. Each row is first copied into
    ''' DataTable2, so removed rows stay available after they leave DataTable1.
    ''' </summary>
    Private Sub btnGDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGDelete.Click
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        Dim itemList As System.Collections.ArrayList
        Dim selectedItems As Integer()
        Dim deleteRow As System.Data.DataRow
        Dim selectedRow As System.Data.DataRow
        Dim Itemrow As Integer
        Dim VUpdate As Boolean = False
        If msgQA("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?") = Windows.Forms.DialogResult.Yes Then
            itemList = New System.Collections.ArrayList
            ' All selected rows are resolved to DataRow objects before any removal. Removing
            ' during the first loop would shift data-source indices and make later handles point
            ' at the wrong rows.
            selectedItems = GridView1.GetSelectedRows()
            For Itemrow = 0 To selectedItems.Length - 1
                selectedRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(selectedItems(Itemrow)))
                Me.DataTable2.ImportRow(selectedRow)
                itemList.Add(selectedRow)
            Next
            For Each deleteRow In itemList
                Me.DataTable1.Rows.Remove(deleteRow)
            Next
            GridView1.RefreshData()
            Call clearGData()
            tbxGOBJECT_NO.Enabled = True
        End If
        ' ITEM numbers are rearranged even when the user answers No, so this runs on every click
        ' that has a focused row.
        Call RearrangeItem(Me.DataTable1, "ITEM")
    End Sub

    ''' <summary>
    ''' Copies the focused row into the editors and switches to update mode, but only while the grid
    ''' control has focus. Focus changes made from code while another control has focus leave the
    ''' editors alone.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString
                tbxGNo.Text = GridView1.GetFocusedRowCellValue("GNO").ToString
                tbxGEmpCode.Text = GridView1.GetFocusedRowCellValue("EMP_CODE").ToString
                tbxGEmpName.Text = GridView1.GetFocusedRowCellValue("EMP_NAME").ToString
                tbxGGCode.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGGName.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString
                ChkGSec.Checked = IIf(GridView1.GetFocusedRowCellValue("GSEC").ToString = "*", True, False)
                tbxGOBJECT_NO.Enabled = False
                BtnGUpdate.Visible = True
            Else
                BtnGUpdate.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same copy as the click handler, so moving through rows with the keyboard also loads the
    ''' editors.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                tbxGItem.Text = GridView1.GetFocusedRowCellValue("ITEM").ToString
                tbxGOBJECT_NO.Text = GridView1.GetFocusedRowCellValue("OBJECT_NO").ToString
                tbxGNo.Text = GridView1.GetFocusedRowCellValue("GNO").ToString
                tbxGEmpCode.Text = GridView1.GetFocusedRowCellValue("EMP_CODE").ToString
                tbxGEmpName.Text = GridView1.GetFocusedRowCellValue("EMP_NAME").ToString
                tbxGGCode.Text = GridView1.GetFocusedRowCellValue("GCODE").ToString
                tbxGGName.Text = GridView1.GetFocusedRowCellValue("GNAME").ToString
                ChkGSec.Checked = IIf(GridView1.GetFocusedRowCellValue("GSEC").ToString = "*", True, False)
                tbxGOBJECT_NO.Enabled = False
                BtnGUpdate.Visible = True
            Else
                BtnGUpdate.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Validates the header date and main material number, then every row's four required fields,
    ''' then the month lock. An empty DataTable1 passes the row checks.
    ''' </summary>
    Private Function validateSave() As Boolean

        If TbxSDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันเดือนปี")
            TbxSDate.Focus()
            Return False
        End If
        If tbxOBJECT_NO.Text.Trim = "" Then
            msgErr("กรุณากรอกเลขที่วัสดุหลัก")
            tbxOBJECT_NO.Focus()
            Return False
        End If
        If DataTable1.Rows.Count > 0 Then
            For i = 0 To Me.DataTable1.Rows.Count - 1
                ' These compare untrimmed text, so a value of spaces passes here, unlike in
                ' ValidateRow.
                If Me.DataTable1.Rows(i).Item("OBJECT_NO").ToString = "" Then
                    MsgBox("กรุณากรอกเลขที่วัสดุในตารางให้ครบถ้วน")
                    Return False
                End If
                If Me.DataTable1.Rows(i).Item("GNO").ToString = "" Then
                    MsgBox("กรุณากรอกเล่มที่/เลขที่ในตารางให้ครบถ้วน")
                    Return False
                End If

                If Me.DataTable1.Rows(i).Item("EMP_CODE").ToString = "" Then
                    MsgBox("กรุณากรอกผู้เบิกในตารางให้ครบถ้วน")
                    Return False
                End If
                If Me.DataTable1.Rows(i).Item("GCODE").ToString = "" Then
                    MsgBox("กรุณากรอกหน่วยในตารางให้ครบถ้วน")
                    Return False
                End If
            Next
        End If

        ' The Thai-format date is converted to database format before asking whether that
        ' year-month is locked. The check runs last, after all field checks pass.
        If IsYearMonthLock_Store(DateFunction.ThDate2DBDate(TbxSDate.Text.Trim)) Then
            Call msgErr("ข้อมูลของ เดือน-ปี นี้ถูกประมวลผลแล้ว ไม่สามารถแก้ไขได้")
            TbxSDate.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when a withdrawal with this year and REFNO and ISSUE_TYPE '2' already exists,
    ''' "A" when none does, and "" if the query throws. A caller can use the result to choose
    ''' between update and add.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ISDATAEXIST = ""
        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand
            Dim sqlreader As SqlClient.SqlDataReader
            sqlcomm = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT DISTINCT W.[YEAR], W.[REFNO] FROM [PS_WITHDRAW] W " & _
                                  " WHERE W.[YEAR] = @YEAR AND W.[REFNO]= @REFNO AND W.ISSUE_TYPE = '2' "
            ' The year parameter is the first four characters of the converted date, so that
            ' format must begin with a four-digit year.
            sqlcomm.Parameters.AddWithValue("@YEAR", DateFunction.ThDate2DBDate(TbxSDate.Text).Substring(0, 4))
            sqlcomm.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            sqlreader = sqlcomm.ExecuteReader
            If sqlreader.Read Then
                ISDATAEXIST = "U"

            Else
                ISDATAEXIST = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
End Class
