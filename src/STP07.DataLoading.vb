' Loads and shapes the data this form works with. An employee or subcontractor code is looked up
' first. The form then fills its open-withdrawal grid and its return-history grid and shows the
' latest return number. InitControl hands the code box the lookup queries it needs, and
' ClearAll/ClearTable reset the screen. LoadData uses the shared sqlconn, closing it in Finally
' before LoadWithdraw and LoadHistory run, so those adapters can open it themselves. Small helpers
' convert images to and from byte arrays and number item rows in a DataTable.
Imports System.Data.SqlClient

Partial Public Class STP07
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a database byte column back into an Image. The parameter is untyped, so Length and the
    ''' MemoryStream constructor are late-bound and only work when a Byte() is passed.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream) As Image

        ' A NULL picture column arrives as DBNull.Value, and the caller gets Nothing rather than
        ' an exception.
        If DataStream Is DBNull.Value Then Return Nothing

        ' Setup a MemoryStream with bytes filled from LINQ query
        Dim ms As New System.IO.MemoryStream(DataStream, 0, DataStream.Length())

        ' Use the static FromStream method
        Dim IMG As Image = Image.FromStream(ms)

        Return IMG
    End Function

    ''' <summary>
    ''' Encodes an image as PNG bytes for storage, the reverse of ImageFromStream.
    ''' </summary>
    Private Function ImageToStream(ByVal InputImage As Image) As Byte()

        Dim TempStream As New System.IO.MemoryStream

        ' With no image, the stream stays empty and an empty Byte() is returned instead of
        ' Nothing.
        If InputImage IsNot Nothing Then
            InputImage.Save(TempStream, Imaging.ImageFormat.Png)
        End If

        Return TempStream.ToArray()

    End Function

    ''' <summary>
    ''' Returns the largest numeric value in ItemColName over rows that are not marked Deleted, or 0
    ''' when there are none. Val reads the leading number of the cell text, so values "3", "12" and
    ''' "7" give 12.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Max As Integer = 0
        For Each DR As DataRow In DT.Rows
            ' Deleted rows must be skipped because reading their current values throws.
            If DR.RowState <> DataRowState.Deleted AndAlso Max < Val(DR(ItemColName)) Then
                Max = Val(DR(ItemColName))
            End If
        Next
        Return Max
    End Function

    ''' <summary>
    ''' Renumbers ItemColName as 1, 2, 3… in row order, skipping Deleted rows. This closes gaps
    ''' after removals: rows numbered 1, 2 (deleted), 3 become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim CountValue As Integer = 1
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState = DataRowState.Deleted Then Continue For
            DT.Rows(i)(ItemColName) = CountValue
            CountValue += 1
        Next
    End Sub

    Private Sub InitControl()

        ' The date mask allows a two-digit day and fixes the month and year to the accounting
        ' period. With ACC_MONTH = 3 the month part is always "03". The day pattern accepts 01–29
        ' (except 10 and 20 via the first branch), 10, 20, 30 and 31, but not 00.
        TbxDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")

        ' Each of these queries unions active rows (CANCEL_FLAG IS NULL) from employees and
        ' subcontractors, so both kinds of code can be browsed and searched together. The _@KEY
        ' token sits inside quoted SQL text, so it is not an SqlCommand parameter.
        Dim SQLGetKeyItemList As String = " SELECT PCODE,PNAME FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " WHERE PCODE LIKE '_@KEY' + '%' " _
        & " ORDER BY PCODE "
        Dim SQLGetKeyItemRowCount As String = " SELECT COUNT(*) ITEM_COUNT FROM  " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " WHERE PCODE LIKE '_@KEY' + '%' "
        Dim SQLGetTopItemCode As String = " SELECT TOP 1 PCODE FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " ORDER BY PCODE ASC "

        Dim SQLGetNextItemCode As String = " SELECT TOP 1 PCODE FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " WHERE PCODE  > '_@KEY' ORDER BY PCODE ASC "

        Dim SQLGetPrevItemCode As String = " SELECT TOP 1 PCODE FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " WHERE PCODE  < '_@KEY' ORDER BY PCODE DESC "

        Dim SQLGetLastItemCode As String = " SELECT TOP 1 PCODE FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL " _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " ORDER BY PCODE DESC "

        Dim SQLSearchCode As String = " SELECT TOP 1 PCODE FROM " _
        & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP WHERE EMP.CANCEL_FLAG IS NULL" _
        & " UNION ALL " _
        & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC WHERE SC.CANCEL_FLAG IS NULL) A " _
        & " WHERE PCODE = '_@KEY' "

        ' The queries are passed in this order: list, count, first, next, last, previous, exact
        ' search. Last is passed before previous, unlike the order in which they are declared
        ' above.
        TbxEmpCode.InitControlCustom(sqlconn, "PCODE", "", SQLGetKeyItemList _
        , SQLGetKeyItemRowCount _
        , SQLGetTopItemCode _
        , SQLGetNextItemCode _
        , SQLGetLastItemCode _
        , SQLGetPrevItemCode _
        , SQLSearchCode)

    End Sub

    ''' <summary>
    ''' Resets only the per-item entry fields and disables the item actions until an item is chosen
    ''' again. The real date defaults to the current date.
    ''' </summary>
    Private Sub ClearTable()
        GTbxISSUE_NO.Text = ""
        GTbxPCODE.Text = ""
        GTbxOBJECT_NAME.Text = ""
        GTbxOBJECT_SIZE.Text = ""
        GTbxPRC.EditValue = 0
        GTbxACODE.Text = ""
        GTbxSERIAL_NO.Text = ""
        GTbxREMARK.Text = ""
        GTbxREALDATE.Text = THDateNow()
        GTbxREFNO.Text = ""
        PicOBJECT.Image = Nothing
        ChkSEC_FLAG.Checked = False
        ChkLOSS_FLAG.Checked = False
        ChkDAMAGE_FLAG.Checked = False

        BtnWithdraw.Enabled = False
        BtnReturn.Enabled = False
        BtnCancelWithdraw.Enabled = False
        BtnEdit.Enabled = False
    End Sub

    ''' <summary>
    ''' Resets the employee header, empties every table in DataSet1, then clears the item fields.
    ''' </summary>
    Private Sub ClearAll()
        TbxEmpName.Text = ""
        TbxGCode.Text = ""
        TbxGName.Text = ""
        PicEMP.Image = Nothing
        TbxUSER_ID.Text = ""
        TbxUPDATE_DATE.Text = ""
        DataSet1.Clear()
        GTbxOBJECT_NO.Text = ""

        ClearTable()

    End Sub

    ''' <summary>
    ''' Looks up the code in the code box among employees (joined to their department) and
    ''' subcontractors. It accepts only the first row, rejects cancelled codes, and then loads the
    ''' grids and the last return number.
    ''' </summary>
    Private Sub LoadData()
        Dim IsFound As Boolean = False
        Try

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select E.PCODE, E.PNAME, D.GCODE, D.GNAME, E.CANCEL_FLAG " _
            & " from PS_EMPLOYEE E, PS_DEPARTMENT D " _
            & " where E.GCODE = D.GCODE  " _
            & "  and E.PCODE = @PCODE " _
            & " union all " _
            & " select PCODE, PNAME, GCODE, GNAME, CANCEL_FLAG " _
            & " from PS_SUBCONTRACT " _
            & " where PCODE = @PCODE "

            sqlcomm.Parameters.AddWithValue("@PCODE", TbxEmpCode.Text.Trim)
            Dim rd As SqlDataReader = sqlcomm.ExecuteReader
            ' A code in both tables yields two rows, and only the employee/department row, which
            ' comes first in the union, is used here.
            If rd.Read Then

                ' A CANCEL_FLAG of "*" marks the code as cancelled. Exit Sub inside Try still runs
                ' Finally, so the connection is closed.
                If rd("CANCEL_FLAG").ToString = "*" Then
                    MessageBox.Show("รหัสผู้เบิกนี้ถูกยกเลิกแล้ว")
                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    Exit Sub
                End If

                TbxEmpCode.Text = rd("PCODE").ToString
                TbxEmpName.Text = rd("PNAME").ToString
                TbxGCode.Text = rd("GCODE").ToString
                TbxGName.Text = rd("GNAME").ToString

                IsFound = True

            Else
                TbxEmpCode.Focus()
                TbxEmpCode.Text = ""
                msgErr("ไม่พบรหัสผู้เบิกที่ระบุ")
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' IsFound stays False when an exception is caught, as well as on the early exits, so the
        ' grids are never loaded for a failed lookup.
        If Not IsFound Then Exit Sub

        LoadWithdraw()
        LoadHistory()

        GTbxLastReturnNo.Text = GetLastReturnNoEmp(TbxEmpCode.Text.Trim)

        GTbxOBJECT_NO.Focus()

    End Sub

    ''' <summary>
    ''' Returns the highest RETURN_NO among this person's returned, damaged or lost records. It
    ''' returns "" when there are none or the query fails. The value comes from SQL ordering on the
    ''' column, not from a numeric maximum.
    ''' </summary>
    Private Function GetLastReturnNoEmp(ByVal EmpCode As String) As String
        Dim Result As String = ""
        Try

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "select top 1 RETURN_NO" _
            & " from PS_WITHDRAW_TRACKING" _
            & " where (STATUS = 'RETURN' or STATUS = 'DAMAGE' or STATUS = 'LOSS')" _
            & " and EMP_CODE = @EMP_CODE" _
            & " order by RETURN_NO desc"

            sqlcomm.Parameters.AddWithValue("@EMP_CODE", EmpCode)
            Dim rd As SqlDataReader = sqlcomm.ExecuteReader
            If rd.Read Then

                Result = rd("RETURN_NO").ToString

            Else
                Result = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Return Result
    End Function

    ''' <summary>
    ''' One statement reads two scalar subqueries, so exactly one row comes back. A subquery with no
    ''' match yields NULL, which ToString shows as an empty text box.
    ''' </summary>
    Private Sub LoadLastNo()
        Try

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select (select top 1 REFNO from PS_WITHDRAW_TRACKING where STATUS = 'WITHDRAW' order by REFNO desc) LAST_REFNO " _
            & " 	, (select top 1 RETURN_NO from PS_WITHDRAW_TRACKING where (STATUS = 'RETURN' or STATUS = 'DAMAGE' or STATUS = 'LOSS') order by RETURN_NO desc) LAST_RETURN_NO "

            Dim rd As SqlDataReader = sqlcomm.ExecuteReader
            If rd.Read Then

                TbxLastRefNo.Text = rd("LAST_REFNO").ToString
                TbxLastReturnNo.Text = rd("LAST_RETURN_NO").ToString

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataTable1 with this person's items still in WITHDRAW status, newest year and
    ''' reference first. Fill opens and closes the closed connection itself.
    ''' </summary>
    Private Sub LoadWithdraw()
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand

            DA.SelectCommand.CommandText = " select WT.EMP_CODE, WT.REFNO, WT.[YEAR], convert(varchar(10),WT.WITHDRAW_DATE,103) WITHDRAW_DATE " _
                & " 	, PS.PCODE, PS.OBJECT_NO, PS.ISSUE_NO, WT.ISSUE_ACODE, PS.SEC_FLAG " _
                & " 	, PS.[OBJECT_NAME], PS.OBJECT_SIZE, PS.CURRENT_PRC, PS.SERIAL_NO, PS.REMARK, convert(varchar(10),W.REALDATE,103) REALDATE  " _
                & "  from PS_WITHDRAW_TRACKING WT LEFT JOIN PS_PERSON_STUFF PS ON WT.OBJECT_NO = PS.OBJECT_NO " _
                & "  LEFT JOIN PS_PRODUCT_CODE P ON WT.PCODE = P.PCODE  " _
                & "  LEFT JOIN PS_WITHDRAW W ON WT.REFNO = W.REFNO AND WT.[YEAR] = W.[YEAR]  " _
                & " where WT.STATUS = 'WITHDRAW'  " _
                & "  and WT.EMP_CODE = @EMP_CODE " _
                & " order by WT.[YEAR] desc, WT.REFNO desc "

            DA.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpCode.Text.Trim)

            ' The grid's Tag reads "FILLING" only while rows are loading. Finally clears it again
            ' even if Fill throws.
            GridControl1.Tag = "FILLING"
            DataTable1.Clear()
            DA.Fill(DataTable1)
            GridControl1.Tag = Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            GridControl1.Tag = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataTable2 with closed records for this person: every status except WITHDRAW and
    ''' CANCEL. RETURN, DAMAGE and LOSS are mapped to display text, and any other status shows as
    ''' NULL.
    ''' </summary>
    Private Sub LoadHistory()
        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand

            DA.SelectCommand.CommandText = " select WT.EMP_CODE, WT.REFNO, WT.[YEAR] " _
                & " 	, CASE WHEN WT.STATUS = 'RETURN' THEN 'ส่งคืนแล้ว' WHEN WT.STATUS = 'DAMAGE' THEN 'เสียหาย' WHEN WT.STATUS = 'LOSS' THEN 'สูญหาย' END STATUS " _
                & " 	, convert(varchar(10),WT.WITHDRAW_DATE,103) WITHDRAW_DATE, convert(varchar(10),WT.RETURN_DATE,103) RETURN_DATE " _
                & " 	, WT.PCODE, WT.OBJECT_NO, WT.ISSUE_NO, WT.ISSUE_ACODE, WT.SEC_FLAG, WT.CURRENT_PRC " _
                & " 	, PS.[OBJECT_NAME], PS.OBJECT_SIZE, PS.SERIAL_NO, PS.REMARK, WT.RETURN_NO, convert(varchar(10),W.REALDATE,103) REALDATE " _
                & " from PS_WITHDRAW_TRACKING WT LEFT JOIN PS_WITHDRAW W ON WT.REFNO = W.REFNO AND WT.[YEAR] = W.[YEAR] " _
                & " 	LEFT JOIN PS_PERSON_STUFF PS ON W.OBJECT_NO = PS.OBJECT_NO " _
                & " where WT.STATUS not in ('WITHDRAW','CANCEL')  " _
                & "  and WT.EMP_CODE = @EMP_CODE " _
                & " order by WT.[YEAR] desc, WT.REFNO desc "

            DA.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpCode.Text.Trim)

            ' Same FILLING marker around the fill as in LoadWithdraw, cleared in Finally.
            GridControl2.Tag = "FILLING"
            DataTable2.Clear()
            DA.Fill(DataTable2)
            GridControl2.Tag = Nothing

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            GridControl2.Tag = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Finds the open withdrawal of the given object number for the person in the code box. It
    ''' returns the first matching row from a private DataTable, or Nothing when there is no match
    ''' or an error occurs.
    ''' </summary>
    Private Function GetWithDrawItem(ByVal ObjectNo As String) As DataRow

        Dim Result As DataRow = Nothing

        Try
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand

            DA.SelectCommand.CommandText = " select WT.EMP_CODE, WT.REFNO, WT.[YEAR], convert(varchar(10),WT.WITHDRAW_DATE,103) WITHDRAW_DATE " _
                & " 	, W.PCODE, W.OBJECT_NO, W.ISSUE_NO, W.ISSUE_ACODE, W.SEC_FLAG " _
                & " 	, PS.[OBJECT_NAME], PS.OBJECT_SIZE, PS.CURRENT_PRC, PS.SERIAL_NO, PS.REMARK, convert(varchar(10),W.REALDATE,103) REALDATE " _
                & " from PS_WITHDRAW_TRACKING WT LEFT JOIN PS_WITHDRAW W ON WT.REFNO = W.REFNO AND WT.[YEAR] = W.[YEAR] " _
                & " 	LEFT JOIN PS_PERSON_STUFF PS ON W.OBJECT_NO = PS.OBJECT_NO " _
                & " 	LEFT JOIN PS_PRODUCT_CODE P ON W.PCODE = P.PCODE " _
                & " where WT.STATUS = 'WITHDRAW'  " _
                & "  and WT.EMP_CODE = @EMP_CODE  " _
                & "  and W.OBJECT_NO = @OBJECT_NO "

            DA.SelectCommand.Parameters.AddWithValue("@EMP_CODE", TbxEmpCode.Text.Trim)
            DA.SelectCommand.Parameters.AddWithValue("@OBJECT_NO", ObjectNo)

            Dim DT As New DataTable
            DA.Fill(DT)

            ' An empty result leaves Result as Nothing, so callers must check before reading
            ' columns.
            If DT.Rows.Count > 0 Then
                Result = DT.Rows(0)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return Result

    End Function

End Class
