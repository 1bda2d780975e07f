' Sets up and resets the STP06 entry form and queries PS_WITHDRAW for reference numbers of issue
' type "3". On load, the shared sqlconn gets its connection string, the four code lookup boxes are
' bound to it, parameters, header and detail fields are cleared, the date is seeded, and the last
' reference number is fetched. getLastNo and checkWithDrawData each open and close sqlconn inside
' Try/Finally. Both read the year as characters 6–9 of TbxSDate, so they rely on the dd/MM/yyyy
' text.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting

Partial Public Class STP06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the largest item number among rows not marked deleted, since reading a deleted row's
    ''' fields throws. Val turns non-numeric text into 0, and an empty table returns 0. For example,
    ''' items 1, 3 and 2 give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxVal As Integer = 0
        For Each dr As DataRow In DT.Rows
            If dr.RowState <> DataRowState.Deleted Then
                If MaxVal < Val(dr(ItemColName)) Then
                    MaxVal = Val(dr(ItemColName))
                End If
            End If
        Next
        Return MaxVal
    End Function

    ''' <summary>
    ''' Renumbers live rows 1..n in their table order. Deleted rows keep their position but get no
    ''' number, so items [1, deleted, 4] become [1, -, 2].
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim sItem As Integer = 1
        For Cnt As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(Cnt).RowState <> DataRowState.Deleted Then
                DT.Rows(Cnt)(ItemColName) = sItem
                sItem = sItem + 1
            End If
        Next
    End Sub

    Private Sub STP06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry so the form can be opened again after it closes.
        mainMenu.mnuSTP06.Enabled = True
    End Sub

    Private Sub STP06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Must come before the InitControlCustom calls, which receive sqlconn.
        sqlconn.ConnectionString = GetAccSqlConnString()

        'Set Code Textbox
        Me.TbxEmpCode.InitControlCustom(Me.sqlconn, "PCODE", "", Me.SearchQueryTemplateEMPCODE, Me.CountItemTemplateEMPCODE, Me.GetTopQryTemplateEMPCODE, Me.GetUpQryTemplateEMPCODE, Me.GetLastQryTemplateEMPCODE, Me.GetDownQryTemplateEMPCODE, Me.IsExistQryTemplateEMPCODE)
        Me.TbxMCCode.InitControlCustom(Me.sqlconn, "MCCODE", "", Me.SearchQueryTemplateMCCODE, Me.CountItemTemplateMCCODE, Me.GetTopQryTemplateMCCODE, Me.GetUpQryTemplateMCCODE, Me.GetLastQryTemplateMCCODE, Me.GetDownQryTemplateMCCODE, Me.IsExistQryTemplateMCCODE)
        Me.TbxGCode.InitControlCustom(Me.sqlconn, "GCODE", "", Me.SearchQueryTemplateGCODE, Me.CountItemTemplateGCODE, Me.GetTopQryTemplateGCODE, Me.GetUpQryTemplateGCODE, Me.GetLastQryTemplateGCODE, Me.GetDownQryTemplateGCODE, Me.IsExistQryTemplateGCODE)
        ' Bound by column list and table name rather than by query templates.
        Me.TbxGPCODE.InitControl(Me.sqlconn, "PCODE", "PCODE, PNAME, PSIZE", "PS_PRODUCT_CODE")

        ' clearParam itself calls clearData, so clearData runs twice during load.
        clearParam()

        clearData()

        clearGData()

        'set date
        TbxSDate.Text = Math.Min(Date.Now.Day, Date.DaysInMonth(generalModule.ACC_YEAR, generalModule.ACC_MONTH)).ToString("00") & "/" & generalModule.ACC_MONTH.ToString("00") & "/" & generalModule.ACC_YEAR.ToString("0000")
        TbxRefNo.Text = ""
        ' Must follow the date assignment, because getLastNo reads the month and day from
        ' TbxSDate.
        getLastNo()  'check lastno

    End Sub

    Private Sub clearParam()
        STF_TYPE = ""
        TEMP_GCODE = ""
        RQTY = 0
        PQTY = 0
        Me.DataTable3.Clear()
        clearData()
    End Sub

    Private Sub clearData()
        ' Only the day can be typed: 01–09, 11–19, 21–29, 10, 20, 30 or 31. The month and year are
        ' fixed to the accounting period, and the day is not checked against the month's length.
        TbxSDate.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" & generalModule.ACC_MONTH.ToString("00") & "/" & generalModule.ACC_YEAR.ToString("0000")
        TbxEmpCode.Text = ""
        TbxEmpName.Text = ""
        TbxMCCode.Text = ""
        TbxMCName.Text = ""
        TbxJobNo.Text = ""
        TbxGCode.Text = ""
        TbxGName.Text = ""
        ChkSubmakerFlag.Checked = False
        TbxRealDate.Text = ""
        TbxRefno2.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""

        ' Returns the detail buttons to add mode.
        BtnGUpdate.Visible = False
        btnGAdd.Visible = True
        btnGDelete.Visible = False

        DataTable1.Clear()
        DataTable2.Clear()
    End Sub

    Private Sub clearGData()
        tbxGItem.Text = ""
        TbxGPCODE.Text = ""
        tbxGPNAME.Text = ""
        tbxGPSIZE.Text = ""
        tbxGPQTY.Text = ""
        tbxGQTY.Text = ""
        tbxGPRC.Text = ""
        tbxGACODE.Text = ""
        tbxGRQTY.Text = ""
        TbxPunit.Text = ""
    End Sub

    Private Sub getLastNo()
        Dim monthData As String
        Dim dayData As String

        'each year morn & month than last refno
        If TbxSDate.Text.Trim() = "" Or TbxSDate.Text.Split("/").Length < 2 Then
            ' An empty date, or one without a slash to split at, leaves TbxLastNo unchanged.
            Exit Sub
        Else
            monthData = Me.TbxSDate.Text.Split("/")(1)
            dayData = Me.TbxSDate.Text.Split("/")(0)
        End If

        ' Builds the prefix as month then day. For "07/03/2024" this gives "03" and "07", so the
        ' prefix is "0307".
        Dim MMYY As String = monthData.PadLeft(2, "0") & dayData.PadLeft(2, "0")
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            Dim sqlReader As SqlDataReader

            sqlcmd = sqlconn.CreateCommand()
            ' The descending order with TOP 1 returns the highest REFNO that has this prefix
            ' within the year.
            sqlcmd.CommandText = "SELECT TOP 1 REFNO FROM PS_WITHDRAW WHERE [YEAR] = @YEAR AND [REFNO] LIKE @REFNO " & " AND [ISSUE_TYPE] = '3' " & " ORDER BY [REFNO] DESC "
            ' Substring throws if the text is shorter than 10 characters; the Catch reports the
            ' error and the Finally still closes the connection.
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
            sqlcmd.Parameters.AddWithValue("@REFNO", MMYY & "%")
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read() Then
                TbxLastNo.Text = sqlReader.Item("REFNO").ToString.Trim
            Else
                TbxLastNo.Text = ""
            End If
            sqlReader.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a row with this REFNO and year exists and its issue type is "3". A
    ''' missing number, another issue type, or an exception all give False after a message.
    ''' </summary>
    Private Function checkWithDrawData() As Boolean
        Dim result As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand()
            sqlcmd.CommandText = "SELECT DISTINCT [REFNO], [ISSUE_TYPE] FROM PS_WITHDRAW WHERE [REFNO] = @P_REFNO AND [YEAR] = @YEAR "
            sqlcmd.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim().Substring(6, 4))
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader

            ' Only the first row is checked, even if DISTINCT yields several issue types for one
            ' REFNO.
            If sdr.Read Then
                If sdr.Item("ISSUE_TYPE").ToString <> "3" Then
                    msgErr("เลขที่ใบเบิกนี้ เป็นคนละประเภทกับการทำงาน")
                    result = False
                Else
                    result = True
                End If
            Else
                msgErr("ไม่พบเลขที่ใบเบิกที่ระบุ")
                result = False
            End If
            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return result
    End Function


End Class
