Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports System.Windows.Forms
Public Class APP07

    ''' <summary>
    ''' One connection is shared by every handler, and each one opens it and closes it in Finally,
    ''' because Open on a connection that is already open throws.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(Configuration.GetAccSqlConnString)
    ''' <summary>
    ''' Resets every detail field except the cheque number, so callers that start a new entry also
    ''' blank TbxCHEQUE_NO themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxPAY_DATE.Text = ""
        TbxCHEQUE_DATE.Text = ""
        TbxVCODE.Text = ""
        TbxVNAME.Text = ""
        TbxAMOUNT.Text = ""
        CboType.Text = ""
        CboBank.Text = ""
        ' Cancel is enabled only after LoadDetail finds a row.
        btnCANCEL.Enabled = False
    End Sub
    ''' <summary>
    ''' Looks up the cheque whose number is in TbxCHEQUE_NO and fills the form from the first
    ''' matching row. It does not clear fields first, so when nothing matches the boxes keep
    ''' whatever they held before. Callers clear first where that matters.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            sqlconn.Open()

            Dim cmm As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns the dates into dd/mm/yyyy text, the same form the date boxes' masks
            ' accept.
            cmm.CommandText = _
                " select CHEQUE_NO, convert(varchar(10),PAY_DATE,103) PAY_DATE, convert(varchar(10),CHEQUE_DATE,103) CHEQUE_DATE  " _
                & vbTab & ", VCODE, VNAME, AMOUNT, CHEQUE_TYPE, BANK_CODE " _
                & " from PS_CHEQUE " _
                & " where CHEQUE_NO = @CHEQUE_NO "
            ' The number is trimmed, so "  123 " is looked up as "123"; a row found then writes
            ' the stored number back into the box.
            cmm.Parameters.AddWithValue("@CHEQUE_NO", TbxCHEQUE_NO.Text.Trim)

            Dim reader As SqlDataReader = cmm.ExecuteReader()

            ' Only one row is read, and the reader is not closed here; closing the connection in
            ' Finally ends it before the next handler opens the connection again.
            If reader.Read Then
                TbxCHEQUE_NO.Text = reader("CHEQUE_NO").ToString
                TbxPAY_DATE.Text = reader("PAY_DATE").ToString
                TbxCHEQUE_DATE.Text = reader("CHEQUE_DATE").ToString
                TbxVCODE.Text = reader("VCODE").ToString
                TbxVNAME.Text = reader("VNAME").ToString
                ' Val reads up to the first non-numeric character, so an empty or null amount
                ' shows as 0.
                TbxAMOUNT.EditValue = Val(reader("AMOUNT").ToString)
                CboType.Text = reader("CHEQUE_TYPE").ToString
                CboBank.Text = reader("BANK_CODE").ToString
                btnCANCEL.Enabled = True
            End If

        Catch ex As Exception
            ' Errors are only shown, so on failure the form keeps its current values and Cancel
            ' keeps its state.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Turns mainMenu.mnuAPP07 back on once this form has closed, so it can be chosen again.
    ''' </summary>
    Private Sub APP07_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuAPP07.Enabled = True
    End Sub

    ''' <summary>
    ''' Fields are reset before the bank list is filled, so Cancel starts disabled. Bank codes are
    ''' appended in code order and become the choices in CboBank.
    ''' </summary>
    Private Sub APP07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()

        Try
            sqlconn.Open()

            Dim cmm As SqlCommand = sqlconn.CreateCommand
            cmm.CommandText = "select PS_BANK_CODE from PS_BANK order by PS_BANK_CODE"
            Dim reader As SqlDataReader = cmm.ExecuteReader()
            While reader.Read
                CboBank.Properties.Items.Add(reader("PS_BANK_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the vendor name from the vendor code each time the code box loses focus.
    ''' </summary>
    Private Sub TbxVCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave
        ' Cleared first so an unknown or cancelled vendor code never keeps the previous name.
        TbxVNAME.Text = ""
        ' An empty code skips the lookup, so the user can always leave the box by clearing it.
        If TbxVCODE.Text.Trim <> "" Then

            Try
                sqlconn.Open()

                Dim cmm As SqlCommand = sqlconn.CreateCommand
                ' Vendors with any CANCEL_FLAG value are treated as not found.
                cmm.CommandText = "select VCODE, VNAME from PS_VENDER where CANCEL_FLAG is null and VCODE = @VCODE"
                cmm.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)
                Dim reader As SqlDataReader = cmm.ExecuteReader()
                If reader.Read Then
                    TbxVNAME.Text = reader("VNAME").ToString
                Else
                    MsgBox("ไม่พบรหัสผู้ขายนี้")
                    ' Focus goes back to the code box, so the user cannot move on until the code
                    ' matches a vendor or is cleared.
                    TbxVCODE.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Leaving the cheque number box is what loads an existing cheque into the form.
    ''' </summary>
    Private Sub TbxCHEQUE_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCHEQUE_NO.Leave
        ' Fields are cleared before the lookup, so a cheque number with no row leaves nothing from
        ' the last cheque and Cancel stays disabled.
        Call ClearControl()
        If TbxCHEQUE_NO.Text.Trim <> "" Then
            Call LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Checks the required fields, stores the cheque through APP07_SAVE, and then reloads it.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' The checks run in form order and stop at the first empty field, which gets the message
        ' and the focus. Pay date, vendor name and bank may be left empty.
        If TbxCHEQUE_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก [หมายเลขใน Cheque] ก่อนบันทึกข้อมูล")
            TbxCHEQUE_NO.Focus()
            Exit Sub
        End If
        If TbxCHEQUE_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [วันที่ใน Cheque] ก่อนบันทึกข้อมูล")
            TbxCHEQUE_DATE.Focus()
            Exit Sub
        End If
        If TbxVCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก [รหัสผู้ขาย] ก่อนบันทึกข้อมูล")
            TbxVCODE.Focus()
            Exit Sub
        End If
        If TbxAMOUNT.Text.Trim = "" Then
            MsgBox("กรุณากรอก [จำนวนเงิน] ก่อนบันทึกข้อมูล")
            TbxAMOUNT.Focus()
            Exit Sub
        End If
        If CboType.Text.Trim = "" Then
            MsgBox("กรุณากรอก [ประเภทของ Cheque] ก่อนบันทึกข้อมูล")
            CboType.Focus()
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim cmm As SqlCommand = sqlconn.CreateCommand
            ' The cheque of that number is replaced when it exists, else added.
            cmm.CommandType = CommandType.StoredProcedure
            cmm.CommandText = "[APP07_SAVE]"
            cmm.Parameters.AddWithValue("@p_CHEQUE_NO", TbxCHEQUE_NO.Text.Trim)
            ' The date boxes hold dd/mm/yyyy text, so both dates go through ThDate2DBDate before
            ' they are passed on.
            cmm.Parameters.AddWithValue("@p_PAY_DATE", ThDate2DBDate(TbxPAY_DATE.Text.Trim))
            cmm.Parameters.AddWithValue("@p_CHEQUE_DATE", ThDate2DBDate(TbxCHEQUE_DATE.Text.Trim))
            cmm.Parameters.AddWithValue("@p_VCODE", TbxVCODE.Text.Trim)
            cmm.Parameters.AddWithValue("@p_VNAME", TbxVNAME.Text.Trim)
            ' The amount is passed as trimmed text, so turning it into a number is left to the
            ' procedure.
            cmm.Parameters.AddWithValue("@p_AMOUNT", TbxAMOUNT.Text.Trim)
            cmm.Parameters.AddWithValue("@p_CHEQUE_TYPE", CboType.Text.Trim)
            cmm.Parameters.AddWithValue("@p_BANK_CODE", CboBank.Text.Trim)
            cmm.ExecuteNonQuery()
            msgOK("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Reloaded so that Cancel is offered for the cheque just stored.
        LoadDetail()
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Deletes only when msgQA returns Yes. Any other answer leaves the record and the form as
        ' they are.
        If msgQA("ต้องการลบ Cheque หมายเลข " & TbxCHEQUE_NO.Text.Trim & " หรือไม่ ?") = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()

                Dim cmm As SqlCommand = sqlconn.CreateCommand
                cmm.CommandType = CommandType.StoredProcedure
                cmm.CommandText = "[APP07_DELETE]"
                cmm.Parameters.AddWithValue("@p_CHEQUE_NO", TbxCHEQUE_NO.Text.Trim)
                cmm.ExecuteNonQuery()
                msgOK("ลบข้อมูลเรียบร้อยแล้ว")
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' The form is cleared even when the delete failed, so after an error the user must
            ' enter the number again to check the row.
            ClearControl()
            TbxCHEQUE_NO.Text = ""
            TbxCHEQUE_NO.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same reset as after a delete, but no database call is made.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxCHEQUE_NO.Text = ""
        TbxCHEQUE_NO.Focus()
    End Sub


End Class
