' A Windows form for keeping PS_PERIOD rows, keyed by pay date, each with a month, year, user id
' and update date. On load it sets the connection string, clears the fields and passes seven SQL
' templates to the TbxPay_Date control, which uses them to search and step through dates. When
' that control's key changes or it loses focus, getData loads the matching row and sets exist.
' Save uses exist to choose between INSERT and UPDATE, and Delete uses it as a guard. Each
' database method opens the one shared connection and closes it in Finally, so it is closed
' between calls.
Imports System.Data.SqlClient
Public Class PERIOD
    Dim sqlStr As String
    ''' <summary>
    ''' One connection shared by every method. Each method opens it and closes it in Finally, so a
    ''' method must never be entered while another still holds it open, or Open throws.
    ''' </summary>
    Private sqlconn As New SqlConnection
    ''' <summary>
    ''' True only after getData has found a row for the current pay date. clearData resets it, and
    ''' Save and Delete branch on it.
    ''' </summary>
    Dim exist As Boolean

    Private Sub PERIOD_FormClosed(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosedEventArgs) _
            Handles Me.FormClosed
        mainMenu.mnuPERIOD.Enabled = True
    End Sub

    Private Sub InitPay_date_Search()
        ' Style 103 renders dd/mm/yyyy, so a pay date on day 5 of month 3 becomes 05/03/ followed
        ' by the year. The list keeps at most 50 dates whose text matches the pattern ending in %,
        ' newest first. The '_@KEY' text is passed to InitControlCustom unchanged.
        Dim sqlSearchMsg As String = "SELECT TOP 50 CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                     "FROM PS_PERIOD " & _
                                     "WHERE CONVERT(VARCHAR(10), [PAY_DATE], 103) LIKE '_@KEY' + '%' " & _
                                     "ORDER BY CONVERT(datetime, [PAY_DATE], 20) DESC"
        Dim sqlCountRows As String = "SELECT COUNT(*) ITEM_COUNT " & _
                                     "FROM PS_PERIOD " & _
                                     "WHERE CONVERT(VARCHAR(10), [PAY_DATE], 103) LIKE '_@KEY' + '%'"
        Dim sqlSearchTopKey As String = "SELECT TOP 1 CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                        "FROM PS_PERIOD " & _
                                        "ORDER BY CONVERT(datetime, [PAY_DATE], 20) ASC"
        ' Down and Up turn the dd/mm/yyyy text back into a datetime with style 103, so > and <
        ' compare in date order with the time of day dropped. A plain text comparison would order
        ' by day first. Top and Last simply take the earliest and the latest date.
        Dim sqlSearchDownKey As String = "SELECT TOP 1 CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                         "FROM PS_PERIOD " & _
                                         "WHERE CONVERT(datetime, CONVERT(VARCHAR(10), [PAY_DATE], 103), 103) > CONVERT(datetime, '_@KEY', 103) " & _
                                         "ORDER BY CONVERT(datetime, [PAY_DATE], 20) ASC"
        Dim sqlSearchLastKey As String = "SELECT TOP 1 CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                         "FROM PS_PERIOD " & _
                                         "ORDER BY CONVERT(datetime, [PAY_DATE], 20) DESC"
        Dim sqlSearchUpKey As String = "SELECT TOP 1 CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                       "FROM PS_PERIOD " & _
                                       "WHERE CONVERT(datetime, CONVERT(VARCHAR(10), [PAY_DATE], 103), 103) < CONVERT(datetime, '_@KEY', 103) " & _
                                       "ORDER BY CONVERT(datetime, [PAY_DATE], 20) DESC"
        ' This is an exact match on the formatted dd/mm/yyyy text, not on the raw column.
        Dim sqlGetDataMsg As String = "SELECT CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE " & _
                                      "FROM PS_PERIOD " & _
                                      "WHERE CONVERT(VARCHAR(10), [PAY_DATE], 103) = '_@KEY'"
        TbxPay_Date.InitControlCustom(sqlconn, "PAY_DATE", "PS_PERIOD", sqlSearchMsg, sqlCountRows, _
                                      sqlSearchTopKey, sqlSearchDownKey, sqlSearchLastKey, _
                                      sqlSearchUpKey, sqlGetDataMsg)
    End Sub

    Private Sub PERIOD_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) _
            Handles MyBase.Load
        '// กำหนด Connection String สำหรับการเชื่อมต่อฐานข้อมูล
        sqlconn.ConnectionString = GetAccSqlConnString()

        ' The connection string is set before this because sqlconn is handed to InitControlCustom
        ' below. Clearing here also starts the form with exist False.
        clearData()

        '// Initial PayDate Search Control
        InitPay_date_Search()
    End Sub

    Private Sub clearData()
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""

        tbxMONTH.Text = ""
        tbxYEAR.Text = ""
        exist = False
    End Sub

    Private Sub getData(ByVal payDate As String)
        ' An empty key clears the fields and exist without querying the database.
        If payDate = "" Then
            clearData()
            Exit Sub
        End If
        sqlconn.Open()

        Try         '// เริ่มต้นส่วนที่จะตรวจสอบ Error
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            sqlComm.CommandText = "SELECT CONVERT(VARCHAR(10), [PAY_DATE], 103) PAY_DATE, [MONTH], [YEAR], [USER_ID], " & _
                                  "CONVERT(VARCHAR(10), [UPDATE_DATE], 103) UPDATE_DATE " & _
                                  "FROM PS_PERIOD WHERE PAY_DATE = @P_PAY_DATE"
            ' The key goes through ThDate2DBDate and is compared with the raw PAY_DATE column,
            ' unlike the search templates, which compare formatted text.
            sqlComm.Parameters.AddWithValue("@P_PAY_DATE", ThDate2DBDate(payDate))
            Dim objDataReader As SqlDataReader = sqlComm.ExecuteReader()
            ' Only the first row is read. If there is no row, the form is cleared, so the next
            ' Save inserts.
            If objDataReader.Read Then
                tbxMONTH.Text = objDataReader("MONTH").ToString
                tbxYEAR.Text = objDataReader("YEAR").ToString
                tbxUPDATE_DATE.Text = objDataReader("UPDATE_DATE").ToString
                tbxUSER_ID.Text = objDataReader("USER_ID").ToString
                exist = True
            Else
                clearData()
            End If
            objDataReader.Close()
        Catch ex As Exception   '// ส่วนแสดง Error
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub TbxPay_Date_KeyChange(ByVal key As String) Handles TbxPay_Date.KeyChange
        ' A blank box skips the lookup, so the fields and exist from the previous lookup stay as
        ' they were.
        If TbxPay_Date.Text <> "" Then
            getData(TbxPay_Date.Text.Trim)
        End If
    End Sub
    Private Sub tbxPAY_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles TbxPay_Date.Leave
        If TbxPay_Date.Text <> "" Then
            getData(TbxPay_Date.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Checks run in order (pay date, month, year) and stop at the first empty field, which gets
    ''' focus. Delete also calls this, so month and year must be filled even to delete.
    ''' </summary>
    Private Function checkSave() As Boolean
        '// Check Pay date
        If TbxPay_Date.Text = "" Then
            msgErr("กรุณากรอกวันที่จ่ายเงิน")
            TbxPay_Date.Focus()
            Return False
        End If

        '// Check Month
        If tbxMONTH.Text.Trim = "" Then
            msgErr("กรุณากรอกเดือนที่จ่าย")
            tbxMONTH.Focus()
            Return False
        End If

        '// Check Year
        If tbxYEAR.Text.Trim = "" Then
            msgErr("กรุณากรอกปีที่จ่าย")
            tbxYEAR.Focus()
            Return False
        End If

        Return True
    End Function
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If Not checkSave() Then Exit Sub

        Dim pass As Boolean = False

        sqlconn.Open()

        Try         '// เริ่มต้นส่วนที่จะตรวจสอบ Error    
            Dim sqlComm As SqlCommand = sqlconn.CreateCommand
            ' RECORD_NUMBER is inserted as NULL and UPDATE_DATE comes from the server's GETDATE.
            ' Both statements bind the same four parameters, with USER_ID taken from LoginUser.
            If Not exist Then
                sqlComm.CommandText = "INSERT INTO [PS_PERIOD]([PAY_DATE], [RECORD_NUMBER], [MONTH], [YEAR], " & _
                                      "[USER_ID], [UPDATE_DATE])" & _
                                      "VALUES(@P_PAY_DATE,NULL, @P_MONTH, @P_YEAR, @P_USER_ID, GETDATE())"
            Else
                sqlComm.CommandText = "UPDATE [PS_PERIOD] SET [MONTH]= @P_MONTH, " & _
                                      "[YEAR]= @P_YEAR, [USER_ID]= @P_USER_ID, [UPDATE_DATE] = GETDATE() " & _
                                      "WHERE PAY_DATE = @P_PAY_DATE "
            End If
            sqlComm.Parameters.AddWithValue("@P_PAY_DATE", ThDate2DBDate(TbxPay_Date.Text.Trim))
            sqlComm.Parameters.AddWithValue("@P_MONTH", tbxMONTH.Text.Trim)
            sqlComm.Parameters.AddWithValue("@P_YEAR", tbxYEAR.Text.Trim)
            sqlComm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlComm.ExecuteNonQuery()
            ' pass becomes True only if ExecuteNonQuery returned without throwing.
            pass = True
        Catch ex As Exception   '// ส่วนแสดง Error
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If pass = True Then
            msgOK("บันทึกข้อมูลเรียบร้อย")
            ' clearData resets exist before getData reloads. exist therefore ends True only if the
            ' saved row can be read back, and the update date and user shown come from the
            ' database.
            clearData()
            getData(TbxPay_Date.Text.Trim)
        End If
    End Sub

    Private Sub btnDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDELETE.Click
        If Not checkSave() Then Exit Sub
        ' Any answer other than Yes cancels before the database is touched.
        If msgQA("ต้องการลบข้อมูลวันที่การจ่ายเงินของวันที่ " + TbxPay_Date.Text.Trim & " หรือไม่?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If
        Dim pass As Boolean = False
        ' exist reflects the last lookup. If it is False, no DELETE is sent, an error is shown and
        ' the fields are cleared.
        If exist Then
            sqlconn.Open()
            Try '// เริ่มต้นส่วนที่จะตรวจสอบ Error
                Dim sqlComm As SqlCommand = sqlconn.CreateCommand
                sqlComm.CommandText = "DELETE FROM PS_PERIOD " & _
                                      "WHERE PAY_DATE = @P_PAY_DATE "
                sqlComm.Parameters.AddWithValue("@P_PAY_DATE", ThDate2DBDate(TbxPay_Date.Text.Trim))
                sqlComm.ExecuteNonQuery()
                pass = True
            Catch ex As Exception   '// ส่วนแสดง Error
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If pass = True Then
                msgOK("บันทึกข้อมูลเรียบร้อย")
                ' Only the fields are cleared; the pay date text stays. exist is now False, so a
                ' Save right after would insert that date again.
                clearData()
            End If
        Else
            msgErr("ไม่พบข้อมูลดังกล่าวในระบบ มีความเป็นไปได้ว่า " & vbCrLf & _
                   "มีผู้อื่นลบข้อมูลนี้ออกไปในขณะที่ท่านกำลังทำรายการนี้อยู่")
            clearData()
        End If
    End Sub
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub
End Class
