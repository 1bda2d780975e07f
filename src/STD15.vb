' Lists PS_RECEIVE_HEADER rows for the year typed in TbxYear, loading them into DataTable1 when
' Enter is pressed on non-blank text; the year starts as the current one, Clear empties both, and
' closing re-enables the main menu's mnuSTD15 entry.
Imports System.Data.SqlClient
Imports System.Globalization

Public Class STD15

    Dim sqlconn As New SqlClient.SqlConnection(Configuration.GetAccSqlConnString())

    Private Sub LoadTable()
        Try
            Dim sqlcmd As New SqlClient.SqlDataAdapter
            sqlcmd.SelectCommand = sqlconn.CreateCommand
            sqlcmd.SelectCommand.CommandText = " select REFNO, [YEAR], [USER_ID], UPDATE_DATE" & _
                                                ", ADJUST_FLAG " & _
                                                " from PS_RECEIVE_HEADER " & _
                                                " where [YEAR] = @YEAR "
            ' The trimmed text goes in as a parameter, so " 2024 " queries year 2024.
            sqlcmd.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            ' Fill appends, so old rows must go first.
            DataTable1.Clear()
            sqlcmd.Fill(DataTable1)
        Catch ex As Exception
            ' A failed query leaves the table empty or partly filled.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub STD15_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuSTD15.Enabled = True
    End Sub

    Private Sub STD15_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' en-US keeps the digits independent of the machine's culture.
        TbxYear.Text = DateTime.Now.Year.ToString(New CultureInfo("en-US"))
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        DataTable1.Clear()
        TbxYear.Text = ""
        TbxYear.Focus()
    End Sub
    Private Sub TbxYear_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyUp
        ' Blank text never runs the query.
        If e.KeyCode = Keys.Enter And TbxYear.Text.Trim <> "" Then
            LoadTable()
        End If
    End Sub
End Class
