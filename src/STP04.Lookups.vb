' Validates the codes typed into the STP04 form against the database and fills the related name,
' department and item fields, then checks the quantity to issue against what is available. Each
' lookup opens the shared sqlconn before its Try block and closes it in Finally, so only one
' command runs at a time and none leaves the connection open. The machine or special-code lookup
' stores TEMP_GCODE and STF_TYPE, and the department-code check later compares against TEMP_GCODE,
' so a machine code should be looked up before a department code. The object-number lookup writes
' the available total into tbxGRQTY, which tbxGQTY_Leave then reads to work out the new remaining
' quantity.
Imports System.Data
Imports System.Data.SqlClient

Partial Public Class STP04
    Inherits System.Windows.Forms.Form

#Region "Validate Value"
    ''' <summary>
    ''' Resets the item entry area whenever the reference number loses focus, and reloads data only
    ''' when both the reference number and the date are filled in.
    ''' </summary>
    Private Sub TbxRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave
        If TbxRefNo.Text.Trim <> "" And TbxSDate.Text.Trim <> "" Then
            ' The date text must contain a slash. Element 1 of the split is read as the year and
            ' element 0 as the month, and a text without a slash makes the index throw before any
            ' lookup runs.
            Dim sYear As String = TbxSDate.Text.Split("/")(1)
            Dim sMonth As String = TbxSDate.Text.Split("/")(0)
            Dim sMMYY As String = sYear.PadLeft(2, "0") & sMonth.PadLeft(2, "0")
            ' Both forms and both tables are emptied before reloading, so rows from a previous
            ' reference never mix with the new ones. tbxGOBJECT_NO is enabled again in either
            ' branch.
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
            ' getReceiveData runs before getLastNo, and both run only after the clears above.
            getReceiveData()
            getLastNo()
        Else
            ' With either field blank, the form is left empty and the item entry stays open, but
            ' nothing is loaded.
            clearData()
            clearGData()
            DataTable1.Clear()
            DataTable2.Clear()
            tbxGOBJECT_NO.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Looks up the typed code in employees and subcontractors together. It fills the person's name
    ''' and department, or clears the code and refocuses when the code is cancelled or unknown.
    ''' </summary>
    Private Sub TbxEmpCode_KeyChange(ByVal key As String) Handles TbxEmpCode.KeyChange
        Dim sSql As String
        If TbxEmpCode.Text.Trim <> "" Then
            ' Open sits outside the Try, while the Finally block closes the connection for every
            ' path that gets past Open, including query errors.
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                ' The union E merges employees and subcontractors into one code list. The LEFT
                ' JOIN to the merged department/subcontract list D keeps a person even when the
                ' GCODE has no name. A code counts as cancelled when any row with that PCODE in
                ' either table has a non-null CANCEL_FLAG.
                sSql = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                " 	, E.GCODE, D.GNAME " & _
                " FROM" & _
                " 	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                " 	UNION " & _
                " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                " WHERE E.PCODE = @P_EMP_CODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    ' The employee check comes first, so a code cancelled in both tables shows the
                    ' employee message. The subcontract message appears only when the employee
                    ' side is not cancelled.
                    If reader("EMP_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                    ElseIf reader("SUB_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    Else
                        ' GNAME comes from a LEFT JOIN and may be DBNull, and DBNull.ToString
                        ' gives an empty string, so the name box just ends up blank. If the code
                        ' exists in both tables, only the first row returned is used.
                        TbxEmpName.Text = reader("PNAME").ToString
                        TbxGCode.Text = reader("GCODE").ToString
                        TbxGName.Text = reader("GNAME").ToString
                    End If
                Else 'ถ้าไม่พบรายการ ให้ focus ค้างไว้
                    ' An unknown code is cleared and keeps focus, so the user must retype it or
                    ' blank the field.
                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    msgErr("ไม่พบรหัสพนักงานที่ระบุ")
                End If
                ' The reader is closed here only on the normal path; if reading throws, the
                ' Finally block still closes the connection.
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            ' A blank code clears just the name and leaves the department fields as they were.
            TbxEmpName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Runs the same query and rules as the KeyChange handler when focus leaves the field, so the
    ''' check happens again even if no key change fired. Any change to one handler must be copied to
    ''' the other.
    ''' </summary>
    Private Sub TbxEmpCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxEmpCode.Leave
        Dim sSql As String
        If TbxEmpCode.Text.Trim <> "" Then
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sSql = " SELECT E.PNAME, E.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_SUBCONTRACT WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT PCODE FROM PS_EMPLOYEE WHERE PCODE = E.PCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END EMP_EXIST " & _
                " 	, E.GCODE, D.GNAME " & _
                " FROM" & _
                " 	(SELECT EMP.PCODE,EMP.[PNAME], EMP.CANCEL_FLAG, EMP.GCODE FROM PS_EMPLOYEE EMP " & _
                " 	UNION " & _
                " 	SELECT SC.PCODE, SC.[PNAME], SC.CANCEL_FLAG, SC.GCODE FROM PS_SUBCONTRACT SC) E LEFT JOIN " & _
                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                " WHERE E.PCODE = @P_EMP_CODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_EMP_CODE", TbxEmpCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    If reader("EMP_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสพนักงานนี้ได้ยกเลิกแล้ว")
                    ElseIf reader("SUB_EXIST").ToString = "Y" Then
                        TbxEmpCode.Text = ""
                        TbxEmpName.Text = ""
                        TbxEmpCode.Focus()
                        MessageBox.Show("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                    Else
                        TbxEmpName.Text = reader("PNAME").ToString
                        TbxGCode.Text = reader("GCODE").ToString
                        TbxGName.Text = reader("GNAME").ToString
                    End If
                Else 'ถ้าไม่พบรายการ ให้ focus ค้างไว้
                    TbxEmpCode.Text = ""
                    TbxEmpName.Text = ""
                    TbxEmpCode.Focus()
                    msgErr("ไม่พบรหัสพนักงานที่ระบุ")
                End If
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxEmpName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Resolves the typed code as either a machine or a special-store code and fills its name and
    ''' department. It also records STF_TYPE and TEMP_GCODE for later checks.
    ''' </summary>
    Private Sub TbxMCCode_KeyChange(ByVal key As String) Handles TbxMCCode.KeyChange
        Dim sSql As String
        If TbxMCCode.Text.Trim <> "" Then
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                ' Machines and special-store entries are unioned under shared column names.
                ' Machines always report STF_TYPE '0', while special-store rows carry their own
                ' STF_TYPE, and STF_GCODE is renamed GCODE so the department join works for both
                ' sources.
                sSql = " SELECT E.MCNAME, E.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT MCCODE FROM PS_MACHINE WHERE MCCODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END MC_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT STF_CODE FROM PS_SPECIAL_STORE WHERE STF_CODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END STF_EXIST " & _
                " 	, E.GCODE, D.GNAME, E.STF_TYPE " & _
                " FROM" & _
                " 	(SELECT M.MCCODE,M.[MCNAME], M.CANCEL_FLAG, M.GCODE, '0' STF_TYPE FROM PS_MACHINE M " & _
                " 	UNION " & _
                " 	SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME, S.CANCEL_FLAG, S.STF_GCODE GCODE, S.STF_TYPE FROM PS_SPECIAL_STORE S) E LEFT JOIN " & _
                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                " WHERE E.MCCODE = @P_MC_CODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_MC_CODE", TbxMCCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    ' A cancelled machine code takes priority over a cancelled special code when
                    ' the same code exists in both tables.
                    If reader("MC_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสเครื่องจักรนี้ถูกยกเลิกแล้ว")
                    ElseIf reader("STF_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสพิเศษนี้ถูกยกเลิกแล้ว")
                    Else
                        TbxMCName.Text = reader("MCNAME").ToString.Trim
                        ' Only a valid code updates STF_TYPE and TEMP_GCODE. A rejected or unknown
                        ' code leaves both holding their previous values.
                        STF_TYPE = reader("STF_TYPE").ToString.Trim
                        TEMP_GCODE = reader("GCODE").ToString.Trim
                        TbxGCode.Text = reader("GCODE").ToString.Trim
                        TbxGName.Text = reader("GNAME").ToString.Trim
                    End If
                Else 'ถ้าไม่พบรายการ ให้ focus ค้างไว้
                    ' An unknown code is cleared and refocused. STF_TYPE, TEMP_GCODE and the
                    ' department boxes are not touched here.
                    TbxMCCode.Text = ""
                    TbxMCName.Text = ""
                    TbxMCCode.Focus()
                    msgErr("กรอกสถานที่เบิกไปใช้ ไม่ถูก")
                End If
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxMCName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Repeats the KeyChange lookup when focus leaves, with identical rules and shared-field
    ''' updates. Keep the two handlers in step.
    ''' </summary>
    Private Sub TbxMCCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMCCode.Leave
        Dim sSql As String
        If TbxMCCode.Text.Trim <> "" Then
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sSql = " SELECT E.MCNAME, E.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT MCCODE FROM PS_MACHINE WHERE MCCODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END MC_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT STF_CODE FROM PS_SPECIAL_STORE WHERE STF_CODE = E.MCCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END STF_EXIST " & _
                " 	, E.GCODE, D.GNAME, E.STF_TYPE " & _
                " FROM" & _
                " 	(SELECT M.MCCODE,M.[MCNAME], M.CANCEL_FLAG, M.GCODE, '0' STF_TYPE FROM PS_MACHINE M " & _
                " 	UNION " & _
                " 	SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME, S.CANCEL_FLAG, S.STF_GCODE GCODE, S.STF_TYPE FROM PS_SPECIAL_STORE S) E LEFT JOIN " & _
                " 	(SELECT GCODE, GNAME FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME FROM PS_SUBCONTRACT) D ON E.GCODE = D.GCODE  " & _
                " WHERE E.MCCODE = @P_MC_CODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_MC_CODE", TbxMCCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    If reader("MC_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสเครื่องจักรนี้ถูกยกเลิกแล้ว")
                    ElseIf reader("STF_EXIST").ToString.Trim = "Y" Then
                        TbxMCCode.Text = ""
                        TbxMCName.Text = ""
                        TbxMCCode.Focus()
                        msgErr("รหัสพิเศษนี้ถูกยกเลิกแล้ว")
                    Else
                        TbxMCName.Text = reader("MCNAME").ToString.Trim
                        STF_TYPE = reader("STF_TYPE").ToString.Trim
                        TEMP_GCODE = reader("GCODE").ToString.Trim
                        TbxGCode.Text = reader("GCODE").ToString.Trim
                        TbxGName.Text = reader("GNAME").ToString.Trim
                    End If
                Else 'ถ้าไม่พบรายการ ให้ focus ค้างไว้
                    TbxMCCode.Text = ""
                    TbxMCName.Text = ""
                    TbxMCCode.Focus()
                    msgErr("กรอกสถานที่เบิกไปใช้ ไม่ถูก")
                End If
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxMCName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Checks a typed department code against the merged department/subcontract list. It also
    ''' requires the code to match the department recorded by the last successful machine or
    ''' special-code lookup.
    ''' </summary>
    Private Sub TbxGCode_KeyChange(ByVal key As String) Handles TbxGCode.KeyChange
        Dim sSql As String
        If TbxGCode.Text.Trim <> "" Then
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                ' CANCEL_FLAG is included in the union, so the same GCODE with different flags in
                ' the two tables can produce two rows. Only the first row is read.
                sSql = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                " FROM" & _
                " 	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                " WHERE D.GCODE = @P_GCODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    ' The TEMP_GCODE comparison runs before the cancellation checks, so a
                    ' mismatched code is rejected with the mismatch message even if it is also
                    ' cancelled. Both values are trimmed strings.
                    If reader("GCODE").ToString.Trim <> TEMP_GCODE Then
                        msgErr("กรอกรหัสหน่วยงานไม่ตรงกับสถานที่ที่เบิกไปใช้")
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    ElseIf reader("D_EXIST").ToString.Trim = "Y" Then
                        msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                        TbxGName.Text = ""
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    ElseIf reader("SUB_EXIST").ToString.Trim = "Y" Then
                        msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                        TbxGName.Text = ""
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    Else
                        TbxGName.Text = reader("GNAME").ToString.Trim
                    End If
                Else
                    ' Unlike the other failure branches, an unknown department code keeps its text
                    ' and focus moves on normally; only the name is cleared.
                    msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                    TbxGName.Text = ""
                End If
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxGName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Repeats the KeyChange department check when focus leaves, including the TEMP_GCODE
    ''' comparison. Keep the two handlers in step.
    ''' </summary>
    Private Sub TbxGCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGCode.Leave
        Dim sSql As String
        If TbxGCode.Text.Trim <> "" Then
            sqlconn.Open()
            Try
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                sSql = " SELECT D.GCODE, D.GNAME, D.CANCEL_FLAG " & _
                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_DEPARTMENT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END D_EXIST " & _
                " 	, CASE WHEN EXISTS(SELECT GCODE FROM PS_SUBCONTRACT WHERE GCODE = D.GCODE AND CANCEL_FLAG IS NOT NULL) THEN 'Y' ELSE 'N' END SUB_EXIST " & _
                " FROM" & _
                " 	(SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_DEPARTMENT  " & _
                " 	UNION  " & _
                " 	SELECT GCODE, GNAME, CANCEL_FLAG FROM PS_SUBCONTRACT) D " & _
                " WHERE D.GCODE = @P_GCODE "
                sqlcomm.CommandText = sSql
                sqlcomm.Parameters.AddWithValue("@P_GCODE", TbxGCode.Text.Trim)
                Dim reader As SqlDataReader = sqlcomm.ExecuteReader()
                If reader.Read Then
                    If reader("GCODE").ToString.Trim <> TEMP_GCODE Then
                        msgErr("กรอกรหัสหน่วยงานไม่ตรงกับสถานที่ที่เบิกไปใช้")
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    ElseIf reader("D_EXIST").ToString.Trim = "Y" Then
                        msgErr("รหัสหน่วยงานนี้ยกเลิกแล้ว")
                        TbxGName.Text = ""
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    ElseIf reader("SUB_EXIST").ToString.Trim = "Y" Then
                        msgErr("รหัสรับเหมานี้ได้ยกเลิกแล้ว")
                        TbxGName.Text = ""
                        TbxGName.Text = ""
                        TbxGCode.Text = ""
                        TbxGCode.Focus()
                    Else
                        TbxGName.Text = reader("GNAME").ToString.Trim
                    End If
                Else
                    msgErr("ไม่พบรหัสหน่วยงานที่ระบุ")
                    TbxGName.Text = ""
                End If
                reader.Close()
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            TbxGName.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Resolves a received item from its object number and rejects unusable items. It then shows
    ''' the available quantity: the stored remaining quantity plus anything already issued under
    ''' this reference and object number.
    ''' </summary>
    Private Sub tbxGOBJECT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGOBJECT_NO.Leave
        If tbxGOBJECT_NO.Text.Trim <> "" And TbxSDate.Text.Trim <> "" Then
            ' isComplete stays False unless every check passes. It gates the second query and the
            ' final clear.
            Dim isComplete As Boolean = False
            Dim RQTY As Integer = 0
            Dim CRQTY As Integer = 0
            Dim MovingCRQTY As Integer = 0
            sqlconn.Open()
            Try
                Dim sSQL As String
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                ' The object number is split by position, depending on what dbo.IS_CHAR returns.
                ' For example, when it gives '0' and the text reads 55, then 1234567, then any
                ' character, then 01, YEAR is 55+2500-543 = 2012, REFNO is 1234567 and ITEM is 1,
                ' since a '0' at position 11 drops to the single character at 12. With '1', the
                ' year comes from positions 2–3, REFNO is the first character plus positions 4–10,
                ' and ITEM is position 12.
                sSQL = "SELECT R.PCODE, R.COMPLETE_FLAG, P.EQUIPMENT_FLAG, R.GCODE, " & _
                " R.PNAME, R.PSIZE, R.REMAIN_QTY, R.PPRC, P.ACODE FROM PS_RECEIVE R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE  " & _
                " WHERE R.[YEAR] = CONVERT(INT,(CASE WHEN dbo.IS_CHAR(@P_OBJECT_NO) = '0' THEN SUBSTRING(@P_OBJECT_NO, 1,2) ELSE SUBSTRING(@P_OBJECT_NO, 2,2) END))+2500-543" & _
                " AND R.[REFNO] = (CASE WHEN dbo.IS_CHAR(@P_OBJECT_NO) = '1' THEN SUBSTRING(@P_OBJECT_NO, 1,1) ELSE '' END)+(CASE WHEN dbo.IS_CHAR(@P_OBJECT_NO) = '0' THEN SUBSTRING(@P_OBJECT_NO, 3,7) ELSE SUBSTRING(@P_OBJECT_NO, 4,7) END)" & _
                " AND R.[ITEM] = (CASE WHEN dbo.IS_CHAR(@P_OBJECT_NO) = '0' THEN (CASE WHEN SUBSTRING(@P_OBJECT_NO, 11,1) = '0' THEN SUBSTRING(@P_OBJECT_NO, 12,1) ELSE SUBSTRING(@P_OBJECT_NO, 11,2) END) ELSE SUBSTRING(@P_OBJECT_NO, 12,1) END) "
                sqlcomm.CommandText = sSQL
                sqlcomm.Parameters.AddWithValue("@P_OBJECT_NO", tbxGOBJECT_NO.Text.Trim)
                Dim sdrReader As SqlDataReader = sqlcomm.ExecuteReader()
                If sdrReader.Read Then
                    ' Rejections are checked in order: no PCODE, already-completed receipt ('*'),
                    ' EQUIPMENT_FLAG '*', then GCODE 1300. The first match wins, and each one
                    ' clears the object number and refocuses it.
                    If sdrReader("PCODE").ToString.Trim = "" Then
                        msgErr("รายการนี้ยังไม่ได้กรอกรหัสแยกประเภท")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    ElseIf sdrReader("COMPLETE_FLAG").ToString.Trim = "*" Then
                        msgErr("รายการนี้ได้ถูกเบิกไปแล้ว")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    ElseIf sdrReader("EQUIPMENT_FLAG").ToString.Trim = "*" Then ' แก้ไขตรง Equ_Flag 06/03/2555
                        msgErr("เลขที่วัสดุนี้ไม่ใช่ของใช้ทั่วไป")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    ElseIf sdrReader("GCODE").ToString.Trim = "1300" Then
                        msgErr("เป็นของใช้ทั่วไปของ STORE สั่งซื้อ..เบิกไม่ได้")
                        tbxGOBJECT_NO.Text = ""
                        tbxGOBJECT_NO.Focus()
                    Else
                        tbxGPCODE.Text = sdrReader("PCODE").ToString.Trim
                        tbxGPNAME.Text = sdrReader("PNAME").ToString.Trim
                        tbxGPSIZE.Text = sdrReader("PSIZE").ToString.Trim
                        tbxGREMAIN.Text = sdrReader("REMAIN_QTY").ToString.Trim
                        ' tbxGREMAIN initially shows the stored remaining quantity. The adjusted
                        ' available total goes to tbxGRQTY further down.
                        RQTY = Val(sdrReader("REMAIN_QTY").ToString)
                        tbxGACODE.Text = sdrReader("ACODE").ToString.Trim
                        TbxPPRC.Text = sdrReader("PPRC").ToString.Trim
                        isComplete = True
                    End If
                Else
                    msgErr("ไม่พบรหัสวัสดุที่ระบุ")
                    tbxGOBJECT_NO.Text = ""
                    tbxGOBJECT_NO.Focus()
                End If
                sdrReader.Close()

                ' The withdrawal lookup reuses the same open connection, which is why sdrReader is
                ' closed first.
                If isComplete = True Then 'มีข้อมูลอยู่จึงไปค้นหาจำนวนที่เบิกจ่ายในตารางย้อนหลัง
                    Dim sqlcomm2 As SqlCommand = sqlconn.CreateCommand
                    sqlcomm2.CommandText = "SELECT CONVERT(INTEGER, (W.ISSUE_QTY)) [RQTY] " & _
                                    " FROM PS_WITHDRAW W " & _
                                    " WHERE W.[YEAR] = @YEAR AND W.[REFNO] = @P_REFNO AND W.[OBJECT_NO] = @P_OBJECT_NO "
                    sqlcomm2.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    ' The four characters starting at index 6 of the date text are used as the
                    ' year. A shorter text makes Substring throw, and the Catch then shows the
                    ' exception message.
                    sqlcomm2.Parameters.AddWithValue("@YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                    sqlcomm2.Parameters.AddWithValue("@P_OBJECT_NO", tbxGOBJECT_NO.Text.Trim)
                    Dim sdrReader2 As SqlDataReader = sqlcomm2.ExecuteReader()
                    ' Only the first matching withdrawal row is used. When no row exists, CRQTY
                    ' stays 0 and the available total equals the stored remaining quantity.
                    If sdrReader2.Read Then
                        CRQTY = Val(sdrReader2("RQTY").ToString)
                    End If
                    sdrReader2.Close()
                End If
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' For example, a stored remainder of 8 plus 2 already issued on this document gives 10
            ' available. This is the ceiling that tbxGQTY_Leave checks against.
            MovingCRQTY = RQTY + CRQTY ' change 11/9/2555
            tbxGRQTY.Text = MovingCRQTY.ToString
            ' A failed lookup or exception still writes 0 into tbxGRQTY before clearGData runs.
            If isComplete = False Then
                clearGData()
            End If
        End If
    End Sub
#End Region

#Region "receive"
    ''' <summary>
    ''' Validates the quantity to issue against the available total in tbxGRQTY and recalculates the
    ''' remaining quantity shown in tbxGREMAIN.
    ''' </summary>
    Private Sub tbxGQTY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxGQTY.Leave
        ' Leaving with both the quantity and the object number blank is treated as not having
        ' started an item, so nothing is checked.
        If tbxGQTY.Text.Trim = "" And tbxGOBJECT_NO.Text.Trim = "" Then Return
        If tbxGQTY.Text.Trim = "" Then
            msgErr("กรุณากรอกจำนวนเบิกในช่อง [จำนวนเบิก]")
            tbxGQTY.Focus()
        ElseIf tbxGQTY.Text.Trim <> "" And Val(tbxGQTY.EditValue.ToString) <> 0 Then
            ' A negative quantity is reset to 0 without a message, and the remainder goes back to
            ' the full available total.
            If Val(tbxGQTY.EditValue.ToString) < 0 Then
                tbxGQTY.Text = 0
                tbxGREMAIN.Text = tbxGRQTY.Text.Trim
                tbxGQTY.Focus()
            ElseIf Val(tbxGQTY.EditValue.ToString) > Val(tbxGRQTY.EditValue.ToString) Then
                msgErr("ไม่สามารถเบิกจำนวนมากกว่ายอดคงเหลือได้")
                tbxGQTY.Text = 0
                tbxGREMAIN.Text = tbxGRQTY.Text.Trim
                tbxGQTY.Focus()
            Else
                ' Remaining equals available minus issued, for example 10 available minus 3 issued
                ' leaves 7.
                tbxGREMAIN.Text = (Val(tbxGRQTY.EditValue.ToString) - Val(tbxGQTY.EditValue.ToString)).ToString
            End If
        End If
    End Sub
#End Region

End Class
