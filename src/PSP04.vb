' Loads the purchase items of type "0" for a range of receipt numbers into DataTable1, shown in
' GridView1, where the user fills in PCODE. Save sends every loaded row to PSP04_PROC001 and
' Cancel sends every row to PSP04_PROC002, each in one transaction, and both reload the same range
' afterward. A single connection field is shared, and every database step opens it inside Try and
' closes it in Finally, so these steps must run one after another and never nest. Leaving either
' number box empties the grid, so the user must Search again before Save or Cancel can act.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls

Public Class PSP04
    ''' <summary>
    ''' Shared by every query, and its connection string is set in Load. Opening it while it is
    ''' already open throws, so no method may call another database method between its own Open and
    ''' Close.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection

    Private Sub PSP04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the menu entry back on once the form closes, so the form can be opened again.
        mainMenu.mnuPSP04.Enabled = True
    End Sub

    Private Sub PSP04_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        ' The form starts with an empty grid, so Save and Cancel refuse to act until a Search has
        ' loaded rows.
        clearData()
    End Sub

    Private Sub clearData()
        DataTable1.Clear()
    End Sub

    ''' <summary>
    ''' Fills DataTable1 with item rows whose PS_NO lies from psNOFrom up to psNoTo. An empty psNoTo
    ''' is sent as "0", and the OR in the WHERE clause then drops the upper bound: from "R10" with
    ''' To "" returns every PS_NO &gt;= "R10". Rows come back ordered by PS_NO, then ITEM.
    ''' </summary>
    Private Sub getPList(ByVal psNOFrom As String, ByVal psNoTo As String)
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT [PS_NO], [ITEM], [PNAME], [PSIZE], [BAMT], [PCODE] " & _
                                    "FROM PS_PURCHASE_ITEM  " & _
                                    "WHERE [ACTYPE] = @P_ACTYPE  " & _
                                    "AND ([PS_NO] >= @P_PS_NO_FROM) " & _
                                    "AND ([PS_NO] <= @P_PS_NO_TO or @P_PS_NO_TO = '0')  " & _
                                    "ORDER BY [PS_NO], [ITEM] ASC"
            sqlComm.Parameters.AddWithValue("@P_ACTYPE", "0")
            sqlComm.Parameters.AddWithValue("@P_PS_NO_FROM", psNOFrom)
            sqlComm.Parameters.AddWithValue("@P_PS_NO_TO", IIf(psNoTo = "", "0", psNoTo))
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlComm
            DataTable1.Clear()
            da.Fill(DataTable1)

        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Also runs after a caught exception, when the table was cleared or never filled. The
        ' boxes are then emptied, so the user must enter the range again.
        If DataTable1.Rows.Count = 0 Then
            DateFunction.msgErr("ไม่มีข้อมูลสำหรับเลขที่รับเริ่มต้น " & psNOFrom & "-" & psNoTo)
            tbxRefNoFrom.Text = ""
            TbxRefNoTo.Text = ""
            tbxRefNoFrom.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Returns True when at least one type "0" item row has exactly this PS_NO. When none matches,
    ''' it shows a message and returns False. If the query throws, it shows the error and returns
    ''' the initial False.
    ''' </summary>
    Private Function checkRefNo(ByVal psNO As String) As Boolean
        checkRefNo = False
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT [PS_NO], [ITEM], [PNAME], [PSIZE], [BAMT], [PCODE] " & _
                                    "FROM PS_PURCHASE_ITEM  " & _
                                    "WHERE [ACTYPE] = @P_ACTYPE  " & _
                                    "AND [PS_NO] = @P_PS_NO  " & _
                                    "ORDER BY [PS_NO], [ITEM] ASC"
            sqlComm.Parameters.AddWithValue("@P_ACTYPE", "0")
            sqlComm.Parameters.AddWithValue("@P_PS_NO", psNO)
            Dim sdr As SqlDataReader = sqlComm.ExecuteReader
            If sdr.Read = True Then
                checkRefNo = True
            Else
                DateFunction.msgErr("ไม่มีเลขที่รับนี้")
                checkRefNo = False
            End If
            sdr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as checkRefNo, but checks PS_PRODUCT_CODE for an exact PCODE. It returns False
    ''' both when the code is missing and when the query fails.
    ''' </summary>
    Private Function checkPCODE(ByVal pcode As String) As Boolean
        checkPCODE = False
        Try
            sqlconn.Open()
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT [PCODE] FROM PS_PRODUCT_CODE WHERE [PCODE] = @P_PCODE"
            sqlComm.Parameters.AddWithValue("@P_PCODE", pcode)
            Dim sdr As SqlDataReader = sqlComm.ExecuteReader
            If sdr.Read = True Then
                checkPCODE = True
            Else
                DateFunction.msgErr("ไม่มีรหัสบัญชีแยกประเภทนี้")
                checkPCODE = False
            End If
            sdr.Close()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    Private Sub tbxRefNoFrom_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxRefNoFrom.Leave
        ' Changing a bound empties the grid, so rows loaded for an earlier range can never be
        ' saved or cancelled under the new one.
        clearData()
        ' An empty box is accepted without a lookup. For the To box, empty later means no upper
        ' bound.
        If tbxRefNoFrom.Text.Trim = "" Then
        Else
            If checkRefNo(tbxRefNoFrom.Text.Trim) = False Then
                tbxRefNoFrom.Text = ""
            End If
        End If
    End Sub

    Private Sub tbxRefNoTO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxRefNoTo.Leave
        clearData()
        If TbxRefNoTo.Text.Trim = "" Then
        Else
            ' An unknown receipt number is wiped, which in the To box also turns the search into
            ' an open-ended range.
            If checkRefNo(TbxRefNoTo.Text.Trim) = False Then
                TbxRefNoTo.Text = ""
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        ' Search needs only the From number. The To number may be blank.
        If tbxRefNoFrom.Text.Trim <> "" Then
            clearData()
            getPList(tbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
        Else
            clearData()
            tbxRefNoFrom.Text = ""
            TbxRefNoTo.Text = ""
            tbxRefNoFrom.Focus()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Save needs a From number and loaded rows, but not a To number.
        If tbxRefNoFrom.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกตั้งแต่เลขที่รับ")
            tbxRefNoFrom.Focus()
            Exit Sub
        End If

        If DataTable1.Rows.Count = 0 Then
            DateFunction.msgErr("ไม่มีรายการที่สามารถบันทึกข้อมูลได้ในตาราง")
            Exit Sub
        End If

        Dim blnComplete As Boolean = False
        Dim sqlTrans As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            sqlTrans = sqlconn.BeginTransaction
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "[PSP04_PROC001]"
            sqlComm.CommandType = CommandType.StoredProcedure
            sqlComm.Transaction = sqlTrans
            sqlComm.Connection = sqlconn
            ' Each parameter is created once, and only its values change per row. ACTYPE and
            ' USER_ID keep the same value for every call.
            sqlComm.Parameters.Add("@P_PS_NO", SqlDbType.VarChar)
            sqlComm.Parameters.AddWithValue("@P_ACTYPE", "0")
            sqlComm.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@P_PCODE", SqlDbType.VarChar)
            sqlComm.Parameters.Add("@P_STOREFLAG", SqlDbType.VarChar)
            sqlComm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            For Each dr As DataRow In DataTable1.Rows
                sqlComm.Parameters("@P_PS_NO").Value = dr("PS_NO")
                sqlComm.Parameters("@P_ITEM").Value = dr("ITEM")
                ' A row with an empty PCODE sends NULL for both PCODE and STOREFLAG. Otherwise it
                ' sends the code and the flag "*". For example, PCODE "" gives (NULL, NULL) and
                ' PCODE "A01" gives ("A01", "*").
                sqlComm.Parameters("@P_PCODE").Value = IIf(dr("PCODE").ToString = "", DBNull.Value, dr("PCODE"))
                sqlComm.Parameters("@P_STOREFLAG").Value = IIf(dr("PCODE").ToString = "", DBNull.Value, "*")
                sqlComm.ExecuteNonQuery()
            Next

            ' Commits only after every row has succeeded. The first failing row jumps to Catch,
            ' which rolls back all rows already sent.
            sqlTrans.Commit()
            blnComplete = True
        Catch ex As Exception
            If sqlTrans IsNot Nothing Then sqlTrans.Rollback()
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If blnComplete = True Then
            DateFunction.msgOK("บันทึกข้อมูลเรียบร้อย")
            DataTable1.Clear()
            ' Reloads from the database, so the grid shows what the procedure stored rather than
            ' the edited values.
            getPList(tbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Cancel needs both bounds, so it always acts on a closed range of receipt numbers.
        If tbxRefNoFrom.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกตั้งแต่เลขที่รับ")
            tbxRefNoFrom.Focus()
            Exit Sub
        End If
        If TbxRefNoTo.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอกถึงเลขที่รับ")
            tbxRefNoFrom.Focus()
            Exit Sub
        End If

        If DataTable1.Rows.Count = 0 Then
            DateFunction.msgErr("ไม่มีรายการที่สามารถยกเลิกข้อมูลได้ในตาราง")
            Exit Sub
        End If

        ' Nothing is sent unless the user answers Yes to the confirmation.
        If DateFunction.msgQA("ต้องการยกเลิกข้อมูล PCODE ในเลขที่รับ " & tbxRefNoFrom.Text.Trim & " " & TbxRefNoTo.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim blnComplete As Boolean = False
            Dim sqlTrans As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                sqlTrans = sqlconn.BeginTransaction
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                sqlComm.CommandText = "[PSP04_PROC002]"
                sqlComm.CommandType = CommandType.StoredProcedure
                sqlComm.Transaction = sqlTrans
                sqlComm.Parameters.AddWithValue("@P_ACTYPE", "0")
                sqlComm.Parameters.Add("@P_PS_NO", SqlDbType.VarChar)
                sqlComm.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                sqlComm.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' Only PS_NO and ITEM are sent for each row. Any PCODE edits in the grid play no
                ' part in a cancel.
                For Each dr As DataRow In DataTable1.Rows
                    sqlComm.Parameters("@P_PS_NO").Value = dr("PS_NO")
                    sqlComm.Parameters("@P_ITEM").Value = dr("ITEM")
                    sqlComm.ExecuteNonQuery()
                Next
                sqlTrans.Commit()
                blnComplete = True
            Catch ex As Exception
                If sqlTrans IsNot Nothing Then sqlTrans.Rollback()
                DateFunction.msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            If blnComplete = True Then
                DateFunction.msgOK("ยกเลิกข้อมูลเรียบร้อย")
                DataTable1.Clear()
                getPList(tbxRefNoFrom.Text.Trim, TbxRefNoTo.Text.Trim)
            End If
        End If

    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ' Empties both bounds and the grid together, so no stale rows remain for Save or Cancel.
        tbxRefNoFrom.Text = ""
        TbxRefNoTo.Text = ""
        DataTable1.Clear()
    End Sub

    ''' <summary>
    ''' Runs only for the PCODE column. An empty value is accepted without a lookup, and Save then
    ''' sends it as NULL. Any other value must exist in PS_PRODUCT_CODE, otherwise the editor
    ''' rejects it with an error text.
    ''' </summary>
    Private Sub GridView1_ValidatingEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn Is GridView1.Columns("PCODE") Then
            If e.Value.ToString = "" Then
                e.Valid = True
                Exit Sub
            End If

            Try
                sqlconn.Open()
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                sqlComm.CommandText = "SELECT [PCODE] FROM PS_PRODUCT_CODE WHERE [PCODE] = @P_PCODE"
                sqlComm.Parameters.AddWithValue("@P_PCODE", e.Value.ToString)
                Dim sdr As SqlDataReader = sqlComm.ExecuteReader
                If sdr.Read = True Then
                    ' Replaces the typed text with the code exactly as stored in the table.
                    e.Value = sdr("PCODE").ToString
                    e.Valid = True
                Else
                    e.ErrorText = "ไม่มีรหัสบัญชีแยกประเภทนี้"
                    e.Valid = False
                End If
            Catch ex As Exception
                ' On a database error this shows a message box and leaves e.Valid as the grid
                ' passed it in.
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
