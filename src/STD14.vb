' A Windows form for keeping rows of PS_RECEIVE_SPECIAL, each keyed by new year, reference number
' and item number. The user enters the year and reference number. The Leave handlers check that an
' active row exists and fill the item combo through GenItemList. Picking or leaving an item runs
' LoadDetail, which fills the detail fields and sets the button captions (ADD or UPDATE, DELETE or
' RE-USE). Those captions are the state that the save and cancel buttons act on. Every method
' shares the SqlConn connection, opening it and closing it in its own Finally block, so one
' method's database work must finish before another method opens the connection.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Public Class STD14

    ''' <summary>
    ''' Empties only the detail fields and flags. TbxNewYear, TbxYear, TbxRefNo, cmbItem and the
    ''' button captions are left as they are, so callers that need those reset do it themselves.
    ''' </summary>
    Private Sub ClearControl()
        ChkCancelled.Checked = False
        TbxINVDate.Text = ""
        TbxINVNo.Text = ""
        TbxVCode.Text = ""
        TbxVName.Text = ""
        TbxPName.Text = ""
        TbxPSize.Text = ""
        TbxPQTY.Text = ""
        TbxRemainQTY.Text = ""
        TbxBAmt.Text = ""
        TbxPercent.Text = ""
        TbxPPrc.Text = ""
        ChkPayoutFlag.Checked = False
        TbxGCode.Text = ""
        TbxGName.Text = ""
        TbxPUnit.Text = ""
        TbxPCode.Text = ""
        TbxACode.Text = ""
        TbxMonth.Text = ""
        ChkCashFlag.Checked = False
        ChkCompleteFlag.Checked = False
        TbxCompleteDate.Text = ""
        tbxUserID.Text = ""
        tbxUpdateDate.Text = ""
    End Sub

    ''' <summary>
    ''' Rebuilds the item combo from the non-cancelled rows for the current year and reference
    ''' number. Cancelled items are left out of the list, though LoadDetail can still load them when
    ''' their number is typed in.
    ''' </summary>
    Private Sub GenItemList()
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            ' Ordering by Convert(int,ITEM) sorts numerically, so "10" follows "9" rather than
            ' "1"; it also needs every ITEM for this key to be numeric text, or the query fails
            ' and the error is shown in the message box.
            mySqlCmd.CommandText = "select NEW_YEAR, REFNO, ITEM from PS_RECEIVE_SPECIAL" & _
                " where CANCEL_FLAG is null and NEW_YEAR = @NEW_YEAR and REFNO = @REFNO order by Convert(int,ITEM)"
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            cmbItem.Properties.Items.Clear()
            While objRdr.Read()
                cmbItem.Properties.Items.Add(objRdr("ITEM").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reads the single row for the full key from the text fields, with no CANCEL_FLAG filter, so a
    ''' cancelled row loads too and switches btnCancel to RE-USE. When no row matches, the fields
    ''' keep whatever they held, which is why every caller runs ClearControl first. SaveData,
    ''' DeleteData and ReUseData rely on this to refresh the form afterwards.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            SqlConn.Open()
            'FULL LOAD for DETAIL
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            ' Style 103 renders dates as dd/mm/yyyy text. The department join appends '00' to
            ' SECTION, so section "12" matches department "1200", and GNAME comes from SECTION
            ' rather than from the row's GCODE. Both joins are LEFT, so a missing vendor or
            ' department gives empty names rather than no row.
            mySqlCmd.CommandText = " SELECT R.[RECORD_NUMBER], R.NEW_YEAR, R.[YEAR], R.[REFNO], R.[ITEM] " & _
                " , CONVERT(VARCHAR(10),R.INVDATE,103) [INVDATE], R.[INVNO] " & _
                " , R.[VCODE], V.VNAME " & _
                " , R.[PNAME], R.[PSIZE], R.[PQTY], R.[REMAIN_QTY]   " & _
                " , R.[BAMT], R.[PERCENT], R.[PPRC], R.[PAYOUT_FLAG] " & _
                " , R.[GCODE], D.GNAME " & _
                " , R.[PUNIT], R.[PCODE], R.[ACODE], R.[MONTH], R.[CASH_FLAG] " & _
                " , R.[COMPLETE_FLAG], CONVERT(VARCHAR(10),R.COMPLETE_DATE,103) [COMPLETE_DATE] " & _
                " , R.[SECTION], R.[ORDERNO], R.[SUBSEC], R.[PAMT], R.[DUEDATE] " & _
                " , R.[DEP], R.USER_ID, CONVERT(VARCHAR(10),R.UPDATE_DATE,103) UPDATE_DATE, R.CANCEL_FLAG " & _
                " FROM [PS_RECEIVE_SPECIAL] R LEFT JOIN PS_VENDER V ON R.VCODE = V.VCODE " & _
                " LEFT JOIN PS_DEPARTMENT D ON R.[SECTION] + '00' = D.GCODE " & _
                " WHERE R.[NEW_YEAR] = @NEW_YEAR AND R.[REFNO]= @REFNO AND R.ITEM = @ITEM "
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read() = True Then
                TbxNewYear.Text = objRdr("NEW_YEAR").ToString
                TbxYear.Text = objRdr("YEAR").ToString
                TbxRefNo.Text = objRdr("REFNO").ToString
                cmbItem.Text = objRdr("ITEM").ToString
                TbxINVDate.Text = objRdr("INVDATE").ToString
                TbxINVNo.Text = objRdr("INVNO").ToString
                TbxVCode.Text = objRdr("VCODE").ToString
                TbxVName.Text = objRdr("VNAME").ToString
                TbxPName.Text = objRdr("PNAME").ToString
                TbxPSize.Text = objRdr("PSIZE").ToString
                TbxPQTY.Text = objRdr("PQTY").ToString
                TbxRemainQTY.Text = objRdr("REMAIN_QTY").ToString
                TbxBAmt.Text = objRdr("BAMT").ToString
                TbxPercent.Text = objRdr("PERCENT").ToString
                TbxPPrc.Text = objRdr("PPRC").ToString
                ' A flag column counts as set only when it holds "*"; NULL or any other value
                ' leaves the box unchecked. SaveData writes these flags back in the same form.
                ChkPayoutFlag.Checked = IIf(objRdr("PAYOUT_FLAG").ToString = "*", True, False)
                TbxGCode.Text = objRdr("GCODE").ToString
                TbxGName.Text = objRdr("GNAME").ToString
                TbxPUnit.Text = objRdr("PUNIT").ToString
                TbxPCode.Text = objRdr("PCODE").ToString
                TbxACode.Text = objRdr("ACODE").ToString
                TbxMonth.Text = objRdr("MONTH").ToString
                ChkCashFlag.Checked = IIf(objRdr("CASH_FLAG").ToString = "*", True, False)
                ChkCompleteFlag.Checked = IIf(objRdr("COMPLETE_FLAG").ToString = "*", True, False)
                TbxCompleteDate.Text = objRdr("COMPLETE_DATE").ToString
                tbxUserID.Text = objRdr("USER_ID").ToString
                tbxUpdateDate.Text = objRdr("UPDATE_DATE").ToString
                ChkCancelled.Checked = IIf(objRdr("CANCEL_FLAG").ToString = "*", True, False)
                ' These captions are the only record of the loaded row's state: BtnSave shows
                ' UPDATE, and btnCancel_Click reads btnCancel.Text to choose between re-use and
                ' delete.
                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    btnCancel.Text = "RE-USE"
                Else
                    btnCancel.Text = "DELETE"
                End If
            Else
                ' No stored row for this key, so a save will insert it.
                btnSAVE.Text = "ADD"
                btnCancel.Text = "DELETE"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns "U" when any row, cancelled or not, has the current key, and "A" when none does. If
    ''' the query throws, it returns "" after showing the error, and SaveData treats "" as "do
    ''' nothing".
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim functionReturnValue As String = ""
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = " SELECT R.[YEAR], R.[REFNO], R.[ITEM] " & _
                " FROM [PS_RECEIVE_SPECIAL] R  WHERE R.[NEW_YEAR] = @NEW_YEAR AND R.[REFNO]= @REFNO AND R.ITEM = @ITEM "
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                functionReturnValue = "U"
            Else
                functionReturnValue = "A"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        Return functionReturnValue
    End Function

    ''' <summary>
    ''' Checks the required fields in screen order and focuses the first empty one, so the user
    ''' fixes them one at a time. The checks use the untrimmed Text, so a field holding only spaces
    ''' passes here and reaches SaveData as an empty trimmed value.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxNewYear.Text = "" Then
            MsgBox("กรุณากรอก [ปียกมา ปีใหม่] ก่อนกดปุ่ม Save")
            TbxNewYear.Focus()
            Return False
        End If
        If TbxRefNo.Text = "" Then
            MsgBox("กรุณากรอก  [เลขที่รับสินค้า] ก่อนกดปุ่ม Save")
            TbxRefNo.Focus()
            Return False
        End If

        If cmbItem.Text = "" Then
            MsgBox("กรุณาเลือก  [รายการที่] ก่อนกดปุ่ม Save")
            cmbItem.Focus()
            Return False
        End If

        If TbxINVDate.Text = "" Then
            MsgBox("กรุณากรอก  [วันที่รับสินค้า] ก่อนกดปุ่ม Save")
            TbxINVDate.Focus()
            Return False
        End If

        If TbxINVNo.Text = "" Then
            MsgBox("กรุณากรอก  [เลขที่ใบส่งของ] ก่อนกดปุ่ม Save")
            TbxINVNo.Focus()
            Return False
        End If

        If TbxVCode.Text = "" Then
            MsgBox("กรุณากรอก  [รหัสผู้ขาย] ก่อนกดปุ่ม Save")
            TbxVCode.Focus()
            Return False
        End If

        If TbxGCode.Text = "" Then
            MsgBox("กรุณากรอก  [หน่วยงานที่สั่ง] ก่อนกดปุ่ม Save")
            TbxGCode.Focus()
            Return False
        End If

        If TbxPCode.Text = "" Then
            MsgBox("กรุณากรอก  [รหัสบัญชีแยกประเภท] ก่อนกดปุ่ม Save")
            TbxPCode.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' ISDATAEXIST runs before SqlConn is opened here, because it opens and closes the same
    ''' connection itself. The transaction covers the one stored-procedure call, and Commit is
    ''' reached only if ExecuteNonQuery does not throw. Blank text fields are sent as DBNull and
    ''' checked flags as "*", mirroring how LoadDetail reads them back. Quantities and amounts go to
    ''' the procedure as trimmed strings.
    ''' </summary>
    Private Sub SaveData()
        Dim ACTION As String = ISDATAEXIST()
        If ACTION = "" Then Exit Sub

        Try
            SqlConn.Open()
            Dim rollBackTran As SqlTransaction = SqlConn.BeginTransaction

            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.Transaction = rollBackTran
            mySqlCmd.CommandType = CommandType.StoredProcedure
            mySqlCmd.CommandText = "[STD14_PROC001]"
            mySqlCmd.Parameters.AddWithValue("@p_ACTION", ACTION)
            mySqlCmd.Parameters.AddWithValue("@p_newyear", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@p_year", TbxYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@p_refno", TbxRefNo.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@p_item", cmbItem.Text.Trim)
            ' IIf evaluates both branches, so DateFunction.ThDate2DBDate is called with the text
            ' even when it is blank, and only the choice of result depends on the test.
            mySqlCmd.Parameters.AddWithValue("@p_invdate", IIf(TbxINVDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxINVDate.Text)))
            mySqlCmd.Parameters.AddWithValue("@p_invno", IIf(TbxINVNo.Text.Trim = "", System.DBNull.Value, TbxINVNo.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_vcode", IIf(TbxVCode.Text.Trim = "", System.DBNull.Value, TbxVCode.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_pname", IIf(TbxPName.Text.Trim = "", System.DBNull.Value, TbxPName.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_psize", IIf(TbxPSize.Text.Trim = "", System.DBNull.Value, TbxPSize.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_pqty", IIf(TbxPQTY.Text.Trim = "", System.DBNull.Value, TbxPQTY.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_remainqty", IIf(TbxRemainQTY.Text.Trim = "", System.DBNull.Value, TbxRemainQTY.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_bamt", IIf(TbxBAmt.Text.Trim = "", System.DBNull.Value, TbxBAmt.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_percent", IIf(TbxPercent.Text.Trim = "", System.DBNull.Value, TbxPercent.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_pprc", IIf(TbxPPrc.Text.Trim = "", System.DBNull.Value, TbxPPrc.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_payoutflag", IIf(ChkPayoutFlag.Checked = True, "*", System.DBNull.Value))
            mySqlCmd.Parameters.AddWithValue("@p_gcode", IIf(TbxGCode.Text.Trim = "", System.DBNull.Value, TbxGCode.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_punit", IIf(TbxPUnit.Text.Trim = "", System.DBNull.Value, TbxPUnit.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_pcode", IIf(TbxPCode.Text.Trim = "", System.DBNull.Value, TbxPCode.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_acode", IIf(TbxACode.Text.Trim = "", System.DBNull.Value, TbxACode.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_month", IIf(TbxMonth.Text.Trim = "", System.DBNull.Value, TbxMonth.Text.Trim))
            mySqlCmd.Parameters.AddWithValue("@p_cashflag", IIf(ChkCashFlag.Checked = True, "*", System.DBNull.Value))
            mySqlCmd.Parameters.AddWithValue("@p_completeflag", IIf(ChkCompleteFlag.Checked = True, "*", System.DBNull.Value))
            mySqlCmd.Parameters.AddWithValue("@p_completedate", IIf(TbxCompleteDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxCompleteDate.Text)))
            ' The user recorded on the row comes from Configuration.LoginUser rather than from
            ' tbxUserID, which only displays the stored value.
            mySqlCmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            mySqlCmd.ExecuteNonQuery()

            rollBackTran.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    Private Sub DeleteData()
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandType = CommandType.StoredProcedure
            mySqlCmd.CommandText = "[STD14_PROC002]"
            mySqlCmd.Parameters.AddWithValue("@p_newyear", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            mySqlCmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs STD14_PROC003 with the same key and user parameters as DeleteData. It is reached only
    ''' when btnCancel shows RE-USE, which LoadDetail sets when the loaded row has CANCEL_FLAG "*".
    ''' </summary>
    Private Sub ReUseData()
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandType = CommandType.StoredProcedure
            mySqlCmd.CommandText = "[STD14_PROC003]"
            mySqlCmd.Parameters.AddWithValue("@p_newyear", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            mySqlCmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the main-menu entry for this form when it closes.
    ''' </summary>
    Private Sub STD14_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD14.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set here, before any handler opens SqlConn. The new-year field
    ''' defaults to the four-digit current year from DateTime.Now.
    ''' </summary>
    Private Sub STD14_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        SqlConn.ConnectionString = Configuration.GetAccSqlConnString()
        ClearControl()
        TbxNewYear.Text = DateTime.Now.Year.ToString 'ปีปัจจุบัน
        TbxYear.Text = ""
        TbxRefNo.Text = ""
        cmbItem.Properties.Items.Clear()
        cmbItem.Text = ""
    End Sub

    Private Sub BtnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSAVE.Click
        ' LoadDetail after the save reads the row back, so the captions become UPDATE and DELETE
        ' once an ADD has succeeded. If the save failed, it shows whatever is stored.
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Load handler, this leaves TbxYear and the item list untouched, so the old
    ''' reference's items stay in the combo until a key field's Leave rebuilds it.
    ''' </summary>
    Private Sub BtnClear_Click(sender As System.Object, e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxNewYear.Text = DateTime.Now.Year.ToString 'ปีปัจจุบัน
        TbxRefNo.Text = ""
        cmbItem.Text = ""
    End Sub

    ''' <summary>
    ''' Re-use runs without a prompt, while delete asks Yes/No first. After a delete, ClearControl
    ''' and then LoadDetail run. If the row is still stored it reloads with its new state. If it is
    ''' gone, the fields stay blank and the captions become ADD and DELETE.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Dim E3411Answer As DialogResult
        If btnCancel.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            E3411Answer = MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If E3411Answer = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Leaving the year field resets the details and the item list, then looks for a non-cancelled
    ''' row with this year and reference number. Several rows, one per item, can match, and only the
    ''' first is read, just to copy back the stored spelling of the key.
    ''' </summary>
    Private Sub TbxNewYear_Leave(sender As System.Object, e As System.EventArgs) Handles TbxNewYear.Leave
        ClearControl()
        cmbItem.Text = ""
        cmbItem.Properties.Items.Clear()
        If TbxRefNo.Text.Trim = "" Or TbxNewYear.Text.Trim = "" Then
            Exit Sub
        End If
        Dim found As Boolean = False
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select NEW_YEAR, REFNO from PS_RECEIVE_SPECIAL where CANCEL_FLAG is null and NEW_YEAR = @NEW_YEAR AND REFNO = @REFNO"
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                TbxNewYear.Text = objRdr("NEW_YEAR").ToString
                TbxRefNo.Text = objRdr("REFNO").ToString
            Else
                MsgBox("This [New Year] & [Ref No] not Found.")
            End If
            ' found is set whenever the query ran without an exception, including the not-found
            ' case, so GenItemList still runs and leaves the combo empty when there are no active
            ' items.
            found = True
            objRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        If found = True Then
            GenItemList()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as TbxNewYear_Leave, triggered from the reference-number field. Either field can
    ''' be filled first, because the lookup waits until both are non-blank.
    ''' </summary>
    Private Sub TbxRefNo_Leave(sender As System.Object, e As System.EventArgs) Handles TbxRefNo.Leave
        ClearControl()
        cmbItem.Text = ""
        cmbItem.Properties.Items.Clear()
        If TbxRefNo.Text.Trim = "" Or TbxNewYear.Text.Trim = "" Then
            Exit Sub
        End If
        Dim found As Boolean = False
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select NEW_YEAR, REFNO from PS_RECEIVE_SPECIAL where CANCEL_FLAG is null and NEW_YEAR = @NEW_YEAR AND REFNO = @REFNO"
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                TbxNewYear.Text = objRdr("NEW_YEAR").ToString
                TbxRefNo.Text = objRdr("REFNO").ToString
            Else
                MsgBox("This [Year] & [Ref No] not Found.")
            End If
            ' Set even when no row matched, so the item list is always rebuilt after a successful
            ' query and only a database error skips it.
            found = True
            objRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        If found = True Then
            GenItemList()
        End If
    End Sub

    ''' <summary>
    ''' Typing an item number and leaving the combo loads that item. ClearControl runs first so a
    ''' number with no stored row leaves the fields blank with the ADD caption.
    ''' </summary>
    Private Sub cmbItem_Leave(sender As System.Object, e As System.EventArgs) Handles cmbItem.Leave
        ClearControl()
        If cmbItem.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Choosing from the list takes the same path as leaving the combo, so a selection made with
    ''' the mouse loads at once.
    ''' </summary>
    Private Sub cmbItem_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbItem.SelectedIndexChanged
        ClearControl()
        If cmbItem.Text.Trim = "" Then
            Exit Sub
        End If
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Fills the vendor name only when an active vendor with this code exists. On no match the name
    ''' box keeps its previous text and no message is shown. A code of only spaces is reset to
    ''' empty.
    ''' </summary>
    Private Sub TbxVCode_Leave(sender As Object, e As System.EventArgs) Handles TbxVCode.Leave
        If TbxVCode.Text.Trim = "" Then
            TbxVCode.Text = ""
            Exit Sub
        End If
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select VNAME from PS_VENDER where CANCEL_FLAG is NULL and VCODE = @VCODE"
            mySqlCmd.Parameters.AddWithValue("@VCODE", TbxVCode.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                TbxVName.Text = objRdr("VNAME").ToString
            End If
            objRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks the department up by GCODE exactly as typed, while LoadDetail finds its name through
    ''' SECTION plus '00'. The name shown can therefore change after a save and reload.
    ''' </summary>
    Private Sub TbxGCode_Leave(sender As Object, e As System.EventArgs) Handles TbxGCode.Leave
        If TbxGCode.Text.Trim = "" Then
            TbxGCode.Text = ""
            Exit Sub
        End If
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select GNAME from PS_DEPARTMENT where CANCEL_FLAG is NULL and GCODE = @GCODE"
            mySqlCmd.Parameters.AddWithValue("@GCODE", TbxGCode.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                TbxGName.Text = objRdr("GNAME").ToString
            End If
            objRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Accepts the code only if an active PS_PRODUCT_CODE row has it, then copies back the stored
    ''' spelling. On no match it shows a message and returns focus to the field. Exit Sub inside the
    ''' Try still runs the Finally, so SqlConn is closed on that path too.
    ''' </summary>
    Private Sub TbxPCode_Leave(sender As Object, e As System.EventArgs) Handles TbxPCode.Leave
        If TbxPCode.Text.Trim = "" Then
            TbxPCode.Text = ""
            Exit Sub
        End If
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select PCODE from PS_PRODUCT_CODE where CANCEL_FLAG is NULL and PCODE = @PCODE"
            mySqlCmd.Parameters.AddWithValue("@PCODE", TbxPCode.Text.Trim)
            Dim objRdr As SqlClient.SqlDataReader = mySqlCmd.ExecuteReader()
            If objRdr.Read = True Then
                TbxPCode.Text = objRdr("PCODE").ToString
            Else
                MsgBox("This [PCODE] not Found.")
                TbxPCode.Focus()
                Exit Sub
            End If
            objRdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
    End Sub


    Private Sub BtnNewItem_Click(sender As System.Object, e As System.EventArgs) Handles BtnNewItem.Click
        ClearControl()
        ' The next number is one past the larger of the list count and the highest stored item,
        ' cancelled items included; with items 1, 2, 3 stored it adds "4".
        Dim nextItem As Integer = cmbItem.Properties.Items.Count + 1
        ' The maximum includes cancelled items, so a new number never reuses one held by a
        ' cancelled row, which GenItemList hides from the list.
        Try
            SqlConn.Open()
            Dim mySqlCmd As SqlClient.SqlCommand = SqlConn.CreateCommand
            mySqlCmd.CommandText = "select max(Convert(int,ITEM)) from PS_RECEIVE_SPECIAL" & _
                " where NEW_YEAR = @NEW_YEAR and REFNO = @REFNO"
            mySqlCmd.Parameters.AddWithValue("@NEW_YEAR", TbxNewYear.Text.Trim)
            mySqlCmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim maxItem As Object = mySqlCmd.ExecuteScalar()
            ' With no rows for this key, max() gives NULL, which ExecuteScalar returns as DBNull.
            ' nextItem then stays at the list count plus one, for example "1" for a new reference
            ' number.
            If maxItem IsNot Nothing AndAlso Not IsDBNull(maxItem) Then
                nextItem = Math.Max(nextItem, CInt(maxItem) + 1)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try
        ' The new number is only added to the list and is not saved. Selecting it fires
        ' cmbItem_SelectedIndexChanged, whose LoadDetail finds no row and sets the ADD caption, so
        ' the next save inserts it.
        cmbItem.Properties.Items.Add(nextItem.ToString)
        cmbItem.SelectedIndex = cmbItem.Properties.Items.Count - 1
    End Sub


End Class
