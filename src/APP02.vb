' Lets a user pick a vendor whose payment record for the configured pay date already exists, shows
' that record with its bank account, and saves a changed bank code and amounts through a stored
' procedure. Load reads the pay date first, then fills the vendor and bank lists from it. Choosing
' a vendor fills the fields, choosing a bank fills the account number, and Save validates before
' calling SaveData. Every step shares one connection field, opening it and closing it in a Finally
' so the next step can open it again.
Imports System.Data.SqlClient

Public Class APP02

    ''' <summary>
    ''' One connection is shared by every query on the form, so at most one can be open at a time;
    ''' each block must close it before another block opens it.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString())

    ''' <summary>
    ''' Resets the record fields and sets the amounts to 0, so validation passes as 0 + 0 = 0; the
    ''' vendor and date boxes are left as they are.
    ''' </summary>
    Private Sub ClearControl()
        TbxPAY_NO.Text = ""
        TbxPAY_DATE.Text = ""
        TbxVABV.Text = ""
        CboBANK_CODE.Text = ""
        TbxBANK_AC.Text = ""
        TbxPAY_AMT.EditValue = 0
        TbxTAX_AMT.EditValue = 0
        TbxTOTAL_AMT.EditValue = 0
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Function ValidateSave() As Boolean
        If CboVCODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก ผู้ขาย ก่อนสั่งบันทึก")
            CboVCODE.Focus()
            Return False
        End If
        If CboBANK_CODE.Text.Trim = "" Then
            MsgBox("กรุณากรอก จ่าย Bank ก่อนสั่งบันทึก")
            CboBANK_CODE.Focus()
            Return False
        End If
        ' Amounts are compared as decimals after Val, so pay 1000 plus tax 70 passes only when the
        ' total is 1070, and text that Val cannot read counts as 0.
        If CDec(Val(TbxPAY_AMT.EditValue.ToString)) + CDec(Val(TbxTAX_AMT.EditValue.ToString)) <> CDec(Val(TbxTOTAL_AMT.EditValue.ToString)) Then
            MsgBox("จำนวนเงินในบิลไม่ตรงกับที่จ่าย")
            TbxTAX_AMT.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub SaveData()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure

            sqlcmd.CommandText = "[APP02_SAVE]"

            ' The pay number comes from the record loaded by vendor selection; if nothing was
            ' loaded it is sent empty.
            sqlcmd.Parameters.AddWithValue("@p_PS_NO", TbxPAY_NO.Text.Trim)
            ' The selected bank code is sent in the DO_NO parameter, matching the column the
            ' vendor query reads back as BANK_CODE.
            sqlcmd.Parameters.AddWithValue("@p_DO_NO", CboBANK_CODE.Text.Trim)

            ' Amounts are passed as their text form, not as numbers.
            sqlcmd.Parameters.AddWithValue("@p_PS_AMT", TbxPAY_AMT.EditValue.ToString)
            sqlcmd.Parameters.AddWithValue("@p_VAT_AMT", TbxTAX_AMT.EditValue.ToString)

            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub APP02_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's entry on the main menu once the form is gone.
        mainMenu.mnuAPP02.Enabled = True
    End Sub

    Private Sub APP02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The pay date must be read before the vendor query below, because that query is built
            ' from TbxDate; if no row exists TbxDate stays as it was.
            sqlcmd.CommandText = "select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE'"

            Dim rd As SqlDataReader = sqlcmd.ExecuteReader()
            If rd.Read Then
                TbxDate.Text = rd.Item("VALUE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ClearControl()

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            ' Pay numbers start with P followed by the two-digit year, month and day of @DATE. STR
            ' pads a month of 3 to " 3", and REPLACE turns that into "03", so every part has two
            ' digits. The LIKE keeps records of type 8 for that day.
            sqlcmd.CommandText = " select PS_NO, VCODE " & _
                " from PS_PURCHASE " & _
                " where ACTYPE = '8'  " & _
                "  and PS_NO like 'P' + SUBSTRING(STR(YEAR(@DATE),4),3,2) + REPLACE(STR(MONTH(@DATE),2),' ','0') + REPLACE(STR(DAY(@DATE),2),' ','0') + '%' " & _
                " order by VCODE "
            sqlcmd.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxDate.Text.Trim))

            Dim rd As SqlDataReader = sqlcmd.ExecuteReader()
            While rd.Read
                ' Only vendor codes go into the list, sorted by vendor code; duplicates are not
                ' removed.
                CboVCODE.Properties.Items.Add(rd.Item("VCODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " select PS_BANK_CODE, BANK_AC from PS_BANK order by PS_BANK_CODE "

            Dim rd As SqlDataReader = sqlcmd.ExecuteReader()
            While rd.Read
                ' Bank codes are listed in code order; the account numbers are looked up later,
                ' one at a time, when a bank is chosen.
                CboBANK_CODE.Properties.Items.Add(rd.Item("PS_BANK_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub CboVCODE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboVCODE.SelectedIndexChanged
        ' Old values are cleared first, so if no record matches the fields stay empty or zero.
        ClearControl()
        If CboVCODE.Text = "" Then
        Else
            Dim BANK_CODE As String = ""
            Try
                sqlconn.Open()

                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                ' The pay number is the date prefix followed by the vendor code, so it matches at
                ' most the one record for that vendor and day. Because of the joins, a record
                ' whose bank or vendor row is missing is not found.
                sqlcmd.CommandText = " select PS_NO, P.VCODE, V.VABV, convert(varchar(10),PAY_DATE,103) PAY_DATE" & _
                ", DO_NO BANK_CODE, B.BANK_AC  " & vbTab & _
                ", PS_AMT, VAT_AMT, PS_AMT+VAT_AMT TOTAL_AMT" & _
                ", P.USER_ID, P.UPDATE_DATE " & _
                " from PS_PURCHASE P, PS_BANK B, PS_VENDER V " & _
                " where P.DO_NO = B.PS_BANK_CODE and P.VCODE = V.VCODE " & _
                "   and ACTYPE = '8' " & _
                "   and PS_NO = 'P' + SUBSTRING(STR(YEAR(@DATE),4),3,2) + REPLACE(STR(MONTH(@DATE),2),' ','0') + REPLACE(STR(DAY(@DATE),2),' ','0') + @VCODE "
                sqlcmd.Parameters.AddWithValue("@DATE", ThDate2DBDate(TbxDate.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@VCODE", CboVCODE.Text.Trim)

                Dim rd As SqlDataReader = sqlcmd.ExecuteReader()
                If rd.Read Then
                    TbxPAY_NO.Text = rd.Item("PS_NO").ToString
                    TbxPAY_DATE.Text = rd.Item("PAY_DATE").ToString
                    TbxVABV.Text = rd.Item("VABV").ToString
                    TbxPAY_AMT.EditValue = rd.Item("PS_AMT")
                    TbxTAX_AMT.EditValue = rd.Item("VAT_AMT")
                    TbxTOTAL_AMT.EditValue = rd.Item("TOTAL_AMT")
                    tbxUSER_ID.Text = rd.Item("USER_ID").ToString
                    tbxUPDATE_DATE.Text = rd.Item("UPDATE_DATE").ToString
                    BANK_CODE = rd.Item("BANK_CODE").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The bank code is held in a local and assigned only after the Finally has closed the
            ' shared connection; if no record was read it is set to empty.
            CboBANK_CODE.EditValue = BANK_CODE

        End If

    End Sub

    Private Sub CboBANK_CODE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboBANK_CODE.SelectedIndexChanged
        ' The account is cleared first, so an unknown or empty bank code leaves it blank.
        TbxBANK_AC.Text = ""
        If CboBANK_CODE.Text.Trim = "" Then
        Else
            Try
                sqlconn.Open()

                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                sqlcmd.CommandText = "select PS_BANK_CODE, BANK_AC from PS_BANK where PS_BANK_CODE = @PS_BANK_CODE"
                sqlcmd.Parameters.AddWithValue("@PS_BANK_CODE", CboBANK_CODE.Text.Trim)

                Dim rd As SqlDataReader = sqlcmd.ExecuteReader()
                If rd.Read Then
                    TbxBANK_AC.Text = rd.Item("BANK_AC").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = True Then
            SaveData()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' Only the vendor text is cleared here; this method does not touch the other fields.
        CboVCODE.Text = ""
    End Sub

End Class
