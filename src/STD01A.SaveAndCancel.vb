' Handles the save, delete, clear and grid-selection behaviour of the STD01A form for one main
' code in TbxPCODE and its sub-items. Sub-items live in DataTable1, shown through GridView1, and
' DataTable2 holds codes that saving and deleting pass to STD01A_DELETE_ROW. The shared sqlconn is
' opened and closed inside each action, so each handler expects it closed on entry. Saving writes
' the main record, then deletes the DataTable2 codes, then saves every DataTable1 row, all in one
' transaction. Deleting removes the main code and every code in both tables the same way. After
' success the tables and editors are reset.
Imports System.Data.SqlClient
Imports System.Globalization
Imports DevExpress.XtraEditors
Partial Public Class STD01A
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the focused grid row into the sub-item editors. The sub-item code is the first nine
    ''' characters of TbxPCODE plus NO padded to two digits, so NO 7 gives the nine characters
    ''' followed by "07". TbxPCODE must hold at least nine characters or Substring throws.
    ''' </summary>
    Private Sub GridView1_Click(sender As Object, e As System.EventArgs) Handles GridView1.Click
        If GridControl1.IsFocused Then
            If (DataTable1.Rows.Count > 0) Then

                TbxGPCODE.Text = TbxPCODE.Text.Substring(0, 9) & GridView1.GetFocusedRowCellValue("NO").ToString.PadLeft(2, "0"c)
                CboGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                CboGPNAMEEng.Text = GridView1.GetFocusedRowCellValue("PNAME_ENG").ToString
                tbxGSize.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGSizeEng.Text = GridView1.GetFocusedRowCellValue("PSIZE_ENG").ToString
                tbxGShelf.Text = GridView1.GetFocusedRowCellValue("PSHELF").ToString
                tbxGShelfEng.Text = GridView1.GetFocusedRowCellValue("PSHELF_ENG").ToString
                tbxGUnit.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                tbxGUnitEng.Text = GridView1.GetFocusedRowCellValue("PUNIT_ENG").ToString
                tbxGPrice.Text = GridView1.GetFocusedRowCellValue("PRC").ToString
                ' Only the exact value "*" ticks the box; an empty or any other value leaves it
                ' unticked.
                chkGCancel.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCELFLAG").ToString = "*", True, False)
                tbxGCancelDate.Text = GridView1.GetFocusedRowCellValue("CANCELDATE").ToString
                TbxGAsset_code.Text = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString
                ChkGEQUIPMENTFLAG.Checked = IIf(GridView1.GetFocusedRowCellValue("EQUIPMENT_FLAG").ToString = "*", True, False)

                ' With rows present, the add button is hidden so the selected row is changed
                ' through update or delete. With an empty table, add is shown and TbxGPCODE keeps
                ' whatever text it had before.
                btnGAdd.Visible = False
            Else
                btnGAdd.Visible = True
            End If

            ' The permission check runs on the composed code and decides whether update and delete
            ' are offered. Open throws if the connection is already open, so every other path must
            ' have closed it.
            sqlconn.Open()
            If checkCanUpdate(sqlconn, TbxGPCODE.Text.Trim) = False Then
                msgErr("ไม่สามารถแก้ไขรหัสแยกประเภทนี้ได้ค่ะ")
                BtnGUpdate.Visible = False
                btnGDelete.Visible = False
            Else
                BtnGUpdate.Visible = True
                btnGDelete.Visible = True
            End If
            sqlconn.Close()

        End If

    End Sub

    ''' <summary>
    ''' Repeats the Click logic exactly; keep the two handlers in step when changing either. The
    ''' IsFocused guard stops focus changes made while the grid is not focused from overwriting the
    ''' editors.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused Then
            If (DataTable1.Rows.Count > 0) Then

                TbxGPCODE.Text = TbxPCODE.Text.Substring(0, 9) & GridView1.GetFocusedRowCellValue("NO").ToString.PadLeft(2, "0"c)
                CboGPNAME.Text = GridView1.GetFocusedRowCellValue("PNAME").ToString
                CboGPNAMEEng.Text = GridView1.GetFocusedRowCellValue("PNAME_ENG").ToString
                tbxGSize.Text = GridView1.GetFocusedRowCellValue("PSIZE").ToString
                tbxGSizeEng.Text = GridView1.GetFocusedRowCellValue("PSIZE_ENG").ToString
                tbxGShelf.Text = GridView1.GetFocusedRowCellValue("PSHELF").ToString
                tbxGShelfEng.Text = GridView1.GetFocusedRowCellValue("PSHELF_ENG").ToString
                tbxGUnit.Text = GridView1.GetFocusedRowCellValue("PUNIT").ToString
                tbxGUnitEng.Text = GridView1.GetFocusedRowCellValue("PUNIT_ENG").ToString
                tbxGPrice.Text = GridView1.GetFocusedRowCellValue("PRC").ToString
                chkGCancel.Checked = IIf(GridView1.GetFocusedRowCellValue("CANCELFLAG").ToString = "*", True, False)
                tbxGCancelDate.Text = GridView1.GetFocusedRowCellValue("CANCELDATE").ToString
                TbxGAsset_code.Text = GridView1.GetFocusedRowCellValue("ASSET_CODE").ToString
                TbxGACODE.Text = GridView1.GetFocusedRowCellValue("ACODE").ToString
                ChkGEQUIPMENTFLAG.Checked = IIf(GridView1.GetFocusedRowCellValue("EQUIPMENT_FLAG").ToString = "*", True, False)

                btnGAdd.Visible = False
            Else
                btnGAdd.Visible = True
            End If

            sqlconn.Open()
            If checkCanUpdate(sqlconn, TbxGPCODE.Text.Trim) = False Then
                msgErr("ไม่สามารถแก้ไขรหัสแยกประเภทนี้ได้ค่ะ")
                BtnGUpdate.Visible = False
                btnGDelete.Visible = False
            Else
                BtnGUpdate.Visible = True
                btnGDelete.Visible = True
            End If
            sqlconn.Close()

        End If

    End Sub

    ''' <summary>
    ''' Ticking stamps today's date and unticking clears it. The en-US culture forces the Gregorian
    ''' calendar whatever the machine culture is, so the fifth of March is written as 05/03 followed
    ''' by the four-digit year.
    ''' </summary>
    Private Sub chkGCancel_CheckedChanged(sender As Object, e As System.EventArgs) Handles chkGCancel.CheckedChanged
        If chkGCancel.Checked = False Then
            tbxGCancelDate.Text = ""
        Else
            tbxGCancelDate.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the sub-item checkbox, applied to the main record's cancel date.
    ''' </summary>
    Private Sub ChkCancelled_CheckedChanged(sender As Object, e As System.EventArgs) Handles ChkCancelled.CheckedChanged
        If ChkCancelled.Checked = False Then
            TbxCancelDate.Text = ""
        Else
            TbxCancelDate.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        End If

    End Sub

    ''' <summary>
    ''' Resets all three tables and both editor sections, reloads reference data, and empties the
    ''' code so the next lookup starts fresh.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click

        DataTable1.Clear()
        DataTable2.Clear()
        mainTable.Clear()
        clearData()
        clearGdata()
        loadRefData()
        TbxPCODE.Text = ""
        TbxPCODE.Focus()

    End Sub

    ''' <summary>
    ''' Saves the main record and all sub-item changes, committing everything only if every
    ''' stored-procedure call succeeds.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        If checkSave() = False Then
            Exit Sub
        End If

        Dim isSuccess As Boolean = False

        ' Starts as Nothing so the Catch block rolls back only when BeginTransaction has actually
        ' run.
        Dim tr As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            tr = sqlconn.BeginTransaction
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

            sqlcomm.CommandText = "[STD01A_SAVE]"
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.Transaction = tr

            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            ' Blank text is sent as DBNull rather than an empty string, and the same pattern is
            ' used for every optional field below.
            sqlcomm.Parameters.AddWithValue("@P_PNAME", IIf(CboPNAME.Text.Trim = "", DBNull.Value, CboPNAME.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PNAME_ENG", IIf(CboPNAMEEng.Text.Trim = "", DBNull.Value, CboPNAMEEng.Text.Trim))
            ' The main record always gets this fixed size pair, whereas sub-items take PSIZE and
            ' PSIZE_ENG from their own rows.
            sqlcomm.Parameters.AddWithValue("@P_PSIZE", "เบ็ดเตล็ด")
            sqlcomm.Parameters.AddWithValue("@P_PSIZE_ENG", "miscellaneous")
            sqlcomm.Parameters.AddWithValue("@P_ACODE", IIf(TbxACODE.Text.Trim = "", DBNull.Value, TbxACODE.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PSHELF", IIf(TbxPSHELF.Text.Trim = "", DBNull.Value, TbxPSHELF.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PSHELF_ENG", IIf(TbxPSHELFEng.Text.Trim = "", DBNull.Value, TbxPSHELFEng.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PUNIT", IIf(TbxPUNIT.Text.Trim = "", DBNull.Value, TbxPUNIT.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PUNIT_ENG", IIf(TbxPUNITEng.Text.Trim = "", DBNull.Value, TbxPUNITEng.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_EQUIPMENT_FLAG", IIf(ChkEQUIPMENTFLAG.Checked = False, DBNull.Value, "*"))
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcomm.Parameters.AddWithValue("@P_CANCEL_FLAG", IIf(ChkCancelled.Checked = False, DBNull.Value, "*"))
            ' The date text is passed to ThDate2DBDate only when it is non-empty, so a blank box
            ' never reaches the conversion.
            sqlcomm.Parameters.AddWithValue("@P_CANCEL_DATE", IIf(TbxCancelDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxCancelDate.Text.Trim)))
            sqlcomm.Parameters.AddWithValue("@P_REFER_PRC", IIf(TbxREFERPRC.Text.Trim = "", DBNull.Value, TbxREFERPRC.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_ASSET_CODE", IIf(TbxAssetCode.Text.Trim = "", DBNull.Value, TbxAssetCode.Text.Trim))

            sqlcomm.ExecuteNonQuery()

            ' Deletions from DataTable2 run before the DataTable1 saves in the same transaction.
            ' If a code appears in both tables, the save comes last and its row remains.
            For Each dr1 As DataRow In DataTable2.Rows
                Dim sqlcommG1 As SqlCommand = sqlconn.CreateCommand

                sqlcommG1.CommandText = "[STD01A_DELETE_ROW]"
                sqlcommG1.CommandType = CommandType.StoredProcedure
                sqlcommG1.Transaction = tr


                sqlcommG1.Parameters.AddWithValue("@P_PCODE", dr1("PCODE").ToString.Trim)
                sqlcommG1.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                sqlcommG1.ExecuteNonQuery()
            Next


            ' Each grid row goes through the same procedure as the main record. The row's PRC
            ' column is sent as @P_REFER_PRC.
            For Each dr As DataRow In DataTable1.Rows

                Dim sqlcommG As SqlCommand = sqlconn.CreateCommand

                sqlcommG.CommandText = "[STD01A_SAVE]"
                sqlcommG.CommandType = CommandType.StoredProcedure
                sqlcommG.Transaction = tr


                sqlcommG.Parameters.AddWithValue("@P_PCODE", dr("PCODE").ToString.Trim)
                sqlcommG.Parameters.AddWithValue("@P_PNAME", IIf(dr("PNAME").ToString.Trim = "", DBNull.Value, dr("PNAME").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PNAME_ENG", IIf(dr("PNAME_ENG").ToString.Trim = "", DBNull.Value, dr("PNAME_ENG").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PSIZE", IIf(dr("PSIZE").ToString.Trim = "", DBNull.Value, dr("PSIZE").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PSIZE_ENG", IIf(dr("PSIZE_ENG").ToString.Trim = "", DBNull.Value, dr("PSIZE_ENG").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_ACODE", IIf(dr("ACODE").ToString.Trim = "", DBNull.Value, dr("ACODE").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PSHELF", IIf(dr("PSHELF").ToString.Trim = "", DBNull.Value, dr("PSHELF").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PSHELF_ENG", IIf(dr("PSHELF_ENG").ToString.Trim = "", DBNull.Value, dr("PSHELF_ENG").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PUNIT", IIf(dr("PUNIT").ToString.Trim = "", DBNull.Value, dr("PUNIT").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_PUNIT_ENG", IIf(dr("PUNIT_ENG").ToString.Trim = "", DBNull.Value, dr("PUNIT_ENG").ToString.Trim))
                ' Only "*" is passed on as the flag; any other content, blank included, becomes
                ' DBNull.
                sqlcommG.Parameters.AddWithValue("@P_EQUIPMENT_FLAG", IIf(dr("EQUIPMENT_FLAG").ToString.Trim = "*", "*", DBNull.Value))
                sqlcommG.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlcommG.Parameters.AddWithValue("@P_CANCEL_FLAG", IIf(dr("CANCELFLAG").ToString.Trim = "*", "*", DBNull.Value))
                sqlcommG.Parameters.AddWithValue("@P_CANCEL_DATE", IIf(dr("CANCELDATE").ToString.Trim = "", DBNull.Value, ThDate2DBDate(dr("CANCELDATE").ToString.Trim)))
                sqlcommG.Parameters.AddWithValue("@P_REFER_PRC", IIf(dr("PRC").ToString.Trim = "", DBNull.Value, dr("PRC").ToString.Trim))
                sqlcommG.Parameters.AddWithValue("@P_ASSET_CODE", IIf(dr("ASSET_CODE").ToString.Trim = "", DBNull.Value, dr("ASSET_CODE").ToString.Trim))

                sqlcommG.ExecuteNonQuery()

            Next

            ' Reached only when every command succeeded. Any exception skips this line and rolls
            ' back the main record and all sub-items together.
            tr.Commit()
            isSuccess = True

        Catch ex As Exception
            If tr IsNot Nothing Then tr.Rollback()
            msgErr(ex.Message)
        Finally
            ' Closing in Finally keeps the connection closed for the grid handlers, which call
            ' Open unconditionally.
            sqlconn.Close()
        End Try

        ' The reload after the reset relies on TbxPCODE still holding the saved code after
        ' clearData and clearGdata run.
        If isSuccess = True Then
            msgOK("PCODE หมายเลข " & TbxPCODE.Text.Trim & " บันทึกข้อมูลเรียบร้อย")

            DataTable1.Clear()
            DataTable2.Clear()
            mainTable.Clear()
            clearData()
            clearGdata()

            ' The state checks avoid opening an already-open connection and closing one that
            ' getData may have left closed.
            If sqlconn.State = ConnectionState.Closed Then sqlconn.Open()
            getData(sqlconn, TbxPCODE.Text.Trim)
            If sqlconn.State = ConnectionState.Open Then sqlconn.Close()

            TbxPCODE.Focus()

        End If

    End Sub

    ''' <summary>
    ''' Checks run in order, and the first failure shows its message, focuses the offending field
    ''' and returns False. For example, an 11-character code ending in "00" passes the second check,
    ''' while one ending in "05" fails it.
    ''' </summary>
    Private Function checkSave() As Boolean
        If TbxPCODE.Text.Trim = "" Then
            msgErr("กรุณากรอก PCODE")
            TbxPCODE.Focus()
            Return False
        End If
        ' Substring(9, 2) needs at least 11 characters, so a shorter code gets the message too.
        ' A main code must end in "00", because sub-items take suffixes from
        ' the grid's NO.
        If TbxPCODE.Text.Length < 11 OrElse TbxPCODE.Text.Substring(9, 2) <> "00" Then
            msgErr("กรุณากรอก PCODE โดย 2 ตัวสุดท้าย = [00]")
            TbxPCODE.Focus()
            Return False
        End If

        If CboPNAME.Text.Trim = "" Then
            msgErr("กรุณากรอก PNAME")
            CboPNAME.Focus()
            Return False
        End If

        If TbxPUNIT.Text.Trim = "" Then
            msgErr("กรุณากรอกหน่วยนับ")
            TbxPUNIT.Focus()
            Return False
        End If

        ' The checkbox handler normally fills the date, but the user can still clear it
        ' afterwards, so the pair is checked again here.
        If ChkCancelled.Checked = True AndAlso TbxCancelDate.Text.Trim = "" Then
            msgErr("กรุณากรอกวันที่ยกเลิกหากมีการทำเครื่องหมายถูกที่ช่องยกเลิก")
            TbxCancelDate.Focus()
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Uppercases the size only when focus leaves the box; an empty box is left untouched.
    ''' </summary>
    Private Sub tbxGSize_Leave(sender As Object, e As System.EventArgs) Handles tbxGSize.Leave
        If tbxGSize.Text = "" Then
            Exit Sub
        End If

        tbxGSize.Text = tbxGSize.Text.ToUpper

    End Sub


    ''' <summary>
    ''' A blank shelf is replaced with "-", so the grid row never stores an empty shelf from this
    ''' box.
    ''' </summary>
    Private Sub tbxGShelf_Leave(sender As Object, e As System.EventArgs) Handles tbxGShelf.Leave
        If tbxGShelf.Text = "" Then
            tbxGShelf.Text = "-"
        End If
    End Sub


    Private Sub ChkEQUIPMENTFLAG_CheckedChanged(sender As Object, e As System.EventArgs) Handles ChkEQUIPMENTFLAG.CheckedChanged
    End Sub


    ''' <summary>
    ''' After a Yes answer, deletes the main code, every DataTable1 code and every DataTable2 code
    ''' in one transaction. On success everything is reset and the code box emptied, with no reload.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click


        Dim ret As DialogResult = msgQA("ต้องการลบทั้งหมดหรือไม่?")
        If ret = Windows.Forms.DialogResult.Yes Then
            Dim isSuccess As Boolean = False

            Dim tr As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                tr = sqlconn.BeginTransaction

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

                sqlcomm.CommandText = "[STD01A_DELETE_ROW]"
                sqlcomm.CommandType = CommandType.StoredProcedure
                sqlcomm.Transaction = tr

                sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
                sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                sqlcomm.ExecuteNonQuery()

                For Each dr As DataRow In DataTable1.Rows
                    Dim sqlcommG As SqlCommand = sqlconn.CreateCommand

                    sqlcommG.CommandText = "[STD01A_DELETE_ROW]"
                    sqlcommG.CommandType = CommandType.StoredProcedure
                    sqlcommG.Transaction = tr


                    sqlcommG.Parameters.AddWithValue("@P_PCODE", dr("PCODE").ToString.Trim)
                    sqlcommG.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    sqlcommG.ExecuteNonQuery()
                Next

                For Each dr1 As DataRow In DataTable2.Rows
                    Dim sqlcommG1 As SqlCommand = sqlconn.CreateCommand

                    sqlcommG1.CommandText = "[STD01A_DELETE_ROW]"
                    sqlcommG1.CommandType = CommandType.StoredProcedure
                    sqlcommG1.Transaction = tr


                    sqlcommG1.Parameters.AddWithValue("@P_PCODE", dr1("PCODE").ToString.Trim)
                    sqlcommG1.Parameters.AddWithValue("@P_USER_ID", LoginUser)

                    sqlcommG1.ExecuteNonQuery()
                Next

                tr.Commit()
                isSuccess = True

            Catch ex As Exception
                ' A failure in any delete rolls back all earlier deletes in this action, so the
                ' main code and its sub-items go together or not at all.
                If tr IsNot Nothing Then tr.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If isSuccess = True Then
                msgOK("ลบข้อมูลเรียบร้อย")

                DataTable1.Clear()
                DataTable2.Clear()
                mainTable.Clear()
                clearData()
                clearGdata()
                TbxPCODE.Text = ""
                TbxPCODE.Focus()

            End If

        End If
    End Sub

    ''' <summary>
    ''' Entering the checkbox sends focus straight on to the date box, so tabbing onto the checkbox
    ''' lands in the date field.
    ''' </summary>
    Private Sub ChkCancelled_Enter(sender As Object, e As System.EventArgs) Handles ChkCancelled.Enter
        TbxCancelDate.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the shelf blank only shows a warning label; checkSave does not require a shelf.
    ''' </summary>
    Private Sub TbxPSHELF_Leave(sender As Object, e As System.EventArgs) Handles TbxPSHELF.Leave
        If TbxPSHELF.Text = "" Then
            lblPshelf.Text = ("ควรระบุชั้นหรือที่เก็บสินค้านี้ด้วย")
        Else
            lblPshelf.Text = ("")
        End If
    End Sub


    ''' <summary>
    ''' A blank price becomes "0.00", so the row's PRC is non-empty and is sent rather than DBNull.
    ''' </summary>
    Private Sub tbxGPrice_Leave(sender As Object, e As System.EventArgs) Handles tbxGPrice.Leave
        If tbxGPrice.Text = "" Then
            tbxGPrice.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Like the main cancel box, focus moves on to the sub-item cancel date.
    ''' </summary>
    Private Sub chkGCancel_Enter(sender As Object, e As System.EventArgs) Handles chkGCancel.Enter
        tbxGCancelDate.Focus()
    End Sub

    ''' <summary>
    ''' Only calls clearGdata. Unlike btnCLEAR, it leaves DataTable1, DataTable2 and mainTable as
    ''' they are.
    ''' </summary>
    Private Sub BtnClearTable_Click(sender As Object, e As System.EventArgs) Handles BtnClearTable.Click
        clearGdata()
    End Sub

    ''' <summary>
    ''' Entering the equipment checkbox sends focus on to the account code box.
    ''' </summary>
    Private Sub ChkGEQUIPMENTFLAG_Enter(sender As Object, e As System.EventArgs) Handles ChkGEQUIPMENTFLAG.Enter
        TbxGACODE.Focus()
    End Sub


End Class
