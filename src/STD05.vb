' Maintains PS_PERSON_STUFF records keyed by object number. Typing in or leaving the object number
' box clears the form and, when the number is not blank, reads that row into the boxes along with
' its product, employee or subcontractor name. Save checks the required boxes, calls STD05_PROC001
' with an action of A or U, and then reloads. Cancel asks for confirmation, calls STD05_PROC002
' and reloads. Leaving the product, vendor, employee and group code boxes checks each code against
' its lookup tables. Every database step shares SqlConn, opening it on entry and closing it in a
' Finally block.
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Data.SqlClient

Public Class STD05

#Region "Constructor"
    ''' <summary>
    ''' Empties every detail box and flag but leaves TbxObjNo untouched, so the key handlers can
    ''' clear the form and still look up the number just entered. The button caption goes back to
    ''' ADD; it is display only, because SaveData picks its action separately.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxPCODE.Text = "" : Me.TbxPNAME.Text = "" : Me.TbxPSIZE.Text = ""
        Me.TbxObjName.Text = "" : Me.TbxObjSize.Text = "" : Me.TbxOldPrc.Text = ""
        Me.TbxNewPrc.Text = "" : Me.TbxObjDate.Text = "" : Me.TbxObjVCode.Text = ""
        Me.TbxIssueNo.Text = "" : Me.TbxIssueDate.Text = "" : Me.TbxEmployee.Text = ""
        Me.TbxEMPLOYEE_NAME.Text = "" : Me.TbxGCode.Text = "" : Me.ChkSecFlag.Checked = False
        Me.TbxReturnDate.Text = "" : Me.ChkDamangeFlag.Checked = False : Me.ChkLossFlag.Checked = False
        Me.TbxRemark.Text = "" : Me.TbxSerialNo.Text = ""
        Me.tbxUSERID.Text = "" : Me.tbxUPDATEDATE.Text = ""

        Me.btnSAVE.Text = "ADD"
    End Sub

    ''' <summary>
    ''' Reads one row by the trimmed object number and fills the form. When no row matches, the
    ''' boxes keep what ClearControl left and the button reads ADD. Errors are shown in a message
    ''' box, and the connection is closed either way.
    ''' </summary>
    Private Sub LoadDetail()
        Dim sSQL As String

        Try
            Call SqlConn.Open()
            Dim comSearch As SqlCommand = Me.SqlConn.CreateCommand
            sSQL = " SELECT PS.[OBJECT_NO], PS.[PCODE], P.PNAME, P.PSIZE "
            sSQL += " , PS.[OBJECT_NAME], PS.[OBJECT_SIZE] "
            ' Style 103 renders dates as dd/mm/yyyy text, so day 5 of month 3 shows as 05/03
            ' followed by the four-digit year. SaveData passes edited date text through
            ' ThDate2DBDate.
            sSQL += " , PS.[FIRST_PRC], PS.[CURRENT_PRC], CONVERT(VARCHAR(10), PS.[OBJECT_DATE], 103) OBJECT_DATE "
            sSQL += " , PS.[OBJECT_VCODE], PS.[ISSUE_NO], CONVERT(VARCHAR(10), PS.[ISSUE_DATE], 103) ISSUE_DATE "
            sSQL += " , PS.[EMPLOYEE], PS.[GCODE], PS.[SEC_FLAG], CONVERT(VARCHAR(10), PS.[RETURN_DATE], 103) RETURN_DATE "
            sSQL += " , PS.[DAMAGE_FLAG], PS.[LOSS_FLAG], PS.[REM], PS.REMARK, PS.SERIAL_NO "
            sSQL += " , PS.[USER_ID], CONVERT(VARCHAR(10), PS.[UPDATE_DATE], 103) UPDATE_DATE "
            sSQL += " , EM.PNAME EMP_NAME "
            ' Both joins are LEFT, so a row still loads when its product or employee code has no
            ' match. PNAME, PSIZE and EMP_NAME then come back NULL and show as empty text. The
            ' name comes from employees and subcontractors together, the same pair
            ' TbxEmployee_Leave searches.
            sSQL += " FROM [PS_PERSON_STUFF] PS LEFT JOIN PS_PRODUCT_CODE P ON PS.PCODE = P.PCODE "
            sSQL += " " & vbTab & "left join (select PCODE, PNAME from PS_EMPLOYEE UNION SELECT PCODE, PNAME FROM PS_SUBCONTRACT) EM on PS.EMPLOYEE = EM.PCODE "
            sSQL += " WHERE PS.[OBJECT_NO] = @OBJECTNO "

            comSearch.CommandText = sSQL
            comSearch.Parameters.AddWithValue("@OBJECTNO", Me.TbxObjNo.Text.Trim())

            Dim Reader As SqlDataReader = comSearch.ExecuteReader()
            ' Only the first row read is used.
            If Reader.Read Then
                Me.TbxObjNo.Text = Reader("OBJECT_NO").ToString()
                Me.TbxPCODE.Text = Reader("PCODE").ToString() : Me.TbxPNAME.Text = Reader("PNAME").ToString() : Me.TbxPSIZE.Text = Reader("PSIZE").ToString()
                Me.TbxObjName.Text = Reader("OBJECT_NAME").ToString() : Me.TbxObjSize.Text = Reader("OBJECT_SIZE").ToString() : Me.TbxOldPrc.Text = Reader("FIRST_PRC").ToString()
                Me.TbxNewPrc.Text = Reader("CURRENT_PRC").ToString() : Me.TbxObjDate.Text = Reader("OBJECT_DATE").ToString() : Me.TbxObjVCode.Text = Reader("OBJECT_VCODE").ToString()
                Me.TbxIssueNo.Text = Reader("ISSUE_NO").ToString() : Me.TbxIssueDate.Text = Reader("ISSUE_DATE").ToString() : Me.TbxEmployee.Text = Reader("EMPLOYEE").ToString()
                Me.TbxEMPLOYEE_NAME.Text = Reader("EMP_NAME").ToString()
                ' A flag column holds "*" when set. Any other value, including NULL (whose
                ' ToString is empty), leaves the box unchecked.
                Me.TbxGCode.Text = Reader("GCODE").ToString() : Me.ChkSecFlag.Checked = IIf(Reader("SEC_FLAG").ToString() = "*", True, False)
                Me.TbxReturnDate.Text = Reader("RETURN_DATE").ToString() : Me.ChkDamangeFlag.Checked = IIf(Reader("DAMAGE_FLAG").ToString() = "*", True, False)
                Me.ChkLossFlag.Checked = IIf(Reader("LOSS_FLAG").ToString() = "*", True, False)
                ' The remark box shows REM followed directly by REMARK, so "A" and "B" display as
                ' "AB". SaveData sends the whole box as @p_remark.
                Me.TbxRemark.Text = Reader("REM").ToString() & Reader("REMARK").ToString() : Me.TbxSerialNo.Text = Reader("SERIAL_NO").ToString()
                Me.tbxUSERID.Text = Reader("USER_ID").ToString() : Me.tbxUPDATEDATE.Text = Reader("UPDATE_DATE").ToString()
                ' The caption only signals that the record was found.
                Me.btnSAVE.Text = "UPDATE"
            Else
                Me.btnSAVE.Text = "ADD"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required boxes in order and stops at the first empty one: it shows a message,
    ''' moves focus there and returns False. Only exactly empty text fails here. A box holding only
    ''' spaces passes, and SaveData then sends NULL for most such boxes.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If Me.TbxObjNo.Text = "" Then MsgBox("กรุณากรอก [เลขที่วัสดุ] ก่อนกดปุ่ม Save") : Me.TbxObjNo.Focus() : Return False
        If Me.TbxPCODE.Text = "" Then MsgBox("กรุณากรอก [รหัสแยกประเภท] ก่อนกดปุ่ม Save") : Me.TbxPCODE.Focus() : Return False

        If Me.TbxObjName.Text = "" Then MsgBox("กรุณาเลือก  [ชื่อวัสดุ] ก่อนกดปุ่ม Save") : Me.TbxObjName.Focus() : Return False
        If Me.TbxObjSize.Text = "" Then MsgBox("กรุณากรอก  [ขนาดวัสดุ] ก่อนกดปุ่ม Save") : Me.TbxObjSize.Focus() : Return False
        If Me.TbxOldPrc.Text = "" Then MsgBox("กรุณาเลือก  [ราคาเดิม] ก่อนกดปุ่ม Save") : Me.TbxOldPrc.Focus() : Return False
        If Me.TbxNewPrc.Text = "" Then MsgBox("กรุณากรอก  [ราคาปัจจุบัน] ก่อนกดปุ่ม Save") : Me.TbxNewPrc.Focus() : Return False
        If Me.TbxEmployee.Text = "" Then MsgBox("กรุณากรอก  [รหัสผู้เบิก] ก่อนกดปุ่ม Save") : Me.TbxEmployee.Focus() : Return False
        If Me.TbxGCode.Text = "" Then MsgBox("กรุณากรอก  [รหัสหน่วยงาน] ก่อนกดปุ่ม Save") : Me.TbxGCode.Focus() : Return False

        Return True
    End Function

    Private Sub SaveData()
        ' The action depends on whether TbxObjNo reports existing data, giving U for an update and
        ' A for an add. The procedure receives this code, not the button caption.
        Dim Action As String = IIf(Me.TbxObjNo.IsDataExist(), "U", "A")

        Try
            Call SqlConn.Open()
            ' The command runs inside a transaction that is committed only after ExecuteNonQuery
            ' returns. On an exception the commit is skipped and Finally closes the connection.
            Dim SQLTran As SqlTransaction = SqlConn.BeginTransaction()
            Dim comSave As SqlCommand = Me.SqlConn.CreateCommand()
            comSave.Transaction = SQLTran
            comSave.CommandType = CommandType.StoredProcedure
            comSave.CommandText = "[STD05_PROC001]"
            comSave.Parameters.AddWithValue("@p_ACTION", Action)
            comSave.Parameters.AddWithValue("@p_objno", Me.TbxObjNo.Text.Trim())
            ' Optional boxes follow one pattern: text that is blank after trimming becomes DBNull,
            ' and anything else is sent as text. Some boxes send the trimmed text, others the raw
            ' text.
            comSave.Parameters.AddWithValue("@p_pcode", IIf(Me.TbxPCODE.Text.Trim() = "", DBNull.Value, Me.TbxPCODE.Text))
            comSave.Parameters.AddWithValue("@p_objname", IIf(Me.TbxObjName.Text.Trim() = "", DBNull.Value, Me.TbxObjName.Text.Trim()))
            comSave.Parameters.AddWithValue("@p_objsize", IIf(Me.TbxObjSize.Text.Trim() = "", DBNull.Value, Me.TbxObjSize.Text))
            comSave.Parameters.AddWithValue("@p_oldprc", IIf(Me.TbxOldPrc.Text.Trim() = "", DBNull.Value, Me.TbxOldPrc.Text.Trim()))
            comSave.Parameters.AddWithValue("@p_newprc", IIf(Me.TbxNewPrc.Text.Trim() = "", DBNull.Value, Me.TbxNewPrc.Text.Trim()))
            ' Date boxes hold dd/mm/yyyy text, as LoadDetail shows it, and go through
            ' ThDate2DBDate before being sent.
            comSave.Parameters.AddWithValue("@p_objdate", IIf(Me.TbxObjDate.Text.Trim() = "", DBNull.Value, ThDate2DBDate(Me.TbxObjDate.Text)))
            comSave.Parameters.AddWithValue("@p_objvcode", IIf(Me.TbxObjVCode.Text.Trim() = "", DBNull.Value, Me.TbxObjVCode.Text.Trim()))
            comSave.Parameters.AddWithValue("@p_issueno", IIf(Me.TbxIssueNo.Text.Trim() = "", DBNull.Value, Me.TbxIssueNo.Text.Trim()))
            comSave.Parameters.AddWithValue("@p_issuedate", IIf(Me.TbxIssueDate.Text.Trim() = "", DBNull.Value, ThDate2DBDate(Me.TbxIssueDate.Text)))
            comSave.Parameters.AddWithValue("@p_employee", IIf(Me.TbxEmployee.Text.Trim() = "", DBNull.Value, Me.TbxEmployee.Text.Trim()))
            comSave.Parameters.AddWithValue("@p_gcode", IIf(Me.TbxGCode.Text.Trim() = "", DBNull.Value, Me.TbxGCode.Text.Trim()))
            ' A checked flag is sent as "*" and an unchecked one as NULL, the same values
            ' LoadDetail reads back.
            comSave.Parameters.AddWithValue("@p_secflag", IIf(Me.ChkSecFlag.Checked = True, "*", DBNull.Value))
            comSave.Parameters.AddWithValue("@p_returndate", IIf(Me.TbxReturnDate.Text.Trim() = "", DBNull.Value, ThDate2DBDate(Me.TbxReturnDate.Text)))
            comSave.Parameters.AddWithValue("@p_damageflag", IIf(Me.ChkDamangeFlag.Checked = True, "*", DBNull.Value))
            comSave.Parameters.AddWithValue("@p_lossflag", IIf(Me.ChkLossFlag.Checked = True, "*", DBNull.Value))
            comSave.Parameters.AddWithValue("@p_remark", IIf(Me.TbxRemark.Text.Trim() = "", DBNull.Value, Me.TbxRemark.Text.Trim()))
            ' LoginUser is passed as the user id on both save and delete.
            comSave.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            comSave.ExecuteNonQuery()

            SQLTran.Commit()
            MsgBox("Save Data Completed.")


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls STD05_PROC002 with the trimmed object number and the login user, without a
    ''' transaction. The completion message appears only when the call raises no exception.
    ''' </summary>
    Private Sub DeleteData()
        Try
            Call SqlConn.Open()
            Dim comDelete As SqlCommand = Me.SqlConn.CreateCommand()
            comDelete.CommandType = CommandType.StoredProcedure
            comDelete.CommandText = "[STD05_PROC002]"
            comDelete.Parameters.AddWithValue("@OBJECTNO", Me.TbxObjNo.Text.Trim())
            comDelete.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            comDelete.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub
#End Region

#Region "Control"
    ''' <summary>
    ''' Re-enables the STD05 entry on the main menu when this form closes.
    ''' </summary>
    Private Sub STD05_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD05.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string has to be set before InitControl receives SqlConn, because the object
    ''' number box is handed this connection together with its key column, display columns and
    ''' table.
    ''' </summary>
    Private Sub STD05_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SqlConn.ConnectionString = GetAccSqlConnString()

        Call Me.TbxObjNo.InitControl(SqlConn, "OBJECT_NO", "OBJECT_NO, OBJECT_NAME", "PS_PERSON_STUFF")
        Call ClearControl()
    End Sub

    ''' <summary>
    ''' Clears the details first so no stale values remain, then loads only when the number is not
    ''' blank.
    ''' </summary>
    Private Sub TbxObjNo_KeyChange(ByVal key As String) Handles TbxObjNo.KeyChange
        Call ClearControl()
        If Me.TbxObjNo.Text.Trim() = "" Then Exit Sub
        Call LoadDetail()
    End Sub

    ''' <summary>
    ''' Leaving the box repeats the same clear-and-load, so it also refreshes the form from the
    ''' database and discards unsaved edits in the detail boxes.
    ''' </summary>
    Private Sub TbxObjNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxObjNo.Leave
        Call ClearControl()
        If Me.TbxObjNo.Text.Trim() = "" Then Exit Sub
        Call LoadDetail()
    End Sub

    ''' <summary>
    ''' Reloading after the save shows the stored values and the UPDATE caption. This reload runs
    ''' even when SaveData has shown an error.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If ValidateSave() = False Then Exit Sub
        Call SaveData()
        Call LoadDetail()
    End Sub

    ''' <summary>
    ''' ClearControl leaves the object number alone, so it is emptied here as well.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Call ClearControl()
        Me.TbxObjNo.Text = ""
    End Sub

    ''' <summary>
    ''' After a confirmed delete, the form is cleared and reloaded with the same number. If the row
    ''' is gone, the boxes stay empty and the caption reads ADD.
    ''' </summary>
    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If MessageBox.Show("Do You Want to Delete this Data ?" _
                           , "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.Yes Then
            Call DeleteData()
            Call ClearControl()
            Call LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Checks the product code against PS_PRODUCT_CODE rows with no CANCEL_FLAG. On a match it
    ''' replaces the box with the stored code and fills in the name and size. A blank or spaces-only
    ''' entry is simply emptied, with no query. When nothing matches, a message appears and focus
    ''' returns to the box, while PNAME and PSIZE keep whatever they already held.
    ''' </summary>
    Private Sub TbxPCODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPCODE.Leave
        If Me.TbxPCODE.Text.Trim() = "" Then Me.TbxPCODE.Text = "" : Exit Sub

        Try
            Call SqlConn.Open()
            Dim comSearch As SqlCommand = Me.SqlConn.CreateCommand
            comSearch.CommandText = "select PCODE, PNAME, PSIZE from PS_PRODUCT_CODE where CANCEL_FLAG is NULL and PCODE = @PCODE"
            comSearch.Parameters.AddWithValue("@PCODE", Me.TbxPCODE.Text.Trim())

            Dim Reader As SqlDataReader = comSearch.ExecuteReader()
            If Reader.Read Then
                Me.TbxPCODE.Text = Reader("PCODE").ToString()
                Me.TbxPNAME.Text = Reader("PNAME").ToString()
                Me.TbxPSIZE.Text = Reader("PSIZE").ToString()
            Else
                MsgBox("This [PCODE] not Found.")
                Me.TbxPCODE.Focus()
                ' Exit Sub inside Try still runs the Finally block, so the connection is closed on
                ' this path too.
                Exit Sub
            End If

            Reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Accepts a vendor code only if PS_VENDER has it with no CANCEL_FLAG, and rewrites the box
    ''' with the stored value. Otherwise it warns and puts focus back on the box.
    ''' </summary>
    Private Sub TbxObjVCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxObjVCode.Leave
        If Me.TbxObjVCode.Text.Trim() = "" Then Me.TbxObjVCode.Text = "" : Exit Sub

        Try
            Call SqlConn.Open()
            Dim comSearch As SqlCommand = Me.SqlConn.CreateCommand
            comSearch.CommandText = "select VCODE from PS_VENDER where CANCEL_FLAG is NULL and VCODE = @VCODE"
            comSearch.Parameters.AddWithValue("@VCODE", Me.TbxObjVCode.Text.Trim())

            Dim Reader As SqlDataReader = comSearch.ExecuteReader()
            If Reader.Read Then
                Me.TbxObjVCode.Text = Reader("VCODE").ToString()
            Else
                MsgBox("This [VCODE] not Found.")
                Me.TbxObjVCode.Focus()
                Exit Sub
            End If

            Reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks the code up in employees and subcontractors together and takes the name from the first
    ''' row read. An unknown code clears the name, warns and refocuses. A blank entry clears both
    ''' boxes.
    ''' </summary>
    Private Sub TbxEmployee_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxEmployee.Leave
        If Me.TbxEmployee.Text.Trim() = "" Then
            Me.TbxEmployee.Text = "" : Me.TbxEMPLOYEE_NAME.Text = ""
            Exit Sub
        End If

        Try
            Call SqlConn.Open()
            Dim comSearch As SqlCommand = Me.SqlConn.CreateCommand
            comSearch.CommandText = " SELECT PCODE, PNAME FROM PS_EMPLOYEE WHERE PCODE = @PCODE " & _
                                    " UNION " & _
                                    " SELECT PCODE, PNAME FROM PS_SUBCONTRACT WHERE PCODE = @PCODE "
            comSearch.Parameters.AddWithValue("@PCODE", Me.TbxEmployee.Text.Trim())

            Dim Reader As SqlDataReader = comSearch.ExecuteReader()
            If Reader.Read Then
                Me.TbxEmployee.Text = Reader("PCODE").ToString()
                Me.TbxEMPLOYEE_NAME.Text = Reader("PNAME").ToString()
            Else
                Me.TbxEMPLOYEE_NAME.Text = ""
                MsgBox("This [Employee] not Found.")
                Me.TbxEmployee.Focus()
                Exit Sub
            End If

            Reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A group code passes when either PS_DEPARTMENT or PS_SUBCONTRACT has it. UNION removes
    ''' duplicates, so a code found in both tables still yields a single row.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        If Me.TbxGCode.Text.Trim() = "" Then
            Me.TbxGCode.Text = ""
            Exit Sub
        End If

        Try
            Call SqlConn.Open()
            Dim comSearch As SqlCommand = Me.SqlConn.CreateCommand
            comSearch.CommandText = " SELECT GCODE FROM  (SELECT GCODE FROM PS_DEPARTMENT  " & _
                                    " UNION " & _
                                    " SELECT GCODE FROM PS_SUBCONTRACT) D " & _
                                    " WHERE GCODE = @GCODE "
            comSearch.Parameters.AddWithValue("@GCODE", Me.TbxGCode.Text.Trim())

            Dim Reader As SqlDataReader = comSearch.ExecuteReader()
            If Reader.Read Then
                Me.TbxGCode.Text = Reader("GCODE").ToString()
            Else
                MsgBox("This [GCODE] not Found.")
                Me.TbxGCode.Focus()
                Exit Sub
            End If

            Reader.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.SqlConn.Close()
        End Try
    End Sub
#End Region

End Class
