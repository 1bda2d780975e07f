''' <summary>
''' Converts dates between day/month/year text and year-month-day database text, formats today's
''' date, checks a month lock in the database, and wraps standard message boxes. IsYearMonthLocked
''' depends on Configuration having loaded connection settings first. Conversion and lookup errors
''' are shown in a message box, and the function then returns an empty string or False instead of
''' throwing.
''' </summary>
Module DateFunction
    Public Function ThDate2DBDate(ByVal ThDate As String) As String
        If ThDate = "" Then
            Return ""
        End If
        Dim str As String = ""
        Try
            Dim strarr() As String = ThDate.Split("/")
            ' Pads each part, so a day of 5 and a month of 3 become 05 and 03, and the year is
            ' padded to four digits. Fewer than three parts throw, show the error and return an
            ' empty string. Parts after the third are ignored.
            str = strarr(2).PadLeft(4, "0") & "-" & strarr(1).PadLeft(2, "0") & "-" & strarr(0).PadLeft(2, "0")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return str
    End Function

    Public Function DBDate2ThDate(ByVal DBDate As String) As String
        If DBDate = "" Then
            Return ""
        End If
        Dim str As String = ""
        Try
            Dim strarr() As String = DBDate.Split("-")
            ' The parts are reordered without padding, so single-digit parts stay single-digit.
            str = strarr(2) & "/" & strarr(1) & "/" & strarr(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Return str
    End Function
    Public Function THDateNow() As String
        ' Day and month are padded to two digits, which matches the input that ThDate2DBDate
        ' splits.
        Return DateTime.Now.Day.ToString("00") & "/" & DateTime.Now.Month.ToString("00") & "/" & DateTime.Now.Year.ToString()
    End Function
    Public Function IsYearMonthLocked(ByVal Year As String, ByVal Month As String) As Boolean
        Dim isLock As Boolean = False
        ' Uses the factory database connection string. The Finally block closes the connection
        ' even after an error.
        Dim conn As New SqlClient.SqlConnection(Configuration.GetSqlConnString)
        Try
            conn.Open()
            Dim SqlCmd As SqlClient.SqlCommand = conn.CreateCommand
            SqlCmd.CommandText = "select LOCK_FLAG from CS_YEARMONTH_LOCK where LOCK_YEAR = @LOCK_YEAR and LOCK_MONTH = @LOCK_MONTH"
            SqlCmd.Parameters.AddWithValue("@LOCK_YEAR", Year)
            SqlCmd.Parameters.AddWithValue("@LOCK_MONTH", Month)
            Dim sqlReader As SqlClient.SqlDataReader = SqlCmd.ExecuteReader
            If sqlReader.Read Then
                ' Only a first row whose flag is exactly * counts as locked. No row, or any other
                ' flag, means unlocked.
                If sqlReader.Item("LOCK_FLAG").ToString = "*" Then
                    isLock = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            conn.Close()
        End Try
        Return isLock

    End Function
    Public Sub msgOK(ByVal msg As String)
        MessageBox.Show(msg, "ผลการทำงาน", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Public Sub msgErr(ByVal msg As String)
        MessageBox.Show(msg, "ผิดพลาด!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Public Sub msgWarn(ByVal msg As String)
        MessageBox.Show(msg, "คำเตือน!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Public Function msgQA(ByVal msg As String) As DialogResult
        Dim res As DialogResult

        res = MessageBox.Show(msg, "ยืนยันการกระทำ", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
        ' Any result other than Yes is reported as No.
        If res = Windows.Forms.DialogResult.Yes Then
            Return Windows.Forms.DialogResult.Yes
        Else
            Return Windows.Forms.DialogResult.No
        End If
    End Function
End Module
