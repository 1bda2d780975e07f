' Edits one PS_PSTOTAL row, a group code and twelve monthly amounts, keyed by year and vendor
' code. Load sets the connection string, clears the boxes and fills in the current year. Leaving
' the year, vendor or group-code box clears the form and reloads the row when both keys are
' present. Save and delete call stored procedures with the same key pair. Every database method
' shares the one connection, opening it at the start and closing it in Finally.
Imports System.Data.SqlClient

Public Class PSD04

    ''' <summary>
    ''' Shared by LoadDetail, SaveData, DeleteData and the vendor box. Open throws if the connection
    ''' is already open, so these methods must not run inside one another.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    '--------------------------------------------------------
    Private Sub ClearControl()
        '--- Master ----

        TbxGROUP_PCODE.Text = ""
        ' The year and vendor boxes are left alone, so the keys survive for the LoadDetail call
        ' that follows in the Leave handlers.
        TbxJAN_AMT.Text = ""
        TbxFEB_AMT.Text = ""
        TbxMAR_AMT.Text = ""
        TbxAPR_AMT.Text = ""
        TbxMAY_AMT.Text = ""
        TbxJUN_AMT.Text = ""
        TbxJUL_AMT.Text = ""
        TbxAUG_AMT.Text = ""
        TbxSEP_AMT.Text = ""
        TbxOCT_AMT.Text = ""
        TbxNOV_AMT.Text = ""
        TbxDEC_AMT.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    '--------------------------------------------------------
    Private Sub LoadDetail()
        Try
            ' The connection string must already be set, which PSD04_Load does first.
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand
            objcmd.CommandText = " select [YEAR], VCODE, GROUP_PCODE, JAN_AMT, FEB_AMT, MAR_AMT, APR_AMT, MAY_AMT, JUN_AMT " & _
                                  " 	, JUL_AMT, AUG_AMT, SEP_AMT, OCT_AMT, NOV_AMT, DEC_AMT, [USER_ID], UPDATE_DATE, UPDATE_TIME " & _
                                  " from PS_PSTOTAL " & _
                                  " where [YEAR] = @YEAR " & _
                                  "   and VCODE = @VCODE "
            ' The keys are trimmed, so a year typed as " 2020 " still matches the stored year
            ' 2020.
            objcmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim())
            objcmd.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim())

            Dim objRead As SqlDataReader
            objRead = objcmd.ExecuteReader

            ' Only the first matching row is read. With no match the boxes stay as ClearControl
            ' left them, so a blank form means no stored record for that key pair.
            If objRead.Read Then
                '---- Header -------
                TbxYEAR.Text = objRead("YEAR").ToString
                TbxVCODE.Text = objRead("VCODE").ToString

                '---- Detail -------
                TbxGROUP_PCODE.Text = objRead("GROUP_PCODE").ToString
                TbxJAN_AMT.Text = objRead("JAN_AMT").ToString
                TbxFEB_AMT.Text = objRead("FEB_AMT").ToString
                TbxMAR_AMT.Text = objRead("MAR_AMT").ToString
                TbxAPR_AMT.Text = objRead("APR_AMT").ToString
                TbxMAY_AMT.Text = objRead("MAY_AMT").ToString
                TbxJUN_AMT.Text = objRead("JUN_AMT").ToString
                TbxJUL_AMT.Text = objRead("JUL_AMT").ToString
                TbxAUG_AMT.Text = objRead("AUG_AMT").ToString
                TbxSEP_AMT.Text = objRead("SEP_AMT").ToString
                TbxOCT_AMT.Text = objRead("OCT_AMT").ToString
                TbxNOV_AMT.Text = objRead("NOV_AMT").ToString
                TbxDEC_AMT.Text = objRead("DEC_AMT").ToString
                '---- Footer -------
                tbxUSER_ID.Text = objRead("USER_ID").ToString
                tbxUPDATE_DATE.Text = objRead("UPDATE_DATE").ToString
            End If

        Catch ex As Exception
            ' Any failure, including a failed Open, only shows a message, and fields filled before
            ' the failure keep their values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    '---------------------------------------------------------------
    Private Function ValidateSave() As Boolean
        ' The untrimmed text is checked, so a box holding only spaces passes here although the
        ' Leave handlers treat it as empty.
        If TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก YEAR ก่อนสั่งบันทึก")
            TbxYEAR.Focus()
            Return False
        End If

        If TbxVCODE.Text = "" Then
            MsgBox("กรุณากรอก VCODE ก่อนสั่งบันทึก")
            TbxVCODE.Focus()
            Return False
        End If

        ' The year is checked before the vendor, so with both empty only the year message shows
        ' and focus goes to the year box.
        Return True

    End Function

    '-------------------------------------------------------
    Private Sub SaveData()
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand
            ' The key pair identifies the row, and each detail box is passed through
            ' generalModule.ParamText before binding.
            objcmd.CommandType = CommandType.StoredProcedure
            objcmd.CommandText = "[PSD04_SAVE]"
            objcmd.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text)
            objcmd.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text)
            objcmd.Parameters.AddWithValue("@p_GROUP_PCODE", generalModule.ParamText(TbxGROUP_PCODE.Text))
            objcmd.Parameters.AddWithValue("@p_JAN_AMT", generalModule.ParamText(TbxJAN_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_FEB_AMT", generalModule.ParamText(TbxFEB_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_MAR_AMT", generalModule.ParamText(TbxMAR_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_APR_AMT", generalModule.ParamText(TbxAPR_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_MAY_AMT", generalModule.ParamText(TbxMAY_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_JUN_AMT", generalModule.ParamText(TbxJUN_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_JUL_AMT", generalModule.ParamText(TbxJUL_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_AUG_AMT", generalModule.ParamText(TbxAUG_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_SEP_AMT", generalModule.ParamText(TbxSEP_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_OCT_AMT", generalModule.ParamText(TbxOCT_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_NOV_AMT", generalModule.ParamText(TbxNOV_AMT.Text))
            objcmd.Parameters.AddWithValue("@p_DEC_AMT", generalModule.ParamText(TbxDEC_AMT.Text))
            ' The user comes from Configuration.LoginUser, not from tbxUSER_ID, which only
            ' displays what LoadDetail read.
            objcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()
            ' Reached only when ExecuteNonQuery returns without throwing.
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    '-------------------------------------------------------
    Private Sub DeleteData()
        Try
            sqlconn.Open()
            Dim objcmd As SqlCommand = sqlconn.CreateCommand
            objcmd.CommandType = CommandType.StoredProcedure
            objcmd.CommandText = "[PSD04_DELETE]"
            objcmd.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text)
            objcmd.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text)
            ' Only the key pair and the user are sent, and the form's boxes are left as they are
            ' afterwards.
            objcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            objcmd.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    '-------------------------------------------------------
    Private Sub PSD04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Turns the mnuPSD04 item on mainMenu back on whenever this form closes.
        mainMenu.mnuPSD04.Enabled = True
    End Sub
    '-------------------------------------------------------
    Private Sub PSD04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before anything else, since ClearControl, InitControl and any later Leave reload
        ' depend on the connection.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        ClearControl()
        ' The vendor box gets the shared connection along with the column, display-column and
        ' table names.
        TbxVCODE.InitControl(sqlconn, "VCODE", "VCODE, VNAME", "PS_VENDER")

        ' Defaults the key year, so only a vendor is needed before the first reload.
        TbxYEAR.Text = Date.Now.Year.ToString

    End Sub
    '-------------------------------------------------------
    Private Sub TbxYEAR_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYEAR.Leave
        ' Leaving the year box needs just the year and vendor, and reloads the record even when
        ' the group code is empty.
        If TbxYEAR.Text.Trim <> "" And TbxVCODE.Text.Trim <> "" Then
            ' Clearing before the load means a key pair with no row shows empty boxes, not the
            ' previous record's amounts.
            Call ClearControl()
            Call LoadDetail()
        Else
            Call ClearControl()
        End If
    End Sub
    '-------------------------------------------------------
    Private Sub TbxVCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave
        ' Same rule as the year box. VB's And evaluates both sides, which is harmless here because
        ' both are plain text tests.
        If TbxYEAR.Text.Trim <> "" And TbxVCODE.Text.Trim <> "" Then
            Call ClearControl()
            Call LoadDetail()
        Else
            Call ClearControl()
        End If
    End Sub
    '-------------------------------------------------------
    Private Sub TbxGROUP_PCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGROUP_PCODE.Leave
        ' Leaving this box reloads from the database. A group code or amounts typed before leaving
        ' are replaced by the stored values, or cleared when no row exists.
        If TbxYEAR.Text.Trim <> "" And TbxVCODE.Text.Trim <> "" Then
            Call ClearControl()
            Call LoadDetail()
        Else
            Call ClearControl()
        End If
    End Sub
    '-------------------------------------------------------
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' Unlike ClearControl alone, this also resets the year to the current year and empties the
        ' vendor.
        Call ClearControl()
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxVCODE.Text = ""
    End Sub
End Class
