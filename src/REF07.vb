' Keeps rows of PS_PRODUCT_STRUCTURE, keyed by model and part code, through one form. On load and
' on CLEAR, three lookup boxes are filled from PS_MODEL, PS_CUSTOMER and PS_PROJECT. Every routine
' opens and closes the one shared connection itself, so their calls must not overlap. Leaving the
' part box with both keys filled reads the row into the form. SAVE runs REF07_PROC001 and CANCEL
' runs REF07_PROC002 or REF07_PROC003, and each then reloads the row so the button captions match
' what is stored.
Imports System.Data.SqlClient
Public Class REF07
    ''' <summary>
    ''' Stays closed between events; each routine opens it just before its own commands and closes
    ''' it when they finish.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection
    ''' <summary>
    ''' Each lookup query returns two columns sorted by the first, and refreshData hands them to the
    ''' matching lookup box.
    ''' </summary>
    Private lookupSQL As String = "SELECT [MODEL], [PROJECT] FROM PS_MODEL ORDER BY [MODEL] "
    Private custSQL As String = "SELECT CCODE, CNAME FROM PS_CUSTOMER ORDER BY CCODE"
    Private projectSQL As String = "SELECT PROJECT, PROJECT_NAME FROM PS_PROJECT ORDER BY PROJECT"
    Private Sub REF07_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The main-menu entry for this form is switched back on only here, when the form closes.
        mainMenu.mnuREF07.Enabled = True
    End Sub

    Private Sub REF07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string has to be set before refreshData opens the connection.
        sqlconn.ConnectionString = GetAccSqlConnString()

        'clear old data
        clearData()
        refreshData()
    End Sub
    Private Sub refreshData()
        ' It is opened once for all three initializeData calls, which are given the already open
        ' connection.
        sqlconn.Open()

        tbxMODEL.initializeData(sqlconn, lookupSQL, 1, 1, "MODEL", "Project", 80, 270)
        tbxCCODE.initializeData(sqlconn, custSQL, 1, 2, "Code", "Customer Name", 80, 350)
        tbxPROJECT.initializeData(sqlconn, projectSQL, 1, 2, "Project", "Project Name", 80, 350)

        sqlconn.Close()
    End Sub
    Private Sub clearData()
        tbxCANCEL_DATE.Text = ""
        tbxCCODE.Text = ""
        tbxITEM.Text = ""
        tbxMODEL.Text = ""
        tbxPART_CODE.Text = ""
        tbxPCS_CAR.Text = ""
        tbxPROJECT.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        chkCANCEL_FLAG.Checked = False

        ' ADD with CANCEL disabled is the state for a pair not yet stored; getRecordData switches
        ' to UPDATE only when a row is found.
        btnSAVE.Text = "ADD"
        btnCANCEL.Enabled = False
    End Sub
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        ' Clearing also re-runs the lookup queries, so models, customers or projects added since
        ' the form loaded show up.
        refreshData()
    End Sub
    ''' <summary>
    ''' Loads the structure line of the model and part on screen; a pair not stored yet leaves the
    ''' rest of the form blank in ADD mode.
    ''' </summary>
    Private Sub getRecordData()
        Dim model As String = tbxMODEL.Text.Trim
        Dim partCode As String = tbxPART_CODE.Text.Trim
        ' clearData also empties the two keys, so they are put back.
        clearData()
        tbxMODEL.Text = model
        tbxPART_CODE.Text = partCode

        sqlconn.Open()
        Try
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            ' CONVERT style 103 turns both dates into ten-character day/month/year text, which
            ' goes straight into the boxes.
            sqlcmd.CommandText = "SELECT [ITEM], [CCODE], [PROJECT], [PCS_CAR], [CANCEL_FLAG], CONVERT(VARCHAR(10), [CANCEL_DATE], 103) [CANCEL_DATE], " & _
                                 "[USER_ID], CONVERT(VARCHAR(10), [UPDATE_DATE], 103) [UPDATE_DATE] FROM [PS_PRODUCT_STRUCTURE] " & _
                                 "WHERE [MODEL] = @MODEL AND [PART_CODE] = @PART_CODE"
            sqlcmd.Parameters.AddWithValue("@MODEL", model)
            sqlcmd.Parameters.AddWithValue("@PART_CODE", partCode)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            ' At most one row is read; with no match the form stays as clearData left it, in ADD
            ' mode, with only the two keys filled.
            If sdr.Read Then
                tbxITEM.Text = sdr.Item("ITEM").ToString
                tbxCCODE.Text = sdr.Item("CCODE").ToString
                tbxPROJECT.Text = sdr.Item("PROJECT").ToString
                tbxPCS_CAR.Text = sdr.Item("PCS_CAR").ToString
                ' "*" marks a cancelled line, as REF05 keeps a cancelled model.
                chkCANCEL_FLAG.Checked = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", True, False)
                tbxCANCEL_DATE.Text = sdr.Item("CANCEL_DATE").ToString
                tbxUSER_ID.Text = sdr.Item("USER_ID").ToString
                tbxUPDATE_DATE.Text = sdr.Item("UPDATE_DATE").ToString

                ' btnCANCEL_Click picks its action by this caption.
                btnSAVE.Text = "UPDATE"
                ' A cancelled line offers RE-USE and an active one offers DELETE, and
                ' btnCANCEL_Click branches on this text.
                btnCANCEL.Text = IIf(chkCANCEL_FLAG.Checked, "RE-USE", "DELETE")
                btnCANCEL.Enabled = True
            End If
            sdr.Close()

        Catch ex As Exception
            ' Any error during the read is shown as a message box, and Finally still closes the
            ' connection.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
    Private Sub tbxPART_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxPART_CODE.Leave
        ' The line is keyed by model and part: with either blank there is nothing to load.
        If tbxMODEL.Text.Trim = "" Or tbxPART_CODE.Text.Trim = "" Then Exit Sub
        getRecordData()
    End Sub
    Private Function ValidateSave() As Boolean
        ' The checks stop at the first empty field, show a message naming it and focus it; for the
        ' model box, focus goes to its inner PopupContainerEdit1. ITEM, CCODE and PROJECT may be
        ' left blank.
        If tbxMODEL.Text.Trim = "" Then MsgBox("กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล") : tbxMODEL.PopupContainerEdit1.Focus() : Return False
        If tbxPART_CODE.Text.Trim = "" Then MsgBox("กรุณากรอก [รหัสชิ้นส่วนงานปั๊ม] ก่อนบันทึกข้อมูล") : tbxPART_CODE.Focus() : Return False
        If tbxPCS_CAR.Text.Trim = "" Then MsgBox("กรุณากรอก [จำนวนชิ้นต่อคัน] ก่อนบันทึกข้อมูล") : tbxPCS_CAR.Focus() : Return False
        Return True
    End Function
    Private Sub SaveData()
        ' REF07_PROC001 adds the line or updates it by model and part.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF07_PROC001]"
            sqlcmd.Parameters.AddWithValue("@P_MODEL", tbxMODEL.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_PART_CODE", tbxPART_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_ITEM", tbxITEM.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_CCODE", tbxCCODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_PROJECT", tbxPROJECT.Text.Trim)
            ' Pieces per car is sent as the trimmed text typed in, not as a number.
            sqlcmd.Parameters.AddWithValue("@P_PCS_CAR", tbxPCS_CAR.Text.Trim)
            ' LoginUser is sent as the user who made the change, here and in CancelData.
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs REF07_PROC002 (cancels the line) or REF07_PROC003 (takes it back into use).
    ''' </summary>
    Private Sub CancelData(ByVal procName As String, ByVal doneText As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            ' Callers pass the procedure name already in square brackets.
            sqlcmd.CommandText = procName
            sqlcmd.Parameters.AddWithValue("@P_MODEL", tbxMODEL.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_PART_CODE", tbxPART_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            MsgBox(doneText)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' When a check fails, nothing is sent to the database and the form is left as it is.
        If ValidateSave() = False Then Exit Sub
        SaveData()
        ' Reloading shows the line as stored and sets the buttons to match it.
        getRecordData()
    End Sub
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Only the delete path asks first, as in REF05.
        If btnCANCEL.Text = "RE-USE" Then
            CancelData("[REF07_PROC003]", "Recover Data Completed.")
            ' The reload reads the flag again; after RE-USE the box is unchecked and the button
            ' reads DELETE.
            getRecordData()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            CancelData("[REF07_PROC002]", "Delete Data Completed.")
            ' After a delete the line reloads as cancelled, so the same button now offers RE-USE.
            getRecordData()
        End If
    End Sub
End Class
