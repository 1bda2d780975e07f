' Maintains one product-code record on a data-entry form, backed by SQL Server through the single
' shared connection `sqlconn`. Every method opens and closes that connection around its own
' command, so no two queries are ever open on it at the same time. Entering or leaving the product
' code clears the fields, then `LoadDetail` fills them and sets the mode: "ADD" for a new code, or
' "UPDATE" plus a "DELETE" or "RE-USE" button for an existing one. The Save and Cancel buttons run
' validation and a stored procedure, then call `LoadDetail` again so the fields and buttons
' reflect the stored state. A product code that appears in any of six transaction tables is
' locked: both action buttons are hidden and saving is refused.
Imports System.Data.SqlClient

Public Class STD01
    ''' <summary>
    ''' Shared by every method. Each one opens it, runs one command or reader, and closes it in
    ''' `Finally`, so it is closed again before the next call.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccSqlConnString)

    ''' <summary>
    ''' Resets every detail field except the product code itself. Callers that also want the code
    ''' emptied, such as the Clear button, do that separately.
    ''' </summary>
    Private Sub ClearControl()
        LueACCODE.EditValue = Nothing
        CboPNAME.Text = ""
        CboPNAMEEng.Text = ""
        TbxPSIZE.Text = ""
        TbxPSIZEEng.Text = ""
        TbxPSHELF.Text = ""
        TbxPSHELFEng.Text = ""
        TbxPUNIT.Text = ""
        TbxPUNITEng.Text = ""
        ChkEQUIPMENT_FLAG.Checked = False
        TbxREFER_PRC.Text = ""
        TbxACODE.Text = ""
        TbxANAME.Text = ""
        LueGROUP_PCODE.EditValue = Nothing
        ChkCANCEL_FLAG.Checked = False
        TbxCANCEL_DATE.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub
    ''' <summary>
    ''' Runs two queries in sequence. The first fills the fields and picks the ADD or UPDATE mode.
    ''' The second counts usage of the code and may then hide the buttons that the first query just
    ''' set up.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' The left join keeps products whose ACODE has no account row; ANAME then comes back
            ' null and shows as empty text. Style 103 formats CANCEL_DATE as dd/mm/yyyy.
            sqlcomm.CommandText = " select P.PCODE, P.PNAME, P.PNAME_ENG, P.PSIZE, P.PSIZE_ENG, P.PSHELF, P.PSHELF_ENG, P.PUNIT, P.PUNIT_ENG, P.EQUIPMENT_FLAG, P.REFER_PRC, P.ACTYPE " & _
                " 	, P.ACODE, A.ANAME, P.GROUP_PCODE " & _
                " 	, P.CANCEL_FLAG, convert(varchar(10),P.CANCEL_DATE,103) CANCEL_DATE " & _
                " 	, [USER_ID], UPDATE_DATE " & _
                " from PS_PRODUCT_CODE P left join PS_ACCCODE A on P.ACODE = A.ACODE " & _
                " where P.PCODE = @PCODE"

            sqlcomm.Parameters.AddWithValue("@PCODE", TbxPCODE.Text.Trim)
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            If sqlread.Read Then
                TbxPCODE.Text = sqlread("PCODE").ToString
                LueACCODE.EditValue = sqlread("ACTYPE").ToString
                CboPNAME.Text = sqlread("PNAME").ToString
                CboPNAMEEng.Text = sqlread("PNAME_ENG").ToString
                TbxPSIZE.Text = sqlread("PSIZE").ToString
                TbxPSIZEEng.Text = sqlread("PSIZE_ENG").ToString
                TbxPSHELF.Text = sqlread("PSHELF").ToString
                TbxPSHELFEng.Text = sqlread("PSHELF_ENG").ToString
                TbxPUNIT.Text = sqlread("PUNIT").ToString
                TbxPUNITEng.Text = sqlread("PUNIT_ENG").ToString
                ' Flags are stored as "*" for true and null otherwise, so any other value,
                ' including null, leaves the box unchecked.
                ChkEQUIPMENT_FLAG.Checked = IIf(sqlread("EQUIPMENT_FLAG").ToString = "*", True, False)
                TbxREFER_PRC.Text = sqlread("REFER_PRC").ToString
                TbxACODE.Text = sqlread("ACODE").ToString
                TbxANAME.Text = sqlread("ANAME").ToString
                LueGROUP_PCODE.EditValue = sqlread("GROUP_PCODE").ToString
                tbxUSER_ID.Text = sqlread("USER_ID").ToString
                tbxUPDATE_DATE.Text = sqlread("UPDATE_DATE").ToString
                ChkCANCEL_FLAG.Checked = IIf(sqlread("CANCEL_FLAG").ToString = "*", True, False)
                TbxCANCEL_DATE.Text = sqlread("CANCEL_DATE").ToString

                btnSAVE.Text = "UPDATE"
                ' A cancelled product offers "RE-USE" to restore it; an active one offers
                ' "DELETE".
                If ChkCANCEL_FLAG.Checked Then btnCANCEL.Text = "RE-USE" Else btnCANCEL.Text = "DELETE"
                btnCANCEL.Visible = True
            Else
                ' For a new code, the account type defaults to the code's first two characters,
                ' e.g. "12-34567-89" gives "12". A code shorter than two characters makes
                ' `Substring` throw, and the `Catch` shows the error.
                LueACCODE.EditValue = TbxPCODE.Text.Substring(0, 2)
                btnSAVE.Text = "ADD"
                btnCANCEL.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' UNION ALL stacks the PCODE column of all six tables, so the count is the total
            ' number of rows, across them all, that reference this code.
            sqlcomm.CommandText = " Select count(*) has_data From  " & _
                    "(SELECT PCODE FROM PS_PURCHASE_ORDER  " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_REQUEST " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_PURCHASE_ITEM " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_RECEIVE " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_STOCK_REMAIN  " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_PERSON_STUFF) A " & vbCrLf & _
                    " 	Where PCODE = @P_PCODE "

            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            If sqlread.Read Then
                ' Zero references means the record may still be edited. The cancel button appears
                ' only in UPDATE mode, because a new code has nothing to delete or restore.
                If Val(sqlread("has_data")) = 0 Then
                    btnSAVE.Visible = True
                    btnCANCEL.Visible = (btnSAVE.Text = "UPDATE")
                Else
                    ' A code that is already used in transactions is read-only here: neither save
                    ' nor delete/re-use is offered.
                    btnSAVE.Visible = False
                    btnCANCEL.Visible = False
                End If
            End If
            sqlread.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Checks run in order and stop at the first failure, which shows a message and moves focus.
    ''' The last check repeats the usage count from `LoadDetail`.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPCODE.Text = "" Then
            MsgBox("กรุณากรอก รหัสสินค้า ก่อนสั่งบันทึก")
            TbxPCODE.Focus()
            Return False
        End If
        If CboPNAME.Text = "" Then
            MsgBox("กรุณากรอก ชื่อสินค้า ก่อนสั่งบันทึก")
            CboPNAME.Focus()
            Return False
        End If
        ' Accepts the account type only if its value is a key in the lookup's loaded table of
        ' non-cancelled ledger types. Focus goes to the product code because that code is where
        ' the default account type comes from.
        If Me.LueACCODE.Properties.GetDataSourceRowByKeyValue(Me.LueACCODE.EditValue) Is Nothing Then
            MsgBox("ไม่มีรหัสแยกประเภทนี้อยู่")
            TbxPCODE.Focus()
            Return False
        End If

        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " Select count(*) has_data From  " & _
                    "(SELECT PCODE FROM PS_PURCHASE_ORDER  " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_REQUEST " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_PURCHASE_ITEM " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_RECEIVE " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_STOCK_REMAIN  " & vbCrLf & _
                    " 		UNION ALL SELECT PCODE FROM PS_PERSON_STUFF) A " & vbCrLf & _
                    " 	Where PCODE = @P_PCODE "
            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            If sqlread.Read Then
                ' Any reference in the transaction tables blocks the save, matching the hidden
                ' buttons set by `LoadDetail`.
                If Val(sqlread("has_data")) = 0 Then
                    Return True
                Else
                    Return False
                End If
            End If
            sqlread.Close()

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Reached only if the query threw: the error is shown and the method still returns True.
        Return True
    End Function
    ''' <summary>
    ''' The same procedure is called in both ADD and UPDATE mode, and the button text is not passed
    ''' to it. Blank texts are sent as database nulls so that empty fields are stored as null, not
    ''' as empty strings.
    ''' </summary>
    Private Sub SaveData()
        Try

            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[STD01_SAVE]"
            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@P_PNAME", IIf(CboPNAME.Text.Trim = "", DBNull.Value, CboPNAME.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PNAME_ENG", IIf(CboPNAMEEng.Text.Trim = "", DBNull.Value, CboPNAMEEng.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PSIZE", IIf(TbxPSIZE.Text.Trim = "", DBNull.Value, TbxPSIZE.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PSIZE_ENG", IIf(TbxPSIZEEng.Text.Trim = "", DBNull.Value, TbxPSIZEEng.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_ACODE", ParamText(TbxACODE.Text))
            sqlcomm.Parameters.AddWithValue("@P_ACTYPE", ParamText(LueACCODE.EditValue))
            sqlcomm.Parameters.AddWithValue("@P_PSHELF", IIf(TbxPSHELF.Text.Trim = "", DBNull.Value, TbxPSHELF.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PSHELF_ENG", IIf(TbxPSHELFEng.Text.Trim = "", DBNull.Value, TbxPSHELFEng.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PUNIT", IIf(TbxPUNIT.Text.Trim = "", DBNull.Value, TbxPUNIT.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@P_PUNIT_ENG", IIf(TbxPUNITEng.Text.Trim = "", DBNull.Value, TbxPUNITEng.Text.Trim))
            ' Writes the same "*"-or-null encoding that `LoadDetail` reads back.
            sqlcomm.Parameters.AddWithValue("@P_EQUIPMENT_FLAG", IIf(ChkEQUIPMENT_FLAG.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@P_REFER_PRC", ParamText(TbxREFER_PRC.Text))
            ' The `Is Nothing` test must come first: `OrElse` then skips `ToString` on a lookup
            ' with no selection.
            sqlcomm.Parameters.AddWithValue("@P_GROUP_PCODE", IIf(Me.LueGROUP_PCODE.EditValue Is Nothing OrElse LueGROUP_PCODE.EditValue.ToString = "", DBNull.Value, LueGROUP_PCODE.EditValue))
            sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlcomm.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Runs a stored procedure keyed by product code and login user. Afterwards `LoadDetail` reads
    ''' CANCEL_FLAG to decide whether the button now offers "RE-USE".
    ''' </summary>
    Private Sub DeleteData()
        Try

            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[STD01_DELETE]"
            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcomm.ExecuteNonQuery()
            MsgBox("ยกเลิกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The counterpart of `DeleteData`. It is reached only when the loaded record had its cancel
    ''' flag set.
    ''' </summary>
    Private Sub ReUseData()
        Try

            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[STD01_REUSE]"
            sqlcomm.Parameters.AddWithValue("@P_PCODE", TbxPCODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcomm.ExecuteNonQuery()
            MsgBox("เรียกข้อมูลกลับเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub STD01_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main-menu entry for this form when the form closes.
        My.Forms.mainMenu.mnuSTD01.Enabled = True
    End Sub
    Private Sub STD01_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '-- Prepare Lookup table
        TbxPCODE.InitControl(sqlconn, "PCODE", "PCODE, PNAME, PSIZE", "PS_PRODUCT_CODE")
        ' The mask restricts the code to the pattern of two digits, five digits and two digits
        ' joined by hyphens, e.g. 12-34567-89. The leading pair feeds the account-type default in
        ' `LoadDetail`.
        CType(TbxPCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        CType(TbxPCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.EditMask = "\d\d-\d{5}-\d\d"
        CType(TbxPCODE.popupTextbox.Properties, DevExpress.XtraEditors.Repository.RepositoryItemTextEdit).Mask.ShowPlaceHolders = False

        Call ClearControl()

        ' `Fill` is given a closed connection here, so it opens and closes it itself. Only ledger
        ' types whose cancel flag is null are loaded, which is what the account check in
        ' `ValidateSave` tests against.
        Try
            Dim sqlada1 As SqlDataAdapter = New SqlDataAdapter
            sqlada1.SelectCommand = sqlconn.CreateCommand
            sqlada1.SelectCommand.CommandText = "select ACTYPE, ACNAME from PS_ACCCODE_LEDGER where CANCEL_FLAG is null order by ACTYPE"
            Dim dt1 As New DataTable
            sqlada1.Fill(dt1)
            Me.LueACCODE.Properties.DataSource = dt1
            Me.LueACCODE.Properties.DisplayMember = "ACNAME"
            Me.LueACCODE.Properties.ValueMember = "ACTYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Group choices are also limited to non-cancelled groups, keyed by GROUP_PCODE.
        Try
            Dim sqlada1 As SqlDataAdapter = New SqlDataAdapter
            sqlada1.SelectCommand = sqlconn.CreateCommand
            sqlada1.SelectCommand.CommandText = "select GROUP_PCODE, GROUP_PNAME from PS_GR_PRODUCT_CODE where CANCEL_FLAG is null order by GROUP_PCODE"
            Dim dt1 As New DataTable
            sqlada1.Fill(dt1)
            Me.LueGROUP_PCODE.Properties.DataSource = dt1
            Me.LueGROUP_PCODE.Properties.DisplayMember = "GROUP_PNAME"
            Me.LueGROUP_PCODE.Properties.ValueMember = "GROUP_PCODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


        ' Loads the distinct existing Thai names as suggestions. The combo still accepts free
        ' text.
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "select distinct PNAME from ps_product_code order by PNAME"
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            CboPNAME.Properties.Items.Clear()
            While sqlread.Read()
                CboPNAME.Properties.Items.Add(sqlread.Item("PNAME").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = "select distinct PNAME_ENG from ps_product_code order by PNAME_ENG"
            Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
            CboPNAMEEng.Properties.Items.Clear()
            While sqlread.Read()
                CboPNAMEEng.Properties.Items.Add(sqlread.Item("PNAME_ENG").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Both this handler and `TbxPCODE_Leave` clear the form first, so stale values from the
    ''' previous code never remain when the new code is blank or not found.
    ''' </summary>
    Private Sub TbxPCODE_KeyChange(ByVal key As String) Handles TbxPCODE.KeyChange

        Call ClearControl()
        If TbxPCODE.Text.Trim = "" Then Exit Sub

        Call LoadDetail()
    End Sub
    Private Sub TbxPCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave

        Call ClearControl()
        If TbxPCODE.Text.Trim = "" Then Exit Sub

        Call LoadDetail()
    End Sub
    ''' <summary>
    ''' Reloading after the save switches an added code into UPDATE mode and refreshes the button
    ''' states.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() Then
            Call SaveData()
            Call LoadDetail()
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call ClearControl()
        TbxPCODE.Text = ""
        TbxPCODE.Focus()
    End Sub
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Restoring runs at once without asking, while cancelling asks for Yes/No confirmation
        ' first. Both reload afterwards so that the button label follows the new flag.
        If btnCANCEL.Text = "RE-USE" Then
            Call ReUseData()
            Call LoadDetail()

        Else
            Dim rslt As MsgBoxResult
            rslt = MessageBox.Show("ต้องการยกเลิกข้อมูลนี้หรือไม่ ?", "ยืนยันการดำเนินการ", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            If rslt = Windows.Forms.DialogResult.Yes Then
                Call DeleteData()
                Call LoadDetail()
            End If
        End If
    End Sub

    Private Sub TbxACODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxACODE.Leave
        ' The name is cleared before the lookup, so an empty or unknown account code never keeps
        ' the name of the previous code.
        TbxANAME.Text = ""

        If Not (TbxACODE.Text = "") Then
            Try
                sqlconn.Open()

                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = "select ACODE, ANAME from PS_ACCCODE where ACODE = @ACODE"

                sqlcomm.Parameters.AddWithValue("@ACODE", TbxACODE.Text.Trim)
                Dim sqlread As SqlDataReader = sqlcomm.ExecuteReader
                If sqlread.Read Then
                    TbxANAME.Text = sqlread("ANAME").ToString
                Else
                    ' An unknown account code shows a message and returns focus to the box; the
                    ' code itself stays in the box.
                    MsgBox("ไม่มีรหัสบัญชีนี้")
                    TbxACODE.Focus()
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
