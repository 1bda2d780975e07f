' Saves, cancels and clears one issue document made of several item rows, all held in DataTable1,
' with DataTable2 listing the rows to remove before a save. Save and cancel both run validateSave
' first, then send their changes through the shared sqlconn inside one SqlTransaction, so a failed
' row undoes every earlier delete and insert. Save first deletes the DataTable2 rows, then writes
' each DataTable1 row through one reused command. Cancel deletes the DataTable1 rows. After a
' committed change, both reset the screen and call getLastNo, as the clear button does without
' touching the database.
Imports System.Data.SqlClient
Partial Public Class STP06
    Inherits System.Windows.Forms.Form

#Region "Declare Variable"
#End Region

    ''' <summary>
    ''' Decides between add ("A") and update ("U"), checks the date window for adds, then deletes
    ''' and re-saves the item rows in one transaction.
    ''' </summary>
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        If Not validateSave() Then Exit Sub

        Dim YearLog As Integer
        Dim monthLog As Integer
        Dim STATUS As String
        Dim TTRANS As Double
        Dim REC_SUB_NO As String
        Dim Ref2Flag As Boolean
        Dim CHK As Boolean = False
        Dim REC_REF_NO As String = ""
        REC_SUB_NO = TbxRefNo.Text.Trim
        STATUS = ""
        Ref2Flag = False
        TTRANS = 0
        ' These substring positions expect TbxSDate in dd/MM/yyyy form: day from characters 0-1,
        ' month from 3-4 and year from 6-9.
        monthLog = TbxSDate.Text.Trim.Substring(3, 2)
        YearLog = TbxSDate.Text.Trim.Substring(6, 4)
        Dim DDLog As Integer = TbxSDate.Text.Trim.Substring(0, 2)
        If TbxRefNo.Text.Trim = "" Then
            STATUS = "A"
        Else
            ' If ISDATAEXIST returns neither "A" nor "U", STATUS stays empty, so the date-window
            ' check below is skipped and item 1 is sent with an empty action.
            If ISDATAEXIST() = "A" Then
                STATUS = "A"
            ElseIf ISDATAEXIST() = "U" Then
                STATUS = "U"
            End If
        End If
        If STATUS = "A" Then

            Dim DateSelect As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxSDate.Text), New System.Globalization.CultureInfo("en-US"))
            Dim monthBackLog As Integer
            Dim YearBackLog As Integer
            Dim DayBackLog As Integer
            Dim Sdate As Date
            Dim Sdatestr As String
            Dim date2PertyLess As Date
            Dim date2PertyMore As Date
            Dim date1PertyLess As Date
            Dim date1PertyMore As Date
            monthBackLog = Date.Today.Month.ToString()
            YearBackLog = Date.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
            DayBackLog = Date.Today.Day.ToString()
            ' Today's date is rebuilt as d/M/yyyy text and sent through the same ThDate2DBDate
            ' conversion as the entered date, so both sides of the comparison below are produced
            ' the same way.
            Sdatestr = DayBackLog & "/" & monthBackLog & "/" & YearBackLog
            Sdate = Date.Parse(DateFunction.ThDate2DBDate(Sdatestr), New System.Globalization.CultureInfo("en-US"))
            date2PertyLess = Sdate.AddDays(-2)
            date2PertyMore = Sdate.AddDays(+2)
            date1PertyLess = Sdate.AddDays(-1)
            date1PertyMore = Sdate.AddDays(+1)
            ' Together the two branches accept any date from two days before today through two
            ' days after today. If today is the 15th, entries for the 13th to the 17th pass, while
            ' the 12th or the 18th shows the message and stops the save.
            If DateSelect = date1PertyLess Or DateSelect = Sdate Or DateSelect = date1PertyMore Then
            ElseIf DateSelect = date2PertyLess Or DateSelect = Sdate Or DateSelect = date2PertyMore Then
            Else
                MessageBox.Show("วันที่กรอกต้อง มากกว่าวันที่ปัจจุบัน 2 วัน หรือน้อยกว่าวันที่ปัจจุบัน 2 วัน เท่านั้น")
                Exit Sub
            End If
        End If

        Dim tran As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            tran = sqlconn.BeginTransaction
            ''Delete
            For Each ROWD As DataRow In DataTable2.Rows
                Dim commandDelete As SqlClient.SqlCommand = sqlconn.CreateCommand
                commandDelete.Transaction = tran
                commandDelete.Connection = sqlconn
                commandDelete.CommandType = CommandType.StoredProcedure
                commandDelete.CommandText = "[STP06_DELETE]"
                commandDelete.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                commandDelete.Parameters.AddWithValue("@P_YEAR", YearLog)
                ' A blank PCODE is sent as DBNull rather than an empty string.
                commandDelete.Parameters.AddWithValue("@P_PCODE", IIf(ROWD("PCODE").ToString.Trim = "", DBNull.Value, ROWD("PCODE").ToString.Trim))
                commandDelete.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                commandDelete.ExecuteNonQuery()
            Next
            'Save
            Dim commandSave As SqlClient.SqlCommand = sqlconn.CreateCommand
            commandSave.Transaction = tran
            commandSave.Connection = sqlconn
            commandSave.CommandType = CommandType.StoredProcedure
            commandSave.CommandText = "[STP06_SAVE]"

            commandSave.Parameters.AddWithValue("@P_ISSUE_DATE", DateFunction.ThDate2DBDate(TbxSDate.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_EMPLOYEE", IIf(TbxEmpCode.Text.Trim = "", DBNull.Value, TbxEmpCode.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_MCCODE", IIf(TbxMCCode.Text.Trim = "", DBNull.Value, TbxMCCode.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_STF_TYPE", STF_TYPE)
            commandSave.Parameters.AddWithValue("@P_JOB_NO", IIf(TbxJobNo.Text.Trim = "", DBNull.Value, TbxJobNo.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_GCODE", IIf(TbxGCode.Text.Trim = "", DBNull.Value, TbxGCode.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_SEC_FLAG", "*")
            commandSave.Parameters.AddWithValue("@P_SUBMAKER_FLAG", IIf(ChkSubmakerFlag.Checked = False, DBNull.Value, "*"))
            commandSave.Parameters.AddWithValue("@P_ISSUE_TYPE", "3")
            commandSave.Parameters.AddWithValue("@P_MONTH", Val(TbxSDate.Text.Split("/")(1)))
            commandSave.Parameters.AddWithValue("@P_YEAR", Val(TbxSDate.Text.Split("/")(2)))
            commandSave.Parameters.AddWithValue("@P_REFNO2", IIf(TbxRefno2.Text.Trim = "", DBNull.Value, TbxRefno2.Text.Trim))
            commandSave.Parameters.AddWithValue("@P_REALDATE", IIf(TbxRealDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxRealDate.Text.Trim)))

            ' The per-row parameters are declared once here and only their values change inside
            ' the loop, so the command is reused for every row.
            commandSave.Parameters.Add("@p_ACTION", SqlDbType.VarChar, 255)

            commandSave.Parameters.Add("@P_REFNO", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_PCODE", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_ISSUE_QTY", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_PQTY", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_OBJECT_PRC", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_ACODE", SqlDbType.VarChar, 255)
            commandSave.Parameters.Add("@P_RECORD_NO", SqlDbType.VarChar, 255)
            commandSave.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            ' The procedure returns the reference number here, and each row's result replaces
            ' REC_SUB_NO for the rows after it.
            commandSave.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            commandSave.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output
            For Each ROW As DataRow In DataTable1.Rows
                ' Only item 1 carries the add or update status; every other item is sent as an
                ' update.
                commandSave.Parameters("@p_ACTION").Value = IIf(ROW("ITEM").ToString = "1", STATUS, "U")
                ' For a new document, item 1 goes with a null reference so the procedure assigns
                ' one. Then rows 2 and 3 are sent as "U" with the number returned for row 1. This
                ' relies on the item 1 row coming first in DataTable1.
                commandSave.Parameters("@P_REFNO").Value = IIf(STATUS = "A" And ROW("ITEM").ToString = "1", DBNull.Value, REC_SUB_NO)
                commandSave.Parameters("@P_PCODE").Value = ROW("PCODE")
                commandSave.Parameters("@P_ITEM").Value = ROW("ITEM")
                commandSave.Parameters("@P_ISSUE_QTY").Value = ROW("QTY")
                commandSave.Parameters("@P_PQTY").Value = ROW("PQTY")
                commandSave.Parameters("@P_OBJECT_PRC").Value = ROW("PRC")
                commandSave.Parameters("@P_ACODE").Value = ROW("ACODE")
                commandSave.Parameters("@P_RECORD_NO").Value = ROW("RECORD_NO")
                commandSave.ExecuteNonQuery()
                REC_SUB_NO = commandSave.Parameters("@OUT_REF_NO").Value

            Next
            tran.Commit()
            CHK = True
        Catch ex As Exception
            ' tran is Nothing if Open or BeginTransaction failed, so there is nothing to roll back
            ' then.
            If tran IsNot Nothing Then tran.Rollback()
            DateFunction.msgErr(ex.Message)
        Finally
            ' The connection is closed whether the commit succeeded or not, since each click
            ' reopens the shared sqlconn.
            sqlconn.Close()
        End Try
        If CHK Then
            DateFunction.msgOK("บันทึกข้อมูลเรียบร้อย")
            ' The reference number returned by the last saved row is shown before the form is
            ' cleared and reloaded.
            TbxRefNo.Text = REC_SUB_NO
            clearData()
            clearGData()
            DataTable1.Clear()
            getData()
            getLastNo()
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Cancel runs the same validation as save and also requires a reference number, because
        ' the delete procedure is keyed on it.
        If Not validateSave() Then Exit Sub

        If TbxRefNo.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอก REF NO.")
            TbxRefNo.Focus()
            Exit Sub
        End If

        If DateFunction.msgQA("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxRefNo.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim CHK As Boolean = False
            Dim FLAG As Boolean = False
            Dim strItem As String = "ไอเท็มที่ "

            Dim tran As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                tran = sqlconn.BeginTransaction

                '''''Delete
                For Each ROWD As DataRow In DataTable1.Rows
                    Dim commandDelete As SqlClient.SqlCommand = sqlconn.CreateCommand
                    commandDelete.Transaction = tran
                    commandDelete.Connection = sqlconn
                    commandDelete.CommandType = CommandType.StoredProcedure
                    commandDelete.CommandText = "[STP06_DELETE]"
                    commandDelete.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    ' Here the year comes from splitting the date text on "/". Val yields 0 if
                    ' that part is not numeric.
                    commandDelete.Parameters.AddWithValue("@P_YEAR", Val(TbxSDate.Text.Split("/")(2)))
                    commandDelete.Parameters.AddWithValue("@P_PCODE", IIf(ROWD("PCODE").ToString.Trim = "", DBNull.Value, ROWD("PCODE").ToString.Trim))
                    commandDelete.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                    commandDelete.ExecuteNonQuery()
                Next

                tran.Commit()
                CHK = True

            Catch ex As Exception
                If tran IsNot Nothing Then tran.Rollback()
                DateFunction.msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Both tables are emptied and TbxGPCODE is enabled again, but TbxRefNo keeps its
            ' value, unlike the clear button.
            If CHK Then
                DateFunction.msgOK("ยกเลิกรายการเรียบร้อย")
                clearData()
                clearGData()
                DataTable1.Clear()
                DataTable2.Clear()
                TbxGPCODE.Enabled = True
                getLastNo()


            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the form to a blank new document without any database call, including blanking the
    ''' reference number.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        clearGData()
        DataTable1.Clear()
        DataTable2.Clear()
        getLastNo()
        TbxRefNo.Text = ""
        TbxGPCODE.Enabled = True
    End Sub

    Private Sub ChkSubmakerFlag_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkSubmakerFlag.Enter
        ' Whenever the checkbox gets focus, focus moves straight on to TbxGPCODE.
        TbxGPCODE.Focus()
    End Sub
End Class
