' Loads, saves and deletes one debit-ledger row for a year and vendor code on this form. Data
' moves between the database and the form's editors: the beginning balance plus four amounts for
' each month. LoadDetail reads the row through a parameterized join with the vendor table, and
' whether it finds one sets the save button to UPDATE or ADD. SaveData and DeleteData pass the
' same two keys and the login user to stored procedures. Each database method opens the shared
' sqlconn, shows any exception in a message box and closes the connection in Finally, so each call
' leaves it closed.
Imports System.Data.SqlClient
Imports System.Globalization

Partial Public Class APD04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first row from the reader is used. The comma join with the WHERE on VCODE acts as
    ''' an inner join, so a ledger row whose vendor code has no PS_VENDER row counts as a miss, just
    ''' like a year and vendor with no ledger row at all.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " select [YEAR], D.VCODE, V.VNAME, BOY_BAL  " & _
            "	, JAN_BAMT, JAN_CAMT, JAN_PAMT, JAN_BAL, FEB_BAMT, FEB_CAMT, FEB_PAMT, FEB_BAL  " & _
            "	, MAR_BAMT, MAR_CAMT, MAR_PAMT, MAR_BAL, APR_BAMT, APR_CAMT, APR_PAMT, APR_BAL  " & _
            "	, MAY_BAMT, MAY_CAMT, MAY_PAMT, MAY_BAL, JUN_BAMT, JUN_CAMT, JUN_PAMT, JUN_BAL  " & _
            "	, JUL_BAMT, JUL_CAMT, JUL_PAMT, JUL_BAL, AUG_BAMT, AUG_CAMT, AUG_PAMT, AUG_BAL  " & _
            "	, SEP_BAMT, SEP_CAMT, SEP_PAMT, SEP_BAL, OCT_BAMT, OCT_CAMT, OCT_PAMT, OCT_BAL  " & _
            "	, NOV_BAMT, NOV_CAMT, NOV_PAMT, NOV_BAL, DEC_BAMT, DEC_CAMT, DEC_PAMT, DEC_BAL  " & _
            "	, D.[USER_ID], D.UPDATE_DATE, D.UPDATE_TIME " & _
            " from PS_DEBIT_LEDGER D, PS_VENDER V " & _
            " where D.VCODE = V.VCODE   " & _
            " and D.[YEAR] = @YEAR   " & _
            " and D.VCODE = @VCODE "
            ' Keys are trimmed before matching, so a year typed as " 2024 " finds the row stored
            ' under "2024"; SaveData and DeleteData send the untrimmed text instead.
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            ' On a hit the key boxes are rewritten with the stored values, so the text shown
            ' afterwards is exactly what the database holds rather than what was typed.
            If dr.Read Then
                TbxYEAR.Text = dr("YEAR").ToString
                TbxVCODE.Text = dr("VCODE").ToString
                TbxVNAME.Text = dr("VNAME").ToString

                TbxBOY_BAL.EditValue = dr("BOY_BAL")

                ' Each month fills four editors in the same order as the SELECT list, 48 in all,
                ' plus BOY_BAL above, giving 49 amount editors that SaveData later sends back.
                TbxJAN_BAMT.EditValue = dr("JAN_BAMT")
                TbxJAN_CAMT.EditValue = dr("JAN_CAMT")
                TbxJAN_PAMT.EditValue = dr("JAN_PAMT")
                TbxJAN_BAL.EditValue = dr("JAN_BAL")

                TbxFEB_BAMT.EditValue = dr("FEB_BAMT")
                TbxFEB_CAMT.EditValue = dr("FEB_CAMT")
                TbxFEB_PAMT.EditValue = dr("FEB_PAMT")
                TbxFEB_BAL.EditValue = dr("FEB_BAL")

                TbxMAR_BAMT.EditValue = dr("MAR_BAMT")
                TbxMAR_CAMT.EditValue = dr("MAR_CAMT")
                TbxMAR_PAMT.EditValue = dr("MAR_PAMT")
                TbxMAR_BAL.EditValue = dr("MAR_BAL")

                TbxAPR_BAMT.EditValue = dr("APR_BAMT")
                TbxAPR_CAMT.EditValue = dr("APR_CAMT")
                TbxAPR_PAMT.EditValue = dr("APR_PAMT")
                TbxAPR_BAL.EditValue = dr("APR_BAL")

                TbxMAY_BAMT.EditValue = dr("MAY_BAMT")
                TbxMAY_CAMT.EditValue = dr("MAY_CAMT")
                TbxMAY_PAMT.EditValue = dr("MAY_PAMT")
                TbxMAY_BAL.EditValue = dr("MAY_BAL")

                TbxJUN_BAMT.EditValue = dr("JUN_BAMT")
                TbxJUN_CAMT.EditValue = dr("JUN_CAMT")
                TbxJUN_PAMT.EditValue = dr("JUN_PAMT")
                TbxJUN_BAL.EditValue = dr("JUN_BAL")

                TbxJUL_BAMT.EditValue = dr("JUL_BAMT")
                TbxJUL_CAMT.EditValue = dr("JUL_CAMT")
                TbxJUL_PAMT.EditValue = dr("JUL_PAMT")
                TbxJUL_BAL.EditValue = dr("JUL_BAL")

                TbxAUG_BAMT.EditValue = dr("AUG_BAMT")
                TbxAUG_CAMT.EditValue = dr("AUG_CAMT")
                TbxAUG_PAMT.EditValue = dr("AUG_PAMT")
                TbxAUG_BAL.EditValue = dr("AUG_BAL")

                TbxSEP_BAMT.EditValue = dr("SEP_BAMT")
                TbxSEP_CAMT.EditValue = dr("SEP_CAMT")
                TbxSEP_PAMT.EditValue = dr("SEP_PAMT")
                TbxSEP_BAL.EditValue = dr("SEP_BAL")

                TbxOCT_BAMT.EditValue = dr("OCT_BAMT")
                TbxOCT_CAMT.EditValue = dr("OCT_CAMT")
                TbxOCT_PAMT.EditValue = dr("OCT_PAMT")
                TbxOCT_BAL.EditValue = dr("OCT_BAL")

                TbxNOV_BAMT.EditValue = dr("NOV_BAMT")
                TbxNOV_CAMT.EditValue = dr("NOV_CAMT")
                TbxNOV_PAMT.EditValue = dr("NOV_PAMT")
                TbxNOV_BAL.EditValue = dr("NOV_BAL")

                TbxDEC_BAMT.EditValue = dr("DEC_BAMT")
                TbxDEC_CAMT.EditValue = dr("DEC_CAMT")
                TbxDEC_PAMT.EditValue = dr("DEC_PAMT")
                TbxDEC_BAL.EditValue = dr("DEC_BAL")

                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString

                ' The button caption records the mode, UPDATE here and ADD on a miss; Cancel is
                ' shown only while an existing row is on screen.
                btnSAVE.Text = "UPDATE"
                btnCANCEL.Visible = True
            Else
                ' On a miss the amounts are cleared; the two keys and the vendor's name stay, so a
                ' new row starts empty instead of taking the amounts last shown.
                Dim sVNAME As String = TbxVNAME.Text
                ClearControl()
                TbxVNAME.Text = sVNAME
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False

            End If

        Catch ex As Exception
            ' A failure while opening the connection or running the query happens before any
            ' editor is assigned, so the editors keep what they held before the call.
            MsgBox(ex.Message)
        Finally
            ' Finally runs on success and failure alike, so the shared connection is closed again
            ' before the next method opens it.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True unless a key box is empty; on the first empty one it shows a prompt, moves
    ''' focus there and returns False, so the year is checked before the vendor code. Each Return
    ''' False overrides the True assigned to the function name at the start.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ValidateSave = True
        If TbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก [ปี] ก่อนบันทึกข้อมูล")
            TbxYEAR.Focus()
            Return False
        End If
        If TbxVCODE.Text = "" Then
            MsgBox("กรุณากรอก [รหัสเจ้าหนี้] ก่อนบันทึกข้อมูล")
            TbxVCODE.Focus()
            Return False
        End If

    End Function

    ''' <summary>
    ''' Sends both keys, the 49 amounts and LoginUser to APD04_SAVE in a single call; this method
    ''' does the same thing in ADD and UPDATE mode. The success message appears only if
    ''' ExecuteNonQuery returns without an exception.
    ''' </summary>
    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[APD04_SAVE]"
            sqlcmd.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text)
            sqlcmd.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text)

            ' Each amount is passed through ParamText on the text of the editor's EditValue. If an
            ' EditValue is Nothing, ToString throws; the Catch below then reports it and the
            ' procedure is never executed.
            sqlcmd.Parameters.AddWithValue("@p_BOY_BAL", ParamText(TbxBOY_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JAN_BAMT", ParamText(TbxJAN_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JAN_CAMT", ParamText(TbxJAN_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JAN_PAMT", ParamText(TbxJAN_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JAN_BAL", ParamText(TbxJAN_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_FEB_BAMT", ParamText(TbxFEB_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_FEB_CAMT", ParamText(TbxFEB_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_FEB_PAMT", ParamText(TbxFEB_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_FEB_BAL", ParamText(TbxFEB_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAR_BAMT", ParamText(TbxMAR_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAR_CAMT", ParamText(TbxMAR_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAR_PAMT", ParamText(TbxMAR_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAR_BAL", ParamText(TbxMAR_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_APR_BAMT", ParamText(TbxAPR_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_APR_CAMT", ParamText(TbxAPR_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_APR_PAMT", ParamText(TbxAPR_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_APR_BAL", ParamText(TbxAPR_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAY_BAMT", ParamText(TbxMAY_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAY_CAMT", ParamText(TbxMAY_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAY_PAMT", ParamText(TbxMAY_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_MAY_BAL", ParamText(TbxMAY_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUN_BAMT", ParamText(TbxJUN_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUN_CAMT", ParamText(TbxJUN_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUN_PAMT", ParamText(TbxJUN_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUN_BAL", ParamText(TbxJUN_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUL_BAMT", ParamText(TbxJUL_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUL_CAMT", ParamText(TbxJUL_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUL_PAMT", ParamText(TbxJUL_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_JUL_BAL", ParamText(TbxJUL_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_AUG_BAMT", ParamText(TbxAUG_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_AUG_CAMT", ParamText(TbxAUG_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_AUG_PAMT", ParamText(TbxAUG_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_AUG_BAL", ParamText(TbxAUG_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_SEP_BAMT", ParamText(TbxSEP_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_SEP_CAMT", ParamText(TbxSEP_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_SEP_PAMT", ParamText(TbxSEP_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_SEP_BAL", ParamText(TbxSEP_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_OCT_BAMT", ParamText(TbxOCT_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_OCT_CAMT", ParamText(TbxOCT_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_OCT_PAMT", ParamText(TbxOCT_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_OCT_BAL", ParamText(TbxOCT_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_NOV_BAMT", ParamText(TbxNOV_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_NOV_CAMT", ParamText(TbxNOV_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_NOV_PAMT", ParamText(TbxNOV_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_NOV_BAL", ParamText(TbxNOV_BAL.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_DEC_BAMT", ParamText(TbxDEC_BAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_DEC_CAMT", ParamText(TbxDEC_CAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_DEC_PAMT", ParamText(TbxDEC_PAMT.EditValue.ToString))
            sqlcmd.Parameters.AddWithValue("@p_DEC_BAL", ParamText(TbxDEC_BAL.EditValue.ToString))

            ' The login user is sent with every save, and DeleteData sends it the same way.
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            ' Any error from the procedure, such as a rejected value, appears only as its message
            ' text; the form's mode and editors are left unchanged.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes by the same year and vendor keys that SaveData uses, again with the login user. The
    ''' form is neither reloaded nor cleared afterwards, so the deleted amounts and the UPDATE
    ''' caption stay on screen.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            ' The procedure is named in brackets and run as CommandType.StoredProcedure, so only
            ' the three parameters below reach the server with it.
            sqlcmd.CommandText = "[APD04_DELETE]"
            sqlcmd.Parameters.AddWithValue("@p_YEAR", TbxYEAR.Text)
            sqlcmd.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text)

            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("ลบข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub APD04_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's menu entry in the main menu once the form has closed.
        mainMenu.mnuAPD04.Enabled = True
    End Sub

    Private Sub APD04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
        ' The current year is set after ClearControl and formatted with a fixed en-US culture, so
        ' the default key text does not depend on the machine's culture settings.
        TbxYEAR.Text = Date.Now.Year.ToString(New CultureInfo("en-US"))

        ' The mini report viewer is given a new APDR04_Report instance each time the form loads.
        ReportViewerMini1.InitReport(New APDR04_Report)
    End Sub

    Private Sub TbxYEAR_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxYEAR.Leave
        ' Both keys must be non-blank after trimming; if either is blank, nothing is loaded. VB's
        ' And evaluates both sides, which only costs a second text test here. summary runs after
        ' LoadDetail, so it sees the amounts just loaded or cleared.
        If TbxYEAR.Text.Trim <> "" And TbxVCODE.Text.Trim <> "" Then
            LoadDetail()
            summary()
        End If
    End Sub
End Class
