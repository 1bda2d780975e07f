' Maintains one PS_GOODS record per goods code through a form. On load, the goods-code picker is
' filled from a code/name query. Leaving the code box loads the matching row, with the customer
' name joined from PS_CUSTOMER, or clears the fields for a new code. Save and Cancel both run
' checkSave first and then call the stored procedures REF17_SAVE or REF17_DELETE inside a
' transaction, and each success reloads the picker. Every database step opens and closes the
' single sqlconn field itself, so each expects it closed on entry, because opening an already open
' SqlConnection throws.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Public Class REF17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared by every query and procedure call on this form; it is kept closed between steps and
    ''' opened only around each one.
    ''' </summary>
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' Feeds the goods-code picker with code and name ordered by code; the same string is reused on
    ''' load, after save, after delete and on clear.
    ''' </summary>
    Dim sqlStr As String = "SELECT GOODS_CODE, GOODS_NAME FROM PS_GOODS ORDER BY GOODS_CODE"

    Private Sub REF17_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the mainMenu item mnuREF17 back on when this form closes.
        mainMenu.mnuREF17.Enabled = True
    End Sub

    Private Sub REF17_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()

        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        sqlconn.Open()

        ' Runs while sqlconn is open, since the connection is opened just before and closed just
        ' after this call.
        tbxGOODS_CODE.initializeData(sqlconn, sqlStr, 1, 2, "Code", "Name", 80, 270)

        sqlconn.Close()
    End Sub

    Private Sub clearData()
        tbxCANCEL_DATE.Text = ""
        tbxCUST_CODE.Text = ""
        tbxCUST_NAME.Text = ""
        tbxGOODS_NAME.Text = ""
        tbxGOODS_TYPE.Text = ""
        tbxGROUP_GOODS.Text = ""
        tbxGROUP_PROJECT.Text = ""
        tbxGROUP_SERIES.Text = ""
        tbxITEM.Text = ""
        tbxLOT_LEADER.Text = ""
        tbxORDER_QTY.Text = ""
        tbxPART_NO.Text = ""
        tbxGOODS_CODE.Text = ""
        tbxPCS_CAR.Text = ""
        tbxPROJECT.Text = ""
        tbxREORDER.Text = ""
        tbxSELLER_CODE.Text = ""
        tbxST_AREA.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""

        chkOUTSIZE_FLAG.Checked = False
        chkCANCEL_FLAG.Checked = False
    End Sub

    ''' <summary>
    ''' Fills every field from the PS_GOODS row whose code equals goodsCode, or clears them and
    ''' keeps only the code when no row matches.
    ''' </summary>
    Private Sub getData(ByVal goodsCode As String)
        ' Open sits before the Try, so a failure to open is not reported through msgErr and
        ' reaches the caller instead.
        sqlconn.Open()

        Try
            Dim reader As SqlDataReader
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand()

            With sqlComm
                ' LEFT JOIN keeps goods whose customer code has no PS_CUSTOMER row, with CUST_NAME
                ' returned as null. Style 103 turns both dates into dd/mm/yyyy text, which is what
                ' the date boxes show.
                .CommandText = "SELECT G.[GOODS_CODE], G.[RECORD_NUMBER], G.[GOODS_TYPE], " & _
                                " G.[PART_NO], G.[GOODS_NAME], G.[OUTSIZE_FLAG], G.[REORDER], " & _
                                " G.[ORDER_QTY], G.[CUST_CODE], P.[CNAME] [CUST_NAME], G.[ST_AREA], G.[PCS_CAR], " & _
                                " G.[PROJECT], G.[ITEM], G.[GROUP_PROJECT], G.[GROUP_SERIES], " & _
                                " G.[GROUP_GOODS], G.[LOT_LEADER], G.[SELLER_CODE], " & _
                                " G.[CANCEL_FLAG],  CONVERT(VARCHAR(10), G.[CANCEL_DATE], 103) [CANCEL_DATE], " & _
                                " G.[USER_ID],  CONVERT(VARCHAR(10), G.[UPDATE_DATE], 103) [UPDATE_DATE], " & _
                                " G.[GROUP_DO]  FROM [PS_GOODS] G LEFT JOIN [PS_CUSTOMER] P ON G.[CUST_CODE] = P.[CCODE]  WHERE G.[GOODS_CODE] = @P_GOODS_CODE "
                .Parameters.AddWithValue("@P_GOODS_CODE", goodsCode)
                reader = .ExecuteReader()

                ' Only the first returned row is shown.
                If reader.Read Then
                    ' A null column comes back as DBNull, and its ToString is an empty string, so
                    ' missing values show as blank boxes.
                    tbxCANCEL_DATE.Text = reader.Item("CANCEL_DATE").ToString
                    tbxCUST_CODE.Text = reader.Item("CUST_CODE").ToString
                    tbxCUST_NAME.Text = reader.Item("CUST_NAME").ToString
                    tbxGOODS_NAME.Text = reader.Item("GOODS_NAME").ToString
                    tbxGOODS_TYPE.Text = reader.Item("GOODS_TYPE").ToString
                    tbxGROUP_GOODS.Text = reader.Item("GROUP_GOODS").ToString
                    tbxGROUP_PROJECT.Text = reader.Item("GROUP_PROJECT").ToString
                    tbxGROUP_SERIES.Text = reader.Item("GROUP_SERIES").ToString
                    tbxITEM.Text = reader.Item("ITEM").ToString
                    tbxLOT_LEADER.Text = reader.Item("LOT_LEADER").ToString
                    tbxORDER_QTY.Text = reader.Item("ORDER_QTY").ToString
                    tbxPART_NO.Text = reader.Item("PART_NO").ToString
                    tbxPCS_CAR.Text = reader.Item("PCS_CAR").ToString
                    tbxPROJECT.Text = reader.Item("PROJECT").ToString
                    tbxREORDER.Text = reader.Item("REORDER").ToString
                    tbxSELLER_CODE.Text = reader.Item("SELLER_CODE").ToString
                    tbxST_AREA.Text = reader.Item("ST_AREA").ToString
                    tbxUPDATE_DATE.Text = reader.Item("UPDATE_DATE").ToString
                    tbxUSER_ID.Text = reader.Item("USER_ID").ToString
                    ' A flag counts as set only when the column holds "*"; null or any other value
                    ' leaves the box unchecked, matching how btnSAVE_Click writes "*" or null.
                    chkOUTSIZE_FLAG.Checked = IIf(reader.Item("OUTSIZE_FLAG").ToString = "*", True, False)
                    chkCANCEL_FLAG.Checked = IIf(reader.Item("CANCEL_FLAG").ToString = "*", True, False)
                Else
                    ' An unknown code is treated as a new record: every field is emptied, then the
                    ' typed code is put back.
                    clearData()
                    tbxGOODS_CODE.Text = goodsCode
                End If
                reader.Close()
            End With
        Catch ex As Exception
            ' On an error, fields assigned before the failure keep their new values.
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub tbxGOODS_CODE_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxGOODS_CODE.KeyDown
        ' Keys.Enter and Keys.Return are the same key value, so this fires for Enter or Tab.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            If tbxGOODS_CODE.Text.Trim <> "" Then
                ' Moving focus away from the code box triggers tbxGOODS_CODE_Leave, which does the
                ' actual load.
                tbxGOODS_TYPE.Focus()
            End If
        End If
    End Sub

    Private Sub tbxGOODS_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGOODS_CODE.Leave
        If tbxGOODS_CODE.Text.Trim <> "" Then
            ' The trimmed code is looked up, so surrounding spaces do not prevent a match.
            getData(tbxGOODS_CODE.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Checks the required boxes in a fixed order, stops at the first one that is blank after
    ''' trimming, shows "please enter" with its name and focuses it. The date boxes, USER_ID,
    ''' CUST_NAME and the two check boxes are not checked.
    ''' </summary>
    Private Function checkSave() As Boolean
        'check GOODS_CODE
        If tbxGOODS_CODE.Text.Trim = "" Then
            msgErr("กรุณากรอก GOODS CODE")
            ' Focus goes to the inner PopupContainerEdit1 of the code picker, not to the picker
            ' itself.
            tbxGOODS_CODE.PopupContainerEdit1.Focus()
            Return False
        End If

        'check GOODS_TYPE
        If tbxGOODS_TYPE.Text.Trim = "" Then
            msgErr("กรุณากรอก GOODS TYPE")
            tbxGOODS_TYPE.Focus()
            Return False
        End If

        'check PART_NO
        If tbxPART_NO.Text.Trim = "" Then
            msgErr("กรุณากรอก PART NO")
            tbxPART_NO.Focus()
            Return False
        End If

        'check GOODS_NAME
        If tbxGOODS_NAME.Text.Trim = "" Then
            msgErr("กรุณากรอก GOODS NAME")
            tbxGOODS_NAME.Focus()
            Return False
        End If

        'check REORDER
        If tbxREORDER.Text.Trim = "" Then
            msgErr("กรุณากรอก REORDER")
            tbxREORDER.Focus()
            Return False
        End If

        'check ORDER_QTY
        If tbxORDER_QTY.Text.Trim = "" Then
            msgErr("กรุณากรอก ORDER QTY")
            tbxORDER_QTY.Focus()
            Return False
        End If

        'check CUST_CODE
        If tbxCUST_CODE.Text.Trim = "" Then
            msgErr("กรุณากรอก CUST CODE")
            tbxCUST_CODE.Focus()
            Return False
        End If

        'check ST_AREA
        If tbxST_AREA.Text.Trim = "" Then
            msgErr("กรุณากรอก ST AREA")
            tbxST_AREA.Focus()
            Return False
        End If

        'check PCS_CAR
        If tbxPCS_CAR.Text.Trim = "" Then
            msgErr("กรุณากรอก PCS CAR")
            tbxPCS_CAR.Focus()
            Return False
        End If

        'check PROJECT
        If tbxPROJECT.Text.Trim = "" Then
            msgErr("กรุณากรอก PROJECT")
            tbxPROJECT.Focus()
            Return False
        End If

        'check ITEM
        If tbxITEM.Text.Trim = "" Then
            msgErr("กรุณากรอก ITEM")
            tbxITEM.Focus()
            Return False
        End If

        'check GROUP_PROJECT
        If tbxGROUP_PROJECT.Text.Trim = "" Then
            msgErr("กรุณากรอก GROUP PROJECT")
            tbxGROUP_PROJECT.Focus()
            Return False
        End If

        'check GROUP_SERIES
        If tbxGROUP_SERIES.Text.Trim = "" Then
            msgErr("กรุณากรอก GROUP SERIES")
            tbxGROUP_SERIES.Focus()
            Return False
        End If

        'check GROUP_GOODS
        If tbxGROUP_GOODS.Text.Trim = "" Then
            msgErr("กรุณากรอก GROUP GOODS")
            tbxGROUP_GOODS.Focus()
            Return False
        End If

        'check LOT_LEADER
        If tbxLOT_LEADER.Text.Trim = "" Then
            msgErr("กรุณากรอก LOT LEADER")
            tbxLOT_LEADER.Focus()
            Return False
        End If

        'check SELLER_CODE
        If tbxSELLER_CODE.Text.Trim = "" Then
            msgErr("กรุณากรอก SELLER CODE")
            tbxSELLER_CODE.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Validates the customer code against PS_CUSTOMER and fills the customer name from it.
    ''' </summary>
    Private Sub tbxCUST_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCUST_CODE.Leave
        ' Only an exactly empty box skips the lookup; a box holding only spaces is queried with an
        ' empty code.
        If tbxCUST_CODE.Text = "" Then
            tbxCUST_NAME.Text = ""
            Exit Sub
        End If

        sqlconn.Open()
        Try
            Dim reader As SqlDataReader
            Dim sqlCom As SqlCommand = sqlconn.CreateCommand

            With sqlCom
                .CommandText = "SELECT CCODE, CNAME FROM PS_CUSTOMER WHERE CCODE = @P_CCODE"
                .Parameters.AddWithValue("@P_CCODE", tbxCUST_CODE.Text.Trim)

                reader = .ExecuteReader
                If reader.Read Then
                    tbxCUST_NAME.Text = reader.Item("CNAME").ToString
                Else
                    ' An unknown customer code is wiped together with its name, and a "customer
                    ' code not found" message is shown.
                    tbxCUST_CODE.Text = ""
                    tbxCUST_NAME.Text = ""
                    msgErr("ไม่พบรหัสลูกค้าที่ระบุ")
                End If
            End With
            reader.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs checkSave, then sends all fields to REF17_SAVE in one transaction, and on success
    ''' clears the form and reloads the picker.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If checkSave() = False Then Exit Sub

        Dim IsComplete As Boolean = False

        Dim sqlTran As SqlTransaction = Nothing

        Try
            sqlconn.Open()
            sqlTran = sqlconn.BeginTransaction
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand()

            With sqlComm
                .Transaction = sqlTran
                .CommandType = CommandType.StoredProcedure
                ' CommandTimeout is in seconds, so the procedure may run up to 1000 seconds before
                ' failing.
                .CommandTimeout = 1000
                .CommandText = "[REF17_SAVE]"
                .Parameters.AddWithValue("@P_GOODS_CODE", tbxGOODS_CODE.Text.Trim)
                .Parameters.AddWithValue("@P_GOODS_TYPE", tbxGOODS_TYPE.Text.Trim)
                .Parameters.AddWithValue("@P_PART_NO", tbxPART_NO.Text.Trim)
                .Parameters.AddWithValue("@P_GOODS_NAME", tbxGOODS_NAME.Text.Trim)
                ' The check box becomes "*" when ticked and database null otherwise, the inverse
                ' of the reading in getData.
                .Parameters.AddWithValue("@P_OUTSIZE_FLAG", IIf(chkOUTSIZE_FLAG.Checked, "*", DBNull.Value))
                .Parameters.AddWithValue("@P_REORDER", tbxREORDER.Text.Trim)
                .Parameters.AddWithValue("@P_ORDER_QTY", tbxORDER_QTY.Text.Trim)
                .Parameters.AddWithValue("@P_CUST_CODE", tbxCUST_CODE.Text.Trim)
                .Parameters.AddWithValue("@P_ST_AREA", tbxST_AREA.Text.Trim)
                .Parameters.AddWithValue("@P_PCS_CAR", tbxPCS_CAR.Text.Trim)
                .Parameters.AddWithValue("@P_PROJECT", tbxPROJECT.Text.Trim)
                .Parameters.AddWithValue("@P_ITEM", tbxITEM.Text.Trim)
                .Parameters.AddWithValue("@P_GROUP_PROJECT", tbxGROUP_PROJECT.Text.Trim)
                .Parameters.AddWithValue("@P_GROUP_SERIES", tbxGROUP_SERIES.Text.Trim)
                .Parameters.AddWithValue("@P_GROUP_GOODS", tbxGROUP_GOODS.Text.Trim)
                .Parameters.AddWithValue("@P_LOT_LEADER", tbxLOT_LEADER.Text.Trim)
                .Parameters.AddWithValue("@P_SELLER_CODE", tbxSELLER_CODE.Text.Trim)
                .Parameters.AddWithValue("@P_CANCEL_FLAG", IIf(chkCANCEL_FLAG.Checked, "*", DBNull.Value))
                ' The user id saved comes from LoginUser, not from tbxUSER_ID.
                .Parameters.AddWithValue("@P_USER_ID", LoginUser)

                .ExecuteNonQuery()
                sqlTran.Commit()

                IsComplete = True
            End With
        Catch ex As Exception
            ' sqlTran stays Nothing if Open or BeginTransaction failed, and in that case there is
            ' nothing to roll back.
            If sqlTran IsNot Nothing Then sqlTran.Rollback()
            IsComplete = False
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Reached after Finally has closed sqlconn, so reopening it here for the reload does not
        ' throw.
        If IsComplete Then
            msgOK("บันทึกข้อมูลเรียบร้อย")

            clearData()

            sqlconn.Open()

            tbxGOODS_CODE.initializeData(sqlconn, sqlStr, 1, 2, "Code", "Name", 80, 270)

            sqlconn.Close()
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Deleting needs the same full validation as saving, so every required box must be filled,
        ' not just the code.
        If checkSave() = False Then Exit Sub

        ' Deletes only if the user answers Yes to the prompt naming the trimmed goods code.
        If msgQA("ต้องการลบข้อมูลของสินค้ารหัส " & tbxGOODS_CODE.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim IsComplete As Boolean = False

            Dim sqlTran As SqlTransaction = Nothing

            Try
                sqlconn.Open()
                sqlTran = sqlconn.BeginTransaction
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand()

                With sqlComm
                    .Transaction = sqlTran
                    .CommandType = CommandType.StoredProcedure
                    ' Delete gets a 100-second timeout, shorter than save.
                    .CommandTimeout = 100
                    .CommandText = "[REF17_DELETE]"
                    .Parameters.AddWithValue("@P_GOODS_CODE", tbxGOODS_CODE.Text.Trim)

                    .ExecuteNonQuery()
                    sqlTran.Commit()

                    IsComplete = True
                End With
            Catch ex As Exception
                If sqlTran IsNot Nothing Then sqlTran.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If IsComplete Then
                msgOK("ลบข้อมูลเรียบร้อย")

                clearData()

                sqlconn.Open()
                tbxGOODS_CODE.initializeData(sqlconn, sqlStr, 1, 2, "Code", "Name", 80, 270)
                sqlconn.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Empties every field and check box, then rebuilds the picker list from the table.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()

        sqlconn.Open()
        tbxGOODS_CODE.initializeData(sqlconn, sqlStr, 1, 2, "Code", "Name", 80, 270)
        sqlconn.Close()
    End Sub
End Class
