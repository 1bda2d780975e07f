' Maintains the ordered list of product codes (PS_COF02) linked to one group code, a GCODE that
' must exist as an active row in PS_DEPARTMENT or PS_SUBCONTRACT. Entering or leaving the code box
' clears the form and calls LoadDetail, which checks the code and fills DataTable1 with the saved
' rows. DataTable1's events keep ITEM numbered while rows are added or deleted, and the grid
' validator checks each product code as it is typed. Saving replaces every stored row for the code
' in one transaction and then reloads. Cancelling deletes them all.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Repository
Imports DevExpress.Data
Imports System.Data.SqlClient

Public Class COP01
    ''' <summary>
    ''' One shared connection. Each database method opens it and closes it in its Finally block, so
    ''' it is closed between operations and the calls must not overlap.
    ''' </summary>
    Private sqlconn As New System.Data.SqlClient.SqlConnection
    ''' <summary>
    ''' Set True only after the transaction commits. BtnSave_Click reads it to decide whether to
    ''' reload.
    ''' </summary>
    Private saveSucceeded As Boolean = False

    ''' <summary>
    ''' Returns the largest ITEM among rows that are not deleted, read through Val. For items 1, 2
    ''' and 5 it returns 5. An empty table returns 0, so the first new row gets 1.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ItemNo As Integer = 0
        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If ItemNo < Val(DR.Item(ItemColName).ToString) Then ItemNo = Val(DR.Item(ItemColName).ToString)
            End If
        Next
        Return ItemNo
    End Function

    ''' <summary>
    ''' Renumbers the rows that are not deleted as 1, 2, 3 … in table order, closing any gaps. For
    ''' example, deleting item 2 of 1, 2, 3 leaves 1, 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim runItem As Integer = 1
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i).Item(ItemColName) = runItem
                runItem = runItem + 1
            End If
        Next
    End Sub

    Private Sub ClearControl()
        Me.TbxGNAME.Text = ""
        DataSet1.Clear()
    End Sub


    ''' <summary>
    ''' The first query only confirms the code and fetches its name. If it finds nothing, Exit Sub
    ''' leaves before the grid is loaded, although Finally still closes the connection.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' UNION checks both tables at once. A code that is cancelled in both counts as not
            ' found.
            sqlcomm.CommandText = " select GCODE, GNAME from PS_DEPARTMENT where CANCEL_FLAG is null and GCODE = @GCODE " & _
                                  " union " & _
                                  " select GCODE, GNAME from PS_SUBCONTRACT where CANCEL_FLAG is null and GCODE = @GCODE "

            sqlcomm.Parameters.AddWithValue("@GCODE", Me.TbxGCODE.Text.Trim)
            Dim reader As SqlDataReader = sqlcomm.ExecuteReader
            If reader.Read Then
                TbxGCODE.Text = reader.Item("GCODE").ToString
                TbxGNAME.Text = reader.Item("GNAME").ToString
            Else
                MsgBox("ไม่มีรหัสหน่วยงานนี้")
                TbxGCODE.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Inner join with PS_PRODUCT_CODE. A stored PCODE with no matching product row is not
            ' loaded, and the next save then drops it.
            da.SelectCommand.CommandText = " select C.GCODE, C.ITEM, C.PCODE, P.PNAME " & _
                                           " from PS_COF02 C, PS_PRODUCT_CODE P " & _
                                           " where C.PCODE = P.PCODE " & _
                                           "   and C.GCODE = @GCODE " & _
                                           " order by C.ITEM "

            da.SelectCommand.Parameters.AddWithValue("@GCODE", TbxGCODE.Text.Trim)


            Me.DataTable1.Clear()
            da.Fill(DataTable1)

            ' Cancel is offered only when rows are stored for this code.
            If DataTable1.Rows.Count > 0 Then
                btnCANCEL.Visible = True
            Else
                btnCANCEL.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Checks only the form's state: a code is present, the table has at least one row, and no
    ''' PCODE is blank. The grid validator accepts blank codes, so this is where blanks are caught.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        '--------- ตรวจสอบก่อน ------------
        If TbxGCODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสหน่วยงาน ก่อนสั่งบันทึก")
            TbxGCODE.Focus()
            Return False
        End If

        If DataTable1.Rows.Count = 0 Then
            MsgBox("กรุณากรอก รหัสสินค้า อย่างน้อย 1 รายการ")
            Return False
        End If

        ' Deleted rows never reach this loop, because RowDeleted calls AcceptChanges and that
        ' removes them from the table.
        For Each DR As DataRow In DataTable1.Rows
            If DR.Item("PCODE").ToString = "" Then
                MsgBox("กรุณากรอกข้อมูลในตารางให้ครบถ้วน")
                Return False
            End If
        Next

        Return True
    End Function

    ''' <summary>
    ''' Replace-all save. The delete and every insert share one transaction, so the stored list
    ''' changes only when Commit is reached. An exception skips Commit and leaves saveSucceeded
    ''' False.
    ''' </summary>
    Private Sub SaveData()

        Try
            saveSucceeded = False
            sqlconn.Open()
            Dim sqltran As SqlTransaction = sqlconn.BeginTransaction
            Dim comm_del As SqlCommand = sqlconn.CreateCommand
            comm_del.Connection = sqlconn
            comm_del.Transaction = sqltran

            comm_del.CommandText = "delete PS_COF02 where GCODE = @GCODE"
            comm_del.Parameters.AddWithValue("@GCODE", TbxGCODE.Text.Trim)
            comm_del.ExecuteNonQuery()

            Dim comm_save As SqlCommand = sqlconn.CreateCommand
            comm_save.Connection = sqlconn
            comm_save.Transaction = sqltran
            comm_save.CommandText = " insert into PS_COF02 (GCODE, ITEM, PCODE) " & _
                                         " values (@GCODE, @ITEM, @PCODE) "
            comm_save.Parameters.AddWithValue("@GCODE", Me.TbxGCODE.Text.Trim)
            ' These two parameters are created once and refilled for each row, instead of building
            ' a new command per row.
            comm_save.Parameters.Add("@ITEM", SqlDbType.VarChar)
            comm_save.Parameters.Add("@PCODE", SqlDbType.VarChar)

            For Each DR As DataRow In DataTable1.Rows
                comm_save.Parameters.Item("@ITEM").Value = DR.Item("ITEM")
                comm_save.Parameters.Item("@PCODE").Value = DR.Item("PCODE")

                comm_save.ExecuteNonQuery()
            Next

            sqltran.Commit()
            saveSucceeded = True

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Removes every PS_COF02 row for the code without a transaction. The group code itself stays
    ''' in its own table.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim comm_del As SqlCommand = sqlconn.CreateCommand
            comm_del.Connection = sqlconn
            comm_del.CommandText = "delete PS_COF02 where GCODE = @GCODE"
            comm_del.Parameters.AddWithValue("@GCODE", TbxGCODE.Text.Trim)
            comm_del.ExecuteNonQuery()

            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    Private Sub COP01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuCOP01.Enabled = True
    End Sub

    Private Sub COP01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = GetAccSqlConnString()

        TbxGCODE.InitControl(sqlconn, "GCODE", "GCODE, GNAME", "PS_DEPARTMENT")

        ' A regular-expression mask of exactly four digits limits what can be typed as the group
        ' code.
        CType(TbxGCODE.popupTextbox.Properties, RepositoryItemTextEdit).Mask.EditMask = "[0-9]{4}"
        CType(TbxGCODE.popupTextbox.Properties, RepositoryItemTextEdit).Mask.MaskType = MaskType.RegEx
        CType(TbxGCODE.popupTextbox.Properties, RepositoryItemTextEdit).Mask.ShowPlaceHolders = False

        ClearControl()
    End Sub

    ''' <summary>
    ''' Leave does the same thing: the form is always cleared first, so a blank code leaves it empty
    ''' and a filled one is reloaded from the database.
    ''' </summary>
    Private Sub TbxGCODE_KeyChange(ByVal key As System.String) Handles TbxGCODE.KeyChange
        ClearControl()
        If TbxGCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxGCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGCODE.Leave
        ClearControl()
        If TbxGCODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            ' Reloading after a successful save shows the rows as stored, including product names
            ' and Cancel visibility.
            If saveSucceeded Then LoadDetail()
        End If
    End Sub


    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxGCODE.Text = ""
        TbxGCODE.Focus()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' After deletion, LoadDetail finds the code but no rows, so the grid is empty and
            ' Cancel is hidden.
            DeleteData()
            ClearControl()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Renumbering runs after each delete. AcceptChanges then drops the deleted row for good, so
    ''' later loops over DataTable1 see only live rows.
    ''' </summary>
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        RearrangeItem(DataTable1, "ITEM")
        DataTable1.AcceptChanges()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' A new row takes the current maximum plus one, so after RearrangeItem the items stay
        ' consecutive.
        e.Row.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        ' Only the PCODE column is checked. An empty value is accepted here and rejected later by
        ' ValidateSave.
        If GridView1.FocusedColumn Is GridView1.Columns("PCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
            Else
                Try
                    sqlconn.Open()

                    Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                    sqlcomm.CommandText = "select PCODE, PNAME from PS_PRODUCT_CODE where PCODE = @PCODE and CANCEL_FLAG is null"
                    sqlcomm.Parameters.AddWithValue("@PCODE", e.Value.ToString)
                    Dim reader As SqlDataReader = sqlcomm.ExecuteReader
                    If reader.Read Then
                        ' Writing the stored PCODE back normalises the typed value, and the
                        ' matching PNAME is filled into the same row.
                        e.Value = reader.Item("PCODE").ToString
                        GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "PNAME", reader.Item("PNAME"))
                        e.Valid = True
                    Else
                        ' PNAME is cleared so that a stale name is not left beside an invalid
                        ' code.
                        GridView1.SetRowCellValue(GridView1.FocusedRowHandle, "PNAME", DBNull.Value)
                        e.ErrorText = "ไม่มีรหัสสินค้านี้"
                        e.Valid = False
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                    e.ErrorText = ex.Message
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try

            End If
        End If
    End Sub
End Class
