''' <summary>
''' Lets the user choose a pay date and stores it as the PAY_DATE row of CS_LOV_MASTER. On load, the
''' combo is filled with PS_PERIOD pay dates from the accounting year onward, then set to the stored
''' value if one exists. Save writes the combo's text back. Closing the form re-enables its menu
''' item.
''' </summary>
Public Class BEGIN

    Private Sub BEGIN_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuBEGIN.Enabled = True
    End Sub
    ''' <summary>
    ''' One connection is shared by every handler; each opens it and closes it in Finally so it can
    ''' be opened again.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(GetAccSqlConnString)
    Private Sub BEGIN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns the date into dd/mm/yyyy text, but the ordering uses the real date,
            ' so the list is chronological.
            cmd.CommandText = "select convert(varchar(10),PAY_DATE,103) PAYDATE from PS_PERIOD where [YEAR] >= @YEAR order by PAY_DATE"
            ' The year is padded to four digits, for example 5 becomes "0005".
            cmd.Parameters.AddWithValue("YEAR", ACC_YEAR.ToString("0000"))
            Dim detail_reader As SqlClient.SqlDataReader = cmd.ExecuteReader
            While detail_reader.Read
                Me.CboPaydate.Properties.Items.Add(detail_reader("PAYDATE").ToString)
            End While
            detail_reader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            cmd.CommandText = "select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE'"

            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            ' Only the first matching row is used; with none, the combo is left unselected.
            If dr.Read = True Then

                Me.CboPaydate.EditValue = dr("VALUE").ToString

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' Updates the existing PAY_DATE row or inserts one; the insert relies on the table's
            ' column order being PARAM, VALUE.
            cmd.CommandText = " IF EXISTS(select PARAM, VALUE from CS_LOV_MASTER where PARAM = 'PAY_DATE') " & _
                              " BEGIN " & _
                              "   update CS_LOV_MASTER set VALUE = @PAY_DATE where PARAM = 'PAY_DATE' " & _
                              " END " & _
                              " ELSE " & _
                              " BEGIN " & _
                              "   insert into CS_LOV_MASTER values ('PAY_DATE', @PAY_DATE) " & _
                              " END "

            ' The text is saved as shown in the combo, so a hand-typed value is stored unchecked.
            cmd.Parameters.AddWithValue("@PAY_DATE", Me.CboPaydate.Text)

            cmd.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
End Class
