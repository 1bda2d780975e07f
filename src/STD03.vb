''' <summary>
''' A Windows form that maintains item rows of PS_RECEIVE, each keyed by year, reference number and
''' item number. Leaving the year or reference box checks that a non-cancelled receipt exists for
''' that pair and then fills the item combo through GenItemList. Choosing or leaving an item runs
''' LoadDetail, which fills every field, sets the save caption to ADD or UPDATE, and sets the cancel
''' caption to DELETE or RE-USE. Saving validates the form, asks ISDATAEXIST for an action code and
''' calls a stored procedure; delete and re-use call their own procedures keyed by the same three
''' values. Every database method opens and closes the one shared SqlConn itself, so their calls
''' must not overlap, and flags are stored as "*" when set and as null otherwise.
''' </summary>
Public Class STD03

    ''' <summary>
    ''' Blanks every detail field and flag but leaves the year, reference and item boxes and both
    ''' button captions untouched. Callers that also need the key cleared set those boxes
    ''' themselves, and LoadDetail can re-read the same key right after this runs.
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
    ''' Refills the item combo with the items of the current year and reference whose CANCEL_FLAG is
    ''' null. Cancelled items are left out of the list, but they can still be typed in and loaded by
    ''' LoadDetail.
    ''' </summary>
    Private Sub GenItemList()
        Try
            Me.SqlConn.Open()
            Dim cmd1 As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            ' Ordering by Convert(int,ITEM) sorts numerically, so items "10" and "2" come out as 2
            ' then 10 rather than in text order. An ITEM value that is not a whole number makes
            ' the query fail, and its message is shown.
            cmd1.CommandText = "select YEAR, REFNO, ITEM from PS_RECEIVE " & _
                                "where CANCEL_FLAG is null and YEAR = @YEAR and REFNO = @REFNO " & _
                                "order by Convert(int,ITEM)"

            Dim oParam1 As System.Data.SqlClient.SqlParameter
            oParam1 = cmd1.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim oParam2 As System.Data.SqlClient.SqlParameter
            oParam2 = cmd1.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim reader As System.Data.SqlClient.SqlDataReader
            reader = cmd1.ExecuteReader()

            ' The list is cleared only after the reader has opened, so a query that throws leaves
            ' the previous entries in place.
            cmbItem.Properties.Items.Clear()

            While reader.Read
                cmbItem.Properties.Items.Add(reader("ITEM").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also releases the reader, which is never closed explicitly.
            ' The connection must be closed here before any other method can open it again.
            Me.SqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reads one PS_RECEIVE row by year, reference and item, whatever its CANCEL_FLAG, and copies
    ''' it into the form. It then sets the button captions that btnCancel_Click branches on.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            Me.SqlConn.Open()
            Dim cmd1 As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            ' The three dates come back as text in style 103, which is day, month, then four-digit
            ' year separated by slashes. The department name is joined on SECTION plus '00', so
            ' SECTION "12" matches GCODE "1200"; GNAME therefore follows SECTION, not the GCODE
            ' shown in TbxGCode. Both joins are left joins, so a missing vendor or department
            ' gives an empty name rather than dropping the row.
            cmd1.CommandText = " SELECT R.[RECORD_NUMBER], R.[YEAR], R.[REFNO], R.[ITEM] " & _
" , CONVERT(VARCHAR(10),R.INVDATE,103) [INVDATE], R.[INVNO] " & _
" , R.[VCODE], V.VNAME " & _
" , R.[PNAME], R.[PSIZE], R.[PQTY], R.[REMAIN_QTY]  " & _
" , R.[BAMT], R.[PERCENT], R.[PPRC], R.[PAYOUT_FLAG] " & _
" , R.[GCODE], D.GNAME " & _
" , R.[PUNIT], R.[PCODE], R.[ACODE], R.[MONTH], R.[CASH_FLAG] " & _
" , R.[COMPLETE_FLAG], CONVERT(VARCHAR(10),R.COMPLETE_DATE,103) [COMPLETE_DATE] " & _
" , R.[SECTION], R.[ORDERNO], R.[SUBSEC], R.[PAMT], R.[DUEDATE] " & _
" , R.[DEP], R.USER_ID, CONVERT(VARCHAR(10),R.UPDATE_DATE,103) UPDATE_DATE, R.CANCEL_FLAG " & _
" FROM [PS_RECEIVE] R LEFT JOIN PS_VENDER V ON R.VCODE = V.VCODE " & _
" LEFT JOIN PS_DEPARTMENT D ON R.[SECTION] + '00' = D.GCODE " & _
" WHERE R.[YEAR] = @YEAR AND R.[REFNO]= @REFNO AND R.ITEM = @ITEM "

            Dim oParam1 As System.Data.SqlClient.SqlParameter
            oParam1 = cmd1.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim oParam2 As System.Data.SqlClient.SqlParameter
            oParam2 = cmd1.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim oParam3 As System.Data.SqlClient.SqlParameter
            ' The item comes from the combo's text, not from its list, so an item typed by hand is
            ' looked up as well.
            oParam3 = cmd1.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim reader As System.Data.SqlClient.SqlDataReader
            reader = cmd1.ExecuteReader()

            ' Only the first row returned is used.
            If reader.Read Then

                ' The stored key values are written back into the key boxes, so those boxes show
                ' the values as held in the table.
                TbxYear.Text = reader("YEAR").ToString
                TbxRefNo.Text = reader("REFNO").ToString
                cmbItem.Text = reader("ITEM").ToString
                TbxINVDate.Text = reader("INVDATE").ToString
                TbxINVNo.Text = reader("INVNO").ToString
                TbxVCode.Text = reader("VCODE").ToString
                TbxVName.Text = reader("VNAME").ToString
                TbxPName.Text = reader("PNAME").ToString
                TbxPSize.Text = reader("PSIZE").ToString
                TbxPQTY.Text = reader("PQTY").ToString
                TbxRemainQTY.Text = reader("REMAIN_QTY").ToString
                TbxBAmt.Text = reader("BAMT").ToString
                TbxPercent.Text = reader("PERCENT").ToString
                TbxPPrc.Text = reader("PPRC").ToString
                ' A flag counts as set only when its column holds exactly "*"; a null or any other
                ' value leaves the box unchecked.
                ChkPayoutFlag.Checked = IIf(reader("PAYOUT_FLAG").ToString = "*", True, False)
                TbxGCode.Text = reader("GCODE").ToString
                TbxGName.Text = reader("GNAME").ToString
                TbxPUnit.Text = reader("PUNIT").ToString
                TbxPCode.Text = reader("PCODE").ToString
                TbxACode.Text = reader("ACODE").ToString
                TbxMonth.Text = reader("MONTH").ToString
                ChkCashFlag.Checked = IIf(reader("CASH_FLAG").ToString = "*", True, False)
                ChkCompleteFlag.Checked = IIf(reader("COMPLETE_FLAG").ToString = "*", True, False)
                TbxCompleteDate.Text = reader("COMPLETE_DATE").ToString
                tbxUserID.Text = reader("USER_ID").ToString
                tbxUpdateDate.Text = reader("UPDATE_DATE").ToString
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)

                ' btnCancel_Click branches on these captions, so RE-USE here is what sends the
                ' next click to ReUseData instead of the delete prompt.
                btnSAVE.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    btnCancel.Text = "RE-USE"
                Else
                    btnCancel.Text = "DELETE"
                End If
            Else
                ' When no row is found, the save caption becomes "ADD" and btnCancel returns to
                ' "DELETE".
                btnSAVE.Text = "ADD"
                btnCancel.Text = "DELETE"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns "U" when a row with the current year, reference and item exists, cancelled or not,
    ''' and "A" when none does. SaveData passes this code on as the procedure's action.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ' The preset empty result is what comes back when the query throws, after the message has
        ' been shown.
        ISDATAEXIST = ""
        Try
            Me.SqlConn.Open()
            Dim cmd1 As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            cmd1.CommandText = " SELECT R.[YEAR], R.[REFNO], R.[ITEM] " & _
" FROM [PS_RECEIVE] R " & _
" WHERE R.[YEAR] = @YEAR AND R.[REFNO]= @REFNO AND R.ITEM = @ITEM "

            Dim oParam1 As System.Data.SqlClient.SqlParameter
            oParam1 = cmd1.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim oParam2 As System.Data.SqlClient.SqlParameter
            oParam2 = cmd1.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim oParam3 As System.Data.SqlClient.SqlParameter
            oParam3 = cmd1.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim reader As System.Data.SqlClient.SqlDataReader
            reader = cmd1.ExecuteReader()

            If reader.Read Then
                ISDATAEXIST = "U"
            Else
                ISDATAEXIST = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Checks the required fields in order and stops at the first empty one, showing its message
    ''' and moving focus there. The tests compare the untrimmed text with "", so a box holding only
    ''' spaces passes here, and SaveData later trims it and sends null.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxYear.Text = "" Then
            MsgBox("กรุณากรอก [ปี] ก่อนกดปุ่ม Save")
            TbxYear.Focus()
            Return False
        ElseIf TbxRefNo.Text = "" Then
            MsgBox("กรุณากรอก  [เลขที่รับสินค้า] ก่อนกดปุ่ม Save")
            TbxRefNo.Focus()
            Return False
        ElseIf cmbItem.Text = "" Then
            MsgBox("กรุณาเลือก  [รายการที่] ก่อนกดปุ่ม Save")
            cmbItem.Focus()
            Return False
        ElseIf TbxINVDate.Text = "" Then
            MsgBox("กรุณากรอก  [วันที่รับสินค้า] ก่อนกดปุ่ม Save")
            TbxINVDate.Focus()
            Return False
        ElseIf TbxINVNo.Text = "" Then
            MsgBox("กรุณากรอก  [เลขที่ใบส่งของ] ก่อนกดปุ่ม Save")
            TbxINVNo.Focus()
            Return False
        ElseIf TbxVCode.Text = "" Then
            MsgBox("กรุณากรอก  [รหัสผู้ขาย] ก่อนกดปุ่ม Save")
            TbxVCode.Focus()
            Return False
        ElseIf TbxGCode.Text = "" Then
            MsgBox("กรุณากรอก  [หน่วยงานที่สั่ง] ก่อนกดปุ่ม Save")
            TbxGCode.Focus()
            Return False
        ElseIf TbxPCode.Text = "" Then
            MsgBox("กรุณากรอก  [รหัสบัญชีแยกประเภท] ก่อนกดปุ่ม Save")
            TbxPCode.Focus()
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Sends the whole form as a single call to STD03_PROC001 inside a transaction, with the action
    ''' code from ISDATAEXIST.
    ''' </summary>
    Private Sub SaveData()
        ' ISDATAEXIST opens and closes SqlConn itself, so it must run before the Open below.
        ' Calling Open on a connection that is already open throws. If its query fails it returns
        ' "", and the save stops there.
        Dim pactionType As String = ISDATAEXIST()
        If pactionType = "" Then Exit Sub

        Try
            Me.SqlConn.Open()

            ' The transaction is committed only after the procedure returns. If anything throws
            ' before Commit, the Close in Finally rolls the pending transaction back.
            Dim t As System.Data.SqlClient.SqlTransaction = Me.SqlConn.BeginTransaction

            Dim cmd As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            ' A command on a connection with an open transaction must carry that transaction, or
            ' ExecuteNonQuery throws.
            cmd.Transaction = t
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD03_PROC001]"

            Dim oparam1 As System.Data.SqlClient.SqlParameter
            oparam1 = cmd.Parameters.AddWithValue("@p_ACTION", pactionType)

            Dim pyear As System.Data.SqlClient.SqlParameter
            pyear = cmd.Parameters.AddWithValue("@p_year", TbxYear.Text.Trim)
            Dim pref As System.Data.SqlClient.SqlParameter
            pref = cmd.Parameters.AddWithValue("@p_refno", TbxRefNo.Text.Trim)
            Dim pitem As System.Data.SqlClient.SqlParameter
            pitem = cmd.Parameters.AddWithValue("@p_item", cmbItem.Text.Trim)
            Dim pinvDate As System.Data.SqlClient.SqlParameter
            ' Blank boxes are sent as DBNull and the rest as trimmed text, which leaves the
            ' conversion of values such as quantities and amounts to the server. IIf evaluates
            ' both of its branches, so ThDate2DBDate is called even for a blank date box, although
            ' its result is then dropped.
            pinvDate = cmd.Parameters.AddWithValue("@p_invdate", IIf(TbxINVDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxINVDate.Text)))
            Dim pInvNo As System.Data.SqlClient.SqlParameter
            pInvNo = cmd.Parameters.AddWithValue("@p_invno", IIf(TbxINVNo.Text.Trim = "", DBNull.Value, TbxINVNo.Text.Trim))
            Dim pVCode As System.Data.SqlClient.SqlParameter
            pVCode = cmd.Parameters.AddWithValue("@p_vcode", IIf(TbxVCode.Text.Trim = "", DBNull.Value, TbxVCode.Text.Trim))
            Dim pPName As System.Data.SqlClient.SqlParameter
            pPName = cmd.Parameters.AddWithValue("@p_pname", IIf(TbxPName.Text.Trim = "", DBNull.Value, TbxPName.Text.Trim))
            Dim pPSize As System.Data.SqlClient.SqlParameter
            pPSize = cmd.Parameters.AddWithValue("@p_psize", IIf(TbxPSize.Text.Trim = "", DBNull.Value, TbxPSize.Text.Trim))
            Dim pPQty As System.Data.SqlClient.SqlParameter
            pPQty = cmd.Parameters.AddWithValue("@p_pqty", IIf(TbxPQTY.Text.Trim = "", DBNull.Value, TbxPQTY.Text.Trim))
            Dim pRemainQty As System.Data.SqlClient.SqlParameter
            pRemainQty = cmd.Parameters.AddWithValue("@p_remainqty", IIf(TbxRemainQTY.Text.Trim = "", DBNull.Value, TbxRemainQTY.Text.Trim))
            Dim pBamt As System.Data.SqlClient.SqlParameter
            pBamt = cmd.Parameters.AddWithValue("@p_bamt", IIf(TbxBAmt.Text.Trim = "", DBNull.Value, TbxBAmt.Text.Trim))
            Dim pPercent As System.Data.SqlClient.SqlParameter
            pPercent = cmd.Parameters.AddWithValue("@p_percent", IIf(TbxPercent.Text.Trim = "", DBNull.Value, TbxPercent.Text.Trim))
            Dim pPPrc As System.Data.SqlClient.SqlParameter
            pPPrc = cmd.Parameters.AddWithValue("@p_pprc", IIf(TbxPPrc.Text.Trim = "", DBNull.Value, TbxPPrc.Text.Trim))
            Dim pPayoutFlag As System.Data.SqlClient.SqlParameter
            ' A checked flag is sent as "*" and an unchecked one as null, which matches how
            ' LoadDetail reads them back.
            pPayoutFlag = cmd.Parameters.AddWithValue("@p_payoutflag", IIf(ChkPayoutFlag.Checked, "*", DBNull.Value))
            Dim pGCode As System.Data.SqlClient.SqlParameter
            pGCode = cmd.Parameters.AddWithValue("@p_gcode", IIf(TbxGCode.Text.Trim = "", DBNull.Value, TbxGCode.Text.Trim))
            Dim pPUnit As System.Data.SqlClient.SqlParameter
            pPUnit = cmd.Parameters.AddWithValue("@p_punit", IIf(TbxPUnit.Text.Trim = "", DBNull.Value, TbxPUnit.Text.Trim))
            Dim pPCode As System.Data.SqlClient.SqlParameter
            pPCode = cmd.Parameters.AddWithValue("@p_pcode", IIf(TbxPCode.Text.Trim = "", DBNull.Value, TbxPCode.Text.Trim))
            Dim pACode As System.Data.SqlClient.SqlParameter
            pACode = cmd.Parameters.AddWithValue("@p_acode", IIf(TbxACode.Text.Trim = "", DBNull.Value, TbxACode.Text.Trim))
            Dim pMonth As System.Data.SqlClient.SqlParameter
            pMonth = cmd.Parameters.AddWithValue("@p_month", IIf(TbxMonth.Text.Trim = "", DBNull.Value, TbxMonth.Text.Trim))
            Dim pCashFlag As System.Data.SqlClient.SqlParameter
            pCashFlag = cmd.Parameters.AddWithValue("@p_cashflag", IIf(ChkCashFlag.Checked, "*", DBNull.Value))
            Dim pCompleteFlag As System.Data.SqlClient.SqlParameter
            pCompleteFlag = cmd.Parameters.AddWithValue("@p_completeflag", IIf(ChkCompleteFlag.Checked, "*", DBNull.Value))
            Dim pCompleteDate As System.Data.SqlClient.SqlParameter
            pCompleteDate = cmd.Parameters.AddWithValue("@p_completedate", IIf(TbxCompleteDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxCompleteDate.Text)))

            Dim pLogin As System.Data.SqlClient.SqlParameter
            ' The logged-in user from Configuration is sent with every save, delete and re-use
            ' call.
            pLogin = cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            t.Commit()

            ' This message appears only after Commit. On any failure the exception text is shown
            ' instead, and BtnSave_Click still runs LoadDetail afterwards.
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub
    Private Sub DeleteData()
        Try
            Me.SqlConn.Open()

            Dim cmd As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD03_PROC002]"

            Dim pyear As System.Data.SqlClient.SqlParameter
            pyear = cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            Dim pref As System.Data.SqlClient.SqlParameter
            pref = cmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim pitem As System.Data.SqlClient.SqlParameter
            pitem = cmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim pLogin As System.Data.SqlClient.SqlParameter
            pLogin = cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Has the same shape as DeleteData but calls STD03_PROC003. It runs without any confirmation
    ''' prompt whenever the cancel button reads RE-USE.
    ''' </summary>
    Private Sub ReUseData()
        Try
            Me.SqlConn.Open()

            Dim cmd As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[STD03_PROC003]"

            Dim pyear As System.Data.SqlClient.SqlParameter
            pyear = cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            Dim pref As System.Data.SqlClient.SqlParameter
            pref = cmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            Dim pitem As System.Data.SqlClient.SqlParameter
            pitem = cmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim pLogin As System.Data.SqlClient.SqlParameter
            pLogin = cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            cmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Turns mnuSTD03 on mainMenu back on when this form closes.
    ''' </summary>
    Private Sub STD03_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD03.Enabled = True
    End Sub


    ''' <summary>
    ''' The connection string must be set before any handler opens SqlConn. The year defaults to the
    ''' current calendar year, and the reference and item start empty.
    ''' </summary>
    Private Sub STD03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SqlConn.ConnectionString = Configuration.GetAccSqlConnString
        ClearControl()
        TbxYear.Text = Date.Now.Year.ToString
        TbxRefNo.Text = ""
        cmbItem.Properties.Items.Clear()
        cmbItem.Text = ""

    End Sub
    ''' <summary>
    ''' Runs SaveData only when ValidateSave passes, then runs LoadDetail to re-read the key so the
    ''' captions reflect the stored row. LoadDetail runs even if the save failed.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If

    End Sub
    ''' <summary>
    ''' Resets the form to the same state as Load does, except that the item list keeps its entries.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxYear.Text = Date.Now.Year.ToString
        TbxRefNo.Text = ""
        cmbItem.Text = ""
    End Sub
    ''' <summary>
    ''' The caption set by LoadDetail picks the action, and only delete asks for confirmation.
    ''' ClearControl keeps the year, reference and item, so LoadDetail reloads the same key and
    ''' resets the captions from whatever the procedure left.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If btnCancel.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
                DeleteData()
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the details and the item list first, so a blank year or reference leaves an empty
    ''' form. It then checks the pair against PS_RECEIVE and rebuilds the item list; TbxRefNo_Leave
    ''' does the same.
    ''' </summary>
    Private Sub TbxYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        ClearControl()
        cmbItem.Text = ""
        cmbItem.Properties.Items.Clear()

        If TbxRefNo.Text.Trim = "" Or TbxYear.Text.Trim = "" Then Exit Sub
        Dim validYearRefNC As Boolean = False

        Try
            Me.SqlConn.Open()
            Dim cmd As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            ' A pair counts as found when at least one of its rows has a null CANCEL_FLAG.
            cmd.CommandText = "select YEAR, REFNO from PS_RECEIVE where CANCEL_FLAG is null and year = @YEAR AND REFNO = @REFNO"

            Dim oParam1 As System.Data.SqlClient.SqlParameter
            oParam1 = cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim oParam2 As System.Data.SqlClient.SqlParameter
            oParam2 = cmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim reader As System.Data.SqlClient.SqlDataReader
            reader = cmd.ExecuteReader()

            If reader.Read Then
                TbxYear.Text = reader("YEAR").ToString
                TbxRefNo.Text = reader("REFNO").ToString
            Else
                MsgBox("This [Year] & [Ref No] not Found.")
            End If
            ' The flag is set whether or not a row was found, so GenItemList runs whenever this
            ' query succeeded; only a thrown exception skips it.
            validYearRefNC = True

            ' The reader is closed here and the connection in Finally, before GenItemList opens
            ' SqlConn again.
            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try

        If validYearRefNC Then
            GenItemList()
        End If
    End Sub
    ''' <summary>
    ''' Follows the same steps as TbxYear_Leave, run when focus leaves the reference box.
    ''' </summary>
    Private Sub TbxRefNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave
        ClearControl()
        cmbItem.Text = ""
        cmbItem.Properties.Items.Clear()

        If TbxRefNo.Text.Trim = "" Or TbxYear.Text.Trim = "" Then Exit Sub
        Dim validYearRefNC As Boolean = False

        Try
            Me.SqlConn.Open()
            Dim cmd As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            cmd.CommandText = "select YEAR, REFNO from PS_RECEIVE where CANCEL_FLAG is null and year = @YEAR AND REFNO = @REFNO"

            Dim oParam1 As System.Data.SqlClient.SqlParameter
            oParam1 = cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim oParam2 As System.Data.SqlClient.SqlParameter
            oParam2 = cmd.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)

            Dim reader As System.Data.SqlClient.SqlDataReader
            reader = cmd.ExecuteReader()

            If reader.Read Then
                TbxYear.Text = reader("YEAR").ToString
                TbxRefNo.Text = reader("REFNO").ToString
            Else
                MsgBox("This [Year] & [Ref No] not Found.")
            End If
            validYearRefNC = True

            reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try

        If validYearRefNC Then
            GenItemList()
        End If
    End Sub
    ''' <summary>
    ''' Leaving the item combo clears the details and reloads them for the typed item; a blank item
    ''' leaves the form cleared.
    ''' </summary>
    Private Sub cmbItem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItem.Leave
        ClearControl()
        If cmbItem.Text.Trim = "" Then Exit Sub

        LoadDetail()
    End Sub
    ''' <summary>
    ''' Choosing from the list, including the selection made by BtnNewItem_Click, clears and reloads
    ''' the details in the same way.
    ''' </summary>
    Private Sub cmbItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItem.SelectedIndexChanged
        ClearControl()
        If cmbItem.Text.Trim = "" Then Exit Sub

        LoadDetail()
    End Sub
    ''' <summary>
    ''' Fills the vendor name from a non-cancelled PS_VENDER row. An unknown code shows no message
    ''' and leaves TbxVName with its previous text, and a box holding only spaces is reset to empty.
    ''' </summary>
    Private Sub TbxVCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCode.Leave
        If TbxVCode.Text.Trim = "" Then
            TbxVCode.Text = ""
        Else
            Try
                SqlConn.Open()
                Dim cmd1 As System.Data.SqlClient.SqlCommand = SqlConn.CreateCommand()
                cmd1.CommandText = "select VNAME from PS_VENDER " & _
                                   "where CANCEL_FLAG is NULL and VCODE = @VCODE"

                Dim oParam1 As System.Data.SqlClient.SqlParameter
                oParam1 = cmd1.Parameters.AddWithValue("@VCODE", TbxVCode.Text.Trim)

                Dim reader2 As System.Data.SqlClient.SqlDataReader
                reader2 = cmd1.ExecuteReader()

                If reader2.Read Then
                    TbxVName.Text = reader2("VNAME").ToString
                End If

                reader2.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                SqlConn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Does the same lookup for department names in PS_DEPARTMENT and fills TbxGName.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        If TbxGCode.Text.Trim = "" Then
            TbxGCode.Text = ""
        Else
            Try
                SqlConn.Open()
                Dim cmd1 As System.Data.SqlClient.SqlCommand = SqlConn.CreateCommand()
                cmd1.CommandText = "select GNAME from PS_DEPARTMENT " & _
                                   "where CANCEL_FLAG is NULL and GCODE = @GCODE"

                Dim oParam1 As System.Data.SqlClient.SqlParameter
                oParam1 = cmd1.Parameters.AddWithValue("@GCODE", TbxGCode.Text.Trim)

                Dim reader2 As System.Data.SqlClient.SqlDataReader
                reader2 = cmd1.ExecuteReader()

                If reader2.Read Then
                    TbxGName.Text = reader2("GNAME").ToString
                End If

                reader2.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                SqlConn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Checks the code against non-cancelled PS_PRODUCT_CODE rows. An unknown code shows a message
    ''' and moves focus back to the box.
    ''' </summary>
    Private Sub TbxPCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPCode.Leave
        If TbxPCode.Text.Trim = "" Then
            TbxPCode.Text = ""
        Else
            Try
                SqlConn.Open()
                Dim cmd1 As System.Data.SqlClient.SqlCommand = SqlConn.CreateCommand()
                cmd1.CommandText = "select PCODE from PS_PRODUCT_CODE " & _
                                   "where CANCEL_FLAG is NULL and PCODE = @PCODE"

                Dim oParam1 As System.Data.SqlClient.SqlParameter
                oParam1 = cmd1.Parameters.AddWithValue("@PCODE", TbxPCode.Text.Trim)

                Dim reader2 As System.Data.SqlClient.SqlDataReader
                reader2 = cmd1.ExecuteReader()

                If reader2.Read Then
                    ' The stored value replaces the typed text, so the box shows the code as it is
                    ' held in the table.
                    TbxPCode.Text = reader2("PCODE").ToString
                Else
                    MsgBox("This [PCODE] not Found.")
                    TbxPCode.Focus()
                    ' Exit Sub inside Try still runs Finally, so the connection closes, and that
                    ' also releases the open reader.
                    Exit Sub
                End If

                reader2.Close()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                SqlConn.Close()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Returns the next item number from the query below. If the query throws, the preset value is
    ''' returned instead, which is the combo's entry count plus one, so 3 listed items give 4.
    ''' </summary>
    Private Function NextItemNo() As Integer
        NextItemNo = cmbItem.Properties.Items.Count + 1
        Try
            Me.SqlConn.Open()
            Dim cmd1 As System.Data.SqlClient.SqlCommand = Me.SqlConn.CreateCommand()
            cmd1.CommandText = "select isnull(max(Convert(int,ITEM)),0) + 1 from PS_RECEIVE " & _
                                "where YEAR = @YEAR and REFNO = @REFNO"
            cmd1.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            cmd1.Parameters.AddWithValue("@REFNO", TbxRefNo.Text.Trim)
            ' ISNULL turns the maximum over no rows into 0, so a receipt with no items gives 1.
            NextItemNo = CInt(cmd1.ExecuteScalar())
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Function
    Private Sub BtnNewItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNewItem.Click
        ClearControl()
        ' The new item number is one more than the highest stored item of the receipt, counting
        ' cancelled items too. For example, items "1", "2" and "3" give "4", even when item 2 is
        ' cancelled.
        cmbItem.Properties.Items.Add(NextItemNo().ToString)
        ' Selecting the new last entry fires SelectedIndexChanged, which runs LoadDetail. No row
        ' exists yet for that item, so the save caption becomes ADD.
        cmbItem.SelectedIndex = cmbItem.Properties.Items.Count - 1
    End Sub
End Class
