' Saves, cancels and searches records for this form in SQL Server, using the shared sqlconn
' connection, which each handler opens and closes itself. Saving validates first, then picks
' insert or update mode. In one transaction it may draw a new reference number from
' STP07_GEN_SEQUENCE, runs STP07_DELETE once for every row of DataTable2, and then calls
' STP07_SAVE with the header and item fields. Cancelling asks for confirmation and runs
' STP07_DELETE for the current reference. Searching fills DataTable3 with stuff rows for one
' product code.
Imports EVREREX.DateFunction
Imports EVREREX.Configuration
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Partial Public Class STP07_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing unless validateSave passes; sqlconn must be closed on entry, because it is
    ''' opened here and closed in Finally.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If Not validateSave() Then
            Exit Sub
        End If

        Dim oTrans As SqlTransaction = Nothing
        Dim SucessFlag As Boolean = False
        Dim RefNo As String = ""
        Dim NewRefNo As String = ""
        Dim SaveFlag As String = ""
        Dim ChkPrint As Boolean = False
        Dim PrcAmount As Double = 0.0
        ' TbxSDate is read by fixed positions as dd/MM/yyyy, so "05/03/2024" gives sDate 5, sMonth
        ' 3 and sYear 2024; text shorter than ten characters throws here, before the Try block.
        Dim sMonth As Integer = CInt(TbxSDate.Text.Trim.Substring(3, 2))

        Dim sYear As Integer = CInt(TbxSDate.Text.Trim.Substring(6, 4))
        Dim sDate As Integer = CInt(TbxSDate.Text.Trim.Substring(0, 2))

        ' An empty reference means insert; otherwise ISDATAEXIST decides, and if it returns
        ' neither "A" nor "U" SaveFlag stays empty, so no sequence is drawn and the typed
        ' reference is sent to STP07_SAVE.
        If TbxRefNo.Text.Trim = "" Then
            SaveFlag = "A" 'save inser new data
        ElseIf ISDATAEXIST() = "A" Then
            SaveFlag = "A" 'save inser new data
        ElseIf ISDATAEXIST() = "U" Then
            SaveFlag = "U" 'save update data
        End If
        Try
            sqlconn.Open()
            oTrans = sqlconn.BeginTransaction

            ' In insert mode a new reference is generated inside the same transaction, keyed by
            ' the issue date and issue type "4", and read back from the output parameter.
            If SaveFlag = "A" Then
                Dim SqlCmdGenID = sqlconn.CreateCommand
                SqlCmdGenID.Transaction = oTrans
                SqlCmdGenID.Connection = sqlconn
                SqlCmdGenID.CommandType = CommandType.StoredProcedure
                SqlCmdGenID.CommandText = "[STP07_GEN_SEQUENCE]"
                SqlCmdGenID.Parameters.AddWithValue("@P_DATE", sDate)
                SqlCmdGenID.Parameters.AddWithValue("@P_MONTH", sMonth)
                SqlCmdGenID.Parameters.AddWithValue("@P_YEAR", sYear)
                SqlCmdGenID.Parameters.AddWithValue("@P_ISSUE_TYPE", "4")
                SqlCmdGenID.Parameters.Add("@O_REFNO", SqlDbType.VarChar, 255)
                SqlCmdGenID.Parameters("@O_REFNO").Direction = ParameterDirection.Output
                SqlCmdGenID.ExecuteNonQuery()
                NewRefNo = CStr(SqlCmdGenID.Parameters("@O_REFNO").Value)
            End If

            ' Before saving, STP07_DELETE runs once per DataTable2 row with the reference
            ' currently in the text box and that row's object number, blank numbers becoming
            ' DBNull; an empty table skips this step.
            For Each drRender As DataRow In DataTable2.Rows
                Dim SqlCmdRender = sqlconn.CreateCommand
                SqlCmdRender.Transaction = oTrans
                SqlCmdRender.Connection = sqlconn
                SqlCmdRender.CommandType = CommandType.StoredProcedure
                SqlCmdRender.CommandText = "[STP07_DELETE]"
                SqlCmdRender.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                SqlCmdRender.Parameters.AddWithValue("@P_YEAR", sYear)
                SqlCmdRender.Parameters.AddWithValue("@P_OBJECT_NO", IIf(drRender("OBJECT_NO").ToString.Trim = "", DBNull.Value, drRender("OBJECT_NO").ToString.Trim))
                SqlCmdRender.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                SqlCmdRender.ExecuteNonQuery()
            Next

            'Saving......
            Dim sqlCmd = sqlconn.CreateCommand
            sqlCmd.Transaction = oTrans
            sqlCmd.Connection = sqlconn
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[STP07_SAVE]"
            ' Insert mode sends the generated reference and update mode sends the typed one; the
            ' value shown to the user afterwards comes from @OUT_REF_NO, not from this parameter.
            sqlCmd.Parameters.AddWithValue("@P_REFNO", IIf(SaveFlag = "A", NewRefNo, TbxRefNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_ISSUE_NO", IIf(TbxIssueNo.Text.Trim = "", DBNull.Value, TbxIssueNo.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_ISSUE_DATE", ThDate2DBDate(TbxSDate.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_EMPLOYEE", IIf(TbxEmpCode.Text.Trim = "", DBNull.Value, TbxEmpCode.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_GCODE", IIf(TbxGCode.Text.Trim = "", DBNull.Value, TbxGCode.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_ISSUE_QTY", "1")
            ' The check box is stored as "*" when ticked and as DBNull otherwise.
            sqlCmd.Parameters.AddWithValue("@P_SEC_FLAG", IIf(ChkSecFlag.Checked = False, DBNull.Value, "*"))
            sqlCmd.Parameters.AddWithValue("@P_ISSUE_TYPE", "4")
            sqlCmd.Parameters.AddWithValue("@P_SUBMAKER_FLAG", DBNull.Value)
            sqlCmd.Parameters.AddWithValue("@P_MONTH", sMonth)
            sqlCmd.Parameters.AddWithValue("@P_YEAR", sYear)
            sqlCmd.Parameters.AddWithValue("@P_REMARK", IIf(memRemark.Text.Trim() = "", DBNull.Value, memRemark.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_serial_no", IIf(TbxSerialNo.Text.Trim = "", DBNull.Value, TbxSerialNo.Text.Trim))
            'General
            sqlCmd.Parameters.AddWithValue("@P_PCODE", IIf(tbxGPCODE.Text.Trim = "", DBNull.Value, tbxGPCODE.Text.Trim))
            ' An empty item number defaults to "1", while the other blank text boxes are sent as
            ' DBNull.
            sqlCmd.Parameters.AddWithValue("@P_ITEM", IIf(tbxGItem.Text.Trim = "", "1", tbxGItem.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_OBJECT_NO", IIf(tbxGOBJECT_NO.Text.Trim = "", DBNull.Value, tbxGOBJECT_NO.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_OBJECT_PRC", IIf(tbxGPRC.Text.Trim = "", DBNull.Value, tbxGPRC.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_ACODE", IIf(tbxGACODE.Text.Trim = "", DBNull.Value, tbxGACODE.Text.Trim))
            sqlCmd.Parameters.AddWithValue("@P_RECORD_NO", IIf(tbxRecordNo.Text.Trim = "", DBNull.Value, tbxRecordNo.Text.Trim))

            sqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlCmd.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            sqlCmd.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output
            sqlCmd.ExecuteNonQuery()
            RefNo = CStr(sqlCmd.Parameters("@OUT_REF_NO").Value)
            ' The commit comes only after the deletes and the save have all run, so a failure in
            ' any of them leaves the database unchanged.
            oTrans.Commit()
            SucessFlag = True
        Catch ex As Exception
            ' oTrans is still Nothing if opening the connection failed, so rollback is skipped in
            ' that case.
            If oTrans IsNot Nothing Then oTrans.Rollback()
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The screen is reset and reloaded only after a commit; on error the entered data stays on
        ' the form so it can be corrected.
        If SucessFlag Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
            TbxRefNo.Text = RefNo
            clearData()
            clearGData()
            DataTable1.Clear()
            getReceiveData()
            getLastNo()
        End If
    End Sub

    ''' <summary>
    ''' Resets the form for new entry and unlocks the object number box.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        clearGData()
        DataTable1.Clear()
        getLastNo()
        TbxRefNo.Text = ""
        tbxGOBJECT_NO.Enabled = True
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        If Not validateSave() Then
            Exit Sub
        End If
        If TbxRefNo.Text.Trim = "" Then
            msgErr("กรุณากรอก REF NO.")
            TbxRefNo.Focus()
            Exit Sub
        End If
        ' Any answer other than Yes leaves the record untouched.
        If (msgQA("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxRefNo.Text.Trim & " หรือไม่?")) = DialogResult.Yes Then
            Dim SucessFlag As Boolean = False
            Dim ChkPrint As Boolean = False
            Dim ss As String = "ไอเท็มที่ "
            Dim oTrans As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                oTrans = sqlconn.BeginTransaction()
                Dim SqlCmd = sqlconn.CreateCommand
                SqlCmd.Transaction = oTrans
                SqlCmd.Connection = sqlconn
                SqlCmd.CommandType = CommandType.StoredProcedure
                SqlCmd.CommandText = "[STP07_DELETE]"
                SqlCmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                ' The year is the third slash-separated part of the date, so "05/03/2024" gives
                ' 2024; Val yields 0 for non-numeric text, and a date without two slashes throws,
                ' which is caught and rolled back.
                SqlCmd.Parameters.AddWithValue("@P_YEAR", Val(TbxSDate.Text.Split("/"c)(2)))
                ' Only the object number in the general box is passed, or DBNull when that box is
                ' empty.
                SqlCmd.Parameters.AddWithValue("@P_OBJECT_NO", IIf(tbxGOBJECT_NO.Text.Trim = "", DBNull.Value, tbxGOBJECT_NO.Text.Trim))
                SqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                SqlCmd.ExecuteNonQuery()
                oTrans.Commit()
                SucessFlag = True
            Catch ex As Exception
                If oTrans IsNot Nothing Then oTrans.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            If SucessFlag Then
                msgOK("ยกเลิกรายการเรียบร้อย")
                clearData()
                clearGData()
                DataTable1.Clear()
                tbxGOBJECT_NO.Enabled = True
                getLastNo()
            End If
        Else
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' As soon as the check box gets focus, focus moves on to the object number box.
    ''' </summary>
    Private Sub ChkSecFlag_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSecFlag.Enter
        tbxGOBJECT_NO.Focus()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If TbxPcode.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim mySearchData As SqlDataAdapter
                Dim sqlComm = sqlconn.CreateCommand
                ' Only stuff rows in group code 1300 are returned; the left join keeps rows that
                ' have no matching product code, and their ACODE comes back null.
                sqlComm.CommandText = " SELECT ST.[OBJECT_NO], ST.[PCODE], ST.[OBJECT_NAME], ST.[OBJECT_SIZE], ST.[CURRENT_PRC], P.[ACODE], ST.GCODE, ST.REMARK " & _
                                       " FROM PS_PERSON_STUFF ST" & _
                                       " LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE " & _
                                        " WHERE ST.[PCODE] = @PCODE and ST.GCODE = '1300' "
                sqlComm.Parameters.AddWithValue("@PCODE", TbxPcode.Text.Trim)
                mySearchData = New SqlDataAdapter
                mySearchData.SelectCommand = sqlComm
                ' The table is cleared before filling, so results replace the previous search
                ' instead of adding to it; errors are shown with MsgBox.
                DataTable3.Clear()
                mySearchData.Fill(DataTable3)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Clears the search box and its result table without touching the database.
    ''' </summary>
    Private Sub btnClearPcode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPcode.Click
        TbxPcode.Text = ""
        DataTable3.Clear()
    End Sub
End Class
