' Supports the purchase-entry form. It renumbers rows in a DataTable and builds the input mask for
' document numbers. It reads the latest document and VAT numbers from PS_PURCHASE, checks the G/L
' lock for the entered date, and resets the form's controls. Every date read here is expected as
' dd/MM/yyyy, so Substring(8,2), Substring(3,2) and Substring(0,2) give yy, MM and dd. Each
' database helper opens the shared sqlconn and closes it in Finally, so they must not run while
' that connection is already open.
Imports DevExpress.XtraEditors.Mask

Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest numeric value in the column among non-deleted rows. Deleted rows are
    ''' skipped because reading their values throws. The result is 0 for an empty table or when all
    ''' rows are deleted, and Val turns non-numeric text into 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        'Find Max Item
        Dim iMaxItemNo As Integer = 0
        Dim dr As DataRow
        For Each dr In DT.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If iMaxItemNo < Val(dr(ItemColName)) Then
                    iMaxItemNo = Val(dr(ItemColName))
                End If
            End If
        Next
        Return iMaxItemNo
    End Function

    ''' <summary>
    ''' Renumbers non-deleted rows from 1 in table order, closing gaps left by deletions. For
    ''' example, items 1, 2 (deleted) and 3 become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim iItem As Integer = 1
        For idx As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(idx).RowState <> DataRowState.Deleted Then
                DT.Rows(idx)(ItemColName) = iItem
                iItem += 1
            End If
        Next

    End Sub

    Private Sub SetPSNoMask()

        TbxPS_NO.popupTextbox.Properties.Mask.MaskType = MaskType.RegEx
        If TbxPS_DATE.Text <> "" Then
            ' For branch B and date 15/03/2024 the mask is B240315 followed by exactly three
            ' digits, which matches the prefix that getLastestNo searches on.
            TbxPS_NO.popupTextbox.Properties.Mask.EditMask = Configuration.getBranch & TbxPS_DATE.Text.Substring(8, 2) & TbxPS_DATE.Text.Substring(3, 2) & TbxPS_DATE.Text.Substring(0, 2) & "[0-9]{3}"
        End If
    End Sub
    Private Sub ClearControl()
        ' The day pattern accepts 01-29, 10, 20, 30 and 31, but never 00. Month and year are fixed
        ' to ACC_MONTH and ACC_YEAR, so only dates in that accounting period can be typed.
        TbxPS_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxLastNo.Text = ""
        TbxDO_NO.Text = ""
        TbxVAT_REFNO.Text = ""
        TbxINV_DATE.Text = ""
        TbxVCode.Text = ""
        TbxVName.Text = ""
        TbxVCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        TbxBLDate.Text = ""

        ChkVAT_FLAG.Checked = False
        TbxVAT_PCT.EditValue = Nothing

        ChkREFUND_FLAG.Checked = False
        TbxVAT_NO.Text = ""

        ChkCASH_FLAG.Checked = False
        TbxPS_CODE.Text = ""
        TbxPS_NAME.Text = ""

        ChkSERVICE_FLAG.Checked = False
        TbxREM.Text = ""
        TbxVName2.Text = ""
        TbxPS_AMT.EditValue = 0.0
        TbxVAT_AMT.EditValue = 0.0
        TbxTOTAL_AMT.EditValue = 0.0

        TbxSpecialDiscount.EditValue = 0.0
        TbxDISCOUNT_BF_VAT.EditValue = 0.0
        TbxStampNo.Text = ""

        DataSet1.Clear()
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        btnSAVE.Enabled = True
        btnCANCEL.Enabled = True

    End Sub
    ''' <summary>
    ''' Returns True, after showing a message, only when the PS_LOCKDATE row for the first four
    ''' characters of the converted date has SYS05 equal to "*". It returns False when no row exists
    ''' or when the query throws.
    ''' </summary>
    Private Function IsGLLock_Lockdate() As Boolean
        IsGLLock_Lockdate = False
        Try
            sqlconn.Open()
            Dim cmd As Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandText = " SELECT SYS05  FROM [PS_LOCKDATE]  WHERE LOCKDATE = @P_LOCKDATE "
            cmd.Parameters.AddWithValue("@P_LOCKDATE", ThDate2DBDate(TbxPS_DATE.Text).Substring(0, 4))
            Dim dr As Data.SqlClient.SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read Then
                If dr.Item("SYS05").ToString = "*" Then
                    msgErr("วันที่นี้ได้โอนเข้า G/L แล้ว")
                    IsGLLock_Lockdate = True
                Else
                    IsGLLock_Lockdate = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Shows the highest PS_NO of ACTYPE "0" for the entered day's prefix, or blank when there is
    ''' none. It does nothing while the date box is empty.
    ''' </summary>
    Private Sub getLastestNo()
        If TbxPS_DATE.Text.Trim = "" Then Exit Sub
        Dim tmpBranch As String
        tmpBranch = Configuration.getBranch
        Dim psNO As String = tmpBranch & TbxPS_DATE.Text.Trim.Substring(8, 2) & TbxPS_DATE.Text.Trim.Substring(3, 2) & TbxPS_DATE.Text.Trim.Substring(0, 2) & "%"

        Try
            sqlconn.Open()
            Dim cmd As Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandText = " SELECT TOP 1 [PS_NO] FROM PS_PURCHASE WHERE [ACTYPE] = @ACTYPE AND PS_NO LIKE @PS_NO  ORDER BY [PS_NO] DESC "
            cmd.Parameters.AddWithValue("@ACTYPE", "0")
            cmd.Parameters.AddWithValue("@PS_NO", psNO)
            Dim dr As Data.SqlClient.SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read() Then
                TbxLastNo.Text = dr("PS_NO").ToString
            Else
                TbxLastNo.Text = ""
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Function getNewVatNo() As String
        Dim tmpBranch As String
        tmpBranch = Configuration.getBranch
        ' The prefix has no day part, so the search covers every purchase in the month.
        Dim psNO As String = tmpBranch & TbxPS_DATE.Text.Trim.Substring(8, 2) & TbxPS_DATE.Text.Trim.Substring(3, 2) & "%"
        Dim itmpVatno As Integer = 0
        Dim LastestNo As String = ""
        Dim strNewVatNo As String = ""
        Try
            sqlconn.Open()
            Dim cmd As Data.SqlClient.SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandText = "SELECT TOP 1 [VAT_NO] FROM PS_PURCHASE WHERE [ACTYPE] = @ACTYPE AND PS_NO LIKE @PS_NO ORDER BY [VAT_NO] DESC"
            cmd.Parameters.AddWithValue("@ACTYPE", "0")
            cmd.Parameters.AddWithValue("@PS_NO", psNO)
            Dim dr As Data.SqlClient.SqlDataReader
            dr = cmd.ExecuteReader()
            If dr.Read Then
                LastestNo = dr("VAT_NO").ToString
            Else
                LastestNo = ""
            End If
            dr.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Gives sequence 0001 when the month has no VAT number yet, and also when the query
        ' failed, since LastestNo then stays empty.
        If LastestNo = "" Then
            strNewVatNo = tmpBranch & TbxPS_DATE.Text.Trim.Substring(8, 2) & TbxPS_DATE.Text.Trim.Substring(3, 2) & "/0001"
        Else
            ' Takes the text after the first "/" and adds 1. For example, B2403/0007 becomes 8 and
            ' then B2403/0008. The padding that survives comes from ToString("0000") on the next
            ' line.
            itmpVatno = (Val(LastestNo.Split("/")(1)) + 1).ToString.PadLeft(4, "0")
            strNewVatNo = (tmpBranch & TbxPS_DATE.Text.Trim.Substring(8, 2) & TbxPS_DATE.Text.Trim.Substring(3, 2) & "/") & itmpVatno.ToString("0000")
        End If

        Return strNewVatNo
    End Function

End Class
