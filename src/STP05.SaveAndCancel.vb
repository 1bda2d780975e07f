' Saves and cancels records for this form inside one SQL transaction, using stored procedures and
' the form's shared connection and data tables. Saving first decides between a new record and an
' update. A new record gets a fresh reference number from a sequence procedure. The save then
' deletes the rows listed in DataTable2 and writes one row per line in DataTable1. Cancelling
' deletes the rows in DataTable1 after the user confirms, and clearing only resets the screen.
' After a write succeeds, the form is reset and reloaded through clearData, clearGData, getLastNo
' and, for saves, getReceiveData.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Preview
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports System.Data.SqlClient


Partial Public Class STP05
    Inherits System.Windows.Forms.Form


    ''**************** Save Button ******************

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' validateSave runs before any parsing or database work, so a failed check leaves the
        ' connection and tables untouched.
        If Not validateSave() Then Return
        Dim sqltran As SqlTransaction = Nothing
        Dim isSaved As Boolean = False
        Dim refNo As String = ""
        Dim refOutNo As String = ""
        Dim stmt As String = ""
        Dim blDel As Boolean = False
        Dim objNo As Double = 0
        ' TbxSDate is read by fixed positions: day from characters 0-1, month from 3-4 and year
        ' from 6-9. The text therefore needs the dd/MM/yyyy shape. These lines sit outside the
        ' Try, so a short or non-numeric date throws before any transaction starts.
        Dim inMonth As Integer = CInt(TbxSDate.Text.Trim.Substring(3, 2))
        Dim inYear As Integer = CInt(TbxSDate.Text.Trim.Substring(6, 4))
        Dim inDate As Integer = CInt(TbxSDate.Text.Trim.Substring(0, 2))
        ' stmt is "A" for a blank reference number or when ISDATAEXIST returns "A", and "U" when
        ' it returns "U". Any other result leaves stmt empty, which later takes the same path as
        ' "U": no new number is generated and the typed reference is used.
        If TbxRefNo.Text.Trim = "" Then
            stmt = "A"
        Else
            If ISDATAEXIST() = "A" Then
                stmt = "A"
            ElseIf ISDATAEXIST() = "U" Then
                stmt = "U"
            End If
        End If
        Try
            sqlconn.Open()
            ' Every command below joins this transaction, so a failure at any step rolls back the
            ' sequence, the deletes and the saves together.
            sqltran = sqlconn.BeginTransaction
            If stmt = "A" Then
                Dim cmdHeader As SqlCommand = sqlconn.CreateCommand
                cmdHeader.Transaction = sqltran
                cmdHeader.Connection = sqlconn
                cmdHeader.CommandType = CommandType.StoredProcedure
                ' Only new records call the sequence procedure. Day, month and year come from
                ' TbxSDate and the issue type is fixed at "2". The generated number is returned
                ' through @O_REFNO.
                cmdHeader.CommandText = "[STP05_GEN_SEQUENCE]"
                cmdHeader.Parameters.AddWithValue("@P_DATE", inDate)
                cmdHeader.Parameters.AddWithValue("@P_MONTH", inMonth)
                cmdHeader.Parameters.AddWithValue("@P_YEAR", inYear)
                cmdHeader.Parameters.AddWithValue("@P_ISSUE_TYPE", "2")
                cmdHeader.Parameters.Add("@O_REFNO", SqlDbType.VarChar, 255)
                cmdHeader.Parameters("@O_REFNO").Direction = ParameterDirection.Output
                cmdHeader.ExecuteNonQuery()
                refNo = CStr(cmdHeader.Parameters("@O_REFNO").Value)
            End If
            ' Every DataTable2 row gets a STP05_DELETE call before any STP05_SAVE call. Each call
            ' uses the on-screen reference number, even on the "A" path where that box may be
            ' blank. A blank OBJECT_NO is sent as DB null.
            For Each item As DataRow In DataTable2.Rows
                Dim cmdHeaderG As SqlCommand = sqlconn.CreateCommand
                cmdHeaderG.Transaction = sqltran
                cmdHeaderG.Connection = sqlconn
                cmdHeaderG.CommandType = CommandType.StoredProcedure
                cmdHeaderG.CommandText = "[STP05_DELETE]"
                cmdHeaderG.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                cmdHeaderG.Parameters.AddWithValue("@P_YEAR", inYear)
                cmdHeaderG.Parameters.AddWithValue("@P_OBJECT_NO", IIf(item.Item("OBJECT_NO").ToString().Trim = "", DBNull.Value, item.Item("OBJECT_NO").ToString().Trim))
                cmdHeaderG.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                cmdHeaderG.ExecuteNonQuery()
            Next
            ' One command is built for all detail rows. Its fixed header values are set once, and
            ' the Add-only parameters are filled per row in the loop below.
            Dim cmdDetail As SqlCommand = sqlconn.CreateCommand
            cmdDetail.Transaction = sqltran
            cmdDetail.Connection = sqlconn
            cmdDetail.CommandType = CommandType.StoredProcedure
            cmdDetail.CommandText = "[STP05_SAVE]"
            ' New records use the number from the sequence procedure; other cases use the typed
            ' reference number.
            cmdDetail.Parameters.AddWithValue("@P_REFNO", IIf(stmt = "A", refNo, TbxRefNo.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_MAIN_OBJECT_NO", IIf(tbxOBJECT_NO.Text.Trim = "", DBNull.Value, tbxOBJECT_NO.Text.Trim))
            cmdDetail.Parameters.Add("@P_ISSUE_NO", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.AddWithValue("@P_ISSUE_DATE", DateFunction.ThDate2DBDate(TbxSDate.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_PCODE", IIf(tbxPCODE.Text.Trim = "", DBNull.Value, tbxPCODE.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_ISSUE_QTY", "1")
            cmdDetail.Parameters.AddWithValue("@P_ACODE", IIf(TbxACODE.Text.Trim = "", DBNull.Value, TbxACODE.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_ISSUE_TYPE", "2")
            cmdDetail.Parameters.AddWithValue("@P_MONTH", inMonth)
            cmdDetail.Parameters.AddWithValue("@P_OBJECT_NAME", IIf(TbxOBJECT_NAME.Text.Trim = "", DBNull.Value, TbxOBJECT_NAME.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_OBJECT_SIZE", IIf(TbxOBJECT_SIZE.Text.Trim = "", DBNull.Value, TbxOBJECT_SIZE.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_OBJECT_PRC", IIf(TbxOBJECT_PRC.Text.Trim = "", DBNull.Value, TbxOBJECT_PRC.Text.Trim))
            cmdDetail.Parameters.AddWithValue("@P_YEAR", inYear)
            cmdDetail.Parameters.Add("@P_ITEM", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.Add("@P_RECORD_NO", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.Add("@P_OBJECT_NO", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.Add("@P_EMPLOYEE", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.Add("@P_GCODE", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.Add("@P_SEC_FLAG", SqlDbType.VarChar, 255)
            cmdDetail.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            cmdDetail.Parameters.Add("@OUT_REF_NO", SqlDbType.VarChar, 255)
            cmdDetail.Parameters("@OUT_REF_NO").Direction = ParameterDirection.Output
            ' Each DataTable1 row is one STP05_SAVE call. @OUT_REF_NO is overwritten on every
            ' call, so refOutNo keeps the value from the last row. If DataTable1 is empty, no save
            ' call runs and refOutNo stays "".
            For Each item As DataRow In DataTable1.Rows
                cmdDetail.Parameters("@P_ISSUE_NO").Value = item("ISSUE_NO")
                cmdDetail.Parameters("@P_ITEM").Value = item("ITEM")
                cmdDetail.Parameters("@P_RECORD_NO").Value = item("RECORD_NO")
                cmdDetail.Parameters("@P_OBJECT_NO").Value = item("OBJECT_NO")
                cmdDetail.Parameters("@P_EMPLOYEE").Value = item("EMP_CODE")
                cmdDetail.Parameters("@P_GCODE").Value = item("GCODE")
                ' The section flag becomes "*" when GSEC has any non-blank text and DB null
                ' otherwise. For example, a GSEC of "x" sends "*", and "  " sends null.
                cmdDetail.Parameters("@P_SEC_FLAG").Value = IIf(item("GSEC").ToString().Trim() = "", DBNull.Value, "*")
                cmdDetail.ExecuteNonQuery()
                refOutNo = CStr(cmdDetail.Parameters("@OUT_REF_NO").Value)
            Next

            sqltran.Commit()
            isSaved = True
        Catch ex As Exception
            ' sqltran is still Nothing if Open or BeginTransaction failed, so there is nothing to
            ' roll back in that case.
            If sqltran IsNot Nothing Then sqltran.Rollback()
            DateFunction.msgErr(ex.Message)
        Finally
            ' The connection is closed whether the work committed or failed, because later clicks
            ' call sqlconn.Open again.
            sqlconn.Close()
        End Try
        ' The screen is reset only after a commit. On failure the entered data stays on screen for
        ' another try.
        If isSaved Then
            DateFunction.msgOK("บันทึกข้อมูลเรียบร้อย")
            ' The returned reference is shown before the clear and reload calls run.
            TbxRefNo.Text = refOutNo
            clearData()
            clearGData()
            DataTable1.Clear()
            getReceiveData()
            getLastNo()
        End If
    End Sub

    ''' <summary>
    ''' Resets the screen without touching the database. It also blanks the reference number so the
    ''' next save takes the new-record path, and re-enables tbxGOBJECT_NO.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        clearGData()
        DataTable1.Clear()
        getLastNo()
        TbxRefNo.Text = ""
        tbxGOBJECT_NO.Enabled = True
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        Dim isCancel As Boolean = False
        Dim isPass As Boolean = False
        Dim ItemNo As String = "ไอเท็มที่ "
        ' Cancelling needs both a passing validateSave and a non-blank reference number before the
        ' confirmation prompt appears.
        If Not validateSave() Then Return
        If TbxRefNo.Text.Trim = "" Then
            DateFunction.msgErr("กรุณากรอก REF NO.")
            TbxRefNo.Focus()
            Exit Sub
        End If
        If DateFunction.msgQA("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxRefNo.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim sqltran As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                sqltran = sqlconn.BeginTransaction
                ' Cancel deletes the rows in DataTable1, unlike save, which deletes those in
                ' DataTable2. All deletes share one transaction, so a failure on any row undoes
                ' them all.
                For Each item As DataRow In DataTable1.Rows

                    Dim cmdDetail As SqlCommand = sqlconn.CreateCommand
                    cmdDetail.Transaction = sqltran
                    cmdDetail.Connection = sqlconn
                    cmdDetail.CommandType = CommandType.StoredProcedure
                    cmdDetail.CommandText = "[STP05_DELETE]"
                    cmdDetail.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    ' The year is taken as the third "/"-separated part of TbxSDate. For
                    ' dd/MM/yyyy text this matches the Substring(6, 4) used in save.
                    cmdDetail.Parameters.AddWithValue("@P_YEAR", CInt(TbxSDate.Text.Split("/"c)(2)))
                    cmdDetail.Parameters.AddWithValue("@P_OBJECT_NO", IIf(item.Item("OBJECT_NO").ToString().Trim = "", DBNull.Value, item.Item("OBJECT_NO").ToString().Trim))
                    cmdDetail.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    cmdDetail.ExecuteNonQuery()
                Next
                sqltran.Commit()
                isCancel = True
            Catch ex As Exception
                If sqltran IsNot Nothing Then sqltran.Rollback()
                DateFunction.msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' After a committed cancel, the form resets and re-enables tbxGOBJECT_NO. TbxRefNo is
            ' not blanked here.
            If isCancel Then
                DateFunction.msgOK("ยกเลิกรายการเรียบร้อย")
                clearData()
                clearGData()
                DataTable1.Clear()
                tbxGOBJECT_NO.Enabled = True
                getLastNo()
            End If
        End If
    End Sub
End Class
