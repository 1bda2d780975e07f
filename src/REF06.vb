Partial Public Class REF06
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One connection serves every query on this screen; each method opens and closes it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    Private Sub REF06_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enable the menu entry here, because it stays disabled while this form is open to stop
        ' a second copy.
        mainMenu.mnuREF06.Enabled = True
    End Sub

    Private Sub REF06_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set here, once, before any handler runs a query, because
        ' LoadDetail, SaveData and CancelData open sqlconn without setting it themselves.
        sqlconn.ConnectionString = GetAccSqlConnString()
        ' Reset the inputs every time the form opens.
        clearData()
    End Sub

    ''' <summary>
    ''' Empties every box but the part code (the part, then a line for each cutting step 1-6 and
    ''' each pressing step 1-10) and puts the buttons back to ADD.
    ''' </summary>
    Private Sub clearData()
        ' Blanks the part header boxes; tbxPART_CODE is left alone so that tbxPART_CODE_Leave can
        ' clear the form and then still look up the code the user just typed.
        tbxPART_NUMBER.Text = "" : tbxPART_NAME1.Text = "" : tbxPART_NAME2.Text = "" : CCODE.Text = "" : tbxPROCESS.Text = ""
        tbxSPEC.Text = "" : tbxTHICKNESS.Text = "" : tbxBASE_SPEC.Text = "" : tbxBASE_THICKNESS.Text = "" : tbxNONIMAL_WEIGHT.Text = ""
        tbxFROM_CODE.Text = "" : tbxLAST_SIZE.Text = "" : tbxLAST_WT.Text = "" : tbxLAST_PCS.Text = ""
        ' Each cutting step 1 to 6 has the same seven boxes. All of them are blanked, so no value
        ' from a part shown earlier carries over into a new entry.
        tbxCUT_SIZE1.Text = "" : tbxCUT_MC1.Text = "" : tbxCUT_WT1.Text = "" : tbxCUT_PCS1.Text = "" : tbxCUT_SPH1.Text = "" : tbxLOC_TIME1.Text = "" : tbxCUT_TIME1.Text = ""
        tbxCUT_SIZE2.Text = "" : tbxCUT_MC2.Text = "" : tbxCUT_WT2.Text = "" : tbxCUT_PCS2.Text = "" : tbxCUT_SPH2.Text = "" : tbxLOC_TIME2.Text = "" : tbxCUT_TIME2.Text = ""
        tbxCUT_SIZE3.Text = "" : tbxCUT_MC3.Text = "" : tbxCUT_WT3.Text = "" : tbxCUT_PCS3.Text = "" : tbxCUT_SPH3.Text = "" : tbxLOC_TIME3.Text = "" : tbxCUT_TIME3.Text = ""
        tbxCUT_SIZE4.Text = "" : tbxCUT_MC4.Text = "" : tbxCUT_WT4.Text = "" : tbxCUT_PCS4.Text = "" : tbxCUT_SPH4.Text = "" : tbxLOC_TIME4.Text = "" : tbxCUT_TIME4.Text = ""
        tbxCUT_SIZE5.Text = "" : tbxCUT_MC5.Text = "" : tbxCUT_WT5.Text = "" : tbxCUT_PCS5.Text = "" : tbxCUT_SPH5.Text = "" : tbxLOC_TIME5.Text = "" : tbxCUT_TIME5.Text = ""
        tbxCUT_SIZE6.Text = "" : tbxCUT_MC6.Text = "" : tbxCUT_WT6.Text = "" : tbxCUT_PCS6.Text = "" : tbxCUT_SPH6.Text = "" : tbxLOC_TIME6.Text = "" : tbxCUT_TIME6.Text = ""
        ' The pressing steps 1 to 10 are cleared the same way, seven boxes per step, matching the
        ' columns LoadDetail fills and the parameters of REF06_PROC004.
        tbxPRO1.Text = "" : tbxDIE1.Text = "" : tbxPS_MC1.Text = "" : tbxPS_SPH1.Text = "" : tbxSETUP1.Text = "" : tbxSETDWN1.Text = "" : tbxPS_TIME1.Text = ""
        tbxPRO2.Text = "" : tbxDIE2.Text = "" : tbxPS_MC2.Text = "" : tbxPS_SPH2.Text = "" : tbxSETUP2.Text = "" : tbxSETDWN2.Text = "" : tbxPS_TIME2.Text = ""
        tbxPRO3.Text = "" : tbxDIE3.Text = "" : tbxPS_MC3.Text = "" : tbxPS_SPH3.Text = "" : tbxSETUP3.Text = "" : tbxSETDWN3.Text = "" : tbxPS_TIME3.Text = ""
        tbxPRO4.Text = "" : tbxDIE4.Text = "" : tbxPS_MC4.Text = "" : tbxPS_SPH4.Text = "" : tbxSETUP4.Text = "" : tbxSETDWN4.Text = "" : tbxPS_TIME4.Text = ""
        tbxPRO5.Text = "" : tbxDIE5.Text = "" : tbxPS_MC5.Text = "" : tbxPS_SPH5.Text = "" : tbxSETUP5.Text = "" : tbxSETDWN5.Text = "" : tbxPS_TIME5.Text = ""
        tbxPRO6.Text = "" : tbxDIE6.Text = "" : tbxPS_MC6.Text = "" : tbxPS_SPH6.Text = "" : tbxSETUP6.Text = "" : tbxSETDWN6.Text = "" : tbxPS_TIME6.Text = ""
        tbxPRO7.Text = "" : tbxDIE7.Text = "" : tbxPS_MC7.Text = "" : tbxPS_SPH7.Text = "" : tbxSETUP7.Text = "" : tbxSETDWN7.Text = "" : tbxPS_TIME7.Text = ""
        tbxPRO8.Text = "" : tbxDIE8.Text = "" : tbxPS_MC8.Text = "" : tbxPS_SPH8.Text = "" : tbxSETUP8.Text = "" : tbxSETDWN8.Text = "" : tbxPS_TIME8.Text = ""
        tbxPRO9.Text = "" : tbxDIE9.Text = "" : tbxPS_MC9.Text = "" : tbxPS_SPH9.Text = "" : tbxSETUP9.Text = "" : tbxSETDWN9.Text = "" : tbxPS_TIME9.Text = ""
        tbxPRO10.Text = "" : tbxDIE10.Text = "" : tbxPS_MC10.Text = "" : tbxPS_SPH10.Text = "" : tbxSETUP10.Text = "" : tbxSETDWN10.Text = "" : tbxPS_TIME10.Text = ""
        ' These two boxes are only ever filled by LoadDetail. SaveData never reads them and sends
        ' LoginUser as the user instead.
        tbxUSER_ID.Text = "" : tbxUPDATE_DATE.Text = ""

        ' ADD is only a caption. SaveData calls the same procedures whatever this button says, so
        ' the mode shown does not change what is sent.
        btnSAVE.Text = "ADD"
        ' The cancel button keeps whatever caption it had. It stays disabled until LoadDetail
        ' finds a row and writes a fresh caption.
        btnCANCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks up the code in tbxPART_CODE and, if a row exists, fills every box and switches to
    ''' UPDATE mode. If no row exists it changes nothing, so callers that want a blank form must
    ''' call clearData first. Any error is shown in a message box, and the connection is closed
    ''' either way.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' SELECT * brings every column. The extra column converts UPDATE_DATE with style 103
            ' into dd/mm/yyyy text under the alias UPDATED_AT, which is what the date box shows.
            sqlcmd.CommandText = " SELECT *, CONVERT(VARCHAR(10), UPDATE_DATE, 103) [UPDATED_AT] FROM [PS_PART] WHERE [PART_CODE] = @PART_CODE "
            ' The code is trimmed here just as SaveData trims it, so typing " P01 " finds the row
            ' that was saved as "P01".
            sqlcmd.Parameters.AddWithValue("@PART_CODE", tbxPART_CODE.Text.Trim)
            Dim sdr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first row is read. Every query and procedure on this screen treats
            ' PART_CODE as the key of a part.
            If sdr.Read Then
                ' Replaces the typed text with the code as stored, so the box shows the same value
                ' that later saves and cancels will send.
                tbxPART_CODE.Text = sdr.Item("PART_CODE").ToString
                ' Calling ToString on a NULL column gives an empty string, so empty database
                ' columns simply show as empty boxes rather than raising an error.
                tbxPART_NUMBER.Text = sdr.Item("PART_NUMBER").ToString : tbxPART_NAME1.Text = sdr.Item("PART_NAME1").ToString : tbxPART_NAME2.Text = sdr.Item("PART_NAME2").ToString
                CCODE.Text = sdr.Item("CCODE").ToString : tbxPROCESS.Text = sdr.Item("PROCESS").ToString : tbxSPEC.Text = sdr.Item("SPEC").ToString
                tbxTHICKNESS.Text = sdr.Item("THICKNESS").ToString : tbxBASE_SPEC.Text = sdr.Item("BASE_SPEC").ToString : tbxBASE_THICKNESS.Text = sdr.Item("BASE_THICKNESS").ToString
                tbxNONIMAL_WEIGHT.Text = sdr.Item("NONIMAL_WEIGHT").ToString : tbxFROM_CODE.Text = sdr.Item("FROM_CODE").ToString : tbxLAST_SIZE.Text = sdr.Item("LAST_SIZE").ToString
                tbxLAST_WT.Text = sdr.Item("LAST_WT").ToString : tbxLAST_PCS.Text = sdr.Item("LAST_PCS").ToString
                ' The cutting step columns carry the same names, minus the P_ prefix, as the
                ' parameters SaveData passes to REF06_PROC001, step by step from 1 to 6.
                tbxCUT_SIZE1.Text = sdr.Item("CUT_SIZE1").ToString : tbxCUT_MC1.Text = sdr.Item("CUT_MC1").ToString : tbxCUT_WT1.Text = sdr.Item("CUT_WT1").ToString : tbxCUT_PCS1.Text = sdr.Item("CUT_PCS1").ToString
                tbxCUT_SPH1.Text = sdr.Item("CUT_SPH1").ToString : tbxLOC_TIME1.Text = sdr.Item("LOC_TIME1").ToString : tbxCUT_TIME1.Text = sdr.Item("CUT_TIME1").ToString
                tbxCUT_SIZE2.Text = sdr.Item("CUT_SIZE2").ToString : tbxCUT_MC2.Text = sdr.Item("CUT_MC2").ToString : tbxCUT_WT2.Text = sdr.Item("CUT_WT2").ToString : tbxCUT_PCS2.Text = sdr.Item("CUT_PCS2").ToString
                tbxCUT_SPH2.Text = sdr.Item("CUT_SPH2").ToString : tbxLOC_TIME2.Text = sdr.Item("LOC_TIME2").ToString : tbxCUT_TIME2.Text = sdr.Item("CUT_TIME2").ToString
                tbxCUT_SIZE3.Text = sdr.Item("CUT_SIZE3").ToString : tbxCUT_MC3.Text = sdr.Item("CUT_MC3").ToString : tbxCUT_WT3.Text = sdr.Item("CUT_WT3").ToString : tbxCUT_PCS3.Text = sdr.Item("CUT_PCS3").ToString
                tbxCUT_SPH3.Text = sdr.Item("CUT_SPH3").ToString : tbxLOC_TIME3.Text = sdr.Item("LOC_TIME3").ToString : tbxCUT_TIME3.Text = sdr.Item("CUT_TIME3").ToString
                tbxCUT_SIZE4.Text = sdr.Item("CUT_SIZE4").ToString : tbxCUT_MC4.Text = sdr.Item("CUT_MC4").ToString : tbxCUT_WT4.Text = sdr.Item("CUT_WT4").ToString : tbxCUT_PCS4.Text = sdr.Item("CUT_PCS4").ToString
                tbxCUT_SPH4.Text = sdr.Item("CUT_SPH4").ToString : tbxLOC_TIME4.Text = sdr.Item("LOC_TIME4").ToString : tbxCUT_TIME4.Text = sdr.Item("CUT_TIME4").ToString
                tbxCUT_SIZE5.Text = sdr.Item("CUT_SIZE5").ToString : tbxCUT_MC5.Text = sdr.Item("CUT_MC5").ToString : tbxCUT_WT5.Text = sdr.Item("CUT_WT5").ToString : tbxCUT_PCS5.Text = sdr.Item("CUT_PCS5").ToString
                tbxCUT_SPH5.Text = sdr.Item("CUT_SPH5").ToString : tbxLOC_TIME5.Text = sdr.Item("LOC_TIME5").ToString : tbxCUT_TIME5.Text = sdr.Item("CUT_TIME5").ToString
                tbxCUT_SIZE6.Text = sdr.Item("CUT_SIZE6").ToString : tbxCUT_MC6.Text = sdr.Item("CUT_MC6").ToString : tbxCUT_WT6.Text = sdr.Item("CUT_WT6").ToString : tbxCUT_PCS6.Text = sdr.Item("CUT_PCS6").ToString
                tbxCUT_SPH6.Text = sdr.Item("CUT_SPH6").ToString : tbxLOC_TIME6.Text = sdr.Item("LOC_TIME6").ToString : tbxCUT_TIME6.Text = sdr.Item("CUT_TIME6").ToString
                ' The pressing step columns PRO1 to PS_TIME10 match the parameters SaveData passes
                ' to REF06_PROC004.
                tbxPRO1.Text = sdr.Item("PRO1").ToString : tbxDIE1.Text = sdr.Item("DIE1").ToString : tbxPS_MC1.Text = sdr.Item("PS_MC1").ToString : tbxPS_SPH1.Text = sdr.Item("PS_SPH1").ToString
                tbxSETUP1.Text = sdr.Item("SETUP1").ToString : tbxSETDWN1.Text = sdr.Item("SETDWN1").ToString : tbxPS_TIME1.Text = sdr.Item("PS_TIME1").ToString
                tbxPRO2.Text = sdr.Item("PRO2").ToString : tbxDIE2.Text = sdr.Item("DIE2").ToString : tbxPS_MC2.Text = sdr.Item("PS_MC2").ToString : tbxPS_SPH2.Text = sdr.Item("PS_SPH2").ToString
                tbxSETUP2.Text = sdr.Item("SETUP2").ToString : tbxSETDWN2.Text = sdr.Item("SETDWN2").ToString : tbxPS_TIME2.Text = sdr.Item("PS_TIME2").ToString
                tbxPRO3.Text = sdr.Item("PRO3").ToString : tbxDIE3.Text = sdr.Item("DIE3").ToString : tbxPS_MC3.Text = sdr.Item("PS_MC3").ToString : tbxPS_SPH3.Text = sdr.Item("PS_SPH3").ToString
                tbxSETUP3.Text = sdr.Item("SETUP3").ToString : tbxSETDWN3.Text = sdr.Item("SETDWN3").ToString : tbxPS_TIME3.Text = sdr.Item("PS_TIME3").ToString
                tbxPRO4.Text = sdr.Item("PRO4").ToString : tbxDIE4.Text = sdr.Item("DIE4").ToString : tbxPS_MC4.Text = sdr.Item("PS_MC4").ToString : tbxPS_SPH4.Text = sdr.Item("PS_SPH4").ToString
                tbxSETUP4.Text = sdr.Item("SETUP4").ToString : tbxSETDWN4.Text = sdr.Item("SETDWN4").ToString : tbxPS_TIME4.Text = sdr.Item("PS_TIME4").ToString
                tbxPRO5.Text = sdr.Item("PRO5").ToString : tbxDIE5.Text = sdr.Item("DIE5").ToString : tbxPS_MC5.Text = sdr.Item("PS_MC5").ToString : tbxPS_SPH5.Text = sdr.Item("PS_SPH5").ToString
                tbxSETUP5.Text = sdr.Item("SETUP5").ToString : tbxSETDWN5.Text = sdr.Item("SETDWN5").ToString : tbxPS_TIME5.Text = sdr.Item("PS_TIME5").ToString
                tbxPRO6.Text = sdr.Item("PRO6").ToString : tbxDIE6.Text = sdr.Item("DIE6").ToString : tbxPS_MC6.Text = sdr.Item("PS_MC6").ToString : tbxPS_SPH6.Text = sdr.Item("PS_SPH6").ToString
                tbxSETUP6.Text = sdr.Item("SETUP6").ToString : tbxSETDWN6.Text = sdr.Item("SETDWN6").ToString : tbxPS_TIME6.Text = sdr.Item("PS_TIME6").ToString
                tbxPRO7.Text = sdr.Item("PRO7").ToString : tbxDIE7.Text = sdr.Item("DIE7").ToString : tbxPS_MC7.Text = sdr.Item("PS_MC7").ToString : tbxPS_SPH7.Text = sdr.Item("PS_SPH7").ToString
                tbxSETUP7.Text = sdr.Item("SETUP7").ToString : tbxSETDWN7.Text = sdr.Item("SETDWN7").ToString : tbxPS_TIME7.Text = sdr.Item("PS_TIME7").ToString
                tbxPRO8.Text = sdr.Item("PRO8").ToString : tbxDIE8.Text = sdr.Item("DIE8").ToString : tbxPS_MC8.Text = sdr.Item("PS_MC8").ToString : tbxPS_SPH8.Text = sdr.Item("PS_SPH8").ToString
                tbxSETUP8.Text = sdr.Item("SETUP8").ToString : tbxSETDWN8.Text = sdr.Item("SETDWN8").ToString : tbxPS_TIME8.Text = sdr.Item("PS_TIME8").ToString
                tbxPRO9.Text = sdr.Item("PRO9").ToString : tbxDIE9.Text = sdr.Item("DIE9").ToString : tbxPS_MC9.Text = sdr.Item("PS_MC9").ToString : tbxPS_SPH9.Text = sdr.Item("PS_SPH9").ToString
                tbxSETUP9.Text = sdr.Item("SETUP9").ToString : tbxSETDWN9.Text = sdr.Item("SETDWN9").ToString : tbxPS_TIME9.Text = sdr.Item("PS_TIME9").ToString
                tbxPRO10.Text = sdr.Item("PRO10").ToString : tbxDIE10.Text = sdr.Item("DIE10").ToString : tbxPS_MC10.Text = sdr.Item("PS_MC10").ToString : tbxPS_SPH10.Text = sdr.Item("PS_SPH10").ToString
                tbxSETUP10.Text = sdr.Item("SETUP10").ToString : tbxSETDWN10.Text = sdr.Item("SETDWN10").ToString : tbxPS_TIME10.Text = sdr.Item("PS_TIME10").ToString
                ' UPDATED_AT is the formatted alias from the query, not the raw UPDATE_DATE value.
                tbxUSER_ID.Text = sdr.Item("USER_ID").ToString : tbxUPDATE_DATE.Text = sdr.Item("UPDATED_AT").ToString

                ' A cancelled part ("*") shows only in the caption, which btnCANCEL_Click acts on.
                btnSAVE.Text = "UPDATE"
                ' CANCEL_FLAG is compared as text. "*" gives RE-USE; any other value, including
                ' NULL (which becomes an empty string), gives DELETE.
                btnCANCEL.Text = IIf(sdr.Item("CANCEL_FLAG").ToString = "*", "RE-USE", "DELETE")
                ' The button is enabled only here, so it can be pressed only while a stored part
                ' is shown.
                btnCANCEL.Enabled = True
            End If
            ' The reader is closed before the Finally block closes the connection.
            sdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the three required boxes in order and stops at the first empty one: it shows a
    ''' message, moves focus to that box and returns False, so btnSAVE_Click does nothing more.
    ''' Every other box may stay empty and is sent as an empty string.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' Because the text is trimmed, a box holding only spaces counts as empty.
        If tbxPART_CODE.Text.Trim = "" Then MsgBox("กรุณากรอก [PART CODE] ก่อนบันทึกข้อมูล") : tbxPART_CODE.Focus() : Return False
        If tbxPART_NUMBER.Text.Trim = "" Then MsgBox("กรุณากรอก [PART NUMBER] ก่อนบันทึกข้อมูล") : tbxPART_NUMBER.Focus() : Return False
        If tbxPART_NAME1.Text.Trim = "" Then MsgBox("กรุณากรอก [PART NAME] ก่อนบันทึกข้อมูล") : tbxPART_NAME1.Focus() : Return False
        Return True
    End Function

    ''' <summary>
    ''' Builds both procedure calls from the trimmed text of every box. Each value is passed as a
    ''' string parameter.
    ''' </summary>
    Private Sub SaveData()
        ' REF06_PROC001 adds or updates the part with its cutting steps, REF06_PROC004 then stores
        ' its pressing steps; both or neither are kept.
        Dim tran As SqlClient.SqlTransaction = Nothing
        Try
            sqlconn.Open()
            ' Both procedure calls run on this one connection inside this transaction.
            tran = sqlconn.BeginTransaction
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' In SqlClient, a command run on a connection with an open transaction must be given
            ' that transaction; without this line ExecuteNonQuery throws an error.
            sqlcmd.Transaction = tran
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[REF06_PROC001]"
            With sqlcmd.Parameters
                .AddWithValue("@P_PART_CODE", tbxPART_CODE.Text.Trim) : .AddWithValue("@P_PART_NUMBER", tbxPART_NUMBER.Text.Trim) : .AddWithValue("@P_PART_NAME1", tbxPART_NAME1.Text.Trim)
                .AddWithValue("@P_PART_NAME2", tbxPART_NAME2.Text.Trim) : .AddWithValue("@P_CCODE", CCODE.Text.Trim) : .AddWithValue("@P_PROCESS", tbxPROCESS.Text.Trim)
                .AddWithValue("@P_SPEC", tbxSPEC.Text.Trim) : .AddWithValue("@P_THICKNESS", tbxTHICKNESS.Text.Trim) : .AddWithValue("@P_BASE_SPEC", tbxBASE_SPEC.Text.Trim)
                .AddWithValue("@P_BASE_THICKNESS", tbxBASE_THICKNESS.Text.Trim) : .AddWithValue("@P_NONIMAL_WEIGHT", tbxNONIMAL_WEIGHT.Text.Trim) : .AddWithValue("@P_FROM_CODE", tbxFROM_CODE.Text.Trim)
                .AddWithValue("@P_LAST_SIZE", tbxLAST_SIZE.Text.Trim) : .AddWithValue("@P_LAST_WT", tbxLAST_WT.Text.Trim) : .AddWithValue("@P_LAST_PCS", tbxLAST_PCS.Text.Trim)
                .AddWithValue("@P_CUT_SIZE1", tbxCUT_SIZE1.Text.Trim) : .AddWithValue("@P_CUT_MC1", tbxCUT_MC1.Text.Trim) : .AddWithValue("@P_CUT_WT1", tbxCUT_WT1.Text.Trim) : .AddWithValue("@P_CUT_PCS1", tbxCUT_PCS1.Text.Trim)
                .AddWithValue("@P_CUT_SPH1", tbxCUT_SPH1.Text.Trim) : .AddWithValue("@P_LOC_TIME1", tbxLOC_TIME1.Text.Trim) : .AddWithValue("@P_CUT_TIME1", tbxCUT_TIME1.Text.Trim)
                .AddWithValue("@P_CUT_SIZE2", tbxCUT_SIZE2.Text.Trim) : .AddWithValue("@P_CUT_MC2", tbxCUT_MC2.Text.Trim) : .AddWithValue("@P_CUT_WT2", tbxCUT_WT2.Text.Trim) : .AddWithValue("@P_CUT_PCS2", tbxCUT_PCS2.Text.Trim)
                .AddWithValue("@P_CUT_SPH2", tbxCUT_SPH2.Text.Trim) : .AddWithValue("@P_LOC_TIME2", tbxLOC_TIME2.Text.Trim) : .AddWithValue("@P_CUT_TIME2", tbxCUT_TIME2.Text.Trim)
                .AddWithValue("@P_CUT_SIZE3", tbxCUT_SIZE3.Text.Trim) : .AddWithValue("@P_CUT_MC3", tbxCUT_MC3.Text.Trim) : .AddWithValue("@P_CUT_WT3", tbxCUT_WT3.Text.Trim) : .AddWithValue("@P_CUT_PCS3", tbxCUT_PCS3.Text.Trim)
                .AddWithValue("@P_CUT_SPH3", tbxCUT_SPH3.Text.Trim) : .AddWithValue("@P_LOC_TIME3", tbxLOC_TIME3.Text.Trim) : .AddWithValue("@P_CUT_TIME3", tbxCUT_TIME3.Text.Trim)
                .AddWithValue("@P_CUT_SIZE4", tbxCUT_SIZE4.Text.Trim) : .AddWithValue("@P_CUT_MC4", tbxCUT_MC4.Text.Trim) : .AddWithValue("@P_CUT_WT4", tbxCUT_WT4.Text.Trim) : .AddWithValue("@P_CUT_PCS4", tbxCUT_PCS4.Text.Trim)
                .AddWithValue("@P_CUT_SPH4", tbxCUT_SPH4.Text.Trim) : .AddWithValue("@P_LOC_TIME4", tbxLOC_TIME4.Text.Trim) : .AddWithValue("@P_CUT_TIME4", tbxCUT_TIME4.Text.Trim)
                .AddWithValue("@P_CUT_SIZE5", tbxCUT_SIZE5.Text.Trim) : .AddWithValue("@P_CUT_MC5", tbxCUT_MC5.Text.Trim) : .AddWithValue("@P_CUT_WT5", tbxCUT_WT5.Text.Trim) : .AddWithValue("@P_CUT_PCS5", tbxCUT_PCS5.Text.Trim)
                .AddWithValue("@P_CUT_SPH5", tbxCUT_SPH5.Text.Trim) : .AddWithValue("@P_LOC_TIME5", tbxLOC_TIME5.Text.Trim) : .AddWithValue("@P_CUT_TIME5", tbxCUT_TIME5.Text.Trim)
                .AddWithValue("@P_CUT_SIZE6", tbxCUT_SIZE6.Text.Trim) : .AddWithValue("@P_CUT_MC6", tbxCUT_MC6.Text.Trim) : .AddWithValue("@P_CUT_WT6", tbxCUT_WT6.Text.Trim) : .AddWithValue("@P_CUT_PCS6", tbxCUT_PCS6.Text.Trim)
                .AddWithValue("@P_CUT_SPH6", tbxCUT_SPH6.Text.Trim) : .AddWithValue("@P_LOC_TIME6", tbxLOC_TIME6.Text.Trim) : .AddWithValue("@P_CUT_TIME6", tbxCUT_TIME6.Text.Trim)
                ' The user comes from LoginUser, not from tbxUSER_ID. Both procedures receive it.
                .AddWithValue("@P_USER_ID", LoginUser)
            End With
            ' If this call fails, control jumps to the Catch, so REF06_PROC004 never runs for that
            ' save.
            sqlcmd.ExecuteNonQuery()

            ' Clear removes the first procedure's parameters. The connection, CommandType and
            ' Transaction stay on the command, so the second call reuses them.
            sqlcmd.Parameters.Clear()
            sqlcmd.CommandText = "[REF06_PROC004]"
            With sqlcmd.Parameters
                ' The same trimmed PART_CODE ties the pressing steps to the part that
                ' REF06_PROC001 has just written.
                .AddWithValue("@P_PART_CODE", tbxPART_CODE.Text.Trim)
                .AddWithValue("@P_PRO1", tbxPRO1.Text.Trim) : .AddWithValue("@P_DIE1", tbxDIE1.Text.Trim) : .AddWithValue("@P_PS_MC1", tbxPS_MC1.Text.Trim) : .AddWithValue("@P_PS_SPH1", tbxPS_SPH1.Text.Trim)
                .AddWithValue("@P_SETUP1", tbxSETUP1.Text.Trim) : .AddWithValue("@P_SETDWN1", tbxSETDWN1.Text.Trim) : .AddWithValue("@P_PS_TIME1", tbxPS_TIME1.Text.Trim)
                .AddWithValue("@P_PRO2", tbxPRO2.Text.Trim) : .AddWithValue("@P_DIE2", tbxDIE2.Text.Trim) : .AddWithValue("@P_PS_MC2", tbxPS_MC2.Text.Trim) : .AddWithValue("@P_PS_SPH2", tbxPS_SPH2.Text.Trim)
                .AddWithValue("@P_SETUP2", tbxSETUP2.Text.Trim) : .AddWithValue("@P_SETDWN2", tbxSETDWN2.Text.Trim) : .AddWithValue("@P_PS_TIME2", tbxPS_TIME2.Text.Trim)
                .AddWithValue("@P_PRO3", tbxPRO3.Text.Trim) : .AddWithValue("@P_DIE3", tbxDIE3.Text.Trim) : .AddWithValue("@P_PS_MC3", tbxPS_MC3.Text.Trim) : .AddWithValue("@P_PS_SPH3", tbxPS_SPH3.Text.Trim)
                .AddWithValue("@P_SETUP3", tbxSETUP3.Text.Trim) : .AddWithValue("@P_SETDWN3", tbxSETDWN3.Text.Trim) : .AddWithValue("@P_PS_TIME3", tbxPS_TIME3.Text.Trim)
                .AddWithValue("@P_PRO4", tbxPRO4.Text.Trim) : .AddWithValue("@P_DIE4", tbxDIE4.Text.Trim) : .AddWithValue("@P_PS_MC4", tbxPS_MC4.Text.Trim) : .AddWithValue("@P_PS_SPH4", tbxPS_SPH4.Text.Trim)
                .AddWithValue("@P_SETUP4", tbxSETUP4.Text.Trim) : .AddWithValue("@P_SETDWN4", tbxSETDWN4.Text.Trim) : .AddWithValue("@P_PS_TIME4", tbxPS_TIME4.Text.Trim)
                .AddWithValue("@P_PRO5", tbxPRO5.Text.Trim) : .AddWithValue("@P_DIE5", tbxDIE5.Text.Trim) : .AddWithValue("@P_PS_MC5", tbxPS_MC5.Text.Trim) : .AddWithValue("@P_PS_SPH5", tbxPS_SPH5.Text.Trim)
                .AddWithValue("@P_SETUP5", tbxSETUP5.Text.Trim) : .AddWithValue("@P_SETDWN5", tbxSETDWN5.Text.Trim) : .AddWithValue("@P_PS_TIME5", tbxPS_TIME5.Text.Trim)
                .AddWithValue("@P_PRO6", tbxPRO6.Text.Trim) : .AddWithValue("@P_DIE6", tbxDIE6.Text.Trim) : .AddWithValue("@P_PS_MC6", tbxPS_MC6.Text.Trim) : .AddWithValue("@P_PS_SPH6", tbxPS_SPH6.Text.Trim)
                .AddWithValue("@P_SETUP6", tbxSETUP6.Text.Trim) : .AddWithValue("@P_SETDWN6", tbxSETDWN6.Text.Trim) : .AddWithValue("@P_PS_TIME6", tbxPS_TIME6.Text.Trim)
                .AddWithValue("@P_PRO7", tbxPRO7.Text.Trim) : .AddWithValue("@P_DIE7", tbxDIE7.Text.Trim) : .AddWithValue("@P_PS_MC7", tbxPS_MC7.Text.Trim) : .AddWithValue("@P_PS_SPH7", tbxPS_SPH7.Text.Trim)
                .AddWithValue("@P_SETUP7", tbxSETUP7.Text.Trim) : .AddWithValue("@P_SETDWN7", tbxSETDWN7.Text.Trim) : .AddWithValue("@P_PS_TIME7", tbxPS_TIME7.Text.Trim)
                .AddWithValue("@P_PRO8", tbxPRO8.Text.Trim) : .AddWithValue("@P_DIE8", tbxDIE8.Text.Trim) : .AddWithValue("@P_PS_MC8", tbxPS_MC8.Text.Trim) : .AddWithValue("@P_PS_SPH8", tbxPS_SPH8.Text.Trim)
                .AddWithValue("@P_SETUP8", tbxSETUP8.Text.Trim) : .AddWithValue("@P_SETDWN8", tbxSETDWN8.Text.Trim) : .AddWithValue("@P_PS_TIME8", tbxPS_TIME8.Text.Trim)
                .AddWithValue("@P_PRO9", tbxPRO9.Text.Trim) : .AddWithValue("@P_DIE9", tbxDIE9.Text.Trim) : .AddWithValue("@P_PS_MC9", tbxPS_MC9.Text.Trim) : .AddWithValue("@P_PS_SPH9", tbxPS_SPH9.Text.Trim)
                .AddWithValue("@P_SETUP9", tbxSETUP9.Text.Trim) : .AddWithValue("@P_SETDWN9", tbxSETDWN9.Text.Trim) : .AddWithValue("@P_PS_TIME9", tbxPS_TIME9.Text.Trim)
                .AddWithValue("@P_PRO10", tbxPRO10.Text.Trim) : .AddWithValue("@P_DIE10", tbxDIE10.Text.Trim) : .AddWithValue("@P_PS_MC10", tbxPS_MC10.Text.Trim) : .AddWithValue("@P_PS_SPH10", tbxPS_SPH10.Text.Trim)
                .AddWithValue("@P_SETUP10", tbxSETUP10.Text.Trim) : .AddWithValue("@P_SETDWN10", tbxSETDWN10.Text.Trim) : .AddWithValue("@P_PS_TIME10", tbxPS_TIME10.Text.Trim)
                .AddWithValue("@P_USER_ID", LoginUser)
            End With
            sqlcmd.ExecuteNonQuery()

            ' The commit comes only after both calls succeed, and the success message only after
            ' the commit.
            tran.Commit()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            ' tran is still Nothing if Open or BeginTransaction failed, and then there is nothing
            ' to roll back.
            If tran IsNot Nothing Then tran.Rollback()
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on both paths, so the next method can open it again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs REF06_PROC002 (cancels the part) or REF06_PROC003 (takes it back into use).
    ''' </summary>
    Private Sub CancelData(ByVal procName As String, ByVal doneText As String)
        ' There is a single procedure call here, so no transaction is used; the parameters are the
        ' trimmed part code and LoginUser.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = procName
            sqlcmd.Parameters.AddWithValue("@P_PART_CODE", tbxPART_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            ' The message given by the caller is shown only after the procedure returns without an
            ' error. A failure shows the error text instead.
            MsgBox(doneText)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Leave also fires when focus moves from this box to a button, so this handler runs before
    ''' that button's Click.
    ''' </summary>
    Private Sub tbxPART_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxPART_CODE.Leave
        ' An unknown code leaves the form blank in ADD mode, ready for a new part.
        clearData()
        ' An empty code skips the lookup, leaving a blank form in ADD mode.
        If tbxPART_CODE.Text.Trim = "" Then Exit Sub
        ' LoadDetail switches to UPDATE only when a row matches the code.
        LoadDetail()
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Nothing is written unless the three required boxes hold text.
        If ValidateSave() = False Then Exit Sub
        ' SaveData shows its own success or error message. The reload that follows runs in both
        ' cases; when a row exists it shows the stored values, otherwise the typed values stay.
        SaveData()
        ' Reloading shows the row as stored and sets the buttons to match it.
        LoadDetail()
    End Sub

    ''' <summary>
    ''' The branch is chosen by the caption that LoadDetail set from CANCEL_FLAG: "*" gave RE-USE,
    ''' anything else gave DELETE.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Only the delete path asks first, as in REF05.
        If btnCANCEL.Text = "RE-USE" Then
            ' REF06_PROC003 takes a cancelled part back into use, and it runs without asking.
            CancelData("[REF06_PROC003]", "Recover Data Completed.")
            ' The reload reads CANCEL_FLAG again, so the caption changes to DELETE if the
            ' procedure cleared the flag.
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.Yes Then
            ' REF06_PROC002 runs only after the user answers Yes; answering No leaves both the
            ' data and the form unchanged.
            CancelData("[REF06_PROC002]", "Delete Data Completed.")
            ' After a successful cancel the reload shows RE-USE, provided the procedure stored "*"
            ' in CANCEL_FLAG.
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Resets the whole screen to ADD mode, ready for a new code.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        ' clearData keeps the part code, so it has to be blanked separately here.
        tbxPART_CODE.Text = ""
        ' Moving focus back to the code box means the next Leave from it triggers a lookup.
        tbxPART_CODE.Focus()
    End Sub

End Class
