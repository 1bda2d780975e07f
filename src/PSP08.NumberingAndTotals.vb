' Helper routines of the PSP08 form number item rows, total table columns, produce purchase and
' VAT document numbers, look up due dates and reset the entry controls. The lookups share the
' form's sqlconn, and each one opens and closes it within its own call, so they cannot be called
' while that connection is already open. Purchase numbers start with characters 8-9, 3-4 and 0-1
' of TbxDATE, which gives a yymmdd prefix for dd/mm/yyyy text. A three-digit suffix follows, and
' its range depends on RdoACTYPE. SummaryTotalAmt turns the grid's FAMT values into the amount,
' VAT and total boxes.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors

Partial Public Class PSP08
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest value in the column among rows not marked deleted, or 0 when the table
    ''' is empty. Deleted rows are skipped because reading their current values throws. Val turns
    ''' blank or non-numeric cells into 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Max As Integer = 0
        For Each dr As DataRow In DT.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If Max < Val(dr(ItemColName)) Then
                    Max = Val(dr(ItemColName))
                End If
            End If
        Next
        Return Max
    End Function

    ''' <summary>
    ''' Renumbers the item column 1, 2, 3 in table order and skips deleted rows, so gaps close. For
    ''' example, items 1, 2 (deleted) and 3 become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim cnt As Integer = 1
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = cnt
                cnt += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sums the column over rows that are not deleted, reading each value as text through Val, so
    ''' blank or non-numeric cells add 0.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        Dim totAmt As Decimal = 0

        For Each ad As DataRow In Dt.Rows
            If ad.RowState <> DataRowState.Deleted Then
                totAmt += Val(ad(ColumnName).ToString)
            End If
        Next

        Return totAmt
    End Function

    ''' <summary>
    ''' Resets the header fields for a new entry. PS_CODE goes back to "11", the amount boxes go to
    ''' zero, and DataSet1.Clear also empties the item rows.
    ''' </summary>
    Private Sub ClearControl()
        TbxDO_NO.Text = ""
        TbxVAT_REFNO.Text = ""
        TbxINV_DATE.Text = ""

        TbxVCODE.Text = ""
        TbxVNAME.Text = ""
        TbxVCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        ChkVAT_FLAG.Checked = False
        TbxVAT_PCT.Text = ""
        ChkREFUND_FLAG.Checked = False
        TbxVAT_NO.Text = ""
        ChkCASH_FLAG.Checked = False
        CboPS_CODE.Text = "11"
        ChkSERVICE_FLAG.Checked = False
        TbxREM.Text = ""
        TbxVNAME2.Text = ""
        TbxPS_AMT.EditValue = 0.0
        TbxVAT_AMT.EditValue = 0.0
        TbxTOTAL_AMT.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
        DataSet1.Clear()
        btnCANCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' The mask allows the date prefix, then 9, then [0-4] or [5-9], then any digit. Account type
    ''' index 0 therefore gets 900-949 and the other type gets 950-999. Substring throws if TbxDATE
    ''' holds fewer than 10 characters.
    ''' </summary>
    Private Sub SetPSNoMask()
        TbxPS_NO.Properties.Mask.MaskType = Mask.MaskType.RegEx
        TbxPS_NO.Properties.Mask.AutoComplete = Mask.AutoCompleteType.Strong
        TbxPS_NO.Properties.Mask.EditMask = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2)
        If RdoACTYPE.SelectedIndex = 0 Then
            TbxPS_NO.Properties.Mask.EditMask = TbxPS_NO.Properties.Mask.EditMask & "9[0-4][0-9]"
        Else
            TbxPS_NO.Properties.Mask.EditMask = TbxPS_NO.Properties.Mask.EditMask & "9[5-9][0-9]"
        End If
    End Sub

    Private Function GetLastPSNo() As String
        Dim ResultNo As String = ""
        Try
            sqlconn.Open()
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            ' Get last PS No to display
            sql.CommandText = "select max(PS_NO) MAX_PS_NO from PS_PURCHASE where PS_DATE = @DATE and ACTYPE = @ACTYPE"
            sql.Parameters.AddWithValue("@DATE", DateFunction.ThDate2DBDate(TbxDATE.Text.Trim))
            sql.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)
            Dim sdr As SqlDataReader
            sdr = sql.ExecuteReader()
            If sdr.Read Then
                ResultNo = sdr("MAX_PS_NO").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' With no purchase yet for this date and account type, or after a failed query, the result
        ' is the base 900 or 950. That is one below the first number GetNewPSNo hands out.
        If ResultNo = "" Then
            If RdoACTYPE.SelectedIndex = 0 Then
                ResultNo = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2) & "900"
            Else
                ResultNo = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2) & "950"
            End If
        End If

        Return ResultNo

    End Function

    Private Function GetNewPSNo() As String
        Dim ResultNo As String = ""
        Dim ResultNo2 As String = ""
        Try
            sqlconn.Open()
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            ' Get last PS No to display
            sql.CommandText = "select max(PS_NO) MAX_PS_NO from PS_PURCHASE where PS_DATE = @DATE and ACTYPE = @ACTYPE"
            sql.Parameters.AddWithValue("@DATE", DateFunction.ThDate2DBDate(TbxDATE.Text.Trim))
            sql.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)
            Dim sdr As SqlDataReader
            sdr = sql.ExecuteReader()
            If sdr.Read Then
                ResultNo = sdr("MAX_PS_NO").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' An empty ResultNo, whether from no rows or a caught exception, starts the day's series
        ' at 901 or 951.
        If ResultNo = "" Then
            If RdoACTYPE.SelectedIndex = 0 Then
                ResultNo2 = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2) & "901"
            Else
                ResultNo2 = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2) & "951"
            End If
        Else
            ' Keeps the first seven characters and adds one to the last two. For example,
            ' "670315923" splits into "6703159" and "23" and becomes "670315924".
            ResultNo2 = ResultNo.Substring(0, 7) & (Val(ResultNo.Substring(7, 2)) + 1).ToString("00")
        End If

        Return ResultNo2
    End Function

    ''' <summary>
    ''' Builds the next VAT number for ACC_MONTH and ACC_YEAR. It keeps the first five characters of
    ''' the current maximum and adds one to the four digits after them. For example, "670300041"
    ''' becomes "670300042".
    ''' </summary>
    Private Function GetNewVATNo() As String
        Dim ResultNo As String = ""
        Try
            sqlconn.Open()
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            sql.CommandText = "select max(VAT_NO) MAX_VAT_NO from PS_PURCHASE where [MONTH] = @MONTH and [YEAR] = @YEAR"
            sql.Parameters.AddWithValue("@MONTH", ACC_MONTH)
            sql.Parameters.AddWithValue("@YEAR", ACC_YEAR)
            Dim sdr As SqlDataReader
            sdr = sql.ExecuteReader()
            ' Returns an empty string when the month has no VAT number yet or the query fails, so
            ' callers must handle "".
            If sdr.Read AndAlso Not IsDBNull(sdr("MAX_VAT_NO")) Then
                ResultNo = sdr("MAX_VAT_NO").ToString.Substring(0, 5) & (Val(sdr("MAX_VAT_NO").ToString.Substring(5, 4)) + 1).ToString("0000")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return ResultNo

    End Function

    ''' <summary>
    ''' Reads the PS_PAYTABLE row for ACC_MONTH and ACC_YEAR. Convert style 103 returns each due
    ''' date as dd/mm/yyyy text.
    ''' </summary>
    Private Function GetDueDate(ByVal Credit As Integer) As String
        Dim ResultDueDate As String = ""
        Try
            sqlconn.Open()
            Dim sql As SqlCommand
            sql = sqlconn.CreateCommand
            sql.CommandText = " select PS_MONTH, PS_YEAR, convert(varchar(10),DUE30,103) DUE30, convert(varchar(10),DUE60,103) DUE60 " & _
                              " " & vbTab & ", convert(varchar(10),DUE90,103) DUE90, convert(varchar(10),DUE120,103) DUE120, convert(varchar(10),DUE150,103) DUE150 " & _
                              " from PS_PAYTABLE where PS_MONTH = @MONTH and PS_YEAR = @YEAR "
            sql.Parameters.AddWithValue("@MONTH", ACC_MONTH)
            sql.Parameters.AddWithValue("@YEAR", ACC_YEAR)
            Dim sdr As SqlDataReader
            sdr = sql.ExecuteReader()
            If sdr.Read Then
                ' Only credit terms of 30, 60, 90, 120 and 150 match a column. Any other value, or
                ' a missing row, leaves the result empty.
                Select Case Credit
                    Case 30
                        ResultDueDate = sdr("DUE30").ToString
                    Case 60
                        ResultDueDate = sdr("DUE60").ToString
                    Case 90
                        ResultDueDate = sdr("DUE90").ToString
                    Case 120
                        ResultDueDate = sdr("DUE120").ToString
                    Case 150
                        ResultDueDate = sdr("DUE150").ToString
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return ResultDueDate
    End Function

    Private Sub SummaryTotalAmt()
        Dim PsAmt As Decimal = 0
        Dim VatAmt As Decimal = 0
        Dim TotalAmt As Decimal = 0

        For Each dr As DataRow In DataTable1.Rows
            If dr.RowState <> DataRowState.Deleted Then
                PsAmt += Val(dr("FAMT").ToString)
            End If
        Next
        ' The new-item row being edited is not yet in DataTable1, so while it has focus its FAMT
        ' is added separately to keep the totals current during typing.
        If GridView1.FocusedRowHandle = GridControl.NewItemRowHandle Then
            If GridView1.GetDataRow(GridView1.FocusedRowHandle) IsNot Nothing Then
                PsAmt += Val(GridView1.GetDataRow(GridView1.FocusedRowHandle)("FAMT").ToString)
            End If
        End If
        ' VAT applies only when ChkVAT_FLAG is checked. For example, an amount of 1000 at a
        ' VAT_PCT of 7 gives 70 VAT and a total of 1070.
        VatAmt = IIf(ChkVAT_FLAG.Checked, PsAmt * Val(TbxVAT_PCT.Text.Trim) / 100, 0)
        TotalAmt = PsAmt + VatAmt
        TbxPS_AMT.EditValue = PsAmt
        TbxVAT_AMT.EditValue = VatAmt
        TbxTOTAL_AMT.EditValue = TotalAmt
    End Sub

End Class
