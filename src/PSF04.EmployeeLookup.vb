' Looks up one employee and shows their record read-only style across text boxes, radio groups and
' checkboxes. Load sets the shared sqlconn's connection string and fills the code lookup from
' PS_EMPLOYEE, so it must run before any lookup. Choosing a code raises EditValueChanged, which
' calls getPersonalInfo to read that row by parameter. When no row matches, the form is cleared
' but the typed code is kept. Birth, hire and out dates come back from SQL as dd/mm/yyyy text and
' get their year shifted by 543 after the connection is closed, while clearData supplies the
' shared reset used by load, the clear button and the no-match path.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.Win32
Imports DevExpress.XtraEditors

Partial Public Class PSF04
    Inherits System.Windows.Forms.Form

#Region "Forms Events"
    ''' <summary>
    ''' Enables the PSF04 entry on mainMenu whenever this form closes.
    ''' </summary>
    Private Sub PSF04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuPSF04.Enabled = True
    End Sub

    Private Sub PSF04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' getPersonalInfo opens sqlconn later without setting this, so the string has to be in
        ' place here first.
        sqlconn.ConnectionString = GetAccSqlConnString()

        clearData()

        Try

            Dim adapter As New SqlDataAdapter

            ' No explicit Open is needed: SqlDataAdapter.Fill opens a closed connection itself and
            ' closes it again afterwards.
            adapter.SelectCommand = sqlconn.CreateCommand
            adapter.SelectCommand.CommandText = " SELECT PCODE, PNAME FROM PS_EMPLOYEE ORDER BY PCODE ASC "

            Dim dataTable As New DataTable
            adapter.Fill(dataTable)

            ' DisplayMember and ValueMember are both PCODE, so the editor's Text and EditValue
            ' hold the same code, which lets the change handler pass Text to getPersonalInfo.
            CType(TbxPCODE.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DataSource = dataTable
            CType(TbxPCODE.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).DisplayMember = "PCODE"
            CType(TbxPCODE.Properties, DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase).ValueMember = "PCODE"

        Catch ex As Exception
            ' On failure the lookup is left without a data source, so no code can be chosen from
            ' the list.
            MsgBox(ex.Message)
        End Try

    End Sub
#End Region

#Region "Methods"

    ''' <summary>
    ''' Resets every detail control, but not TbxPCODE, so each caller decides what the code box
    ''' shows afterwards. Index 0 on the title group matches the MR. case, and index 0 on the sex
    ''' group matches any SEX_FLAG other than "*".
    ''' </summary>
    Private Sub clearData()

        TbxPNAME.Text = ""
        rdoENG_TITLE.SelectedIndex = 0
        TbxENG_NAME.Text = ""
        TbxNUMBER.Text = ""
        TbxFIRST_NAME.Text = ""
        tbxBIRTHDATE.Text = ""
        rdoSEX_FLAG.SelectedIndex = 0
        TbxRELIGION.Text = ""
        TbxCITIZEN_ID.Text = ""
        TbxTAX_ID.Text = ""
        TbxSW_ID.Text = ""
        TbxADDRESS.Text = ""
        TbxADDRESS2.Text = ""
        tbxED_CODE.Text = ""
        TbxED_NAME.Text = ""
        TbxDATE_HIRE1.Text = ""
        TbxDATE_HIRE2.Text = ""
        TbxGCODE.Text = ""
        TbxGPOSITION.Text = ""
        TbxGNAME.Text = ""
        TbxACCT_NO.Text = ""
        TbxATM_AMT.Text = ""
        TbxPOS_AMT.Text = ""
        TbxENG_AMT.Text = ""
        TbxSALARY.Text = ""
        TbxEMPLOYEE_CLASS.Text = ""
        TbxEMPLOYEE_BRANCH.Text = ""
        TbxEMPLOYEE_TYPE.Text = ""
        tbxOUT_DATE.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        ChkOWN_FLAG.Checked = False
        ChkFOREIGN_FLAG.Checked = False
        ChkSALARY_FLAG.Checked = False
        ChkOFFICE_FLAG.Checked = False
        ChkHEAD_FLAG.Checked = False
        ChkATM_FLAG.Checked = False
        ChkMB_FLAG.Checked = False
        ChkFUND_FLAG.Checked = False
        ChkSW_FLAG.Checked = False
        TbxFUND_DATE.Text = ""
        chkCANCEL_FLAG.Checked = False

    End Sub

    ''' <summary>
    ''' Reads a single PS_EMPLOYEE row for PCODE and copies it into the controls, or clears them if
    ''' none exists. The connection is opened here and closed in Finally, and the Buddhist-era year
    ''' conversion runs only after that, on the text already in the boxes.
    ''' </summary>
    Private Sub getPersonalInfo(ByVal PCODE As String)
        sqlconn.Open()

        Try

            Dim Reader As SqlDataReader
            Dim Command As SqlCommand = sqlconn.CreateCommand

            ' Each date column uses CONVERT style 103, which yields fixed dd/mm/yyyy text; the
            ' Substring offsets further down depend on that exact layout.
            Command.CommandText = "SELECT [PCODE], " & _
                    "[NUMBER], " & _
                    "[FIRST_NAME], " & _
                    "[PNAME], " & _
                    "[ENG_TITLE], " & _
                    "[ENG_NAME], " & _
                    "[SEX_FLAG], " & _
                    "[GCODE], " & _
                    "[GPOSITION], " & _
                    "[GNAME], " & _
                    "[YEAR], " & _
                    "CONVERT(VARCHAR(10), [BIRTHDAY], 103) [BIRTHDAY], " & _
                    "[BIRTH_DAY], " & _
                    "[BIRTH_MONTH], " & _
                    "[BIRTH_YEAR], " & _
                    "[AGE], " & _
                    "[ADDRESS], " & _
                    "[ADDRESS2], " & _
                    "CONVERT(VARCHAR(10), [DATE_HIRE1], 103) [DATE_HIRE1], " & _
                    "[HIRE1_DAY], " & _
                    "[HIRE1_MONTH], " & _
                    "[HIRE1_YEAR], " & _
                    "CONVERT(VARCHAR(10), [DATE_HIRE2], 103) [DATE_HIRE2], " & _
                    "[HIRE2_DAY], " & _
                    "[HIRE2_MONTH], " & _
                    "[HIRE2_YEAR], " & _
                    "[ENG_AMT], " & _
                    "[POS_AMT], " & _
                    "[ATM_AMT], " & _
                    "[SALARY], " & _
                    "[ACCT_NO], " & _
                    "[CITIZEN_ID], " & _
                    "[TAX_ID], " & _
                    "[SW_ID], " & _
                    "[ED_CODE], " & _
                    "[ED_NAME], " & _
                    "[CANCEL_FLAG], " & _
                    "CONVERT(VARCHAR(10), [OUT_DATE], 103) [OUT_DATE], " & _
                    "[OUT_DAY], " & _
                    "[OUT_MONTH], " & _
                    "[OUT_YEAR], " & _
                    "[MB_OK_FLAG], " & _
                    "[EMPLOYEE_CLASS], " & _
                    "[EMPLOYEE_TYPE], " & _
                    "[OWN_FLAG], " & _
                    "[FOREIGN_FLAG], " & _
                    "[SALARY_FLAG], " & _
                    "[OFFICE_FLAG], " & _
                    "[HEAD_FLAG], " & _
                    "[ATM_FLAG], " & _
                    "[MB_FLAG], " & _
                    "[FUND_FLAG], " & _
                    "[SW_FLAG], " & _
                    "[USER_ID], " & _
                    "CONVERT(VARCHAR(10), [UPDATE_DATE], 103) [UPDATE_DATE], " & _
                    "[DEP_GCODE], " & _
                    "[SEC_GCODE], " & _
                    "[SUB_GCODE], " & _
                    "[SUB_ED], " & _
                    "CONVERT(VARCHAR(10), [FUND_DATE], 103) [FUND_DATE], " & _
                    "[FUND_DAY], " & _
                    "[FUND_MONTH], " & _
                    "[FUND_YEAR], " & _
                    "[RELIGION], " & _
                    "[EMPLOYEE_BRANCH] " & _
                    "FROM [PS_EMPLOYEE] " & _
                    "WHERE [PCODE] = @PCODE "

            ' The code is sent as a parameter rather than joined into the SQL text.
            Command.Parameters.AddWithValue("@PCODE", PCODE)

            Reader = Command.ExecuteReader()

            If Reader.Read Then

                TbxPCODE.EditValue = Reader.Item("PCODE").ToString

                TbxPNAME.Text = Reader.Item("PNAME").ToString.Trim

                ' Any title other than these three leaves rdoENG_TITLE on whatever index it
                ' already had, including one left by a previous employee.
                Select Case Reader.Item("ENG_TITLE").ToString.Trim
                    Case "MR."
                        rdoENG_TITLE.SelectedIndex = 0
                    Case "MRS."
                        rdoENG_TITLE.SelectedIndex = 1
                    Case "MISS."
                        rdoENG_TITLE.SelectedIndex = 2
                End Select

                TbxENG_NAME.Text = Reader.Item("ENG_NAME").ToString.Trim


                TbxNUMBER.Text = Reader.Item("NUMBER").ToString.Trim

                TbxFIRST_NAME.Text = Reader.Item("FIRST_NAME").ToString.Trim
                tbxBIRTHDATE.Text = Reader.Item("BIRTHDAY").ToString
                ' Only "*" selects index 1; any other value, including NULL (whose ToString is
                ' empty), selects index 0.
                If Reader.Item("SEX_FLAG").ToString = "*" Then
                    rdoSEX_FLAG.SelectedIndex = 1
                Else
                    rdoSEX_FLAG.SelectedIndex = 0
                End If

                TbxRELIGION.Text = Reader.Item("RELIGION").ToString.Trim
                TbxCITIZEN_ID.Text = Reader.Item("CITIZEN_ID").ToString.Trim
                TbxTAX_ID.Text = Reader.Item("TAX_ID").ToString.Trim
                TbxSW_ID.Text = Reader.Item("SW_ID").ToString.Trim
                TbxADDRESS.Text = Reader.Item("ADDRESS").ToString.Trim
                TbxADDRESS2.Text = Reader.Item("ADDRESS2").ToString.Trim
                tbxED_CODE.Text = Reader.Item("ED_CODE").ToString.Trim
                TbxED_NAME.Text = Reader.Item("ED_NAME").ToString.Trim

                TbxDATE_HIRE1.Text = Reader.Item("DATE_HIRE1").ToString
                TbxDATE_HIRE2.Text = Reader.Item("DATE_HIRE2").ToString

                TbxGCODE.Text = Reader.Item("GCODE").ToString.Trim
                TbxGNAME.Text = Reader.Item("GNAME").ToString.Trim
                TbxGPOSITION.Text = Reader.Item("GPOSITION").ToString.Trim
                TbxACCT_NO.Text = Reader.Item("ACCT_NO").ToString.Trim
                TbxATM_AMT.Text = Reader.Item("ATM_AMT").ToString.Trim
                TbxPOS_AMT.Text = Reader.Item("POS_AMT").ToString.Trim
                TbxENG_AMT.Text = Reader.Item("ENG_AMT").ToString.Trim
                TbxSALARY.Text = Reader.Item("SALARY").ToString.Trim
                TbxEMPLOYEE_CLASS.Text = Reader.Item("EMPLOYEE_CLASS").ToString.Trim
                TbxEMPLOYEE_BRANCH.Text = Reader.Item("EMPLOYEE_BRANCH").ToString.Trim
                TbxEMPLOYEE_TYPE.Text = Reader.Item("EMPLOYEE_TYPE").ToString.Trim
                tbxOUT_DATE.Text = Reader.Item("OUT_DATE").ToString
                ' UPDATE_DATE and FUND_DATE below stay in their dd/mm/yyyy Gregorian form, because
                ' only birth, hire and out dates are converted after the query.
                tbxUPDATE_DATE.Text = Reader.Item("UPDATE_DATE").ToString.Trim
                tbxUSER_ID.Text = Reader.Item("USER_ID").ToString.Trim

                TbxFUND_DATE.Text = Reader.Item("FUND_DATE").ToString.Trim

                ' Each flag is checked only when the column holds "*"; NULL and any other text
                ' leave the box unchecked.
                ChkOWN_FLAG.Checked = IIf(Reader.Item("OWN_FLAG").ToString = "*", True, False)
                ChkFOREIGN_FLAG.Checked = IIf(Reader.Item("FOREIGN_FLAG").ToString = "*", True, False)
                ChkSALARY_FLAG.Checked = IIf(Reader.Item("SALARY_FLAG").ToString = "*", True, False)
                ChkOFFICE_FLAG.Checked = IIf(Reader.Item("OFFICE_FLAG").ToString = "*", True, False)
                ChkHEAD_FLAG.Checked = IIf(Reader.Item("HEAD_FLAG").ToString = "*", True, False)
                ChkATM_FLAG.Checked = IIf(Reader.Item("ATM_FLAG").ToString = "*", True, False)
                ChkMB_FLAG.Checked = IIf(Reader.Item("MB_FLAG").ToString = "*", True, False)
                ChkFUND_FLAG.Checked = IIf(Reader.Item("FUND_FLAG").ToString = "*", True, False)
                ChkSW_FLAG.Checked = IIf(Reader.Item("SW_FLAG").ToString = "*", True, False)
                chkCANCEL_FLAG.Checked = IIf(Reader.Item("CANCEL_FLAG").ToString = "*", True, False)

            Else
                ' Clearing and then writing the code back keeps what the user entered visible
                ' while every other field goes blank.
                clearData()
                TbxPCODE.EditValue = PCODE
            End If

            ' The reader is closed before the connection is closed in Finally.
            Reader.Close()

        Catch ex As Exception
            ' After an error the controls keep whatever values were assigned before the failure,
            ' and the date conversion below still runs on them.
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' For example "05/03/1990" becomes "05/03/" plus 1990+543, giving "05/03/2533". Val
        ' returns a Double, and a whole-number Double prints without decimals. An empty box, from
        ' NULL or from clearData, is skipped.
        If Not tbxBIRTHDATE.Text = "" Then
            tbxBIRTHDATE.Text = tbxBIRTHDATE.Text.ToString.Substring(0, 2) & "/" & tbxBIRTHDATE.Text.ToString.Substring(3, 2) & "/" & (Val(tbxBIRTHDATE.Text.ToString.Substring(6, 4)) + 543).ToString
        End If

        ' Same day/month/year+543 rewrite as the birth date, applied to the first hire date.
        If Not TbxDATE_HIRE1.Text = "" Then
            TbxDATE_HIRE1.Text = TbxDATE_HIRE1.Text.ToString.Substring(0, 2) & "/" & TbxDATE_HIRE1.Text.ToString.Substring(3, 2) & "/" & (Val(TbxDATE_HIRE1.Text.ToString.Substring(6, 4)) + 543).ToString
        End If

        ' Same rewrite for the second hire date.
        If Not TbxDATE_HIRE2.Text = "" Then
            TbxDATE_HIRE2.Text = TbxDATE_HIRE2.Text.ToString.Substring(0, 2) & "/" & TbxDATE_HIRE2.Text.ToString.Substring(3, 2) & "/" & (Val(TbxDATE_HIRE2.Text.ToString.Substring(6, 4)) + 543).ToString
        End If

        ' Same rewrite for the out date.
        If Not tbxOUT_DATE.Text = "" Then
            tbxOUT_DATE.Text = tbxOUT_DATE.Text.ToString.Substring(0, 2) & "/" & tbxOUT_DATE.Text.ToString.Substring(3, 2) & "/" & (Val(tbxOUT_DATE.Text.ToString.Substring(6, 4)) + 543).ToString
        End If

    End Sub
#End Region

#Region "Buttons"

    ''' <summary>
    ''' clearData leaves the code box alone, so it is emptied here. Setting it to Nothing raises
    ''' EditValueChanged, which returns at its Nothing check, so no lookup runs.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxPCODE.EditValue = Nothing
    End Sub

