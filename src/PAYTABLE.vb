' A Windows Forms screen that maintains one PS_PAYTABLE row per purchase month and year, holding
' five due dates (DUE30 to DUE150). Leaving the month/year box looks up that row, fills the date
' boxes and sets the exist flag. Save then issues an UPDATE or an INSERT depending on that flag.
' Delete removes the row for the month and year after the user confirms. Every handler opens the
' single shared connection inside Try and closes it in Finally.
Imports EVREREX.DateFunction

Public Class PAYTABLE

    ''' <summary>
    ''' Month and year text taken from tbxMYBuy, which is expected as mm/yyyy; the save and delete
    ''' handlers both refill these fields before running their commands.
    ''' </summary>
    Dim accMonth As String
    Dim accYear As String
    ''' <summary>
    ''' One connection is reused by every handler, so each handler closes it in Finally to leave it
    ''' ready for the next Open.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection()

    ''' <summary>
    ''' True when the row for the month/year in tbxMYBuy is known to exist, either found by the
    ''' lookup or written by a save; it decides between UPDATE and INSERT.
    ''' </summary>
    Dim exist As Boolean

    Private Sub PAYTABLE_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this screen's main menu entry when the form closes.
        mainMenu.mnuPAYTABLE.Enabled = True
    End Sub

    Private Sub PAYTABLE_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once at load, before any handler can open the connection.
        sqlconn.ConnectionString = CStr(GetAccSqlConnString())
        exist = False
        clearData()
    End Sub

    Private Sub clearData()
        ' Resetting the flag means the next save inserts unless a later lookup finds the row.
        exist = False
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
        tbxMYBuy.Text = ""
        tbxDUE30.Text = ""
        tbxDUE60.Text = ""
        tbxDUE90.Text = ""
        tbxDUE120.Text = ""
        tbxDUE150.Text = ""
    End Sub

    ''' <summary>
    ''' Checks the fields in screen order, stops at the first one that is empty after trimming,
    ''' shows its message and focuses it; the date format itself is not checked.
    ''' </summary>
    Private Function checkSave() As Boolean
        If tbxMYBuy.Text.Trim = "" Then
            msgErr("กรุณากรอกเดือนและปีที่ซื้อในรูปแบบ mm/yyyy")
            tbxMYBuy.Focus()
            Return False
        End If

        If tbxDUE30.Text.Trim = "" Then
            msgErr("กรุณากรอกเครดิต 30 วัน")
            tbxDUE30.Focus()
            Return False
        End If

        If tbxDUE60.Text.Trim = "" Then
            msgErr("กรุณากรอกเครดิต 60 วัน")
            tbxDUE60.Focus()
            Return False
        End If

        If tbxDUE90.Text.Trim = "" Then
            msgErr("กรุณากรอกเครดิต 90 วัน")
            tbxDUE90.Focus()
            Return False
        End If

        If tbxDUE120.Text.Trim = "" Then
            msgErr("กรุณากรอกเครดิต 120 วัน")
            tbxDUE120.Focus()
            Return False
        End If

        If tbxDUE150.Text.Trim = "" Then
            msgErr("กรุณากรอกเครดิต 150 วัน")
            tbxDUE150.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        If Not checkSave() Then Exit Sub

        Dim success As Boolean = False
        ' Splits the untrimmed text on "/", so "03/2024" gives month "03" and year "2024".
        accMonth = tbxMYBuy.Text.Split("/"c)(0)
        accYear = tbxMYBuy.Text.Split("/"c)(1)
        Try
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            If exist Then
                sql.CommandText = "UPDATE PS_PAYTABLE " & _
                "SET DUE30 = @P_DUE30, DUE60 = @P_DUE60, DUE90 = @P_DUE90" & _
                ", DUE120 = @P_DUE120, DUE150 = @P_DUE150, USER_ID = @P_USER_ID" & _
                ", UPDATE_DATE = GETDATE() " & _
                "WHERE PS_MONTH = @P_MONTH AND PS_YEAR = @P_YEAR "
            Else
                sql.CommandText = "INSERT INTO PS_PAYTABLE(" & _
                    "[PS_MONTH], [PS_YEAR], [DUE30], [DUE60]," & _
                    " [DUE90], [DUE120], [DUE150], [UPDATE_DATE], [USER_ID]) " & _
                    "VALUES(@P_MONTH, @P_YEAR, @P_DUE30, @P_DUE60" & _
                    ", @P_DUE90, @P_DUE120, @P_DUE150, GETDATE(), @P_USER_ID)"
            End If
            sql.Parameters.AddWithValue("@P_MONTH", accMonth)
            sql.Parameters.AddWithValue("@P_YEAR", accYear)
            ' Typed due dates go through ThDate2DBDate before being written.
            sql.Parameters.AddWithValue("@P_DUE30", ThDate2DBDate(tbxDUE30.Text.Trim))
            sql.Parameters.AddWithValue("@P_DUE60", ThDate2DBDate(tbxDUE60.Text.Trim))
            sql.Parameters.AddWithValue("@P_DUE90", ThDate2DBDate(tbxDUE90.Text.Trim))
            sql.Parameters.AddWithValue("@P_DUE120", ThDate2DBDate(tbxDUE120.Text.Trim))
            sql.Parameters.AddWithValue("@P_DUE150", ThDate2DBDate(tbxDUE150.Text.Trim))
            ' The current LoginUser is recorded, and UPDATE_DATE is taken from the server clock
            ' through GETDATE().
            sql.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sql.ExecuteNonQuery()
            success = True
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The flag is set only after success, so saving again updates the row that was just
        ' inserted.
        If success Then
            exist = True
            msgOK("บันทึกข้อมูลเรียบร้อย")
        End If
    End Sub

    Private Sub btnDELETE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDELETE.Click

        ' Uses the same validation as save, so every due date must be filled even though only
        ' month and year go into the DELETE.
        If Not checkSave() Then Exit Sub

        Dim success As Boolean = False
        accMonth = tbxMYBuy.Text.Split("/"c)(0)
        accYear = tbxMYBuy.Text.Split("/"c)(1)
        ' If the user answers anything other than Yes, nothing is deleted and the form is left
        ' unchanged.
        If msgQA("ต้องการลบข้อมูลของเดือน/ปี " & tbxMYBuy.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Try
                sqlconn.Open()
                Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
                sql.CommandText = "DELETE FROM PS_PAYTABLE " & _
                    "WHERE PS_MONTH = @P_MONTH AND PS_YEAR = @P_YEAR "
                sql.Parameters.AddWithValue("@P_MONTH", accMonth)
                sql.Parameters.AddWithValue("@P_YEAR", accYear)
                sql.ExecuteNonQuery()
                success = True
            Catch ex As Exception
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If success Then
                ' Clears the whole form, including the month/year box and the flag.
                clearData()
            End If
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub

    Private Sub tbxMYBuy_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxMYBuy.Leave
        ' An empty month/year box resets the form instead of querying.
        If tbxMYBuy.Text.Trim = "" Then
            clearData()
            Exit Sub
        End If

        Try
            ' These locals shadow the class fields, so the lookup leaves the fields unchanged.
            Dim accMonth As String = tbxMYBuy.Text.Trim.Split("/"c)(0)
            Dim accYear As String = tbxMYBuy.Text.Trim.Split("/"c)(1)
            sqlconn.Open()
            Dim sql As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Convert style 103 returns each due date as dd/mm/yyyy text, so the boxes show
            ' display strings and not raw datetimes.
            sql.CommandText = " SELECT [PS_MONTH], [PS_YEAR] " & _
             " " & vbTab & ", convert(varchar(10),DUE30,103) DUE30, convert(varchar(10),DUE60,103) DUE60 " & _
             " " & vbTab & ", convert(varchar(10),DUE90,103) DUE90, convert(varchar(10),DUE120,103) DUE120 " & _
             " " & vbTab & ", convert(varchar(10),DUE150,103) DUE150, [UPDATE_DATE], [USER_ID]  " & _
             " FROM PS_PAYTABLE where PS_MONTH = @MONTH and PS_YEAR = @YEAR "
            ' Val turns the parts into numbers, so "03" is sent as 3, whereas save and delete send
            ' the strings.
            sql.Parameters.AddWithValue("@MONTH", Val(accMonth))
            sql.Parameters.AddWithValue("@YEAR", Val(accYear))
            Dim rd As SqlClient.SqlDataReader = sql.ExecuteReader
            ' Only the first matching row is read. When no row matches, the date boxes are emptied
            ' but the month/year box keeps its text, so the next save inserts.
            If rd.Read() Then
                tbxDUE30.Text = rd("DUE30").ToString
                tbxDUE60.Text = rd("DUE60").ToString
                tbxDUE90.Text = rd("DUE90").ToString
                tbxDUE120.Text = rd("DUE120").ToString
                tbxDUE150.Text = rd("DUE150").ToString
                tbxUPDATE_DATE.Text = rd("UPDATE_DATE").ToString
                tbxUSER_ID.Text = rd("USER_ID").ToString
                exist = True
            Else
                tbxDUE30.Text = ""
                tbxDUE60.Text = ""
                tbxDUE90.Text = ""
                tbxDUE120.Text = ""
                tbxDUE150.Text = ""
                tbxUPDATE_DATE.Text = ""
                tbxUSER_ID.Text = ""
                exist = False
            End If
        Catch ex As Exception
            ' Lookup errors are reported through MsgBox, while save and delete use msgErr.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
