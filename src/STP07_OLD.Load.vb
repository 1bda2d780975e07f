' Loads and shows one existing type-4 withdrawal record from PS_WITHDRAW, limited to the
' accounting month and year held in ACC_MONTH and ACC_YEAR. On load the form connects the employee
' and group lookup boxes to the shared sqlconn, puts a date from the accounting period in the date
' box and shows the highest reference number already used on that day. Leaving the date box checks
' the date against the accounting period and refreshes that number. Leaving the reference box
' clears the form, checks the document type, then fills the header and one item's fields from the
' first joined row. Each query opens sqlconn itself and closes it in its Finally block, so query
' calls cannot be nested.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid
Imports DevExpress.Data
Imports System.ComponentModel

Partial Public Class STP07_OLD
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Returns the largest numeric value in the item column, or 0 for an empty table. Deleted rows
    ''' are skipped because their values cannot be read. Val turns text such as "3" into 3, so items
    ''' 1, 3 and 2 give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        'Data ที่ส่งมาต้องไม่เป็น Datatable ที่ Update แล้ว
        Dim Max As Integer = 0
        Dim Dr As DataRow
        For Each Dr In DT.Rows
            If Dr.RowState <> DataRowState.Deleted AndAlso Max < Val(Dr.Item(ItemColName)) Then
                Max = Val(Dr.Item(ItemColName))
            End If
        Next
        Return Max
    End Function
    ''' <summary>
    ''' Renumbers the item column from 1 in row order, skipping deleted rows without using up a
    ''' number. For example, items 1, 2 (deleted) and 3 become 1, unchanged and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        'Data ที่ส่งมาต้องไม่เป็น Datatable ที่ Update แล้ว
        Dim Max As Integer = 1
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                DT.Rows(I).Item(ItemColName) = Max
                Max = Max + 1
            End If
        Next
    End Sub
    
    ''' <summary>
    ''' Turns the main menu entry back on when this form closes, so the form can be opened again
    ''' from the menu.
    ''' </summary>
    Private Sub STP07_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP07.Enabled = True
    End Sub

    ''' <summary>
    ''' The order of these steps matters. The connection string must be set before the lookup boxes
    ''' receive sqlconn. The date must be filled before getLastNo runs, because getLastNo does
    ''' nothing when the date is blank.
    ''' </summary>
    Private Sub STP07_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        ' Both lookup boxes share sqlconn and receive a set of query templates for searching,
        ' counting and moving through the codes. One box works on PCODE and the other on GCODE.
        TbxEmpCode.InitControlCustom(sqlconn, "PCODE", "", SearchQueryTemplateEMPCODE, CountItemTemplateEMPCODE, GetTopQryTemplateEMPCODE, GetUpQryTemplateEMPCODE, GetLastQryTemplateEMPCODE, GetDownQryTemplateEMPCODE, IsExistQryTemplateEMPCODE)
        TbxGCode.InitControlCustom(sqlconn, "GCODE", "", SearchQueryTemplateGCODE, CountItemTemplateGCODE, GetTopQryTemplateGCODE, GetUpQryTemplateGCODE, GetLastQryTemplateGCODE, GetDownQryTemplateGCODE, IsExistQryTemplateGCODE)
        clearData()
        clearGData()
        ' Today's day (at most the month's last day) with the accounting month and year, e.g. day 9,
        ' month 3, year 2024 gives "09/03/2024"; day 31, month 2 gives "29/02/2024".
        TbxSDate.Text = Math.Min(DateTime.Now.Day, DateTime.DaysInMonth(ACC_YEAR, ACC_MONTH)).ToString("00") + "/" + ACC_MONTH.ToString("00") + "/" + ACC_YEAR.ToString("0000")
        ' The reference box is blanked last, so the form opens with no document loaded.
        getLastNo()
        TbxRefNo.Text = ""
    End Sub

    Private Sub clearData()
        ' The month and year in the mask are fixed to the accounting period, so only the day can
        ' be typed. The day part accepts 01–29, 10, 20, 30 or 31 and rejects 00.
        TbxSDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & ACC_MONTH.ToString("00") & "/" & ACC_YEAR.ToString("0000")
        TbxLastNo.Text = ""
        TbxIssueNo.Text = ""
        TbxEmpCode.Text = ""
        TbxEmpName.Text = ""
        TbxGCode.Text = ""
        TbxGName.Text = ""
        ChkSecFlag.Checked = False
        memRemark.Text = ""
        TbxSerialNo.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        DataTable1.Clear()
        DataTable2.Clear()
    End Sub
    Private Sub clearGData()
        tbxGItem.Text = ""
        tbxGOBJECT_NO.Text = ""
        tbxGPCODE.Text = ""
        tbxGOBJECT_NAME.Text = ""
        tbxGOBJECT_SIZE.Text = ""
        tbxGPRC.Text = ""
        tbxGACODE.Text = ""
        tbxRecordNo.Text = ""
    End Sub
    ''' <summary>
    ''' Shows the highest type-4 reference number for the day in the date box. The box must hold
    ''' text in dd/MM/yyyy form. For "09/03/2024", the query looks for year "2024" and references
    ''' LIKE "0309%". Sorting in descending text order picks "0309005" over "0309004". If nothing
    ''' matches, the box is left blank.
    ''' </summary>
    Private Sub getLastNo()
        If TbxSDate.Text.Trim = "" Then Exit Sub
        Dim tMonth As String = TbxSDate.Text.Split("/")(1)
        Dim tDay As String = TbxSDate.Text.Split("/")(0)
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "SELECT TOP 1 REFNO FROM PS_WITHDRAW WHERE [YEAR] = @YEAR" & _
                                  " AND [REFNO] LIKE @REFNO " & _
                                  " AND [ISSUE_TYPE] = '4' " & _
                                  " ORDER BY [REFNO] DESC "
            sqlcomm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Split("/")(2))
            sqlcomm.Parameters.AddWithValue("@REFNO", tMonth.PadLeft(2, "0") & tDay.PadLeft(2, "0") & "%")
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            If (sqlread.Read) Then
                TbxLastNo.Text = sqlread("REFNO").ToString.Trim
            Else
                TbxLastNo.Text = ""
            End If
            sqlread.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only when the reference exists in the year taken from the date box and its
    ''' ISSUE_TYPE is "4". In every other case it shows an error and returns False. This includes an
    ''' exception, since the result was already set to False before the Try.
    ''' </summary>
    Private Function checkWithDrawData() As Boolean
        checkWithDrawData = False
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT DISTINCT [REFNO], [ISSUE_TYPE] FROM PS_WITHDRAW WHERE [REFNO] = @P_REFNO AND [YEAR] = @YEAR "
            sqlComm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
            ' Characters 6 to 9 of dd/MM/yyyy hold the year. For example, "09/03/2024" gives
            ' "2024".
            sqlComm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
            Dim sqlRead As SqlDataReader = sqlComm.ExecuteReader()
            If sqlRead.Read Then
                If sqlRead("ISSUE_TYPE").ToString <> "4" Then
                    msgErr("เลขที่ใบเบิกนี้ เป็นคนละประเภทกับการทำงาน")
                    checkWithDrawData = False
                Else
                    checkWithDrawData = True
                End If
            Else
                msgErr("ไม่พบเลขที่ใบเบิกที่ระบุ")
                checkWithDrawData = False
            End If
            sqlRead.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
    ''' <summary>
    ''' Runs only when both the date and the reference are filled and checkWithDrawData accepts the
    ''' document. It reads just the first row of the join. That row fills the header fields and the
    ''' fields of one item, the one with the lowest OBJECT_NO.
    ''' </summary>
    Private Sub getReceiveData()
        If TbxSDate.Text.Trim = "" Then Exit Sub
        If TbxRefNo.Text.Trim = "" Then Exit Sub
        Dim CanOpenDoc As Boolean = False
        CanOpenDoc = checkWithDrawData()
        Dim tFindData As Boolean = False
        If CanOpenDoc Then
            Try
                sqlconn.Open()
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                ' The employee and group names come from lookups that combine the employee or
                ' department table with PS_SUBCONTRACT. Because these are left joins, a code with
                ' no match still returns a row, with an empty name.
                sqlComm.CommandText = " SELECT DISTINCT W.[REFNO], W.ISSUE_NO, W.[EMPLOYEE], E.PNAME EMP_NAME, W.GCODE, D.GNAME, W.SEC_FLAG, W.ISSUE_TYPE, ST.REMARK, ST.SERIAL_NO " & _
                                      " , W.ITEM, ST.OBJECT_NO, W.PCODE, ST.[OBJECT_NAME], ST.OBJECT_SIZE, W.OBJECT_PRC PRC, W.ISSUE_ACODE ACODE, W.RECORD_NUMBER RECORD_NO " & _
                                      " FROM PS_WITHDRAW W " & _
                                      " LEFT JOIN PS_PERSON_STUFF ST ON W.OBJECT_NO = ST.OBJECT_NO " & _
                                      " LEFT JOIN " & _
                                      "	(SELECT PCODE, PNAME FROM PS_EMPLOYEE  " & _
                                      "	UNION ALL " & _
                                      "	SELECT PCODE, PNAME FROM PS_SUBCONTRACT) E ON W.EMPLOYEE = E.PCODE  " & _
                                      "	LEFT JOIN  " & _
                                      "	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                                      "	UNION ALL " & _
                                      "	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON W.GCODE = D.GCODE  " & _
                                      " WHERE W.[REFNO] = @P_REFNO   " & _
                                      " AND W.[YEAR] = @YEAR " & _
                                      " ORDER BY ST.OBJECT_NO  "
                sqlComm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                sqlComm.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                Dim sqlRead As SqlDataReader = sqlComm.ExecuteReader()
                If sqlRead.Read Then
                    If sqlRead("ISSUE_TYPE").ToString.Trim <> "4" Then
                        msgErr("เลขที่ใบเบิกนี้เป็นคนละประเภทกับการทำงาน")
                        TbxRefNo.Text = ""
                        TbxRefNo.Focus()
                        tFindData = False
                    Else
                        TbxIssueNo.Text = sqlRead("ISSUE_NO").ToString.Trim
                        TbxEmpCode.Text = sqlRead("EMPLOYEE").ToString.Trim
                        TbxEmpName.Text = sqlRead("EMP_NAME").ToString.Trim
                        TbxGCode.Text = sqlRead("GCODE").ToString.Trim
                        TbxGName.Text = sqlRead("GNAME").ToString.Trim
                        ' A SEC_FLAG of "*" ticks the box. Any other value, including an empty
                        ' one, leaves it clear.
                        ChkSecFlag.Checked = IIf(sqlRead("SEC_FLAG").ToString.Trim = "*", True, False)
                        memRemark.Text = sqlRead("REMARK").ToString.Trim
                        TbxSerialNo.Text = sqlRead("SERIAL_NO").ToString.Trim

                        tbxGItem.Text = sqlRead("ITEM").ToString.Trim
                        tbxGOBJECT_NO.Text = sqlRead("OBJECT_NO").ToString.Trim
                        tbxGPCODE.Text = sqlRead("PCODE").ToString.Trim
                        tbxGOBJECT_NAME.Text = sqlRead("OBJECT_NAME").ToString.Trim
                        tbxGOBJECT_SIZE.Text = sqlRead("OBJECT_SIZE").ToString.Trim
                        tbxGPRC.Text = sqlRead("PRC").ToString.Trim
                        tbxGACODE.Text = sqlRead("ACODE").ToString.Trim
                        tbxRecordNo.Text = sqlRead("RECORD_NO").ToString.Trim

                        tFindData = True
                    End If
                End If
                sqlRead.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' Once an item has been loaded, its object number box is locked. Every clearing path
            ' in this file unlocks it again.
            If tbxGOBJECT_NO.Text.Trim <> "" Then tbxGOBJECT_NO.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Checks the date in stages. A blank date clears the form. A date whose length is not 10, or
    ''' whose day, month or year is not numeric, clears the form and shows an error. A month or year
    ''' that differs from the accounting period blanks only the date box. A valid date clears the
    ''' form and refreshes the last reference number.
    ''' </summary>
    Private Sub TbxSDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSDate.Leave
        ' Code แจ้งเตือนเดือนปี 
        If TbxSDate.Text.Trim = "" Then
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            Exit Sub
        Else
            If TbxSDate.Text.Trim.Length = 0 Then
                clearData()
                clearGData()
                DataTable1.Clear()
                DataTable2.Clear()
                tbxGOBJECT_NO.Enabled = True
                Exit Sub
            ElseIf TbxSDate.Text.Trim.Length <> 10 Then
                clearData()
                clearGData()
                DataTable1.Clear()
                DataTable2.Clear()
                tbxGOBJECT_NO.Enabled = True
                msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
                Exit Sub
            End If
            ' And evaluates all three checks, which is safe here because the length has already
            ' been confirmed as 10. For example, "15/04/2024" passes this check, but then fails
            ' the month check when ACC_MONTH is 3.
            Dim canGetDate As Boolean = IsNumeric(TbxSDate.Text.Trim.Substring(0, 2)) And IsNumeric(TbxSDate.Text.Trim.Substring(3, 2)) And IsNumeric(TbxSDate.Text.Trim.Substring(6, 4))
            If canGetDate = False Then
                clearData()
                clearGData()
                DataTable1.Clear()
                DataTable2.Clear()
                tbxGOBJECT_NO.Enabled = True
                msgErr("กรุณากรอกข้อมูลในรูปแบบวันที่")
                Exit Sub
            End If
            Dim tMonth As Integer = TbxSDate.Text.Trim.Substring(3, 2)
            Dim tYear As Integer = TbxSDate.Text.Trim.Substring(6, 4)
            If tMonth <> ACC_MONTH Then
                MessageBox.Show("กรอกเดือน ไม่ตรงกับในระบบ")
                TbxSDate.Text = ""
                Exit Sub
            End If
            If tYear <> ACC_YEAR Then
                MessageBox.Show("กรอกปี ไม่ตรงกับในระบบ")
                TbxSDate.Text = ""
                Exit Sub
            End If
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            getLastNo()
        End If
    End Sub

    ''' <summary>
    ''' Whatever is entered, the form is cleared first, so values from a previous document never
    ''' stay on screen after a failed lookup. getLastNo then runs after clearData, because clearData
    ''' blanks the last-number box.
    ''' </summary>
    Private Sub TbxRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave
        If TbxRefNo.Text.Trim <> "" And TbxSDate.Text.Trim <> "" Then
            Dim tMonth As String = TbxSDate.Text.Split("/")(1)
            Dim tDay As String = TbxSDate.Text.Split("/")(0)
            Dim tRefNo As String = tMonth.PadLeft(2, "0") & tDay.PadLeft(2, "0")
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            ' getReceiveData runs before getLastNo. Both open sqlconn, so they must run one after
            ' the other and not inside each other.
            getReceiveData()
            getLastNo()
        Else
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            getLastNo()
        End If

    End Sub

End Class
