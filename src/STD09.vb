' A Windows Forms screen that looks up rows of the PS_REQUEST table by the pair IP_NO and ITEM and
' shows their fields in text boxes. Entering an IP_NO, by key change or by leaving the box, clears
' the screen, checks that number in the table and then fills the item combo from GenItemList.
' Choosing or leaving an item runs LoadDetail, which fills the fields and sets the save button
' caption to UPDATE for a found row or ADD otherwise. Every query shares the one connection field,
' so each method opens it and closes it before another one may run.
Imports DevExpress.XtraEditors.Repository

Public Class STD09

    ''' <summary>
    ''' Shared by every query method; each opens it inside Try and closes it in Finally, so no
    ''' method may call another while it is open.
    ''' </summary>
    Dim sqlconn As SqlClient.SqlConnection = New SqlClient.SqlConnection(GetAccSqlConnString)

    ''' <summary>
    ''' Leaves TbxIP_NO and cmbItem untouched, so callers that need those reset clear them
    ''' themselves.
    ''' </summary>
    Private Sub ClearControl()
        TbxIPDate.Text = ""
        tbxPCODE.Text = ""
        TbxREM.Text = ""
        tbxStockQTY.Text = ""
        TbxOrderQty.Text = ""
        tbxLastPRC.Text = ""
        TbxLastDate.Text = ""
        TbxLastVCode.Text = ""
        TbxYear.Text = ""
        TbxMonth.Text = ""
        TbxDelDate.Text = ""
        TbxDepCode.Text = ""
        TbxPONo.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub LoadDetail()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns each date into day/month/year text of up to 10 characters, which is
            ' what the date boxes show.
            sqlcmd.CommandText = " SELECT [IP_NO], [ITEM], CONVERT(VARCHAR(10),[IP_DATE],103) IP_DATE, " & _
                                 "[PCODE], [REM]  , [STOCK_QTY], [ORDER_QTY], [LAST_PRC]  , CONVERT(VARCHAR(10), " & _
                "[LAST_DATE], 103) LAST_DATE, [LAST_VCODE], [YEAR], [MONTH]  , [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE, [NO_A]  , CONVERT(VARCHAR(10), [DEL_DATE], 103) DEL_DATE  , " & _
                "[DEP_CODE], [REMARK], [PO_REQ_NO], [RCV_QTY], [PNAME], [PSIZE]   FROM [PS_REQUEST]  WHERE IP_NO = @IP_NO  AND ITEM = @ITEM "

            ' Both keys are trimmed, so stray spaces typed around an IP_NO or ITEM still match the
            ' stored row; only the first matching row is read.
            sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            ' With no row the fields stay as the caller cleared them and the caption becomes ADD.
            If dr.Read Then
                TbxIP_NO.Text = dr("IP_NO").ToString
                cmbItem.Text = dr("ITEM").ToString
                TbxIPDate.Text = dr("IP_DATE").ToString
                tbxPCODE.Text = dr("PCODE").ToString
                TbxREM.Text = dr("REM").ToString
                tbxStockQTY.Text = dr("STOCK_QTY").ToString
                TbxOrderQty.Text = dr("ORDER_QTY").ToString
                tbxLastPRC.Text = dr("LAST_PRC").ToString
                TbxLastDate.Text = dr("LAST_DATE").ToString
                TbxLastVCode.Text = dr("LAST_VCODE").ToString
                TbxYear.Text = dr("YEAR").ToString
                TbxMonth.Text = dr("MONTH").ToString
                TbxDelDate.Text = dr("DEL_DATE").ToString
                TbxDepCode.Text = dr("DEP_CODE").ToString
                TbxPONo.Text = dr("PO_REQ_NO").ToString

                tbxUSER_ID.Text = dr("USER_ID").ToString
                tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
                btnSAVE.Text = "UPDATE"
            Else
                btnSAVE.Text = "ADD"
            End If

        Catch ex As Exception
            ' On a failed query the caption keeps its previous text.
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the reader, which is never closed on its own.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Returns "U" when a row with this IP_NO and ITEM exists, "A" when none does, and an empty
    ''' string when the query throws.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim sAction As String = ""
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT [IP_NO], [ITEM], CONVERT(VARCHAR(10),[IP_DATE],103) IP_DATE, " & _
                                 "[PCODE], [REM]  , [STOCK_QTY], [ORDER_QTY], [LAST_PRC]  , CONVERT(VARCHAR(10), " & _
                "[LAST_DATE], 103) LAST_DATE, [LAST_VCODE], [YEAR], [MONTH]  , [USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE, [NO_A]  , CONVERT(VARCHAR(10), [DEL_DATE], 103) DEL_DATE  , " & _
                "[DEP_CODE], [REMARK], [PO_REQ_NO], [RCV_QTY], [PNAME], [PSIZE]   FROM [PS_REQUEST]  WHERE IP_NO = @IP_NO  AND ITEM = @ITEM "

            sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@ITEM", cmbItem.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                sAction = "U"
            Else
                sAction = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Assigning to the function name sets the value returned.
        ISDATAEXIST = sAction
    End Function

    ''' <summary>
    ''' Checks IP_NO, ITEM and department code in that order, focusing the first empty one and
    ''' stopping there; text is not trimmed, so a box holding only spaces passes.
    ''' </summary>
    Private Function ValidateSave() As Boolean

        If TbxIP_NO.Text = "" Then
            MsgBox("กรุณากรอก [IP NO] ก่อนกดปุ่ม Save")
            TbxIP_NO.Focus()
            Return False
        End If

        If cmbItem.Text = "" Then
            MsgBox("กรุณากรอก  [ITEM] ก่อนกดปุ่ม Save")
            cmbItem.Focus()
            Return False
        End If

        If Me.TbxDepCode.Text = "" Then
            MsgBox("กรุณากรอก  [รหัสแผนก] ก่อนกดปุ่ม Save")
            TbxDepCode.Focus()
            Return False
        End If

        Return True

    End Function
    Private Sub STD09_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD09.Enabled = True
    End Sub

    Private Sub STD09_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set again here, so the form always uses the value current at
        ' load time.
        sqlconn.ConnectionString = GetAccSqlConnString()
        Me.TbxIP_NO.InitControlDistinct(sqlconn, "IP_NO", "PS_REQUEST")

        Me.cmbItem.Properties.Items.Clear()
        Me.cmbItem.Text = ""
        ClearControl()
        TbxIP_NO.Text = ""
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' Only the detail boxes are cleared; the chosen IP_NO and ITEM stay, so choosing the item
        ' again reloads the same row.
        tbxPCODE.Text = ""
    End Sub

    Private Sub GenItemList()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Converting ITEM to int sorts items numerically, so "2" comes before "10"; an ITEM
            ' that is not a whole number makes the query fail and the list stay empty.
            sqlcmd.CommandText = "SELECT [IP_NO], ITEM FROM [PS_REQUEST] WHERE IP_NO = @IP_NO order by Convert(int,ITEM)"
            sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader

            ' Cleared after the query runs, so a failed query leaves whatever list the caller had
            ' already cleared.
            Me.cmbItem.Properties.Items.Clear()

            While dr.Read
                Me.cmbItem.Properties.Items.Add(dr("ITEM").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Leaving the box runs this same lookup again, so any item picked in between is cleared.
    ''' </summary>
    Private Sub TbxIP_NO_KeyChange(ByVal key As String) Handles TbxIP_NO.KeyChange

        ClearControl()
        Me.cmbItem.Text = ""
        Me.cmbItem.Properties.Items.Clear()

        If TbxIP_NO.Text.Trim = "" Then Exit Sub
        Dim bCode As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT [IP_NO] FROM [PS_REQUEST] WHERE IP_NO = @IP_NO"
            sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                ' Replaces the typed text with the stored value, so the later item query uses the
                ' database's own form of the number.
                TbxIP_NO.Text = dr("IP_NO").ToString
            Else
                MsgBox("This [IP NO] not Found.")
            End If
            ' Set whether or not the number was found, so GenItemList runs in both cases and only
            ' a thrown error skips it; an unknown number just yields an empty list.
            bCode = True
            ' The reader is closed before the connection so the following GenItemList can open the
            ' connection afresh.
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Runs only after Finally has closed the connection, since GenItemList opens the same
        ' connection itself.
        If bCode Then
            GenItemList()
        End If
    End Sub
    Private Sub TbxIP_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxIP_NO.Leave
        ClearControl()
        Me.cmbItem.Text = ""
        Me.cmbItem.Properties.Items.Clear()

        If TbxIP_NO.Text.Trim = "" Then Exit Sub
        Dim bCode As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT [IP_NO] FROM [PS_REQUEST] WHERE IP_NO = @IP_NO"
            sqlcmd.Parameters.AddWithValue("@IP_NO", TbxIP_NO.Text.Trim)

            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            If dr.Read Then
                TbxIP_NO.Text = dr("IP_NO").ToString
            Else
                MsgBox("This [IP NO] not Found.")
            End If
            bCode = True
            dr.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If bCode Then
            GenItemList()
        End If
    End Sub

    Private Sub cmbItem_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbItem.Leave
        ' Clearing first means an ITEM with no matching row shows blank fields with the ADD
        ' caption instead of the previous row's values.
        ClearControl()
        If Me.cmbItem.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub cmbItem_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbItem.SelectedIndexChanged
        ' Same path as leaving the combo, so picking from the list loads the row at once.
        ClearControl()
        If Me.cmbItem.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub
End Class