#End Region

    Private Sub TbxPCODE_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TbxPCODE.EditValueChanged

        ' A Nothing value comes from the clear button and is ignored, so no query runs for it.
        If TbxPCODE.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Text and EditValue hold the same PCODE because of the lookup setup in Load. Trimming
        ' keeps padded input from missing the match.
        getPersonalInfo(TbxPCODE.Text.Trim)

    End Sub

    ''' <summary>
    ''' Normalises the position amount when focus leaves it: "1500" becomes "1500.00", and a blank
    ''' box becomes "0.00". Text that Double.TryParse rejects under the current culture is left
    ''' unchanged.
    ''' </summary>
    Private Sub tbxPOS_AMT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPOS_AMT.Leave
        If Not TbxPOS_AMT.Text.Trim = "" Then
            Dim amount As Double
            If Double.TryParse(TbxPOS_AMT.Text.Trim, amount) Then
                TbxPOS_AMT.Text = amount.ToString("0.00")
            End If
        Else
            TbxPOS_AMT.Text = "0.00"
        End If
    End Sub

    ''' <summary>
    ''' Same normalisation as the position amount: parsable text is reformatted to two decimals,
    ''' blank becomes "0.00" and unparsable text stays as typed.
    ''' </summary>
    Private Sub tbxSALARY_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSALARY.Leave
        If Not TbxSALARY.Text.Trim = "" Then
            Dim amount As Double
            If Double.TryParse(TbxSALARY.Text.Trim, amount) Then
                TbxSALARY.Text = amount.ToString("0.00")
            End If
        Else
            TbxSALARY.Text = "0.00"
        End If
    End Sub

End Class
