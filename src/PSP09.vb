' Backs a posting form with three input groups, where the post type chooses which groups are shown
' and which document numbers are proposed. Proposed PS and VAT numbers come from SQL Server max
' values for the current accounting month and year. The PS prefixes are built from TbxDATE read at
' offsets 0, 3 and 8, which fits a dd/mm/yyyy text. Each query method opens and closes the shared
' sqlconn itself, shows any error in a message box and falls back to a default. Detail amounts in
' DataTable1 are totalled with VAT into the summary boxes.
Imports System.Data.SqlClient

Partial Public Class PSP09
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest Val of ItemColName over rows not marked deleted, so items 1, 3, 2 give
    ''' 3. An empty table, or one whose values are all zero, negative or non-numeric, gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim DR As DataRow

        For Each DR In DT.Rows
            ' Reading a field of a deleted row through the default version throws
            ' DeletedRowInaccessibleException, so such rows must be skipped before indexing.
            If DR.RowState <> DataRowState.Deleted Then
                If MaxItem < Val(DR(ItemColName)) Then
                    MaxItem = Val(DR(ItemColName))
                End If
            End If
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Renumbers the surviving rows 1..n in table order and leaves deleted rows alone. For example,
    ''' rows numbered 1, 2 (deleted), 3 end up as 1, 2 (deleted), 2, which closes the gap.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        Dim ItemNo As Integer = 1

        For i = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = ItemNo
                ItemNo = ItemNo + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' SetPostType must run after both clear routines, because ClearControlG2G3 blanks TbxVAT_NO,
    ''' which SetPostType then refills for post types 1 and 2.
    ''' </summary>
    Private Sub ClearControl()

        ClearControlG1()

        TbxPS_NO_Del.Text = ""

        ClearControlG2G3()

        btnSAVE.Enabled = True
        SetPostType()

    End Sub
    ''' <summary>
    ''' Resets the group whose fields end in _Del: text boxes are blanked, flags unchecked, amounts
    ''' set to zero and the code combo set back to "11".
    ''' </summary>
    Private Sub ClearControlG1()


        TbxDO_NO_Del.Text = ""
        TbxVAT_REFNO_Del.Text = ""
        TbxINV_DATE_Del.Text = ""
        TbxVCODE_Del.Text = ""
        TbxVNAME_Del.Text = ""
        TbxVCREDIT_Del.Text = ""
        TbxDUE_DATE_Del.Text = ""
        ChkVAT_FLAG_Del.Checked = False
        TbxVAT_PCT_Del.Text = ""
        ChkREFUND_FLAG_Del.Checked = False
        TbxVAT_NO_Del.Text = ""
        ChkCASH_FLAG_Del.Checked = False
        CboPS_CODE_Del.Text = "11"
        ChkSERVICE_FLAG_Del.Checked = False
        TbxREM_Del.Text = ""

        TbxPS_AMT_Del.EditValue = 0.0
        TbxVAT_AMT_Del.EditValue = 0.0
        TbxTOTAL_AMT_Del.Text = ""

    End Sub
    ''' <summary>
    ''' Does the same reset for the fields shared by groups 2 and 3, plus the user and update-date
    ''' boxes.
    ''' </summary>
    Private Sub ClearControlG2G3()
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

        ' Clearing DataSet1 empties all of its tables, so any total computed afterwards starts
        ' from no detail rows.
        DataSet1.Clear()

    End Sub

    ''' <summary>
    ''' Index 0 shows only Group1, index 1 shows Groups 2 and 3, and index 2 shows all three. Any
    ''' other index leaves visibility and the number boxes unchanged.
    ''' </summary>
    Private Sub SetPostType()
        If RdoPOST_TYPE.SelectedIndex = 0 Then
            Group1.Visible = True
            Group2.Visible = False
            Group3.Visible = False
        ElseIf RdoPOST_TYPE.SelectedIndex = 1 Then
            Group1.Visible = False
            Group2.Visible = True
            Group3.Visible = True
        ElseIf RdoPOST_TYPE.SelectedIndex = 2 Then
            Group1.Visible = True
            Group2.Visible = True
            Group3.Visible = True
        End If

        ' In modes 0 and 1 both R_PS_NO and PS_NO get last+1, because only one entry is made.
        If RdoPOST_TYPE.SelectedIndex = 0 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            TbxLAST_NO.Text = GetLastUpdatePSNo()
            TbxR_PS_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxPS_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxR_VAT_NO.Text = GetNewVATNo()
        ElseIf RdoPOST_TYPE.SelectedIndex = 1 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            TbxLAST_NO.Text = GetLastUpdatePSNo()
            TbxR_PS_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxPS_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxVAT_NO.Text = GetNewVATNo()
        ElseIf RdoPOST_TYPE.SelectedIndex = 2 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            ' Mode 2 makes two entries, so R takes last+1 and PS takes last+2. For example, a max
            ' of Pyymm0007 gives R Pyymm0008 and PS Pyymm0009, and LAST_NO shows the +1 number the
            ' R entry will use.
            TbxLAST_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxR_PS_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxR_VAT_NO.Text = GetNewVATNo()
            TbxPS_NO.Text = GetLastUpdatePSNo_Plus(2)
            TbxVAT_NO.Text = GetNewVATNo_Plus(2)
        End If
    End Sub

    ''' <summary>
    ''' Refreshes the "last number" and VAT boxes following the same mode rules as SetPostType, but
    ''' never writes TbxR_PS_NO or TbxPS_NO, so PS numbers already in those boxes survive.
    ''' </summary>
    Private Sub UpdateLastNo()
        If RdoPOST_TYPE.SelectedIndex = 0 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            TbxLAST_NO.Text = GetLastUpdatePSNo()
            TbxR_VAT_NO.Text = GetNewVATNo()
        ElseIf RdoPOST_TYPE.SelectedIndex = 1 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            TbxLAST_NO.Text = GetLastUpdatePSNo()
            TbxVAT_NO.Text = GetNewVATNo()
        ElseIf RdoPOST_TYPE.SelectedIndex = 2 Then
            TbxR_LAST_NO.Text = GetLastUpdatePSNo()
            TbxLAST_NO_Del.Text = GetLastPSNo()
            TbxLAST_NO.Text = GetLastUpdatePSNo_Plus(1)
            TbxR_VAT_NO.Text = GetNewVATNo()
            TbxVAT_NO.Text = GetNewVATNo_Plus(2)
        End If
    End Sub
    ''' <summary>
    ''' Builds the RegEx masks from TbxDATE, so the date text must be at least 10 characters or
    ''' Substring throws. R and PS numbers take "P", then yy, then mm, then four digits.
    ''' </summary>
    Private Sub SetPSNoMask()
        TbxR_PS_NO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        TbxR_PS_NO.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        TbxR_PS_NO.Properties.Mask.EditMask = "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & "[0-9][0-9][0-9][0-9]"

        TbxPS_NO_Del.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        TbxPS_NO_Del.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        ' The delete-number mask is yy, then mm, then a day part, then three digits. The day part
        ' accepts 1–9 with an optional leading 0, 1 or 2, or 10, 20, 30 or 31. This matches the
        ' yymmdd000 fallback of GetLastPSNo.
        TbxPS_NO_Del.Properties.Mask.EditMask = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & "([012]?[1-9]|[123]0|31)[0-9][0-9][0-9]"

        TbxPS_NO.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        TbxPS_NO.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.Strong
        TbxPS_NO.Properties.Mask.EditMask = "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & "[0-9][0-9][0-9][0-9]"

    End Sub
    ''' <summary>
    ''' Returns the highest PS_NO in PS_PURCHASE for the selected ACTYPE and accounting period,
    ''' compared as the column's values under MAX.
    ''' </summary>
    Private Function GetLastPSNo() As String
        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim StrLastPSNo As String

        StrLastPSNo = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand

            SQLStr = "select max(PS_NO) MAX_PS_NO from PS_PURCHASE where ACTYPE = @ACTYPE and MONTH = @MONTH and YEAR = @YEAR"

            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MONTH", generalModule.ACC_MONTH)
            SQLCmd.Parameters.AddWithValue("@YEAR", generalModule.ACC_YEAR)
            ' If RdoACTYPE has no EditValue, the ToString call throws inside the Try, so the error
            ' is shown and the fallback number is used.
            SQLCmd.Parameters.AddWithValue("@ACTYPE", RdoACTYPE.EditValue.ToString)

            DR = SQLCmd.ExecuteReader

            If DR.Read = True Then
                StrLastPSNo = DR("MAX_PS_NO").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' MAX always returns one row, and it is NULL when nothing matches. DBNull.ToString gives
        ' "", so an empty period and a failed query both fall back to yymmdd followed by "000",
        ' taken from TbxDATE.
        If StrLastPSNo = "" Then
            StrLastPSNo = TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & TbxDATE.Text.Substring(0, 2) & "000"
        End If

        Return StrLastPSNo

    End Function
    ''' <summary>
    ''' Looks in PS_DEBIT_CREDIT at ACTYPE '5' rows whose PS_NO starts with "P" plus yy plus mm.
    ''' With none, it returns that prefix followed by "0000".
    ''' </summary>
    Private Function GetLastUpdatePSNo() As String
        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim StrLastPSNo As String

        StrLastPSNo = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand
            SQLStr = "select max(PS_NO) MAX_PS_NO from PS_DEBIT_CREDIT where ACTYPE = '5' and PS_NO like @MASK+'%'"
            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MASK", "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2))
            DR = SQLCmd.ExecuteReader

            If DR.Read = True Then
                StrLastPSNo = DR("MAX_PS_NO").ToString.Trim
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If StrLastPSNo = "" Then
            StrLastPSNo = "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & "0000"
        End If
        Return StrLastPSNo
    End Function
    ''' <summary>
    ''' Uses the same query as GetLastUpdatePSNo, then adds plus to the four digits after the
    ''' five-character prefix. For example, Pyymm0041 with plus 2 gives Pyymm0043.
    ''' </summary>
    Private Function GetLastUpdatePSNo_Plus(ByVal plus As Integer) As String
        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim StrLastPSNo As String

        StrLastPSNo = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand
            SQLStr = "select max(PS_NO) MAX_PS_NO from PS_DEBIT_CREDIT where ACTYPE = '5' and PS_NO like @MASK+'%'"

            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MASK", "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2))
            DR = SQLCmd.ExecuteReader

            If DR.Read = True Then
                If DR("MAX_PS_NO").ToString <> "" Then
                    ' The prefix is rebuilt from TbxDATE rather than copied from the stored value,
                    ' and a sum above 9999 formats to five digits.
                    StrLastPSNo = "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & (Val(DR("MAX_PS_NO").ToString.Substring(5, 4)) + plus).ToString("0000")
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' With no matching number, the sequence starts at plus itself, so the first entry of a
        ' month is 0001 and the second in mode 2 is 0002.
        If StrLastPSNo = "" Then
            StrLastPSNo = "P" & TbxDATE.Text.Substring(8, 2) & TbxDATE.Text.Substring(3, 2) & plus.ToString("0000")
        End If
        Return StrLastPSNo
    End Function

    ''' <summary>
    ''' Searches PS_PURCHASE over the whole accounting period, whatever the ACTYPE, and has no
    ''' fallback value, unlike the PS number functions.
    ''' </summary>
    Private Function GetNewVATNo() As String

        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim NewVATNo As String

        NewVATNo = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand

            SQLStr = "select max(VAT_NO) MAX_VAT_NO from PS_PURCHASE where [MONTH] = @MONTH and [YEAR] = @YEAR"

            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MONTH", generalModule.ACC_MONTH)
            SQLCmd.Parameters.AddWithValue("@YEAR", generalModule.ACC_YEAR)

            DR = SQLCmd.ExecuteReader

            If DR.Read = True AndAlso Not IsDBNull(DR("MAX_VAT_NO")) Then
                ' The first five characters are kept and the next four are incremented, e.g. a max
                ' ending "0041" gives "0042". With no VAT number in the period "" is returned.
                NewVATNo = DR("MAX_VAT_NO").ToString.Substring(0, 5) & (Val(DR("MAX_VAT_NO").ToString.Substring(5, 4)) + 1).ToString("0000")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return NewVATNo
    End Function

    ''' <summary>
    ''' Works like GetNewVATNo but adds plus. Mode 2 uses 2 here so that the second entry follows
    ''' the +1 number given to R_VAT_NO.
    ''' </summary>
    Private Function GetNewVATNo_Plus(ByVal plus As Integer) As String

        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim NewVATNo As String

        NewVATNo = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand

            SQLStr = "select max(VAT_NO) MAX_VAT_NO from PS_PURCHASE where [MONTH] = @MONTH and [YEAR] = @YEAR"

            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MONTH", generalModule.ACC_MONTH)
            SQLCmd.Parameters.AddWithValue("@YEAR", generalModule.ACC_YEAR)

            DR = SQLCmd.ExecuteReader

            If DR.Read = True AndAlso Not IsDBNull(DR("MAX_VAT_NO")) Then
                NewVATNo = DR("MAX_VAT_NO").ToString.Substring(0, 5) & (Val(DR("MAX_VAT_NO").ToString.Substring(5, 4)) + plus).ToString("0000")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return NewVATNo
    End Function
    ''' <summary>
    ''' Reads the PS_PAYTABLE row for the accounting period, with each due column converted by style
    ''' 103 into dd/mm/yyyy text.
    ''' </summary>
    Private Function GetDueDate(ByVal Credit As Integer) As String
        Dim DR As SqlDataReader
        Dim SQLCmd As SqlCommand
        Dim SQLStr As String
        Dim DueDate As String = ""

        Try
            sqlconn.Open()
            SQLCmd = sqlconn.CreateCommand

            SQLStr = " select PS_MONTH, PS_YEAR, convert(varchar(10),DUE30,103) DUE30, convert(varchar(10),DUE60,103) DUE60  " & _
                    vbTab & ", convert(varchar(10),DUE90,103) DUE90, convert(varchar(10),DUE120,103) DUE120, convert(varchar(10),DUE150,103) DUE150  from PS_PAYTABLE where PS_MONTH = @MONTH and PS_YEAR = @YEAR "

            SQLCmd.CommandText = SQLStr
            SQLCmd.Parameters.AddWithValue("@MONTH", generalModule.ACC_MONTH)
            SQLCmd.Parameters.AddWithValue("@YEAR", generalModule.ACC_YEAR)


            DR = SQLCmd.ExecuteReader

            If DR.Read = True Then
                ' Only credits of 30, 60, 90, 120 and 150 days pick a column. Any other credit, a
                ' missing row or an error returns "".
                Select Case Credit
                    Case 30
                        DueDate = DR("DUE30").ToString
                    Case 60
                        DueDate = DR("DUE60").ToString
                    Case 90
                        DueDate = DR("DUE90").ToString
                    Case 120
                        DueDate = DR("DUE120").ToString
                    Case 150
                        DueDate = DR("DUE150").ToString
                End Select
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return DueDate
    End Function

    ''' <summary>
    ''' Sums FAMT over the non-deleted rows of DataTable1, computes VAT from the form's rate when
    ''' the VAT flag is checked, and writes all three figures to the summary boxes. For example,
    ''' amounts of 100 and 250 at a rate of 7 give 350, 24.5 and 374.5.
    ''' </summary>
    Private Sub SummaryTotalAmt()
        Dim PS_AMT As Decimal
        Dim VAT_AMT As Decimal
        Dim TOTAL_AMT As Decimal
        Dim DR As DataRow

        PS_AMT = 0
        VAT_AMT = 0
        TOTAL_AMT = 0

        For Each DR In DataTable1.Rows

            If DR.RowState <> DataRowState.Deleted Then
                PS_AMT = PS_AMT + Val(DR("FAMT").ToString)
            End If

        Next

        ' A row being typed into the grid's new-item row is not yet in DataTable1.Rows, so its
        ' FAMT is added separately so the totals update while editing.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.NewItemRowHandle AndAlso GridView1.GetDataRow(GridView1.FocusedRowHandle) IsNot Nothing Then
            PS_AMT = PS_AMT + Val(GridView1.GetDataRow(GridView1.FocusedRowHandle).Item("FAMT").ToString)
        End If

        ' A blank or non-numeric rate makes Val return 0, so no VAT is added.
        VAT_AMT = IIf(ChkVAT_FLAG.Checked = True, PS_AMT * Val(TbxVAT_PCT.Text.Trim) / 100, 0)

        TOTAL_AMT = PS_AMT + VAT_AMT

        TbxPS_AMT.EditValue = PS_AMT
        TbxVAT_AMT.EditValue = VAT_AMT
        TbxTOTAL_AMT.EditValue = TOTAL_AMT


    End Sub


End Class
